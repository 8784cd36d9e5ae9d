Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Reports page: the report windows nothing else opens.
    Private Sub Label106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label106.Click
        ' Each click creates a new instance of the report window and shows it modelessly, so
        ' clicking again opens a second copy; nothing here tracks an already open window.
        Dim e_w As New ALL_SUPPLIERS
        e_w.Show()
    End Sub

    Private Sub Label107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label107.Click
        Dim e_w As New All_recipes_simple
        e_w.Show()
    End Sub

    Private Sub Label108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label108.Click
        Dim e_w As New all_contacts
        e_w.Show()
    End Sub

    Private Sub Label109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label109.Click
        Dim e_w As New all_ingreds_list
        e_w.Show()
    End Sub

    Private Sub Label112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label112.Click
        Dim e_w As New menu_engineering_rep
        e_w.Show()
    End Sub

    ' The photo gallery page, refilled as its own refresh picture does.
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ' The tab is switched to page index 12 before the refill is run, so PictureBox47_Click
        ' does its work with the gallery page already in front.
        TabControl1.SelectedIndex = 12
        PictureBox47_Click(sender, e)
    End Sub

    ' Food guide: the search links act on the entry's title, as LinkLabel31-34 do for a recipe.
    Private Sub DataRepeater12_CurrentItemIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataRepeater12.CurrentItemIndexChanged

    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        ' Without a title there is nothing to search for.
        For Each l As LinkLabel In New LinkLabel() {LinkLabel27, LinkLabel28, LinkLabel29, LinkLabel30}
            ' All four search links follow the same rule, recomputed on every keystroke; a title
            ' of only spaces trims to empty and so counts as no title.
            l.Enabled = TextBox21.Text.Trim <> ""
        Next
    End Sub

    ''' <summary>
    ''' Builds the search address by appending the escaped title to a query prefix and hands it to
    ''' the shell, which opens it in the default browser. For example, "Greek salad" becomes
    ''' "Greek%20salad", and Greek letters are percent-encoded, so spaces and symbols cannot break
    ''' the query string. Any failure to start the process is swallowed and nothing is shown.
    ''' </summary>
    Private Sub food_guide_search(ByVal url As String)
        Try
            System.Diagnostics.Process.Start(url & Uri.EscapeDataString(TextBox21.Text))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each search link passes only a prefix that ends just after the query parameter's "=",
    ''' because food_guide_search adds the encoded title right after it.
    ''' </summary>
    Private Sub LinkLabel27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel27.Click
        food_guide_search("http://www.google.gr/search?hl=el&source=hp&q=")
    End Sub

    Private Sub LinkLabel28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel28.Click
        food_guide_search("http://images.google.gr/images?hl=el&q=")
    End Sub

    Private Sub LinkLabel29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel29.Click
        food_guide_search("http://www.youtube.com/results?search_query=")
    End Sub

    Private Sub LinkLabel30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel30.Click
        food_guide_search("http://el.search.wordpress.com/?q=")
    End Sub

    ' Gallery: choosing a category shows its photos; LinkLabel38 shows them all again.
    Private Sub DataRepeater14_CurrentItemIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataRepeater14.CurrentItemIndexChanged
        Try
            ' The filter text is built from the current category's title. Single quotes are
            ' doubled so that a title such as O'Neil becomes 'O''Neil' and stays a valid string
            ' literal. If the expression still fails, the exception is ignored and the previous
            ' filter stays in place.
            PHOTOGALLERYBindingSource.Filter = "category_title = '" & Label139.Text.Replace("'", "''") & "'"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label139.Click
        ' Clicking the title reapplies the filter through the same path. This matters when the
        ' clicked category is already current, because then CurrentItemIndexChanged does not fire.
        DataRepeater14_CurrentItemIndexChanged(sender, e)
    End Sub

    Private Sub LinkLabel38_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel38.LinkClicked
        ' Removing the filter brings back every photo, whichever category was chosen before.
        PHOTOGALLERYBindingSource.RemoveFilter()
    End Sub

    ' The note text is saved with the notebook's save button.
    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged

    End Sub

    ' Suppliers: a logo in the list opens that supplier's card; the web site link opens the site.
    Private Sub LogoPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoPictureBox.Click
        ' Only the tab page changes here; no record is selected, so the card shows whichever
        ' supplier row the bound data already has as current.
        TabControl2.SelectedIndex = 0
    End Sub

    Private Sub LinkLabel39_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel39.LinkClicked
        Try
            ' The box text goes to the shell unchanged, and any start failure is silently dropped.
            System.Diagnostics.Process.Start(WEBSITETextBox.Text) '<< just a url!
        Catch ex As Exception
        End Try
    End Sub

    ' Activation page: RadioButton2 shows the form that asks the vendor for a code (it sends the
    ' details and the machine code by the contact form); no code is made, taken or kept here.
    Private Sub LinkLabel37_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel37.LinkClicked
        ' Checking RadioButton2 raises its CheckedChanged, which swaps the panels. If it is
        ' already checked, no event is raised and nothing changes.
        RadioButton2.Checked = True
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' The web activation panel and the request fields are always shown in opposite states, so
        ' only one of the two ways is visible at a time.
        web_activate_panel.Visible = Not RadioButton2.Checked
        For Each c As Control In New Control() {Label101, LOCAL_BOXCODE, Label104, LOCAL_FULLNAME, Label102, LOCAL_PHONE, Label103, LOCAL_EMAIL, Button5}
            c.Visible = RadioButton2.Checked
        Next
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' A new contact form is filled in from the activation fields. The message body joins the
        ' name, phone and machine code with line breaks.
        Dim contact_main_form As New contact_us
        contact_main_form.contact_boxcode.Text = LOCAL_BOXCODE.Text
        contact_main_form.TextBox1.Text = LOCAL_EMAIL.Text
        contact_main_form.TextBox2.Text = "Αίτηση κωδικού ενεργοποίησης" & vbCrLf & "Ονοματεπώνυμο : " & LOCAL_FULLNAME.Text & vbCrLf & _
            "Τηλέφωνο : " & LOCAL_PHONE.Text & vbCrLf & "Κωδικός μηχανής : " & web_machine_code.Text
        ' The form is only shown; nothing is sent until the user sends it from that window.
        contact_main_form.Show()
    End Sub

    ' Notices that lead to the page they speak of.
    Private Sub Label125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label125.Click
        Dim va As New measurement_units
        va.Show()
    End Sub

    Private Sub Label126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label126.Click
        ' After switching to tab page index 10, Button20_Click runs as if it had been clicked, so
        ' that page's own setup runs too.
        TabControl1.SelectedIndex = 10
        Button20_Click(sender, e)
    End Sub

    Private Sub Label136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label136.Click
        ' This loads the page into the embedded browser control on the form, not in an external
        ' browser.
        FOODCAPITAL_BROWSER.Navigate("http://www.foodcapital.gr")
    End Sub

    Private Sub Label137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label137.Click
        ' PerformClick raises Button61's Click event, so the notice does exactly what that button
        ' does.
        Button61.PerformClick()
    End Sub

    ' Internet page: the sites the converter and recipe links used to open, in the page's browser.
    Private Sub LinkLabel35_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel35.LinkClicked
        ' These links load into WebBrowser4 on the Internet page, replacing whatever page it was
        ' showing.
        WebBrowser4.Navigate("http://recfoodcooking.org/cvtunits.html")
    End Sub

    Private Sub LinkLabel36_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel36.LinkClicked
        WebBrowser4.Navigate("http://www.hungrymonster.com/calculators.cfm")
    End Sub

    Private Sub LinkLabel40_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel40.LinkClicked
        WebBrowser4.Navigate("http://recipes-page.example/page060.html")
    End Sub

    Private Sub LinkLabel41_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel41.LinkClicked
        WebBrowser4.Navigate("http://www.mageiremata.gr/wmt/webpages/index.php?lid=1&pid=7")
    End Sub

    Private Sub LinkLabel42_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel42.LinkClicked
        WebBrowser4.Navigate("http://www.icookgreek.com/index.asp?a_id=251")
    End Sub

    Private Sub Panel42_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel42.Paint

    End Sub
End Class
