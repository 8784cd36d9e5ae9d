Imports System.IO
Imports System.Reflection

Public Class MainWindowTests
    Inherits DbTest

    ''' <summary>
    ''' OnClick is protected, so it is invoked by reflection; this runs the Click handlers of
    ''' PictureBox and Label controls, which have no PerformClick.
    ''' </summary>
    Private Shared Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ' A later start of the program: the first window goes, the next one opens on the same data folder.
    Private Shared Function Restart(f As Form1) As Form1
        ' Dispose runs through Ui.Run because the form belongs to the UI thread; MainWindow.Open
        ' then builds a new Form1 whose start-up checks see the database exactly as the test left
        ' it.
        Ui.Run(Sub() f.Dispose())
        Return MainWindow.Open()
    End Function

    ''' <summary>
    ''' Name of the file that a confirmed close writes into both My Documents and AppData.
    ''' </summary>
    Private Shared ReadOnly Backup As String = "KMN_AutoBackup.kmn"

    <Fact>
    Public Sub FirstStartBeginsTheTrial()
        ' On a fresh database the first start shows exactly one message, the trial welcome, and
        ' writes a TRIAL row to user_data and a Date into ops.install_date, which later tests move
        ' back to force expiry.
        Dim f = MainWindow.Open()
        Assert.Contains("Καλώς ήλθατε στη δοκιμαστική έκδοση", Ui.Seen.Single())
        Assert.Equal("TRIAL", Scalar("select boxcode from user_data"))
        Assert.IsType(Of Date)(Scalar("select install_date from ops"))
        Ui.Run(Sub()
                   Assert.Contains("Δοκιμαστική", f.Text)
                   Assert.Equal("24 ώρες δοκιμαστικής χρήσης", f.front_trial_notice.Text)
                   ' A trial copy shows the trial notice and Label126 together and keeps both
                   ' Button66 and Button67 disabled; Button67 is enabled only once user_data is
                   ' empty, as ExpiredCopyThatRestoresABackupStartsLockedAgain checks.
                   Assert.True(f.front_trial_notice.Visible AndAlso f.Label126.Visible)
                   Assert.False(f.Button66.Enabled OrElse f.Button67.Enabled)
                   Dim v = GetType(Form1).Assembly.GetName().Version
                   Assert.Equal(String.Format("TRIAL | {0:00}.{1:00}.{2:00}.{3:00}", v.Major, v.Minor, v.Build, v.Revision), f.Label160.Text)
                   ' Each listed table must be loaded in full into Food_cost_xlDataSet at
                   ' start-up: the DataSet's row count has to equal the database count.
                   For Each t In {"recipe_category", "ingredient_category", "measurement_unit", "supplier", "menu_segment", "contact_category", "food_guide", "article"}
                       Assert.Equal(CLng(Scalar("select count(*) from " & t)), CLng(f.Food_cost_xlDataSet.Tables(t).Rows.Count))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub LaterStartInsideTheTrialShowsTheHoursLeft()
        Dim f = MainWindow.Open()
        ' Answers the prompt shown on the restart below with No; the TRIAL row must still be there
        ' afterwards.
        Ui.Answer("No")
        f = Restart(f)
        ' The restart comes moments after the first start, and both the last message and Label126
        ' are expected to count 48 hours.
        Assert.Contains("Μόνο 48 ώρες απομένουν", Ui.Seen.Last())
        Assert.Equal("48 ώρες απομένουν! Ενεργοποιήστε τώρα!", Ui.Run(Function() f.Label126.Text))
        Assert.Equal("TRIAL", Scalar("select boxcode from user_data"))
    End Sub

    <Fact>
    Public Sub StartAfterTheTrialOffersActivationOnly()
        Dim f = MainWindow.Open()
        ' Three days back is past the 48 hours the later-start message counts down, so the next
        ' start treats the trial as over.
        Exec("update ops set install_date = @p0", Date.Now.AddDays(-3))
        ' Yes answers the expiry prompt of the restart; after it user_data must be empty.
        Ui.Answer("Yes")
        f = Restart(f)
        Assert.Contains(Ui.Seen, Function(s) s.Contains("έχει λήξει"))
        Assert.Equal(0L, Scalar("select count(*) from user_data"))
        Ui.Run(Sub()
                   ' An expired copy is held on TabControl1 page 10 and TabControl3 page 3, with
                   ' the bottom bar, Label39 and Button53 disabled, so only activation is
                   ' reachable.
                   Assert.Equal(10, f.TabControl1.SelectedIndex)
                   Assert.Equal(3, f.TabControl3.SelectedIndex)
                   Assert.False(f.Bottom_Options_Bar.Enabled)
                   Assert.False(f.Label39.Enabled OrElse f.Button53.Enabled)
                   Assert.Equal("Ενεργοποιήστε τώρα!", f.Label126.Text)
                   Assert.True(f.Label126.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExpiredCopyThatRestoresABackupStartsLockedAgain()
        Dim f = MainWindow.Open()
        ' A copy of the database file taken while the TRIAL row still exists; restoring it is what
        ' must not bring the trial back.
        Dim kmn = Path.Combine(Dir, "trial.kmn")
        File.Copy(Path.Combine(Dir, "food_cost_xl.sdf"), kmn)
        Exec("update ops set install_date = @p0", Date.Now.AddDays(-3))
        Ui.Answer("Yes")
        f = Restart(f)
        ' The start after the expiry finds no user data: Restore is enabled, and the restored copy's trial row is dropped.
        f = Restart(f)
        Assert.True(Ui.Run(Function() f.Button67.Enabled))
        ' Replies in order for the restore: two confirmations, the backup path for the file
        ' prompt, then a final confirmation.
        Ui.Answer("Yes", "Yes", kmn, "Yes")
        ' The restore click is expected to throw on the UI thread; what counts is that the
        ' restored copy's TRIAL row does not survive in user_data.
        Assert.Throws(Of Exception)(Sub() Ui.Run(Sub() Click(f.Button67)))
        Assert.Equal(0L, Scalar("select count(*) from user_data"))
        f = Restart(f)
        ' A further start after the restore still finds no user data and keeps the bottom bar
        ' disabled.
        Assert.False(Ui.Run(Function() f.Bottom_Options_Bar.Enabled))
    End Sub

    <Fact>
    Public Sub ClosingAsksThenBacksUpTheDatabase()
        Dim f = MainWindow.Open()
        ' Both backup targets are deleted first, so the later existence and byte checks see only
        ' files written by this close.
        Dim copies = {Environment.SpecialFolder.MyDocuments, Environment.SpecialFolder.ApplicationData}.Select(Function(d) Path.Combine(Environment.GetFolderPath(d), Backup)).ToList()
        copies.ForEach(Sub(c) File.Delete(c))
        Directory.CreateDirectory(Path.GetDirectoryName(copies(1))) ' AppData, there on every Windows and desktop
        Ui.Answer("No")
        Ui.Run(Sub() f.Close())
        ' No to the closing question cancels the close: the form stays visible and neither backup
        ' exists.
        Assert.True(Ui.Run(Function() f.Visible))
        Assert.DoesNotContain(copies, Function(c) File.Exists(c))
        Ui.Answer("Yes")
        Ui.Run(Sub() f.Close())
        Assert.True(f.IsDisposed)
        ' After Yes the form is disposed, and each backup must equal the data folder's database
        ' file byte for byte.
        Assert.All(copies, Sub(c) Assert.Equal(File.ReadAllBytes(Path.Combine(Dir, "food_cost_xl.sdf")), File.ReadAllBytes(c)))
    End Sub

    <Fact>
    Public Sub ClosingWithAnotherWindowOpenIsRefused()
        Dim f = MainWindow.Open()
        Dim other As Form = Nothing
        Ui.Answer("Yes")
        Ui.Run(Sub()
                   ' Any other open form makes Form1 refuse to close even after Yes; the refusal
                   ' lists each open window's title on its own line after " - ".
                   other = New supplier_categories
                   other.Show()
                   f.Close()
                   Assert.True(f.Visible)
               End Sub)
        Assert.Contains("Ανοικτά παράθυρα : " & vbCrLf & " - " & other.Text, Ui.Seen.Last())
    End Sub

    <Fact>
    Public Sub SectionPicturesSelectTheirPagesAndRefillTheirLists()
        Dim f = MainWindow.Open()
        ' Each tuple is the control to click, the TabControl1 page it must select, and the table
        ' whose list it must reload, "" where no reload is checked; PictureBox60, 61 and 62 lead
        ' to the same pages as 13, 12 and 11, and Label39 to page 0.
        Dim sections = {("PictureBox11", 1, ""), ("PictureBox12", 2, "recipe_category"), ("PictureBox13", 3, "ingredient_category"),
                        ("PictureBox14", 4, "material"), ("PictureBox15", 5, ""), ("PictureBox16", 6, ""), ("PictureBox17", 7, ""),
                        ("PictureBox18", 8, ""), ("PictureBox19", 9, ""), ("PictureBox20", 10, ""), ("PictureBox21", 13, ""),
                        ("PictureBox22", 14, ""), ("PictureBox60", 3, "ingredient_category"), ("PictureBox61", 2, "recipe_category"),
                        ("PictureBox62", 1, ""), ("Label39", 0, "")}
        Ui.Run(Sub()
                   For Each s In sections
                       ' A row is inserted just before the click, so the equal counts prove the
                       ' click reloaded the table and did not keep the start-up rows.
                       If s.Item3 <> "" Then Exec("insert into " & s.Item3 & " (code, title) values (@p0, 'Νέο')", Guid.NewGuid().ToString())
                       Click(f.Controls.Find(s.Item1, True).Single())
                       Assert.Equal(s.Item2, f.TabControl1.SelectedIndex)
                       If s.Item3 <> "" Then Assert.Equal(CLng(Scalar("select count(*) from " & s.Item3)), CLng(f.Food_cost_xlDataSet.Tables(s.Item3).Rows.Count))
                   Next
               End Sub)
    End Sub

    <Theory>
    <InlineData(1, "| Νέα έκδοση: ")>
    <InlineData(0, "| Χωρίς update...")>
    Public Sub UpdateCheckShowsANewerVersion(ahead As Integer, shown As String)
        Dim v = GetType(Form1).Assembly.GetName().Version
        Dim latest = String.Format("{0:00}{1:00}{2:00}{3:00}", v.Major, v.Minor, v.Build, v.Revision + ahead)
        ' The file lies next to the test binaries and is deleted right after the window opens, so
        ' only this start reads it.
        Dim file = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "latest_version.txt")
        IO.File.WriteAllText(file, latest)
        Dim f = MainWindow.Open()
        IO.File.Delete(file)
        Assert.Equal(If(ahead > 0, shown & latest, shown), Ui.Run(Function() f.Label156.Text))
    End Sub

    ' The category editors: a title typed in the grid, saved with the navigator's Save; Form1's list follows.
    <Theory>
    <InlineData(GetType(ing_cats_edit), "ingredient_category", "")>
    <InlineData(GetType(supplier_categories), "supplier_category", "PictureBox148")>
    Public Sub CategoryEditorAddsEditsAndDeletes(type As Type, table As String, refresh As String)
        Dim main = MainWindow.Open()
        Dim code As String = Nothing
        Ui.Run(Sub()
                   Dim f = CType(Activator.CreateInstance(type), Form)
                   f.Show()
                   Dim find = Function(n As String) f.Controls.Find(n, True).Single()
                   ' Control names follow the table name: ingredient_category gives
                   ' Ingredient_categoryDataGridView and Ingredient_categoryBindingNavigator, and
                   ' the Save button is the navigator's name plus SaveItem.
                   Dim grid = CType(find(table.Substring(0, 1).ToUpper() & table.Substring(1) & "DataGridView"), DataGridView)
                   Dim navigator = CType(find(grid.Name.Replace("DataGridView", "BindingNavigator")), BindingNavigator)
                   Dim save = Sub() navigator.Items(navigator.Name & "SaveItem").PerformClick()
                   navigator.AddNewItem.PerformClick()
                   grid.CurrentRow.Cells(1).Value = "Νέα"
                   save()
                   code = CStr(Scalar("select code from " & table & " where title = 'Νέα'"))
                   ' The code of the new row is filled by the editor, not typed, and must parse as
                   ' a GUID.
                   Assert.True(Guid.TryParse(code, Nothing))
                   ' For supplier_category, Form1's list is refreshed by clicking PictureBox148;
                   ' for ingredient_category the main DataSet is expected to hold the new row
                   ' without any click.
                   If refresh <> "" Then Click(main.Controls.Find(refresh, True).Single())
                   Assert.Single(main.Food_cost_xlDataSet.Tables(table).Select("code = '" & code & "'"))
                   ' Position is set by Find on the code before the edit and before the delete, so
                   ' both act on the row just added.
                   navigator.BindingSource.Position = navigator.BindingSource.Find("code", code)
                   grid.CurrentRow.Cells(1).Value = "Άλλη"
                   save()
                   Assert.Equal("Άλλη", Scalar("select title from " & table & " where code = @p0", code))
                   navigator.BindingSource.Position = navigator.BindingSource.Find("code", code)
                   navigator.DeleteItem.PerformClick()
                   save()
               End Sub)
        Assert.Equal(0L, Scalar("select count(*) from " & table & " where code = @p0", code))
    End Sub

    <Fact>
    Public Sub SubRecipeIngredientCategoryCannotBeDeletedAndComesBackOnClosing()
        Ui.Run(Sub()
                   Dim f As New ing_cats_edit ' a new install: '0' is its only category
                   f.Show()
                   ' Category '0' cannot be deleted from the editor: its Delete button is
                   ' disabled.
                   Assert.False(f.BindingNavigatorDeleteItem.Enabled)
                   ' If the row is removed from the database while the editor is open, closing the
                   ' editor writes it back with the title Υποσυνταγές.
                   Exec("delete from ingredient_category where code = '0'")
                   f.Close()
               End Sub)
        Assert.Equal("Υποσυνταγές", Scalar("select title from ingredient_category where code = '0'"))
    End Sub

    <Fact>
    Public Sub IngredientCategoryPictureIsSavedAtOnce()
        Exec("insert into ingredient_category (code, title) values ('c', 'Όσπρια')")
        Dim png = PictureFile()
        ' The picture path answers the file prompt Button1 opens; the picture is saved on that
        ' click, with no Save, and its first four bytes must match the file's.
        Ui.Answer(png)
        Ui.Run(Sub()
                   Dim f As New ing_cats_edit
                   f.Show()
                   f.Ingredient_categoryBindingSource.Position = f.Ingredient_categoryBindingSource.Find("code", "c")
                   f.Button1.PerformClick()
               End Sub)
        Assert.Equal(File.ReadAllBytes(png).Take(4), CType(Scalar("select pic from ingredient_category where code = 'c'"), Byte()).Take(4))
    End Sub
End Class
