' Edits the ingredient categories in a grid bound through a table adapter, alongside a separate
' SQL Server Compact connection that Load opens from the "CONSTR" setting and FormClosed shuts.
' Saving writes grid changes, stamps a default picture on rows lacking one, then refills both this
' form and Form1. The category with code "0", the sub-recipe category, is guarded: several
' handlers keep the navigator's Delete button off while it is current, and closing the form
' recreates it if missing. New grid rows get a GUID code.
Imports System.Data.SqlServerCe
Imports System.IO
Public Class ing_cats_edit
    Private constr As String = ""
    ''' <summary>
    ''' Built with an empty connection string; Load assigns the configured one before opening, so
    ''' com can only run queries after Load has run.
    ''' </summary>
    Public con As New SqlCeConnection(constr)
    Public com As New SqlCeCommand("", con)
    Private Sub Ingredient_categoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ingredient_categoryBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.Ingredient_categoryBindingSource.EndEdit()
            ' The adapter update comes first so newly added rows exist in the table before the
            ' picture update below touches them.
            Me.Ingredient_categoryTableAdapter.Update(Me.Food_cost_xlDataSet.ingredient_category)
            Dim MS As New MemoryStream
            Dim imageData As Byte()
            ' Throws if PictureBox3 holds no image; the Catch then shows the message, and the
            ' refills after the Try still run.
            PictureBox3.Image.Save(MS, System.Drawing.Imaging.ImageFormat.Jpeg)
            imageData = MS.ToArray
            Dim Param As New SqlCeParameter("pic", imageData)
            com.Parameters.Clear()
            ' Every row whose pic is null gets this JPEG, so any category saved without its own
            ' picture takes PictureBox3's image as its default.
            com.CommandText = "update ingredient_category set pic = @pic where pic is null "
            com.Parameters.Add(Param)
            com.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Δε μπορείτε να διαγράψετε μια κατηγορία συστατικών όταν αυτή περιέχει συστατικά! Παρακαλούμε αφαιρέστε τα συστατικά ή αλλάξτε τη κατηγορία τους και στη συνέχεια διαγράψτε τη κατηγορία. Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")
        End Try
        ' Placed outside the Try so both this form's and Form1's category lists reload from the
        ' database whether or not the save succeeded.
        Me.Ingredient_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient_category)
        Form1.Ingredient_categoryTableAdapter.Fill(Form1.Food_cost_xlDataSet.ingredient_category)
    End Sub

    Private Sub ing_cats_edit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        con.Close()
    End Sub

    Private Sub ing_cats_edit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim sub_cat_exists As Boolean = True
        ' Runs before FormClosed closes con. Parameters left on com from a save stay attached, but
        ' this query does not reference them.
        com.CommandText = "select count(*) from ingredient_category where code = '0'"
        If com.ExecuteScalar Is DBNull.Value Then
            sub_cat_exists = False
        ElseIf com.ExecuteScalar = "0" Then
            sub_cat_exists = False
        Else
            sub_cat_exists = True

        End If
        If sub_cat_exists = False Then

            ' Recreates the sub-recipe category with the fixed code '0', the same code the delete
            ' guards in this form check for.
            com.CommandText = "insert into ingredient_category (code,title) values ('0','Υποσυνταγές')"
            com.ExecuteScalar()

        End If
    End Sub

    Private Sub ing_cats_edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter fills through its own connection, so this works before con is opened.
        Me.Ingredient_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient_category)
        con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("CONSTR").ConnectionString
        con.Open()
    End Sub

    Private Sub Ingredient_categoryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Ingredient_categoryDataGridView.CellContentClick

    End Sub

    Private Sub Ingredient_categoryDataGridView_RowEnter1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Ingredient_categoryDataGridView.RowEnter


    End Sub

    Private Sub Ingredient_categoryDataGridView_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles Ingredient_categoryDataGridView.RowsAdded
        ' Only rows whose first cell is DBNull get a new code; rows already carrying a value keep
        ' it.
        If Ingredient_categoryDataGridView.Rows(e.RowIndex).Cells(0).Value Is DBNull.Value Then
            Ingredient_categoryDataGridView.Rows(e.RowIndex).Cells(0).Value = Guid.NewGuid.ToString
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The image is built from bytes read fully into memory, so it does not depend on the
            ' file staying open.
            PictureBox2.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(OpenFileDialog1.FileName)))
            PictureBox2.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row

            Me.Validate()
            Me.Ingredient_categoryBindingSource.EndEdit()
            ' Saving straight away stores the new picture without waiting for the navigator's save
            ' button.
            Me.Ingredient_categoryTableAdapter.Update(Me.Food_cost_xlDataSet.ingredient_category)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        MsgBox("Μεταβείτε στα εργαλεία -> συμπίεση φωτογραφιών για να μικρύνετε το μέγεθος της φωτογραφίας έτσι ώστε να μην καθυστερεί το Κοστολόγιο με...Νου!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου!")
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        Ingredient_categoryDataGridView.Focus()
    End Sub

    Private Sub Ingredient_categoryDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ingredient_categoryDataGridView.SelectionChanged
        If Ingredient_categoryDataGridView.SelectedRows.Count = 0 Then Return ' Mono clears the selection first and says so
        ' With Option Strict off, the cell value is compared to "0" as text. The sub-recipe row
        ' disables Delete, and any other row re-enables it.
        If Ingredient_categoryDataGridView.SelectedRows(0).Cells(0).Value = "0" Then
            BindingNavigatorDeleteItem.Enabled = False

        Else
            BindingNavigatorDeleteItem.Enabled = True
        End If
    End Sub

    Private Sub Ingredient_categoryDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles Ingredient_categoryDataGridView.UserDeletingRow
        ' This cancels deletion of the code "0" row even when the delete comes from the grid
        ' itself rather than from the navigator button.
        If e.Row.Cells(0).Value = "0" Then
            BindingNavigatorDeleteItem.Enabled = False
            e.Cancel = True

        Else
            BindingNavigatorDeleteItem.Enabled = True

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Reads SelectedRows(0) with no count check, so a row must be selected. Rows with any
        ' other code are deleted by clicking the navigator's Delete button.
        If Ingredient_categoryDataGridView.SelectedRows(0).Cells(0).Value = "0" Then
            BindingNavigatorDeleteItem.Enabled = False


        Else
            BindingNavigatorDeleteItem.Enabled = True
            BindingNavigatorDeleteItem.PerformClick()
        End If
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label2_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles Label2.QueryContinueDrag

    End Sub

    Private Sub Label2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.TextChanged
        ' This runs on every text change, so Delete follows whatever code Label2 currently shows.
        If Label2.Text = "0" Then
            BindingNavigatorDeleteItem.Enabled = False
        Else
            BindingNavigatorDeleteItem.Enabled = True
        End If

    End Sub

    Private Sub Ingredient_categoryBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Ingredient_categoryBindingSource.ListChanged
        grid_row_added(Ingredient_categoryDataGridView, Ingredient_categoryBindingSource, e, AddressOf Ingredient_categoryDataGridView_RowsAdded)
    End Sub

    ' Mono's navigator sets its buttons after the handlers above: Delete stays off on the sub-recipe category.
    Private Sub BindingNavigatorDeleteItem_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.EnabledChanged
        ' If Delete is re-enabled while Label2 shows "0", this turns it off again. That raises
        ' EnabledChanged once more, but the value is already False, so the cycle stops.
        If Label2.Text = "0" Then BindingNavigatorDeleteItem.Enabled = False
    End Sub
End Class
