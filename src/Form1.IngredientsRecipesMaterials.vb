' Event handlers for the main form: icons that move between the pages of TabControl1, the
' ingredient, recipe and material pages, and a few helper pages on TabControl3. Data reaches the
' screen through typed dataset tables that table adapters fill, and edits go back in two ways:
' adapters push bound rows with Validate, EndEdit and Update, and direct SQL runs through the
' shared command com. Every use of com follows the same order: clear its parameters, add new ones,
' set CommandText, execute. Handlers that change rows directly then refill or update the matching
' dataset table so the bound views show the result. Recipe editing is handed to separate
' new_recipe_food windows, with edit_rec_flag and isedit telling them whether to create a recipe
' or open an existing one.
Imports System.Data.SqlServerCe
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Icons PictureBox11 to PictureBox22 each select one page of TabControl1; those for the
    ''' recipe, ingredient and material pages also reload that page's table.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        TabControl1.SelectedIndex = 1

    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        TabControl1.SelectedIndex = 2
        ' The page is selected before the table is filled, and a Fill failure is not caught, so it
        ' surfaces as an error from the click itself.
        Me.Recipe_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe_category)
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        TabControl1.SelectedIndex = 3
        ' Reloading ingredient categories lets the category lists on this page pick up any
        ' category rows added to the database since the last fill.
        Me.Ingredient_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient_category)
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        TabControl1.SelectedIndex = 4
        Me.MaterialTableAdapter.Fill(Me.Food_cost_xlDataSet.material)
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        TabControl1.SelectedIndex = 5

    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        TabControl1.SelectedIndex = 6

    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        TabControl1.SelectedIndex = 7

    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        TabControl1.SelectedIndex = 8

    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        TabControl1.SelectedIndex = 9

    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        TabControl1.SelectedIndex = 10

    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        ' Pages are chosen by index, so inserting or reordering pages in TabControl1 shifts which
        ' page each of these icons opens.
        TabControl1.SelectedIndex = 13


    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click

        TabControl1.SelectedIndex = 14
    End Sub

    ''' <summary>
    ''' Toggles the new-ingredient panel; Button3 only hides it, and a successful save in Button2
    ''' also hides it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Νέο Συστατικό Show Button
        If new_ingredient_panel.Visible = True Then
            new_ingredient_panel.Visible = False
        Else
            new_ingredient_panel.Visible = True
        End If


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Ακύρωση

        new_ingredient_panel.Visible = False

    End Sub

    ''' <summary>
    ''' Checks the new-ingredient form, inserts one ingredient row through com, refills the
    ''' ingredient table and resets the form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Προσθήκη Συστατικού - Καταχώρηση Νέου Συστατικού -> NEW INGREDIENT
        Dim error_flag As Boolean = True

        ' error_flag starts True and any failed check sets it False, so True means every required
        ' field passed.
        If new_ing_cat.SelectedIndex < 0 Then
            error_flag = False

        End If

        If new_ing_title.Text.Trim = "" Then
            error_flag = False

        End If


        ' IsNumeric follows the current culture, so with a decimal-comma culture "12,5" passes
        ' here; the comma is turned into a dot further down.
        If new_ing_wastage.Text.Trim = "" Or Not IsNumeric(new_ing_wastage.Text.Trim) Then
            error_flag = False

        End If

        If new_ing_cost.Text.Trim = "" Or Not IsNumeric(new_ing_cost.Text.Trim) Then
            error_flag = False
        End If

        ' The value stored as cost_val_in must be nonzero; zero counts as a missing field.
        If NumericUpDown4.Value = 0 Then
            error_flag = False

        End If

        ' ComboBox8 supplies cost_in, so an unselected list counts as a missing field too.
        If ComboBox8.SelectedIndex < 0 Then
            error_flag = False

        End If



        ' This check runs before the missing-field message, so picking the sub-recipes category
        ' shows only this notice, resets the list to its first entry and inserts nothing, even
        ' when other fields are empty.
        If new_ing_cat.Text.Contains("Υποσυνταγές") Then
            MsgBox("Δε μπορείτε να προσθέσετε απευθείας συστατικό στις υποσυνταγές! Παρακαλούμε προσθέστε υποσυνταγή από τη φόρμα νέας συνταγής, χαρακτηρίζοντας τη συνταγή σας ως υποσυνταγή!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
            new_ing_cat.SelectedIndex = 0
            Return

        End If

        ' One message covers every failed check; it does not say which field is missing.
        If error_flag = False Then
            MsgBox("Παρακαλούμε συμπληρώστε όλα τα υποχρεωτικά πεδία με * για να εισάγετε το συστατικό στη λίστα σας!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")

        Else


            If new_ing_cost.Text = "" Then
                new_ing_cost.Text = 0
            End If
            If new_ing_wastage.Text = "" Then
                new_ing_wastage.Text = 0
            End If

            ' This text is replaced in both branches of the Try below, which decide whether the
            ' pic column is part of the insert.
            com.CommandText = "insert into ingredient (code,category,title,fccode,descr,unit_cost,wastage,cost_val_in,cost_in,pic)  values (@code,@category,@title,@fccode,@descr,@unit_cost,@wastage,@cost_val_in,@cost_in,@pic)"
            ' The key is a fresh GUID string made on the client, so the new row's code is known
            ' without reading anything back from the database.
            Dim cod As String = Guid.NewGuid.ToString()

            Dim p_id As Data.SqlServerCe.SqlCeParameter = New Data.SqlServerCe.SqlCeParameter("code", cod)
            Dim p_cat As Data.SqlServerCe.SqlCeParameter = New Data.SqlServerCe.SqlCeParameter("category", new_ing_cat.SelectedValue)
            Dim p_title As Data.SqlServerCe.SqlCeParameter = New Data.SqlServerCe.SqlCeParameter("title", new_ing_title.Text)
            Dim p_fccode As Data.SqlServerCe.SqlCeParameter = New Data.SqlServerCe.SqlCeParameter("fccode", new_ing_fccode.Text)
            Dim p_descr As Data.SqlServerCe.SqlCeParameter = New Data.SqlServerCe.SqlCeParameter("descr", new_ing_descr.Text)
            ' The parameter is declared Real but receives the text of the box, and SQL Server CE
            ' converts it when the command runs.
            Dim p_unit_cost As Data.SqlServerCe.SqlCeParameter = New Data.SqlServerCe.SqlCeParameter("unit_cost", Data.SqlDbType.Real)
            p_unit_cost.Value = new_ing_cost.Text
            ' Commas become dots before the value is sent, so an entry of "12,5" reaches the
            ' database as "12.5".
            Dim p_wastage As Data.SqlServerCe.SqlCeParameter = New Data.SqlServerCe.SqlCeParameter("wastage", new_ing_wastage.Text.Replace(",", "."))
            ' The numeric control's value is turned into text the same way, e.g. 2.5 shown as
            ' "2,5" under a decimal-comma culture is sent as "2.5".
            Dim p_cost_val_in As Data.SqlServerCe.SqlCeParameter = New Data.SqlServerCe.SqlCeParameter("cost_val_in", NumericUpDown4.Value.ToString.Replace(",", "."))
            Dim p_cost_in As Data.SqlServerCe.SqlCeParameter = New Data.SqlServerCe.SqlCeParameter("cost_in", ComboBox8.SelectedValue)
            ' com is shared with other handlers, so parameters from an earlier command must be
            ' removed before these are added.
            com.Parameters.Clear()
            com.Parameters.Add(p_id)
            com.Parameters.Add(p_cat)
            com.Parameters.Add(p_title)
            com.Parameters.Add(p_fccode)
            com.Parameters.Add(p_descr)
            com.Parameters.Add(p_unit_cost)
            com.Parameters.Add(p_wastage)
            com.Parameters.Add(p_cost_val_in)
            com.Parameters.Add(p_cost_in)

            ' If PictureBox57 holds no image, calling Save on Nothing throws, and the catch
            ' switches to the insert without pic, so the ingredient is stored with no picture
            ' instead of failing.
            Try


                Dim binary_format As New MemoryStream
                ' The picture is re-encoded as JPEG whatever format it was loaded in.
                Me.PictureBox57.Image.Save(binary_format, System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim buf As Byte() = binary_format.GetBuffer()

                Dim p_pic As Data.SqlServerCe.SqlCeParameter = New Data.SqlServerCe.SqlCeParameter("pic", Data.SqlDbType.Image)
                p_pic.Value = buf
                com.Parameters.Add(p_pic)
                com.CommandText = "insert into ingredient (code,category,title,fccode,descr,unit_cost,wastage,cost_val_in,cost_in,pic)  values (@code,@category,@title,@fccode,@descr,@unit_cost,@wastage,@cost_val_in,@cost_in,@pic)"

            Catch ex As Exception
                com.CommandText = "insert into ingredient (code,category,title,fccode,descr,unit_cost,wastage,cost_val_in,cost_in)  values (@code,@category,@title,@fccode,@descr,@unit_cost,@wastage,@cost_val_in,@cost_in)"

            End Try

            ' The insert runs outside any Try, so a database error here surfaces from the click
            ' and the panel stays open with its values.
            com.ExecuteNonQuery()


            ' Refilling the ingredient table is what makes the new row show in the bound views.
            Me.IngredientTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient)

            new_ingredient_panel.Visible = False

            ' Only controls whose name contains "new_ing_" are cleared, so NumericUpDown4 and
            ' ComboBox8 keep their last values for the next ingredient.
            For Each ctrl As Control In new_ingredient_panel.Controls
                If ctrl.Name.Contains("new_ing_") Then
                    ctrl.Text = ""
                End If
            Next

            ' The OK/Cancel answer is not read; either button just closes the message.
            MsgBox("Το νέο σας συστατικό προστέθηκε επιτυχώς!", MsgBoxStyle.OkCancel, "Κοστολόγιο με...Νου! ®")
            ' Wastage is set back to "0" after the clear above so the next ingredient starts with
            ' a valid number in that required field.
            new_ing_wastage.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Each click opens a new, non-modal category window, and this form does not wait for it.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Going to Ing Cats
        Dim obj As New ing_cats_edit
        obj.Show()
    End Sub

    ''' <summary>
    ''' Replaces the current ingredient's picture with a chosen file and writes it straight to the
    ''' database.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        'Αλλαγή Εικόνας

        Try
            ' Cancel leaves the picture as it was. An error loading the chosen file or saving it
            ' is shown, and the image, the save and the message are skipped.
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub


            ' Loading from a copy of the file's bytes leaves no lock on the chosen file once the
            ' image is shown.
            PicPictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            PicPictureBox.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row

            ' The order matters: Validate pushes pending control values, EndEdit commits the
            ' current row to the dataset, and only then does Update send changed rows to the
            ' database.
            Me.Validate()
            Me.IngredientBindingSource.EndEdit()
            Me.IngredientTableAdapter.Update(Me.Food_cost_xlDataSet.ingredient)

            MsgBox("Η εικόνα του συστατικού άλλαξε!", MsgBoxStyle.OkCancel, "Κοστολόγιο με...Νου! ®")


        Catch ex As Exception
            MsgBox("Η εικόνα του συστατικού δεν άλλαξε! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")

        End Try

    End Sub

    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint

    End Sub

    Private Sub LinkLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.Click

        ' The title is encoded into the query, and the default browser opens the address.
        System.Diagnostics.Process.Start("http://www.google.gr/search?hl=el&source=hp&q=" & Uri.EscapeDataString(TitleTextBox.Text) & "")

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

    End Sub

    Private Sub LinkLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel3.Click

        ' Opens the image search for the same title, encoded the same way as the web search above.
        System.Diagnostics.Process.Start("http://images.google.gr/images?hl=el&q=" & Uri.EscapeDataString(TitleTextBox.Text) & "")


    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked

    End Sub

    Private Sub LinkLabel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel4.Click

        ' Same title, sent to the video search, with the same encoding.
        System.Diagnostics.Process.Start("http://www.youtube.com/results?search_query=" & Uri.EscapeDataString(TitleTextBox.Text) & "")

    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked

    End Sub

    Private Sub LinkLabel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Same title, sent to the encyclopedia search, with the same encoding.
        System.Diagnostics.Process.Start("http://el.wikipedia.org/w/index.php?search=" & Uri.EscapeDataString(TitleTextBox.Text) & "")

    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub PictureBox11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseEnter

    End Sub

    Private Sub PictureBox11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseLeave

    End Sub

    Private Sub PictureBox12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseEnter

    End Sub

    Private Sub PictureBox12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseLeave

    End Sub

    Private Sub PictureBox13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.MouseEnter

    End Sub

    Private Sub PictureBox13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.MouseLeave

    End Sub

    Private Sub PictureBox14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.MouseEnter

    End Sub

    Private Sub PictureBox14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.MouseLeave

    End Sub

    Private Sub PictureBox15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.MouseEnter

    End Sub

    Private Sub PictureBox15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.MouseLeave

    End Sub

    Private Sub PictureBox16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.MouseEnter

    End Sub

    Private Sub PictureBox16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.MouseLeave

    End Sub

    Private Sub PictureBox17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseEnter

    End Sub

    Private Sub PictureBox17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseLeave

    End Sub

    Private Sub PictureBox18_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.MouseEnter

    End Sub

    Private Sub PictureBox18_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.MouseLeave

    End Sub

    Private Sub PictureBox19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.MouseEnter

    End Sub

    Private Sub PictureBox19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.MouseLeave

    End Sub

    Private Sub PictureBox20_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.MouseEnter

    End Sub

    Private Sub PictureBox20_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.MouseLeave

    End Sub

    Private Sub PictureBox21_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.MouseEnter

    End Sub

    Private Sub PictureBox21_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.MouseLeave

    End Sub

    Private Sub PictureBox22_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.MouseEnter

    End Sub

    Private Sub PictureBox22_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.MouseLeave

    End Sub

    ''' <summary>
    ''' Opens a new, non-modal recipe-category window on every click.
    ''' </summary>
    Private Sub LinkLabel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel6.Click

        Dim obj As New Recipe_Categories
        obj.Show()

    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked

    End Sub

    ''' <summary>
    ''' Reloads recipe categories and then recipes, so both lists reflect the database.
    ''' </summary>
    Private Sub PictureBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.Click

        'Refresh DataGridView
        Me.Recipe_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe_category)
        Me.RecipeTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe)
    End Sub

    Private Sub Panel1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.MouseLeave

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub



    Private Sub More_Options_Panel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles More_Options_Panel.Paint

    End Sub

    ''' <summary>
    ''' edit_rec_flag 0 together with isedit False tells the recipe window to start a new recipe;
    ''' LinkLabel14's double-click sets both the other way for editing.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        edit_rec_flag = 0

        Dim obj As New new_recipe_food
        obj.isedit = False
        obj.Show()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Reminds the user that ingredients must exist before a recipe can use them, and asks
        ' whether to go on.
        Dim message As String = "Για να συνθέσετε μία νέα συνταγή πρέπει πρώτα να μεταβείτε στα «συστατικά» και να καταχωρήσετε τα συστατικά που θα χρησιμοποιήσετε στην συνταγή σας αν δεν το έχετε κάνει ακόμα. " & vbCrLf & "Αν έχετε ήδη αποθηκεύσει όλα τα συστατικά που θα χρησιμοποιήσετε στην νέα σας συνταγή, τότε μπορείτε να συνεχίσετε στην σύνθεση νέας συνταγής. " & vbCrLf & vbCrLf & "Να προχωρήσω στη δημιουργία νέας συνταγής;"

        ' Only Yes opens the recipe window, with the same new-recipe settings as PictureBox5.
        If MsgBox(message, MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®") = MsgBoxResult.Yes Then
            edit_rec_flag = 0

            Dim obj As New new_recipe_food
            obj.isedit = False
            obj.Show()
        End If

    End Sub


    Private Sub IsSubCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DescrLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TitleLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Keeps the header labels and the selected recipe-category index in step with the item chosen
    ''' in DataRepeater1.
    ''' </summary>
    Private Sub DataRepeater1_CurrentItemIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataRepeater1.CurrentItemIndexChanged
        Try
            ' Label34 copies Label110 as the category heading and Label35 shows the recipe count;
            ' the second assignment is the one that stays, so five recipes read "5 συνταγές".
            Label34.Text = Label110.Text
            Label35.Text = DataRepeater2.ItemCount & " Συνταγές"
            Label35.Text = DataRepeater2.ItemCount & " συνταγές"

        Catch ex As Exception

        End Try


        Try
            ' Both fields receive the same current index, which the two assignments keep equal.
            sel_rec_cat_idx = DataRepeater1.CurrentItemIndex

            ui_sel_reccat = DataRepeater1.CurrentItemIndex


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Saves the edited cost, nutrition and supplier values of the selected ingredient, one column
    ''' per UPDATE, keyed by the code in sel_ingred_id.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            com.Parameters.Clear()
            Dim p_code As New Data.SqlServerCe.SqlCeParameter("code", sel_ingred_id.Text)
            ' p_val is reused by every UPDATE below; only its Value and the CommandText change
            ' between executions, while p_code stays the same.
            Dim p_val As New Data.SqlServerCe.SqlCeParameter("val", WastageTextBox.Text.Replace(",", "."))
            com.Parameters.Add(p_code)
            com.Parameters.Add(p_val)

            com.CommandText = "update ingredient set wastage = @val where code = @code"
            ' There is no transaction, so if a later UPDATE fails the columns already written stay
            ' changed, and the outer catch hides the failure with no message.
            com.ExecuteNonQuery()

            p_val.Value = Unit_costNumericUpDown.Value.ToString.Replace(",", ".")
            com.CommandText = "update ingredient set unit_cost = @val where code = @code"
            com.ExecuteNonQuery()

            p_val.Value = Cost_val_inNumericUpDown.Value.ToString.Replace(",", ".")
            com.CommandText = "update ingredient set cost_val_in = @val where code = @code"
            com.ExecuteNonQuery()

            ' Convert.ToString turns a missing selection into an empty string, so no cost_in
            ' choice stores "" rather than failing.
            p_val.Value = Convert.ToString(Cost_inComboBox.SelectedValue)
            com.CommandText = "update ingredient set cost_in = @val where code = @code"
            com.ExecuteNonQuery()


            p_val.Value = nutr_calories.Value.ToString.Replace(",", ".")
            com.CommandText = "update ingredient set NUTR_Calories = @val where code = @code"
            com.ExecuteNonQuery()

            p_val.Value = nutr_proteins.Value.ToString.Replace(",", ".")
            com.CommandText = "update ingredient set NUTR_Proteins = @val where code = @code"
            com.ExecuteNonQuery()

            p_val.Value = nutr_hydrades.Value.ToString.Replace(",", ".")
            com.CommandText = "update ingredient set NUTR_Hydrades = @val where code = @code"
            com.ExecuteNonQuery()

            p_val.Value = nutr_fat.Value.ToString.Replace(",", ".")
            com.CommandText = "update ingredient set NUTR_Fat = @val where code = @code"
            com.ExecuteNonQuery()


            ' The supplier is stored the same way; an empty list selection writes an empty string.
            p_val.Value = Convert.ToString(SupplierComboBox.SelectedValue)
            com.CommandText = "update ingredient set supplier = @val where code = @code"
            com.ExecuteNonQuery()

            ' The adapter update afterwards pushes any other bound edits of the row; its failure
            ' is ignored so the success message still appears.
            Try
                Me.Validate()
                Me.IngredientBindingSource.EndEdit()
                Me.IngredientTableAdapter.Update(Me.Food_cost_xlDataSet.ingredient)

            Catch ex2 As Exception

            End Try
            ' The success message is reached only if every UPDATE above ran without error.
            MsgBox("Οι αλλαγές στα συστατικά σας έγιναν επιτυχώς!", MsgBoxStyle.OkCancel, "Κοστολόγιο με...Νου! ®")

        Catch ex As Exception

        End Try
    End Sub



    ''' <summary>
    ''' Reloads material categories and then materials so the material page shows current rows.
    ''' </summary>
    Private Sub PictureBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.Click
        Me.Material_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.material_category)
        Me.MaterialTableAdapter.Fill(Me.Food_cost_xlDataSet.material)


    End Sub

    ''' <summary>
    ''' Opens a new, non-modal material-category window on every click.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked

        Dim obj As New material_categories
        obj.Show()

    End Sub

    ''' <summary>
    ''' Shows the current material item's category text from Label36 inside its Panel18.
    ''' </summary>
    Private Sub DataRepeater4_CurrentItemIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataRepeater4.CurrentItemIndexChanged
        Try
            Dim my_label As Label
            ' Controls("name") gives Nothing when no control has that name, so a changed layout or
            ' an empty repeater fails on my_label.Text and lands in the catch.
            my_label = CType(DataRepeater4.CurrentItem, System.Windows.Forms.Control).Controls("Panel18").Controls("Label36")
            Label37.Text = my_label.Text

        Catch ex As Exception
            ' "..." stands in whenever the category label cannot be read.
            Label37.Text = "..."
        End Try
    End Sub

    ''' <summary>
    ''' TitleTextBox1 holds the material title that Button14 saves, so these search links look up
    ''' the current material.
    ''' </summary>
    Private Sub LinkLabel12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel12.Click

        System.Diagnostics.Process.Start("http://www.google.gr/search?hl=el&source=hp&q=" & TitleTextBox1.Text & "")

    End Sub

    ''' <summary>
    ''' The same search as the Click handler above, which alone is wired, so one click opens it once.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://www.google.gr/search?hl=el&source=hp&q=" & TitleTextBox1.Text & "")

    End Sub

    Private Sub LinkLabel11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel11.Click

        System.Diagnostics.Process.Start("http://images.google.gr/images?hl=el&q=" & TitleTextBox1.Text & "")
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://images.google.gr/images?hl=el&q=" & TitleTextBox1.Text & "")
    End Sub

    Private Sub LinkLabel10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel10.Click
        System.Diagnostics.Process.Start("http://www.youtube.com/results?search_query=" & TitleTextBox1.Text & "")

    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://www.youtube.com/results?search_query=" & TitleTextBox1.Text & "")

    End Sub

    Private Sub LinkLabel9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://el.wikipedia.org/w/index.php?search=" & TitleTextBox1.Text & "")

    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://el.wikipedia.org/w/index.php?search=" & TitleTextBox1.Text & "")

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Opens a new, non-modal new-material window; the material list shows the new row only
        ' after a refresh such as PictureBox42.
        Dim obj As New new_material
        obj.Show()

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Refresh Data
        Me.Material_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.material_category)
        Me.MaterialTableAdapter.Fill(Me.Food_cost_xlDataSet.material)

    End Sub

    ''' <summary>
    ''' Saves the current material in three steps: the bound row through the adapter, then title,
    ''' description and cost through com, then the supplier through com.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        'Save Material
        Try
            ' Validate runs before WriteValue and EndEdit so pending control values reach the row
            ' before the adapter sends it.
            Me.Validate()
            PicPictureBox5.DataBindings("Image").WriteValue() ' a picture set or cleared in code reaches the row only so on Mono
            Me.MaterialBindingSource.EndEdit()
            Me.MaterialTableAdapter.Update(Me.Food_cost_xlDataSet.material)

        Catch ex As Exception

        End Try


        ' Material saving is split into three independent Try blocks. The adapter save, the title,
        ' description and cost updates, and the supplier update can each fail without stopping the
        ' others; only the title, description and cost updates report an error.
        Try
            com.Parameters.Clear()
            ' Label145 shows the current material's code, and every UPDATE below is keyed by it.
            Dim p_code As New Data.SqlServerCe.SqlCeParameter("code", Label145.Text)
            ' Apostrophes become backticks before storing, so "chef's knife" is saved as "chef`s
            ' knife"; the description is treated the same way.
            Dim p_val As New Data.SqlServerCe.SqlCeParameter("val", TitleTextBox1.Text.Replace("'", "`"))
            com.Parameters.Add(p_code)
            com.Parameters.Add(p_val)

            com.CommandText = "update material set title = @val where code = @code"
            com.ExecuteNonQuery()

            p_val.Value = DescrTextBox1.Text.Replace("'", "`")
            com.CommandText = "update material set descr = @val where code = @code"
            com.ExecuteNonQuery()

            ' The cost is sent as text with a dot, e.g. 3,75 becomes "3.75".
            p_val.Value = material_cost.Value.ToString.Replace(",", ".")
            com.CommandText = "update material set unit_cost = @val where code = @code"
            com.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Πρόβλημα με την αποθήκευση του αναλώσιμου! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")

        End Try


        Try

            com.Parameters.Clear()
            com.Parameters.Add(New Data.SqlServerCe.SqlCeParameter("code", Label145.Text))
            com.Parameters.Add(New Data.SqlServerCe.SqlCeParameter("val", Convert.ToString(SupplierComboBox1.SelectedValue)))
            com.CommandText = "update material set supplier = @val where code = @code"
            ' ExecuteScalar runs the UPDATE and its return value is discarded, so here it acts
            ' like ExecuteNonQuery.
            com.ExecuteScalar()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clicking this label returns TabControl1 to its first page.
    ''' </summary>
    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.Click
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub SupplierDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub SupplierDataGridView_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs)

    End Sub

    ''' <summary>
    ''' Pushes edited supplier rows to the database in the usual order: Validate, EndEdit, Update.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.SupplierBindingSource.EndEdit()
        Me.SupplierTableAdapter.Update(Me.Food_cost_xlDataSet.supplier)
    End Sub

    ''' <summary>
    ''' Loads a chosen file into the logo picture only; nothing is saved here, and any load error is
    ''' ignored silently.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

            LogoPictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Buttons 17 to 20 each select one page of TabControl3 by index.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TabControl3.SelectedIndex = 0
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        TabControl3.SelectedIndex = 1
        Try

            ' The embedded browser reloads the translation page every time this page is chosen;
            ' navigation errors are ignored.
            WebBrowser2.Navigate("http://translate.google.com")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        TabControl3.SelectedIndex = 2
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl3.SelectedIndex = 3
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        TabControl3.SelectedIndex = 3
    End Sub

    Private Sub LinkLabel14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel14.Click

    End Sub

    ''' <summary>
    ''' Opens the recipe under the current DataRepeater2 item for editing, taking its code from the
    ''' CodeLabel1 label; a current item must exist, since nothing here catches the failure when it
    ''' does not.
    ''' </summary>
    Private Sub LinkLabel14_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel14.DoubleClick
        Dim my_label As Label = CType(DataRepeater2.CurrentItem, System.Windows.Forms.Control).Controls("CodeLabel1")

        ' The same code goes to edit_rec_code, selected_rec and the new window's sel_recipe, with
        ' edit_rec_flag 1 and isedit True marking edit mode.
        edit_rec_code = my_label.Text
        edit_rec_flag = 1

        selected_rec = my_label.Text

        Dim obj As New new_recipe_food
        obj.isedit = True
        obj.sel_recipe = my_label.Text
        obj.Show()

    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked

    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' TextBox3 and Cost_inComboBox mirror each other: typing a value selects the matching item,
    ''' and choosing an item writes its value back into the box.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try
            ' A value with no matching item is ignored by the catch, leaving the box's text as
            ' typed.
            Cost_inComboBox.SelectedValue = TextBox3.Text

        Catch ex As Exception


        End Try
    End Sub

    Private Sub Cost_inComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cost_inComboBox.SelectedIndexChanged
        Try

            ' An item's value is copied into TextBox3, which passes it back through the handler
            ' above to the same item.
            TextBox3.Text = Cost_inComboBox.SelectedValue


        Catch ex As Exception

        End Try
    End Sub


End Class
