' Handles this form's clicks for suppliers, contacts, menus, notebook notes, articles and a food
' guide, plus a few link, mail and calculator helpers. Most handlers follow one of two patterns.
' Some run a direct SQL statement through the shared command object com and then refill the
' matching Food_cost_xlDataSet table through its table adapter, so the bound repeaters show the
' change. Others call Validate, EndEdit on a binding source and the adapter's Update, which writes
' in-place edits back to the database. Row keys are read from labels inside a DataRepeater's
' current item, so whichever item is current decides which row is deleted or linked. Because com
' is shared by every handler, its parameters are cleared before and after each parameterised
' statement.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Data.OleDb


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Creates a supplier row with a fixed category and a key generated here. It then fills the
    ''' supplier table through FillBy, passing that new key as the argument.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim val4 As String
        ' The key is made on the client rather than with newid(), because the same value has to be
        ' passed to FillBy afterwards.
        val4 = System.Guid.NewGuid.ToString()
        com.CommandText = "insert into supplier (code,category) values ('" & val4 & "','87081e39-ff7e-4bad-b308-f7bb3d0e4232')"
        com.ExecuteNonQuery()
        SupplierTableAdapter.FillBy(Food_cost_xlDataSet.supplier, val4)
    End Sub

    ''' <summary>
    ''' Saves supplier edits. Validate pushes pending control input, EndEdit commits the current row
    ''' to the DataTable, and Update writes the changed rows. Both supplier tables are then reloaded
    ''' from the database.
    ''' </summary>
    Private Sub Button9_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Validate()
        Me.SupplierBindingSource.EndEdit()
        Me.SupplierTableAdapter.Update(Me.Food_cost_xlDataSet.supplier)
        ' supplier_combo is refilled after the save, so new or renamed suppliers show up in the
        ' combo lists that read from it.
        Me.Supplier_comboTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier_combo)
        Me.SupplierTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier)

    End Sub

    ''' <summary>
    ''' Has no Handles clause. Button24's click is handled by Button24_Click_1 further down.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.SupplierTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier)
    End Sub

    ''' <summary>
    ''' Lets the user pick an image file for PictureBox25 and writes it into the bound row. A file
    ''' that cannot be read or is not an image throws, and the empty catch leaves the previous
    ''' picture in place without any message.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        Try
            ' Cancel leaves the picture as it was.
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' Reading the bytes into a MemoryStream, instead of calling Image.FromFile, means the
            ' chosen file is not held locked for the lifetime of the image.
            PictureBox25.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            PictureBox25.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves contact edits, then reloads the contact table.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Me.Validate()
        Me.ContactBindingSource.EndEdit()
        Me.ContactTableAdapter.Update(Me.Food_cost_xlDataSet.contact)
        ' The confirmation only appears after Update returns. If Update throws, neither this
        ' message nor the refill that follows runs.
        MsgBox("Οι αλλαγές σας αποθηκεύθηκαν!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
        Me.ContactTableAdapter.Fill(Me.Food_cost_xlDataSet.contact)
    End Sub

    ''' <summary>
    ''' Creates a new menu. It shows a prerequisites note, asks for a title, inserts the menu with a
    ''' server-generated key, reloads the menus and then moves the editing tab to the last repeater
    ''' item.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click

        Dim infomsg As String
        infomsg = "Για να συνθέσετε ένα νέο μενού, πρέπει πρώτα να: " & vbCrLf & _
        " 1." & vbTab & "Μεταβείτε στα «συστατικά» και να καταχωρήσετε τα συστατικά των συνταγών που θα χρησιμοποιήσετε στο μενού σας αν δεν το έχετε κάνει ακόμα " _
        & vbCrLf & _
        " 2." & vbTab & "Μεταβείτε στις «συνταγές» και να συνθέσετε τις συνταγές που θα χρησιμοποιήσετε στο μενού σας αν δεν το έχετε κάνει ακόμα " & _
        vbCrLf & vbCrLf & " Αν έχετε ήδη αποθηκεύσει όλες τις συνταγές που θα χρησιμοποιήσετε στο νέο μενού σας, τότε μπορείτε να συνεχίσετε στην σύνθεση νέου μενού."
        MsgBox(infomsg, MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
        Dim title As String
        title = InputBox("Δώστε το όνομα - τίτλο του καινούριου σας μενού...", "Νέο μενού", "Κοστολόγιο με...Νου! ® - Νέο μενού")
        ' InputBox returns an empty string on Cancel, so Cancel and a cleared title both stop
        ' here. Pressing OK without editing stores the prefilled default title.
        If title = "" Then
            Exit Sub
        Else
            com.Parameters.Clear()
            com.CommandText = "insert into menu (code,title) values (newid(),@title)"
            ' Apostrophes are swapped for backticks before storing, so the stored title never
            ' contains one. For example, a title written as O'Rourke's is saved as O`Rourke`s. The
            ' message below applies the same swap, so it shows the title as stored.
            com.Parameters.AddWithValue("@title", title.Replace("'", "`"))
            ' ExecuteScalar is used for an INSERT. It returns no row here, and its result is
            ' ignored.
            com.ExecuteScalar()
            com.Parameters.Clear()
            Me.MenuTableAdapter.Fill(Me.Food_cost_xlDataSet.menu)
            ' The insert has already run by this point. Any failure while switching tabs or moving
            ' the repeater is swallowed, so the new menu stays in the database.
            Try
                TabControl5.SelectedIndex = 1
                TextBox12.Focus()
                ' Moving to item 0 first makes the index actually change even when the last item
                ' was already current, so CurrentItemIndexChanged fires and the printouts reload.
                ' With a single item, both assignments target index 0.
                DataRepeater8.CurrentItemIndex = 0
                DataRepeater8.CurrentItemIndex = DataRepeater8.ItemCount - 1
                MsgBox("Συμπληρώστε τα στοιχεία του μενού " & title.Replace("'", "`") & " που μόλις δημιουργήσατε!", vbInformation, "Κοστολόγιο με...Νου! ®")
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same image-pick flow as for PictureBox25, applied to the menu picture in PictureBox37.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        Try
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            PictureBox37.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            PictureBox37.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves menu edits without reloading the menu table afterwards.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Me.Validate()
        Me.MenuBindingSource.EndEdit()
        Me.MenuTableAdapter.Update(Me.Food_cost_xlDataSet.menu)
    End Sub

    ''' <summary>
    ''' Reloads both the menu and menu_segment tables from the database, picking up rows changed
    ''' outside this form's bound tables.
    ''' </summary>
    Private Sub PictureBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.Click
        Me.MenuTableAdapter.Fill(Me.Food_cost_xlDataSet.menu)
        Me.Menu_segmentTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_segment)
    End Sub

    ''' <summary>
    ''' Show is modeless, so this form stays usable, and every click opens another instance of the
    ''' window.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        Dim tmf As New menu_segments
        tmf.Show()
    End Sub

    ''' <summary>
    ''' Has no Handles clause. Button28's click is handled by Button28_Click_1, which adds a price
    ''' check before running the same insert. Label105 in DataRepeater8's current item supplies the
    ''' menu code.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myLabel As Label
        myLabel = DataRepeater8.CurrentItem.Controls.Item("Label105")
        com.Parameters.Clear()
        com.CommandText = "insert into menu_recipes (code,code_menu,code_recipe,code_segment) values (newid(),@menu,@recipe,@segment)"
        com.Parameters.AddWithValue("@menu", myLabel.Text)
        ' Convert.ToString turns a missing selection (Nothing) into an empty string instead of
        ' throwing.
        com.Parameters.AddWithValue("@recipe", Convert.ToString(ComboBox6.SelectedValue))
        com.Parameters.AddWithValue("@segment", Convert.ToString(ComboBox7.SelectedValue))
        com.ExecuteScalar()
        com.Parameters.Clear()
    End Sub

    ''' <summary>
    ''' Loads the printout dataset for the menu code shown in Label64, records that code in
    ''' selected_menu and redraws the first report at full-page zoom. Any failure is swallowed.
    ''' </summary>
    Private Sub DataRepeater8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataRepeater8.Click
        Try
            Me.Menu_printoutTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_printout, Label64.Text)
            selected_menu = Label64.Text
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Runs whenever the current menu changes. It refills both the recipe printout and the cost
    ''' printout for the code in Label64 and redraws both viewers. Unlike the Click handler, it has
    ''' no Try and does not update selected_menu.
    ''' </summary>
    Private Sub DataRepeater8_CurrentItemIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataRepeater8.CurrentItemIndexChanged
        Me.Menu_printoutTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_printout, Label64.Text)
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage

        ' ReportViewer2 draws from menu_printout_cost, so it needs its own fill and refresh,
        ' separate from ReportViewer1.
        Me.Menu_printout_costTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_printout_cost, Label64.Text)
        Me.ReportViewer2.RefreshReport()
        Me.ReportViewer2.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
    End Sub


    ''' <summary>
    ''' Adds the recipe selected in ComboBox6 to the current menu, under the segment selected in
    ''' ComboBox7. The addition only happens if the recipe's sell_price is not zero.
    ''' </summary>
    Private Sub Button28_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        com.Parameters.Clear()
        com.CommandText = "select sell_price from recipe where code = @recipe"
        com.Parameters.AddWithValue("@recipe", Convert.ToString(ComboBox6.SelectedValue))
        Dim menu_rec_selected_price As Double
        ' A NULL sell_price gives DBNull and is treated as 0. If no recipe row matches,
        ' ExecuteScalar returns Nothing, which is not DBNull; CDbl(Nothing) then also gives 0.
        ' Both cases are therefore refused below.
        If com.ExecuteScalar Is DBNull.Value Then
            menu_rec_selected_price = 0
        Else
            menu_rec_selected_price = CDbl(com.ExecuteScalar)
        End If
        com.Parameters.Clear()

        ' Only an exact zero blocks the insert. For example, a price of 0 shows the warning and
        ' inserts nothing, while 4.5, or a negative value, is added.
        If menu_rec_selected_price = 0 Then
            MsgBox("Η συνταγή ''" & ComboBox6.Text & "'' έχει τιμή 0 ( μηδέν ) και δε μπορείτε να προσθέσετε συνταγές με μηδενική τιμή σε κάποιο από τα μενού σας!" & vbCrLf & "Παρακαλούμε μεταβείτε στις συνταγές και στη συγκεκριμένη συνταγή και αλλάξτε τη τιμή της για να μπορέσετε να τη προσθέσετε στο μενού σας!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")
        Else
            Dim myLabel As Label
            myLabel = DataRepeater8.CurrentItem.Controls.Item("Label105")
            Dim editindex As Integer
            ' The position is saved because the Fill below rebinds the repeater. The saved index
            ' is written back afterwards so the user stays on the same menu.
            editindex = DataRepeater8.CurrentItemIndex
            com.Parameters.Clear()
            com.CommandText = "insert into menu_recipes (code,code_menu,code_recipe,code_segment) values (newid(),@menu,@recipe,@segment)"
            com.Parameters.AddWithValue("@menu", myLabel.Text)
            com.Parameters.AddWithValue("@recipe", Convert.ToString(ComboBox6.SelectedValue))
            com.Parameters.AddWithValue("@segment", Convert.ToString(ComboBox7.SelectedValue))
            com.ExecuteScalar()
            com.Parameters.Clear()
            Me.MenuTableAdapter.Fill(Me.Food_cost_xlDataSet.menu)
            ' The restore is swallowed if it fails, for example when the saved index no longer
            ' exists after the refill.
            Try
                DataRepeater8.CurrentItemIndex = editindex
            Catch ex As Exception
            End Try
            MsgBox("Η συνταγή ''" & ComboBox6.Text & "'' προστέθηκε στο μενού!", MsgBoxStyle.Information, "Κοστολόγιο με...Νού!")
        End If
    End Sub

    ''' <summary>
    ''' Removes one recipe from a menu. The menu_recipes key comes from Code1Label1 in
    ''' DataRepeater9's current item, and the menu whose printout is reloaded comes from Label105 in
    ''' DataRepeater8's current item.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Dim myLabel As Label
        myLabel = DataRepeater8.CurrentItem.Controls.Item("Label105")

        Dim myLabel1 As Label
        myLabel1 = DataRepeater9.CurrentItem.Controls.Item("Code1Label1")
        com.Parameters.Clear()
        com.CommandText = "delete from menu_recipes where code = @code"
        com.Parameters.AddWithValue("@code", myLabel1.Text)
        com.ExecuteScalar()
        com.Parameters.Clear()
        ' Only the menu_printout table is refilled here. The cost printout and both report viewers
        ' are not refreshed by this handler.
        Me.Menu_printoutTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_printout, myLabel.Text)
    End Sub

    Private Sub DataRepeater9_CurrentItemIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataRepeater9.CurrentItemIndexChanged


    End Sub

    ''' <summary>
    ''' Opens the print dialog for the recipe report currently shown in ReportViewer1.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ReportViewer1.PrintDialog()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' Tab index 1 is the same editing page that Button27_Click switches to after creating a
        ' menu.
        TabControl5.SelectedIndex = 1
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        TabControl5.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Opens a modeless supplier_categories window. The refresh picture below reloads the tables
    ''' afterwards.
    ''' </summary>
    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        Dim tmf As New supplier_categories
        tmf.Show()
    End Sub

    ''' <summary>
    ''' Categories are reloaded first, then suppliers and the supplier combo list, so rows and lists
    ''' read the current category data.
    ''' </summary>
    Private Sub PictureBox148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox148.Click
        Me.Supplier_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier_category)
        Me.SupplierTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier)
        Me.Supplier_comboTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier_combo)
    End Sub

    ''' <summary>
    ''' Same image-pick flow, applied to LogoPictureBox1.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        Try
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            LogoPictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            LogoPictureBox1.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deletes a supplier after a Yes confirmation. Ingredients pointing at the supplier are
    ''' re-pointed first, then the supplier row is removed, and finally the supplier, ingredient and
    ''' material tables are reloaded. The code used in both statements comes from Label142.
    ''' </summary>
    Private Sub Button24_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        If MsgBox("Είστε σίγουροι ότι θέλετε να διαγράψετε το προμηθευτή σας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®") = Microsoft.VisualBasic.MsgBoxResult.Yes Then
            Dim myLabel As Label
            myLabel = DataRepeater6.CurrentItem.Controls.Item("Label70")
            com.Parameters.Clear()
            ' The UPDATE runs before the DELETE, so no ingredient is left holding the deleted
            ' supplier's code. Affected ingredients get the value '0' instead.
            com.CommandText = "update ingredient set supplier = '0' where supplier = @code"
            com.Parameters.AddWithValue("@code", Label142.Text)
            com.ExecuteNonQuery()
            com.Parameters.Clear()

            com.CommandText = "delete from supplier where code = @code"
            com.Parameters.AddWithValue("@code", Label142.Text)
            com.ExecuteNonQuery()
            com.Parameters.Clear()

            Me.SupplierTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier)
            Me.IngredientTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient)
            Me.MaterialTableAdapter.Fill(Me.Food_cost_xlDataSet.material)
        End If
    End Sub

    ''' <summary>
    ''' Inserts a contact in the category selected in ComboBox5 and reloads the table. It then
    ''' selects the last repeater item and focuses TextBox4 for editing.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        com.Parameters.Clear()
        com.CommandText = "insert into contact (code,category) values (newid(),@category)"
        com.Parameters.AddWithValue("@category", Convert.ToString(ComboBox5.SelectedValue))
        com.ExecuteNonQuery()
        com.Parameters.Clear()
        Me.ContactTableAdapter.Fill(Me.Food_cost_xlDataSet.contact)
        Try
            Dim editindex As Integer
            ' If the repeater is empty, ItemCount - 1 is -1. Assigning that throws, and the error
            ' is swallowed.
            editindex = DataRepeater7.ItemCount - 1
            DataRepeater7.CurrentItemIndex = editindex
            TextBox4.Focus()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        Dim tmf As New contact_categories
        tmf.Show()
    End Sub

    Private Sub PictureBox149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox149.Click
        Me.Contact_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.contact_category)
        Me.ContactTableAdapter.Fill(Me.Food_cost_xlDataSet.contact)
    End Sub

    ''' <summary>
    ''' Deletes the contact whose code is in Label72. Unlike the supplier, article and menu deletes,
    ''' it asks for no confirmation.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        com.Parameters.Clear()
        com.CommandText = "delete from contact where code = @code"
        com.Parameters.AddWithValue("@code", Label72.Text)
        com.ExecuteNonQuery()
        com.Parameters.Clear()
        Me.ContactTableAdapter.Fill(Me.Food_cost_xlDataSet.contact)
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ' Passes the day, month and year of the calendar's selection start to FillBy as three
        ' separate integers, so only notes for that date are loaded.
        Me.NotebookTableAdapter.FillBy(Me.Food_cost_xlDataSet.notebook, MonthCalendar1.SelectionStart.Day, MonthCalendar1.SelectionStart.Month, MonthCalendar1.SelectionStart.Year)
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' Reloads every note, clearing the date filter.
        Me.NotebookTableAdapter.Fill(Me.Food_cost_xlDataSet.notebook)
    End Sub

    ''' <summary>
    ''' Deletes the note whose code is in Label76 of DataRepeater10's current item, without
    ''' confirmation, then reloads all notes.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Dim myLabel As Label
        myLabel = DataRepeater10.CurrentItem.Controls.Item("Label76")
        com.Parameters.Clear()
        com.CommandText = "delete from notebook where code = @code"
        com.Parameters.AddWithValue("@code", myLabel.Text)
        com.ExecuteNonQuery()
        com.Parameters.Clear()
        Me.NotebookTableAdapter.Fill(Me.Food_cost_xlDataSet.notebook)
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' The INSERT has no column list, so it relies on notebook having exactly three columns in
        ' the order key, date, text. The date is built without zero padding: month 3, day 5 gives
        ' year-3-5. Full Fill afterwards shows all notes, not just the selected day.
        com.CommandText = "insert into notebook values (newid(),'" & MonthCalendar1.SelectionStart.Year & "-" & MonthCalendar1.SelectionStart.Month & "-" & MonthCalendar1.SelectionStart.Day & "','Νέα σημείωση...')"
        com.ExecuteNonQuery()
        Me.NotebookTableAdapter.Fill(Me.Food_cost_xlDataSet.notebook)
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Me.Validate()
        Me.NotebookBindingSource.EndEdit()
        ' Saves note edits without reloading the notebook table.
        Me.NotebookTableAdapter.Update(Me.Food_cost_xlDataSet.notebook)
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        ' The server clock supplies dateadded, so the date reflects the database host rather than
        ' this machine.
        com.CommandText = "insert into article (code,dateadded) values (newid(),getdate())"
        com.ExecuteNonQuery()
        Me.ArticleTableAdapter.Fill(Me.Food_cost_xlDataSet.article)
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' Deletes the article whose code is in Label86, but only after a Yes answer. The article
        ' table is then reloaded.
        If MsgBox("Να διαγραφεί το άρθρο;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®") = Microsoft.VisualBasic.MsgBoxResult.Yes Then
            Dim myLabel As Label
            myLabel = DataRepeater11.CurrentItem.Controls.Item("Label86")
            com.Parameters.Clear()
            com.CommandText = "delete from article where code = @code"
            com.Parameters.AddWithValue("@code", myLabel.Text)
            com.ExecuteNonQuery()
            com.Parameters.Clear()
            Me.ArticleTableAdapter.Fill(Me.Food_cost_xlDataSet.article)
        End If

    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Dim myLabel As Label
        ' Label87 in the current article item holds the address. Process.Start hands it to the
        ' shell, and any failure to open it is swallowed.
        myLabel = DataRepeater11.CurrentItem.Controls.Item("Label87")
        Try
            System.Diagnostics.Process.Start(myLabel.Text) '<< just a url!
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Try
            System.Diagnostics.Process.Start(TextBox17.Text) '<< just a url!
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' Turns spaces into wildcards. For example, red wine becomes %red%wine%, which matches
        ' text containing those words in that order with anything between them.
        Me.ArticleTableAdapter.FillBy(Me.Food_cost_xlDataSet.article, "%" & TextBox18.Text.Replace(" ", "%") & "%")
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        ' Reloads every article, clearing the search filter.
        Me.ArticleTableAdapter.Fill(Me.Food_cost_xlDataSet.article)
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' Saves article edits without reloading the article table.
        Me.Validate()
        Me.ArticleBindingSource.EndEdit()
        Me.ArticleTableAdapter.Update(Me.Food_cost_xlDataSet.article)
    End Sub

    Private Sub Label86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label86.Click

    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ' Deletes a menu after confirmation. Its menu_recipes rows are removed first, then the
        ' menu row, using the code in Label89. Each statement sits in its own Try, so a failure in
        ' the first still lets the second run.
        If MsgBox("θέλετε να διαγράψετε το μενού σας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®") = Microsoft.VisualBasic.MsgBoxResult.Yes Then
            Try
                com.Parameters.Clear()
                com.CommandText = "delete from menu_recipes where code_menu = @code"
                com.Parameters.AddWithValue("@code", Label89.Text)
                com.ExecuteNonQuery()
            Catch ex As Exception
            End Try
            Try
                com.Parameters.Clear()
                com.CommandText = "delete from menu where code = @code"
                com.Parameters.AddWithValue("@code", Label89.Text)
                com.ExecuteNonQuery()
            Catch ex As Exception
            End Try
            ' This Clear is needed because the second statement's parameter is still attached, and
            ' the Try blocks may have exited early.
            com.Parameters.Clear()
            Me.MenuTableAdapter.Fill(Me.Food_cost_xlDataSet.menu)
        End If

    End Sub
    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
    End Sub

    Private Sub SupplierComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierComboBox1.SelectedIndexChanged

    End Sub

    Private Sub SupplierComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierComboBox1.TextChanged

    End Sub

    ''' <summary>
    ''' TextBox20 and SupplierComboBox mirror each other's supplier code. A value missing from the
    ''' combo list makes the assignment throw, and that error is swallowed.
    ''' </summary>
    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        Try
            SupplierComboBox.SelectedValue = TextBox20.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writing back into TextBox20 raises its TextChanged event once more. That sets the same
    ''' SelectedValue, which changes nothing, so the echo ends after one round.
    ''' </summary>
    Private Sub SupplierComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierComboBox.SelectedIndexChanged
        Try
            TextBox20.Text = SupplierComboBox.SelectedValue
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the address from EMailLinkLabel inside Panel22 of DataRepeater6's current item. A
    ''' mailto: link is handed to the system's default mail program, and any failure is swallowed.
    ''' </summary>
    Private Sub EMailLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles EMailLinkLabel.LinkClicked
        Try
            Dim TextLabel As LinkLabel
            TextLabel = DataRepeater6.CurrentItem.Controls.Item("Panel22").Controls.Item("EMailLinkLabel")
            System.Diagnostics.Process.Start("mailto:" & TextLabel.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Try
            ' Same mailto: launch, using the contact address typed in TextBox10.
            System.Diagnostics.Process.Start("mailto:" & TextBox10.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same per-day filter as Button39 each time the calendar selection moves. Errors
    ''' are swallowed, so browsing dates never raises an error dialog.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        Try
            Me.NotebookTableAdapter.FillBy(Me.Food_cost_xlDataSet.notebook, MonthCalendar1.SelectionStart.Day, MonthCalendar1.SelectionStart.Month, MonthCalendar1.SelectionStart.Year)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This and the next four link handlers have no Handles clause. Each loads a fixed page into an
    ''' embedded WebBrowser control.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        WebBrowser1.Navigate("http://recfoodcooking.org/cvtunits.html")
    End Sub

    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        WebBrowser1.Navigate("http://www.hungrymonster.com/calculators.cfm")

    End Sub

    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        WebBrowser3.Navigate("http://recipes-page.example/page060.html")
    End Sub

    Private Sub LinkLabel24_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        WebBrowser3.Navigate("http://www.mageiremata.gr/wmt/webpages/index.php?lid=1&pid=7")
    End Sub

    Private Sub LinkLabel25_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        WebBrowser3.Navigate("http://www.icookgreek.com/index.asp?a_id=251")

    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Try
            ' Computes value3 × amount ÷ value4, rounded to 2 decimals. For example, 3 × 1 ÷ 7 =
            ' 0.428571… is shown as 0.43. Any conversion or arithmetic failure shows the error
            ' text instead.
            Label45.Text = Math.Round((ComboBox3.SelectedValue * NumericUpDown1.Value) / ComboBox4.SelectedValue, 2)
        Catch ex As Exception
            Label45.Text = "Σφάλμα!"
        End Try
    End Sub

    ''' <summary>
    ''' Same image-pick flow, applied to PictureBox154.
    ''' </summary>
    Private Sub LinkLabel26_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        Try
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            PictureBox154.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            PictureBox154.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Moves to the next food-guide item, then saves and reloads the table. On the last item the
    ''' out-of-range index throws and is swallowed, so the save still runs.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Try
            DataRepeater12.CurrentItemIndex = DataRepeater12.CurrentItemIndex + 1
        Catch ex As Exception
        End Try
        Me.Validate()
        Me.FoodguideBindingSource.EndEdit()
        Me.Food_guideTableAdapter.Update(Me.Food_cost_xlDataSet.food_guide)
        Me.Food_guideTableAdapter.Fill(Me.Food_cost_xlDataSet.food_guide)
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' Adds a placeholder food-guide entry, stamped with the server's current time, then
        ' reloads the table.
        com.CommandText = "insert into food_guide (code,title, crdate) values (newid(),' - Νέο στοιχείο Food Guide', getdate())"
        com.ExecuteNonQuery()
        Me.Food_guideTableAdapter.Fill(Me.Food_cost_xlDataSet.food_guide)
    End Sub

    ''' <summary>
    ''' Deletes the food-guide entry whose code is in Label94, without confirmation.
    ''' </summary>
    Private Sub PictureBox155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox155.Click
        Dim myLabel As Label
        myLabel = DataRepeater12.CurrentItem.Controls.Item("Label94")
        com.Parameters.Clear()
        com.CommandText = "delete from food_guide where code = @code"
        com.Parameters.AddWithValue("@code", myLabel.Text)
        com.ExecuteNonQuery()
        com.Parameters.Clear()
        Me.Food_guideTableAdapter.Fill(Me.Food_cost_xlDataSet.food_guide)
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' Unlike the article search, spaces are kept. For example, red wine only matches that
        ' exact phrase inside the text.
        Me.Food_guideTableAdapter.FillBy1(Me.Food_cost_xlDataSet.food_guide, "%" & TextBox23.Text & "%")

    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ' Reloads every food-guide entry, clearing the search filter.
        Me.Food_guideTableAdapter.Fill(Me.Food_cost_xlDataSet.food_guide)
    End Sub

    Private Sub LinkLabel34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel34.Click
        ' The work is done in Click, not the empty LinkClicked, so clicking anywhere on the label
        ' triggers it. Uri.EscapeDataString percent-encodes the title; for example, a space
        ' becomes %20, and Greek letters become their UTF-8 escapes.
        System.Diagnostics.Process.Start("http://www.google.gr/search?hl=el&source=hp&q=" & Uri.EscapeDataString(TitleLabel4.Text) & "")
    End Sub

    Private Sub LinkLabel34_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked

    End Sub

    Private Sub LinkLabel33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel33.Click
        ' Same title-based lookup as LinkLabel34, sent to the image search page.
        System.Diagnostics.Process.Start("http://images.google.gr/images?hl=el&q=" & Uri.EscapeDataString(TitleLabel4.Text) & "")

    End Sub

    Private Sub LinkLabel33_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked

    End Sub

    Private Sub LinkLabel32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel32.Click
        ' Same title-based lookup, sent to the video search page.
        System.Diagnostics.Process.Start("http://www.youtube.com/results?search_query=" & Uri.EscapeDataString(TitleLabel4.Text) & "")
    End Sub

    Private Sub LinkLabel32_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked

    End Sub

    Private Sub LinkLabel31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel31.Click
        ' Same title-based lookup, sent to a blog search page with an empty page argument.
        System.Diagnostics.Process.Start("http://el.search.wordpress.com/?q=" & Uri.EscapeDataString(TitleLabel4.Text) & "&page=")
    End Sub

    Private Sub LinkLabel31_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked

    End Sub

    Private Sub PictureBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox36.Click
    End Sub

    Private Sub PictureBox143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox143.Click
        ' Switches the main TabControl to index 11 before navigating the browser control hosted
        ' there, so the page loads where the user can see it.
        TabControl1.SelectedIndex = 11
        FOODCAPITAL_BROWSER.Navigate("http://www.foodcapital.gr")
    End Sub

    Private Sub PictureBox158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox158.Click
        ' Opens a new modeless help_base window on every click.
        Dim tmf As New help_base
        tmf.Show()
    End Sub

    Private Sub PictureBox143_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox143.MouseEnter

    End Sub
    Private Sub PictureBox143_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox143.MouseLeave

    End Sub

    Private Sub PictureBox158_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox158.MouseEnter

    End Sub
    Private Sub PictureBox158_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox158.MouseLeave

    End Sub
    ''' <summary>
    ''' Has no Handles clause. When run, it opens a fixed address in the default browser through the
    ''' shell.
    ''' </summary>
    Private Sub Label102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.partner-one.example") '<< just a url!
    End Sub

    ''' <summary>
    ''' Has no Handles clause and mirrors Label102_Click, opening a second fixed address.
    ''' </summary>
    Private Sub Label103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.partner-two.example") '<< just a url!
    End Sub


End Class
