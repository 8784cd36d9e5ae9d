' Holds the form's shared state: one SQL Server Compact connection used by two commands and a data
' adapter, an ingredients table, running numeric totals, and public mode and selected-recipe
' fields that other code can set.
Imports System.Data.SqlServerCe
Partial Public Class new_recipe_food
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim cur As String = "€"
    Dim con As New SqlCeConnection(constr)
    ''' <summary>
    ''' Both commands and the adapter start with empty SQL and share con, so each use must set its
    ''' command text first.
    ''' </summary>
    Dim com As New SqlCeCommand("", con)
    Dim com2 As New SqlCeCommand("", con)
    Dim new_id As String = ""
    Dim ingreds As New DataTable("ingreds")
    Dim da As New SqlCeDataAdapter("", con)
    Dim total_ings_val As Double = 0
    Dim total_ings_withwastage As Double = 0
    Public mode As Long = 0
    Dim calculated_cost As Double = 0
    Public sel_recipe As String = "no_recipe_selected"
    Dim selingshow As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
