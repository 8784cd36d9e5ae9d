Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Data.SqlServerCe

' Forms and the database folder are process-wide state: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test a fresh copy of the built database in its own folder ("DataDirectory"), an empty
''' home folder, and a few helpers to arrange data and read results back.
''' </summary>
Public MustInherit Class DbTest
    Implements IDisposable

    Protected ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "bratevio-" & Guid.NewGuid().ToString("N"))

    Sub New()
        Ui.Reset()
        Directory.CreateDirectory(Dir)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "food_cost_xl.sdf"), Path.Combine(Dir, "food_cost_xl.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Dir)
        ' Mono reads HOME once per process (test.runsettings sets it): empty it for each test.
        Dim home As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        If home.Contains("bratevio-test-home") Then
            If Directory.Exists(home) Then Directory.Delete(home, True)
            Directory.CreateDirectory(home)
        End If
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Dir, "config"))
    End Sub

    Private Function Command(con As SqlCeConnection, sql As String, args As Object()) As SqlCeCommand
        Dim com As New SqlCeCommand(sql, con)
        For i As Integer = 0 To args.Length - 1
            com.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
        Next
        Return com
    End Function

    Private Function WithConnection(Of T)(work As Func(Of SqlCeConnection, T)) As T
        Dim con As New SqlCeConnection("Data Source=|DataDirectory|\food_cost_xl.sdf")
        con.Open()
        Try
            Return work(con)
        Finally
            con.Close()
        End Try
    End Function

    ''' <summary>Runs a statement with its arguments bound as @p0, @p1, ... and returns the rows affected.</summary>
    Protected Function Exec(sql As String, ParamArray args As Object()) As Integer
        Return WithConnection(Function(con) Command(con, sql, args).ExecuteNonQuery())
    End Function

    Protected Function Scalar(sql As String, ParamArray args As Object()) As Object
        Return WithConnection(Function(con) Command(con, sql, args).ExecuteScalar())
    End Function

    Protected Function Table(sql As String, ParamArray args As Object()) As DataTable
        Return WithConnection(Function(con)
                                  Dim t As New DataTable
                                  Dim da As New SqlCeDataAdapter(sql, con)
                                  da.SelectCommand = Command(con, sql, args)
                                  da.Fill(t)
                                  Return t
                              End Function)
    End Function

    ''' <summary>A picture file in the test's folder, for the file dialogs that pick one.</summary>
    Protected Function PictureFile(Optional side As Integer = 4) As String
        Dim p = Path.Combine(Dir, "pic.png")
        Using b As New Bitmap(side, side)
            b.Save(p, Imaging.ImageFormat.Png)
        End Using
        Return p
    End Function

    ''' <summary>Whether a dialog answered so far showed this text.</summary>
    Protected Shared Function Said(text As String) As Boolean
        Return Ui.Seen.Any(Function(s) s.Contains(text))
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                       If f IsNot Ui.Host Then f.Dispose()
                   Next
               End Sub)
        Try
            Directory.Delete(Dir, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

''' <summary>
''' The one UI thread the tests share, and the answerer of modal dialogs (message boxes, input boxes,
''' file dialogs): a WinForms timer that finds the open modal form and answers it.
''' </summary>
Public Module Ui
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answers As New Queue(Of String)
    Friend Host As Form
    Private WithEvents answerer As System.Windows.Forms.Timer

    Private Sub Start()
        If Host IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False), failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    Dim f As New Form With {.ShowInTaskbar = False}
                                    Dim h As IntPtr = f.Handle
                                    answerer = New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                                    Host = f
                                Catch ex As Exception
                                    failure = ex
                                End Try
                                ready.Set()
                                If failure Is Nothing Then Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ' A UI thread that cannot start (no display) fails the test instead of hanging the run.
        If Not ready.WaitOne(60000) OrElse failure IsNot Nothing Then Throw New InvalidOperationException("The UI thread did not start", failure)
    End Sub

    ''' <summary>Runs a block on the UI thread and waits for it; its exception is rethrown here.</summary>
    Public Sub Run(work As Action)
        Start()
        Dim failure As Exception = Nothing
        Host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              work()
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                      End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Function Run(Of T)(work As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = work())
        Return result
    End Function

    ''' <summary>Starts the UI thread before a test first needs it; forgets the dialogs seen and the answers an earlier test left unused.</summary>
    Public Sub Reset()
        Start()
        Seen.Clear()
        SyncLock answers
            answers.Clear()
        End SyncLock
    End Sub

    ''' <summary>Lets pending WinForms events run.</summary>
    Public Sub Pump()
        Run(Sub() Application.DoEvents())
    End Sub

    ''' <summary>
    ''' Queues answers for the next modal dialogs: a button's text ("OK", "Yes", "No", "Cancel"), the text to
    ''' type into an input box, or a file path for a file dialog. A dialog with no answer queued gets its
    ''' default button (or Cancel), so a test never hangs.
    ''' </summary>
    Public Sub Answer(ParamArray texts As String())
        SyncLock answers
            For Each s As String In texts
                answers.Enqueue(s)
            Next
        End SyncLock
    End Sub

    Private Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    Private Function Describe(f As Form) As String
        Dim parts As New List(Of String) From {f.Text}
        For Each fi As FieldInfo In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If fi.FieldType Is GetType(String) AndAlso fi.GetValue(f) IsNot Nothing Then parts.Add(CStr(fi.GetValue(f)))
        Next
        parts.AddRange(AllControls(f).OfType(Of Label).Select(Function(l) l.Text))
        Return String.Join(" | ", parts.Where(Function(s) s <> ""))
    End Function

    Private Sub answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Then Return
        answerer.Enabled = False
        Try
            Dim reply As String = Nothing
            SyncLock answers
                If answers.Count > 0 Then reply = answers.Dequeue()
            End SyncLock
            Seen.Add(Describe(dialog))
            Dim buttons = AllControls(dialog).OfType(Of Button)().ToList()
            Dim boxes = AllControls(dialog).Where(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle <> ComboBoxStyle.DropDownList)).ToList()
            Dim named As Func(Of String, Button) = Function(t) buttons.FirstOrDefault(Function(b) String.Equals(b.Text.Replace("&", ""), t, StringComparison.OrdinalIgnoreCase))
            Dim target As Button = If(reply Is Nothing, Nothing, named(reply))
            If target Is Nothing AndAlso reply IsNot Nothing AndAlso boxes.Count > 0 Then
                ' An input box or a file dialog: type the answer, then accept.
                Dim box As Control = If(boxes.OfType(Of ComboBox).FirstOrDefault(Function(c) c.Name.ToLower.Contains("filename")), boxes.First)
                box.Text = reply
                target = If(named("OK"), If(named("Open"), named("Save")))
            End If
            If target Is Nothing Then target = If(TryCast(dialog.AcceptButton, Button), If(named("Cancel"), buttons.FirstOrDefault()))
            If target IsNot Nothing Then target.PerformClick() Else dialog.Close()
        Finally
            answerer.Enabled = True
        End Try
    End Sub
End Module

''' <summary>
''' The program's main window as the program opens it: the default instance (other windows reach it as
''' Form1), shown on the UI thread; the start-up messages are answered with their default button.
''' </summary>
Public Module MainWindow
    Public Function Open() As Form1
        Return Ui.Run(Function()
                          Dim f As Form1 = BrateVio.My.MyProject.Forms.Form1
                          f.Show()
                          Application.DoEvents()
                          Return f
                      End Function)
    End Function
End Module
