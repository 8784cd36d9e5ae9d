Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading.Tasks

''' <summary>The windows send_mail, contact_us, help_base, IMPORT_INGREDS and COLLABORATION_CENTER.</summary>
Public Class HelpMailImportTests
    Inherits DbTest

    ' app.config sends mail to 127.0.0.1:2525; this takes one SMTP session while send runs and returns its lines.
    Private Function Smtp(send As Action) As List(Of String)
        ' The listener starts before send runs, so the client's connection is queued instead of
        ' refused.
        Dim l As New TcpListener(IPAddress.Loopback, 2525)
        l.Start()
        Try
            ' The session runs on a worker thread because send blocks the calling thread in Ui.Run
            ' until the mail has gone.
            Dim t = Task.Run(Function()
                                 Dim lines As New List(Of String)
                                 Using c = l.AcceptTcpClient(), r As New StreamReader(c.GetStream()), w As New StreamWriter(c.GetStream())
                                     w.AutoFlush = True
                                     ' The greeting has to come first, since an SMTP client waits
                                     ' for 220 before it sends anything.
                                     w.Write("220 x" & vbCrLf)
                                     Dim data = False
                                     Do
                                         Dim line = r.ReadLine()
                                         ' The loop ends only when the client closes the
                                         ' connection and ReadLine returns Nothing.
                                         If line Is Nothing Then Exit Do
                                         lines.Add(line)
                                         ' In data mode, lines are recorded until a lone "." ends
                                         ' the message, which is answered with 250. For example,
                                         ' DATA, two body lines, then "." get the replies 354 and
                                         ' then 250.
                                         If data Then
                                             data = line <> "."
                                             If Not data Then w.Write("250 ok" & vbCrLf)
                                         Else
                                             data = line.StartsWith("DATA")
                                             ' In command mode, DATA gets 354, QUIT gets 221 and
                                             ' every other command gets 250.
                                             w.Write(If(data, "354 go", If(line.StartsWith("QUIT"), "221 bye", "250 ok")) & vbCrLf)
                                         End If
                                     Loop
                                 End Using
                                 Return lines
                             End Function)
            send()
            ' The wait is bounded to ten seconds, so a client that never connects or never closes
            ' fails the test instead of hanging it.
            Assert.True(t.Wait(10000))
            Return t.Result
        Finally
            ' Stop runs in Finally to free port 2525 for the next test, even when an assertion
            ' throws.
            l.Stop()
        End Try
    End Function

    ' The mail's body: the base64 lines after the headers.
    Private Function Body(mail As List(Of String)) As String
        ' The headers end at the first empty line. The lines after it, up to the terminating ".",
        ' are joined, base64-decoded and read as UTF-8. This assumes the body was sent
        ' base64-encoded.
        Return Text.Encoding.UTF8.GetString(Convert.FromBase64String(String.Concat(mail.Skip(mail.IndexOf("") + 1).TakeWhile(Function(x) x <> "."))))
    End Function

    <Fact>
    Sub SendMailSendsTheHtmlMail()
        Dim html = "<h1>Κοστολόγιο με...Νού!</h1> <p>Ένας φίλος σας προτείνει το πρόγραμμα</p>"
        Dim mail = Smtp(Sub() Ui.Run(Sub()
                                         Dim f As New send_mail
                                         f.mailtext = html
                                         f.subj = "Invitation"
                                         f.Show()
                                         f.TextBox1.Text = "friend@example.com"
                                         ' The answer is queued before the click, so the
                                         ' confirmation box shown after sending is answered.
                                         Ui.Answer("OK")
                                         f.Button1.PerformClick()
                                     End Sub))
        Assert.Contains("MAIL FROM:<bratevio@localhost>", mail)
        Assert.Contains("RCPT TO:<friend@example.com>", mail)
        Assert.Contains("Subject: Invitation", mail)
        Assert.Contains("Content-Type: text/html; charset=utf-8", mail)
        ' The decoded body must match the Greek HTML exactly, which shows it survived the UTF-8
        ' encoding.
        Assert.Equal(html, Body(mail))
        Assert.Contains("Το μήνυμα στάλθηκε!", Ui.Seen.Last())
    End Sub

    <Fact>
    Sub SendMailRefusesAMalformedAddress()
        ' Ui.Run returns the lambda's value here. A visible form means the window stayed open
        ' after refusing the address.
        Dim open = Ui.Run(Function()
                              Dim f As New send_mail
                              f.Show()
                              f.TextBox1.Text = "friend.example.com"
                              Ui.Answer("OK")
                              f.Button1.PerformClick()
                              Return f.Visible
                          End Function)
        Assert.True(open)
        ' A single shown message means no send was attempted, so no failure box followed the
        ' warning.
        Assert.Contains("σωστή διεύθυνση e-mail", Ui.Seen.Single())
    End Sub

    <Fact>
    Sub SendMailReportsASendFailure()
        ' Nothing listens on the configured port.
        Ui.Run(Sub()
                   Dim f As New send_mail
                   f.Show()
                   f.TextBox1.Text = "friend@example.com"
                   Ui.Answer("OK")
                   f.Button1.PerformClick()
               End Sub)
        ' The failure message must be the only one shown; no success box may appear as well.
        Assert.Contains("Το μήνυμα δεν στάλθηκε!", Ui.Seen.Single())
    End Sub

    <Fact>
    Sub ContactUsMailsTheMessageToSupport()
        Dim mail = Smtp(Sub() Ui.Run(Sub()
                                         Dim c As New contact_us
                                         ' The box code is set before Show and is expected to
                                         ' reach the mail body alongside the sender's address.
                                         c.contact_boxcode.Text = "BOX | 1.0.0.0"
                                         c.Show()
                                         c.TextBox1.Text = "user@example.com"
                                         c.TextBox2.Text = "Δεν τυπώνεται η συνταγή."
                                         Ui.Answer("OK")
                                         c.Button1.PerformClick()
                                     End Sub))
        Assert.Contains("RCPT TO:<info@costing-help.example>", mail)
        Dim text = Body(mail)
        Assert.Contains("BOX | 1.0.0.0", text)
        Assert.Contains("user@example.com", text)
        Assert.Contains("Δεν τυπώνεται η συνταγή.", text)
    End Sub

    <Fact>
    Sub ContactUsRefusesAnEmptyMessage()
        Ui.Run(Sub()
                   Dim c As New contact_us
                   c.Show()
                   ' A message of only spaces counts as empty.
                   c.TextBox2.Text = "  "
                   Ui.Answer("OK")
                   c.Button1.PerformClick()
               End Sub)
        Assert.Contains("Γράψτε το μήνυμά σας!", Ui.Seen.Single())
    End Sub

    <Fact>
    Sub HelpShowsTheHelpPage()
        Dim text = Ui.Run(Function()
                              Dim h As New help_base
                              h.Show()
                              Return h.RichTextBox1.Text
                          End Function)
        Assert.Contains("Συνταγές", text)
        Assert.Contains("Αντίγραφα ασφαλείας", text)
        ' No "<" may remain, so the page's markup must have been turned into plain text.
        Assert.DoesNotContain("<", text)
    End Sub

    <Fact>
    Sub ImportCreatesIngredientsAndSkipsMalformedLines()
        Exec("insert into ingredient_category (code, title) values ('c1', 'Άλευρα')")
        Dim file = Path.Combine(Dir, "ings.csv")
        IO.File.WriteAllLines(file, {"Αλεύρι;1,20;5", "Ζάχαρη;0.9;0", "Χωρίς τιμή;;3", "Βούτυρο;8"})
        ' Two answers are queued in order: the path for the open dialog, then OK for the summary
        ' box.
        Ui.Answer(file, "OK")
        Ui.Run(Sub()
                   Dim f As New IMPORT_INGREDS
                   f.Show()
                   f.ComboBox1.SelectedValue = "c1"
                   ' This is the same value as the Kg constant in DatabaseTests. It is expected
                   ' back as cost_in on the imported rows.
                   f.ComboBox2.SelectedValue = "a0e78917-eb8e-41f0-8f5c-b9ed97e72461"
                   f.Button1.PerformClick()
               End Sub)
        Dim t = Table("select code, title, unit_cost, wastage, cost_val_in, cost_in from ingredient where category = 'c1' order by title")
        Assert.Equal({"Αλεύρι", "Ζάχαρη"}, t.Rows.Cast(Of DataRow).Select(Function(r) r("title").ToString))
        ' The third field becomes wastage (5 for the first line), and cost_val_in is 1 on an
        ' imported row.
        Assert.Equal({1.2, 5, 1}, {t.Rows(0)("unit_cost"), t.Rows(0)("wastage"), t.Rows(0)("cost_val_in")}.Select(Function(v) CDbl(v)))
        Assert.Equal("a0e78917-eb8e-41f0-8f5c-b9ed97e72461", t.Rows(1)("cost_in"))
        ' Each imported row gets its own code.
        Assert.NotEqual(t.Rows(0)("code"), t.Rows(1)("code"))
        Assert.Contains("Εισήχθησαν 2 συστατικά.", Ui.Seen.Last())
        ' The skipped lines are reported by their one-based numbers in the file.
        Assert.Contains("παραλείφθηκαν : 3, 4", Ui.Seen.Last())
    End Sub

    <Fact>
    Sub CollaborationCenterLinksThePartnerSites()
        Dim links = Ui.Run(Function()
                               Dim f As New COLLABORATION_CENTER
                               f.Show()
                               ' The link texts are sorted, so the comparison does not depend on
                               ' the order the controls were added.
                               Return f.Controls.OfType(Of LinkLabel).Select(Function(l) l.Text).OrderBy(Function(s) s).ToList()
                           End Function)
        Assert.Equal({"http://www.eza.gr/", "http://www.foodcapital.gr", "http://www.partner-one.example", "http://www.partner-two.example",
                      "http://www.sponsor.example", "http://www.ucook.gr", "http://www.vendor.example/"}, links)
    End Sub
End Class
