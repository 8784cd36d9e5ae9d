Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        'Άνοιγμα συνταγής: the preview's recipe opens in the editor, as a double click on its title does
        If DataRepeater2.CurrentItem Is Nothing Then Exit Sub
        LinkLabel14_DoubleClick(sender, e)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        'Εκτύπωση συνταγής
        If DataRepeater2.CurrentItem Is Nothing Then Exit Sub
        Dim obj As New recipe_printout
        obj.selrec = CodeLabel1.Text
        obj.Show()
    End Sub

    Private Sub DataRepeater2_CurrentItemIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataRepeater2.CurrentItemIndexChanged
        ' The preview block shows the cost, price and profit of the current recipe.
        Try
            Dim r As DataRowView = CType(RecipeBindingSource.Current, DataRowView)
            Label33.Text = "Κόστος μερίδας: " & Format(r("PORTION_calc_cost"), "0.00") & " €" & vbCrLf & _
                "Τιμή πώλησης: " & Format(r("sell_price"), "0.00") & " €" & vbCrLf & _
                "Ποσοστό κέρδους: " & Format(r("Profit_margin"), "0.00") & " %"
        Catch ex As Exception
            Label33.Text = ""
        End Try
    End Sub

    Private Sub Label143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label143.Click

    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel7.LinkClicked, PicPictureBox5.Click
        'Αλλαγή Εικόνας αναλωσίμου
        Try
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            PicPictureBox5.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            PicPictureBox5.DataBindings("Image").WriteValue()
            Me.MaterialBindingSource.EndEdit()
            Me.MaterialTableAdapter.Update(Me.Food_cost_xlDataSet.material)
            MsgBox("Η εικόνα του αναλωσίμου άλλαξε!", MsgBoxStyle.OkCancel, "Κοστολόγιο με...Νου! ®")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        ' previous page of the menu printout; past the first page the viewer throws and nothing changes
        Try
            ReportViewer1.CurrentPage = ReportViewer1.CurrentPage - 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ' next page of the menu printout
        Try
            ReportViewer1.CurrentPage = ReportViewer1.CurrentPage + 1
        Catch ex As Exception
        End Try
    End Sub
End Class
