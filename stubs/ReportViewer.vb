' Stands in for Microsoft.Reporting.WinForms (Microsoft Report Viewer): no report renderer, a plain viewer that shows
' each data source's rows in a read-only grid and prints them as text lines.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Enum PageCountMode
        Estimate
        Actual
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New ReportDataSourceCollection
        ''' <summary>
        ''' This is only stored: the stub never reads the report definition named here, whereas the
        ''' real LocalReport loads its layout from that embedded resource.
        ''' </summary>
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits Control

        Public ReadOnly Property LocalReport As New LocalReport
        ''' <summary>
        ''' These four settings are kept but change nothing in this stub; in the real viewer they
        ''' control the toolbar, the zoom and how pages are counted for the rendered report.
        ''' </summary>
        Public Property ShowFindControls As Boolean = True
        Public Property ShowZoomControl As Boolean = True
        Public Property ZoomMode As ZoomMode
        Public Property PageCountMode As PageCountMode

        ' The viewer shows everything on one page.
        Public Property CurrentPage As Integer
            Get
                Return 1
            End Get
            Set(value As Integer)
                If value <> 1 Then Throw New ArgumentOutOfRangeException("CurrentPage")
            End Set
        End Property

        Public Sub RefreshReport()
            For Each c In Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 1}
            For Each ds In LocalReport.DataSources
                t.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
                t.Controls.Add(New DataGridView With {.DataSource = ds.Value, .ReadOnly = True, .Dock = DockStyle.Fill,
                    .AllowUserToAddRows = False, .AllowUserToDeleteRows = False})
            Next
            Controls.Add(t)
        End Sub

        Private Iterator Function Lines() As IEnumerable(Of String)
            For Each ds In LocalReport.DataSources
                Dim l As IList = If(TypeOf ds.Value Is DataTable, CType(ds.Value, DataTable).DefaultView, ds.Value)
                Dim props = CType(l, ITypedList).GetItemProperties(Nothing).Cast(Of PropertyDescriptor).ToList()
                Yield String.Join(vbTab, props.Select(Function(p) p.Name))
                For Each row In l
                    Yield String.Join(vbTab, props.Select(Function(p) Convert.ToString(p.GetValue(row))))
                Next
                Yield ""
            Next
        End Function

        Public Function PrintDialog() As DialogResult
            If PrinterSettings.InstalledPrinters.Count = 0 Then ' as Windows' print dialog does
                MessageBox.Show("No printers are installed.")
                Return DialogResult.Cancel
            End If
            Using doc As New PrintDocument, d As New PrintDialog With {.Document = doc}
                Dim r = d.ShowDialog()
                If r = DialogResult.OK Then
                    Dim todo As New Queue(Of String)(Lines())
                    Using f As New Font(FontFamily.GenericMonospace, 8)
                        AddHandler doc.PrintPage,
                            Sub(s, e)
                                Dim y As Single = e.MarginBounds.Top
                                While todo.Count > 0 AndAlso y + f.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                                    e.Graphics.DrawString(todo.Dequeue(), f, Brushes.Black, e.MarginBounds.Left, y)
                                    y += f.GetHeight(e.Graphics)
                                End While
                                e.HasMorePages = todo.Count > 0
                            End Sub
                        doc.Print()
                    End Using
                End If
                Return r
            End Using
        End Function
    End Class

End Namespace
