' Works out cost, selling price, margin and per-portion nutrition for a recipe on the
' new_recipe_food form, using a SQL Server Compact database through the da adapter and the com
' command. populate_ingreds_list fills ListView1 with the recipe's ingredient lines and prices
' each line into sub-item 4. It then fills the weight and per-portion nutrient labels and calls
' calculate_cost to set PORTION_calc_costNumericUpDown. calculate_cost adds whatever
' NumericUpDown4 holds at that moment, which is the value populate_materials writes. calc_profit,
' calc_price and assign_gross_profit_val read that portion cost against the price control
' NumericUpDown6 and the tax control NumericUpDown5.
Imports System.Data.SqlServerCe
Imports System.Math
Partial Public Class new_recipe_food
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows the absolute gross profit, price (NumericUpDown6) minus portion cost, followed by the
    ''' cur suffix; any exception is shown in a message box instead of propagating.
    ''' </summary>
    Function assign_gross_profit_val()
        Try

            gross_profit_val.Text = (NumericUpDown6.Value - PORTION_calc_costNumericUpDown.Value).ToString & " " & cur
        Catch ex As Exception
            MsgBox("new gp error : " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Margin as a percentage of the selling price, (price − cost) ÷ price × 100, with negative
    ''' results clamped to 0. Example: price 20 and cost 15 give 25; cost 25 gives −25, so 0 is
    ''' returned.
    ''' </summary>
    Function calc_profit() As Decimal

        Dim totcost As Decimal = 0D
        Dim totprice As Decimal = 0D
        Dim tax As Decimal = 0D
        Dim prft As Decimal = 0D

        totcost = PORTION_calc_costNumericUpDown.Value
        totprice = NumericUpDown6.Value
        tax = NumericUpDown5.Value

        prft = (Decimal.Divide(totprice - totcost, totprice)) * 100D
        If prft >= 0D Then
            Return prft
        Else
            Return 0D
        End If

    End Function

    ''' <summary>
    ''' Grosses the portion cost up by the tax rate so that taking the tax share off the result
    ''' leaves the cost: cost ÷ (1 − tax/100). Example: cost 10 with tax 20 gives 10 ÷ 0.8 = 12.5.
    ''' </summary>
    Function calc_price() As Decimal
        Dim totcost As Decimal = 0D
        Dim totprice As Decimal = 0D
        Dim tax As Decimal = 0D

        totcost = PORTION_calc_costNumericUpDown.Value
        totprice = NumericUpDown6.Value
        tax = NumericUpDown5.Value

        Return Decimal.Divide(totcost, 1 - (tax / 100))

    End Function

    Function populate_ingreds_list(ByVal recid As String)

        ' Joins each recipe line to its ingredient and unit names, ordered by list_order then
        ' title; parameters are cleared before and after so nothing from another query on the same
        ' command stays attached.
        da.SelectCommand.CommandText = "select  ri.code, ing.title, un.title, ri.unit_val, ing.code, ri.descr, ri.list_order from recipe_ingredients ri, ingredient ing, measurement_unit un where code_recipe = @recid and ing.code = ri.code_ingredient and un.code = ri.code_unit order by ri.list_order, ing.title"
        da.SelectCommand.Parameters.Clear()
        da.SelectCommand.Parameters.AddWithValue("@recid", recid)
        ingreds.Clear()
        da.Fill(ingreds)
        da.SelectCommand.Parameters.Clear()
        ListView1.Items.Clear()

        total_ings_val = 0
        calculated_cost = 0

        Dim calc_prc_temp As Double = 0D

        ' Sub-item layout relied on below and in calculate_cost: 0 is the recipe_ingredients code
        ' (the item text), 1 title, 2 quantity, 3 unit name, 4 cost ("BETA" until the next loop),
        ' 5 ingredient code, 6 the recipe_ingredients code again, 7 description, 8 list order.
        For Each hline As DataRow In ingreds.Rows
            Dim int_item As New ListViewItem

            int_item.Text = hline.Item(0).ToString
            int_item.ImageIndex = 0

            Dim int_title As New ListViewItem.ListViewSubItem(int_item, CType(hline.Item(1), String))
            int_title.ForeColor = Color.DarkGreen
            int_title.Font = New Font("Arial", 10, FontStyle.Bold)
            Dim int_val As New ListViewItem.ListViewSubItem(int_item, CType(hline.Item(3), String))
            Dim int_unit_name As New ListViewItem.ListViewSubItem(int_item, CType(hline.Item(2), String))
            Dim int_calculated As New ListViewItem.ListViewSubItem(int_item, "BETA")
            Dim int_code2 As New ListViewItem.ListViewSubItem(int_item, CType(hline.Item(4), String))
            Dim int_int_code As New ListViewItem.ListViewSubItem(int_item, CType(hline.Item(0), String))
            Dim int_rdescr As New ListViewItem.ListViewSubItem(int_item, CType(hline.Item(5), String))
            Dim int_listorder As New ListViewItem.ListViewSubItem(int_item, CType(hline.Item(6), String))

            int_item.SubItems.Add(int_title)
            int_item.SubItems.Add(int_val)
            int_item.SubItems.Add(int_unit_name)
            int_item.SubItems.Add(int_calculated)

            int_item.SubItems.Add(int_code2)
            int_item.SubItems.Add(int_int_code)
            int_item.SubItems.Add(int_rdescr)
            int_item.SubItems.Add(int_listorder)
            ListView1.Items.Add(int_item)

        Next
        For Each li As ListViewItem In ListView1.Items
            ' Line cost is the grams needed before wastage times the cost per gram. Quantity ×
            ' grams per unit is divided by the edible fraction, then multiplied by unit_cost over
            ' the grams the cost is quoted for. Example: 200 gr with 20% wastage needs 250 gr; at
            ' 5 per 1000 gr that is 0.005 per gram, giving 1.25.
            com.CommandText = " Select (ri.unit_val * (recipe_grams.gr_val /  (1 - wastage / 100) ) ) * (i.unit_cost / (i.cost_val_in * cost_grams.gr_val))  from recipe_ingredients ri, measurement_unit recipe_grams, measurement_unit cost_grams, ingredient i  where ri.code_unit = recipe_grams.code and cost_grams.code = i.cost_in and ri.code_ingredient = i.code and i.code = @ing_code  and ri.code = @ri_code "
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@ing_code", li.SubItems(5).Text)
            com.Parameters.AddWithValue("@ri_code", li.Text)
            Try
                ' No matching row gives Nothing, which converts to 0; a DBNull result fails the
                ' conversion, and the catch writes the error message into the cost column with
                ' image 1.
                calc_prc_temp = CType(com.ExecuteScalar, Double)

                ' Costs under 0.01 keep four decimals so small amounts are not shown as zero;
                ' others keep two. Image 2 marks a line whose text is exactly "0€".
                If calc_prc_temp < 0.01 Then
                    li.SubItems(4).Text = Math.Round(calc_prc_temp, 4) & "€"
                Else
                    li.SubItems(4).Text = Math.Round(calc_prc_temp, 2) & "€"
                End If
                li.ImageIndex = 0
                If li.SubItems(4).Text = "0€" Then
                    li.ImageIndex = 2
                End If
            Catch ex As Exception
                li.SubItems(4).Text = ex.Message
                li.ImageIndex = 1

            End Try
        Next


        Try
            ' Raw weight has no wastage adjustment. Each line is rounded to 2 decimals before
            ' summing; a recipe with no lines weighs 0.
            com.CommandText = " Select coalesce(sum(round((ri.unit_val * recipe_grams.gr_val) ,2)), 0)  from recipe_ingredients ri, measurement_unit recipe_grams, ingredient i    where(ri.code_unit = recipe_grams.code And ri.code_ingredient = i.code)  and ri.code_recipe = @recipe "
            com.Parameters.Clear()
            ' The weight and nutrient totals are keyed on the form's new_id, not on the recid
            ' argument used for the list above.
            com.Parameters.AddWithValue("@recipe", new_id)
            Label18.Text = com.ExecuteScalar
        Catch ex As Exception

        End Try

        Try
            ' Per-portion calories: nutrient per 100 gr × grams × edible fraction ÷ portions.
            ' Example: 300 gr at 50 per 100 gr with 10% wastage gives 135; with 2 portions that is
            ' 67.5. A recipe with no lines gives 0. A zero portion count fails the query, the error
            ' is ignored and the label keeps its old text.
            com.CommandText = "select round(coalesce(sum((i.NUTR_Calories/100) * (ri.unit_val * u.gr_val) * (1-i.wastage/100)), 0)/@portions,2) " & _
                              " from ingredient i " & _
                              " inner join recipe_ingredients ri " & _
                              " on ri.code_ingredient = i.code " & _
                              " inner join measurement_unit u " & _
                              " on u.code = ri.code_unit " & _
                              " where ri.code_recipe = @recipe"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@portions", CDbl(NumericUpDown3.Value))
            com.Parameters.AddWithValue("@recipe", new_id)
            port_calories.Text = com.ExecuteScalar
        Catch ex As Exception

        End Try

        ' Proteins, hydrades and fat repeat the calorie formula with their own column, each in its
        ' own Try so that one failing query does not stop the others.
        Try
            com.CommandText = "select round(coalesce(sum((i.NUTR_Proteins/100) * (ri.unit_val * u.gr_val) * (1-i.wastage/100)), 0)/@portions,2) " & _
                              " from ingredient i " & _
                              " inner join recipe_ingredients ri " & _
                              " on ri.code_ingredient = i.code " & _
                              " inner join measurement_unit u " & _
                              " on u.code = ri.code_unit " & _
                              " where ri.code_recipe = @recipe"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@portions", CDbl(NumericUpDown3.Value))
            com.Parameters.AddWithValue("@recipe", new_id)
            port_proteins.Text = com.ExecuteScalar
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "select round(coalesce(sum((i.NUTR_Hydrades/100) * (ri.unit_val * u.gr_val) * (1-i.wastage/100)), 0)/@portions,2) " & _
                              " from ingredient i " & _
                              " inner join recipe_ingredients ri " & _
                              " on ri.code_ingredient = i.code " & _
                              " inner join measurement_unit u " & _
                              " on u.code = ri.code_unit " & _
                              " where ri.code_recipe = @recipe"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@portions", CDbl(NumericUpDown3.Value))
            com.Parameters.AddWithValue("@recipe", new_id)
            port_hydrades.Text = com.ExecuteScalar
        Catch ex As Exception

        End Try


        Try
            com.CommandText = "select round(coalesce(sum((i.NUTR_Fat/100) * (ri.unit_val * u.gr_val) * (1-i.wastage/100)), 0)/@portions,2) " & _
                              " from ingredient i " & _
                              " inner join recipe_ingredients ri " & _
                              " on ri.code_ingredient = i.code " & _
                              " inner join measurement_unit u " & _
                              " on u.code = ri.code_unit " & _
                              " where ri.code_recipe = @recipe"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@portions", CDbl(NumericUpDown3.Value))
            com.Parameters.AddWithValue("@recipe", new_id)
            port_fat.Text = com.ExecuteScalar
        Catch ex As Exception

        End Try
        ' Leaves the command with no parameters for the next query that uses it.
        com.Parameters.Clear()

        ' Label18 holds the raw weight from the first query; this conversion has no Try around it,
        ' so non-numeric label text throws out of the method here.
        total_ings_withwastage = CType(Label18.Text, Double)

        total_ings.Text = "Συνολικά γραμμάρια αμαγείρευτων συστατικών που χρησιμοποιήθηκαν : " & Label18.Text & "gr"

        ' Runs after the pricing loop so calculate_cost can read every line's sub-item 4.
        PORTION_calc_costNumericUpDown.Value = CDec(calculate_cost)

    End Function

    ''' <summary>
    ''' Materials cost for the recipe, the sum of unit_cost × portion_quantity, written to
    ''' NumericUpDown4 and to the consumable label, both rounded to 2 decimals.
    ''' </summary>
    Function populate_materials(ByVal newid As String)
        Dim temp_materials_cost_val As Double = 0D
        com.CommandText = " select sum(m.unit_cost * rm.portion_quantity) " & _
                          " from material m " & _
                          " inner join recipe_materials rm " & _
                          " on rm.code_material = m.code " & _
                          " where rm.code_recipe = @recipe " & _
                          " group by rm.code_recipe "

        com.Parameters.Clear()
        com.Parameters.AddWithValue("@recipe", new_id)
        ' With no material rows the grouped query returns no row, so ExecuteScalar gives Nothing
        ' and CType turns it into 0.
        temp_materials_cost_val = CType(com.ExecuteScalar, Double)
        com.Parameters.Clear()

        NumericUpDown4.Value = Math.Round(temp_materials_cost_val, 2)

        consumable_overall_cost.Text = Math.Round(temp_materials_cost_val, 2) & " " & cur
    End Function

    ''' <summary>
    ''' Portion cost: the line costs in sub-item 4 are summed, divided by the portion count in
    ''' NumericUpDown3 and rounded to 2 decimals, then the materials cost in NumericUpDown4 is
    ''' added. Example: lines of 1.25 and 0.75 over 4 portions give 0.5; with materials of 0.3 the
    ''' result is 0.8.
    ''' </summary>
    Function calculate_cost() As Double

        Dim sum_costs As Double = 0
        For Each li As ListViewItem In ListView1.Items
            Try
                ' The € suffix is stripped and the text is parsed with the current culture, the
                ' same culture used when the rounded value was written; lines holding an error
                ' message fail to parse and add nothing.
                sum_costs += Double.Parse(li.SubItems(4).Text.Replace("€", ""))
            Catch ex As Exception

            End Try
        Next
        Try
            ' Dividing a Double by zero portions does not throw; it gives infinity or NaN, which
            ' then reaches the CDec conversion in populate_ingreds_list.
            sum_costs = Math.Round(sum_costs / Convert.ToDouble(NumericUpDown3.Value), 2)
            sum_costs += Convert.ToDouble(NumericUpDown4.Value)
        Catch ex As Exception

        End Try
        Return sum_costs

    End Function

End Class
