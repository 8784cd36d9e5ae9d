Imports System.Net.Mail

''' <summary>
''' Mails the user's message, with the licence/version line the caller puts in contact_boxcode,
''' to the support address. SMTP host and From come from system.net/mailSettings.
''' </summary>
Public Class contact_us

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox2.Text.Trim = "" Then
            MsgBox("Γράψτε το μήνυμά σας!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")
            Exit Sub
        End If

        Try
            Using msg As New MailMessage()
                msg.To.Add("info@costing-help.example")
                msg.Subject = "Επικοινωνία : " & contact_boxcode.Text
                msg.Body = contact_boxcode.Text & vbCrLf & "E-mail : " & TextBox1.Text & vbCrLf & vbCrLf & TextBox2.Text
                Using smtp As New SmtpClient()
                    smtp.Send(msg)
                End Using
            End Using
            MsgBox("Το μήνυμά σας στάλθηκε!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
            Me.Close()
        Catch ex As Exception
            MsgBox("Το μήνυμα δεν στάλθηκε! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
        End Try
    End Sub
End Class
