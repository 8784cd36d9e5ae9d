''' <summary>
''' Clicking Button1 passes a feed URL to GetRSSFeed, which reads the XML into a DataSet and returns
''' its third inferred table; the handler then appends each row's first column to TextBox1, one per
''' line.
''' </summary>
Public Class Feed_Aggregator

    Dim reader As New System.Xml.XmlTextReader("http://feeds.sampleblog.example/feeds/posts/default")

    Function GetRSSFeed(ByVal strURL As String) As DataTable
        Dim dsRSS As New DataSet
        Dim reader As New System.Xml.XmlTextReader(strURL)
        ' Clearing the resolver keeps external DTDs and entities from being fetched while the feed
        ' is parsed.
        reader.XmlResolver = Nothing
        dsRSS.ReadXml(reader)
        reader.Close()
        ' Throws if the feed yields fewer than three tables.
        Return dsRSS.Tables(2)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dRow As DataRow
        For Each dRow In GetRSSFeed("http://feeds.sampleblog.example/feeds/posts/default").Rows
            ' Text is appended rather than replaced, so repeated clicks accumulate duplicates.
            TextBox1.Text = TextBox1.Text & dRow.Item(0).ToString & vbNewLine
        Next
    End Sub

    Private Sub Feed_Aggregator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
