Imports System.Data.SqlServerCe

''' <summary>
''' Runs one read query typed in TextBox1 against the CONSTR database and shows its rows in
''' DataGridView1.
''' </summary>
Public Class querytool

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The connection string named CONSTR comes from the config file. Using closes the
            ' connection on every path, including when Fill throws into the Catch below.
            Using con As New SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("CONSTR").ConnectionString)
                con.Open()
                ' The tool only reads: one SELECT statement.
                Dim query As String = TextBox1.Text.Trim.TrimEnd(";"c)
                ' Trailing semicolons were already stripped, so "select * from recipe;" passes. A
                ' semicolon left inside the text, even one inside a quoted literal, sends the
                ' query to the warning instead.
                If query.StartsWith("select", StringComparison.OrdinalIgnoreCase) And Not query.Contains(";") Then
                    Dim dt As New DataTable
                    Dim da As New SqlCeDataAdapter(query, con)
                    da.Fill(dt)
                    DataGridView1.DataSource = dt
                    Label1.Text = dt.Rows.Count & " εγγραφές"
                Else
                    MsgBox("Το εργαλείο εκτελεί μόνο ένα ερώτημα ανάγνωσης (SELECT)!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
        End Try
    End Sub
End Class
