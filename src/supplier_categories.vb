''' <summary>
''' Edits supplier categories in a grid bound to the dataset's supplier_category table, which is
''' filled on load. Saving validates, commits the current row edit, writes every pending change
''' through the TableAdapterManager, then refills the supplier table. A new grid row whose first
''' cell is DBNull gets a GUID string key there, and binding-source list changes are routed through
''' grid_row_added together with that RowsAdded handler.
''' </summary>
Public Class supplier_categories

    Private Sub Supplier_categoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Supplier_categoryBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row being edited, or UpdateAll misses its pending changes.
        Me.Supplier_categoryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Food_cost_xlDataSet)
        ' Runs after UpdateAll so the supplier rows reloaded into this form's dataset, through
        ' Form1's adapter, are read after the category changes are stored.
        Form1.SupplierTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier)

    End Sub

    Private Sub supplier_categories_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Supplier_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier_category)

    End Sub

    Private Sub Supplier_categoryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Supplier_categoryDataGridView.CellContentClick

    End Sub

    Private Sub Supplier_categoryDataGridView_RowPrePaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles Supplier_categoryDataGridView.RowPrePaint

    End Sub

    Private Sub Supplier_categoryDataGridView_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles Supplier_categoryDataGridView.RowsAdded
        If Supplier_categoryDataGridView.Rows(e.RowIndex).Cells(0).Value Is System.DBNull.Value Then
            ' Column 0 holds the hidden code key. New rows arrive with DBNull there and get a GUID
            ' string before saving. Loaded rows keep their code.
            Supplier_categoryDataGridView.Rows(e.RowIndex).Cells(0).Value = System.Guid.NewGuid.ToString()
        End If
    End Sub

    Private Sub Supplier_categoryBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Supplier_categoryBindingSource.ListChanged
        ' Passes the grid, the binding source, the change details and the RowsAdded handler to
        ' grid_row_added.
        grid_row_added(Supplier_categoryDataGridView, Supplier_categoryBindingSource, e, AddressOf Supplier_categoryDataGridView_RowsAdded)
    End Sub
End Class
