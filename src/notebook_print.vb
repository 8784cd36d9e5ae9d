''' <summary>
''' Form that fills the notebook table into its dataset on load, renders it in ReportViewer1, and
''' lets the user page through, print or close the report.
''' </summary>
Public Class notebook_print

    Private Sub notebook_print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rows are filled before RefreshReport so the report renders with loaded data.
        Me.notebookTableAdapter.Fill(Me.food_cost_xlDataSet.notebook)

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Try
            ' Any exception from paging before page one is caught and ignored, so the click does
            ' nothing.
            ReportViewer1.CurrentPage = ReportViewer1.CurrentPage - 1
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Try
            ReportViewer1.CurrentPage = ReportViewer1.CurrentPage + 1
        Catch ex As Exception
            'Do nothing
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReportViewer1.PrintDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Disposing closes the form and releases it; this instance cannot be shown again.
        Me.Dispose()
    End Sub


End Class
