Imports System.Reflection
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Each report window is opened against the same seeded data and driven through its paging and
''' print buttons.
''' </summary>
Public Class ReportWindowTests
    Inherits DbTest

    ''' <summary>
    ''' Seeds one linked row in each table the reports read, so every report data source gets at
    ''' least one row: recipe r uses ingredient i, which comes from supplier s, through row ri.
    ''' </summary>
    Sub New()
        Exec("insert into supplier (code, category, title) values ('s', '87081e39-ff7e-4bad-b308-f7bb3d0e4232', 'Λαχαναγορά')")
        Exec("insert into ingredient (code, category, title, unit_cost, cost_val_in, cost_in, supplier) values ('i', '0', 'Ντομάτα', 2, 1, '0', 's')")
        Exec("insert into recipe (code, title, Portions, sell_price) values ('r', 'Σαλάτα', 2, 6)")
        Exec("insert into recipe_ingredients (code, code_recipe, code_ingredient, code_unit, unit_val) values ('ri', 'r', 'i', '0', 300)")
        Exec("insert into contact (code, first_name, last_name) values ('c', 'Άννα', 'Παππά')")
        ' The note date is bound as @p0 through Exec rather than written into the SQL text.
        Exec("insert into notebook (code, note_date, note_text) values ('n', @p0, 'Παραγγελία')", Date.Today)
    End Sub

    <Theory>
    <InlineData(GetType(all_suppliers))>
    <InlineData(GetType(all_recipes_simple))>
    <InlineData(GetType(all_contacts))>
    <InlineData(GetType(all_ingreds_list))>
    <InlineData(GetType(ings_used_in))>
    <InlineData(GetType(most_used_ingreds_vol))>
    <InlineData(GetType(notebook_print))>
    <InlineData(GetType(recipe_printout))>
    <InlineData(GetType(suppliers_ings))>
    Public Sub ReportWindowLoadsItsRowsPrintsAndPages(type As Type)
        Ui.Run(Sub()
                   Dim f = CType(Activator.CreateInstance(type), Form)
                   Dim recipe = TryCast(f, recipe_printout)
                   ' recipe_printout is given the seeded recipe r in selrec before Show raises its
                   ' Load.
                   If recipe IsNot Nothing Then recipe.selrec = "r"
                   f.Show()
                   ' Designer controls are reached by name through reflection, as non-public
                   ' instance properties of the form.
                   Dim ctl = Function(name As String) type.GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
                   Dim viewer = CType(ctl("ReportViewer1"), ReportViewer)
                   Assert.NotEmpty(viewer.LocalReport.DataSources)
                   For Each ds In viewer.LocalReport.DataSources
                       Assert.NotEqual(0, CType(ds.Value, BindingSource).Count)
                   Next
                   CType(ctl("Button54"), Button).PerformClick() ' previous, on the first page
                   CType(ctl("Button60"), Button).PerformClick() ' next, on the last page
                   ' This click is expected to raise the single dialog asserted below.
                   CType(ctl("Button1"), Button).PerformClick()
               End Sub)
        ' Exactly one dialog was seen, so the page buttons at the first and last page showed none.
        Assert.Equal("No printers are installed.", Assert.Single(Ui.Seen))
    End Sub
End Class
