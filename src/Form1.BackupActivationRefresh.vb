Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Activates the program from the code typed in TextBox24 by checking it against the machine
    ''' code shown in web_machine_code. On success it replaces the single user_data row that
    ''' authenticate reads. Nothing is checked until the first Yes. A code without a dash, or only
    ''' one character long, gets just the format message.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("Είστε σίγουρος/η ότι θέλετε να ενεργοποιήσετε το Κοστολόγιο με...Νού ® με αυτά τα στοιχεία;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®")
        If answer = MsgBoxResult.Yes Then
            If TextBox24.Text.Trim.Contains("-") And TextBox24.Text.Trim.Length > 1 Then
                Dim code1 As String = ""
                Dim code2 As String = ""
                Dim code3 As String = ""
                Dim code4 As String = ""
                Dim codemachine1 As String = ""
                Dim codemachine_finalcheck As String = ""
                code2 = TextBox24.Text.Trim
                code3 = web_machine_code.Text.Trim.Replace("-", "")
                ' Long / Long is floating-point division in VB, and assigning the Double to a
                ' String stores its text. For example, machine code "300-003" becomes 300003 / 3 =
                ' 100001, so code4 is "100001". Digits that don't divide evenly by 3 give
                ' fractional text, and a machine code with non-digit characters makes Long.Parse
                ' throw, which nothing here catches.
                code4 = (Long.Parse(code3) / 3)
                ' code1 is everything before the first dash: "A1-100001" gives "A1". It becomes
                ' the box code stored in user_data and shown in the success message.
                code1 = code2.Substring(0, code2.IndexOf("-"))
                ' Dashes are removed first, then every occurrence of code1, not only the leading
                ' one. So "A1-100001" leaves "100001", and a code1 that also appears inside the
                ' rest removes that part too.
                codemachine1 = code2.Replace("-", "").Replace(code1, "")
                codemachine_finalcheck = code2.Replace("-", "").Replace(code1, "")
                ' This is a plain text comparison, so "100001" matches code4 only when the
                ' Double's text is exactly the same characters.
                If codemachine_finalcheck <> code4 Then
                    MsgBox("Ο κωδικός που δώσατε δεν ταιριάζει με το αντίγραφό σας! Παρακαλώ ξαναδώστε μας τον σωστό κωδικό!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")
                Else
                    ' The stored full code has no dashes, so it is code1 followed by the machine
                    ' part. authenticate later removes the box code from it to get that part back.
                    code2 = code2.Replace("-", "")

                    ' The table is emptied before the insert so it never holds more than this one
                    ' row. authenticate reads boxcode and fullcode with ExecuteScalar, which sees
                    ' only the first row.
                    com.CommandText = "delete from user_data"
                    com.ExecuteNonQuery()
                    ' com is shared by the whole form, so parameters are cleared before and after
                    ' each parameterised statement. This stops a leftover @code or @boxcode from
                    ' binding to another command.
                    com.Parameters.Clear()
                    com.CommandText = "insert into user_data values (newid(),@boxcode,@fullcode,getdate())"
                    com.Parameters.AddWithValue("@boxcode", code1)
                    com.Parameters.AddWithValue("@fullcode", code2)
                    com.ExecuteNonQuery()
                    com.Parameters.Clear()
                    ' Box codes exactly nine characters long that start with "113" also replace
                    ' the whole database file with ezaimport.kmn from the current directory, which
                    ' is then deleted.
                    If code1.Substring(0, 3) = "113" And code1.Length = 9 Then
                        Dim kmnloc = Environment.CurrentDirectory & "\ezaimport.kmn"
                        Dim sdfloc = Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\food_cost_xl.sdf"
                        ' The connection is closed so the .sdf file is not held open while
                        ' File.Copy overwrites it. It is reopened before the next command on com.
                        con.Close()
                        System.IO.File.Copy(kmnloc, sdfloc, True)
                        System.IO.File.Delete(Environment.CurrentDirectory & "\ezaimport.kmn")
                        con.Open()
                        ' The copied file replaced the database that held the row inserted above,
                        ' so the same activation row is written again into the new file.
                        com.Parameters.Clear()
                        com.CommandText = "insert into user_data values (newid(),@boxcode,@fullcode,getdate())"
                        com.Parameters.AddWithValue("@boxcode", code1)
                        com.Parameters.AddWithValue("@fullcode", code2)
                        com.ExecuteNonQuery()
                        com.Parameters.Clear()
                        Label39.Text = Label39.Text & "."
                    End If
                    ' The handler changes no activation labels itself; the new state shows only
                    ' after the restart the message asks for.
                    MsgBox("Μόλις ενεργοποιήσατε το Κοστολόγιο με...Νού ® με τα παρακάτω στοιχεία: " & vbNewLine & vbNewLine & " Κωδικός : " & code1 & vbNewLine & vbNewLine & "Πρέπει να επανεκκινήσετε το Κοστολόγιο με...Νού! για να ξεκινήσετε να το χρησιμοποιείτε. Ευχαριστούμε!", MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")

                End If
            Else
                    MsgBox("Ο κωδικός που δώσατε δεν έχει τη σωστή μορφή! Παρακαλούμε δώστε τον κωδικό όπως ακριβώς τον λάβατε.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")

            End If
        End If
    End Sub

    Private Sub WEBSITETextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WEBSITETextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Loads how_to.htm from the current working directory into help_browser. If Navigate throws,
    ''' its message is shown instead.
    ''' </summary>
    Private Sub Button61_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Try
            help_browser.Navigate(Environment.CurrentDirectory & "\how_to.htm")

        Catch ex As Exception
            MsgBox("Πρόβλημα με το σύστημα βοήθειας! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")

        End Try

    End Sub

    ''' <summary>
    ''' Loads the online help page into the same help_browser, reporting failures the same way as
    ''' the local page.
    ''' </summary>
    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Try
            help_browser.Navigate("http://www.costing-help.example")

        Catch ex As Exception
            MsgBox("Πρόβλημα με το σύστημα βοήθειας! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")

        End Try
    End Sub

    ''' <summary>
    ''' The refresh icon reloads material categories before materials, in the same
    ''' category-then-items order the other refresh handlers use.
    ''' </summary>
    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        Me.Material_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.material_category)
        Me.MaterialTableAdapter.Fill(Me.Food_cost_xlDataSet.material)


    End Sub

    ''' <summary>
    ''' Deletes, straight in the database, the material whose code Label145 shows, then refills the
    ''' material table so bound controls drop it. Any exception, whatever its cause, ends in the
    ''' same "used in recipes" message.
    ''' </summary>
    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Try
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@code", Label145.Text)
            com.CommandText = "delete from material where code = @code"
            com.ExecuteNonQuery()
            MaterialTableAdapter.Fill(Food_cost_xlDataSet.material)
        Catch ex As Exception
            MsgBox("Το αναλώσιμο δεν μπορεί να διαγραφεί διότι μπορεί να συμμετέχει σε συνταγές! Αφαιρέστε το πρώτα από τις συνταγές!", MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")

        Finally
            com.Parameters.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Each click creates and shows a new non-modal reminder window, so repeated clicks open more
    ''' than one.
    ''' </summary>
    Private Sub Label146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label146.Click
        Dim reminder_opener As New reminder
        reminder_opener.Show()
    End Sub

    ''' <summary>
    ''' Deletes the ingredient whose code is kept in Button64.Tag, but only when no recipe lists it
    ''' in recipe_ingredients. Otherwise it shows the titles of the recipes that use it.
    ''' </summary>
    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim answer As MsgBoxResult
        answer = MsgBox("Να αφαιρεθεί το συστατικό από τη βάση δεδομένων σας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®")
        If answer = MsgBoxResult.Yes Then
            Try
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", Convert.ToString(Button64.Tag))
                ' DISTINCT on code_recipe lists a recipe once even if the ingredient appears on
                ' several of its lines.
                com.CommandText = "select title from recipe where code in (select distinct code_recipe from recipe_ingredients where code_ingredient = @code)"
                Dim reader As SqlCeDataReader = com.ExecuteReader
                Dim str As String = ""
                While reader.Read
                    ' Each pass puts " - " before the whole text built so far and adds the new
                    ' title after a line break. Titles A then B give " - ", newline, "A", then " -
                    ' - ", newline, "A", newline, "B". Only whether str is blank decides the
                    ' branch below.
                    str = " - " & str & vbNewLine & reader.GetString(0)
                End While
                ' The reader is closed before com runs its next command.
                reader.Close()

                If str.Trim = "" Then
                    com.CommandText = "delete from ingredient where code = @code"
                    com.ExecuteNonQuery()
                    Dim result As Integer = 0
                    ' The same @code is used against recipe, so a recipe sharing the deleted
                    ' ingredient's code gets issub = 0. The count of changed rows then chooses
                    ' between the two success messages.
                    com.CommandText = "update recipe set issub = 0 where code = @code"
                    result = com.ExecuteNonQuery

                    IngredientTableAdapter.Fill(Food_cost_xlDataSet.ingredient)


                    If result > 0 Then
                        MsgBox("Το συστατικό σας αφαιρέθηκε επιτυχώς! Επίσης η αντίστοιχη υποσυνταγή μετατράπηκε πια σε κανονική συνταγη!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
                    Else
                        MsgBox("Το συστατικό σας αφαιρέθηκε επιτυχώς!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
                    End If

                Else
                    MsgBox("Το συστατικό συμμετέχει σε συνταγές και πρέπει πρώτα να το αφαιρέσετε από εκεί : " & vbNewLine & vbNewLine & str, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")

                End If


            Catch ex As Exception
                MsgBox("Πρόβλημα με την αφαίρεση του συστατικού! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
            Finally
                ' Runs on success, refusal or error alike, so @code never stays attached to com.
                com.Parameters.Clear()
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Opens a new contact form with its contact_boxcode box filled from Label160.
    ''' </summary>
    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click
        Dim contact_main_form As New contact_us
        contact_main_form.contact_boxcode.Text = Label160.Text
        contact_main_form.Show()
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        TabControl3.SelectedIndex = 4
    End Sub

    Private Sub PictureBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox44.Click
        Me.MenuTableAdapter.Fill(Me.Food_cost_xlDataSet.menu)
        Me.Menu_segmentTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_segment)

    End Sub

    ''' <summary>
    ''' Refills recipes, then moves DataRepeater1 back to the index kept in ui_sel_reccat. The empty
    ''' Catch ignores an index that no longer fits the refilled list.
    ''' </summary>
    Private Sub PictureBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.Click
        Me.Recipe_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe_category)
        Me.RecipeTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe)
        Try
            DataRepeater1.CurrentItemIndex = ui_sel_reccat
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Same as the recipe refresh, restoring ComboBox1 to ui_sel_ingcat after refilling categories
    ''' and ingredients.
    ''' </summary>
    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click
        Me.Ingredient_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient_category)
        Me.IngredientTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient)
        Try
            ComboBox1.SelectedIndex = ui_sel_ingcat
        Catch ex As Exception
        End Try

    End Sub

    Private Sub PictureBox46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox46.Click
        Me.Food_guideTableAdapter.Fill(Me.Food_cost_xlDataSet.food_guide)
    End Sub

    Private Sub PictureBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox47.Click
        Me.PHOTO_GALLERYTableAdapter.Fill(Me.Food_cost_xlDataSet.PHOTO_GALLERY)
    End Sub


    ''' <summary>
    ''' End stops the process at once. Form1_FormClosing, with its confirmation, open-window check
    ''' and backup copies, does not run on this path.
    ''' </summary>
    Private Sub PictureBox56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox56.Click
        Dim exit_conf As MsgBoxResult
        exit_conf = MsgBox("Να κλείσει το Κοστολόγιο με...Νού;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®")
        If exit_conf = MsgBoxResult.Yes Then
            End
        End If

    End Sub

    Private Sub FileSystemWatcher1_Changed(ByVal sender As System.Object, ByVal e As System.IO.FileSystemEventArgs) Handles FileSystemWatcher1.Changed


    End Sub

    ''' <summary>
    ''' Copies the live database file to a .kmn path the user picks. A cancelled dialog or an
    ''' unchanged default name stops before anything is touched.
    ''' </summary>
    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("Θέλετε να δημιουργήσετε αντίγραφο ασφαλείας για τη βάση δεδομένων σας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®")
        If answer = MsgBoxResult.Yes Then
            backupdialog.FileName = "Antigrafo_Asfaleias.kmn"
            If backupdialog.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                MsgBox("Η διαδικασία ακυρώθηκε!", MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")
                Exit Sub
            End If
            Dim userfile As String = backupdialog.FileName
            Dim sdfloc = Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\food_cost_xl.sdf"
            ' Only a name equal to the bare default, with no folder, is refused here.
            If userfile = "Antigrafo_Asfaleias.kmn" Then
                MsgBox("Παρακαλούμε επιλέξτε τοποθεσία για το αρχείο σας!", MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")
                Exit Sub
            End If
            Try
                Try
                    ' The connection is closed so the copy can read the .sdf file. Errors from
                    ' Close and from the reopen below are swallowed.
                    con.Close()
                Catch ex As Exception
                End Try
                ' The third argument true overwrites an existing file at that path.
                System.IO.File.Copy(sdfloc, userfile, True)
                Try
                    con.Open()
                Catch ex As Exception
                End Try
                MsgBox("Το αντίγραφο ασφαλείας σας δημιουργήθηκε με επιτυχία!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
            Catch ex As Exception
                ' On a failed copy the connection is reopened before the message, so later
                ' commands on com still find it open.
                If con.State = ConnectionState.Closed Then con.Open()
                MsgBox("Το αντίγραφο ασφαλείας δεν δημιουργήθηκε! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Restores a backup by copying the chosen file over the database file. This runs only after
    ''' three Yes answers, and the dataset is not reloaded, so a restart is needed.
    ''' </summary>
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("Με την επαναφορά δεδομένων μπορείτε να εισάγετε στο πρόγραμμα ένα αντίγραφο ασφαλείας που έχετε δημιουργήσει παλαιότερα. Μετά την επαναφορά τα δεδομένα που έχετε αυτή τη στιγμή στο Κοστολόγιο με...Νού ® θα χαθούν και θα αντικατασταθούν από αυτά του αντιγράφου ασφαλείας. Να προχωρήσουμε στην αντικατάσταση;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®")
        If answer = MsgBoxResult.Yes Then

            answer = MsgBox("Τα τωρινά σας δεδομένα θα αντικατασταθούν από αυτά του αντιγράφου ασφαλείας, να συνεχίσουμε;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®")
            If answer = MsgBoxResult.Yes Then
                ' "no" marks that no file name was obtained. It changes only if reading
                ' restoredialog.FileName succeeds.
                Dim userfile As String = "no"
                Dim sdfloc = Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\food_cost_xl.sdf"
                restoredialog.FileName = ""
                restoredialog.DefaultExt = "*.kmn"
                If restoredialog.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    MsgBox("Η διαδικασία ακυρώθηκε!", MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ®")
                    Exit Sub
                End If

                Try
                    userfile = restoredialog.FileName
                Catch ex As Exception
                End Try

                If userfile <> "no" Then
                    answer = MsgBox("Είστε σίγουρος/η ότι θέλετε να αντικαταστήσετε τα δεδομένα σας με αυτά του αντιγράφου ασφαλείας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®")
                    If answer = MsgBoxResult.Yes Then
                        Try
                            con.Close()
                        Catch ex As Exception
                        End Try
                        Try
                            ' If the copy fails, the connection is reopened and the handler stops
                            ' before user_data is touched.
                            System.IO.File.Copy(userfile, sdfloc, True)
                        Catch ex As Exception
                            con.Open()
                            MsgBox("Η επαναφορά δεν έγινε! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
                            Exit Sub
                        End Try
                        Try
                            con.Open()
                        Catch ex As Exception
                        End Try

                        ' The user_data copied in with the backup is emptied and rewritten from
                        ' the form's boxcode and fullcode values. When either is "NONE", the table
                        ' is left empty.
                        com.CommandText = "delete from user_data"
                        com.ExecuteScalar()
                        If boxcode = "NONE" Or fullcode = "NONE" Then
                        Else
                            com.Parameters.Clear()
                            com.CommandText = "insert into user_data values (newid(),@boxcode,@fullcode,getdate())"
                            com.Parameters.AddWithValue("@boxcode", boxcode)
                            com.Parameters.AddWithValue("@fullcode", fullcode)
                            com.ExecuteScalar()
                            com.Parameters.Clear()
                        End If

                        MsgBox("Παρακαλούμε επανεκινήστε το Κοστολόγιο με...Νου! ® για να δείτε τα νέα σας δεδομένα.", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")

                    Else
                        MsgBox("Η διαδικασία αντικατάστασης από αντίγραφο ασφαλείας ακυρώθηκε!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")

                    End If
                Else
                    MsgBox("Επιλέξτε σωστά το αρχείο αντιγράφου ασφαλείας το οποίο θέλετε να εισάγετε!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")
                    Exit Sub
                End If

            End If
        End If
    End Sub

    Private Sub Label135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label135.Click
        Try
            System.Diagnostics.Process.Start("mailto:info@costing-help.example")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This and the other LinkLabel handlers below all switch to page 10 of TabControl1 and page 4
    ''' of TabControl3. That is the same inner page Button65 opens; authenticate uses page 3 of it.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        TabControl1.SelectedIndex = 10
        TabControl3.SelectedIndex = 4
    End Sub

    Private Sub LinkLabel22_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        TabControl1.SelectedIndex = 10
        TabControl3.SelectedIndex = 4
    End Sub

    Private Sub LinkLabel23_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        TabControl1.SelectedIndex = 10
        TabControl3.SelectedIndex = 4
    End Sub

    Private Sub DataRepeater2_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataRepeater2.Disposed

    End Sub

    ''' <summary>
    ''' Shows DataRepeater2's item count on Label35 whenever items are added to DataRepeater1.
    ''' Errors are ignored.
    ''' </summary>
    Private Sub DataRepeater1_ItemsAdded(ByVal sender As System.Object, ByVal e As Microsoft.VisualBasic.PowerPacks.DataRepeaterAddRemoveItemsEventArgs) Handles DataRepeater1.ItemsAdded
        Try
            Label35.Text = DataRepeater2.ItemCount & " Συνταγές"

        Catch ex As Exception

        End Try

    End Sub

    Private Sub LinkLabel24_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        TabControl1.SelectedIndex = 10
        TabControl3.SelectedIndex = 4
    End Sub

    Private Sub LinkLabel25_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        TabControl1.SelectedIndex = 10
        TabControl3.SelectedIndex = 4
    End Sub

    Private Sub Clock_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clock_Label.Click
        Dim reminder_opener As New reminder
        reminder_opener.Show()

    End Sub

    Private Sub LinkLabel43_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel43.LinkClicked
        TabControl1.SelectedIndex = 10
        TabControl3.SelectedIndex = 4
    End Sub

    Private Sub Label135_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label135.Click

    End Sub

    Private Sub new_ing_cat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_ing_cat.SelectedIndexChanged
        Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Wipes all menus, recipes, ingredients and materials after three confirmations. It offers a
    ''' backup between the second and third.
    ''' </summary>
    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("Θέλετε να διαγράψετε πλήρως τα υπάρχοντα Μενού, Συνταγές και Συστατικά;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®")
        If answer = MsgBoxResult.Yes Then
            answer = MsgBox("Αν επιλέξετε Ναι, θα διαγραφούν πλήρως όλα τα Μενού, οι Συνταγές και τα Συστατικά, να προχωρήσω;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®")
            If answer = MsgBoxResult.Yes Then
                MsgBox("Συνιστούμε να κάνετε ένα αντίγραφο ασφάλειας των δεδομένων σας προτού προχωρήσετε με τη διαγραφή.", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
                ' PerformClick runs the backup handler with its own prompts. Declining or
                ' cancelling the backup does not stop the deletion, which depends only on the next
                ' answer.
                Button66.PerformClick()
                answer = MsgBox("Το πρόγραμμα θα διαγράψει όλα τα δεδομένα, να προχωρήσω;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®")
                If answer = MsgBoxResult.Yes Then
                    ' Link tables go first (menu_recipes before menu, recipe_ingredients and
                    ' recipe_materials before recipe), then ingredient and material. This way no
                    ' remaining row refers to a row already deleted. Categories and user_data are
                    ' untouched, and the dataset is not refilled.
                    com.CommandText = "Delete from menu_recipes "
                    com.ExecuteNonQuery()
                    com.CommandText = "delete from menu "
                    com.ExecuteNonQuery()
                    com.CommandText = "delete from recipe_ingredients "
                    com.ExecuteNonQuery()
                    com.CommandText = "delete from recipe_materials"
                    com.ExecuteNonQuery()
                    com.CommandText = "delete from recipe "
                    com.ExecuteNonQuery()
                    com.CommandText = "delete from ingredient"
                    com.ExecuteNonQuery()
                    com.CommandText = "delete from material"
                    com.ExecuteNonQuery()
                    MsgBox("Τα δεδομένα Μενού, Συνταγών, Συστατικών και Αναλωσίμων αφαιρέθηκαν από το πρόγραμμα! Αν θέλετε να τα επαναφέρετε, παρακαλούμε κάντε Επαναφορά από αντίγραφο ασφάλειας. Επανεκινήστε το πρόγραμμα για να δείτε τις αλλαγές σας. ", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")

                End If

            End If

        End If


    End Sub

    Private Sub PictureBox59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox59.Click
        Me.MenuTableAdapter.Fill(Me.Food_cost_xlDataSet.menu)
        Me.Menu_segmentTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_segment)
    End Sub

    ''' <summary>
    ''' Mirrors the machine code into Label163 on every change.
    ''' </summary>
    Private Sub web_machine_code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles web_machine_code.TextChanged
        Label163.Text = web_machine_code.Text
    End Sub

    ''' <summary>
    ''' Giving the repeater focus when the pointer enters lets mouse-wheel input, which Windows
    ''' Forms sends to the focused control, scroll it. DataRepeater1 below does the same.
    ''' </summary>
    Private Sub DataRepeater8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataRepeater8.MouseEnter
        DataRepeater8.Focus()
    End Sub

    Private Sub DataRepeater1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataRepeater1.MouseEnter
        DataRepeater1.Focus()
    End Sub

    Private Sub Label168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label168.Click

    End Sub

    ''' <summary>
    ''' Switches to page 3 of TabControl1 and reloads ingredient categories. The next two icons
    ''' switch to pages 2 and 1 the same way.
    ''' </summary>
    Private Sub PictureBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox60.Click
        TabControl1.SelectedIndex = 3
        Me.Ingredient_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient_category)
    End Sub

    Private Sub PictureBox61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox61.Click
        TabControl1.SelectedIndex = 2
        Me.Recipe_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe_category)
    End Sub

    Private Sub PictureBox62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox62.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub WastageTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WastageTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' After confirmation, clears the picture and pushes the empty image into the bound row. Any
    ''' failure, such as a control with no "Image" binding making DataBindings return Nothing, is
    ''' ignored.
    ''' </summary>
    Private Sub PictureBox63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox63.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("Να αφαιρεθεί η φωτογραφία και να αντικατασταθεί με μια κενή;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!")
        If answer = MsgBoxResult.Yes Then
            Try
                PictureBox37.Image = Nothing
                PictureBox37.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row

            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub PictureBox64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox64.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("Να αφαιρεθεί η φωτογραφία και να αντικατασταθεί με μια κενή;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!")
        If answer = MsgBoxResult.Yes Then
            Try
                PicPictureBox.Image = Nothing
                PicPictureBox.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub PictureBox65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox65.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("Να αφαιρεθεί η φωτογραφία και να αντικατασταθεί με μια κενή;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!")
        If answer = MsgBoxResult.Yes Then
            Try
                ' For PicPictureBox5 only the displayed image is cleared; no binding value is
                ' written here.
                PicPictureBox5.Image = Nothing
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub PictureBox66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox66.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("Να αφαιρεθεί η φωτογραφία και να αντικατασταθεί με μια κενή;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!")
        If answer = MsgBoxResult.Yes Then
            Try
                LogoPictureBox1.Image = Nothing
                LogoPictureBox1.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub PictureBox67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox67.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("Να αφαιρεθεί η φωτογραφία και να αντικατασταθεί με μια κενή;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!")
        If answer = MsgBoxResult.Yes Then
            Try
                PictureBox25.Image = Nothing
                PictureBox25.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub new_ing_wastage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_ing_wastage.TextChanged

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click

    End Sub

    ''' <summary>
    ''' Each click, here and on Button70, opens another independent prices window. Form1_FormClosing
    ''' refuses to close while any such window is open.
    ''' </summary>
    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        Dim prices_grid As New ingredients_prices_grid
        prices_grid.Show()
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Dim prices_grid As New ingredients_prices_grid
        prices_grid.Show()

    End Sub
End Class
