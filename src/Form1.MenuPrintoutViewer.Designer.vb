Imports ZedGraph
Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Logging
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ReportViewer1 is Private while every other control here is Friend. Code elsewhere in the
    ''' assembly cannot reach it, so any report refresh has to go through members of Form1.
    ''' </summary>
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
