Public Class ingredients_prices_grid

    Private Sub ingredients_prices_grid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lists of the two combo columns are filled before the ingredients they show.
        Me.Ingredient_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient_category)
        Me.Measurement_unitTableAdapter.Fill(Me.Food_cost_xlDataSet.measurement_unit)
        Me.IngredientTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Me.IngredientBindingSource.EndEdit()
        Me.IngredientTableAdapter.Update(Me.Food_cost_xlDataSet.ingredient)
    End Sub

    ' On Mono a combo cell shows its raw value and stores the text picked; these two handlers turn
    ' the code into the title shown and a picked title back into the code.
    Private Sub IngredientDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles IngredientDataGridView.CellFormatting
        Dim found = Lookup(e.ColumnIndex, "code", e.Value, "title")
        If found IsNot Nothing Then e.Value = found : e.FormattingApplied = True
    End Sub

    Private Sub IngredientDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles IngredientDataGridView.CellValueChanged
        If e.RowIndex < 0 Then Exit Sub
        Dim cell = IngredientDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Dim found = Lookup(e.ColumnIndex, "title", cell.Value, "code")
        If found IsNot Nothing Then cell.Value = found
    End Sub

    Private Function Lookup(ByVal column As Integer, ByVal key As String, ByVal value As Object, ByVal wanted As String) As Object
        Dim combo = TryCast(IngredientDataGridView.Columns(column), DataGridViewComboBoxColumn)
        If combo Is Nothing Then Return Nothing
        For Each r As DataRowView In CType(combo.DataSource, BindingSource)
            If Convert.ToString(r(key)) = Convert.ToString(value) Then Return r(wanted)
        Next
        Return Nothing
    End Function
End Class
