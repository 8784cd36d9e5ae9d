' Holds the form's shared state (a SQL Server Compact connection with a command and a data adapter
' bound to it, plus selection, editing and code fields) and releases the designer's components
' when the form is disposed.
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports ZedGraph
Imports System.Deployment.Application

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public user_report_info As String = ""

    'REPORTING TOOLS
    Dim sel_rec_cat_idx As Integer = 0
    '---------------
    Dim anim_started As Boolean = False
    Dim anim_ended As Boolean = False

    Dim constr As String = ""
    ''' <summary>
    ''' The command is created on con, and so is the adapter below, so both run through this one
    ''' connection object.
    ''' </summary>
    Public con As New SqlCeConnection(constr), com As New SqlCeCommand("", con)
    Private da As New SqlCeDataAdapter("", con), ds As New DataTable
    Public edit_rec_code As String = ""
    Public edit_rec_flag As Long = 0
    Public selected_ingred_rec As String = ""
    Public selected_menu As String = ""
    Public selected_rec As String = ""

    Public serialnum As String = ""
    Dim boxcode As String = ""
    Dim fullcode As String = ""

    Dim ui_sel_reccat As Integer = 0, ui_sel_menu As Integer = 0, ui_sel_ingcat As Integer = 0
    Dim autosave_balloon As Boolean = False

    Dim box_reason As String = ""
    Dim box_mail As String = ""

    Dim zero_profits_recs As New DataTable

    Public publicboxcode As String = "---"

    Private present_list As String = ""
    ''' <summary>
    ''' Holds one entry whose code and text are separated by a pipe.
    ''' </summary>
    Private block_list As String = "074286|Μεταφορά σε άλλο υπολογιστή"

    ''' <summary>
    ''' InitializeComponent runs here so the designer-built controls exist once the form is
    ''' constructed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only when disposing is true, meaning an explicit Dispose
            ' rather than finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form still cleans up even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
