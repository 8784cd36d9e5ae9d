Imports System.Data.SqlServerCe

Public Class new_material

    ''' <summary>
    ''' Fills the material categories and suppliers when the form opens; the two combos'
    ''' SelectedValue is read on save.
    ''' </summary>
    Private Sub new_material_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Material_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.material_category)
        Me.SupplierTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier)
    End Sub

    ''' <summary>
    ''' Checks the title and cost, inserts one material row with a new GUID code, then closes. A
    ''' failed check shows a message and leaves the form open with nothing written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cost As Double
        ' A title of only spaces counts as empty.
        If TitleTextBox.Text.Trim = "" Then
            MsgBox("Παρακαλούμε δώστε τίτλο για το αναλώσιμο!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")
            Exit Sub
        End If
        ' A comma or a point may separate the decimals.
        If Not Double.TryParse(Unit_costTextBox.Text.Replace(",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, cost) Then
            MsgBox("Το κόστος μονάδας πρέπει να είναι αριθμός!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")
            Exit Sub
        End If

        Using con As New SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("CONSTR").ConnectionString)
            con.Open()
            Dim com As New SqlCeCommand("insert into material (code, category, title, descr, unit_cost, supplier) values (@code, @category, @title, @descr, @unit_cost, @supplier)", con)
            com.Parameters.AddWithValue("@code", Guid.NewGuid.ToString)
            ' Convert.ToString turns a missing selection (Nothing) into an empty string, so the
            ' row is written with an empty category.
            com.Parameters.AddWithValue("@category", Convert.ToString(CategoryComboBox.SelectedValue))
            ' As in the main window's material save, titles and notes never hold a single quote.
            com.Parameters.AddWithValue("@title", TitleTextBox.Text.Replace("'", "`"))
            com.Parameters.AddWithValue("@descr", DescrTextBox.Text.Replace("'", "`"))
            ' The cost parsed above, for example 2.5 from "2,50".
            com.Parameters.AddWithValue("@unit_cost", cost)
            com.Parameters.AddWithValue("@supplier", Convert.ToString(SupplierComboBox.SelectedValue))
            com.ExecuteNonQuery()
        End Using
        ' Reached only after the insert has run.
        Me.Close()
    End Sub
End Class
