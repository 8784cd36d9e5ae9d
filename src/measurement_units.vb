Public Class measurement_units

    Private Sub measurement_units_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Measurement_unitTableAdapter.Fill(Me.Food_cost_xlDataSet.measurement_unit)
    End Sub

    Private Sub Measurement_unitBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Measurement_unitBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.Measurement_unitBindingSource.EndEdit()
            Me.Measurement_unitTableAdapter.Update(Me.Food_cost_xlDataSet.measurement_unit)
        Catch ex As Exception
            ' The database refuses to delete a unit that recipe lines still use.
            MsgBox("Δε μπορείτε να αφαιρέσετε μονάδες μέτρησης που χρησιμοποιούνται σε συνταγές! " & _
                    "Παρακαλούμε αλλάξτε πρώτα τη μονάδα στις συνταγές και μετά αφαιρέστε τη!", _
                    Microsoft.VisualBasic.MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")
        End Try
        ' Shows what the database holds, so a refused delete brings the unit back.
        Me.Measurement_unitTableAdapter.Fill(Me.Food_cost_xlDataSet.measurement_unit)
    End Sub

    Private Sub Measurement_unitBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Measurement_unitBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Convert.ToString(Measurement_unitBindingSource(e.NewIndex)("code")) = "" Then
            ' A row added with the navigator gets a GUID string in its code column and becomes the
            ' current row (the grid's RowsAdded is not raised for it on Mono).
            Measurement_unitBindingSource(e.NewIndex)("code") = Guid.NewGuid.ToString
            Measurement_unitBindingSource.Position = e.NewIndex
        End If
    End Sub
End Class
