' Edits recipe categories in a grid bound to the recipe_category table of a dataset, saves them,
' and attaches a picture to the current category. Load fills the table and opens a separate SQL CE
' connection, which FormClosing uses to re-create the built-in category with a fixed code if it is
' missing, then closes. New grid rows get a GUID string as their key. Two handlers work together
' to keep Delete off while Label1 shows the built-in code.
Imports System.Data.SqlServerCe
Imports System.configuration

Public Class Recipe_Categories

    Private Sub Recipe_categoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recipe_categoryBindingNavigatorSaveItem.Click
        Try
            ' Validate and EndEdit push any pending grid or field edit into the dataset first;
            ' without them UpdateAll would not send the row being edited.
            Me.Validate()
            Me.Recipe_categoryBindingSource.EndEdit()
            ' Any failure here, not only deleting a category that still has recipes, shows the
            ' same advice below, followed by the error's own message.
            Me.TableAdapterManager.UpdateAll(Me.Food_cost_xlDataSet)

        Catch ex As Exception
            Dim str As String = " Δεν μπορείτε να διαγράψετε μία κατηγορία συνταγών όταν υπάρχουν συνταγές μέσα σε αυτήν την κατηγορία. Σας προτείνουμε: "
            str += vbCrLf
            str += " 1." & vbTab & "να διαγράψετε κάθε μία από τις συνταγές της κατηγορίας, αν δεν τις χρειάζεστε, μέσα από την σελίδα της ανάλυσης της συνταγής, πρώτα και μετά να διαγράψετε την κατηγορία" & vbCrLf
            str += " 2." & vbTab & "να αλλάξετε την κατηγορία των συνταγών αυτής της κατηγορίας επιλέγοντας μια άλλη μέσα από την σελίδα της ανάλυσης της συνταγής και αφού «αδειάσει» από συνταγές να διαγράψετε την κατηγορία" & vbCrLf
            str += " 3." & vbTab & "να μετονομάσετε απλά την κατηγορία σε μία που επιθυμείτε και να επεξεργαστείτε κατόπιν της συνταγές της κατηγορίας με το νέο όνομα αφαιρώντας και προσθέτοντας συνταγές" & vbCrLf
            str += " Το πρόβλημα είναι : " & ex.Message
            MsgBox(str, MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού ®")
        End Try


    End Sub

    ''' <summary>
    ''' The command is tied to this connection but gets its text only in FormClosing, and the
    ''' connection gets its string only in Load. Both are usable only after Load, and the connection
    ''' stays open for the form's whole life.
    ''' </summary>
    Dim con As New SqlCeConnection
    Dim com As New SqlCeCommand("", con)
    Private Sub Recipe_Categories_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim contains As Boolean = True 'Checked first so that the insert runs only when needed: if the "no category" recipe category exists, it is not inserted again.
        ' A count of the rows holding the built-in category's code, run on the connection opened
        ' in Load.
        com.CommandText = "select count(*) from recipe_category where code = '87ae578d-3436-4b87-bb9a-ee4e1ac35341'"

        ' A null or zero count both mean the row is absent. The comparison with "0" works because
        ' Visual Basic converts between the count and the string.
        If com.ExecuteScalar Is DBNull.Value Then
            contains = False
        ElseIf (com.ExecuteScalar = "0") Then
            contains = False
        Else
            contains = True
        End If

        If Not contains Then
            ' The insert's result is not used; ExecuteScalar only runs the statement here.
            com.CommandText = "insert into recipe_category (code,title) values ('87ae578d-3436-4b87-bb9a-ee4e1ac35341','ι. Υποσυνταγές')"
            com.ExecuteScalar()
        End If
        ' This is the only place that closes the connection opened in Load.
        con.Close()
    End Sub

    Private Sub Recipe_Categories_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The grid is filled through the table adapter, not through con, which is opened
        ' afterwards.
        Me.Recipe_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe_category)

        con.ConnectionString = ConfigurationManager.ConnectionStrings("CONSTR").ConnectionString
        con.Open()


    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Cancel leaves the picture as it was. The file is read whole, so it is not held open
            ' while the picture is shown.
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

            PicPictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            PicPictureBox.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row

            ' Only the category table is saved here, through its own adapter. Any failure,
            ' including a file that is not an image, shows just the error's message.
            Me.Validate()
            Me.Recipe_categoryBindingSource.EndEdit()
            Me.Recipe_categoryTableAdapter.Update(Me.Food_cost_xlDataSet.recipe_category)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Recipe_categoryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Recipe_categoryDataGridView.CellContentClick

    End Sub

    Private Sub Recipe_categoryDataGridView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Recipe_categoryDataGridView.RowEnter

    End Sub

    Private Sub Recipe_categoryDataGridView_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles Recipe_categoryDataGridView.RowsAdded

        ' A new row's first cell is DBNull until set, so it gets a fresh GUID string as its key. A
        ' row that already has a value keeps it, so filling the grid from the table does not
        ' replace existing codes.
        If Recipe_categoryDataGridView.Rows(e.RowIndex).Cells.Item(0).Value Is DBNull.Value Then
            Recipe_categoryDataGridView.Rows(e.RowIndex).Cells.Item(0).Value = System.Guid.NewGuid.ToString
        End If

    End Sub

    Private Sub Recipe_categoryBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Recipe_categoryBindingSource.ListChanged
        ' The RowsAdded handler is passed by address, so grid_row_added receives it along with the
        ' grid, the binding source and the list change.
        grid_row_added(Recipe_categoryDataGridView, Recipe_categoryBindingSource, e, AddressOf Recipe_categoryDataGridView_RowsAdded)
    End Sub

    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel2.Paint

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

    End Sub

    Private Sub Recipe_categoryDataGridView_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles Recipe_categoryDataGridView.RowsRemoved

    End Sub

    Private Sub Recipe_categoryDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Recipe_categoryDataGridView.SelectionChanged

    End Sub

    Private Sub Recipe_categoryDataGridView_UserDeletingRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles Recipe_categoryDataGridView.UserDeletingRow

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.TextChanged
        ' The match is exact. Label1 showing any other text, including an empty string, enables
        ' Delete.
        If Label1.Text = "87ae578d-3436-4b87-bb9a-ee4e1ac35341" Then
            BindingNavigatorDeleteItem.Enabled = False
            'This is the No category category and under no circumstances we must give the opportunity to the user to perform something stupid with it.
        Else
            BindingNavigatorDeleteItem.Enabled = True
        End If

    End Sub

    Private Sub BindingNavigatorDeleteItem_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorDeleteItem.MouseDown

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    ' Mono's navigator sets its buttons after the handlers above: Delete stays off on the built-in category.
    Private Sub BindingNavigatorDeleteItem_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.EnabledChanged
        ' Setting Enabled to False raises this event again, but that second run finds the button
        ' already off, changes nothing and raises no further event, so it does not loop.
        If Label1.Text = "87ae578d-3436-4b87-bb9a-ee4e1ac35341" Then BindingNavigatorDeleteItem.Enabled = False
    End Sub
End Class
