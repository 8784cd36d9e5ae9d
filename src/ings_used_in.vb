''' <summary>
''' Form that fills the ings_used_in dataset table, shows it in a report viewer, and offers buttons
''' to print, close and step through pages.
''' </summary>
Public Class ings_used_in

    Private Sub ings_used_in_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rows must be loaded before the refresh so that the report renders with data.
        Me.ings_used_inTableAdapter.Fill(Me.food_cost_xlDataSet.ings_used_in)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.ReportViewer1.PrintDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Disposes the form, which closes it and releases its controls.
        Me.Dispose()
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Try
            ' Any exception from setting the page is caught and ignored, so the click then has no
            ' effect.
            Me.ReportViewer1.CurrentPage = Me.ReportViewer1.CurrentPage - 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Try
            ' As with the previous-page button, any failure is silently ignored.
            Me.ReportViewer1.CurrentPage = Me.ReportViewer1.CurrentPage + 1
        Catch ex As Exception
        End Try
    End Sub
End Class
