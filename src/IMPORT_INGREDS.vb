Imports System.Data.SqlServerCe

''' <summary>
''' Imports ingredients from a text file a spreadsheet can save, one a line: title;unit cost;wastage.
''' Every ingredient goes into the category and cost unit picked in the two combos.
''' </summary>
Public Class IMPORT_INGREDS

    ''' <summary>
    ''' Fills the category and measurement-unit tables of the dataset when the form opens, before
    ''' any import can run; the two combos are read for their SelectedValue on each inserted row.
    ''' </summary>
    Private Sub IMPORT_INGREDS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ingredient_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient_category)
        Me.Measurement_unitTableAdapter.Fill(Me.Food_cost_xlDataSet.measurement_unit)
    End Sub

    ''' <summary>
    ''' Reads the chosen file, inserts one ingredient row per well-formed line through one open
    ''' connection, then reports the count and the line numbers it skipped. Cancelling the dialog
    ''' does nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        Dim count As Integer = 0
        ' Holds the line numbers as text for the summary message; blank lines are neither counted
        ' nor listed here.
        Dim skipped As New List(Of String)
        Try
            ' Encoding.Default: a BOM decides when there is one, otherwise the system code page a
            ' spreadsheet saves in.
            Dim lines() As String = IO.File.ReadAllLines(OpenFileDialog1.FileName, System.Text.Encoding.Default)
            Using con As New SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("CONSTR").ConnectionString)
                con.Open()
                ' The command is built once; its parameters are cleared and added again for each
                ' line. cost_val_in is always written as 1.
                Dim com As New SqlCeCommand("insert into ingredient (code,category,title,unit_cost,wastage,cost_val_in,cost_in) values (@code,@category,@title,@unit_cost,@wastage,1,@cost_in)", con)
                For i As Integer = 0 To lines.Length - 1
                    If lines(i).Trim = "" Then Continue For
                    Dim f() As String = lines(i).Split(";"c)
                    Dim cost, wastage As Double
                    ' A line is taken only with exactly three fields, a non-empty title and two
                    ' numbers; for example "Flour;0,8;5" gives cost 0.8 and wastage 5, while
                    ' "Flour;0,8" has two fields and is skipped.
                    If f.Length <> 3 OrElse f(0).Trim = "" OrElse Not Num(f(1), cost) OrElse Not Num(f(2), wastage) Then
                        ' i counts from zero, so the file's first line is reported as 1.
                        skipped.Add((i + 1).ToString)
                        Continue For
                    End If
                    com.Parameters.Clear()
                    ' Every row gets a new GUID string as its code, so importing the same file
                    ' twice adds each title again under distinct codes.
                    com.Parameters.Add(New SqlCeParameter("code", Guid.NewGuid.ToString()))
                    com.Parameters.Add(New SqlCeParameter("category", ComboBox1.SelectedValue))
                    com.Parameters.Add(New SqlCeParameter("title", f(0).Trim))
                    com.Parameters.Add(New SqlCeParameter("unit_cost", cost))
                    com.Parameters.Add(New SqlCeParameter("wastage", wastage))
                    com.Parameters.Add(New SqlCeParameter("cost_in", ComboBox2.SelectedValue))
                    com.ExecuteNonQuery()
                    count += 1
                Next
            End Using
        Catch ex As Exception
            ' Any failure ends the import here without the summary; rows inserted before it stay,
            ' since no transaction wraps them.
            MsgBox("Πρόβλημα με την εισαγωγή! Το πρόβλημα είναι : " & ex.Message, MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! ®")
            Exit Sub
        End Try

        Dim msg As String = "Εισήχθησαν " & count & " συστατικά."
        If skipped.Count > 0 Then
            msg &= vbNewLine & "Γραμμές με λάθος μορφή που παραλείφθηκαν : " & String.Join(", ", skipped.ToArray())
        End If
        MsgBox(msg, MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ®")
    End Sub

    ' Numbers with a comma or a dot as decimal separator.
    Private Function Num(ByVal s As String, ByRef v As Double) As Boolean
        ' Commas become dots and parsing uses the invariant culture, so "1,5" and "1.5" both give
        ' 1.5, but "1.234,5" becomes "1.234.5" and fails.
        Return Double.TryParse(s.Trim.Replace(",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, v)
    End Function
End Class
