''' <summary>
''' A form that fills the supplier-ingredients report table when it loads, then shows it in a report
''' viewer, with buttons to print, close, and step one page back or forward.
''' </summary>
Public Class suppliers_ings

    Private Sub suppliers_ings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling must come before RefreshReport so the viewer renders the loaded rows.
        Me.supplier_ingredients_repTableAdapter.Fill(Me.food_cost_xlDataSet.supplier_ingredients_rep)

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
            ' Any exception from setting the page, such as stepping outside the page range, is
            ' ignored and the page stays where it was.
            Me.ReportViewer1.CurrentPage -= 1
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Try
            Me.ReportViewer1.CurrentPage += 1
        Catch ex As Exception

        End Try

    End Sub
End Class
