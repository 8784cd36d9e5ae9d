' Form event handlers for deleting an ingredient and for syncing the supplier drop-down with the
' current material row. All of them reuse the shared command object com, clearing its parameters
' before each new statement so that no stale @code value carries over.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Text
Imports System.Drawing.Drawing2D
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button64_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        If MsgBox("Να αφαιρεθεί το συστατικό από τη βάση δεδομένων σας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νου! ®") = MsgBoxResult.Yes Then
            Try
                ' The button's Tag holds the code of the ingredient to delete.
                Dim code As String = Convert.ToString(Button64.Tag)
                com.Parameters.Clear()
                com.CommandText = "select title from recipe where code in (select distinct code_recipe from recipe_ingredients where code_ingredient = @code)"
                com.Parameters.AddWithValue("@code", code)
                Dim dr As SqlCeDataReader = com.ExecuteReader()
                Dim str1 As String = ""
                ' str1 ends up non-blank whenever at least one recipe uses the ingredient, and
                ' that blocks the delete below.
                While (dr.Read())
                    str1 = " - " & str1 & vbNewLine & dr.GetString(0)
                End While
                dr.Close()
                If str1.Trim = "" Then
                    com.Parameters.Clear()
                    com.CommandText = "delete from ingredient where code = @code"
                    com.Parameters.AddWithValue("@code", code)
                    com.ExecuteNonQuery()
                    Dim i As Integer = 0
                    com.Parameters.Clear()
                    ' This clears the sub-recipe flag on a recipe that has the same code as the
                    ' deleted ingredient; the affected-row count i decides which success message
                    ' is shown.
                    com.CommandText = "update recipe set issub = 0 where code = @code"
                    com.Parameters.AddWithValue("@code", code)
                    i = com.ExecuteNonQuery()
                    com.Parameters.Clear()
                    ' Reloads the ingredient table so the bound controls stop showing the deleted
                    ' row.
                    IngredientTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient)
                    If i > 0 Then
                        MsgBox("Το συστατικό σας αφαιρέθηκε επιτυχώς! Επίσης η αντίστοιχη υποσυνταγή μετατράπηκε πια σε κανονική συνταγη!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
                    Else
                        MsgBox("Το συστατικό σας αφαιρέθηκε επιτυχώς!", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
                    End If
                Else
                    com.Parameters.Clear()
                    ' Lists the recipe titles that still use the ingredient, since it must be
                    ' removed from them first.
                    MsgBox("Το συστατικό συμμετέχει σε συνταγές και πρέπει πρώτα να το αφαιρέσετε από εκεί : " & vbNewLine & vbNewLine & str1, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
                End If
            Catch ex As Exception
                MsgBox("Πρόβλημα με την αφαίρεση του συστατικού! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
            End Try
        End If

    End Sub

    Private Sub PictureBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Opens the address with the system's default handler; any failure to launch is
            ' silently ignored.
            System.Diagnostics.Process.Start("http://www.vendor.example/")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub DataRepeater5_CurrentItemIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataRepeater5.CurrentItemIndexChanged
        Try
            com.Parameters.Clear()
            com.CommandText = "select supplier from material where code = @code"
            ' Label145 carries the code of the material currently shown in the repeater.
            com.Parameters.AddWithValue("@code", Label145.Text)
            SupplierComboBox1.SelectedValue = com.ExecuteScalar
            com.Parameters.Clear()
        Catch ex As Exception
            ' On any query or binding error, the combo box is left with no selection.
            SupplierComboBox1.SelectedIndex = -1
        End Try
    End Sub
End Class
