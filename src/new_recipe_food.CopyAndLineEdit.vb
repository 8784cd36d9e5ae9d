' Copies a recipe together with its ingredient and material rows into new rows, edits a single
' recipe-ingredient row, and shows a material's cost for the whole recipe and per portion. All
' database work goes through the form's shared con connection and com command. Only the copy opens
' con when it is closed; the other handlers expect it to be open already. The ingredient editor
' works in two steps: LinkLabel9 loads a row into the edit_ri_ controls and keeps its key in
' edit_ri_code, then Button12 writes those controls back under that key. LinkLabel8 closes the
' editor without writing.
Imports System.Data
Imports System.Data.SqlServerCe
Partial Public Class new_recipe_food
    Inherits System.Windows.Forms.Form

#Region "Κοστολόγηση σε απλό τύπο συνταγής"


    Private Sub LinkLabel48_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel48.LinkClicked

    End Sub

    ''' <summary>
    ''' Copies the recipe whose code is new_id in three passes: the recipe row, then its
    ''' recipe_ingredients rows, then its recipe_materials rows. Each pass reads through com and
    ''' inserts through a second command, comA, on the same connection, so the inserts run while the
    ''' reader is still open.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Only Yes starts the copy.
        If MsgBox("Θέλετε νε δημιουργηθεί ένα αντίγραφο της συνταγής σας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") = MsgBoxResult.Yes Then
            ' A connection that is already open is reused rather than reopened.
            If con.State <> ConnectionState.Open Then
                con.Open()
            End If
            com.CommandText = "select * from recipe where code = @code "
            com.Parameters.Clear()
            ' This @code parameter stays on com until the end of the method, so the ingredient and
            ' material queries below reuse it to select the source recipe's rows.
            com.Parameters.AddWithValue("code", new_id)
            Dim rd As SqlCeDataReader = com.ExecuteReader
            Dim ff As String = ""
            ' One new key for the copy. Every recipe row read below is inserted with it, and every
            ' copied ingredient and material row points to it through code_recipe.
            Dim id As String = System.Guid.NewGuid.ToString
            Dim comA As New SqlCeCommand("", con)
            Dim poko As SqlCeParameter
            Dim poko2 As SqlCeParameter
            Dim poko3 As SqlCeParameter
            Dim poko4 As SqlCeParameter
            Dim poko5 As SqlCeParameter
            Dim poko6 As SqlCeParameter
            Dim poko7 As SqlCeParameter
            Dim poko8 As SqlCeParameter
            Dim poko9 As SqlCeParameter
            Dim poko11 As SqlCeParameter
            Dim poko12 As SqlCeParameter
            Dim poko13 As SqlCeParameter
            Dim poko14 As SqlCeParameter
            Dim poko15 As SqlCeParameter
            Dim poko16 As SqlCeParameter
            Dim poko17 As SqlCeParameter
            Dim poko18 As SqlCeParameter
            Dim poko19 As SqlCeParameter
            Dim poko20 As SqlCeParameter
            Dim poko21 As SqlCeParameter
            Dim poko22 As SqlCeParameter
            ' The parameters are created once with placeholder values, and only their Value
            ' changes per row, so the insert command is set up a single time.
            poko = New SqlCeParameter("code", id)
            poko2 = New SqlCeParameter("category", "")
            poko21 = New SqlCeParameter("title", "")
            poko3 = New SqlCeParameter("FCCode", "")
            poko9 = New SqlCeParameter("isSub", False)
            poko4 = New SqlCeParameter("Descr", "")
            poko5 = New SqlCeParameter("crDate", Date.Now)
            poko16 = New SqlCeParameter("Preparation", "")
            poko15 = New SqlCeParameter("Portions", 1)
            poko17 = New SqlCeParameter("Profit_Margin", 1)
            poko12 = New SqlCeParameter("PORTION_Extra_Cost", 1)
            poko11 = New SqlCeParameter("PORTION_Calc_Cost", 1)
            poko13 = New SqlCeParameter("PORTION_Calories", 1)
            poko19 = New SqlCeParameter("PORTION_Proteins", 1)
            poko18 = New SqlCeParameter("PORTION_hydrades", 1)
            poko14 = New SqlCeParameter("PORTION_FAT", 1)
            poko22 = New SqlCeParameter("Video_url", "")
            poko20 = New SqlCeParameter("Sell_price", 1)
            poko6 = New SqlCeParameter("FCCode2", "")
            poko7 = New SqlCeParameter("total_grams", 1)
            poko8 = New SqlCeParameter("Pic", 1)
            comA.Parameters.Clear()
            comA.Parameters.Add(poko)
            comA.Parameters.Add(poko2)
            comA.Parameters.Add(poko21)
            comA.Parameters.Add(poko3)
            comA.Parameters.Add(poko9)
            comA.Parameters.Add(poko4)
            comA.Parameters.Add(poko5)
            comA.Parameters.Add(poko16)
            comA.Parameters.Add(poko15)
            comA.Parameters.Add(poko17)
            comA.Parameters.Add(poko12)
            comA.Parameters.Add(poko11)
            comA.Parameters.Add(poko13)
            comA.Parameters.Add(poko19)
            comA.Parameters.Add(poko18)
            comA.Parameters.Add(poko14)
            comA.Parameters.Add(poko22)
            comA.Parameters.Add(poko20)
            comA.Parameters.Add(poko6)
            comA.Parameters.Add(poko7)
            comA.Parameters.Add(poko8)
            comA.CommandText = "insert into recipe (code,category,title,FCCode,isSub,Descr,Preparation,Portions,Profit_Margin,PORTION_Extra_Cost,PORTION_Calc_Cost,PORTION_Calories,PORTION_Proteins,PORTION_hydrades,PORTION_FAT,Video_url,Sell_price,FCCode2,total_grams,Pic) values (@code,@category,@title,@FCCode,@isSub,@Descr,@Preparation,@Portions,@Profit_Margin,@PORTION_Extra_Cost,@PORTION_Calc_Cost,@PORTION_Calories,@PORTION_Proteins,@PORTION_hydrades,@PORTION_FAT,@Video_url,@Sell_price,@FCCode2,@total_grams,@Pic)"
            While rd.Read
                poko.Value = id
                poko2.Value = rd.Item("category").ToString
                ' The copy's title is the source title followed by a copy marker. The other
                ' columns are taken from the source row as read, except the new key.
                poko21.Value = rd.Item("title").ToString & " - " & "Αντίγραφο "
                poko3.Value = rd.Item("FCCode").ToString
                poko9.Value = rd.Item("isSub")
                poko4.Value = rd.Item("Descr").ToString
                poko5.Value = Date.Now
                poko16.Value = rd.Item("Preparation").ToString
                poko15.Value = rd.Item("Portions")
                poko17.Value = rd.Item("Profit_Margin")
                poko12.Value = rd.Item("PORTION_Extra_Cost")
                poko11.Value = rd.Item("PORTION_Calc_Cost")
                poko13.Value = rd.Item("PORTION_Calories")
                poko19.Value = rd.Item("PORTION_Proteins")
                poko18.Value = rd.Item("PORTION_hydrades")
                poko14.Value = rd.Item("PORTION_FAT")
                poko22.Value = rd.Item("Video_url")
                poko20.Value = rd.Item("Sell_price")
                poko6.Value = rd.Item("FCCode2")
                poko7.Value = rd.Item("total_grams")
                poko8.Value = rd.Item("Pic")
                comA.ExecuteNonQuery()
            End While
            rd.Close()

            ' These variables are reused for ingredients and then, with new parameter objects, for
            ' materials. What each one holds changes between the two blocks, so go by the name
            ' passed to SqlCeParameter rather than by the variable.
            Dim poko122, poko123, poko124, poko125, poko1253, poko1254, poko1255 As SqlCeParameter

            poko122 = New SqlCeParameter("code", System.Guid.NewGuid.ToString)
            poko124 = New SqlCeParameter("code_recipe", "")
            poko123 = New SqlCeParameter("code_ingredient", "")
            poko125 = New SqlCeParameter("code_unit", "")
            poko1253 = New SqlCeParameter("unit_val", 1)
            poko1254 = New SqlCeParameter("descr", "")
            poko1255 = New SqlCeParameter("list_order", 1)

            ' com still carries @code = new_id from the recipe query, so this reads the source
            ' recipe's ingredients.
            com.CommandText = "select * from recipe_ingredients where code_recipe = @code"
            rd = com.ExecuteReader
            comA.Parameters.Clear()
            comA.Parameters.Add(poko122)
            comA.Parameters.Add(poko124)
            comA.Parameters.Add(poko123)
            comA.Parameters.Add(poko125)
            comA.Parameters.Add(poko1253)
            comA.Parameters.Add(poko1254)
            comA.Parameters.Add(poko1255)


            comA.CommandText = "insert into recipe_ingredients (code,code_recipe,code_ingredient,code_unit,unit_val,descr,list_order) values (@code,@code_recipe,@code_ingredient,@code_unit,@unit_val,@descr,@list_order)"
            While rd.Read
                ' Each copied ingredient row needs its own key. The GUID created with the
                ' parameter is replaced for every row, and code_recipe is pointed at the copy
                ' instead of the source.
                poko122.Value = System.Guid.NewGuid.ToString
                poko124.Value = id
                poko123.Value = rd.Item("code_ingredient")
                poko125.Value = rd.Item("code_unit")
                poko1253.Value = rd.Item("unit_val")
                poko1254.Value = rd.Item("descr")
                poko1255.Value = rd.Item("list_order")

                comA.ExecuteNonQuery()
            End While
            rd.Close()
            ' read the recipe materials

            poko122 = New SqlCeParameter("code", System.Guid.NewGuid.ToString)
            poko124 = New SqlCeParameter("code_recipe", "")
            poko123 = New SqlCeParameter("code_material", "")
            ' PORTION_quantity starts as an empty string, but it is overwritten with the source
            ' value before each insert.
            poko125 = New SqlCeParameter("PORTION_quantity", "")
            poko1253 = New SqlCeParameter("descr", "")
            poko1254 = New SqlCeParameter("list_order", 1)

            ' This again relies on the @code = new_id still held by com, so it selects the source
            ' recipe's materials.
            com.CommandText = "select * from recipe_materials where code_recipe = @code"
            rd = com.ExecuteReader
            comA.Parameters.Clear()
            comA.Parameters.Add(poko122)
            comA.Parameters.Add(poko124)
            comA.Parameters.Add(poko123)
            comA.Parameters.Add(poko125)
            comA.Parameters.Add(poko1253)
            comA.Parameters.Add(poko1254)


            comA.CommandText = "insert into recipe_materials (code,code_recipe,code_material,PORTION_quantity,descr,list_order) values (@code,@code_recipe,@code_material,@PORTION_quantity,@descr,@list_order)"
            While rd.Read
                ' As with ingredients, each material row gets a fresh key and is attached to the
                ' copy through code_recipe.
                poko122.Value = System.Guid.NewGuid.ToString
                poko124.Value = id
                poko123.Value = rd.Item("code_material")
                poko125.Value = rd.Item("PORTION_quantity")
                poko1253.Value = rd.Item("descr")
                poko1254.Value = rd.Item("list_order")
                comA.ExecuteNonQuery()
            End While
            rd.Close()
            ' @code is removed only now, after all three reads have used it.
            com.Parameters.Clear()
            ' The recipe list is not reloaded here; the message asks the user to refresh it.
            MsgBox("Η αντιγραφή της συνταγής ολοκληρώθηκε! Πατήστε 'Ανανέωση πληροφοριών' στη λίστα των συνταγών σας για να τη δείτε!", MsgBoxStyle.Information, "Κοστολόγιο με...Νού!")
        End If

    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Hides the ingredient editor without saving and re-enables ListView1. The edited values stay
    ''' in the controls until LinkLabel9 loads another row.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        If MsgBox("Καμία αλλαγή δεν θα αποθηκευθεί στο συστατικό στη συνταγή σας, να κλείσει το παράθυρο;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") = MsgBoxResult.Yes Then
            edit_ri_panel.Visible = False
            ListView1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Writes the editor controls back to the recipe_ingredients row whose code is in edit_ri_code,
    ''' which LinkLabel9 set. It then calls populate_ingreds_list with new_id. The panel stays
    ''' visible after saving.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Only Yes saves. No and Cancel both leave the row unchanged.
        If MsgBox("Να αποθηκευθούν οι αλλαγές που κάνατε στο συστατικό και στη βάση δεδομένων;", MsgBoxStyle.YesNoCancel, "Κοστολόγιο με...Νού!") = MsgBoxResult.Yes Then
            com.CommandText = "update recipe_ingredients set code_ingredient = @code_ingredient, code_unit = @code_unit, unit_val = @unit_val, descr = @descr, list_order = @list_order where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("code_ingredient", edit_ri_ingred.SelectedValue.ToString)
            com.Parameters.AddWithValue("code_unit", edit_ri_unit.SelectedValue.ToString)
            com.Parameters.AddWithValue("unit_val", edit_ri_quantity.Value)
            ' Apostrophes in the note are stored as backticks, so "chef's note" is saved as
            ' "chef`s note".
            com.Parameters.AddWithValue("descr", edit_ri_descr.Text.Replace("'", "`"))
            com.Parameters.AddWithValue("list_order", edit_ri_order.Value)
            com.Parameters.AddWithValue("code", edit_ri_code.Text)
            com.ExecuteNonQuery()
            com.Parameters.Clear()
            populate_ingreds_list(new_id)
        End If

    End Sub

    Private Sub ToolStripSeparator2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the cost of the selected material line. The recipe cost is unit_cost from material
    ''' times the quantity in column index 2 of the first selected grid row, and the portion cost is
    ''' that total divided by NumericUpDown3. For example, unit_cost 2.5 and quantity 4 give 10 for
    ''' the recipe; with NumericUpDown3 at 4, that is 2.5 per portion. Both are rounded to two
    ''' decimals and followed by cur.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            com.CommandText = "select unit_cost from material where code = @code"
            com.Parameters.Clear()
            ' The material code comes from material_code_selected. The grid row supplies only the
            ' quantity.
            com.Parameters.AddWithValue("code", material_code_selected.Text)
            Dim myPrice As Double = 0.0
            ' A missing material makes ExecuteScalar return Nothing, and CStr gives an empty
            ' string that Double.Parse rejects. No selected row also throws. Both cases show "?".
            ' The quantity is written and parsed in the same culture, so its decimal separator holds.
            myPrice = Double.Parse(CStr(com.ExecuteScalar)) * Double.Parse(DataGridView1.SelectedRows.Item(0).Cells(2).Value.ToString)
            recipe_material_cost.Text = CStr(Math.Round(myPrice, 2)) & " " & cur
            ' With NumericUpDown3 at zero, the Double division yields Infinity or NaN rather than
            ' an exception, so the catch does not turn it into "?".
            portion_material_cost.Text = CStr(Math.Round((myPrice / Convert.ToDouble(NumericUpDown3.Value)), 2)) & " " & cur
        Catch ex As Exception
            recipe_material_cost.Text = "?"
            portion_material_cost.Text = "?"
        End Try
        ' The parameters are cleared on both success and failure, so the next user of com starts
        ' with none.
        com.Parameters.Clear()
    End Sub

    ''' <summary>
    ''' Repeats the CellContentClick calculation after a cell passes validation, so the totals
    ''' follow an edited quantity. It falls back to "?" in the same cases.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        Try
            com.CommandText = "select unit_cost from material where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("code", material_code_selected.Text)
            Dim myPrice As Double = 0.0
            myPrice = Double.Parse(CStr(com.ExecuteScalar)) * Double.Parse(DataGridView1.SelectedRows.Item(0).Cells(2).Value.ToString)
            recipe_material_cost.Text = CStr(Math.Round(myPrice, 2)) & " " & cur
            portion_material_cost.Text = CStr(Math.Round((myPrice / Convert.ToDouble(NumericUpDown3.Value)), 2)) & " " & cur
        Catch ex As Exception
            recipe_material_cost.Text = "?"
            portion_material_cost.Text = "?"
        End Try
        com.Parameters.Clear()
    End Sub

    ''' <summary>
    ''' Loads the selected recipe-ingredient row into the editor and then toggles the panel. The
    ''' first column of the selected ListView1 item is that row's code in recipe_ingredients, and it
    ''' is kept in edit_ri_code for Button12.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        If ListView1.SelectedItems.Count = 0 Then
            MsgBox("Έπιλέξτε κάποιο συστατικό στη συνταγή σας πρώτα.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")
        Else
            Dim selected_ingred_code As String = ListView1.SelectedItems(0).SubItems(0).Text
            Try
                edit_ri_code.Text = selected_ingred_code
                com.Parameters.Clear()
                com.Parameters.AddWithValue("code", selected_ingred_code)
                ' Each column is fetched with its own scalar query on the same @code, so loading
                ' one row takes five queries.
                com.CommandText = "select code_ingredient from recipe_ingredients where code = @code"
                ' Setting SelectedValue selects the combo entry whose value equals the stored
                ' code.
                edit_ri_ingred.SelectedValue = com.ExecuteScalar
                com.CommandText = "select code_unit from recipe_ingredients where code = @code"
                edit_ri_unit.SelectedValue = com.ExecuteScalar
                com.CommandText = "select unit_val from recipe_ingredients where code = @code"
                ' CDec of Nothing gives 0. A value outside the control's Minimum to Maximum range
                ' throws, and the fields after it are then not loaded.
                edit_ri_quantity.Value = CDec(com.ExecuteScalar)
                com.CommandText = "select descr from recipe_ingredients where code = @code"
                edit_ri_descr.Text = CStr(com.ExecuteScalar)
                com.CommandText = "select list_order from recipe_ingredients where code = @code"
                edit_ri_order.Value = CDec(com.ExecuteScalar)
            Catch ex As Exception
            End Try
            ' Any failure in the loads above is swallowed. Fields after the failing step keep what
            ' they showed before, and the panel still toggles.
            com.Parameters.Clear()
            ' A second click hides the panel again, even when a different row is selected,
            ' although the fields are reloaded first.
            If edit_ri_panel.Visible = True Then
                edit_ri_panel.Visible = False
            Else
                edit_ri_panel.Visible = True
            End If
        End If
    End Sub
#End Region


End Class
