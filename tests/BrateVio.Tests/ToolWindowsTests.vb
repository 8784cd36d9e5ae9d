''' <summary>The tool windows the main window opens: units, price grid, new consumable, usage report, query tool.</summary>
Public Class ToolWindowsTests
    Inherits DbTest

    <Fact>
    Public Sub MeasurementUnitsSavesANewUnitWithACode()
        Ui.Run(Sub()
                   Dim f As New measurement_units
                   f.Show()
                   f.BindingNavigatorAddNewItem.PerformClick()
                   f.Measurement_unitDataGridView.CurrentRow.Cells(1).Value = "φλιτζάνι"
                   f.Measurement_unitDataGridView.CurrentRow.Cells(2).Value = 250
                   f.Measurement_unitBindingNavigatorSaveItem.PerformClick()
               End Sub)
        ' Single below also proves that the save wrote exactly one row with this title.
        Dim t = Table("select code, gr_val from measurement_unit where title = @p0", "φλιτζάνι")
        Assert.Equal(250.0, CDbl(t.Rows.Cast(Of DataRow).Single()("gr_val")))
        ' The code was never typed, so a GUID here shows that the form generated it.
        Assert.True(Guid.TryParse(CStr(t.Rows(0)("code")), Nothing))
    End Sub

    <Fact>
    Public Sub MeasurementUnitsRefusesToDeleteAUnitInUse()
        Exec("insert into measurement_unit (code, title, gr_val) values ('u1', 'κουταλιά', 15)")
        Exec("insert into recipe (code, title) values ('r1', 'σούπα')")
        Exec("insert into ingredient (code, title) values ('i1', 'αλάτι')")
        ' Unit u1 is referenced by recipe r1, which makes it a unit in use.
        Exec("insert into recipe_ingredients (code, code_recipe, code_ingredient, code_unit, unit_val) values ('ri1', 'r1', 'i1', 'u1', 2)")
        ' OK answers the refusal message that the save raises.
        Ui.Answer("OK")
        Ui.Run(Sub()
                   Dim f As New measurement_units
                   f.Show()
                   ' Find gives the row index of code u1, so the delete removes that row and not
                   ' the first one.
                   f.Measurement_unitBindingSource.Position = f.Measurement_unitBindingSource.Find("code", "u1")
                   f.BindingNavigatorDeleteItem.PerformClick()
                   f.Measurement_unitBindingNavigatorSaveItem.PerformClick()
               End Sub)
        Assert.Contains(Ui.Seen, Function(s) s.Contains("Δε μπορείτε να αφαιρέσετε μονάδες μέτρησης"))
        ' After the refused save, the unit row is still in the table.
        Assert.Equal(1L, CLng(Scalar("select count(*) from measurement_unit where code = 'u1'")))
    End Sub

    <Fact>
    Public Sub PricesGridSavesCostQuantityUnitAndWastage()
        Exec("insert into ingredient_category (code, title) values ('c1', 'Γλυκαντικά')")
        Exec("insert into measurement_unit (code, title, gr_val) values ('u1', 'κιλό', 1000)")
        ' cost_in starts at '0', so the later check for u1 shows that the combo edit was saved.
        Exec("insert into ingredient (code, category, title, unit_cost, cost_val_in, cost_in, wastage) values ('i1', 'c1', 'ζάχαρη', 1, 1, '0', 0)")
        Ui.Run(Sub()
                   Dim f As New ingredients_prices_grid
                   f.Show()
                   Dim row = f.IngredientDataGridView.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("TitleColumn").Value) = "ζάχαρη")
                   row.Cells("Unit_costColumn").Value = 2.5
                   row.Cells("Cost_val_inColumn").Value = 5
                   ' The unit is picked by its title in the cell's combo box.
                   f.IngredientDataGridView.CurrentCell = row.Cells("Cost_inColumn")
                   ' BeginEdit creates the combo editing control, SelectedValue picks the unit by
                   ' its code, and EndEdit commits the choice to the cell.
                   f.IngredientDataGridView.BeginEdit(True)
                   CType(f.IngredientDataGridView.EditingControl, ComboBox).SelectedValue = "u1"
                   f.IngredientDataGridView.EndEdit()
                   row.Cells("WastageColumn").Value = 10
                   ' Button1 writes the grid's edits to the database.
                   f.Button1.PerformClick()
               End Sub)
        Dim r0 = Table("select unit_cost, cost_val_in, cost_in, wastage from ingredient where code = 'i1'").Rows(0)
        Assert.Equal({2.5, 5.0, 10.0}, {CDbl(r0("unit_cost")), CDbl(r0("cost_val_in")), CDbl(r0("wastage"))})
        Assert.Equal("u1", r0("cost_in"))
    End Sub

    <Fact>
    Public Sub NewMaterialInsertsTheConsumableAndCloses()
        ' The category and supplier exist first so the combo boxes can select them by code.
        Exec("insert into material_category (code, title) values ('mc1', 'Συσκευασίες')")
        Exec("insert into supplier (code, title) values ('s1', 'Χαρτικά ΑΕ')")
        Dim closed = Ui.Run(Function()
                                Dim f As New new_material
                                f.Show()
                                f.TitleTextBox.Text = "Χαρτοπετσέτες"
                                f.CategoryComboBox.SelectedValue = "mc1"
                                ' The cost is typed with a comma as the decimal separator; the
                                ' assertion below expects 0.05 to be stored.
                                f.Unit_costTextBox.Text = "0,05"
                                f.SupplierComboBox.SelectedValue = "s1"
                                f.DescrTextBox.Text = "πακέτο 100"
                                f.Button1.PerformClick()
                                ' This is read inside the UI block, right after the click, because
                                ' a successful insert closes and disposes the form.
                                Return f.IsDisposed
                            End Function)
        Dim r0 = Table("select * from material").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"Χαρτοπετσέτες", "mc1", "s1", "πακέτο 100"}, {r0("title"), r0("category"), r0("supplier"), r0("descr")})
        Assert.Equal(0.05, CDbl(r0("unit_cost")))
        Assert.True(Guid.TryParse(CStr(r0("code")), Nothing))
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub NewMaterialRefusesAnEmptyTitleOrACostThatIsNoNumber()
        ' One OK for each of the two refusal messages.
        Ui.Answer("OK", "OK")
        Ui.Run(Sub()
                   Dim f As New new_material
                   f.Show()
                   f.Unit_costTextBox.Text = "3"
                   ' The title is still empty here, which gives the first message; the second
                   ' click fails on the text cost.
                   f.Button1.PerformClick()
                   f.TitleTextBox.Text = "Καλαμάκια"
                   f.Unit_costTextBox.Text = "τρία"
                   f.Button1.PerformClick()
               End Sub)
        Assert.Equal(2, Ui.Seen.Count)
        Assert.Contains("τίτλο", Ui.Seen(0))
        Assert.Contains("αριθμός", Ui.Seen(1))
        ' Neither click inserted a material row.
        Assert.Equal(0L, CLng(Scalar("select count(*) from material")))
    End Sub

    <Fact>
    Public Sub MostUsedIngredientsTimesCountsTheRecipesOfEachIngredient()
        Exec("insert into measurement_unit (code, title, gr_val) values ('u1', 'γρ.', 1)")
        Exec("insert into recipe (code, title) values ('r1', 'σούπα'), ('r2', 'σάλτσα')")
        Exec("insert into ingredient (code, title) values ('i1', 'αλάτι'), ('i2', 'πιπέρι')")
        ' i1 is in two recipes with amounts 2 and 3, and i2 is in one with amount 1, so times_used
        ' must give 2 and 1 rather than the summed amounts 5 and 1.
        Exec("insert into recipe_ingredients (code, code_recipe, code_ingredient, code_unit, unit_val) values " &
             "('a', 'r1', 'i1', 'u1', 2), ('b', 'r2', 'i1', 'u1', 3), ('c', 'r2', 'i2', 'u1', 1)")
        Dim rows = Ui.Run(Function()
                              Dim f As New most_used_ingreds_times
                              f.Show()
                              ' Each row of the binding source is turned into a title=count string
                              ' for the assertions.
                              Return f.most_used_ings_timesBindingSource.Cast(Of DataRowView).Select(Function(r) r("title") & "=" & r("times_used")).ToList()
                          End Function)
        Assert.Contains("αλάτι=2", rows)
        Assert.Contains("πιπέρι=1", rows)
    End Sub

    <Fact>
    Public Sub QueryToolShowsSelectedRowsAndRefusesAnythingElse()
        ' The wastages 1 and 2 sum to 3, while the update to 5 would give 10, so the final sum
        ' shows that neither refused statement ran.
        Exec("insert into ingredient (code, title, wastage) values ('i1', 'αλάτι', 1), ('i2', 'πιπέρι', 2)")
        ' Each refused statement raises one message, answered with OK.
        Ui.Answer("OK", "OK")
        Dim shown = Ui.Run(Function()
                               Dim f As New querytool
                               f.Show()
                               f.TextBox1.Text = "select title from ingredient order by title"
                               f.Button1.PerformClick()
                               ' The titles are taken now, before the next statements run against
                               ' the same grid.
                               Dim titles = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToList()
                               f.TextBox1.Text = "update ingredient set wastage = 5"
                               f.Button1.PerformClick()
                               ' A select followed by a second statement is refused too, not only
                               ' a statement that is not a select.
                               f.TextBox1.Text = "select 1; delete from ingredient"
                               f.Button1.PerformClick()
                               ' Label1 still holds the row count of the accepted select, since
                               ' the refused statements leave it as it was.
                               Return String.Join(",", titles) & "|" & f.Label1.Text
                           End Function)
        Assert.Equal("αλάτι,πιπέρι|2 εγγραφές", shown)
        ' Exactly the two refused statements showed the read-only message.
        Assert.Equal(2, Ui.Seen.Where(Function(s) s.Contains("μόνο ένα ερώτημα ανάγνωσης")).Count())
        Assert.Equal(3.0, CDbl(Scalar("select sum(wastage) from ingredient")))
    End Sub

    <Fact>
    Public Sub QueryToolShowsAnErrorInAMessage()
        ' OK answers the error message box.
        Ui.Answer("OK")
        Ui.Run(Sub()
                   Dim f As New querytool
                   f.Show()
                   f.TextBox1.Text = "select * from no_such_table"
                   f.Button1.PerformClick()
               End Sub)
        ' The error text that was shown names the missing table.
        Assert.Contains(Ui.Seen, Function(s) s.Contains("no_such_table"))
    End Sub
End Class
