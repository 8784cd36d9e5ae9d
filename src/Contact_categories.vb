Public Class contact_categories
    Private Sub Contact_categoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Contact_categoryBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending edits of the current row into the DataSet; otherwise
        ' UpdateAll would not save them.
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
        ' Column 0 is bound to "code". Rows filled from the database already have one, so only new
        ' blank rows get a fresh GUID string.
        If Contact_categoryDataGridView.Rows(e.RowIndex).Cells(0).Value Is DBNull.Value Then
            Contact_categoryDataGridView.Rows(e.RowIndex).Cells(0).Value = Guid.NewGuid.ToString()
        End If
    End Sub

    ' Mono's grid raises no RowsAdded for its data source's rows and shows a committed new row twice; AddNew keeps the position.
    Private Sub Contact_categoryBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Contact_categoryBindingSource.ListChanged
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded Then Return
        If Contact_categoryDataGridView.Rows.Count > Contact_categoryBindingSource.Count Then
            Contact_categoryBindingSource.ResetBindings(False)
        Else
            Contact_categoryDataGridView_RowsAdded(Contact_categoryDataGridView, New DataGridViewRowsAddedEventArgs(e.NewIndex, 1))
            Contact_categoryBindingSource.Position = e.NewIndex
        End If
    End Sub

End Class
