' Event handlers on the main form for the ingredient screens, recipe tools and outbound links.
' Buttons switch tab pages, open new modeless tool windows, and hand web addresses to the shell
' through Process.Start, often built from the current ingredient or recipe title. Several handlers
' reload tables of the typed dataset Food_cost_xlDataSet through its table adapters, and the
' ingredient search turns typed words into a LIKE pattern. The save handler writes the edited
' ingredient column by column through the form's shared SqlCe command com, then pushes the bound
' dataset. The form-level fields con, da and com are shared with other handlers, and many handlers
' discard their exceptions so the UI carries on.
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Report control that the Button90 handler refreshes after filling the menu cost table.
    ''' </summary>
    Private WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer


    ''' <summary>
    ''' Runs only on a Yes answer. The body joins the copy details in Label160 with the box_reason
    ''' and box_mail fields, using CRLF line breaks.
    ''' </summary>
    Private Sub Label172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label172.Click

        Dim dd As String
        Dim mr As MsgBoxResult
        Dim mo As String


        mo = "Αυτό το αντίγραφο έχει προοριστεί για δώρο! " & "Το έχετε αγοράσει;"

        mr = MsgBox(mo, MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου!")

        If mr = MsgBoxResult.Yes Then
            dd = ""
            dd = dd & "Κοστολόγιο με...Νου - Αναφορά Αγοράς Δώρου, " & vbCrLf
            dd = dd & "Κάποιος αναφέρει ότι το αντίγραφο που διαθέτει το " & "έχει αγοράσει ενώ προορίζεται για δώρο!" & vbCrLf
            dd = dd & vbCrLf
            dd = dd & "Πληροφορίες αντιγράφου : " & Me.Label160.Text & vbCrLf
            dd = dd & vbCrLf
            dd = dd & "Δώρο από : " & box_reason & vbCrLf
            dd = dd & "e-mail : " & box_mail & vbCrLf

            ' Each send has its own empty Catch, so a failed first mail does not stop the second,
            ' and the thank-you box shows after Yes whatever the mail results.
            Try
                SendAnEmail("info@seldatia.gr", "gift.reports@mailbox.example", _
                                            "Κοστολόγιο με...Νου - Αναφορά Αγοράς Δώρου!", dd)
            Catch ex As Exception

            End Try

            Try
                SendAnEmail("info@seldatia.gr", Me.box_mail.Replace("|", ""), _
                                            "Κοστολόγιο με...Νου - Αναφορά Αγοράς Δώρου!", dd)
            Catch f As Exception

            End Try


            MsgBox("Ευχαριστούμε για την αναφορά!", MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νού")
        End If

    End Sub

    Private Sub PictureBox68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ucook_logo.Click
        Process.Start("http://www.ucook.gr")
    End Sub

    ''' <summary>
    ''' Keeps ComboBox10 showing the same value as ComboBox1 whenever the repeater moves to another
    ''' item. Any exception is discarded so the move still completes.
    ''' </summary>
    Private Sub DataRepeater3_CurrentItemIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataRepeater3.CurrentItemIndexChanged
        Try
            ComboBox10.SelectedValue = ComboBox1.SelectedValue
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds an HTML recommendation message and passes it, with a subject, to a new send_mail
    ''' window through its public fields before showing it. Each click opens a separate window.
    ''' </summary>
    Private Sub Label173_Click(sender As System.Object, e As System.EventArgs) Handles Label173.Click
        Dim mailtext As String

        mailtext = "" & " <h1>Κοστολόγιο με...Νού!</h1>" & _
           " <p><strong>Ένας φίλος σας προτείνει το πρόγραμμα Κοστολόγιο με...Νού!</strong></p> " & _
           " <p>ΤοΚοστολόγιο με..Νου! ® προσφέρει στον επαγγελματία του χώρου της εστίασης " & _
           "την δυνατότητα να παρουσιάζει την δημιουργική του δουλειά με έναν άκρως εξελιγμένο " & _
           "τρόπο, υπολογίζοντας με ακρίβεια τα οικονομικά στοιχεία των δημιουργιών του. " & _
           "Στο Κοστολόγιο με..Νου! ® έχουμε συμπεριλάβει την σύνθεση 2 Μενού (Εστιατορίου + Μπαρ) " & _
           "με την βοήθεια συνεργατών με διακρίσεις στον χώρο της εστίασης. Με αυτόν τον τρόπο, " & _
           "οι χρήστες του προγράμματος έχουν ζωντανά παραδείγματα κοστολόγησης συνταγών, για να " & _
           "μπορέσουν έτσι το εισάγουν και να κοστολογήσουν τις δικές τους συνταγές " & _
           "(αποκλειστικά για προσωπική τους χρήση).</p> " & _
           " <p><strong><a href='http://www.seldatia.gr' & target='_blank'>Μάθετε περισσότερα</a></strong></p> " & _
           " <hr /> " & _
           " <br /> "

        Dim va As New send_mail

        va.mailtext = mailtext
        va.subj = "Ένα πρόγραμμα που σε ενδιαφέρει"

        va.Show()
    End Sub

    Private Sub Panel6_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Panel6.MouseEnter

    End Sub

    Private Sub Panel6_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel6.Paint

    End Sub

    ''' <summary>
    ''' Each click creates and shows a new modeless window, so repeated clicks leave several copies
    ''' open. The same holds for the other handlers below that call New on a form and then Show.
    ''' </summary>
    Private Sub Button71_Click(sender As System.Object, e As System.EventArgs) Handles Button71.Click
        Dim coll_win As New COLLABORATION_CENTER
        coll_win.Show()
    End Sub

    Private Sub Button72_Click(sender As System.Object, e As System.EventArgs) Handles Button72.Click
        Dim e_w As New IMPORT_INGREDS
        e_w.Show()
    End Sub

    ''' <summary>
    ''' These four buttons only pick a page. Page 0 and page 1 of TabControl5 and TabControl2 are
    ''' the only indexes used.
    ''' </summary>
    Private Sub Button74_Click(sender As System.Object, e As System.EventArgs) Handles Button74.Click
        Me.TabControl5.SelectedIndex = 0
    End Sub

    Private Sub Button73_Click(sender As System.Object, e As System.EventArgs) Handles Button73.Click
        Me.TabControl5.SelectedIndex = 1
    End Sub

    Private Sub Button75_Click(sender As System.Object, e As System.EventArgs) Handles Button75.Click
        Me.TabControl2.SelectedIndex = 0
    End Sub

    Private Sub Button76_Click(sender As System.Object, e As System.EventArgs) Handles Button76.Click
        Me.TabControl2.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Recomputes two panel widths on every resize. The "/" operator gives a Double, which is
    ''' rounded into the Integer Width. Example: a bar 1000 wide with Panel37 at 600 makes Panel52
    ''' 200 wide, and Panel80 at 1256 makes Panel82 (1256 - 756) / 2 = 250 wide.
    ''' </summary>
    Private Sub Form1_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        Me.Panel52.Width = (Me.Bottom_Options_Bar.Width - Me.Panel37.Width) / 2
        Me.Panel82.Width = (Me.Panel80.Width - 756) / 2
    End Sub


    Private Sub Button77_Click(sender As System.Object, e As System.EventArgs) Handles Button77.Click
        Dim va As New measurement_units
        va.Show()
    End Sub

    ''' <summary>
    ''' Opens the same measurement-units window as Button77.
    ''' </summary>
    Private Sub LinkLabel44_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel44.LinkClicked
        Dim va As New measurement_units
        va.Show()
    End Sub

    ''' <summary>
    ''' On Yes, the user is told to let the download finish, take a backup, close the program and
    ''' then run the update. The download address is then opened by the system's default handler, so
    ''' the download happens outside this program.
    ''' </summary>
    Private Sub Label156_Click(sender As System.Object, e As System.EventArgs) Handles Label156.Click

        Dim answ As MsgBoxResult = MsgBox("Υπάρχει αναβαθμισμένη έκδοση για το Κοστολόγιο " & _
                                                    "με...Νού! Θέλετε να τη κατεβάσετε;", MsgBoxStyle.YesNo, _
                                                    "Κοστολόγιο με...Νού! - Update")

        If answ = Microsoft.VisualBasic.MsgBoxResult.Yes Then

            MsgBox("Παρακαλούμε περιμένετε μέχρι να 'κατέβει' η αναβαθμισμένη έκδοση " & _
                                        "και στη συνέχεια κάντε ένα αντίγραφο ασφάλειας στο Κοστολόγιο " & _
                                        "με...Νού, κλείστε το πρόγραμμα και 'τρέξτε' το update.", MsgBoxStyle.Information, _
                                        "Κοστολόγιο με...Νού!")

            Process.Start("https://www.seldatia.gr/Downloads/Kostologio_me_nou_mini.exe")
        End If

    End Sub

    ''' <summary>
    ''' Handles Click rather than LinkClicked, so a click anywhere on the label starts the search.
    ''' The term from TitleLabel4 is placed both in the q parameter and after the "#q=" fragment
    ''' marker. It is appended as typed.
    ''' </summary>
    Private Sub LinkLabel45_Click(sender As System.Object, e As System.EventArgs) Handles LinkLabel45.Click
        Dim my_str As String

        my_str = "http://www.google.com/search?hl=el&ie=UTF-8&q=" & Me.TitleLabel4.Text & _
            "#q=" & Me.TitleLabel4.Text & _
            "&hl=el&prmd=ivns&source=lnms&tbm=blg&ei=E3ysTdnvN4LpOcapvOsJ&sa=X&oi=mode_link&ct=mode&cd=7&ved=0CB0Q_AUoBg&prmdo=1&fp=b2713863b5d0b5a9"

        System.Diagnostics.Process.Start(my_str)
    End Sub

    Private Sub LinkLabel45_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel45.LinkClicked

    End Sub

    ''' <summary>
    ''' Opens a social-network search for the TitleLabel4 text, appended as typed, followed by fixed
    ''' query parameters.
    ''' </summary>
    Private Sub LinkLabel46_Click(sender As System.Object, e As System.EventArgs) Handles LinkLabel46.Click

        System.Diagnostics.Process.Start("http://www.facebook.com/search.php?q=" & Me.TitleLabel4.Text & " &init=quick&tas=0.9883623532950878")

    End Sub

    Private Sub LinkLabel46_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel46.LinkClicked

    End Sub

    ''' <summary>
    ''' The search term follows a "#" fragment, so it is read by the page rather than sent in the
    ''' request.
    ''' </summary>
    Private Sub LinkLabel47_Click(sender As System.Object, e As System.EventArgs) Handles LinkLabel47.Click
        System.Diagnostics.Process.Start("http://twitter.com/#search?q=" & Me.TitleLabel4.Text)
    End Sub

    Private Sub LinkLabel47_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel47.LinkClicked

    End Sub

    ''' <summary>
    ''' This group of four searches uses TitleTextBox. Uri.EscapeDataString percent-encodes the
    ''' title, so spaces and Greek letters become %XX sequences. For example, "ελαιόλαδο 1" becomes
    ''' a run of %CE/%CF pairs followed by "%201".
    ''' </summary>
    Private Sub LinkLabel51_Click(sender As System.Object, e As System.EventArgs) Handles LinkLabel51.Click
        System.Diagnostics.Process.Start("http://el.search.wordpress.com/?q=" & Uri.EscapeDataString(Me.TitleTextBox.Text) & "&page=")
    End Sub

    Private Sub LinkLabel51_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel51.LinkClicked

    End Sub

    ''' <summary>
    ''' The encoded title appears twice, once as the q parameter and once after "#q=". The trailing
    ''' parameters are copied verbatim.
    ''' </summary>
    Private Sub LinkLabel50_Click(sender As System.Object, e As System.EventArgs) Handles LinkLabel50.Click
        Dim my_str As String

        my_str = "http://www.google.com/search?hl=el&ie=UTF-8&q=" & Uri.EscapeDataString(Me.TitleTextBox.Text) & _
            "#q=" & Uri.EscapeDataString(Me.TitleTextBox.Text) & _
            "&hl=el&prmd=ivns&source=lnms&tbm=blg&ei=E3ysTdnvN4LpOcapvOsJ&sa=X&oi=mode_link&ct=mode&cd=7&ved=0CB0Q_AUoBg&prmdo=1&fp=b2713863b5d0b5a9"

        System.Diagnostics.Process.Start(my_str)
    End Sub

    Private Sub LinkLabel50_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel50.LinkClicked

    End Sub

    Private Sub LinkLabel49_Click(sender As System.Object, e As System.EventArgs) Handles LinkLabel49.Click

        System.Diagnostics.Process.Start("http://www.facebook.com/search.php?q=" & Uri.EscapeDataString(Me.TitleTextBox.Text) & " &init=quick&tas=0.9883623532950878")

    End Sub

    Private Sub LinkLabel49_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel49.LinkClicked

    End Sub

    Private Sub LinkLabel48_Click(sender As System.Object, e As System.EventArgs) Handles LinkLabel48.Click
        System.Diagnostics.Process.Start("http://twitter.com/#search?q=" & Uri.EscapeDataString(Me.TitleTextBox.Text))
    End Sub

    Private Sub LinkLabel48_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel48.LinkClicked

    End Sub

    ''' <summary>
    ''' This group of four searches uses TitleTextBox1, with its text appended exactly as typed.
    ''' </summary>
    Private Sub LinkLabel53_Click(sender As System.Object, e As System.EventArgs) Handles LinkLabel53.Click
        System.Diagnostics.Process.Start("http://el.search.wordpress.com/?q=" & Me.TitleTextBox1.Text & "&page=")
    End Sub

    Private Sub LinkLabel53_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel53.LinkClicked

    End Sub

    Private Sub LinkLabel52_Click(sender As System.Object, e As System.EventArgs) Handles LinkLabel52.Click
        Dim my_str As String

        my_str = "http://www.google.com/search?hl=el&ie=UTF-8&q=" & Me.TitleTextBox1.Text & _
            "#q=" & Me.TitleTextBox1.Text & _
            "&hl=el&prmd=ivns&source=lnms&tbm=blg&ei=E3ysTdnvN4LpOcapvOsJ&sa=X&oi=mode_link&ct=mode&cd=7&ved=0CB0Q_AUoBg&prmdo=1&fp=b2713863b5d0b5a9"

        System.Diagnostics.Process.Start(my_str)
    End Sub

    Private Sub LinkLabel52_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel52.LinkClicked

    End Sub

    ''' <summary>
    ''' The term comes from TitleTextBox1, and a space precedes "&amp;init", as in the other two
    ''' search handlers of this kind.
    ''' </summary>
    Private Sub LinkLabel9_Click1(sender As System.Object, e As System.EventArgs) Handles LinkLabel9.Click
        System.Diagnostics.Process.Start("http://www.facebook.com/search.php?q=" & Me.TitleTextBox1.Text & " &init=quick&tas=0.9883623532950878")
    End Sub

    Private Sub LinkLabel9_LinkClicked_1(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked

    End Sub

    Private Sub LinkLabel5_Click1(sender As System.Object, e As System.EventArgs) Handles LinkLabel5.Click
        System.Diagnostics.Process.Start("http://twitter.com/#search?q=" & Me.TitleTextBox1.Text)
    End Sub

    Private Sub LinkLabel5_LinkClicked_1(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked

    End Sub

    ''' <summary>
    ''' Toggles on the current border style. A borderless form goes back to a sizable, non-topmost
    ''' window that is maximized and has its min/max buttons. Any other form becomes borderless and
    ''' topmost, without those buttons, maximized and sized to the primary screen's working area.
    ''' </summary>
    Private Sub PictureBox29_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox29.Click

        If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None Then
            With Me
                .MaximizeBox = True
                .MinimizeBox = True
                .TopMost = False
                .FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                .WindowState = FormWindowState.Maximized
            End With
        Else
            With Me
                .MaximizeBox = False
                .MinimizeBox = False
                .TopMost = True
                .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                .WindowState = FormWindowState.Maximized
                .Width = Screen.PrimaryScreen.WorkingArea.Width
                .Height = Screen.PrimaryScreen.WorkingArea.Height
            End With
        End If

    End Sub


    Private Sub Button78_Click(sender As System.Object, e As System.EventArgs) Handles Button78.Click
        Dim bb As New notebook_print
        bb.Show()
    End Sub

    ''' <summary>
    ''' Reloads the measurement_unit table from the database. With the typed adapter's default
    ''' ClearBeforeFill, existing rows are cleared before reading.
    ''' </summary>
    Private Sub LinkLabel54_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel54.LinkClicked
        Me.Measurement_unitTableAdapter.Fill(Me.Food_cost_xlDataSet.measurement_unit)
    End Sub

    Private Sub eza_present_Click(sender As System.Object, e As System.EventArgs) Handles eza_present.Click

    End Sub

    Private Sub eza_panel_Click(sender As System.Object, e As System.EventArgs) Handles eza_panel.Click
        Process.Start("http://www.eza.gr/")
    End Sub

    Private Sub eza_panel_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles eza_panel.Paint

    End Sub

    ''' <summary>
    ''' Reads the code from the CodeLabel1 control inside the repeater's current item and passes it
    ''' to copy_recipe. If there is no current item, or no label of that name, the exception is
    ''' swallowed and nothing is copied.
    ''' </summary>
    Private Sub Button79_Click(sender As System.Object, e As System.EventArgs) Handles Button79.Click
        Try
            Dim code_label As Label = CType(DataRepeater2.CurrentItem.Controls("CodeLabel1"), Label)
            copy_recipe(code_label.Text)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button80_Click(sender As System.Object, e As System.EventArgs) Handles Button80.Click

        Dim query_win As New querytool
        query_win.Show()

    End Sub

    ''' <summary>
    ''' Re-runs update_recipe for every code returned by get_affected_recs_all, using the form's
    ''' shared da and com. It then calls monitor_zero_profit_oftb once after the loop.
    ''' </summary>
    Private Sub Button81_Click(sender As System.Object, e As System.EventArgs) Handles Button81.Click


        Dim ar As String() = get_affected_recs_all()

        For Each g As String In ar
            ' Entries that are blank or "###" after trimming are skipped, so " ### " is skipped
            ' too. "And" evaluates both comparisons.
            If g.Trim <> "" And g.Trim <> "###" Then
                update_recipe(g, da, com)
            End If
        Next

        monitor_zero_profit_oftb()

    End Sub

    ''' <summary>
    ''' Both links open the same page.
    ''' </summary>
    Private Sub LinkLabel55_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel55.LinkClicked
        Process.Start("http://www.seldatia.gr/forma_kodikou.html")
    End Sub

    Private Sub LinkLabel56_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel56.LinkClicked
        Process.Start("http://www.seldatia.gr/forma_kodikou.html")
    End Sub

    ''' <summary>
    ''' Reloads the whole ingredient table, undoing any filter applied by the search below.
    ''' </summary>
    Private Sub Button82_Click(sender As System.Object, e As System.EventArgs) Handles Button82.Click
        Me.IngredientTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient)
    End Sub

    ''' <summary>
    ''' Filters ingredients by the category selected in ComboBox1 and a LIKE pattern. Every space
    ''' becomes "%" and the text is wrapped in "%". For example, "red pepper" gives "%red%pepper%",
    ''' which matches "red bell pepper" but not "pepper red". An empty box gives "%%", which matches
    ''' every titled row in the category.
    ''' </summary>
    Private Sub Button83_Click(sender As System.Object, e As System.EventArgs) Handles Button83.Click

        Me.IngredientTableAdapter.FillBySearch(Me.Food_cost_xlDataSet.ingredient, ComboBox1.SelectedValue, "%" & Me.ing_search.Text.Replace(" ", "%") & "%")

    End Sub

    ''' <summary>
    ''' Selects the whole search text on click, so typing replaces the previous term.
    ''' </summary>
    Private Sub ing_search_Click(sender As System.Object, e As System.EventArgs) Handles ing_search.Click
        Me.ing_search.SelectAll()
    End Sub


    Private Sub ing_search_TextChanged(sender As System.Object, e As System.EventArgs) Handles ing_search.TextChanged

    End Sub

    ''' <summary>
    ''' Fills ing_used_in with the key stored in Button64's Tag. When DataGridView1 then has rows,
    ''' the click toggles Panel9.
    ''' </summary>
    Private Sub Button84_Click(sender As System.Object, e As System.EventArgs) Handles Button84.Click
        Me.Ing_used_inTableAdapter.Fill(Me.Food_cost_xlDataSet.ing_used_in, CType(Me.Button64.Tag, String))

        If Me.DataGridView1.RowCount > 0 Then
            ' When opening, the panel is sized to Panel6's height minus 10 and brought to the
            ' front, so it covers the content behind it. When Panel9 is already visible, the same
            ' button hides it.
            If Me.Panel9.Visible = False Then
                Me.Panel9.Height = Me.Panel6.Height - 10
                Me.Panel9.Visible = True
                Me.Panel9.BringToFront()
            Else
                Me.Panel9.Visible = False
            End If
        Else
            ' With no rows, the panel is left as it is and a message names the ingredient from
            ' TitleTextBox.
            MsgBox("Το συστατικό " & Me.TitleTextBox.Text & " δεν χρησιμοποιείται σε καμία συνταγή σας.", MsgBoxStyle.Information, "Κοστολόγιο με...Νού!")
        End If

    End Sub

    ''' <summary>
    ''' Shrinks the panel back to a height of 36 as well as hiding it. Button84 sets the height
    ''' again before the next showing.
    ''' </summary>
    Private Sub Button85_Click(sender As System.Object, e As System.EventArgs) Handles Button85.Click
        Me.Panel9.Height = 36
        Me.Panel9.Visible = False
    End Sub

    ''' <summary>
    ''' Acts only when a grid row is selected. The first cell's value is stored in edit_rec_code
    ''' with edit_rec_flag = 1 on this form and is also passed as sel_recipe to a new_recipe_food
    ''' window opened in edit mode.
    ''' </summary>
    Private Sub LinkLabel57_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel57.LinkClicked
        If Me.DataGridView1.SelectedRows.Count > 0 Then
            Me.edit_rec_code = Me.DataGridView1.SelectedRows.Item(0).Cells.Item(0).Value.ToString

            Me.edit_rec_flag = 1

            Dim n As New new_recipe_food
            n.isedit = True
            n.sel_recipe = Me.DataGridView1.SelectedRows.Item(0).Cells.Item(0).Value.ToString
            n.Show()
        End If
    End Sub


    ''' <summary>
    ''' Looks up every ingredient whose title matches the typed text and lists the category each one
    ''' belongs to, one "category ως ingredient" line per match.
    ''' </summary>
    Private Sub Button86_Click(sender As System.Object, e As System.EventArgs) Handles Button86.Click  'Συνώνυμα Συστατικών

        Dim dt As New DataTable
        Dim da As New SqlCeDataAdapter("", con)
        Dim bb As DataRow


        Dim t As String = ""
        Dim res_str As String = ""

        ' InputBox returns an empty string on Cancel, so cancelling shows the same warning as a
        ' blank entry.
        t = InputBox("Ποιό συστατικό ψάχνετε;", "Αναζήτηση συστατικού")

        If t.Trim = "" Then
            MsgBox("Πρέπει πρώτα να δώσετε έναν τίτλο συστατικού που ψάχνετε.", MsgBoxStyle.Exclamation, _
                   "Κοστολόγιο με...Νού!")
        Else
            ' The title goes in through the @title parameter. The pattern follows the Button83
            ' search, so "olive oil" becomes "%olive%oil%". The adapter opens the shared
            ' connection con for the fill if it is closed.
            da.SelectCommand.CommandText = "select c.title, i.title from ingredient_category c inner join ingredient i on i.category = c.code " & _
                                                "where i.title like @title"
            da.SelectCommand.Parameters.AddWithValue("@title", "%" & t.Replace(" ", "%") & "%")

            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                MsgBox("Δεν μπορούμε να βρούμε αυτό το συστατικό. Δοκιμάστε κάποιο άλλο πιο " & _
                       "γενικό τίτλο.", MsgBoxStyle.Information, "Κοστολόγιο με...Νού!")
            End If

            ' Each row adds one line, so two matches in different categories give two lines under
            ' the heading.
            If dt.Rows.Count > 0 Then
                For Each bb In dt.Rows
                    res_str = res_str & bb(0).ToString & " ως " & bb(1).ToString & vbCrLf
                Next
                MsgBox("Το συστατικό βρέθηκε στις παρακάτω κατηγορίες : " & vbCrLf & res_str, MsgBoxStyle.Information, "Κοστολόγιο με...Νού!")
            End If
        End If

        ' Reached on every path except an exception. The command, adapter and table are created
        ' for this lookup only, so they are disposed here.
        dt.Dispose()
        da.SelectCommand.Dispose()
        da.Dispose()

    End Sub


    Private Sub Button87_Click(sender As System.Object, e As System.EventArgs) Handles Button87.Click
        Me.TabControl6.SelectedIndex = 1
    End Sub

    Private Sub Button88_Click(sender As System.Object, e As System.EventArgs) Handles Button88.Click
        Me.TabControl6.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Sends the encoded ingredient title to a nutrition site's search.
    ''' </summary>
    Private Sub LinkLabel58_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel58.LinkClicked
        Process.Start("http://thermides.gr/?q=" & Uri.EscapeDataString(Me.TitleTextBox.Text))
    End Sub

    ''' <summary>
    ''' Opens a public nutrient database search page; no term is passed.
    ''' </summary>
    Private Sub LinkLabel59_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel59.LinkClicked
        Process.Start("http://ndb.nal.usda.gov/ndb/search/list")
    End Sub


    ''' <summary>
    ''' Keeps the nutrition caption in step with the ingredient title. The caption says that the
    ''' values are per 100 grams. Any exception is discarded.
    ''' </summary>
    Private Sub TitleTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles TitleTextBox.TextChanged

        Try
            nutr_explain.Text = "Δώστε τις διατροφικές τιμές για το συστατικό '" & Me.TitleTextBox.Text & "' ανά 100 γραμμάρια"
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button89_Click(sender As System.Object, e As System.EventArgs) Handles Button89.Click
        Me.TabControl7.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The page switch happens before the Try, so the report tab shows even if the fill fails. The
    ''' menu cost table is filled with the key in Label64, and the viewer is refreshed and then set
    ''' to percent zoom.
    ''' </summary>
    Private Sub Button90_Click(sender As System.Object, e As System.EventArgs) Handles Button90.Click
        Me.TabControl7.SelectedIndex = 1

        Try
            Me.menu_printout_costTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_printout_cost, Me.Label64.Text)
            Me.ReportViewer2.RefreshReport()
            Me.ReportViewer2.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel60_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel60.LinkClicked
        Dim e_w As New most_used_ingreds_vol
        e_w.Show()
    End Sub

    Private Sub LinkLabel61_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel61.LinkClicked
        Dim e_w As New most_used_ingreds_times
        e_w.Show()
    End Sub

    Private Sub LinkLabel62_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel62.LinkClicked
        Dim e_w As New ings_used_in
        e_w.Show()
    End Sub

    Private Sub LinkLabel63_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel63.LinkClicked
        Dim e_w As New suppliers_ings
        e_w.Show()
    End Sub

    Private Sub DataRepeater6_CurrentItemIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataRepeater6.CurrentItemIndexChanged

    End Sub

    Private Sub Panel20_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel20.Paint

    End Sub

    Private Sub Label142_Click(sender As System.Object, e As System.EventArgs) Handles Label142.Click

    End Sub

    ''' <summary>
    ''' Refills the supplier's ingredient list whenever Label142's text changes, using that text as
    ''' the ID. Errors are discarded, leaving the previous rows in place.
    ''' </summary>
    Private Sub Label142_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label142.TextChanged
        Try
            Me.Supplier_ingredients_repTableAdapter.FillByID(Me.Food_cost_xlDataSet.supplier_ingredients_rep, Me.Label142.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox68_Click_1(sender As System.Object, e As System.EventArgs)
        Process.Start("http://www.sponsor.example")
    End Sub

    ''' <summary>
    ''' Saves the ingredient in sel_ingred_id through nine single-column UPDATE statements on the
    ''' shared com, in order. The first statement that throws skips the rest and goes to the error
    ''' message. Statements already run are not undone here.
    ''' </summary>
    Private Sub Button12_Click_1(sender As System.Object, e As System.EventArgs) Handles Button12.Click

        Try

            ' Both parameter names are reused by every statement, so the collection is cleared
            ' before each pair is added.
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", Me.sel_ingred_id.Text)
            ' Decimal values are sent as strings with any comma turned into a dot, whatever the UI
            ' culture. For example, a Greek-culture "12,50" becomes "12.50" before the database
            ' converts it.
            com.Parameters.AddWithValue("@value", Me.WastageTextBox.Text.Replace(",", "."))
            com.CommandText = "update ingredient set wastage = @value where code = @code"
            com.ExecuteNonQuery()

            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", Me.sel_ingred_id.Text)
            com.Parameters.AddWithValue("@value", Me.Unit_costNumericUpDown.Value.ToString.Replace(",", "."))
            com.CommandText = "update ingredient set unit_cost = @value where code = @code"
            com.ExecuteNonQuery()

            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", Me.sel_ingred_id.Text)
            com.Parameters.AddWithValue("@value", Me.Cost_val_inNumericUpDown.Value.ToString.Replace(",", "."))
            com.CommandText = "update ingredient set cost_val_in = @value where code = @code"
            com.ExecuteNonQuery()

            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", Me.sel_ingred_id.Text)
            ' Prefixing "" turns the selected value into a String, and a Nothing selection becomes
            ' an empty string.
            com.Parameters.AddWithValue("@value", "" & Me.Cost_inComboBox.SelectedValue)
            com.CommandText = "update ingredient set cost_in = @value where code = @code"
            com.ExecuteNonQuery()

            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", Me.sel_ingred_id.Text)
            com.Parameters.AddWithValue("@value", Me.nutr_calories.Value.ToString.Replace(",", "."))
            com.CommandText = "update ingredient set NUTR_Calories = @value where code = @code"
            com.ExecuteNonQuery()

            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", Me.sel_ingred_id.Text)
            com.Parameters.AddWithValue("@value", Me.nutr_proteins.Value.ToString.Replace(",", "."))
            com.CommandText = "update ingredient set NUTR_Proteins = @value where code = @code"
            com.ExecuteNonQuery()

            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", Me.sel_ingred_id.Text)
            com.Parameters.AddWithValue("@value", Me.nutr_hydrades.Value.ToString.Replace(",", "."))
            com.CommandText = "update ingredient set NUTR_Hydrades = @value where code = @code"
            com.ExecuteNonQuery()

            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", Me.sel_ingred_id.Text)
            com.Parameters.AddWithValue("@value", Me.nutr_fat.Value.ToString.Replace(",", "."))
            com.CommandText = "update ingredient set NUTR_Fat = @value where code = @code"
            com.ExecuteNonQuery()

            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", Me.sel_ingred_id.Text)
            com.Parameters.AddWithValue("@value", "" & Me.SupplierComboBox.SelectedValue)
            com.CommandText = "update ingredient set supplier = @value where code = @code"
            com.ExecuteNonQuery()

            ' The bound dataset is pushed after the direct updates. Its failure goes on to the
            ' error message below, and no success message shows.
            Try

                ' Validate commits the focused control's edit, EndEdit moves the binding's pending
                ' values into the dataset row, and Update writes the changed rows to the database.
                Me.Validate()
                Me.IngredientBindingSource.EndEdit()
                Me.IngredientTableAdapter.Update(Me.Food_cost_xlDataSet.ingredient)

            Catch ex As Exception
                Throw
            End Try

            MsgBox("Οι αλλαγές στα συστατικά σας έγιναν επιτυχώς!", MsgBoxStyle.OkCancel, "Κοστολόγιο με...Νου! ®")

        Catch ex As Exception
            MsgBox("Οι αλλαγές στα συστατικά σας δεν ολοκληρώθηκαν! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")

        Finally
            ' Leaves the shared command with no parameters, whether the save succeeds or fails, so
            ' later users of com start clean.
            If com IsNot Nothing Then com.Parameters.Clear()
        End Try


    End Sub

End Class
