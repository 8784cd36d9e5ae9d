Imports System.Data.SqlServerCe

''' <summary>
''' Each test seeds rows through Exec, runs the recalculation, then reads the stored results back
''' with Table and Scalar.
''' </summary>
Public Class DatabaseTests
    Inherits DbTest

    Private Const Kg As String = "a0e78917-eb8e-41f0-8f5c-b9ed97e72461"

    Private Function Open() As SqlCeConnection
        ' The connection uses the same data file the test rows were written to, and the caller
        ' disposes it with Using.
        Dim con As New SqlCeConnection("Data Source=|DataDirectory|\food_cost_xl.sdf")
        con.Open()
        Return con
    End Function

    <Fact>
    Public Sub RecalculatingAllRecipesCostsThemAndListsTheOneSoldForNothing()
        ' Flour: 5 per kg, 10% wastage. Oil: 2 per 500 g.
        Exec("insert into ingredient (code, title, unit_cost, wastage, cost_val_in, cost_in) values ('flour', 'Αλεύρι', 5, 10, 1, @p0), ('oil', 'Λάδι', 2, 0, 500, '0')", Kg)
        Exec("insert into recipe (code, title, isSub, Portions, PORTION_extra_cost, sell_price, Profit_margin) values ('bread', 'Ψωμί', 0, 4, 0.5, 10, 0), ('treat', 'Κέρασμα', 0, 1, 0, 0, 50), ('salad', 'Σαλάτα', 0, 4, 0, 5, 0)")
        ' Bread: 200 g of flour and 0.5 kg of oil. The treat: 100 g of flour. The salad: 500 g of oil, a whole 2 in all.
        Exec("insert into recipe_ingredients (code, code_recipe, code_ingredient, code_unit, unit_val) values ('l1', 'bread', 'flour', '0', 200), ('l2', 'bread', 'oil', @p0, 0.5), ('l3', 'treat', 'flour', '0', 100), ('l4', 'salad', 'oil', '0', 500)", Kg)
        Using con = Open()
            ' As the main window's Button81_Click does it, with the form's da and com.
            Dim da As New SqlCeDataAdapter("", con), com As New SqlCeCommand("", con)
            ' The recipe codes come from get_affected_recs_all, and each one is recalculated in
            ' turn.
            For Each g As String In get_affected_recs_all()
                update_recipe(g, da, com)
            Next
            ' (200 × 5 / 1000 × 1.1 + 500 × 2 / 500) / 4 portions + 0.5 = 1.275; (10 - 1.275) / 10 = 87.25%
            Dim bread = Table("select portion_calc_cost, profit_margin from recipe where code = 'bread'").Rows(0)
            ' The costs are compared to six decimal places because they come out of floating-point
            ' arithmetic, where 1.275 need not be exact.
            Assert.Equal(1.275, CDbl(bread(0)), 6)
            Assert.Equal(87.25, CDbl(bread(1)), 6)
            ' The treat was seeded with a margin of 50 and a sell price of 0. Reading back 0 shows
            ' that the recalculation overwrote the stored margin rather than keeping it.
            Assert.Equal(0.0, Scalar("select profit_margin from recipe where code = 'treat'"))
            ' 2 / 4 portions = 0.50; (5 - 0.5) / 5 = 90%
            Assert.Equal({0.5, 90.0}, Table("select portion_calc_cost, profit_margin from recipe where code = 'salad'").Rows(0).ItemArray)
            Dim zero As New DataTable
            ' The margin is rounded to a whole percent before it is compared with 0, so bread
            ' (87.25) and salad (90) drop out. Rows with issub = 1 are also excluded.
            da.SelectCommand.CommandText = "select distinct code, title from recipe where round(profit_margin,0) = 0  and ( issub = 0 or issub is null ) "
            da.Fill(zero)
            ' Assert.Single fails if any other recipe also came out at zero. Column 1 is the
            ' title.
            Assert.Equal("Κέρασμα", Assert.Single(zero.Rows.Cast(Of DataRow)).Item(1))
        End Using
    End Sub

End Class
