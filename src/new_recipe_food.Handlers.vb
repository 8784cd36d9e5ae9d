Imports System.Data.SqlServerCe

''' <summary>
''' The handlers of the editor's buttons, lists and fields: they reuse the editor's own
''' functions (populate_ingreds_list, populate_materials, calculate_cost, calc_price, calc_profit,
''' assign_gross_profit_val).
''' </summary>
Partial Public Class new_recipe_food

    ''' <summary>Opens an address with the default program; without one nothing happens.</summary>
    Private Sub browse(ByVal url As String)
        ' Any exception from starting the program is swallowed, so neither a bad path nor a failed
        ' launch shows a message.
        Try
            Process.Start(url)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Only a confirmed dialog changes TextBox4. Cancel keeps the earlier path, which
        ' LinkLabel2 then opens.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBox4.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The path from TextBox4 is passed unchanged, so a file opens with the program registered
        ' for its type.
        browse(TextBox4.Text)
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        ' EscapeDataString percent-encodes the title so that spaces, Greek letters and ampersands
        ' stay inside the query value. Example: "a b" becomes "a%20b".
        browse("http://www.youtube.com/results?search_query=" & Uri.EscapeDataString(TextBox1.Text))
    End Sub

    ''' <summary>Web searches of the recipe title, as the main window's links do; Click does the work.</summary>
    Private Sub LinkLabel34_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LinkLabel34.Click
        browse("http://www.google.gr/search?hl=el&source=hp&q=" & Uri.EscapeDataString(TextBox1.Text))
    End Sub

    Private Sub LinkLabel33_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LinkLabel33.Click
        browse("http://images.google.gr/images?hl=el&q=" & Uri.EscapeDataString(TextBox1.Text))
    End Sub

    Private Sub LinkLabel32_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LinkLabel32.Click
        browse("http://www.youtube.com/results?search_query=" & Uri.EscapeDataString(TextBox1.Text))
    End Sub

    Private Sub LinkLabel31_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LinkLabel31.Click
        ' The page parameter is appended empty after the encoded title.
        browse("http://el.search.wordpress.com/?q=" & Uri.EscapeDataString(TextBox1.Text) & "&page=")
    End Sub

    Private Sub LinkLabel48_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LinkLabel48.Click
        browse("http://twitter.com/#search?q=" & Uri.EscapeDataString(TextBox1.Text))
    End Sub

    Private Sub LinkLabel49_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LinkLabel49.Click
        browse("http://www.facebook.com/search.php?q=" & Uri.EscapeDataString(TextBox1.Text))
    End Sub

    Private Sub LinkLabel50_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LinkLabel50.Click
        browse("http://www.google.com/search?hl=el&ie=UTF-8&tbm=blg&q=" & Uri.EscapeDataString(TextBox1.Text))
    End Sub

    Private Sub LinkLabel_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked, LinkLabel32.LinkClicked, LinkLabel33.LinkClicked, LinkLabel34.LinkClicked, LinkLabel49.LinkClicked, LinkLabel50.LinkClicked

    End Sub

    ''' <summary>E-mails the recipe: title, portions, ingredient lines and preparation.</summary>
    Private Sub Button10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click
        ' Builds an HTML body with the title as a heading and the portion count, then opens an
        ' unordered list that the loop fills.
        Dim t As String = "<h1>" & TextBox1.Text & "</h1><p>Μερίδες: " & NumericUpDown3.Value & "</p><ul>"
        For Each li As ListViewItem In ListView1.Items
            ' Subitems 2, 3 and 1 hold the quantity, unit title and ingredient title from
            ' populate_ingreds_list, so an entry reads like "200 gr flour".
            t &= "<li>" & li.SubItems(2).Text & " " & li.SubItems(3).Text & " " & li.SubItems(1).Text & "</li>"
        Next
        Dim m As New send_mail
        ' Line breaks in the preparation text become <br /> so that its paragraphs survive inside
        ' the single <p>.
        m.mailtext = t & "</ul><p>" & TextBox5.Text.Replace(vbCrLf, "<br />") & "</p>"
        m.subj = TextBox1.Text
        ' The mail form is shown without blocking, so this handler returns at once.
        m.Show()
    End Sub

    ''' <summary>Prints the recipe as stored.</summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Dim p As New recipe_printout
        p.selrec = new_id
        p.Show()
    End Sub

    Private Sub refresh_materials()
        ' Refills the bound consumables grid for this recipe. populate_materials then recomputes
        ' the consumables cost into NumericUpDown4, and that control's ValueChanged handler
        ' updates the portion cost.
        Recipe_matreials_viewTableAdapter.Fill(Food_cost_xlDataSet.recipe_matreials_view, new_id)
        populate_materials(new_id)
    End Sub

    ''' <summary>Adds the chosen consumable with its quantity per portion.</summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        Try
            ' The line code comes from newid() in the database. The description is a single space
            ' and the list order is 0, the same defaults the load step gives null ingredient
            ' lines.
            com.CommandText = "insert into recipe_materials (code,code_recipe,code_material,PORTION_quantity,descr,list_order) values (newid(),@rec,@mat,@q,' ',0)"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@rec", new_id)
            ' A missing selection converts to an empty string. Any failure of the insert is
            ' reported as a request to pick a consumable.
            com.Parameters.AddWithValue("@mat", Convert.ToString(ComboBox4.SelectedValue))
            com.Parameters.AddWithValue("@q", NumericUpDown2.Value)
            com.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Παρακαλούμε επιλέξτε ένα αναλώσιμο από τη λίστα σας.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
        End Try
        ' The parameters are cleared and the grid is refreshed whether or not the insert
        ' succeeded.
        com.Parameters.Clear()
        refresh_materials()
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' Current is Nothing when the grid has no rows.
        If RecipematreialsviewBindingSource.Current Is Nothing Then
            MsgBox("Επιλέξτε κάποιο αναλώσιμο της συνταγής σας πρώτα.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")
            Exit Sub
        End If
        com.CommandText = "delete from recipe_materials where code = @code"
        com.Parameters.Clear()
        ' The view row's "code" value is matched against recipe_materials.code, so only that one
        ' line is removed.
        com.Parameters.AddWithValue("@code", RecipematreialsviewBindingSource.Current("code"))
        com.ExecuteNonQuery()
        com.Parameters.Clear()
        refresh_materials()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        If ListView1.SelectedItems.Count = 0 Then
            MsgBox("Έπιλέξτε κάποιο συστατικό στη συνταγή σας πρώτα.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")
            Exit Sub
        End If
        com.CommandText = "delete from recipe_ingredients where code = @code"
        com.Parameters.Clear()
        ' The item's Text is the recipe_ingredients line code from column 0 of the select. Only
        ' that line is deleted, even when the same ingredient appears twice.
        com.Parameters.AddWithValue("@code", ListView1.SelectedItems(0).Text)
        com.ExecuteNonQuery()
        com.Parameters.Clear()
        ' Rebuilding the list also recomputes the weight, the nutrition and the portion cost.
        populate_ingreds_list(new_id)
    End Sub

    ''' <summary>Shows the price, wastage and nutrition of the selected line's ingredient and its cost here.</summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        If ListView1.SelectedItems.Count = 0 Then
            MsgBox("Έπιλέξτε κάποιο συστατικό στη συνταγή σας πρώτα.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")
            Exit Sub
        End If
        ' The left join keeps the ingredient row even when no measurement unit matches its cost
        ' unit.
        com.CommandText = "select i.title, i.unit_cost, i.cost_val_in, u.title, i.wastage, i.NUTR_Calories, i.NUTR_Proteins, i.NUTR_Hydrades, i.NUTR_Fat from ingredient i left join measurement_unit u on u.code = i.cost_in where i.code = @code"
        com.Parameters.Clear()
        ' selingshow is the ingredient code that ListView1_SelectedIndexChanged takes from subitem
        ' 5, not the line code held in Text.
        com.Parameters.AddWithValue("@code", selingshow)
        Dim rd As SqlCeDataReader = com.ExecuteReader
        Dim s As String = ""
        ' If no ingredient matches, the reader has no row and the message box shows an empty text.
        If rd.Read Then
            s = rd(0) & vbNewLine & "Τιμή : " & rd(1) & " " & cur & " ανά " & rd(2) & " " & rd(3) & vbNewLine & "Απώλεια : " & rd(4) & " %" & vbNewLine & _
                "Ανά 100 γρ. : " & rd(5) & " θερμίδες, " & rd(6) & " πρωτεϊνες, " & rd(7) & " υδατάνθρακες, " & rd(8) & " λίπος" & vbNewLine & _
                "Κόστος στη συνταγή : " & ListView1.SelectedItems(0).SubItems(4).Text
        End If
        ' The reader is closed before the shared command is used again.
        rd.Close()
        com.Parameters.Clear()
        MsgBox(s, MsgBoxStyle.Information, "Κοστολόγιο με...Νού!")
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' When the selection clears, selingshow keeps the last code. LinkLabel6 checks
        ' SelectedItems before it uses that code.
        If ListView1.SelectedItems.Count > 0 Then selingshow = ListView1.SelectedItems(0).SubItems(5).Text
    End Sub

    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.Click

    End Sub

    ''' <summary>A double-click edits the line, as "Επεξεργασία επιλεγμένου συστατικού" does.</summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.DoubleClick
        ' Nothing is passed for the link arguments, so the called handler receives no link data.
        LinkLabel9_LinkClicked(sender, Nothing)
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        Try
            ' calc_price divides the cost by 1 − margin/100. Example: cost 3 at 25% gives 4.00. A
            ' margin of 100 divides by zero, and a result above the control's Maximum also throws;
            ' both show the same message.
            NumericUpDown6.Value = Math.Round(calc_price(), 2)
        Catch ex As Exception
            MsgBox("Το μεικτό κέρδος πρέπει να είναι μικρότερο από 100%.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        Try
            ' calc_profit throws on a zero price, which this message reports. A negative margin
            ' comes back as 0 and is set without a message.
            NumericUpDown5.Value = Math.Round(calc_profit(), 2)
        Catch ex As Exception
            MsgBox("Παρακαλούμε δώστε πρώτα τιμή πώλησης μερίδας.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")
        End Try
    End Sub

    ''' <summary>Deletes the recipe with its lines; a recipe in a menu or a sub-recipe used elsewhere stays.</summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        ' Any answer other than Yes leaves everything untouched.
        If MsgBox("Να διαγραφεί οριστικά η συνταγή '" & TextBox1.Text & "';", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") <> MsgBoxResult.Yes Then Exit Sub
        com.Parameters.Clear()
        ' This single @code parameter, bound to new_id, serves every statement below, because only
        ' CommandText changes.
        com.Parameters.AddWithValue("@code", new_id)
        com.CommandText = "select count(*) from menu_recipes where code_recipe = @code"
        ' ExecuteScalar returns an Object, so the count is compared with 0 through late binding at
        ' run time.
        If com.ExecuteScalar > 0 Then
            MsgBox("Η συνταγή συμμετέχει σε μενού και πρέπει πρώτα να την αφαιρέσετε από εκεί!", MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
            Exit Sub
        End If
        Try
            ' This removes the ingredient row that has the recipe's own code. If that delete
            ' fails, the handler stops before any recipe data is removed.
            com.CommandText = "delete from ingredient where code = @code"
            com.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("H υποσυνταγή συμμετέχει σε συνταγές και πρέπει πρώτα να την αφαιρέσετε από εκεί! ", MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
            Exit Sub
        End Try
        ' Each entry ends with its key column, so the built text reads, for example, "delete from
        ' recipe_materials where code_recipe = @code". The lines are deleted before the recipe row
        ' itself.
        For Each t As String In {"recipe_ingredients where code_recipe", "recipe_materials where code_recipe", "recipe where code"}
            com.CommandText = "delete from " & t & " = @code"
            com.ExecuteNonQuery()
        Next
        com.Parameters.Clear()
        Try
            ' The main window's recipe list is refilled. Any failure here is ignored, because the
            ' recipe is already deleted.
            Form1.RecipeTableAdapter.Fill(Form1.Food_cost_xlDataSet.recipe)
        Catch ex As Exception
        End Try
        ' Removing the FormClosing handler first means Close() skips whatever that handler would
        ' do for the deleted recipe.
        RemoveHandler FormClosing, AddressOf new_recipe_food_FormClosing
        Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click
        Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox1.CheckedChanged
        subrec_panel.Visible = CheckBox1.Checked
        ' The panel grows by 50 pixels to make room for the sub-recipe fields.
        Panel2.Height = If(CheckBox1.Checked, 420, 370)
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown1.ValueChanged

    End Sub

    ''' <summary>Portions change the portion cost and the nutrition per portion.</summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown3.ValueChanged
        ' Changes made before the load handler opens con are skipped. After that, every change to
        ' the portion count rebuilds the whole list.
        If con.State = ConnectionState.Open Then populate_ingreds_list(new_id)
    End Sub

    Private Sub NumericUpDown4_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown4.ValueChanged
        ' Only the total is recomputed, from the cost texts already in the list; no ingredient
        ' query runs.
        If con.State = ConnectionState.Open Then PORTION_calc_costNumericUpDown.Value = CDec(calculate_cost())
    End Sub

    ''' <summary>Cost, margin and price shown in the summary and the gross profit follow their fields.</summary>
    Private Sub figures_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PORTION_calc_costNumericUpDown.ValueChanged, NumericUpDown5.ValueChanged, NumericUpDown6.ValueChanged
        ' Gross profit is recomputed first. The labels then copy the three values, and Label28
        ' repeats Label20.
        assign_gross_profit_val()
        Label20.Text = PORTION_calc_costNumericUpDown.Value & " " & cur
        Label28.Text = Label20.Text
        Label21.Text = NumericUpDown5.Value & " %"
        Label23.Text = NumericUpDown6.Value & " " & cur
    End Sub

    ''' <summary>Cooked grams given clear the red mark the save checks.</summary>
    Private Sub subrec_grams_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles subrec_grams.ValueChanged
        ' A zero keeps the field red, and any other value restores the normal background.
        subrec_grams.BackColor = If(subrec_grams.Value = 0, Color.Red, SystemColors.Window)
    End Sub

    Private Sub subrec_wastage_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles subrec_wastage.ValueChanged
        ' Any change clears the red mark that the load step sets when reading the wastage fails.
        subrec_wastage.BackColor = SystemColors.Window
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox7.Click
        ' set_picture(Nothing) stores an empty image and saves it at once.
        If MsgBox("Να αφαιρεθεί η φωτογραφία από τη συνταγή σας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") = MsgBoxResult.Yes Then set_picture(Nothing)
    End Sub

    ''' <summary>Shrinks the picture to 200x240.</summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        ' New Bitmap scales the image to exactly 200 by 240, without keeping its aspect ratio.
        If PictureBox1.Image IsNot Nothing Then set_picture(New Bitmap(PictureBox1.Image, 200, 240))
    End Sub

    Private Sub set_picture(ByVal img As Image)
        PictureBox1.Image = img
        ' WriteValue pushes the image into the bound row, EndEdit commits that row, and Update
        ' writes the recipe table back to the database.
        PictureBox1.DataBindings("Image").WriteValue()
        RecipeBindingSource.EndEdit()
        RecipeTableAdapter.Update(Food_cost_xlDataSet.recipe)
    End Sub

    ''' <summary>The quantities (grams) of a new and of an edited line, without or with decimals.</summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem1.Click
        ' Only the number of decimals shown on the two quantity fields changes.
        NumericUpDown1.DecimalPlaces = 0
        edit_ri_quantity.DecimalPlaces = 0
    End Sub

    Private Sub ΜεΔεκαδικάΨηφίαToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ΜεΔεκαδικάΨηφίαToolStripMenuItem.Click
        NumericUpDown1.DecimalPlaces = 2
        edit_ri_quantity.DecimalPlaces = 2
    End Sub

End Class
