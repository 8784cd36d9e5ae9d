Imports System.IO
Imports System.Reflection

' The recipe editor opened as the main window opens it: "Νέα συνταγή" or a double-click on a recipe.
Public Class RecipeEditorTests
    Inherits DbTest

    ''' <summary>
    ''' Unit codes used by ingredient and line rows; lines with unit '0' count their quantity in
    ''' grams, as Soup's 600 gr line shows.
    ''' </summary>
    Private Const Kg As String = "a0e78917-eb8e-41f0-8f5c-b9ed97e72461", Litre As String = "1bc4ac53-f27b-42ee-a1e1-870190fe8726", Ml As String = "6ca6dc63-68d3-46a7-a4b2-9b7cf2f87192"

    Sub New()
        Exec("insert into recipe_category (code, title) values ('soups', 'Σούπες')")
        Exec("insert into ingredient_category (code, title) values ('veg', 'Λαχανικά')")
        ' potatoes 2 € a kilo, 20% wastage; oil 6 € a litre
        Exec("insert into ingredient (code, category, title, unit_cost, wastage, cost_in, cost_val_in, NUTR_Calories, NUTR_Proteins, NUTR_Hydrades, NUTR_Fat) values " &
             "('pot', 'veg', 'Πατάτες', 2, 20, @p0, 1, 80, 2, 17, 0.1), ('oil', 'veg', 'Λάδι', 6, 0, @p1, 1, 900, 0, 0, 100)", Kg, Litre)
        Exec("insert into material (code, title, unit_cost) values ('box', 'Κουτί', 0.25)")
    End Sub

    ''' <summary>A saved recipe "Σούπα": 2 portions of 600 gr of potatoes (1.50 €), 0.75 € a portion.</summary>
    Private Sub Soup()
        ' PORTION_calc_cost 0.75 matches the line below: 600 gr / 0.8 × 0.002 € = 1.50 €, over 2
        ' portions.
        Exec("insert into recipe (code, category, title, Portions, PORTION_extra_cost, PORTION_calc_cost, Profit_margin, sell_price, isSub) values ('r', 'soups', 'Σούπα', 2, 0, 0.75, 0, 0, 0)")
        Exec("insert into recipe_ingredients (code, code_recipe, code_ingredient, code_unit, unit_val, descr, list_order) values ('l1', 'r', 'pot', '0', 600, ' ', 0)")
    End Sub

    Private Shared Function Editor() As new_recipe_food
        ' Last is the most recently opened editor, since a test may open a second one after
        ' closing the first.
        Return Application.OpenForms.OfType(Of new_recipe_food).Last()
    End Function

    Private Shared Function Recipes() As Form1
        Dim main = MainWindow.Open()
        ' A PictureBox has no PerformClick, so its protected OnClick is raised through Raise.
        Raise(main.PictureBox12, "OnClick", EventArgs.Empty) ' the "Συνταγές" section
        Return main
    End Function

    Private Shared Function OpenNew() As new_recipe_food
        Dim main = Recipes()
        ' Button8 asks a question before the editor opens; the queued Yes lets it open.
        Ui.Answer("Yes")
        main.Button8.PerformClick()
        Return Editor()
    End Function

    Private Shared Function OpenExisting(code As String) As new_recipe_food
        Dim main = Recipes()
        ' The soups category is positioned first, then the recipe by code, and the double-click on
        ' LinkLabel14 opens the current recipe.
        main.Recipe_categoryBindingSource.Position = main.Recipe_categoryBindingSource.Find("code", "soups")
        main.RecipeBindingSource.Position = main.RecipeBindingSource.Find("code", code)
        Raise(main.LinkLabel14, "OnDoubleClick", EventArgs.Empty)
        Return Editor()
    End Function

    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        ' Looks the protected On… method up on the control's runtime type and invokes it, so the
        ' control's own event handlers run.
        c.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    Private Shared Sub Link(l As LinkLabel)
        ' OnLinkClicked takes LinkLabelLinkClickedEventArgs; the label's first link is passed as
        ' the one clicked.
        Raise(l, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(l.Links(0)))
    End Sub

    ''' <summary>
    ''' Ingredient and unit are chosen by their codes, and Button2 adds the line with the quantity
    ''' set.
    ''' </summary>
    Private Shared Sub AddLine(f As new_recipe_food, ing As String, unit As String, qty As Decimal)
        f.ComboBox1.SelectedValue = ing
        f.ComboBox2.SelectedValue = unit
        f.NumericUpDown1.Value = qty
        f.Button2.PerformClick()
    End Sub

    ' The required fields of a new recipe: a line, a title and a category.
    Private Shared Sub Puree(f As new_recipe_food)
        AddLine(f, "pot", "0", 600)
        f.TextBox1.Text = "Πουρές"
        f.ComboBox3.SelectedValue = "soups"
    End Sub

    Private Shared Sub SelectLine(f As new_recipe_food, title As String)
        ' Selects the first ListView1 line whose title, SubItems(1), matches.
        f.ListView1.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = title).Selected = True
    End Sub

    <Fact>
    Public Sub BuildingARecipeShowsTheCostsAndNutritionTheFormulasGive()
        Ui.Run(Sub()
                   Dim f = OpenNew()
                   ' Two decimal places let NumericUpDown1 take the 1.5 kilo quantity that
                   ' follows.
                   f.ΜεΔεκαδικάΨηφίαToolStripMenuItem.PerformClick()
                   Assert.Equal(2, f.NumericUpDown1.DecimalPlaces)
                   AddLine(f, "pot", Kg, 1.5D)  ' 1500 gr / 0.8 x 0.002 € = 3.75 €
                   AddLine(f, "oil", Ml, 100)   ' 100 gr x 0.006 € = 0.60 €
                   ' Three portions: the 4.35 € total of 3.75 + 0.60 becomes 1.45 € each after
                   ' rounding to two places.
                   f.NumericUpDown3.Value = 3
                   ' The expected texts join numbers to "€" with the current culture's decimal
                   ' separator; the oil line is listed before the potato line.
                   Assert.Equal({0.6 & "€", 3.75 & "€"}, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(4).Text))
                   Assert.Equal(1.45D, f.PORTION_calc_costNumericUpDown.Value) ' round(4.35 / 3, 2)
                   ' Label18 adds the quantities in grams, 1500 + 100, with no wastage taken off.
                   Assert.Equal("1600", f.Label18.Text)
                   ' (80/100 x 1500 x 0.8 + 900/100 x 100) / 3, and so on
                   Assert.Equal({"620", "8", "68", CStr(33.73)}, {f.port_calories.Text, f.port_proteins.Text, f.port_hydrades.Text, f.port_fat.Text})
                   ' LinkLabel9 opens the selected oil line for editing; 200 and Button12 with Yes
                   ' double its cost to 1.20 €, so 4.95 € over 3 portions.
                   SelectLine(f, "Λάδι")
                   Link(f.LinkLabel9)
                   f.edit_ri_quantity.Value = 200
                   Ui.Answer("Yes")
                   f.Button12.PerformClick()
                   Assert.Equal(1.65D, f.PORTION_calc_costNumericUpDown.Value) ' round(4.95 / 3, 2)
                   SelectLine(f, "Πατάτες")
                   ' LinkLabel6 shows the selected ingredient's price and wastage in one message.
                   Link(f.LinkLabel6)
                   Assert.True(Said("Τιμή : 2 € ανά 1 κιλά" & vbNewLine & "Απώλεια : 20 %"))
                   ' LinkLabel3 removes the potato line: the 1.20 € of oil over 3 portions is 0.40
                   ' €, and the grams fall to oil's 200; removing oil too leaves 0.
                   Link(f.LinkLabel3)
                   Assert.Equal(0.4D, f.PORTION_calc_costNumericUpDown.Value)
                   Assert.Equal("200", f.Label18.Text)
                   SelectLine(f, "Λάδι")
                   Link(f.LinkLabel3)
                   Assert.Equal("0", f.Label18.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnOpenedRecipeShowsItsSavedFields()
        Soup()
        ' NULL in isSub and Profit_margin must not stop the recipe from opening with its saved
        ' fields.
        Exec("update recipe set Preparation = 'Βράζουμε', isSub = NULL, Profit_margin = NULL where code = 'r'")
        Ui.Run(Sub()
                   Dim f = OpenExisting("r")
                   ' Label16 shows the recipe's code.
                   Assert.Equal({"Σούπα", "soups", "2", "Βράζουμε", "r"}, {f.TextBox1.Text, CStr(f.ComboBox3.SelectedValue), CStr(f.NumericUpDown3.Value), f.TextBox5.Text, f.Label16.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub PriceAndMarginAreComputedAndALowOrZeroPriceIsQuestioned()
        Soup()
        Exec("insert into menu (code, title) values ('m', 'Μενού')")
        ' The menu link is what makes a zero price refused further down.
        Exec("insert into menu_recipes (code, code_menu, code_recipe) values ('mr', 'm', 'r')")
        Ui.Run(Sub()
                   Dim f = OpenExisting("r")
                   Assert.Equal(0.75D, f.PORTION_calc_costNumericUpDown.Value)
                   ' Button6 works the margin out from the price, so with a price of 0 it asks for
                   ' one first.
                   f.Button6.PerformClick() ' no price yet
                   Assert.True(Said("δώστε πρώτα τιμή πώλησης"))
                   f.NumericUpDown5.Value = 100
                   f.Button7.PerformClick()
                   ' Button7 works the price out from the margin as cost / (1 − margin), and 100 %
                   ' is refused.
                   Assert.True(Said("μικρότερο από 100%"))
                   f.NumericUpDown5.Value = 40
                   f.Button7.PerformClick()
                   Assert.Equal(1.25D, f.NumericUpDown6.Value) ' 0.75 / (1 - 0.40)
                   ' Gross profit is price minus portion cost, 0.50 €, formatted with the current
                   ' culture.
                   Assert.Equal((1.25D - 0.75D) & " €", f.gross_profit_val.Text)
                   f.NumericUpDown6.Value = 3
                   f.Button6.PerformClick()
                   ' (3 − 0.75) / 3 = 0.75, shown as 75.
                   Assert.Equal(75D, f.NumericUpDown5.Value) ' (3 - 0.75) / 3
                   f.NumericUpDown6.Value = 0
                   f.Button4.PerformClick()
                   ' Button4 saves, but a zero price is refused outright for a recipe in a menu.
                   Assert.True(Said("δε μπορεί να έχει τιμή πώλησης μηδέν διότι συμμετέχει σε μενού"))
                   f.NumericUpDown6.Value = 0.5D
                   Ui.Answer("No")
                   f.Button4.PerformClick()
                   ' A price under the 0.75 € cost is questioned: No leaves sell_price at 0, and
                   ' Yes below saves 0.5.
                   Assert.True(Said("μικρότερη από το κόστος μερίδας"))
                   Assert.Equal(0.0, Scalar("select sell_price from recipe where code = 'r'"))
                   Ui.Answer("Yes")
                   f.Button4.PerformClick()
               End Sub)
        Assert.Equal(0.5, Scalar("select sell_price from recipe where code = 'r'"))
    End Sub

    <Fact>
    Public Sub ConsumablesAddTheirCostToEachPortion()
        Ui.Run(Sub()
                   Dim f = OpenNew()
                   AddLine(f, "pot", "0", 600) ' 1.50 €
                   f.ComboBox4.SelectedValue = "box"
                   f.NumericUpDown2.Value = 2
                   ' Button5 adds 2 boxes at 0.25 € and writes the recipe_materials row at once;
                   ' with one portion the cost becomes 1.50 + 0.50.
                   f.Button5.PerformClick()
                   Assert.Equal(0.5D, f.NumericUpDown4.Value) ' 2 x 0.25 €
                   Assert.Equal(0.5 & " €", f.consumable_overall_cost.Text)
                   Assert.Equal(2D, f.PORTION_calc_costNumericUpDown.Value)
                   Assert.Equal(1L, Scalar("select count(*) from recipe_materials where code_material = 'box' and PORTION_quantity = 2"))
                   ' LinkLabel4 removes the consumable from the form and from recipe_materials,
                   ' taking the portion cost back to 1.50.
                   Link(f.LinkLabel4)
                   Assert.Equal(0D, f.NumericUpDown4.Value)
                   Assert.Equal(1.5D, f.PORTION_calc_costNumericUpDown.Value)
               End Sub)
        Assert.Equal(0L, Scalar("select count(*) from recipe_materials"))
    End Sub

    <Fact>
    Public Sub AConsumablesFractionalQuantityIsCostedInAGreekCulture()
        Soup()
        Exec("insert into recipe_materials (code, code_recipe, code_material, PORTION_quantity, descr, list_order) values ('m1', 'r', 'box', 2.4, ' ', 0)")
        Ui.Run(Sub()
                   ' Greek culture uses a comma as decimal separator; the culture is put back in
                   ' Finally so later code on the UI thread runs under the old one.
                   Dim culture = Threading.Thread.CurrentThread.CurrentCulture
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("el-GR")
                   Try
                       Dim f = OpenExisting("r")
                       f.ComboBox4.SelectedValue = "box"
                       f.DataGridView1.Rows(0).Selected = True
                       ' A content click in column 2 of row 0 loads that material line's costs:
                       ' 2.4 read from the grid must still give 0.6 € and 0.3 € a portion.
                       Raise(f.DataGridView1, "OnCellContentClick", New DataGridViewCellEventArgs(2, 0))
                       Assert.Equal({0.6 & " €", 0.3 & " €"}, {f.recipe_material_cost.Text, f.portion_material_cost.Text}) ' 2.4 x 0.25 €, over 2 portions
                   Finally
                       Threading.Thread.CurrentThread.CurrentCulture = culture
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ANewRecipeIsSavedOnceItsRequiredFieldsAreGiven()
        Ui.Run(Sub()
                   Dim f = OpenNew()
                   f.Button4.PerformClick()
                   ' With nothing filled in, Button4 lists the missing title and ingredients in
                   ' one message, title first.
                   Assert.True(Said("δώστε ένα τίτλο για τη συνταγή σας!" & vbNewLine & " - Παρακαλούμε προσθέστε συστατικά"))
                   Puree(f)
                   f.Button4.PerformClick()
                   Assert.True(Said("Η νέα συνταγή σας ενημερώθηκε επιτυχώς!"))
               End Sub)
        Dim r = Table("select category, portions, PORTION_calc_cost, total_grams from recipe where title = 'Πουρές'").Rows(0)
        ' Saved with one portion by default, so 1.50 € a portion and 600 total grams.
        Assert.Equal({"soups", 1L, 1.5, 600.0}, r.ItemArray)
    End Sub

    <Fact>
    Public Sub ANewRecipeNotToBeSavedIsDiscardedAndTheEditorCloses()
        Ui.Run(Sub()
                   Dim f = OpenNew()
                   Puree(f)
                   ' No to the save question discards the new recipe and closes the editor; no row
                   ' or line may remain.
                   Ui.Answer("No")
                   f.Button4.PerformClick()
                   Assert.False(f.Visible)
               End Sub)
        Assert.False(Said("ενημερώθηκε επιτυχώς"))
        Assert.Equal(0L, Scalar("select count(*) from recipe") + Scalar("select count(*) from recipe_ingredients"))
    End Sub

    <Fact>
    Public Sub AnExistingRecipeIsSavedOnClosing()
        Soup()
        Ui.Run(Sub()
                   Dim f = OpenExisting("r")
                   f.TextBox1.Text = "Βελουτέ"
                   AddLine(f, "oil", Ml, 100)
                   f.CheckBox1.Checked = True
                   f.subrec_grams.Value = 800
                   ' Button9 closes an existing recipe and saves it without asking, since no reply
                   ' is queued.
                   f.Button9.PerformClick()
                   Assert.False(f.Visible)
               End Sub)
        Assert.Equal({"Βελουτέ", 1.05}, Table("select title, PORTION_calc_cost from recipe where code = 'r'").Rows(0).ItemArray) ' (1.50 + 0.60) / 2
        ' The ticked CheckBox1 makes closing also write an ingredient row with the recipe's code
        ' and ref_recipe.
        Assert.Equal("r", Scalar("select ref_recipe from ingredient where code = 'r'"))
    End Sub

    <Fact>
    Public Sub ClosingWithNoToABelowCostPriceSavesNothing()
        Soup()
        Ui.Run(Sub()
                   Dim f = OpenExisting("r")
                   f.TextBox1.Text = "Βελουτέ"
                   f.NumericUpDown6.Value = 0.5D ' below the 0.75 € portion cost
                   ' The price under cost is questioned on closing; No closes without saving, so
                   ' the new title is lost as well.
                   Ui.Answer("No")
                   f.Button9.PerformClick()
                   Assert.False(f.Visible)
                   ' A new recipe priced 1 € against its 1.50 € cost, closed with No, is discarded
                   ' too: only Σούπα and its one line remain.
                   f = OpenNew()
                   Puree(f)
                   f.NumericUpDown6.Value = 1
                   Ui.Answer("No")
                   f.Button9.PerformClick()
                   Assert.False(f.Visible)
               End Sub)
        Assert.True(Said("χωρίς αποθήκευση"))
        Assert.Equal({"Σούπα", 0.0}, Table("select title, sell_price from recipe where code = 'r'").Rows(0).ItemArray)
        Assert.Equal(1L, Scalar("select count(*) from recipe"))
        Assert.Equal(1L, Scalar("select count(*) from recipe_ingredients"))
    End Sub

    <Fact>
    Public Sub PictureChangePrintAndCloseKeepTheSavedFigures()
        Soup()
        Dim pic = PictureFile()
        Ui.Run(Sub()
                   Dim f = OpenExisting("r")
                   AddLine(f, "oil", Ml, 100)
                   ' Button4 saves the oil line; the picture link and Button3's print must not
                   ' save the title typed in between.
                   f.Button4.PerformClick()
                   Ui.Answer(pic)
                   Link(f.LinkLabel1)
                   f.TextBox1.Text = "Βελουτέ"
                   f.Button3.PerformClick()
                   Assert.Equal("Σούπα", Scalar("select title from recipe where code = 'r'"))
                   f.TextBox1.Text = "Σούπα"
                   ' With the title set back, closing keeps (1.50 + 0.60) / 2 = 1.05 € and 600 +
                   ' 100 = 700 gr.
                   f.Button9.PerformClick()
               End Sub)
        Assert.Equal({1.05, 700.0}, Table("select PORTION_calc_cost, total_grams from recipe where code = 'r'").Rows(0).ItemArray)
        Assert.NotEqual(DBNull.Value, Scalar("select pic from recipe where code = 'r'"))
    End Sub

    <Fact>
    Public Sub ExitWithoutSavingANewRecipeDeletesItsRowAndLines()
        Ui.Run(Sub()
                   Dim f = OpenNew()
                   AddLine(f, "pot", "0", 600)
                   Ui.Answer("Yes")
                   f.Button9.PerformClick()
               End Sub)
        Assert.True(Said("έξοδος χωρίς αποθήκευση"))
        Assert.Equal(0L, Scalar("select count(*) from recipe") + Scalar("select count(*) from recipe_ingredients"))
    End Sub

    <Fact>
    Public Sub ASubRecipeBecomesAnIngredientUntilUntickedAndUnused()
        Soup()
        Ui.Run(Sub()
                   Dim f = OpenExisting("r")
                   f.CheckBox1.Checked = True
                   Assert.True(f.subrec_panel.Visible)
                   f.subrec_grams.Value = 800 ' cooked: 400 gr a portion
                   f.subrec_wastage.Value = 5
                   f.TextBox2.Text = "Βάση για κρέμες"
                   f.Button4.PerformClick()
                   ' The sub-recipe's ingredient row takes category '0', the 0.75 € portion cost,
                   ' 800 / 2 portions = 400 gr in unit '0', and wastage 5.
                   Assert.Equal({"0", 0.75, 400.0, "0", 5.0, "r"}, Table("select category, unit_cost, cost_val_in, cost_in, wastage, ref_recipe from ingredient where code = 'r'").Rows(0).ItemArray)
                   Assert.Equal("Βάση για κρέμες", Scalar("select descr from recipe where code = 'r'"))
                   Exec("insert into recipe (code, category, title) values ('r2', 'soups', 'Κρέμα')")
                   Exec("insert into recipe_ingredients (code, code_recipe, code_ingredient, code_unit, unit_val) values ('l2', 'r2', 'r', '0', 100)")
                   f.CheckBox1.Checked = False
                   f.Button4.PerformClick()
                   ' While r2 uses the ingredient, unticking is refused on save and CheckBox1 is
                   ' ticked again, keeping the ingredient row.
                   Assert.True(Said("H υποσυνταγή συμμετέχει σε συνταγές"))
                   Assert.True(f.CheckBox1.Checked)
                   Assert.Equal(1L, Scalar("select count(*) from ingredient where code = 'r'"))
                   Exec("delete from recipe_ingredients where code = 'l2'")
                   f.CheckBox1.Checked = False
                   ' With no recipe using it any more, unticking and saving removes the ingredient
                   ' and clears issub.
                   f.Button4.PerformClick()
               End Sub)
        Assert.Equal(0L, Scalar("select count(*) from ingredient where code = 'r'"))
        Assert.False(CBool(Scalar("select issub from recipe where code = 'r'")))
    End Sub

    <Fact>
    Public Sub ANewSubRecipeSavedOnClosingGetsItsGramsPerPortion()
        Ui.Run(Sub()
                   Dim f = OpenNew()
                   AddLine(f, "pot", "0", 600)
                   f.TextBox1.Text = "Βάση"
                   f.ComboBox3.SelectedValue = "soups"
                   f.NumericUpDown3.Value = 2
                   f.CheckBox1.Checked = True
                   f.subrec_grams.Value = 500
                   ' Yes answers the question closing a new recipe asks; 500 gr over 2 portions
                   ' gives 250 gr per portion.
                   Ui.Answer("Yes")
                   f.Button9.PerformClick()
               End Sub)
        Assert.Equal(250.0, Scalar("select cost_val_in from ingredient where title = 'Βάση'"))
    End Sub

    <Fact>
    Public Sub CopyMakesASecondRecipeWithTheSameLines()
        Soup()
        ' Yes lets Button11 copy; the copy's title ends in " - Αντίγραφο " with a trailing space.
        Ui.Answer("Yes")
        Ui.Run(Sub() OpenExisting("r").Button11.PerformClick())
        Assert.Equal(1L, Scalar("select count(*) from recipe r join recipe_ingredients l on l.code_recipe = r.code where r.title = 'Σούπα - Αντίγραφο ' and l.code_ingredient = 'pot' and l.unit_val = 600"))
    End Sub

    <Fact>
    Public Sub DeleteAsksAndRemovesTheRecipeWithItsLinesUnlessInAMenu()
        Soup()
        Exec("insert into menu (code, title) values ('m', 'Μενού')")
        Exec("insert into menu_recipes (code, code_menu, code_recipe) values ('mr', 'm', 'r')")
        Ui.Run(Sub()
                   Dim f = OpenExisting("r")
                   Ui.Answer("No")
                   ' No leaves the recipe; the Yes after it is refused while menu 'm' uses it.
                   f.Button8.PerformClick()
                   Ui.Answer("Yes")
                   f.Button8.PerformClick()
                   Assert.True(Said("Η συνταγή συμμετέχει σε μενού"))
                   Exec("delete from menu_recipes")
                   Ui.Answer("Yes")
                   ' With the menu link gone, Yes deletes the recipe with its lines and closes the
                   ' editor.
                   f.Button8.PerformClick()
                   Assert.False(f.Visible)
                   ' A newly opened main window no longer finds the recipe.
                   Assert.Equal(-1, MainWindow.Open().RecipeBindingSource.Find("code", "r"))
               End Sub)
        Assert.Equal(0L, Scalar("select count(*) from recipe") + Scalar("select count(*) from recipe_ingredients"))
    End Sub

    <Fact>
    Public Sub PrintShowsThisRecipeAndItsLines()
        Soup()
        Dim p = Ui.Run(Function()
                           ' Button3 opens the printout form, whose dataset holds this recipe and
                           ' its single line.
                           OpenExisting("r").Button3.PerformClick()
                           Return Application.OpenForms.OfType(Of recipe_printout).Single()
                       End Function)
        Assert.Equal("Σούπα", p.food_cost_xlDataSet.RECIPE_PRINTPAGE.Rows(0)("title"))
        Assert.Equal("Πατάτες", p.food_cost_xlDataSet.RECIPE_PRINTPAGE_INGS.Rows.Cast(Of DataRow).Single()("title"))
    End Sub

    <Fact>
    Public Sub EmailFillsTheMailWithTheRecipe()
        Soup()
        Dim m = Ui.Run(Function()
                           ' Button10 opens the mail form: the subject is the title and each line
                           ' becomes an <li> of quantity, unit and ingredient.
                           OpenExisting("r").Button10.PerformClick()
                           Return Application.OpenForms.OfType(Of send_mail).Single()
                       End Function)
        Assert.Equal("Σούπα", m.subj)
        Assert.Contains("<li>600 γραμμάρια Πατάτες</li>", m.mailtext)
    End Sub

    <Fact>
    Public Sub PictureIsChangedShrunkAndRemoved()
        Soup()
        Dim png = PictureFile(400)
        Ui.Run(Sub()
                   Dim f = OpenExisting("r")
                   Ui.Answer(png)
                   ' LinkLabel1 saves the picked 400 px picture as it is; LinkLabel7 halves it to
                   ' 200 px and saves at once.
                   Link(f.LinkLabel1)
                   Assert.Equal(400, Image.FromStream(New MemoryStream(CType(Scalar("select pic from recipe where code = 'r'"), Byte()))).Width)
                   Link(f.LinkLabel7)
                   Assert.Equal(200, Image.FromStream(New MemoryStream(CType(Scalar("select pic from recipe where code = 'r'"), Byte()))).Width)
                   Ui.Answer("Yes")
                   ' PictureBox7 clears the picture after the Yes.
                   Raise(f.PictureBox7, "OnClick", EventArgs.Empty)
                   Assert.Null(f.PictureBox1.Image)
                   f.Close()
               End Sub)
        ' closing stores the blank picture in its place
        Assert.Equal(Ui.Run(Function() New new_recipe_food().PictureBox6.Image.Width), Image.FromStream(New MemoryStream(CType(Scalar("select pic from recipe where code = 'r'"), Byte()))).Width)
    End Sub

    <Fact>
    Public Sub AVideoFileIsPickedSavedAndOpened()
        Soup()
        ' a "video" the shell runs, leaving a mark that it was opened
        Dim video = Path.Combine(Dir, "clip.sh"), mark = Path.Combine(Dir, "opened")
        ' The script touches the mark file when run, and chmod makes it executable.
        File.WriteAllText(video, "#!/bin/sh" & vbLf & "touch '" & mark & "'" & vbLf)
        Process.Start("chmod", "+x " & video).WaitForExit()
        Ui.Run(Sub()
                   Dim f = OpenExisting("r")
                   Ui.Answer(video)
                   ' Button1 picks the file through the queued path and stores it as video_url;
                   ' LinkLabel2 opens it.
                   f.Button1.PerformClick()
                   Link(f.LinkLabel2)
                   f.Close()
               End Sub)
        Assert.Equal(video, Scalar("select video_url from recipe where code = 'r'"))
        ' The opened process runs apart from the test, so the mark is polled for up to 50 × 100 ms
        ' = 5 seconds.
        For i = 1 To 50
            If File.Exists(mark) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(File.Exists(mark))
    End Sub
End Class
