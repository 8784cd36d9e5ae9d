' Displays a printable recipe report filtered by the recipe code in selrec, which must be set
' before the form loads because Load runs the only fills. Buttons page back and forward, print or
' close the form.
Imports Microsoft.Reporting.WinForms
Public Class recipe_printout
    Public selrec As String = "" 'recipe code of selected recipe is transferred to this recipe code variable to be used as parameter 

    Private Sub recipe_printout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled before RefreshReport so the report renders with the selected
        ' recipe's rows.
        Me.RECIPE_PRINTPAGE_INGSTableAdapter.Fill(Me.food_cost_xlDataSet.RECIPE_PRINTPAGE_INGS, selrec)
        Me.RECIPE_PRINTPAGETableAdapter.Fill(Me.food_cost_xlDataSet.RECIPE_PRINTPAGE, selrec)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        'previous page if present
        Try
            ' Any exception from moving the page is swallowed, so the click then does nothing.
            ReportViewer1.CurrentPage = ReportViewer1.CurrentPage - 1
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        'next page if present
        Try
            ReportViewer1.CurrentPage = ReportViewer1.CurrentPage + 1
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'print button
        Try

            ' A print failure is shown to the user in a message box.
            ReportViewer1.PrintDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
        End Try
    End Sub
End Class
