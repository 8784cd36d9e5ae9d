' When the recipe editor closes, this handler checks the recipe and then either discards it or
' writes it to the database, all through the shared command com and keyed by new_id. The order is:
' menu price check, below-cost prompt, mandatory-field check, then save or delete. A new recipe
' (isedit False) is saved only after a Yes to a confirmation, and a No deletes its row with its
' ingredient and material lines. An edited recipe is saved without asking, and a matching
' ingredient row with the same code is added, updated or removed to follow the sub-recipe box.
' Gaining focus reloads the ingredient table.
Imports System.Data.SqlServerCe

Partial Public Class new_recipe_food
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs before the form closes. Setting e.Cancel and leaving keeps the editor open, and leaving
    ''' without it lets the form close. Columns already written before a later cancel stay written.
    ''' </summary>
    Private Sub new_recipe_food_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim menu_cnt As Integer = 0  'check if recipe participates in menu
        Dim is_into_menu As Boolean = True

        ' count() yields 0 when no menu uses the recipe. Because Or evaluates both sides, the
        ' scalar query runs twice in the condition and a third time when menu_cnt is stored.
        com.CommandText = "select count(code_menu) from menu_recipes where code_recipe = @code"
        com.Parameters.Clear()
        com.Parameters.AddWithValue("@code", new_id)
        If com.ExecuteScalar() Is DBNull.Value Or com.ExecuteScalar() = 0 Then
            is_into_menu = False
        Else
            is_into_menu = True
            menu_cnt = com.ExecuteScalar()
        End If

        ' A recipe used by at least one menu cannot close with a zero sell price unless it is
        ' marked as a sub-recipe (CheckBox1). Closing is cancelled and the price box gets focus.
        If is_into_menu And NumericUpDown6.Value = 0 And CheckBox1.Checked = False Then
            MsgBox("Η συνταγή '" & TextBox1.Text & "' δε μπορεί να έχει τιμή πώλησης μηδέν διότι συμμετέχει σε μενού. Παρακαλώ αναγράψτε τιμή πώλησης. ", MsgBoxStyle.Critical, "Κοστολόγιο με...Νού!")
            e.Cancel = True
            Me.NumericUpDown6.Focus()
            Exit Sub
        End If

        ' These flags carry the below-cost answer into the save path. set_profit_margin_to_zero
        ' decides whether the on-screen price or the stored sell_price is written, and
        ' exit_unsaved sends the flow to the discard branch.
        Dim is_ok As Boolean = True
        Dim set_profit_margin_to_zero As Boolean = False
        Dim exit_unsaved As Boolean = False
        Dim issavente As MsgBoxResult
        'check if sell price is bigger than 0 AND smaller than foodcost !!!
        If NumericUpDown6.Value > 0 And NumericUpDown6.Value < PORTION_calc_costNumericUpDown.Value And CheckBox1.Checked = False Then

            ' Only Cancel keeps the form open. Yes keeps the on-screen price. No closes the form
            ' without saving, as an exit without saving below does.
            issavente = MsgBox("H τιμή πώλησης μερίδας της συνταγής σας είναι μικρότερη από το κόστος μερίδας της συνταγής αυτής και το ποσοστό κέρδους είναι μηδενικό! Θέλετε να αποθηκευθεί η συνταγή/υποσυνταγή παρ'όλα αυτά με μηδενικό κέρδος;" & vbNewLine & vbNewLine & "Επιλέξτε " & MsgBoxResult.Yes.ToString & " για να αποθηκεύσετε τη συνταγή σας και να κλείσει το παράθυρο ή " & MsgBoxResult.No.ToString & " για να κλείσετε το παράθυρο επεξεργασίας της συνταγής χωρίς αποθήκευση ή " & MsgBoxResult.Cancel.ToString & " για να επιστρέψετε στην επεξεργασία της συνταγής σας.", MsgBoxStyle.YesNoCancel, "Κοστολόγιο με...Νού!")
            ' The prompt appears only for a non-sub-recipe whose price is above zero but under the
            ' portion cost. For example, with a price of 3 and a cost of 5, a Yes means the later
            ' sell-price step skips reloading the stored price, so 3 is written.
            If issavente = MsgBoxResult.Yes Then
                is_ok = True
                set_profit_margin_to_zero = True
            End If
            If issavente = MsgBoxResult.No Then
                is_ok = True
                set_profit_margin_to_zero = False
                exit_unsaved = True
            End If
            If issavente = MsgBoxResult.Cancel Then
                e.Cancel = True
                is_ok = False
            End If
        Else
            ' No prompt appears when the price is zero, at or above cost, or the recipe is a
            ' sub-recipe. The flags keep their defaults, so the stored sell_price is reloaded
            ' later.
            is_ok = True
        End If

        ' is_ok is false only after Cancel at the below-cost prompt.
        If is_ok = False Then
            e.Cancel = True
            Exit Sub
        End If

        ' Every missing field is appended to sb instead of stopping at the first one, so a single
        ' message can list them all.
        Dim verify_is_valid As Boolean = True
        Dim sb As String = ""
        ' A category counts as chosen only when an item is selected and the combo text is not
        ' blank.
        If ComboBox3.SelectedIndex < 0 Or ComboBox3.Text.Trim = "" Then
            verify_is_valid = False
            sb = sb & " - Παρακαλούμε επιλέξτε κατηγορία για τη συνταγή σας!" & vbNewLine
        End If
        If TextBox1.Text.Trim = "" Then
            verify_is_valid = False
            sb = sb & " - Παρακαλούμε δώστε ένα τίτλο για τη συνταγή σας!" & vbNewLine
        End If
        ' Portions must be non-zero. This value is also the divisor for the sub-recipe weight per
        ' portion computed later.
        If NumericUpDown3.Value = 0 Then
            verify_is_valid = False
            sb = sb & " - Παρακαλούμε επιλέξτε αριθμό μερίδων για τη συνταγή σας!" & vbNewLine
        End If
        If ListView1.Items.Count = 0 Then
            verify_is_valid = False
            sb = sb & " - Παρακαλούμε προσθέστε συστατικά στη συνταγή σας!" & vbNewLine
        End If

        If verify_is_valid = False Or exit_unsaved Then
            ' Yes closes the form without saving: a new recipe's row, inserted on opening, is deleted
            ' with its lines. No reopens the editor after listing the missing fields. A No to the
            ' below-cost prompt has already chosen to close without saving.
            If exit_unsaved = False AndAlso MsgBox("Η συνταγή σας έχει ελλειπή στοιχεία, θέλετε να γίνει έξοδος χωρίς αποθήκευση;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") <> MsgBoxResult.Yes Then
                MsgBox("Πρέπει να συμπληρώσετε όλα τα υποχρεωτικά πεδία προτού αποθηκεύσετε τη συνταγή σας : " & vbNewLine & sb, MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")
                e.Cancel = True
                Exit Sub
            End If
            ' Only a new recipe is removed here. An edited recipe keeps its stored row unchanged.
            ' Child lines are deleted before the recipe row that they reference by code_recipe.
            If isedit = False Then
                com.CommandText = "delete from recipe_ingredients where code_recipe = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()
                com.CommandText = "delete from recipe_materials where code_recipe = @code"
                com.ExecuteNonQuery()
                com.CommandText = "Delete from recipe where code = @code"
                com.ExecuteNonQuery()
            End If
            ' Leaving without setting e.Cancel lets the form close.
            Exit Sub
        End If

        ' This is the new-recipe path. The user confirms the save, and a No deletes the row
        ' created for this recipe.
        If isedit = False Then
            If (MsgBox("Να αποθηκευθεί η νέα σας συνταγή;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου!") = MsgBoxResult.Yes) Then
                If ComboBox3.SelectedIndex = -1 Then
                    MsgBox("Πρέπει πρώτα να επιλέξετε κατηγορία για τη συνταγή σας!!!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                    e.Cancel = True
                    Exit Sub
                End If

                ' A blank title is replaced by a placeholder text so the row never gets an empty
                ' title.
                If TextBox1.Text.Trim = "" Then TextBox1.Text = " - Χωρίς Τίτλο, δώστε τίτλο στη συνταγή σας - "

                ' An error from the bound adapter is shown, and the save goes on: the per-column
                ' updates below write each field directly by code, so those values are stored
                ' either way.
                Try
                    Me.Validate()
                    Me.RecipeBindingSource.EndEdit()
                    Me.RecipeTableAdapter.Update(Me.Food_cost_xlDataSet.recipe)
                Catch ex As Exception
                    MsgBox("Παρουσιάστηκε σφάλμα κατά την αποθήκευση της συνταγής σας! " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου!")
                End Try

                ' With no image in PictureBox1, the image in PictureBox6 is encoded as JPEG and
                ' stored in pic. With an image present, nothing is written to pic here. Save needs
                ' PictureBox6 to hold an image.
                If Me.PictureBox1.Image Is Nothing Then
                    Dim sm As New System.IO.MemoryStream
                    Me.PictureBox6.Image.Save(sm, Imaging.ImageFormat.Jpeg)
                    Dim ar() As Byte = sm.ToArray

                    com.CommandText = "update recipe set pic = @pic where code = @code"
                    Dim p As New SqlCeParameter("pic", ar)
                    Dim p2 As New SqlCeParameter("code", new_id)
                    com.Parameters.Clear()
                    com.Parameters.Add(p)
                    com.Parameters.Add(p2)
                    com.ExecuteScalar()
                    com.Parameters.Clear()
                End If

                ' Each column gets its own UPDATE on the same command. Clearing parameters first
                ' ensures that none from the previous statement remain. Convert.ToString turns a
                ' Nothing SelectedValue into an empty string.
                com.CommandText = "update recipe set category  = @category where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@category", Convert.ToString(Me.ComboBox3.SelectedValue))
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                com.CommandText = "update recipe set title = @title where code = @code"
                com.Parameters.Clear()
                ' Single quotes in the title, description and preparation are stored as backticks.
                ' The video URL is stored as typed.
                com.Parameters.AddWithValue("@title", Me.TextBox1.Text.Replace("'", "`"))
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                com.CommandText = "update recipe set descr = @descr where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@descr", Me.TextBox2.Text.Replace("'", "`"))
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                Dim is_sub_rec As Integer = 0
                If Me.CheckBox1.Checked = True Then
                    is_sub_rec = 1
                Else
                    is_sub_rec = 0
                End If

                ' issub is written as the literal 0 or 1 taken from CheckBox1.
                com.CommandText = "update recipe set issub = " & is_sub_rec & " where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                ' rec_val mirrors CheckBox1 and decides below whether an ingredient row is created
                ' for the new sub-recipe.
                Dim rec_val As Long = 0
                If Me.CheckBox1.Checked = True Then
                    rec_val = 1
                End If
                If Me.CheckBox1.Checked = False Then
                    rec_val = 0
                End If

                com.CommandText = "update recipe set video_url = @video_url where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@video_url", Me.TextBox4.Text)
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                com.CommandText = "update recipe set preparation = @preparation where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@preparation", Me.TextBox5.Text.Replace("'", "`"))
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                ' Numbers are concatenated into the SQL text. ToString follows the current
                ' culture, so a comma decimal separator is changed to a period, for example 2,5
                ' becomes 2.5, to keep the statement parseable.
                com.CommandText = "update recipe set portions  = " & NumericUpDown3.Value.ToString.Replace(",", ".") & " where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                com.CommandText = "update recipe set portion_extra_cost = " & NumericUpDown4.Value.ToString.Replace(",", ".") & " where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                com.CommandText = "update recipe set portion_calc_cost = " & PORTION_calc_costNumericUpDown.Value.ToString.Replace(",", ".") & " where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                com.CommandText = "update recipe set profit_margin = " & NumericUpDown5.Value.ToString.Replace(",", ".") & " where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                ' Unless Yes was chosen at the below-cost prompt, the price box is first set to
                ' the sell_price already stored in the row (0 when it is null). That stored value
                ' is what gets written back. For example, a row holding 7.50 stays 7.50 even if
                ' the box showed 6.
                If set_profit_margin_to_zero = False Then
                    com.CommandText = "select sell_price from recipe where code = @code"
                    com.Parameters.Clear()
                    com.Parameters.AddWithValue("@code", new_id)
                    If com.ExecuteScalar() Is DBNull.Value Then
                        NumericUpDown6.Value = 0
                    Else
                        NumericUpDown6.Value = CDec(com.ExecuteScalar)
                    End If
                End If

                com.CommandText = "update recipe set sell_price = " & NumericUpDown6.Value.ToString.Replace(",", ".") & " where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                ' For a new sub-recipe, an ingredient row is inserted with the recipe's own code
                ' and ref_recipe set to it. unit_cost is the portion cost and cost_val_in is the
                ' cooked weight per portion, for example 1200 grams over 4 portions gives 300.
                If rec_val = 1 Then
                    Dim sub_rec_un_ok As Boolean = True
                    Dim sub_rec_w_ok As Boolean = True
                    ' A red background on subrec_grams or a zero weight blocks the ingredient
                    ' insert.
                    If Me.subrec_grams.BackColor = Color.Red Or Me.subrec_grams.Value = 0 Then sub_rec_un_ok = False

                    If sub_rec_un_ok = True Then
                        com.CommandText = "insert into ingredient (code,category,title,unit_cost,wastage,cost_in,cost_val_in,ref_recipe) values (@code,'0',@title," & Me.PORTION_calc_costNumericUpDown.Value.ToString.Replace(",", ".") & "," & Me.subrec_wastage.Value.ToString.Replace(",", ".") & ",'0'," & (subrec_grams.Value / NumericUpDown3.Value).ToString.Replace(",", ".") & ",@ref_recipe) "
                        com.Parameters.Clear()
                        com.Parameters.AddWithValue("@code", new_id)
                        com.Parameters.AddWithValue("@title", Me.TextBox1.Text.Replace("'", "`"))
                        com.Parameters.AddWithValue("@ref_recipe", new_id)
                        com.ExecuteNonQuery()
                    Else
                        ' Closing is cancelled so the cooked weight can be entered. The recipe
                        ' columns above are already stored.
                        If sub_rec_un_ok = False Then
                            MsgBox("Παρακαλούμε συμπληρώστε γραμμάρια μετά το μαγείρεμα για την υποσυνταγή σας.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                            e.Cancel = True
                        End If
                        If sub_rec_w_ok = False Then
                            MsgBox("Παρακαλούμε συμπληρώστε την απώλεια για την υποσυνταγή σας.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                            e.Cancel = True
                        End If
                    End If
                End If
                ' This message shows on every pass through the save path, including after a
                ' sub-recipe warning.
                MsgBox("Η συνταγή σας ενημερώθηκε επιτυχώς!", MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου!")

            Else

                ' A No to saving a new recipe deletes its ingredient lines, material lines and
                ' recipe row, then lets the form close.
                com.CommandText = "delete from recipe_ingredients where code_recipe = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                com.CommandText = "delete from recipe_materials where code_recipe = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                com.CommandText = "delete from recipe where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                com.ExecuteNonQuery()

                Exit Sub
            End If
        Else
            ' This is the edit path. It runs the same column updates as a new recipe but without a
            ' confirmation. An adapter error is reported with a hint to choose a category, and the
            ' save continues.
            Try
                Me.Validate()
                Me.RecipeBindingSource.EndEdit()
                Me.RecipeTableAdapter.Update(Me.Food_cost_xlDataSet.recipe)
            Catch ex As Exception
                MsgBox("Παρουσιάστηκε σφάλμα κατά την αποθήκευση της συνταγής σας! Επιλέξτε κατηγορία!", MsgBoxStyle.Critical, "Κοστολόγιο με...Νου!")
            End Try

            If Me.PictureBox1.Image Is Nothing Then
                Dim sm As New System.IO.MemoryStream
                Me.PictureBox6.Image.Save(sm, Imaging.ImageFormat.Jpeg)
                Dim ar() As Byte = sm.ToArray

                com.CommandText = "update recipe set pic = @pic where code = @code"
                Dim p As New SqlCeParameter("pic", ar)
                Dim p2 As New SqlCeParameter("code", new_id)
                com.Parameters.Clear()
                com.Parameters.Add(p)
                com.Parameters.Add(p2)
                com.ExecuteScalar()
                com.Parameters.Clear()
            End If

            com.CommandText = "update recipe set category  = @category where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@category", Convert.ToString(Me.ComboBox3.SelectedValue))
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            com.CommandText = "update recipe set title = @title where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@title", Me.TextBox1.Text.Replace("'", "`"))
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            com.CommandText = "update recipe set descr = @descr where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@descr", Me.TextBox2.Text.Replace("'", "`"))
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            Dim is_sub_rec As Integer = 0
            If Me.CheckBox1.Checked = True Then
                is_sub_rec = 1
            Else
                is_sub_rec = 0
            End If

            com.CommandText = "update recipe set issub = " & is_sub_rec & " where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            Dim rec_val As Long = 0
            If Me.CheckBox1.Checked = True Then
                rec_val = 1
            End If
            If Me.CheckBox1.Checked = False Then
                rec_val = 0
            End If

            com.CommandText = "update recipe set video_url = @video_url where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@video_url", Me.TextBox4.Text)
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            com.CommandText = "update recipe set preparation = @preparation where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@preparation", Me.TextBox5.Text.Replace("'", "`"))
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            com.CommandText = "update recipe set portions  = " & NumericUpDown3.Value.ToString.Replace(",", ".") & " where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            com.CommandText = "update recipe set portion_extra_cost = " & NumericUpDown4.Value.ToString.Replace(",", ".") & " where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            com.CommandText = "update recipe set portion_calc_cost = " & PORTION_calc_costNumericUpDown.Value.ToString.Replace(",", ".") & " where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            com.CommandText = "update recipe set profit_margin = " & NumericUpDown5.Value.ToString.Replace(",", ".") & " where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            ' The same rule as for a new recipe applies: without a Yes at the below-cost prompt,
            ' the stored sell_price replaces the on-screen value before it is written.
            If set_profit_margin_to_zero = False Then
                com.CommandText = "select sell_price from recipe where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                If com.ExecuteScalar() Is DBNull.Value Then
                    NumericUpDown6.Value = 0
                Else
                    NumericUpDown6.Value = CDec(com.ExecuteScalar)
                End If
            End If

            com.CommandText = "update recipe set sell_price = " & NumericUpDown6.Value.ToString.Replace(",", ".") & " where code = @code"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", new_id)
            com.ExecuteNonQuery()

            ' new_ind_cnt counts ingredient rows that share the recipe's code, which decides
            ' between insert and update. If the query throws, the count stays 0 and an insert is
            ' attempted.
            Dim new_ind_cnt As Integer = 0
            Try
                com.CommandText = "select count(*) from ingredient where code = @code"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", new_id)
                new_ind_cnt = com.ExecuteScalar
            Catch ex As Exception

            End Try

            ' The ingredient's picture comes from PictureBox1 when it holds an image, otherwise
            ' from PictureBox6, always encoded as JPEG.
            Dim sm_1 As New System.IO.MemoryStream
            Dim ar_1() As Byte
            If Me.PictureBox1.Image Is Nothing Then
                Me.PictureBox6.Image.Save(sm_1, Imaging.ImageFormat.Jpeg)
                ar_1 = sm_1.ToArray
            Else
                Me.PictureBox1.Image.Save(sm_1, Imaging.ImageFormat.Jpeg)
                ar_1 = sm_1.ToArray
            End If

            Dim sub_rec_un_ok As Boolean = True
            Dim sub_rec_w_ok As Boolean = True
            ' The same grams rule applies as for a new recipe: a red background or a zero value
            ' stops the ingredient write and cancels the close.
            If Me.subrec_grams.BackColor = Color.Red Or Me.subrec_grams.Value = 0 Then sub_rec_un_ok = False

            ' A checked sub-recipe box keeps the recipe's ingredient row in step with it. An
            ' unchecked box removes that row.
            If Me.CheckBox1.Checked = True Then
                If sub_rec_un_ok = True And sub_rec_w_ok = True Then
                    If new_ind_cnt = 0 Then

                        'new
                        Dim p_code As New SqlCeParameter("code", new_id)
                        Dim p_category As New SqlCeParameter("category", "0")
                        Dim p_title As New SqlCeParameter("title", Me.TextBox1.Text.Replace("'", "`"))
                        Dim p_descr As New SqlCeParameter("descr", Me.TextBox5.Text.Replace("'", "`"))
                        Dim p_unit_cost As New SqlCeParameter("unit_cost", Me.PORTION_calc_costNumericUpDown.Value)
                        Dim p_wastage As New SqlCeParameter("wastage", Me.subrec_wastage.Value)
                        Dim p_cost_val_in As New SqlCeParameter("cost_val_in", Me.subrec_grams.Value / Me.NumericUpDown3.Value)
                        Dim p_cost_in As New SqlCeParameter("cost_in", "0")
                        Dim p_ref_recipe As New SqlCeParameter("ref_recipe", new_id)

                        ' The picture parameter is typed as Image so the byte array is stored as
                        ' binary. The other parameters take their types from their values.
                        Dim p9 As New SqlCeParameter("pic", SqlDbType.Image)
                        p9.Value = ar_1

                        com.CommandText = "insert into ingredient (code,category,title,descr,unit_cost,wastage,cost_val_in,cost_in,pic,ref_recipe) " & _
                                        " values (@code,@category,@title,@descr,@unit_cost,@wastage,@cost_val_in,@cost_in,@pic,@ref_recipe)"
                        com.Parameters.Clear()
                        com.Parameters.Add(p_code)
                        com.Parameters.Add(p_category)
                        com.Parameters.Add(p_title)
                        com.Parameters.Add(p_ref_recipe)
                        com.Parameters.Add(p_descr)
                        com.Parameters.Add(p_unit_cost)
                        com.Parameters.Add(p_wastage)
                        com.Parameters.Add(p_cost_val_in)
                        com.Parameters.Add(p_cost_in)
                        com.Parameters.Add(p9)
                        com.ExecuteScalar()

                    Else
                        'update 
                        Dim p_code As New SqlCeParameter("code", new_id)
                        Dim p_category As New SqlCeParameter("category", "0")
                        Dim p_title As New SqlCeParameter("title", Me.TextBox1.Text.Replace("'", "`"))
                        Dim p_descr As New SqlCeParameter("descr", Me.TextBox5.Text.Replace("'", "`"))
                        Dim p_unit_cost As New SqlCeParameter("unit_cost", Me.PORTION_calc_costNumericUpDown.Value)
                        Dim p_wastage As New SqlCeParameter("wastage", Me.subrec_wastage.Value)
                        Dim p_cost_val_in As New SqlCeParameter("cost_val_in", Me.subrec_grams.Value / Me.NumericUpDown3.Value)
                        Dim p_cost_in As New SqlCeParameter("cost_in", "0")

                        Dim p_ref_recipe As New SqlCeParameter("ref_recipe", new_id)

                        Dim p9 As New SqlCeParameter("pic", SqlDbType.Image)
                        p9.Value = ar_1

                        ' The update rewrites the cost, weight, text and picture columns. category
                        ' and ref_recipe keep the values set when the row was inserted.
                        com.CommandText = "update ingredient set title = @title, wastage = @wastage, cost_in = @cost_in, cost_val_in = @cost_val_in, unit_cost = @unit_cost, " & _
                                            "descr = @descr, pic = @pic " & _
                                            "where code = @code "

                        com.Parameters.Clear()
                        com.Parameters.Add(p_code)
                        com.Parameters.Add(p_title)
                        com.Parameters.Add(p_descr)
                        com.Parameters.Add(p_unit_cost)
                        com.Parameters.Add(p_wastage)
                        com.Parameters.Add(p_cost_val_in)
                        com.Parameters.Add(p_cost_in)
                        com.Parameters.Add(p9)
                        com.ExecuteScalar()

                    End If


                Else
                    If sub_rec_un_ok = False Then
                        MsgBox("Παρακαλούμε συμπληρώστε γραμμάρια μετά το μαγείρεμα για την υποσυνταγή σας.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                        e.Cancel = True
                    End If
                    If sub_rec_w_ok = False Then
                        MsgBox("Παρακαλούμε συμπληρώστε την απώλεια για την υποσυνταγή σας.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
                        e.Cancel = True
                    End If
                End If
            Else
                ' Any exception from deleting the ingredient row is treated as the sub-recipe
                ' still being used by other recipes. The recipe is marked issub = 1 again and the
                ' box is rechecked, so the recipe and its ingredient row stay in step.
                Try
                    com.CommandText = "delete from ingredient where code= @code"
                    com.Parameters.Clear()
                    com.Parameters.AddWithValue("@code", new_id)
                    com.ExecuteScalar()
                Catch ex As Exception
                    com.CommandText = "update recipe set issub = 1 where code = @code"
                    com.Parameters.Clear()
                    com.Parameters.AddWithValue("@code", new_id)
                    com.ExecuteScalar()
                    CheckBox1.Checked = True
                    MsgBox("H υποσυνταγή συμμετέχει σε συνταγές και πρέπει πρώτα να την αφαιρέσετε από εκεί! ", MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
                End Try

            End If

        End If

        Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each time the form gains focus, the ingredient table is refilled from the database into the
    ''' dataset. Exceptions from the fill are ignored.
    ''' </summary>
    Private Sub new_recipe_food_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Try
            Me.IngredientTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient)
        Catch ex As Exception

        End Try
    End Sub

End Class
