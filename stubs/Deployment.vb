' Stands in for System.Deployment.Application (ClickOnce deployment). The program is never ClickOnce-installed here and
' there is no update server: an update check fails as ClickOnce fails when it cannot reach one.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices

Namespace System.Deployment.Application

    Public Class DeploymentDownloadException
        Inherits Exception

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class UpdateCheckInfo
        Public ReadOnly Property AvailableVersion As Version
        Public ReadOnly Property UpdateAvailable As Boolean
        Public ReadOnly Property IsUpdateRequired As Boolean
        Public ReadOnly Property MinimumRequiredVersion As Version
    End Class

    Public Class ApplicationDeployment
        Private ReadOnly program As Assembly

        Private Sub New(program As Assembly)
            Me.program = program
        End Sub

        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            <MethodImpl(MethodImplOptions.NoInlining)>
            Get
                ' The caller is the program itself, also when a test host runs it.
                Return New ApplicationDeployment(Assembly.GetCallingAssembly())
            End Get
        End Property

        ' The folder |DataDirectory| resolves to.
        Public ReadOnly Property DataDirectory As String
            Get
                Dim d = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                Return If(String.IsNullOrEmpty(d), AppDomain.CurrentDomain.BaseDirectory, d)
            End Get
        End Property

        Public ReadOnly Property CurrentVersion As Version
            Get
                Return program.GetName().Version
            End Get
        End Property

        ' True only the first time this version asks with this data folder; remembered in a file there.
        Public ReadOnly Property IsFirstRun As Boolean
            Get
                Dim file = Path.Combine(DataDirectory, "first_run.txt")
                Dim first = Not IO.File.Exists(file) OrElse IO.File.ReadAllText(file) <> CurrentVersion.ToString()
                IO.File.WriteAllText(file, CurrentVersion.ToString())
                Return first
            End Get
        End Property

        Public ReadOnly Property UpdateLocation As Uri
            Get
                Return Nothing
            End Get
        End Property

        Public Function CheckForDetailedUpdate() As UpdateCheckInfo
            Throw New DeploymentDownloadException("The update server cannot be reached.")
        End Function

        Public Function Update() As Boolean
            Throw New DeploymentDownloadException("The update server cannot be reached.")
        End Function
    End Class

End Namespace
