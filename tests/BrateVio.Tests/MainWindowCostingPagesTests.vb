Imports System.IO
Imports System.Reflection

' The main window's costing pages: menus, recipes, ingredients and consumables.
Public Class MainWindowCostingPagesTests
    Inherits DbTest

    ''' <summary>
    ''' Tests drive the costing pages of the main window through its controls, then check the rows
    ''' written to the database and the messages shown. The constructor seeds categories, two
    ''' recipes (r1 priced, r2 with a sell price and margin of 0), three ingredients, three
    ''' consumables, two menus and the links between them. It then opens the window and clears the
    ''' recorded messages, so each test sees only its own. Every test starts with Go, which raises a
    ''' section picture's click to switch page inside Ui.Run, and answers for dialogs are queued
    ''' with Ui.Answer before the steps that ask for them. The string constants are stored as
    ''' ingredient unit codes and as a supplier code.
    ''' </summary>
    Private Const Kg As String = "a0e78917-eb8e-41f0-8f5c-b9ed97e72461", Ml As String = "6ca6dc63-68d3-46a7-a4b2-9b7cf2f87192"
    Private Const Aquablu As String = "717de520-1346-46a8-a7aa-0bc975395e1b"
    Private f As Form1

    Sub New()
        ' xUnit builds a new instance of the class for each test, so these inserts run before
        ' every test.
        Exec("insert into recipe_category (code, title) values ('rc', 'Σαλάτες')")
        Exec("insert into recipe (code, category, title, sell_price, PORTION_calc_cost, Profit_margin, isSub, Portions) values ('r1', 'rc', 'Χωριάτικη', 5, 2, 60, 0, 1), ('r2', 'rc', 'Ντάκος', 0, 1, 0, 0, 1)")
        Exec("insert into ingredient_category (code, title) values ('ic1', 'Λαχανικά'), ('ic2', 'Τυριά')")
        ' All three ingredients are costed per one unit of the Kg code (cost_val_in 1), and each
        ' has supplier '0'.
        Exec("insert into ingredient (code, category, title, unit_cost, wastage, cost_val_in, cost_in, supplier) values ('i1', 'ic1', 'Ντομάτα', 2, 10, 1, @p0, '0'), ('i2', 'ic1', 'Αγγούρι', 1, 5, 1, @p0, '0'), ('i3', 'ic2', 'Φέτα', 8, 0, 1, @p0, '0')", Kg)
        ' Only i1 is used by a recipe, so it is the ingredient whose deletion is refused and whose
        ' recipes are listed; i2 and i3 are free.
        Exec("insert into recipe_ingredients (code, code_recipe, code_ingredient, code_unit, unit_val, list_order) values ('ri', 'r1', 'i1', @p0, 0.2, 1)", Kg)
        Exec("insert into material_category (code, title) values ('mc1', 'Συσκευασίες'), ('mc2', 'Χαρτικά')")
        ' Only m2 carries the supplier constant; m1 and m3 keep supplier '0'.
        Exec("insert into material (code, category, title, unit_cost, supplier) values ('m1', 'mc1', 'Κουτί', 0.5, '0'), ('m2', 'mc2', 'Χαρτοπετσέτα', 0.1, @p0), ('m3', 'mc2', 'Καλαμάκι', 0.05, '0')", Aquablu)
        ' m1 is the one consumable used by a recipe, so deleting it is refused while m3 can go.
        Exec("insert into recipe_materials (code, code_recipe, code_material, PORTION_quantity, list_order) values ('rm', 'r1', 'm1', 1, 1)")
        Exec("insert into menu (code, title) values ('mn1', 'Καλοκαίρι'), ('mn2', 'Χειμώνας')")
        Exec("insert into menu_segment (code, title) values ('s1', 'Ορεκτικά')")
        ' r1 already sits once on mn1 in segment s1, which is why adding it again in the menu test
        ' leaves two matching rows.
        Exec("insert into menu_recipes (code, code_menu, code_recipe, code_segment) values ('mr1', 'mn1', 'r1', 's1')")
        f = MainWindow.Open()
        ' Messages shown while the window starts would otherwise be counted by Said and by the
        ' exact Ui.Seen checks.
        Ui.Seen.Clear()
    End Sub

    ' Raises a control's event as a user's action does (OnClick, OnDoubleClick, OnLinkClicked).
    Private Shared Sub Raise(c As Control, Optional name As String = "OnClick")
        ' Only OnLinkClicked needs real arguments, built from the link's first Links entry, and
        ' the cast assumes the control is a LinkLabel; OnClick and OnDoubleClick both get
        ' EventArgs.Empty.
        Dim arg As EventArgs = If(name = "OnLinkClicked", New LinkLabelLinkClickedEventArgs(CType(c, LinkLabel).Links(0)), EventArgs.Empty)
        ' The protected On* method is looked up by exact argument type and invoked, so the
        ' control's own handlers run as they would for a user; an exception from a handler comes
        ' back wrapped by reflection.
        c.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {arg.GetType()}, Nothing).Invoke(c, {arg})
    End Sub

    Private Sub Go(section As Control, Optional work As Action = Nothing)
        ' Everything runs through Ui.Run, so dialogs shown by the window are answered from the
        ' queue and recorded.
        Ui.Run(Sub()
                   Raise(section)
                   ' Pending window messages raised by the page switch are handled before the
                   ' test's own steps read the page.
                   Application.DoEvents()
                   If work IsNot Nothing Then work()
               End Sub)
    End Sub

    Private Shared Sub Enter(box As Control, text As String)
        ' The box gets focus before its text changes, so when a later step moves focus away the
        ' new text is handed to the bound row.
        box.Focus()
        box.Text = text
    End Sub

    Private Shared Function Opened(Of T As Form)() As T
        ' Single throws when none or more than one form of the type is open, which is why tests
        ' dispose an editor before opening the next one.
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    ' ---- menus

    <Fact>
    Public Sub NewMenuIsAddedAndOpenedForItsDetailsButNotWithoutATitle()
        ' The answers are taken in order by the dialogs the click shows; with an empty title no
        ' menu is added and the count stays at the two seeded menus.
        Ui.Answer("OK", "")
        Go(f.PictureBox11, Sub() f.Button27.PerformClick())
        Assert.Equal(2L, Scalar("select count(*) from menu"))
        ' With a title a third menu is added, and the window moves to the details tab (index 1)
        ' with the new title already in the title box.
        Ui.Answer("OK", "Φθινόπωρο", "OK")
        Ui.Run(Sub() f.Button27.PerformClick())
        Assert.Equal(1L, Scalar("select count(*) from menu where title = 'Φθινόπωρο'"))
        Assert.True(Said("Συμπληρώστε τα στοιχεία του μενού Φθινόπωρο"))
        Assert.Equal(1, f.TabControl5.SelectedIndex)
        Assert.Equal("Φθινόπωρο", f.TextBox12.Text)
    End Sub

    <Fact>
    Public Sub MenuDetailsAndPictureAreSaved()
        ' The picture file's path is the answer given to the file dialog that the Button73 click
        ' opens on the menu page.
        Ui.Answer(PictureFile())
        Go(f.PictureBox11, Sub()
                               Raise(f.Button73)
                               Enter(f.TextBox12, "Καλοκαίρι 2026")
                               Enter(f.TextBox13, "Στη βεράντα")
                               ' Focusing the title box again makes the description box lose
                               ' focus, so its text reaches the row before the link and save
                               ' clicks.
                               f.TextBox12.Focus()
                               Raise(f.LinkLabel17, "OnLinkClicked")
                               f.Button29.PerformClick()
                           End Sub)
        Dim row = Table("select title, descr, pic from menu where code = 'mn1'").Rows(0)
        Assert.Equal({"Καλοκαίρι 2026", "Στη βεράντα"}, {row(0), row(1)})
        ' The chosen picture is stored in the menu's pic column as a byte array.
        Assert.IsType(Of Byte())(row(2))
    End Sub

    <Fact>
    Public Sub APricedRecipeIsAddedToAMenuSectionAndAFreeOneRefused()
        Go(f.PictureBox11, Sub()
                               f.Button73.PerformClick()
                               f.ComboBox7.SelectedValue = "s1"
                               ' r2 is tried first; its sell price of 0 gets it refused with a
                               ' message, and nothing is written for it.
                               f.ComboBox6.SelectedValue = "r2"
                               f.Button28.PerformClick()
                               f.ComboBox6.SelectedValue = "r1"
                               f.Button28.PerformClick()
                           End Sub)
        Assert.True(Said("Η συνταγή ''Ντάκος'' έχει τιμή 0 ( μηδέν )"))
        Assert.True(Said("Η συνταγή ''Χωριάτικη'' προστέθηκε στο μενού!"))
        ' Two rows, because the seeded r1 line in s1 is not a duplicate that stops the new one.
        Assert.Equal(2L, Scalar("select count(*) from menu_recipes where code_menu = 'mn1' and code_recipe = 'r1' and code_segment = 's1'"))
        Assert.Equal(0L, Scalar("select count(*) from menu_recipes where code_recipe = 'r2'"))
    End Sub

    <Fact>
    Public Sub MenuReportsShowTheCurrentMenuAndItsLineCanBeRemovedAndTheMenuDeleted()
        Go(f.PictureBox11, Sub()
                               ' Moving to item 1 and back to 0 makes the current-item change run
                               ' for the first line, after which Label67 holds that line's recipe.
                               f.DataRepeater8.CurrentItemIndex = 1
                               f.DataRepeater8.CurrentItemIndex = 0
                               Assert.Equal("Χωριάτικη", f.Label67.Text)
                               f.Button90.PerformClick()
                               Assert.Equal(1, f.TabControl7.SelectedIndex)
                               ' The printout row's gross profit of 3 is r1's sell price 5 minus
                               ' its stored portion cost 2.
                               Assert.Equal(3.0, f.Food_cost_xlDataSet.menu_printout_cost.Rows(0)("gross_profit"))
                               f.Button89.PerformClick()
                               Assert.Equal(0, f.TabControl7.SelectedIndex)
                               ' After this run of clicks the menu's only line is gone from both
                               ' the list and the table, and the no-printer message is the only
                               ' message shown.
                               f.Button60.PerformClick()
                               f.Button54.PerformClick()
                               f.Button32.PerformClick()
                               f.Button31.PerformClick()
                               f.Button30.PerformClick()
                               Assert.Equal(0, f.DataRepeater9.ItemCount)
                           End Sub)
        Assert.Equal({"No printers are installed."}, Ui.Seen)
        Assert.Equal(0L, Scalar("select count(*) from menu_recipes"))
        ' The deletion needs a Yes to its confirmation; afterwards only the second seeded menu is
        ' left.
        Ui.Answer("Yes")
        Ui.Run(Sub() f.Button48.PerformClick())
        Assert.Equal("mn2", Scalar("select group_concat(code) from menu"))
    End Sub

    ' ---- recipes

    <Fact>
    Public Sub RecipesAreBrowsedByCategoryWithTheirCountAndPreview()
        Go(f.PictureBox12, Sub()
                               ' Item 1 is the seeded category; item 0 is the built-in sub-recipes
                               ' category.
                               f.DataRepeater1.CurrentItemIndex = 1
                               Assert.Equal("Σαλάτες", f.Label34.Text)
                               ' The count covers both seeded recipes in the category.
                               Assert.Equal("2 συνταγές", f.Label35.Text)
                               f.DataRepeater2.CurrentItemIndex = 1
                               Assert.Equal("Ντάκος", f.TitleLabel4.Text)
                               f.DataRepeater2.CurrentItemIndex = 0
                               Assert.Equal("Χωριάτικη", f.TitleLabel4.Text)
                               ' 60 is r1's seeded profit margin.
                               Assert.Contains("60", f.Label33.Text)
                           End Sub)
    End Sub

    <Fact>
    Public Sub NewRecipeOpensAnEmptyEditorAndTheCurrentRecipeOpensInTheEditorOrPrintout()
        Ui.Answer("Yes")
        Go(f.PictureBox12, Sub()
                               f.DataRepeater1.CurrentItemIndex = 1
                               f.Button8.PerformClick()
                               ' Button8 opens an editor for a new recipe, so isedit is false; it
                               ' is disposed so the next Opened call finds just one editor.
                               Assert.False(Opened(Of new_recipe_food).isedit)
                               Opened(Of new_recipe_food).Dispose()
                               ' A double-click on the link opens the current recipe, r1, in the
                               ' editor.
                               Raise(f.LinkLabel14, "OnDoubleClick")
                               Assert.Equal("r1", Opened(Of new_recipe_food).sel_recipe)
                               Opened(Of new_recipe_food).Dispose()
                               f.Button10.PerformClick()
                               Assert.True(Opened(Of new_recipe_food).isedit)
                               ' The printout window receives the current recipe's code in selrec.
                               f.Button11.PerformClick()
                               Assert.Equal("r1", Opened(Of recipe_printout).selrec)
                           End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyCategoryHasNoRecipeToOpenOrPrint()
        Go(f.PictureBox12, Sub()
                               f.DataRepeater1.CurrentItemIndex = 1
                               f.DataRepeater1.CurrentItemIndex = 0 ' the built-in sub-recipes category, empty here
                               ' With no current recipe neither button opens a window.
                               f.Button10.PerformClick()
                               f.Button11.PerformClick()
                               Assert.Empty(Application.OpenForms.OfType(Of new_recipe_food))
                               Assert.Empty(Application.OpenForms.OfType(Of recipe_printout))
                           End Sub)
    End Sub

    <Fact>
    Public Sub RefreshKeepsTheChosenRecipeCategory()
        Go(f.PictureBox12, Sub()
                               f.DataRepeater1.CurrentItemIndex = 1
                               ' The refresh picture reloads the lists, yet the chosen category
                               ' and its two recipes stay in view.
                               Raise(f.PictureBox45)
                               Assert.Equal("Σαλάτες", f.Label34.Text)
                               Assert.Equal(2, f.DataRepeater2.ItemCount)
                           End Sub)
    End Sub

    <Fact>
    Public Sub CopyingARecipeCopiesItsIngredientAndConsumableLines()
        Ui.Answer("Yes")
        Go(f.PictureBox12, Sub()
                               f.DataRepeater1.CurrentItemIndex = 1
                               f.Button79.PerformClick()
                           End Sub)
        ' The copy's title is the source title followed by the copy suffix, trailing space
        ' included, as stored.
        Dim code = Scalar("select code from recipe where title = 'Χωριάτικη - Αντίγραφο '")
        ' The copy keeps the source's sell price of 5, and its ingredient and consumable lines
        ' point at the same i1 and m1.
        Assert.Equal(5.0, Scalar("select sell_price from recipe where code = @p0", code))
        Assert.Equal("i1", Scalar("select code_ingredient from recipe_ingredients where code_recipe = @p0", code))
        Assert.Equal("m1", Scalar("select code_material from recipe_materials where code_recipe = @p0", code))
    End Sub

    <Fact>
    Public Sub RecalculatingAllRecipesWarnsOfThoseWithNoProfit()
        Go(f.PictureBox12, Sub() f.Button81.PerformClick())
        ' Exactly one message, naming only r2, the recipe whose margin is 0.
        Assert.Single(Ui.Seen)
        Assert.Contains("Ντάκος", Ui.Seen(0))
        Assert.DoesNotContain("Χωριάτικη", Ui.Seen(0))
        ' r1's stored portion cost of 2 is replaced by the recalculated one.
        Assert.NotEqual(2.0, Scalar("select PORTION_calc_cost from recipe where code = 'r1'"))
    End Sub

    <Fact>
    Public Sub WebSearchLinkHandsTheShellAnAddressForTheChosenRecipe()
        ' Mono here cannot start a browser, nor tell which address it was given: the link's own call to the shell is what is seen.
        Dim failure = Assert.ThrowsAny(Of Exception)(Sub() Go(f.PictureBox12, Sub()
                                                                                   f.DataRepeater1.CurrentItemIndex = 1
                                                                                   Assert.Equal("Χωριάτικη", f.TitleLabel4.Text)
                                                                                   Raise(f.LinkLabel34)
                                                                               End Sub))
        ' GetBaseException strips the reflection wrapper that Raise's Invoke adds around the
        ' handler's exception.
        Dim shell = Assert.IsType(Of ComponentModel.Win32Exception)(failure.GetBaseException())
        Assert.Contains("Process.Start", shell.StackTrace)
        Assert.Contains("LinkLabel34_Click", shell.StackTrace)
    End Sub

    ' ---- ingredients

    <Fact>
    Public Sub IngredientsAreSearchedWithinTheirCategory()
        Go(f.PictureBox13, Sub()
                               ' ic2 holds only one ingredient, so its details show as soon as the
                               ' category is chosen.
                               f.ComboBox1.SelectedValue = "ic2"
                               Assert.Equal("Φέτα", f.TitleTextBox.Text)
                               f.ComboBox1.SelectedValue = "ic1"
                               Assert.Equal(2, f.DataRepeater3.ItemCount)
                               ' The search narrows the list within the chosen category, and
                               ' clearing it restores both of the category's ingredients.
                               f.ing_search.Text = "Ντομ"
                               f.Button83.PerformClick()
                               Assert.Equal(1, f.DataRepeater3.ItemCount)
                               Assert.Equal("Ντομάτα", f.TitleTextBox.Text)
                               f.ing_search.Text = ""
                               f.Button83.PerformClick()
                               Assert.Equal(2, f.DataRepeater3.ItemCount)
                           End Sub)
    End Sub

    <Fact>
    Public Sub NewIngredientNeedsEveryRequiredFieldAndNoSubRecipeCategory()
        ' fill puts a valid value in every field; each blank action then spoils exactly one of
        ' them before a save attempt.
        Dim fill = Sub()
                       f.new_ing_cat.SelectedValue = "ic2"
                       f.new_ing_title.Text = "Γραβιέρα"
                       f.new_ing_wastage.Text = "2,5"
                       f.new_ing_cost.Text = "12"
                       f.NumericUpDown4.Value = 1
                       f.ComboBox8.SelectedValue = Kg
                   End Sub
        ' (a category and a unit are always chosen: their lists are never empty)
        Dim blanks As Action() = {Sub() f.new_ing_title.Text = " ", Sub() f.new_ing_wastage.Text = "x", Sub() f.new_ing_cost.Text = "", Sub() f.NumericUpDown4.Value = 0}
        Go(f.PictureBox13, Sub()
                               f.Button4.PerformClick()
                               For Each blank In blanks
                                   fill()
                                   blank()
                                   f.Button2.PerformClick()
                               Next
                               fill()
                               ' Category "0" is refused with the sub-recipes message (the fifth
                               ' message), since ingredients cannot be added straight to
                               ' sub-recipes.
                               f.new_ing_cat.SelectedValue = "0"
                               f.Button2.PerformClick()
                               fill()
                               ' Only this fully filled save succeeds and closes the
                               ' new-ingredient panel, giving the sixth message.
                               f.Button2.PerformClick()
                               Assert.False(f.new_ingredient_panel.Visible)
                           End Sub)
        Assert.Equal(6, Ui.Seen.Count)
        Assert.True(Ui.Seen.Take(4).All(Function(s) s.Contains("Παρακαλούμε συμπληρώστε όλα τα υποχρεωτικά πεδία")))
        Assert.Contains("Δε μπορείτε να προσθέσετε απευθείας συστατικό στις υποσυνταγές", Ui.Seen(4))
        Assert.Contains("Το νέο σας συστατικό προστέθηκε επιτυχώς!", Ui.Seen(5))
        Dim row = Table("select category, unit_cost, wastage, cost_val_in, cost_in from ingredient where title = 'Γραβιέρα'").Rows(0)
        ' The decimal comma in "2,5" is stored as 2.5, the cost text as 12, the amount 1 as
        ' cost_val_in and the chosen unit as cost_in.
        Assert.Equal(New Object() {"ic2", 12.0, 2.5, 1.0, Kg}, row.ItemArray)
    End Sub

    <Fact>
    Public Sub IngredientEditsAreSaved()
        Go(f.PictureBox13, Sub()
                               f.ComboBox1.SelectedValue = "ic1"
                               Enter(f.WastageTextBox, "15")
                               ' Each value is set after its control gets focus, so leaving it
                               ' commits the value to the current row before the save.
                               f.Unit_costNumericUpDown.Focus()
                               f.Unit_costNumericUpDown.Value = 3.5D
                               f.Cost_inComboBox.SelectedValue = Ml
                               f.SupplierComboBox.SelectedValue = Aquablu
                               f.Button87.PerformClick()
                               f.nutr_calories.Focus()
                               f.nutr_calories.Value = 18
                               f.Button12.Focus()
                               ' Button12 saves the ingredient changes, the calories value
                               ' included.
                               f.Button12.PerformClick()
                           End Sub)
        Assert.True(Said("Οι αλλαγές στα συστατικά σας έγιναν επιτυχώς!"))
        Dim row = Table("select wastage, unit_cost, cost_in, supplier, NUTR_Calories from ingredient where code = 'i1'").Rows(0)
        Assert.Equal(New Object() {15.0, 3.5, Ml, Aquablu, 18.0}, row.ItemArray)
    End Sub

    <Fact>
    Public Sub AWordTypedAsWastageIsRefusedAndADecimalCommaStoredAsANumber()
        ' The stored wastage is read before the attempt so the refusal can be shown to leave it
        ' unchanged.
        Dim before = Scalar("select wastage from ingredient where code = 'i1'")
        Go(f.PictureBox13, Sub()
                               f.ComboBox1.SelectedValue = "ic1"
                               Enter(f.WastageTextBox, "δέκα")
                               f.Button12.Focus()
                               f.Button12.PerformClick()
                               ' After the refused save the refresh picture reloads the list,
                               ' which still holds all three ingredients.
                               Raise(f.PictureBox35)
                               Assert.Equal(3, f.Food_cost_xlDataSet.ingredient.Rows.Count)
                               Assert.False(Said("Οι αλλαγές στα συστατικά σας έγιναν επιτυχώς!"))
                               Assert.True(Said("Οι αλλαγές στα συστατικά σας δεν ολοκληρώθηκαν!"))
                               Assert.Equal(before, Scalar("select wastage from ingredient where code = 'i1'"))
                               f.ComboBox1.SelectedValue = "ic1"
                               ' A decimal comma is accepted here and stored as 12.5.
                               Enter(f.WastageTextBox, "12,5")
                               f.Button12.Focus()
                               f.Button12.PerformClick()
                           End Sub)
        Assert.Equal(12.5, Scalar("select wastage from ingredient where code = 'i1'"))
    End Sub

    <Fact>
    Public Sub AnIngredientDeletedMeanwhileIsNotReportedSaved()
        Go(f.PictureBox13, Sub()
                               f.ComboBox1.SelectedValue = "ic1"
                               ' The recipe line for i1 is removed first, then i1 itself, while
                               ' the window still shows i1.
                               Exec("delete from recipe_ingredients")
                               Exec("delete from ingredient where code = 'i1'")
                               Enter(f.WastageTextBox, "15")
                               f.Button12.Focus()
                               ' Saving a row that no longer exists reports the not-completed
                               ' message rather than success.
                               f.Button12.PerformClick()
                           End Sub)
        Assert.False(Said("Οι αλλαγές στα συστατικά σας έγιναν επιτυχώς!"))
        Assert.True(Said("Οι αλλαγές στα συστατικά σας δεν ολοκληρώθηκαν!"))
    End Sub

    <Fact>
    Public Sub IngredientPictureIsChangedAndCleared()
        ' The queued path, OK and Yes answer in order the dialogs the link opens.
        Ui.Answer(PictureFile(), "OK", "Yes")
        Go(f.PictureBox13, Sub()
                               f.ComboBox1.SelectedValue = "ic1"
                               Raise(f.LinkLabel1, "OnLinkClicked")
                           End Sub)
        Assert.True(Said("Η εικόνα του συστατικού άλλαξε!"))
        Assert.IsType(Of Byte())(Scalar("select pic from ingredient where code = 'i1'"))
        Ui.Run(Sub()
                   ' PictureBox64 clears the shown picture; the save then writes a database null
                   ' into pic.
                   Raise(f.PictureBox64)
                   Assert.Null(f.PicPictureBox.Image)
                   f.Button12.PerformClick()
               End Sub)
        Assert.Equal(DBNull.Value, Scalar("select pic from ingredient where code = 'i1'"))
        ' Cancel leaves the cleared picture as it is.
        Ui.Seen.Clear()
        Ui.Answer("Cancel")
        Ui.Run(Sub() Raise(f.LinkLabel1, "OnLinkClicked"))
        Assert.False(Said("Η εικόνα του συστατικού άλλαξε!"))
        Assert.Equal(DBNull.Value, Scalar("select pic from ingredient where code = 'i1'"))
    End Sub

    <Fact>
    Public Sub AnUnusedIngredientIsDeletedAndAUsedOneKeptNamingItsRecipes()
        ' Each Button64 click asks for a confirmation and then shows a result, so messages 1 and 3
        ' are the two results.
        Ui.Answer("Yes", "OK", "Yes", "OK")
        Go(f.PictureBox13, Sub()
                               f.ComboBox1.SelectedValue = "ic1"
                               ' The first click is on i1, which r1 uses, so it is kept and the
                               ' message names r1.
                               f.Button64.PerformClick()
                               f.DataRepeater3.CurrentItemIndex = 1
                               ' Item 1 is i2, which no recipe uses, so it is deleted and i1 and
                               ' i3 remain.
                               f.Button64.PerformClick()
                           End Sub)
        Assert.Contains("Το συστατικό συμμετέχει σε συνταγές", Ui.Seen(1))
        Assert.Contains("Χωριάτικη", Ui.Seen(1))
        Assert.Contains("Το συστατικό σας αφαιρέθηκε επιτυχώς!", Ui.Seen(3))
        Assert.Equal("i1,i3", Scalar("select group_concat(code) from (select code from ingredient order by code)"))
    End Sub

    <Fact>
    Public Sub TheRecipesUsingAnIngredientAreListedAndOneOpens()
        Go(f.PictureBox13, Sub()
                               f.ComboBox1.SelectedValue = "ic1"
                               ' The grid lists r1 with its title in cell 2; selecting that row
                               ' and clicking the link opens r1 in the editor.
                               f.Button84.PerformClick()
                               Assert.True(f.Panel9.Visible)
                               Assert.Equal("Χωριάτικη", f.DataGridView1.Rows(0).Cells(2).Value)
                               f.DataGridView1.Rows(0).Selected = True
                               Raise(f.LinkLabel57, "OnLinkClicked")
                               Assert.Equal("r1", Opened(Of new_recipe_food).sel_recipe)
                               f.Button85.PerformClick()
                               f.DataRepeater3.CurrentItemIndex = 1
                               ' i2 is used by no recipe, so a message says so instead of listing
                               ' any.
                               f.Button84.PerformClick()
                           End Sub)
        Assert.True(Said("Το συστατικό Αγγούρι δεν χρησιμοποιείται σε καμία συνταγή σας."))
    End Sub

    <Fact>
    Public Sub AnIngredientIsFoundInAllCategoriesButNotWithoutATitle()
        Ui.Answer("")
        ' The empty answer to the title prompt is refused; message indexes count every dialog,
        ' prompts included.
        Go(f.PictureBox13, Sub() f.Button86.PerformClick())
        Ui.Answer("Φέτα")
        Ui.Run(Sub() f.Button86.PerformClick())
        Assert.Contains("Πρέπει πρώτα να δώσετε έναν τίτλο συστατικού", Ui.Seen(1))
        ' The search spans every category and reports i3 under its ic2 category.
        Assert.Contains("Τυριά ως Φέτα", Ui.Seen(3))
    End Sub

    ' ---- consumables

    <Fact>
    Public Sub ConsumablesAreBrowsedByCategoryWithTheirSupplier()
        Go(f.PictureBox14, Sub()
                               ' Item 1 is the second consumable category, holding m2 and m3.
                               f.DataRepeater4.CurrentItemIndex = 1
                               Assert.Equal("Χαρτικά", f.Label37.Text)
                               Assert.Equal(2, f.DataRepeater5.ItemCount)
                               f.DataRepeater5.CurrentItemIndex = 1
                               ' Moving away and back makes the first item's details load,
                               ' including m2's supplier.
                               f.DataRepeater5.CurrentItemIndex = 0
                               Assert.Equal("Χαρτοπετσέτα", f.TitleTextBox1.Text)
                               Assert.Equal(Aquablu, f.SupplierComboBox1.SelectedValue)
                           End Sub)
    End Sub

    <Fact>
    Public Sub ConsumableEditsAreSaved()
        Go(f.PictureBox14, Sub()
                               Enter(f.TitleTextBox1, "Κουτί 'μεγάλο'")
                               Enter(f.DescrTextBox1, "χάρτινο")
                               f.material_cost.Value = 0.7D
                               f.SupplierComboBox1.SelectedValue = Aquablu
                               f.Button14.PerformClick()
                           End Sub)
        Dim row = Table("select title, descr, unit_cost, supplier from material where code = 'm1'").Rows(0)
        ' The single quotes typed in the title are stored as backticks; 0.7 and the supplier are
        ' saved as set.
        Assert.Equal(New Object() {"Κουτί `μεγάλο`", "χάρτινο", 0.7, Aquablu}, row.ItemArray)
    End Sub

    <Fact>
    Public Sub AnUnusedConsumableIsDeletedAndAUsedOneKept()
        Go(f.PictureBox14, Sub()
                               ' The first click is on m1, which r1 uses, so it is refused with
                               ' the only message the test sees.
                               f.Button63.PerformClick()
                               f.DataRepeater4.CurrentItemIndex = 1
                               f.DataRepeater5.CurrentItemIndex = 1
                               ' m3 is deleted without any message, and the refilled list holds m2
                               ' alone.
                               f.Button63.PerformClick()
                               Assert.Equal({"Χαρτοπετσέτα"}, f.MaterialBindingSource.Cast(Of DataRowView).Select(Function(r) r("title")))
                               Application.DoEvents()
                               Assert.Equal(Aquablu, f.SupplierComboBox1.SelectedValue) ' the details follow the refilled list
                               ' Back in the first category its one consumable, m1, is still
                               ' shown.
                               f.DataRepeater4.CurrentItemIndex = 0
                               Assert.Equal("Κουτί", f.TitleTextBox1.Text)
                           End Sub)
        Assert.Equal(1, Ui.Seen.Count)
        Assert.Contains("Το αναλώσιμο δεν μπορεί να διαγραφεί", Ui.Seen(0))
        Assert.Equal("m1,m2", Scalar("select group_concat(code) from (select code from material order by code)"))
    End Sub

    <Fact>
    Public Sub ConsumablePictureIsChangedAndCleared()
        Ui.Answer(PictureFile(), "OK", "Yes")
        ' The queued path, OK and Yes answer the consumable link's dialogs in the same way as for
        ' ingredients.
        Go(f.PictureBox14, Sub() Raise(f.LinkLabel7, "OnLinkClicked"))
        Assert.True(Said("Η εικόνα του αναλωσίμου άλλαξε!"))
        Assert.IsType(Of Byte())(Scalar("select pic from material where code = 'm1'"))
        Ui.Run(Sub()
                   ' PictureBox65 clears the picture and Button14 saves, which writes a database
                   ' null into pic.
                   Raise(f.PictureBox65)
                   f.Button14.PerformClick()
               End Sub)
        Assert.Equal(DBNull.Value, Scalar("select pic from material where code = 'm1'"))
    End Sub
End Class
