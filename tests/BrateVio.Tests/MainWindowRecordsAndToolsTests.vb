Imports System.IO
Imports System.Reflection

''' <summary>The main window's suppliers, contacts, notebook, articles, food guide, gallery, tools, reports and help pages.</summary>
Public Class MainWindowRecordsAndToolsTests
    Inherits DbTest

    ' A user's click: Click, and LinkClicked for a link.
    Private Shared Sub Click(c As Control)
        ' Tests drive the main window's record pages (suppliers, contacts, notebook, articles,
        ' food guide), the gallery, tools, report windows, backup, activation and help, then check
        ' database rows, open forms and shown messages. Most tests open a window through Open on
        ' the page index of their feature, inside Ui.Run, and queue dialog answers with Ui.Answer
        ' before the click that asks. Click raises the protected click handlers, Type commits text
        ' to a bound row by moving focus, and Opened finds forms by type name. The window's
        ' controls are reached as properties, so the report theory can look them up by name with
        ' reflection.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        Dim l = TryCast(c, LinkLabel)
        ' A LinkLabel gets both events, so a handler wired to either its click or its link click
        ' runs; the control must have at least one link.
        If l IsNot Nothing Then GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(l, {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    ' Types into a bound box and leaves it, which hands the text to the row.
    Private Shared Sub Type(box As TextBox, text As String, leaveTo As Control)
        box.Focus()
        box.Text = text
        ' Moving focus elsewhere makes the box lose focus, which pushes its text into the bound
        ' row.
        leaveTo.Focus()
    End Sub

    ' The main window on a page, its start-up messages forgotten.
    Private Shared Function Open(Optional page As Integer = 0) As Form1
        Dim f = MainWindow.Open()
        ' The page index chooses which tab of TabControl1 is shown, for example 5 for suppliers
        ' and 10 for tools.
        f.TabControl1.SelectedIndex = page
        ' Messages shown while the window starts are cleared so the checks below count only the
        ' test's own.
        Ui.Seen.Clear()
        Return f
    End Function

    Private Shared Function Opened(name As String) As Form
        ' The last matching form is the most recently opened one; the name match ignores case, and
        ' Nothing comes back when none is open.
        Return Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) String.Equals(x.GetType().Name, name, StringComparison.OrdinalIgnoreCase))
    End Function

    <Fact>
    Public Sub SupplierIsAddedEditedGivenALogoAndDeletedFreeingItsIngredients()
        Dim pic = PictureFile()
        ' Ui.Run hands back the function's result, here the new supplier's code read from Label142
        ' before the save.
        Dim code = Ui.Run(Function()
                              Dim f = Open(5)
                              f.Button16.PerformClick()
                              ' After Button16 the list holds a single supplier, the new one.
                              Assert.Equal(1, f.DataRepeater6.ItemCount)
                              Type(f.TitleTextBox2, "Λαχανικά ΑΕ", f.PhoneTextBox)
                              Ui.Answer(pic)
                              Click(f.LinkLabel13)
                              Dim c = f.Label142.Text
                              f.Button9.PerformClick()
                              Return c
                          End Function)
        Assert.Equal("Λαχανικά ΑΕ", Scalar("select title from supplier where code = @p0", code))
        Assert.False(IsDBNull(Scalar("select logo from supplier where code = @p0", code)))
        ' An ingredient is tied to the new supplier so its listing, and the clearing of that link
        ' on deletion, can be checked.
        Exec("insert into ingredient (code, category, title, supplier) values ('i1', '0', 'Ντομάτα', @p0)", code)
        Ui.Run(Sub()
                   Dim f = Open(5)
                   ' Find returns the row index of the supplier's code, and setting Position makes
                   ' it the current row.
                   f.SupplierBindingSource.Position = f.SupplierBindingSource.Find("code", code)
                   f.Button76.PerformClick()
                   Assert.Equal("Ντομάτα", f.DataGridView2.Rows(0).Cells(1).Value)
                   Ui.Answer("Yes")
                   Click(f.PictureBox66)
                   Assert.Null(f.LogoPictureBox1.Image)
                   Ui.Answer("Yes")
                   ' After the Yes the supplier is deleted and the ingredient's supplier goes back
                   ' to '0'.
                   f.Button24.PerformClick()
               End Sub)
        Assert.Equal(0L, Scalar("select count(*) from supplier where code = @p0", code))
        Assert.Equal("0", Scalar("select supplier from ingredient where code = 'i1'"))
    End Sub

    <Fact>
    Public Sub ContactIsAddedSavedGivenAPhotoClearedAndDeleted()
        ' The one contact category is the one a new contact gets, as the row check below shows.
        Exec("insert into contact_category (code, title) values ('cc', 'Φίλοι')")
        Dim pic = PictureFile()
        Dim code = Ui.Run(Function()
                              Dim f = Open(6)
                              f.Button26.PerformClick()
                              Type(f.TextBox4, "Μαρία", f.TextBox5)
                              Ui.Answer(pic)
                              Click(f.LinkLabel15)
                              Dim c = f.Label72.Text
                              f.Button25.PerformClick()
                              Return c
                          End Function)
        Assert.Contains("Οι αλλαγές σας αποθηκεύθηκαν!", Ui.Seen.Last())
        Dim row = Table("select first_name, category, pic from contact where code = @p0", code).Rows(0)
        Assert.Equal({"Μαρία", "cc"}, {row(0), row(1)})
        Assert.False(IsDBNull(row(2)))
        Ui.Run(Sub()
                   Dim f = Open(6)
                   f.ContactBindingSource.Position = f.ContactBindingSource.Find("code", code)
                   Ui.Answer("Yes")
                   ' The Yes confirms clearing the photo, and the save then writes a database
                   ' null.
                   Click(f.PictureBox67)
                   f.Button25.PerformClick()
               End Sub)
        Assert.True(IsDBNull(Scalar("select pic from contact where code = @p0", code)))
        Ui.Run(Sub()
                   Dim f = Open(6)
                   f.ContactBindingSource.Position = f.ContactBindingSource.Find("code", code)
                   f.Button35.PerformClick()
               End Sub)
        Assert.Equal(0L, Scalar("select count(*) from contact"))
    End Sub

    <Fact>
    Public Sub NotebookShowsTheDaysNotesAddsSavesPrintsAndDeletes()
        ' The seeded note is dated on another day than the one chosen below, so the day's list
        ' starts empty.
        Exec("insert into notebook values ('old', '2020-05-01', 'Παλιά')")
        Ui.Run(Sub()
                   Dim f = Open(7)
                   f.MonthCalendar1.SetDate(New Date(2021, 3, 7))
                   Assert.Equal(0, f.DataRepeater10.ItemCount)
                   f.Button36.PerformClick()
                   f.Button39.PerformClick()
                   Assert.Equal(1, f.DataRepeater10.ItemCount)
                   ' Focus moves to the calendar so the typed note text reaches its row before the
                   ' saving click.
                   Type(f.TextBox14, "Παραγγελία λαδιού", f.MonthCalendar1)
                   f.Button38.PerformClick()
                   f.Button40.PerformClick()
                   Assert.Equal(2, f.DataRepeater10.ItemCount)
                   f.Button78.PerformClick()
                   Assert.NotNull(Opened("notebook_print"))
                   f.NotebookBindingSource.Position = f.NotebookBindingSource.Find("code", "old")
                   ' The seeded note is made current and deleted, leaving one stored note, for the
                   ' chosen day with the typed text.
                   f.Button37.PerformClick()
               End Sub)
        Dim row = Table("select note_date, note_text from notebook").Rows.Cast(Of DataRow).Single()
        Assert.Equal(New Date(2021, 3, 7), CDate(row(0)))
        Assert.Equal("Παραγγελία λαδιού", row(1))
    End Sub

    <Fact>
    Public Sub ArticleIsAddedSavedFoundAndDeleted()
        Exec("insert into article (code, title) values ('a2', 'Ψωμί')")
        Ui.Run(Sub()
                   Dim f = Open(8)
                   f.Button45.PerformClick()
                   ' Find gives a2's index among the two rows, and Xor 1 turns 0 into 1 and 1 into
                   ' 0, selecting the new article instead.
                   f.ArticleBindingSource.Position = f.ArticleBindingSource.Find("code", "a2") Xor 1
                   Type(f.TextBox15, "Κρασί και τυρί", f.TextBox16)
                   f.Button43.PerformClick()
                   ' The search words need not be adjacent: they match the title with a word
                   ' between them.
                   f.TextBox18.Text = "Κρασί τυρί"
                   f.Button46.PerformClick()
                   Assert.Equal(1, f.DataRepeater11.ItemCount)
                   Assert.Equal("Κρασί και τυρί", f.Label79.Text)
                   Ui.Answer("Yes")
                   f.Button41.PerformClick()
                   f.Button47.PerformClick()
                   ' After the deletion, the click on Button47 shows the remaining article again.
                   Assert.Equal("Ψωμί", f.Label79.Text)
               End Sub)
        Assert.Equal(1L, Scalar("select count(*) from article"))
    End Sub

    <Fact>
    Public Sub FoodGuideEntryIsAddedSavedWithAPictureFoundAndDeleted()
        Exec("insert into food_guide (code, title) values ('g2', 'Ελιές')")
        Dim pic = PictureFile()
        Ui.Run(Sub()
                   Dim f = Open(9)
                   f.Button50.PerformClick()
                   ' Xor 1 selects the new entry in the same way as for articles.
                   f.FoodguideBindingSource.Position = f.FoodguideBindingSource.Find("code", "g2") Xor 1
                   Assert.Equal(" - Νέο στοιχείο Food Guide", f.TextBox21.Text)
                   ' BeginEdit marks the row as being edited as typing would, so the link's
                   ' enabled state follows the title.
                   CType(f.FoodguideBindingSource.Current, System.ComponentModel.IEditableObject).BeginEdit() ' as keys typed into a bound box do
                   Type(f.TextBox21, "", f.TextBox22)
                   ' An empty title disables LinkLabel27 and a typed one enables it again.
                   Assert.False(f.LinkLabel27.Enabled)
                   Type(f.TextBox21, "Φέτα", f.TextBox22)
                   Assert.True(f.LinkLabel27.Enabled)
                   Ui.Answer(pic)
                   Click(f.LinkLabel26)
                   f.Button49.PerformClick()
                   Assert.Equal(1L, Scalar("select count(*) from food_guide where title = 'Φέτα' and pic is not null"))
                   f.TextBox23.Text = "Φέτ"
                   f.Button51.PerformClick()
                   Assert.Equal(1, f.DataRepeater12.ItemCount)
                   Click(f.PictureBox155)
                   f.Button52.PerformClick()
                   ' After the deletion only the seeded entry remains and is shown.
                   Assert.Equal("Ελιές", f.TextBox21.Text)
               End Sub)
        Assert.Equal("g2", Scalar("select group_concat(code) from food_guide"))
    End Sub

    <Fact>
    Public Sub CancelInAPictureDialogLeavesThePictureAsItWas()
        Exec("insert into contact (code, first_name) values ('c', 'Νίκος')")
        Exec("insert into food_guide (code, title) values ('g', 'Ελιές')")
        Dim pic = PictureFile()
        Ui.Run(Sub()
                   Dim f = Open()
                   ' A path from an earlier pick stays in the dialog, so a cancel must not reuse
                   ' it.
                   f.OpenFileDialog1.FileName = pic ' an earlier pick
                   For Each p In {(6, f.LinkLabel15, f.PictureBox25), (5, f.LinkLabel13, f.LogoPictureBox1), (9, f.LinkLabel26, f.PictureBox154)}
                       f.TabControl1.SelectedIndex = p.Item1
                       Dim before = p.Item3.Image
                       Ui.Answer("Cancel")
                       Click(p.Item2)
                       ' Assert.Same checks that the very same Image object is kept, not just an
                       ' equal one.
                       Assert.Same(before, p.Item3.Image)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub GalleryOpensWithTheRecipePhotosByCategory()
        Dim pic = File.ReadAllBytes(PictureFile())
        Exec("insert into recipe_category (code, title) values ('rc', 'Σαλάτες')")
        Ui.Run(Sub()
                   Dim f = Open()
                   ' The recipes are inserted after the window opened, so the gallery must read
                   ' them when it opens; r2 has no category.
                   Exec("insert into recipe (code, category, title, Pic) values ('r1', 'rc', 'Χωριάτικη', @p0)", pic)
                   Exec("insert into recipe (code, title, Pic) values ('r2', 'Μουσακάς', @p0)", pic)
                   Click(f.Button53) ' the gallery's opener in the bar
                   Assert.Equal(12, f.TabControl1.SelectedIndex)
                   ' LinkLabel38 shows both photos, and choosing the rc category through Label139
                   ' narrows them to its one recipe.
                   Click(f.LinkLabel38)
                   Assert.Equal(2, f.DataRepeater13.ItemCount)
                   f.PHOTOCATS_Binding_Source.Position = f.PHOTOCATS_Binding_Source.Find("code", "rc")
                   Click(f.Label139)
                   Assert.Equal(1, f.DataRepeater13.ItemCount)
                   Assert.Equal("Χωριάτικη", f.Label131.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnitConverterConvertsAndAUnitWithoutGramsIsAnError()
        ' This unit has no gram amount, so converting from it is the error case.
        Exec("insert into measurement_unit (code, title) values ('x', 'ματσάκι')")
        Ui.Run(Sub()
                   Dim f = Open(10)
                   f.Button19.PerformClick()
                   f.ComboBox3.Text = "κιλά"
                   f.ComboBox4.Text = "γραμμάρια"
                   f.NumericUpDown1.Value = 2.5D
                   f.Button23.PerformClick()
                   ' 2.5 kilograms are 2500 grams.
                   Assert.Equal("2500", f.Label45.Text)
                   f.ComboBox3.Text = "ματσάκι"
                   f.Button23.PerformClick()
                   Assert.Equal("Σφάλμα!", f.Label45.Text)
               End Sub)
    End Sub

    <Theory>
    <InlineData("Button77", "measurement_units")>
    <InlineData("Label125", "measurement_units")>
    <InlineData("Button80", "querytool")>
    <InlineData("Button72", "IMPORT_INGREDS")>
    <InlineData("Button69", "ingredients_prices_grid")>
    <InlineData("Button71", "COLLABORATION_CENTER")>
    <InlineData("Label106", "ALL_SUPPLIERS")>
    <InlineData("Label107", "All_recipes_simple")>
    <InlineData("Label108", "all_contacts")>
    <InlineData("Label109", "all_ingreds_list")>
    <InlineData("Label112", "menu_engineering_rep")>
    <InlineData("LinkLabel60", "most_used_ingreds_vol")>
    <InlineData("LinkLabel61", "most_used_ingreds_times")>
    <InlineData("LinkLabel62", "ings_used_in")>
    <InlineData("LinkLabel63", "suppliers_ings")>
    <InlineData("PictureBox158", "help_base")>
    <InlineData("PictureBox34", "contact_us")>
    <InlineData("Clock_Label", "reminder")>
    Public Sub ControlOpensItsWindowWithItsRows(control As String, window As String)
        ' These rows give the report windows data: an ingredient with a supplier, a recipe using
        ' it, and a contact.
        Exec("insert into ingredient (code, category, title, unit_cost, cost_val_in, cost_in, supplier) values ('i', '0', 'Ντομάτα', 2, 1, '0', '717de520-1346-46a8-a7aa-0bc975395e1b')")
        Exec("insert into recipe (code, title, Portions, sell_price) values ('r', 'Σαλάτα', 2, 6)")
        Exec("insert into recipe_ingredients (code, code_recipe, code_ingredient, code_unit, unit_val) values ('ri', 'r', 'i', '0', 300)")
        Exec("insert into contact (code, first_name, last_name) values ('c', 'Άννα', 'Παππά')")
        Ui.Run(Sub()
                   Dim f = Open()
                   ' The control is found by its property name on the window and clicked.
                   Click(CType(GetType(Form1).GetProperty(control, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), Control))
                   Dim w = Opened(window)
                   Assert.NotNull(w)
                   ' Only windows with a report viewer have their data checked, and each of their
                   ' data sources must hold at least one row.
                   Dim viewer = w.GetType().GetProperty("ReportViewer1", BindingFlags.Instance Or BindingFlags.NonPublic)
                   If viewer IsNot Nothing Then
                       For Each ds In CType(viewer.GetValue(w), Microsoft.Reporting.WinForms.ReportViewer).LocalReport.DataSources
                           Assert.NotEqual(0, CType(ds.Value, BindingSource).Count)
                       Next
                   End If
               End Sub)
    End Sub

    <Fact>
    Public Sub BackupIsTakenToTheChosenFileAndRestoredFromIt()
        Dim kmn = Path.Combine(Dir, "copy.kmn")
        ' A later start inside the trial, which has read the trial's user data.
        Dim first = MainWindow.Open()
        Ui.Run(Sub() first.Dispose())
        ' The No answers a question shown when the second window opens.
        Ui.Answer("No")
        Ui.Run(Sub()
                   Dim f = Open(10)
                   ' The trial disables both buttons (Form1_Load); activation enables them.
                   Assert.False(f.Button66.Enabled)
                   f.Button66.Enabled = True
                   f.Button67.Enabled = True
                   ' The first attempt is cancelled at the file choice and reports that the
                   ' process was cancelled.
                   Ui.Answer("Yes", "Cancel", "OK")
                   f.Button66.PerformClick()
                   Assert.Contains("Η διαδικασία ακυρώθηκε!", Ui.Seen.Last())
                   Ui.Answer("Yes", Path.Combine(Dir, "missing", "copy.kmn"), "OK")
                   ' A file in a folder that does not exist makes the backup fail, while the
                   ' database connection stays open.
                   f.Button66.PerformClick()
                   Assert.Contains("Το αντίγραφο ασφαλείας δεν δημιουργήθηκε!", Ui.Seen.Last())
                   Assert.Equal(ConnectionState.Open, f.con.State)
                   Ui.Answer("Yes", kmn, "OK")
                   f.Button66.PerformClick()
                   Assert.Contains("δημιουργήθηκε με επιτυχία", Ui.Seen.Last())
               End Sub)
        Assert.True(File.Exists(kmn))
        ' This contact is added after the backup, so a restore from it must remove it again.
        Exec("insert into contact (code, first_name) values ('c', 'Νέα')")
        Ui.Run(Sub()
                   Ui.Answer("Yes", "Yes", kmn, "Yes", "OK")
                   Open(10).Button67.PerformClick()
               End Sub)
        ' A message asks for a restart, and the contact count is back to 0 as in the backup.
        Assert.Contains("επανεκινήστε", Ui.Seen.Last())
        Assert.Equal(0L, Scalar("select count(*) from contact"))
    End Sub

    <Fact>
    Public Sub DeleteAllEmptiesMenusRecipesIngredientsAndConsumablesAfterThreeConfirmations()
        Exec("insert into ingredient (code, category, title) values ('i', '0', 'Αλάτι')")
        Exec("insert into recipe (code, title) values ('r', 'Σαλάτα')")
        Exec("insert into recipe_ingredients (code, code_recipe, code_ingredient, code_unit, unit_val) values ('ri', 'r', 'i', '0', 3)")
        Exec("insert into menu (code, title) values ('m', 'Μενού')")
        Exec("insert into material (code, title) values ('t', 'Χαρτοπετσέτα')")
        Ui.Run(Sub()
                   Dim f = Open(10)
                   ' The answers confirm the deletion three times, with OK closing the messages
                   ' between them.
                   Ui.Answer("Yes", "Yes", "OK", "Yes", "OK")
                   f.Button68.PerformClick()
               End Sub)
        Assert.Contains("αφαιρέθηκαν", Ui.Seen.Last())
        ' One query adds up the rows of all four tables, and the sum must be 0.
        Assert.Equal(0L, Scalar("select (select count(*) from ingredient) + (select count(*) from recipe) + (select count(*) from menu) + (select count(*) from material)"))
    End Sub

    <Theory>
    <InlineData("12345", "δεν έχει τη σωστή μορφή")>
    <InlineData("555-1", "δεν ταιριάζει με το αντίγραφό σας")>
    Public Sub ActivationRefusesAMalformedCodeAndACodeForAnotherMachine(code As String, message As String)
        Dim before As Object = Nothing
        Ui.Run(Sub()
                   Dim f = Open()
                   ' The count is taken after the window opens, so only the activation click could
                   ' change it.
                   before = Scalar("select count(*) from user_data")
                   Click(f.Label126)
                   Assert.Equal(3, f.TabControl3.SelectedIndex)
                   f.TextBox24.Text = code
                   Ui.Answer("Yes", "OK")
                   ' Both codes are refused with their own message, and no user data row is added.
                   f.Button6.PerformClick()
               End Sub)
        Assert.Contains(message, Ui.Seen.Last())
        Assert.Equal(before, Scalar("select count(*) from user_data"))
    End Sub

    <Fact>
    Public Sub CodeRequestSendsTheDetailsAndMachineCodeThroughTheContactForm()
        Ui.Run(Sub()
                   Dim f = Open()
                   Click(f.Label126)
                   ' Button5 stays hidden until LinkLabel37 is clicked, which also hides the web
                   ' activation panel.
                   Assert.False(f.Button5.Visible)
                   Click(f.LinkLabel37)
                   Assert.False(f.web_activate_panel.Visible)
                   f.LOCAL_BOXCODE.Text = "B-17"
                   f.LOCAL_FULLNAME.Text = "Νίκος Ζ."
                   f.LOCAL_EMAIL.Text = "n@example.com"
                   f.Button5.PerformClick()
                   Dim c = CType(Opened("contact_us"), contact_us)
                   Assert.Equal({"B-17", "n@example.com"}, {c.contact_boxcode.Text, c.TextBox1.Text})
                   Assert.Contains("Νίκος Ζ.", c.TextBox2.Text)
                   ' The contact form gets the box code and email in their fields, and the name
                   ' and machine code in its message text.
                   Assert.Contains(f.web_machine_code.Text, c.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub InternetLinksAreNotCovered()
        Ui.Run(Sub()
                   Dim f = Open(10)
                   For Each l In {f.LinkLabel35, f.LinkLabel36}
                       ' Probing 5 pixels inside each link's corner must find the link itself, so
                       ' no other control covers it there.
                       Assert.Same(l, f.Panel29.GetChildAtPoint(New Point(l.Left + 5, l.Top + 5)))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpRecommendAndFullScreen()
        Ui.Run(Sub()
                   Dim f = Open(13)
                   Click(f.Label173)
                   ' Label173 opens a mail window with its subject already set.
                   Assert.Equal("Ένα πρόγραμμα που σε ενδιαφέρει", CType(Opened("send_mail"), send_mail).subj)
                   Click(f.PictureBox29)
                   Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)
                   ' PictureBox29 switches full screen on and off again by changing the border
                   ' style.
                   Click(f.PictureBox29)
                   Assert.Equal(FormBorderStyle.Sizable, f.FormBorderStyle)
                   f.Button61.PerformClick()
               End Sub)
        ' None of these clicks shows a message.
        Assert.Empty(Ui.Seen)
    End Sub
End Class
