''' <summary>
''' Edits the material categories table in a grid bound to a dataset, along with a picture field
''' bound to the same rows. Loading fills the table, and the save button writes every pending change
''' back. New rows get a GUID key in their first cell, and binding-list changes pass to
''' grid_row_added with the RowsAdded handler as a callback.
''' </summary>
Public Class material_categories

    Private Sub Material_categoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Material_categoryBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending edit into the current row before UpdateAll; without it, that last
        ' edit would be left out of the save.
        Me.Material_categoryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Food_cost_xlDataSet)

    End Sub

    Private Sub material_categories_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid and picture see data only through Material_categoryBindingSource, which reads
        ' this table.
        Me.Material_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.material_category)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' ReadAllBytes closes the file before decoding, and any error, such as a file that is
            ' not an image, falls to the empty Catch and leaves the picture unchanged.
            PicPictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            PicPictureBox.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Material_categoryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Material_categoryDataGridView.CellContentClick

    End Sub

    Private Sub Material_categoryDataGridView_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles Material_categoryDataGridView.RowsAdded
        ' Only a first cell still holding DBNull gets a new GUID string, so rows that already have
        ' a key keep it.
        If Material_categoryDataGridView.Rows(e.RowIndex).Cells(0).Value Is DBNull.Value Then
            Material_categoryDataGridView.Rows(e.RowIndex).Cells(0).Value = Guid.NewGuid.ToString
        End If

    End Sub

    Private Sub Material_categoryBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Material_categoryBindingSource.ListChanged
        grid_row_added(Material_categoryDataGridView, Material_categoryBindingSource, e, AddressOf Material_categoryDataGridView_RowsAdded)
    End Sub
End Class
