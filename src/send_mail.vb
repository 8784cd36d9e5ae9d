Imports System.Net.Mail

''' <summary>
''' Sends the HTML mail the caller gives (mailtext, subj) to an address the user types. The SMTP
''' host and the From address come from system.net/mailSettings in the config file.
''' </summary>
Public Class send_mail
    Public mailtext As String
    Public subj As String

    Private Sub send_mail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label3.Text = subj
        TextBox2.Text = mailtext
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim recipient As MailAddress
        Try
            recipient = New MailAddress(TextBox1.Text.Trim)
        Catch ex As Exception
            MsgBox("Πληκτρολογήστε μια σωστή διεύθυνση e-mail!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")
            Exit Sub
        End Try

        Try
            Using msg As New MailMessage()
                msg.To.Add(recipient)
                msg.Subject = subj
                msg.Body = mailtext
                msg.IsBodyHtml = True
                Using smtp As New SmtpClient()
                    smtp.Send(msg)
                End Using
            End Using
            MsgBox("Το μήνυμα στάλθηκε!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
            Me.Close()
        Catch ex As Exception
            MsgBox("Το μήνυμα δεν στάλθηκε! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
        End Try
    End Sub
End Class
