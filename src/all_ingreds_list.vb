''' <summary>
''' Shows a printable ingredients report: on load it fills two tables of the dataset and refreshes
''' the viewer, and buttons print, close and step pages.
''' </summary>
Public Class all_ingreds_list

    Private Sub all_ingreds_list_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ings_grid_printTableAdapter.Fill(Me.food_cost_xlDataSet.ings_grid_print)

        Me.PRINTOUT_INGREDIENTS_LISTTableAdapter.Fill(Me.food_cost_xlDataSet.PRINTOUT_INGREDIENTS_LIST)

        ' Refresh comes after both fills so the report renders with the loaded rows.
        Me.ReportViewer1.RefreshReport()
    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.ReportViewer1.PrintDialog()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

    Private Sub Button54_Click(sender As System.Object, e As System.EventArgs) Handles Button54.Click
        Try
            ' Any exception from moving back a page is swallowed, so the click then does nothing.
            Me.ReportViewer1.CurrentPage = Me.ReportViewer1.CurrentPage - 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button60_Click(sender As System.Object, e As System.EventArgs) Handles Button60.Click
        Try
            ' Forward paging swallows exceptions the same way as the previous-page button.
            Me.ReportViewer1.CurrentPage = Me.ReportViewer1.CurrentPage + 1
        Catch ex As Exception

        End Try
    End Sub
End Class
