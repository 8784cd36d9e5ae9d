''' <summary>
''' Fills the data set's PRINTOUT_ALL_RECIPES table when the form loads, shows it in a report
''' viewer, and has buttons that print, close the form, or move between pages.
''' </summary>
Public Class all_recipes_simple
 
    Private Sub all_recipes_simple_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before RefreshReport so that the report draws from the loaded rows.
        Me.PRINTOUT_ALL_RECIPESTableAdapter.Fill(Me.food_cost_xlDataSet.PRINTOUT_ALL_RECIPES)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReportViewer1.PrintDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()

    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Try
            ' Any exception from moving back, such as going before page one, is ignored.
            ReportViewer1.CurrentPage -= 1

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Try
            ReportViewer1.CurrentPage += 1

        Catch ex As Exception

        End Try


    End Sub
End Class
