Imports System.Data.SqlServerCe

Public Class querytool

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Using con As New SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("CONSTR").ConnectionString)
                con.Open()
                If TextBox1.Text.Trim.StartsWith("select", StringComparison.OrdinalIgnoreCase) Then
                    Dim dt As New DataTable
                    Dim da As New SqlCeDataAdapter(TextBox1.Text, con)
                    da.Fill(dt)
                    DataGridView1.DataSource = dt
                    Label1.Text = dt.Rows.Count & " εγγραφές"
                Else
                    Dim com As New SqlCeCommand(TextBox1.Text, con)
                    Label1.Text = com.ExecuteNonQuery() & " εγγραφές επηρεάστηκαν"
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
        End Try
    End Sub
End Class
