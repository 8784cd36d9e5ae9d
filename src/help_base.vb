''' <summary>
''' Shows the program's help page how_to.htm (next to the exe) as text: a WebBrowser has no
''' engine under Mono.
''' </summary>
Public Class help_base

    Private Sub help_base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim html As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "how_to.htm"))
            RichTextBox1.Text = Net.WebUtility.HtmlDecode(System.Text.RegularExpressions.Regex.Replace(html, "<[^>]*>", "")).Trim
        Catch ex As Exception
            MsgBox("Πρόβλημα με το σύστημα βοήθειας! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")
        End Try
    End Sub
End Class
