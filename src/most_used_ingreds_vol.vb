''' <summary>
''' Shows a report over the most_used_ings_volume table: loading fills that table, then refreshes
''' the viewer, and buttons print, close, or step pages.
''' </summary>
Public Class most_used_ingreds_vol

    Private Sub most_used_ingreds_vol_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The fill must run before RefreshReport so the viewer renders loaded rows rather than an
        ' empty table.
        Me.most_used_ings_volumeTableAdapter.Fill(Me.food_cost_xlDataSet.most_used_ings_volume)                 'απλή συνδεση

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.ReportViewer1.PrintDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Try
            ' Any exception from changing the page is swallowed by the empty Catch.
            Me.ReportViewer1.CurrentPage = Me.ReportViewer1.CurrentPage - 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Try
            ' Same as the previous-page handler, stepping forward one page.
            Me.ReportViewer1.CurrentPage = Me.ReportViewer1.CurrentPage + 1
        Catch ex As Exception

        End Try
    End Sub
End Class
