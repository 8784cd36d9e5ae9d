' Saves the recipe being edited in this form and lets the user load a picture for it. The save
' handler first refuses a zero selling price for a recipe used in a menu and asks before saving a
' price below portion cost. It then checks the required fields and writes each recipe column to
' the row keyed by new_id, one statement at a time, through the shared command com. The isedit
' flag chooses between the first-save path, which asks for confirmation and may delete the recipe
' instead, and the edit path; any save that keeps the recipe sets it to True, so later clicks take
' the edit path. A recipe marked as a sub-recipe (CheckBox1) is also mirrored as an ingredient row
' with the same code, and the picture link writes its image back through the bound recipe table
' adapter.
Imports System.Data.SqlServerCe
Imports System.IO


Partial Public Class new_recipe_food
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole save in stages: the menu price rule, the below-cost question, the
    ''' required-field check, then the column updates. Each stage can end the click early. Nothing
    ''' is rolled back, because every update is its own statement on com.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Cleared only when a sub-recipe lacks its cooked grams. It does not stop the writes; it
        ' only withholds the success message at the end.
        Dim flag_save1 As Boolean = True
        Dim menu_check As Integer
        Dim is_into_menu As Boolean
        menu_check = 0
        is_into_menu = True
        ' Counts the menu rows that reference this recipe, so a zero selling price can be refused
        ' below if the recipe is sold through a menu.
        com.CommandText = "select count(code_menu) from menu_recipes where code_recipe = '" & new_id & "'"

        ' Each ExecuteScalar call runs the count again. A result of zero means the recipe appears
        ' in no menu.
        If (com.ExecuteScalar Is DBNull.Value) Or (com.ExecuteScalar = 0) Then
            is_into_menu = False
        Else
            is_into_menu = True
            menu_check = CType(com.ExecuteScalar, Integer)
        End If
        ' Sub-recipes (CheckBox1 checked) are exempt, so a sub-recipe used in a menu may still be
        ' saved with a zero price.
        If is_into_menu And (NumericUpDown6.Value = 0) And CheckBox1.Checked = False Then
            MsgBox("Η συνταγή '" & TextBox1.Text & "' δε μπορεί να έχει τιμή πώλησης μηδέν διότι συμμετέχει σε μενού. Παρακαλώ αναγράψτε τιμή πώλησης. ", MsgBoxStyle.Critical, "Κοστολόγιο με...Νού!")
        Else
            Dim flag_save As Boolean = True
            ' Asks only when the price is above zero but below the portion cost. For example, cost
            ' 3.20 with price 2.50 asks, while price 0 skips the question and falls through to
            ' flag_save = True.
            If (NumericUpDown6.Value > 0) And (NumericUpDown6.Value < PORTION_calc_costNumericUpDown.Value) And CheckBox1.Checked = False Then
                If MsgBox("H τιμή πώλησης μερίδας της συνταγής σας είναι μικρότερη από το κόστος μερίδας της συνταγής αυτής και το ποσοστό κέρδους είναι μηδενικό! Θέλετε να αποθηκευθεί η συνταγή/υποσυνταγή παρ'όλα αυτά με μηδενικό κέρδος;" & vbNewLine & "Επιλέξτε " & MsgBoxResult.Yes.ToString & " για να αποθηκεύσετε τη συνταγή σας ή " & MsgBoxResult.No.ToString & " για να επιστρέψετε στην ανάλυση της συνταγής για παραπάνω επεξεργασία.", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") = MsgBoxResult.No Then
                    ' Answering No leaves flag_save False, so validation, all writes and the
                    ' ingredient table refill below are skipped.
                    flag_save = False
                Else
                    flag_save = True
                End If
            Else
                flag_save = True
            End If
            If flag_save Then
                Dim saveflag1 As Boolean = True
                Dim saveflag1_msg As String = ""

                ' The checks collect their messages instead of stopping at the first one, so a
                ' single dialog lists every missing field. For example, no title and zero portions
                ' produce two lines.
                If (ComboBox3.SelectedIndex < 0) Or (ComboBox3.Text.Trim = "") Then
                    saveflag1 = False
                    saveflag1_msg = saveflag1_msg & " - Παρακαλούμε επιλέξτε κατηγορία για τη συνταγή σας!" & vbNewLine
                End If

                If TextBox1.Text.Trim = "" Then
                    saveflag1 = False
                    saveflag1_msg = saveflag1_msg & " - Παρακαλούμε δώστε ένα τίτλο για τη συνταγή σας!" & vbNewLine
                End If

                ' Portions must be nonzero, because the sub-recipe ingredient row later divides
                ' subrec_grams by this value.
                If NumericUpDown3.Value = 0 Then
                    saveflag1 = False
                    saveflag1_msg = saveflag1_msg & " - Παρακαλούμε επιλέξτε αριθμό μερίδων για τη συνταγή σας!" & vbNewLine
                End If

                ' An empty ListView1 counts as a recipe with no ingredients and blocks the save.
                If ListView1.Items.Count = 0 Then
                    saveflag1 = False
                    saveflag1_msg = saveflag1_msg & " - Παρακαλούμε προσθέστε συστατικά στη συνταγή σας!" & vbNewLine
                End If

                If saveflag1 = False Then
                    MsgBox("Πρέπει να συμπληρώσετε όλα τα υποχρεωτικά πεδία προτού αποθηκεύσετε τη συνταγή σας : " & vbNewLine & saveflag1_msg, MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")
                Else


                    If (ComboBox3.SelectedIndex = -1) And (TextBox3.Text.Trim = "") And (ListView1.Items.Count = 0) Then
                        com.CommandText = "Delete from recipe where code = '" & new_id & "'"
                        com.ExecuteNonQuery()
                    Else
                        Try
                            ' Receives the issub flag: 1 when CheckBox1 is checked, 0 otherwise.
                            Dim typo As Integer           'data manipulation

                            ' The new-recipe path only updates the recipe row with code new_id and
                            ' never inserts it, so that row must already exist. Answering No
                            ' deletes it along with its ingredient and material rows and closes
                            ' the editor.
                            If isedit = False Then

                                If MsgBox("Να αποθηκευθεί η νέα σας συνταγή;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου!") = MsgBoxResult.Yes Then
                                    ' Exit Try leaves the outer Try at once, so no column is
                                    ' written. Control still reaches the recipe refill and the
                                    ' isedit = True that follow it.
                                    If ComboBox3.SelectedValue Is DBNull.Value Then
                                        MsgBox("Πρέπει πρώτα να επιλέξετε κατηγορία για τη συνταγή σας!!!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                                        Exit Try
                                    End If
                                    Try
                                    Catch ex As Exception

                                    End Try

                                    ' Only when PictureBox1 holds no image is PictureBox6's image
                                    ' stored as JPEG bytes in pic. An image already in PictureBox1
                                    ' is not written by this path.
                                    If PictureBox1.Image Is Nothing Then
                                        Dim myStream As New MemoryStream()
                                        Dim myByteArray As Byte()
                                        PictureBox6.Image.Save(myStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                                        myByteArray = myStream.ToArray
                                        com.CommandText = "update recipe set pic = @pic where code = @code"
                                        Dim paramByteArray As New SqlCeParameter("pic", myByteArray)
                                        Dim param78 As New SqlCeParameter("code", new_id)
                                        com.Parameters.Clear()
                                        com.Parameters.Add(paramByteArray)
                                        com.Parameters.Add(param78)
                                        com.ExecuteScalar()
                                        com.Parameters.Clear()
                                    End If

                                    ' The category value is concatenated into the SQL as a quoted
                                    ' string.
                                    com.CommandText = "update recipe set category  = '" & ComboBox3.SelectedValue & "' where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()

                                    ' Apostrophes become backticks so the text fits inside the
                                    ' single-quoted SQL literal. For example, Chef's soup is
                                    ' stored as Chef`s soup.
                                    com.CommandText = "update recipe set title = '" & TextBox1.Text.Replace("'", "`") & "' where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()

                                    com.CommandText = "update recipe set descr = '" & TextBox2.Text.Replace("'", "`") & "' where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()

                                    typo = 0
                                    If CheckBox1.Checked = True Then
                                        typo = 1
                                    Else
                                        typo = 0
                                    End If

                                    com.CommandText = "update recipe set issub = " & typo & " where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()
                                    ' Holds the same 0/1 as typo. Here it decides whether the
                                    ' sub-recipe ingredient row is written.
                                    Dim postypo As Long = 0
                                    If CheckBox1.Checked = True Then
                                        postypo = 1
                                    End If
                                    If CheckBox1.Checked = False Then
                                        postypo = 0
                                    End If
                                    ' The URL goes in as a parameter, so its text is stored as
                                    ' typed, with no apostrophe replacement.
                                    com.CommandText = "update recipe set video_url = @video_url where code = '" & new_id & "'"
                                    com.Parameters.Clear()
                                    com.Parameters.AddWithValue("@video_url", TextBox4.Text)
                                    com.ExecuteNonQuery()
                                    com.Parameters.Clear()

                                    com.CommandText = "update recipe set preparation = '" & TextBox5.Text.Replace("'", "`") & "' where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()

                                    ' ToString follows the current culture, so a comma decimal
                                    ' separator is turned into a dot for SQL. For example, 2,5
                                    ' portions become 2.5.
                                    com.CommandText = "update recipe set portions  = " & NumericUpDown3.Value.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()

                                    com.CommandText = "update recipe set portion_extra_cost = " & NumericUpDown4.Value.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()

                                    ' Stores the portion cost shown in the form; the value is not
                                    ' recomputed here.
                                    com.CommandText = "update recipe set portion_calc_cost = " & PORTION_calc_costNumericUpDown.Value.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()

                                    com.CommandText = "update recipe set profit_margin = " & NumericUpDown5.Value.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()

                                    com.CommandText = "update recipe set sell_price = " & NumericUpDown6.Value.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()

                                    ' total_ings_withwastage is a form-level value set elsewhere.
                                    ' It gets the same comma-to-dot conversion as the control
                                    ' values.
                                    com.CommandText = "update recipe set total_grams = " & total_ings_withwastage.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()


                                    If postypo = 1 Then
                                        Dim flag1_save1, flag2_save1 As Boolean
                                        flag1_save1 = True
                                        flag2_save1 = True
                                        ' A red background or a zero value in subrec_grams both
                                        ' count as missing cooked grams.
                                        If (subrec_grams.BackColor = Color.Red) Or (subrec_grams.Value = 0) Then
                                            flag1_save1 = False
                                        End If

                                        If (flag1_save1) Then

                                            ' Adds the sub-recipe as an ingredient whose code and
                                            ' ref_recipe are both new_id, with category and
                                            ' cost_in '0'. cost_val_in is the cooked grams per
                                            ' portion, so 600 grams over 4 portions gives 150. No
                                            ' count of existing ingredient rows is taken before
                                            ' this insert, unlike the edit path.
                                            com.CommandText = "insert into ingredient (code,category,title,unit_cost,wastage,cost_in,cost_val_in,ref_recipe) values ('" & new_id & "','0','" & TextBox1.Text.Replace("'", "`") & "'," & PORTION_calc_costNumericUpDown.Value.ToString.Replace(",", ".") & "," & subrec_wastage.Value.ToString.Replace(",", ".") & ",'0'," & (subrec_grams.Value / NumericUpDown3.Value).ToString.Replace(",", ".") & ",'" & new_id & "') "
                                            com.ExecuteNonQuery()


                                        Else
                                            If (flag1_save1 = False) Then
                                                ' The recipe columns written above stay saved. Only
                                                ' the ingredient row and the success message are
                                                ' skipped.
                                                MsgBox("Παρακαλούμε συμπληρώστε γραμμάρια μετά το μαγείρεμα για την υποσυνταγή σας.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                                                flag_save1 = False
                                            End If
                                            If (flag2_save1 = False) Then
                                                MsgBox("Παρακαλούμε συμπληρώστε την απώλεια για την υποσυνταγή σας.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                                                flag_save1 = False
                                            End If
                                        End If

                                    End If
                                    If flag_save1 = True Then
                                        MsgBox("Η νέα συνταγή σας ενημερώθηκε επιτυχώς!", MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")
                                    End If

                                    ' After this first save, the next click goes through the edit
                                    ' path, which updates the ingredient row rather than inserting
                                    ' another.
                                    isedit = True
                                Else
                                    ' Declining the first save removes the recipe and its child
                                    ' rows, and the editor closes as after a delete: nothing is
                                    ' left to edit.
                                    com.CommandText = "delete from recipe_ingredients where code_recipe = '" & new_id & "'"
                                    ' The child rows in recipe_ingredients and recipe_materials
                                    ' are deleted before the recipe row itself.
                                    com.ExecuteNonQuery()
                                    com.CommandText = "delete from recipe_materials where code_recipe = '" & new_id & "'"
                                    com.ExecuteNonQuery()
                                    com.CommandText = "delete from recipe where code = '" & new_id & "'"
                                    com.ExecuteNonQuery()
                                    ' Detaching the handler means Close does not run
                                    ' new_recipe_food_FormClosing for this close. Exit Sub then
                                    ' skips the refresh and the isedit change.
                                    RemoveHandler FormClosing, AddressOf new_recipe_food_FormClosing
                                    Close()
                                    Exit Sub
                                End If
                            Else
                                'edit

                                Try
                                Catch ex As Exception
                                    MsgBox("Παρουσιάστηκε σφάλμα κατά την αποθήκευση της συνταγής σας! Επιλέξτε κατηγορία!", MsgBoxStyle.Critical, "Κοστολόγιο με...Νου!")
                                End Try
                                ' Works as on the new path: PictureBox6's image becomes the stored
                                ' picture only when PictureBox1 is empty.
                                If PictureBox1.Image Is Nothing Then
                                    Dim picStream As New MemoryStream()
                                    Dim picByteArray As Byte()
                                    PictureBox6.Image.Save(picStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                                    picByteArray = picStream.ToArray
                                    com.CommandText = "update recipe set pic = @pic where code = @code"
                                    Dim paramByteArray As New SqlCeParameter("pic", picByteArray)
                                    Dim param78 As New SqlCeParameter("code", new_id)
                                    com.Parameters.Clear()
                                    com.Parameters.Add(paramByteArray)
                                    com.Parameters.Add(param78)
                                    com.ExecuteScalar()
                                    com.Parameters.Clear()
                                End If
                                com.CommandText = "update recipe set category  = '" & ComboBox3.SelectedValue & "' where code = '" & new_id & "'"
                                com.ExecuteNonQuery()
                                com.CommandText = "update recipe set title = '" & TextBox1.Text.Replace("'", "`") & "' where code = '" & new_id & "'"
                                com.ExecuteNonQuery()
                                ' Here descr is passed as a parameter, yet apostrophes are still
                                ' replaced. This keeps the stored text the same as on the new
                                ' path.
                                com.CommandText = "update recipe set descr = @descr where code = '" & new_id & "'"
                                com.Parameters.Clear()
                                com.Parameters.AddWithValue("@descr", TextBox2.Text.Replace("'", "`"))
                                com.ExecuteNonQuery()
                                com.Parameters.Clear()
                                typo = 0
                                If CheckBox1.Checked = True Then
                                    typo = 1
                                Else
                                    typo = 0
                                End If
                                com.CommandText = "update recipe set issub = " & typo & " where code = '" & new_id & "'"
                                com.ExecuteNonQuery()
                                Dim postypo As Long = 0
                                If CheckBox1.Checked = True Then
                                    postypo = 1
                                End If
                                If CheckBox1.Checked = False Then
                                    postypo = 0
                                End If
                                com.CommandText = "update recipe set video_url = @video_url where code = '" & new_id & "'"
                                com.Parameters.Clear()
                                com.Parameters.AddWithValue("@video_url", TextBox4.Text)
                                com.ExecuteNonQuery()
                                com.Parameters.Clear()
                                com.CommandText = "update recipe set preparation = '" & TextBox5.Text.Replace("'", "`") & "' where code = '" & new_id & "'"
                                com.ExecuteNonQuery()
                                com.CommandText = "update recipe set portions  = " & NumericUpDown3.Value.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                com.ExecuteNonQuery()
                                com.CommandText = "update recipe set portion_extra_cost = " & NumericUpDown4.Value.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                com.ExecuteNonQuery()
                                com.CommandText = "update recipe set portion_calc_cost = " & PORTION_calc_costNumericUpDown.Value.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                com.ExecuteNonQuery()
                                com.CommandText = "update recipe set profit_margin = " & NumericUpDown5.Value.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                com.ExecuteNonQuery()
                                com.CommandText = "update recipe set sell_price = " & NumericUpDown6.Value.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                com.ExecuteNonQuery()
                                com.CommandText = "update recipe set total_grams = " & total_ings_withwastage.ToString.Replace(",", ".") & " where code = '" & new_id & "'"
                                com.ExecuteNonQuery()
                                ' resp stays 0 if the count query throws, which sends a sub-recipe
                                ' to the insert branch below.
                                Dim resp As Integer = 0
                                Try
                                    ' A nonzero count means this recipe already has its mirror row
                                    ' in ingredient.
                                    com.CommandText = "select count(*) from ingredient where code = '" & new_id & "'"
                                    resp = com.ExecuteScalar         '-count of recs
                                Catch ex As Exception
                                End Try
                                ' Builds the picture bytes for the ingredient row: PictureBox1's
                                ' image if present, otherwise PictureBox6's.
                                Dim myStream As New MemoryStream()
                                Dim myByteArray As Byte()
                                If PictureBox1.Image Is Nothing Then
                                    PictureBox6.Image.Save(myStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                                    myByteArray = myStream.ToArray
                                Else
                                    PictureBox1.Image.Save(myStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                                    myByteArray = myStream.ToArray
                                End If
                                Dim flag1_save2, flag2_save2 As Boolean
                                flag1_save2 = True
                                flag2_save2 = True
                                ' This check runs whether or not the recipe is a sub-recipe. Zero
                                ' or red-marked grams suppress the success message only for a
                                ' sub-recipe, whose ingredient row is then not written.
                                If (subrec_grams.BackColor = Color.Red) Or (subrec_grams.Value = 0) Then
                                    flag1_save2 = False
                                End If
                                ' Checked means the recipe is a sub-recipe, so its ingredient row
                                ' is created or refreshed. Unchecked means any such row is
                                ' removed.
                                If CheckBox1.Checked = True Then
                                    If (flag1_save2) And (flag2_save2) Then
                                        ' Zero existing rows leads to an insert; otherwise the one
                                        ' found is updated, so the mirror stays a single row per
                                        ' code.
                                        If resp = 0 Then
                                            Dim param1 As New SqlCeParameter("code", new_id)
                                            Dim param2 As New SqlCeParameter("category", "0")
                                            Dim param3 As New SqlCeParameter("title", TextBox1.Text.Replace("'", "`"))
                                            Dim param60 As New SqlCeParameter("descr", TextBox5.Text.Replace("'", "`"))
                                            Dim param4 As New SqlCeParameter("unit_cost", PORTION_calc_costNumericUpDown.Value)
                                            Dim param5 As New SqlCeParameter("wastage", subrec_wastage.Value)
                                            ' Cooked grams per portion, computed as in the new
                                            ' path. For example, 900 grams over 6 portions gives
                                            ' 150.
                                            Dim param6 As New SqlCeParameter("cost_val_in", subrec_grams.Value / NumericUpDown3.Value)
                                            Dim param7 As New SqlCeParameter("cost_in", "0")
                                            Dim param8 As New SqlCeParameter("ref_recipe", new_id)

                                            ' The picture parameter is typed as Image and given
                                            ' the JPEG bytes built above.
                                            Dim paramByteArray As New SqlCeParameter("pic", Data.SqlDbType.Image)
                                            paramByteArray.Value = myByteArray

                                            com.CommandText = "insert into ingredient (code,category,title,descr,unit_cost,wastage,cost_val_in,cost_in,pic,ref_recipe)  values (@code,@category,@title,@descr,@unit_cost,@wastage,@cost_val_in,@cost_in,@pic,@ref_recipe)"

                                            com.Parameters.Clear()
                                            com.Parameters.Add(param1)
                                            com.Parameters.Add(param2)
                                            com.Parameters.Add(param3)
                                            com.Parameters.Add(param8)
                                            com.Parameters.Add(param60)
                                            com.Parameters.Add(param4)
                                            com.Parameters.Add(param5)
                                            com.Parameters.Add(param6)
                                            com.Parameters.Add(param7)
                                            com.Parameters.Add(paramByteArray)
                                            com.ExecuteScalar()
                                        Else

                                            Dim param1 As New SqlCeParameter("code", new_id)
                                            Dim param2 As New SqlCeParameter("category", "0")
                                            Dim param3 As New SqlCeParameter("title", TextBox1.Text.Replace("'", "`"))
                                            Dim param60 As New SqlCeParameter("descr", TextBox5.Text.Replace("'", "`"))
                                            Dim param4 As New SqlCeParameter("unit_cost", PORTION_calc_costNumericUpDown.Value)
                                            Dim param5 As New SqlCeParameter("wastage", subrec_wastage.Value)
                                            Dim param6 As New SqlCeParameter("cost_val_in", subrec_grams.Value / NumericUpDown3.Value)
                                            Dim param7 As New SqlCeParameter("cost_in", "0")
                                            Dim param8 As New SqlCeParameter("ref_recipe", new_id)

                                            Dim paramByteArray As New SqlCeParameter("pic", Data.SqlDbType.Image)
                                            paramByteArray.Value = myByteArray


                                            ' The update changes only the listed columns. category
                                            ' and ref_recipe keep the values from when the row was
                                            ' inserted.
                                            com.CommandText = "update ingredient set title = @title, wastage = @wastage, cost_in = @cost_in, cost_val_in = @cost_val_in, unit_cost = @unit_cost, descr = @descr, pic = @pic where code = @code "

                                            com.Parameters.Clear()
                                            com.Parameters.Add(param1)
                                            com.Parameters.Add(param3)
                                            com.Parameters.Add(param60)
                                            com.Parameters.Add(param4)
                                            com.Parameters.Add(param5)
                                            com.Parameters.Add(param6)
                                            com.Parameters.Add(param7)
                                            com.Parameters.Add(paramByteArray)
                                            com.ExecuteScalar()

                                        End If
                                    Else
                                        ' A missing grams value skips the ingredient write.
                                        ' Clearing flag_save1 withholds the success message, but
                                        ' the recipe updates above remain.
                                        If flag1_save2 = False Then
                                            MsgBox("Παρακαλούμε συμπληρώστε γραμμάρια μετά το μαγείρεμα για την υποσυνταγή σας.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                                            flag_save1 = False
                                        End If
                                        If flag2_save2 = False Then
                                            MsgBox("Παρακαλούμε συμπληρώστε την απώλεια για την υποσυνταγή σας.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                                        End If
                                    End If


                                Else
                                    Try
                                        ' Removes the mirror row once the recipe is no longer a
                                        ' sub-recipe. If no such row exists, nothing is deleted.
                                        com.CommandText = "delete from ingredient where code= '" & new_id & "'"
                                        com.ExecuteScalar()
                                    Catch ex As Exception
                                        ' Any exception from the delete is treated as the
                                        ' sub-recipe still being used by recipes. The code
                                        ' restores issub to 1, re-checks CheckBox1 so the form
                                        ' matches the stored flag, and tells the user to remove it
                                        ' from those recipes first.
                                        com.CommandText = "update recipe set issub = 1 where code = '" & new_id & "'"
                                        com.ExecuteScalar()
                                        CheckBox1.Checked = True
                                        MsgBox("H υποσυνταγή συμμετέχει σε συνταγές και πρέπει πρώτα να την αφαιρέσετε από εκεί! ", MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
                                    End Try
                                End If
                                ' Shown unless a sub-recipe lacked its cooked grams.
                                If flag_save1 = True Then
                                    MsgBox("Η συνταγή σας ενημερώθηκε επιτυχώς!", MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")
                                End If

                            End If
                        Catch ex As Exception
                            ' Any exception during the save shows this required-fields message,
                            ' followed by the error itself. Statements that ran before the
                            ' exception stay applied.
                            MsgBox("Παρακαλούμε βεβαιωθείτε ότι έχετε συμπληρώσει όλα τα υποχρεωτικά πεδία στη νέα σας συνταγή. Αυτά τα πεδία χαρακτηρίζονται από το * και πρέπει να συμπληρωθούν!" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                        End Try
                    End If

                    'autoupdate
                    Try
                        ' Refreshes the recipe table in Form1's dataset so the main form shows the
                        ' saved values. Any failure here is ignored.
                        Form1.RecipeTableAdapter.Fill(Form1.Food_cost_xlDataSet.recipe)
                    Catch ex As Exception

                    End Try
                    ' Set after every attempt that passed validation and kept the recipe, so the
                    ' next click updates rather than creates.
                    isedit = True
                End If

                ' Reloads this form's ingredient table whenever the price checks passed, including
                ' after a failed field validation. This makes a newly inserted or deleted
                ' sub-recipe row visible.
                IngredientTableAdapter.Fill(Food_cost_xlDataSet.ingredient)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads a picture for the recipe from a file chosen by the user. Cancel, or any failure such
    ''' as an unreadable image, leaves the current picture in place.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Any exception, such as a file that is not an image, is swallowed and leaves the previous
        ' picture in place.
        Try
            ' Cancelling the dialog returns before PictureBox1 is changed.
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The file is read fully into memory and the image is built from that copy.
            ' Image.FromFile would keep the file locked for as long as the image lives.
            PictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            ' Pushes the new image into the bound recipe field, because a value set in code is not
            ' written to the data source by itself.
            PictureBox1.DataBindings("Image").WriteValue()
            ' Commits the pending edit to the recipe DataTable so that Update sees the row as
            ' changed.
            RecipeBindingSource.EndEdit()
            ' Writes the changed recipe row, including the picture, to the database.
            RecipeTableAdapter.Update(Food_cost_xlDataSet.recipe)
        Catch ex As Exception

        End Try
    End Sub

End Class
