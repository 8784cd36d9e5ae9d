''' <summary>
''' Loads the supplier printout data into the report viewer when the form opens, then lets buttons
''' print the report, close the form, or step one page back or forward.
''' </summary>
Public Class all_suppliers

    Private Sub all_suppliers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Filling the table must come before the refresh below so the report renders the loaded
        ' rows.
        Me.PRINTOUT_SUPPLIERSTableAdapter.Fill(Me.food_cost_xlDataSet.PRINTOUT_SUPPLIERS)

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

            ' Any exception from the page change is caught and dropped without a message.
            ReportViewer1.CurrentPage = ReportViewer1.CurrentPage - 1 ' allagi selidas se prigoumeni

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Try

            ' Any failure when stepping forward is likewise ignored.
            ReportViewer1.CurrentPage = ReportViewer1.CurrentPage + 1 'allagi selidas se epomeni

        Catch ex As Exception

        End Try
    End Sub
End Class
