''' <summary>
''' Loads the contact printout rows into a dataset when the form opens and shows them in a report
''' viewer, with buttons to print, close the form, and move back or forward one page.
''' </summary>
Public Class all_contacts

    Private Sub all_contacts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before the refresh so the report renders the rows just loaded.
        Me.PRINTOUT_CONTACTSTableAdapter.Fill(Me.food_cost_xlDataSet.PRINTOUT_CONTACTS)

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
            ' If setting the page throws, for example when stepping before the first page, the
            ' empty Catch silently ignores it.
            ReportViewer1.CurrentPage = ReportViewer1.CurrentPage - 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Try
            ReportViewer1.CurrentPage = ReportViewer1.CurrentPage + 1
        Catch ex As Exception
        End Try
    End Sub
End Class
