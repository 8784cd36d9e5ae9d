' Recomputes one recipe's portion cost and profit margin in a SQL Server Compact database through
' a caller-supplied adapter and command, and lists recipes whose margin is zero. update_recipe
' sums each ingredient line's cost into the module-level rec_cost, writes the portion cost, then
' the margin. A zero total or an error sets the margin to 0. The module-level tables and total are
' shared across calls, and rec_cost is reset at the start of each update.
Imports System.Data.SqlServerCe


Module recipe_update_OOTB
    Dim r As DataRow
    Dim ingids1 As New DataTable
    Dim zero_profits As New DataTable
    Dim rec_cost As Double = 0
    Dim rec_portions As Integer

    Function update_recipe(ByVal recid As String, ByVal da As SqlCeDataAdapter, ByVal com As SqlCeCommand)
        rec_cost = 0
        ' Doubling single quotes keeps the code inside the SQL string literals built below.
        recid = Replace(recid, "'", "''")
        Try


            'epistrefei ola ta compont tis sindesis

            da.SelectCommand.CommandText = "select distinct code_ingredient, code from recipe_ingredients where code_recipe = '" & recid & "'"
            ' ingids1 is reused across calls, so it is cleared first, or earlier recipes' rows
            ' would be summed again.
            ingids1.Clear()
            da.Fill(ingids1)

            For Each r In ingids1.Rows
                ' Line cost is the quantity in base units times the cost per base unit, raised by
                ' the wastage percent; e.g. 2×500=1000, 10/(1×1000)=0.01, giving 10, and 10%
                ' wastage gives 11.
                com.CommandText = " Select (ri.unit_val * recipe_grams.gr_val) * (i.unit_cost / (i.cost_val_in * cost_grams.gr_val)) * (1 + wastage / 100) " & _
                " from recipe_ingredients ri, measurement_unit recipe_grams, measurement_unit cost_grams, ingredient i " & _
                " where ri.code_unit = recipe_grams.code and cost_grams.code = i.cost_in and ri.code_ingredient = i.code" & _
                " and i.code = '" & Replace(r.Item(0).ToString, "'", "''") & "' " & _
                " and ri.code = '" & Replace(r.Item(1).ToString, "'", "''") & "' "
                ' A null or missing result adds nothing; each ExecuteScalar call reruns the query.
                If com.ExecuteScalar Is DBNull.Value Or com.ExecuteScalar Is Nothing Then
                    rec_cost = rec_cost + 0
                Else
                    Try
                        rec_cost = rec_cost + com.ExecuteScalar
                    Catch ex As Exception

                    End Try
                End If


            Next
            ' With no costed lines, the margin is zeroed and portion_calc_cost is left unchanged.
            If rec_cost = 0 Then
                com.CommandText = "update recipe set profit_margin = 0 where code = '" & recid & "'"
                com.ExecuteNonQuery()
                Exit Function
            End If


            ' Commas become dots so the SQL literal parses; times 1.0 keeps a whole total from an
            ' integer division. E.g. 12 over 4 portions plus 0.5 extra gives 3.5, 2 over 4 gives 0.5.
            com.CommandText = "update recipe set portion_calc_cost = (" & rec_cost.ToString.Replace(",", ".") & " * 1.0 /portions) + PORTION_extra_cost where code = '" & recid & "'"
            com.ExecuteNonQuery()
            ' For example, sell price 10 and portion cost 3.5 give a margin of 65; if the update
            ' throws, the catch zeroes it.
            com.CommandText = "update recipe set profit_margin = ((sell_price - portion_calc_cost) / sell_price ) * 100 where code = '" & recid & "'"

            Try
                com.ExecuteNonQuery()

            Catch ex As Exception
                com.CommandText = "update recipe set profit_margin = 0 where code = '" & recid & "'"
                com.ExecuteNonQuery()
            End Try
        Catch ex As Exception
            com.CommandText = "update recipe set profit_margin = 0 where code = '" & recid & "'"
            com.ExecuteNonQuery()

        End Try
    End Function
    Function get_zero_profit_recipes(ByVal da As SqlCeDataAdapter) As DataTable
        Dim d As New DataTable
        ' Picks up every recipe zeroed by update_recipe as well as any with a real zero margin.
        da.SelectCommand.CommandText = "select distinct code, title from recipe where profit_margin = 0"
        da.Fill(d)
        Return d
    End Function


End Module
