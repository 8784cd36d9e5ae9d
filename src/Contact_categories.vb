''' <summary>
''' Windows Forms editor for contact categories. On load the dataset's contact_category table is
''' filled, and the grid edits it through the binding source. The save button commits pending edits
''' and writes all dataset changes back through the table adapter manager. A new grid row whose
''' first cell is DBNull gets a generated GUID string there.
''' </summary>
Public Class contact_categories
    Private Sub Contact_categoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Contact_categoryBindingNavigatorSaveItem.Click
        ' Validate and EndEdit run before UpdateAll so an edit still open in the grid reaches the
        ' dataset; skipping them would leave that last change unsaved.
        Me.Validate()
        Me.Contact_categoryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Food_cost_xlDataSet)

    End Sub

    Private Sub contact_categories_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Contact_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.contact_category)

    End Sub

    Private Sub Contact_categoryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Contact_categoryDataGridView.CellContentClick

    End Sub

    Private Sub Contact_categoryDataGridView_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles Contact_categoryDataGridView.RowsAdded
        If Contact_categoryDataGridView.Rows(e.RowIndex).Cells(0).Value Is DBNull.Value Then
            ' Only DBNull cells are filled, so rows that already carry an id keep it.
            Contact_categoryDataGridView.Rows(e.RowIndex).Cells(0).Value = Guid.NewGuid.ToString()
        End If
    End Sub

    Private Sub Contact_categoryBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Contact_categoryBindingSource.ListChanged
        grid_row_added(Contact_categoryDataGridView, Contact_categoryBindingSource, e, AddressOf Contact_categoryDataGridView_RowsAdded)
    End Sub

End Class
