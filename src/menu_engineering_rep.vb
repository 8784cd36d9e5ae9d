' Runs a menu engineering report: the user picks menus, then a segment, then recipes, enters how
' many of each recipe sold, and the form stores and scores those sales and plots them. Three
' stages follow in order: ListView3 and ComboBox1 narrow the recipes shown in DataGridView1,
' Button1_Click copies the selected rows into ListView1 for sales entry, and Button2_Click writes
' one MER_Store_Table row per recipe under repguid and derives contribution and popularity with
' SQL updates. generate_data then reads the scored rows back through MER_GRAPH_POINTS and draws a
' ZedGraph quadrant chart. It also lists each dish in ListView2 as DOG, PUZZLE, HORSE or STAR. The
' two ListView2 handlers show the advice text for the chosen class.
Imports ZedGraph
Imports System.Data.SqlServerCe
Public Class menu_engineering_rep

    Dim con As New SqlCeConnection  'The connection. It gets assigned the connection string value in the Form_Load Event.
    Dim com As New SqlCeCommand("", con)
    ''' <summary>
    ''' The mer_id written on every stored row of one report and the key generate_data reads back.
    ''' It is created once per form instance in Load, so Button3 opens a fresh form to start a new
    ''' report.
    ''' </summary>
    Dim repguid As String

    Private m_Rnd As New Random()
    ''' <summary>
    ''' An SQL IN-list fragment of quoted menu codes, such as 'A','B', built by
    ''' ListView3_SelectedIndexChanged and spliced into both recipe queries.
    ''' </summary>
    Public menus As String = ""

    'A Function for Adding data to the Point Pair Lists of the two curves
    Public Function generate_data(ByVal mer_id As String)

        ' Reloads only this report's rows. Button2_Click has already filled the table with the
        ' same key, so the refill gives the same rows.
        MER_GRAPH_POINTSTableAdapter.Fill(Me.Food_cost_xlDataSet.MER_GRAPH_POINTS, mer_id)

        ' Only the first row is read for the two thresholds: column 3 becomes the horizontal line
        ' (y) and column 4 the vertical line (x). Rows(0) throws if the report has no rows.
        Dim average_contribution As Double = Me.Food_cost_xlDataSet.MER_GRAPH_POINTS.Rows(0)(3).ToString
        ' Popularity threshold in percent. The loop below compares each dish's actual_sold
        ' percentage against it.
        Dim popular_sold As Double
        popular_sold = Me.Food_cost_xlDataSet.MER_GRAPH_POINTS.Rows(0)(4).ToString

        'Setup the GraphPane
        With Me.ZGC1.GraphPane

            ' Change the text and family 
            .Title.Text = "Ανάλυση Δημοτικότητας και Κερδοφοράς Κωδικών Μενού ( Menu Engineering Report )"
            .Title.FontSpec.Size = 10.0F

            ' X axis title
            .XAxis.Title.Text = "Δημοτικότητα % Κωδ. Μενού."

            ' Y axis title
            .YAxis.Title.Text = "Συμβολή σε €"

            ' Axis color
            .XAxis.Color = Color.DarkRed
            .YAxis.Color = Color.DarkGreen

            Dim curve1 As LineItem

            ' A vertical line at x = popular_sold, running from the bottom of the chart to the Y
            ' maximum set below (twice the average contribution).
            Dim pointList3 As New PointPairList()
            pointList3.Add(popular_sold, 0)
            pointList3.Add(popular_sold, average_contribution * 2)
            curve1 = .AddCurve("", pointList3, Color.DarkRed)

            Dim curve3 As LineItem

            ' A horizontal line at y = average_contribution across the full 0 to 100 percent X
            ' range. Together with the vertical line it cuts the chart into the four quadrants
            ' used for classification.
            Dim pointList2 As New PointPairList()
            pointList2.Add(0, average_contribution)
            pointList2.Add(100, average_contribution)
            curve3 = .AddCurve("", pointList2, Color.DarkGreen)

            '***** Spawn the Popularity vs Profitability Matrix Strategic Points  (M.E.A.) *******

            ListView2.Items.Clear()

            Dim currentDataRow As DataRow
            Dim textForThisCurrentSumIteration As String

            ' Multiple Point Pair List
            Dim Point_Pair As New PointPairList
            ' Holds each dish name's length in the label loop, where it sets how much of the name
            ' is kept.
            Dim label_length As Long = 0

            ' Adds exactly one point per row, in row order. The label loop depends on this,
            ' because it finds each point's dish name by using the point index as a row index.
            For counter As Integer = 0 To Me.Food_cost_xlDataSet.MER_GRAPH_POINTS.Rows.Count - 1

                currentDataRow = Me.Food_cost_xlDataSet.MER_GRAPH_POINTS.Rows(counter)

                textForThisCurrentSumIteration = currentDataRow.Item(0)

                Dim Actual_Sold As Double = currentDataRow.Item(1)
                Dim Item_Contribution As Double = currentDataRow.Item(2)

                ' Pulls far outliers back inside the plot, whose Y maximum is twice the average.
                ' With an average of 6, a contribution of 15 exceeds 12 and is drawn at 10.8.
                If Item_Contribution > (average_contribution * 2) Then
                    Item_Contribution = (average_contribution * 1.8)
                End If

                ' Same clamp on the X axis. With popular_sold 17.5, a dish at 40 percent exceeds
                ' 35 and is drawn at 31.5.
                If Actual_Sold > (popular_sold * 2) Then
                    Actual_Sold = (popular_sold * 1.8)
                End If

                ' A negative contribution becomes its size as a fraction of the average. With an
                ' average of 6, -3 becomes 0.5, so the dish lands just above zero and below the
                ' average line.
                If Item_Contribution < 0 Then
                    Item_Contribution = (Item_Contribution * -1) / average_contribution
                End If

                If Actual_Sold < 0 Then
                    Actual_Sold = (Actual_Sold * -1) / popular_sold
                End If

                ' Writes one trace line per row with the adjusted coordinates and the raw
                ' thresholds from columns 3 and 4.
                TextBox1.AppendText("x:" + CStr(Actual_Sold) + ", y:" + CStr(Item_Contribution) + "avg_contr:" + currentDataRow(3).ToString + ", popul:" + currentDataRow(4).ToString + vbCrLf)

                Dim listview2Item As New System.Windows.Forms.ListViewItem()

                ' ListView2 columns: subitem 0 is the item itself with empty text, subitem 1 is
                ' the dish name and subitem 2 receives the class tag. The ListView2 handlers read
                ' indexes 1 and 2.
                Dim subitem2 As New ListViewItem.ListViewSubItem(listview2Item, Me.Food_cost_xlDataSet.MER_GRAPH_POINTS.Rows(counter).Item(0).ToString)
                subitem2.ForeColor = Color.Black
                subitem2.Text = Me.Food_cost_xlDataSet.MER_GRAPH_POINTS.Rows(counter).Item(0).ToString
                Dim subitem3 As New ListViewItem.ListViewSubItem(listview2Item, "")

                'the 0 index subitem is the listview1iem itself.
                'we use the other 2 sub items whichare the sun items of the item.
                listview2Item.SubItems.Add(subitem2)
                listview2Item.SubItems.Add(subitem3)

                ' Quadrant rule on the adjusted values: low popularity with low contribution is
                ' DOG, low popularity with high contribution is PUZZLE, high popularity with low
                ' contribution is HORSE, and both high is STAR. A value equal to a threshold
                ' counts as high. With popular_sold 17.5 and an average of 6, a dish at 25 percent
                ' with contribution 4 is a HORSE.
                If Actual_Sold < popular_sold Then

                    If Item_Contribution < average_contribution Then

                        Point_Pair.Add(Actual_Sold, Item_Contribution, 0.0, "DOG")
                        listview2Item.ForeColor = Color.Red
                        listview2Item.SubItems.Item(2).Text = "DOG"
                        ListView2.Items.Add(listview2Item)

                    Else
                        Point_Pair.Add(Actual_Sold, Item_Contribution, 0.0, "PUZZLE")
                        listview2Item.ForeColor = Color.Orange
                        listview2Item.SubItems.Item(2).Text = "PUZZLE"
                        ListView2.Items.Add(listview2Item)

                    End If

                Else

                    If Item_Contribution < average_contribution Then

                        Point_Pair.Add(Actual_Sold, Item_Contribution, 0.0, "HORSE")
                        listview2Item.ForeColor = Color.Blue
                        listview2Item.SubItems.Item(2).Text = "HORSE"
                        ListView2.Items.Add(listview2Item)

                    Else

                        Point_Pair.Add(Actual_Sold, Item_Contribution, 0.0, "STAR")
                        listview2Item.ForeColor = Color.DarkGreen
                        listview2Item.SubItems.Item(2).Text = "STAR"
                        ListView2.Items.Add(listview2Item)

                    End If

                End If

            Next counter

            ' Second pass: one angled text label per plotted point, raised 0.2 Y units above its
            ' point.
            Dim pointPairListLabel As Long = 0
            Dim postfix_label_factor As Double = 0.2

            For pointPairListLabel = 0 To Point_Pair.Count - 1

                Dim scatter As PointPair = Point_Pair.Item(pointPairListLabel)
                ' Uses the point index as a row index, which matches because the loop above added
                ' one point per row in order.
                label_length = Me.Food_cost_xlDataSet.MER_GRAPH_POINTS.Rows(pointPairListLabel).Item(0).ToString.Length
                ' Keeps the integer part of 75 percent of the name and appends "...": a
                ' 20-character name shows 15 characters.
                Dim dish_label As TextObj = New TextObj(Me.Food_cost_xlDataSet.MER_GRAPH_POINTS.Rows(pointPairListLabel).Item(0).ToString.Substring(0, Int(label_length * 0.75)) + "...", scatter.X, scatter.Y + postfix_label_factor, CoordType.AxisXYScale, AlignH.Left, AlignV.Center)
                dish_label.FontSpec.Angle = 45.0F

                ' The label color and suffix follow the point's Tag and match the colors given to
                ' the ListView2 rows.
                If scatter.Tag = "DOG" Then
                    dish_label.FontSpec.FontColor = Color.Red
                    dish_label.Text = dish_label.Text + " = DOG"
                End If

                If scatter.Tag = "PUZZLE" Then
                    dish_label.FontSpec.FontColor = Color.Orange
                    dish_label.Text = dish_label.Text + " = PUZZLE"
                End If

                If scatter.Tag = "HORSE" Then
                    dish_label.FontSpec.FontColor = Color.Blue
                    dish_label.Text = dish_label.Text + " = HORSE"
                End If

                If scatter.Tag = "STAR" Then
                    dish_label.FontSpec.FontColor = Color.DarkGreen
                    dish_label.Text = dish_label.Text + " = STAR"
                End If


                .GraphObjList.Add(dish_label)

                ' A gray caption placed at x 60, y 0.5 in the same GraphObjList as the dish
                ' labels.
                Dim copyright As TextObj = New TextObj("Κοστολόγιο με...Νου! 2010", 60, 0.5)
                copyright.FontSpec.FontColor = Color.Gray
                .GraphObjList.Add(copyright)

            Next pointPairListLabel

            ' The data points: black filled circles with no connecting line, so each dish appears
            ' as a separate marker.
            Dim myCurve As LineItem = .AddCurve("", Point_Pair, Color.Black)
            myCurve.Symbol.Type = ZedGraph.SymbolType.Circle
            myCurve.Symbol.Border.IsVisible = False
            myCurve.Symbol.Fill = New Fill(Color.Black)
            myCurve.Symbol.IsVisible = True
            myCurve.Line.IsVisible = False
            myCurve.Label.IsVisible = True

            ' Fixed maxima make the threshold lines meet inside the plot: X spans 0 to 100 percent
            ' and Y spans up to twice the average, the same bound used by the clamps.
            .XAxis.Scale.Max = 100
            .YAxis.Scale.Max = average_contribution * 2

        End With

        ' Calculate the axis ranges
        Me.ZGC1.AxisChange()

    End Function

    ''' <summary>
    ''' Fills ListView3 with the menus, then opens the connection and creates the report key. The
    ''' adapters and the shared command are all bound to con, so it must be open before any query
    ''' runs.
    ''' </summary>
    Private Sub menu_engineering_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MenuTableAdapter.Fill(Me.Food_cost_xlDataSet.menu)

        For Each i As DataRow In Me.Food_cost_xlDataSet.menu.Rows
            ' Column 0 of a menu row, its code, becomes the item text.
            ' ListView3_SelectedIndexChanged quotes that text into the IN list.
            Dim listview1Item As New System.Windows.Forms.ListViewItem((i(0).ToString))
            Dim subitem2 As New ListViewItem.ListViewSubItem(listview1Item, i(2).ToString)
            listview1Item.SubItems.Add(subitem2)
            ListView3.Items.Add(listview1Item)
        Next

        'Recover the db connection settings from the webconfig xml code in the application settings.
        con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("CONSTR").ConnectionString
        ' Opened once here and kept open for the form's lifetime. The Disposed handler closes it.
        con.Open()

        'Generate Report ID for Saving is SQL Db.
        repguid = Guid.NewGuid.ToString

    End Sub

    Private Sub menu_engineering_rep_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Releases the connection opened in Load when the form is disposed, including the Dispose
        ' call in Button3_Click_1.
        con.Close()
    End Sub

    ''' <summary>
    ''' Segment and recipe tables with their adapters. Their command texts start empty and are set
    ''' just before each Fill.
    ''' </summary>
    Private segs_ds As New DataTable
    Private segs_da As New SqlCeDataAdapter("", con)
    Private recs_ds As New DataTable
    Private recs_da As New SqlCeDataAdapter("", con)

    ''' <summary>
    ''' Reloads the recipe grid for the chosen segment, limited to recipes that belong to the
    ''' selected menus.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        recs_ds.Clear()
        recs_da.SelectCommand.Parameters.Clear()
        recs_da.SelectCommand.Parameters.AddWithValue("@seg", If(TryCast(ComboBox1.SelectedValue, String), ""))
        ' menus must already hold a quoted list built in ListView3_SelectedIndexChanged. The
        ' segment code goes in as a parameter, and an empty string is used when none is selected
        ' or, while the list is bound before its ValueMember is set, the value is still a row.
        recs_da.SelectCommand.CommandText = "select code, title from recipe  where code in (select distinct code_recipe from menu_recipes where code_segment = @seg and code_menu in (" & menus & ") ) " & " order by title "
        recs_da.Fill(recs_ds)
        DataGridView1.DataSource = recs_ds
        ' Selecting every row by default lets Button1 pass its two-row check and carry all recipes
        ' over, unless the user narrows the selection.
        DataGridView1.SelectAll()
    End Sub

    ''' <summary>
    ''' Moves the selected recipes into the sales-entry list and locks the selection stage.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The report compares dishes, so fewer than two selected rows shows a message and stops.
        If DataGridView1.SelectedRows.Count < 2 Then
            MsgBox("Παρακαλούμε επιλέξτε τουλάχιστον δυο πιάτα από τη λίστα σας για να γίνει η σύγκριση!", , "Κοστολόγιο με...Νου!")
            Exit Sub
        End If

        ListView1.Items.Clear()

        ' ListView1 columns: subitem 0 is blank, subitem 1 holds the recipe code (grid cell 0),
        ' subitem 2 holds the title (cell 1) and subitem 3 holds the sales count.
        For Each i As DataGridViewRow In DataGridView1.SelectedRows
            Dim listview1Item As New System.Windows.Forms.ListViewItem
            Dim subitem2 As New ListViewItem.ListViewSubItem(listview1Item, i.Cells(0).Value.ToString)
            Dim subitem3 As New ListViewItem.ListViewSubItem(listview1Item, i.Cells(1).Value.ToString)
            ' The count starts as the text "0", so a recipe the user never edits is stored with
            ' zero sales.
            Dim subitem4 As New ListViewItem.ListViewSubItem(listview1Item, 0)
            listview1Item.SubItems.Add(subitem2)
            listview1Item.SubItems.Add(subitem3)
            listview1Item.SubItems.Add(subitem4)
            ListView1.Items.Add(listview1Item)
        Next

        ' Disables the selection panel and enables the sales panel, then narrows and grays the
        ' finished stage so the user moves forward only.
        SplitContainer1.Panel1.Enabled = False
        SplitContainer2.Panel1.Enabled = True
        SplitContainer1.SplitterDistance = 80
        SplitContainer1.Panel1.BackColor = Color.DarkGray

        For Each i As Control In SplitContainer1.Panel1.Controls
            i.BackColor = Color.DarkGray
            i.ForeColor = Color.Gray
        Next


    End Sub

    ''' <summary>
    ''' Clicking a recipe asks for its sales count and offers the current value as the default. The
    ''' handler also fires when the selection empties, and SelectedItems(0) then throws; the empty
    ''' Catch swallows that case.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        Try
            If ListView1.SelectedItems(0).SubItems(3).Text = "" Then
                ' A cancelled InputBox returns an empty string, which later reads as 0 through
                ' Val.
                ListView1.SelectedItems(0).SubItems(3).Text = InputBox("Πόσα πουλήσατε από τη συνταγή;", "Μηχανική Μενού", 0)
            Else
                ListView1.SelectedItems(0).SubItems(3).Text = InputBox("Πόσα πουλήσατε από τη συνταγή;", "Μηχανική Μενού", ListView1.SelectedItems(0).SubItems(3).Text)
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Stores one row per recipe under repguid, derives every score column with SQL updates over
    ''' those rows, then charts them. The updates run in order because each reads columns written by
    ''' the step before it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim flag As Boolean = False
        For Each i As ListViewItem In ListView1.Items
            ' A report needs at least one non-zero sale. If every sale is zero, all_sales is zero
            ' and the percentage step below divides by it. Val reads a blank or a word as 0 sales.
            If Val(i.SubItems(3).Text) <> 0 Then
                flag = True
            End If
        Next

        If flag = True Then
            ' Total units sold across all listed recipes. It becomes the all_sales denominator for
            ' each dish's popularity percentage.
            Dim overall_sales As Long = 0
            For Each i As ListViewItem In ListView1.Items
                ' The sum is a Long, so entries must be whole numbers.
                overall_sales += Val(i.SubItems(3).Text)
            Next

            ' For each recipe, reads its price and portion cost by code, then inserts a row with
            ' the entered sales.
            For Each i As ListViewItem In ListView1.Items
                com.Parameters.Clear()
                com.Parameters.AddWithValue("@code", i.SubItems(1).Text)
                com.CommandText = "select sell_price from recipe where code = @code"
                Dim sell_price As String = com.ExecuteScalar
                ' Replaces a decimal comma with a dot, so values read back in a comma-decimal
                ' culture are passed in dot form.
                sell_price = sell_price.Replace(",", ".")
                com.CommandText = "select PORTION_calc_cost from recipe where code = @code"
                Dim food_cost As String = com.ExecuteScalar
                food_cost = food_cost.Replace(",", ".")
                ' These parameters are added only after both selects have run, so each select
                ' sends just @code. They are cleared at the top of the next pass.
                com.Parameters.AddWithValue("@item_sales", Val(i.SubItems(3).Text))
                com.Parameters.AddWithValue("@selling_price", sell_price)
                com.Parameters.AddWithValue("@food_cost", food_cost)
                ' newid() gives each stored row its own key, and repguid ties all rows of this
                ' report together.
                com.CommandText = "insert into MER_Store_Table (code,mer_id,mer_date,recipe,item_sales,selling_price,food_cost) values (newid(),'" + repguid + "',getdate(),@code,@item_sales,@selling_price,@food_cost)"
                com.ExecuteNonQuery()
            Next
            com.Parameters.Clear()

            ' Contribution is price minus portion cost, computed in the database for this report's
            ' rows only.
            com.CommandText = "update mer_store_table set contribution = selling_price - food_cost where mer_id = '" + repguid + "'"
            com.ExecuteNonQuery()

            ' Mean contribution across the listed recipes. Contributions of 4, 6 and 8 over three
            ' recipes give 18 / 3 = 6.
            com.CommandText = "select sum(contribution)/" & ListView1.Items.Count & " from mer_store_table where mer_id = '" & repguid & "'"

            Dim average_contribution As String
            ' The sum is NULL when no contributions are present. "0" is then written so the next
            ' update still has a number to store.
            If com.ExecuteScalar Is DBNull.Value Then
                average_contribution = "0"
            Else
                average_contribution = com.ExecuteScalar
                average_contribution = average_contribution.Replace(",", ".")
            End If

            ' The average is written into each row, so generate_data can read it as column 3 of
            ' any row.
            com.CommandText = "update mer_store_table set average_contribution = " + average_contribution + " where mer_id = '" + repguid + "'"
            com.ExecuteNonQuery()

            com.CommandText = "update mer_store_table set contribution_performance = contribution - average_contribution where mer_id = '" + repguid + "'"
            com.ExecuteNonQuery()

            ' The Long total from the loop above is written into each row as the popularity
            ' denominator.
            com.CommandText = "update mer_store_table set all_sales = " & overall_sales & " where mer_id = '" & repguid & "'"
            com.ExecuteNonQuery()

            ' Share of total sales as a percentage: 30 of 120 units sold gives 25.
            com.CommandText = "update mer_store_table set actual_sold = ( item_sales / all_sales ) * 100 where mer_id = '" + repguid + "'"
            com.ExecuteNonQuery()

            ' Popularity threshold per the 70% rule: each dish is expected to reach 70% of an
            ' equal share of sales: 4 dishes store 17.5, 3 dishes 23.33.
            com.CommandText = "update mer_store_table set popular_sold = 70.0 / " & ListView1.Items.Count & " where mer_id = '" & repguid & "'"
            com.ExecuteNonQuery()

            ' Popularity margin: an actual_sold of 25 against a threshold of 17.5 stores 7.5.
            com.CommandText = "update mer_store_table set popularity_performace = actual_sold - popular_sold where mer_id = '" + repguid + "'"
            com.ExecuteNonQuery()

            ' Loads this report's scored rows into the dataset before drawing.
            Me.MER_GRAPH_POINTSTableAdapter.Fill(Me.Food_cost_xlDataSet.MER_GRAPH_POINTS, repguid)
            generate_data(repguid)

            ' Locks both input stages and enables the results panel with the chart.
            SplitContainer1.Panel1.Enabled = False
            SplitContainer2.Panel1.Enabled = False
            SplitContainer2.Panel2.Enabled = True

            ZGC1.Enabled = True

            SplitContainer2.SplitterDistance = 80
            SplitContainer2.Panel1.BackColor = Color.DarkGray

            For Each i As Control In SplitContainer2.Panel1.Controls
                i.BackColor = Color.DarkGray
                i.ForeColor = Color.Gray
            Next

            ' Selects the first classified dish so its advice appears at once. With no rows,
            ' Item(0) throws and the empty Catch skips the selection.
            Try
                ListView2.Focus()
                ListView2.Items.Item(0).Selected = True
            Catch ex As Exception

            End Try
        Else
            MsgBox("Όλες οι πωλήσεις που καταχωρήσατε είναι μηδέν! Τουλάχιστον μια πώληση πρέπει να είναι παραπάνω από μηδέν για να προχωρήσει η αναφορά!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starts a new report by opening a fresh instance, which gets its own repguid in Load, then
    ''' disposing this one, which closes its connection.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim f As New menu_engineering_rep
        f.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the selected dish's name and class in Label11, colored like its row, and fills result
    ''' with the advice text for that class. Clicking empty space leaves no selection;
    ''' SelectedItems(0) then throws and nothing changes.
    ''' </summary>
    Private Sub ListView2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.Click
        Try
            Dim selected_marker As String = ""

            Label11.ForeColor = ListView2.SelectedItems(0).ForeColor
            ' Subitem 2 holds the class tag set in generate_data. It selects one of the four
            ' advice texts below.
            selected_marker = ListView2.SelectedItems(0).SubItems(2).Text
            Label11.Text = ListView2.SelectedItems(0).SubItems(1).Text + " = " + selected_marker

            If selected_marker = "STAR" Then
                result.Text = " Ο κωδικός αυτός του μενού σας είναι επικερδής και έχει ταυτόχρονα μεγάλη ζήτηση. Αυτό σημαίνει ότι είναι ένας άκρος επιτυχημένος κωδικός που τον ζητούν συχνά οι πελάτες και την ίδια ώρα το ποσοστό κέρδους του είναι πάνω του μέσου όρου. Στην περίπτωση αυτή τίποτα δεν πρέπει να αλλάξει σχετικά με τον κωδικό. Η τακτική που πρέπει να ακολουθηθεί πρέπει να στοχεύει στην διατήρηση της καλής απόδοσης του." + vbCrLf + vbCrLf _
                + " Προτεινόμενες ενέργειες: " + vbCrLf + vbCrLf _
                + " 1. Καλή επισήμανση του κωδικού μέσα στο μενού. Τοποθέτηση του κωδικού σε πιο ορατό σημείο στον κατάλογο με πιο έντονα γράμματα. " _
                + " " + vbCrLf + vbCrLf _
                + " 2. Προώθηση του κωδικού κατά την παραγγελία. Η ομάδα των ατόμων που παίρνουν την παραγγελία, μπορεί να αυξήσει τις πωλήσεις με το να προτείνουν τον συγκεκριμένο κωδικό στους πελάτες " _
                + " " + vbCrLf + vbCrLf _
                + "  "

            End If

            If selected_marker = "PUZZLE" Then
                result.Text = " Ο κωδικός αυτός του μενού σας έχει καλό ποσοστό κέρδους που σημαίνει ότι η αναλογία τιμής / κόστους είναι στην σωστή κατεύθυνση και προσφέρει κερδοφορία. Παρόλα αυτά οι πωλήσεις του συγκεκριμένου κωδικού είναι χαμηλότερες από το μέσο όρο που σημαίνει ότι για κάποιο λόγο δεν τον προτιμούν οι πελάτες.  Η τακτική που πρέπει να ακολουθηθεί οφείλει να στοχεύσει στην αύξηση της ζήτησης του.  " + vbCrLf + vbCrLf _
                + " Προτεινόμενες ενέργειες: " + vbCrLf + vbCrLf _
                + " 1. Καλύτερη επισήμανση του κωδικού μέσα στον κατάλογο. Τοποθέτηση του κωδικού σε πιο ορατό σημείο στον κατάλογο με πιο έντονα γράμματα. Πιο ελκυστική περιγραφή των συστατικών της συνταγής. " + vbCrLf + vbCrLf _
                + " 2. Τροποποίηση της συνταγής με καλύτερη παρουσίαση (διαφορετικό γαρνίρισμα, καλύτερο πιάτο / ποτήρι κτλ.)     " + vbCrLf + vbCrLf _
                + " 3. Αλλαγή ονομασίας του κωδικού. Η τροποποίηση του ονόματος σε κάτι πιο ελκυστικό μπορεί να κάνει τον κωδικό πιο δημοφιλή στους πελάτες.  " + vbCrLf + vbCrLf _
                + " 4. Προώθηση του κωδικού κατά την παραγγελία. Η ομάδα των ατόμων που παίρνουν την παραγγελία, μπορεί να αυξήσει τις πωλήσεις με το να προτείνουν τον συγκεκριμένο κωδικό στους πελάτες    " + vbCrLf + vbCrLf _
                + " 5. Μείωση της τιμής. Κάνοντας έναν κωδικό πιο οικονομικά προσιτό στους πελάτες, έχει συνήθως άμεση επίπτωση στην ζήτηση του. Η μείωση της τιμής πρέπει να γίνει μόνο εφόσον το ποσοστό κέρδους που προκύπτει από την νέα τιμή παραμένει ίσο ή περισσότερο από τον μέσο όρο του ποσοστού κέρδους των άλλων κωδικών, έτσι ώστε να παραμείνει κερδοφόρος.    " + vbCrLf + vbCrLf _
                + "  "
            End If

            If selected_marker = "DOG" Then
                result.Text = " Ο κωδικός μενού αυτός έχει χαμηλή ζήτηση και ταυτόχρονα χαμηλό ποσοστό κέρδους. Δυστυχώς για έναν κωδικό που η δημοτικότητα και ταυτόχρονα η κερδοφορία του είναι τόσο χαμηλή, η τακτική που συνηθίζεται είναι η απομάκρυνση του από τον κατάλογο. " + vbCrLf + vbCrLf _
                + " Προτεινόμενες ενέργειες: " + vbCrLf + vbCrLf _
                + " 1. Αφαίρεση του κωδικού από το μενού. Η απόδοση του κωδικού είναι εξαιρετικά δύσκολο να βελτιωθεί αφού η αύξηση της τιμής για να βελτιωθεί το ποσοστό κέρδους θα μειώσει ακόμα περισσότερο την ζήτησή του. Επίσης οι ενέργειες προβολής του κωδικού για την αύξηση της ζήτησης θα κάνουν κακό στην κερδοφορία του εστιατορίου αφού το ποσοστό κέρδους του κωδικού είναι κάτω του μέσου όρου.  " + vbCrLf + vbCrLf _
                + " 2. Αύξηση της τιμής του κωδικού μενού. Εάν για κάποιο λόγο υπάρχουν άλλοι λόγοι που απαιτούν την διατήρηση του κωδικού αυτού στο μενού, τότε η αύξηση την τιμής επιβάλλεται για να πάψει τουλάχιστον να ζημιώνεται το εστιατόριο από τις πωλήσεις του συγκεκριμένου κωδικού.  " + vbCrLf + vbCrLf _
                + "  "
            End If

            If selected_marker = "HORSE" Then
                result.Text = " Ο κωδικός αυτός του μενού σας έχει μεγάλη ζήτηση αλλά το ποσοστό κέρδους του είναι κάτω του μέσου όρου που σημαίνει ότι η αναλογία τιμής/κόστους δεν εξυπηρετεί τους σκοπούς υγιούς κερδοφορίας για το εστιατόριο / μπαρ. Αυτό σημαίνει ότι η τακτική που πρέπει να ακολουθηθεί οφείλει να στοχεύσει στην αύξηση του ποσοστού κέρδους του κωδικού.   " + vbCrLf + vbCrLf _
                + " Προτεινόμενες ενέργειες: " + vbCrLf + vbCrLf _
                + " 1. Σταδιακή αύξηση της τιμής. Η αύξηση της τιμής του κωδικού εάν γίνει προσεκτικά και δεν επηρεάσει αισθητά την σχέση τιμής/ποιότητας στο μυαλό των πελατών και επομένως δεν μειωθεί δραματικά η ζήτηση, θα κάνει τον κωδικό μενού πιο επικερδή. " + vbCrLf + vbCrLf _
                + " 2. Αλλαγή θέσης του κωδικού στο μενού. Εφόσον ο κωδικός μενού έχει μεγάλη ζήτηση, η θέση του στο μενού μπορεί να αλλάξει σε μια λιγότερο ορατή, τοποθετώντας ένα πιο κερδοφόρο κωδικό με λιγότερη ζήτηση (PUZZLE) στην θέση του. " + vbCrLf

            End If

            ' The same closing note is appended after whichever class text was set.
            result.Text += vbCrLf + vbCrLf

            result.Text += "Η ανάλυση έχει γίνει βασισμένη στην θεωρία Menu Engineering Analysis  όπως αυτή αποδόθηκε στο «Restaurant operations management: principles and practices / Jack D. Ninemeier, David K. Hayes. 1st ed.' Pearson Prentice Hall. "
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the advice in step with keyboard selection and with the first-row selection made in
    ''' Button2_Click. It builds the same label and text as the Click handler. It also fires while
    ''' the old row is being deselected; that call throws on SelectedItems(0) and is swallowed.
    ''' </summary>
    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.SelectedIndexChanged
        Try
            Dim selected_marker As String = ""

            Label11.ForeColor = ListView2.SelectedItems(0).ForeColor
            selected_marker = ListView2.SelectedItems(0).SubItems(2).Text
            Label11.Text = ListView2.SelectedItems(0).SubItems(1).Text + " = " + selected_marker

            If selected_marker = "STAR" Then
                result.Text = " Ο κωδικός αυτός του μενού σας είναι επικερδής και έχει ταυτόχρονα μεγάλη ζήτηση. Αυτό σημαίνει ότι είναι ένας άκρος επιτυχημένος κωδικός που τον ζητούν συχνά οι πελάτες και την ίδια ώρα το ποσοστό κέρδους του είναι πάνω του μέσου όρου. Στην περίπτωση αυτή τίποτα δεν πρέπει να αλλάξει σχετικά με τον κωδικό. Η τακτική που πρέπει να ακολουθηθεί πρέπει να στοχεύει στην διατήρηση της καλής απόδοσης του." + vbCrLf + vbCrLf _
                + " Προτεινόμενες ενέργειες: " + vbCrLf + vbCrLf _
                + " 1. Καλή επισήμανση του κωδικού μέσα στο μενού. Τοποθέτηση του κωδικού σε πιο ορατό σημείο στον κατάλογο με πιο έντονα γράμματα. " _
                + " " + vbCrLf + vbCrLf _
                + " 2. Προώθηση του κωδικού κατά την παραγγελία. Η ομάδα των ατόμων που παίρνουν την παραγγελία, μπορεί να αυξήσει τις πωλήσεις με το να προτείνουν τον συγκεκριμένο κωδικό στους πελάτες " _
                + " " + vbCrLf + vbCrLf _
                + "  "

            End If

            If selected_marker = "PUZZLE" Then
                result.Text = " Ο κωδικός αυτός του μενού σας έχει καλό ποσοστό κέρδους που σημαίνει ότι η αναλογία τιμής / κόστους είναι στην σωστή κατεύθυνση και προσφέρει κερδοφορία. Παρόλα αυτά οι πωλήσεις του συγκεκριμένου κωδικού είναι χαμηλότερες από το μέσο όρο που σημαίνει ότι για κάποιο λόγο δεν τον προτιμούν οι πελάτες.  Η τακτική που πρέπει να ακολουθηθεί οφείλει να στοχεύσει στην αύξηση της ζήτησης του.  " + vbCrLf + vbCrLf _
                + " Προτεινόμενες ενέργειες: " + vbCrLf + vbCrLf _
                + " 1. Καλύτερη επισήμανση του κωδικού μέσα στον κατάλογο. Τοποθέτηση του κωδικού σε πιο ορατό σημείο στον κατάλογο με πιο έντονα γράμματα. Πιο ελκυστική περιγραφή των συστατικών της συνταγής. " + vbCrLf + vbCrLf _
                + " 2. Τροποποίηση της συνταγής με καλύτερη παρουσίαση (διαφορετικό γαρνίρισμα, καλύτερο πιάτο / ποτήρι κτλ.)     " + vbCrLf + vbCrLf _
                + " 3. Αλλαγή ονομασίας του κωδικού. Η τροποποίηση του ονόματος σε κάτι πιο ελκυστικό μπορεί να κάνει τον κωδικό πιο δημοφιλή στους πελάτες.  " + vbCrLf + vbCrLf _
                + " 4. Προώθηση του κωδικού μενού κατά την παραγγελία. Η ομάδα των ατόμων που παίρνουν την παραγγελία, μπορεί να αυξήσει τις πωλήσεις με το να προτείνουν τον συγκεκριμένο κωδικό στους πελάτες    " + vbCrLf + vbCrLf _
                + " 5. Μείωση της τιμής. Κάνοντας έναν κωδικό πιο οικονομικά προσιτό στους πελάτες, έχει συνήθως άμεση επίπτωση στην ζήτηση του. Η μείωση της τιμής πρέπει να γίνει μόνο εφόσον το ποσοστό κέρδους που προκύπτει από την νέα τιμή παραμένει ίσο ή περισσότερο από τον μέσο όρο του ποσοστού κέρδους των άλλων κωδικών, έτσι ώστε να παραμείνει κερδοφόρος.    " + vbCrLf + vbCrLf _
                + "  "
            End If

            If selected_marker = "DOG" Then
                result.Text = " Ο κωδικός μενού αυτός έχει χαμηλή ζήτηση και ταυτόχρονα χαμηλό ποσοστό κέρδους. Δυστυχώς για έναν κωδικό που η δημοτικότητα και ταυτόχρονα η κερδοφορία του είναι τόσο χαμηλή, η τακτική που συνηθίζεται είναι η απομάκρυνση του από τον κατάλογο. " + vbCrLf + vbCrLf _
                + " Προτεινόμενες ενέργειες: " + vbCrLf + vbCrLf _
                + " 1. Αφαίρεση του κωδικού από το μενού. Η απόδοση του κωδικού είναι εξαιρετικά δύσκολο να βελτιωθεί αφού η αύξηση της τιμής για να βελτιωθεί το ποσοστό κέρδους θα μειώσει ακόμα περισσότερο την ζήτησή του. Επίσης οι ενέργειες προβολής του κωδικού για την αύξηση της ζήτησης θα κάνουν κακό στην κερδοφορία του εστιατορίου αφού το ποσοστό κέρδους του κωδικού είναι κάτω του μέσου όρου.  " + vbCrLf + vbCrLf _
                + " 2. Αύξηση της τιμής του κωδικού. Εάν για κάποιο λόγο υπάρχουν άλλοι λόγοι που απαιτούν την διατήρηση του κωδικού αυτού στο μενού, τότε η αύξηση την τιμής επιβάλλεται για να πάψει τουλάχιστον να ζημιώνεται το εστιατόριο από τις πωλήσεις του συγκεκριμένου κωδικού.  " + vbCrLf + vbCrLf _
                + "  "
            End If

            If selected_marker = "HORSE" Then
                result.Text = " Ο κωδικός αυτός του μενού σας έχει μεγάλη ζήτηση αλλά το ποσοστό κέρδους του είναι κάτω του μέσου όρου που σημαίνει ότι η αναλογία τιμής/κόστους δεν εξυπηρετεί τους σκοπούς υγιούς κερδοφορίας για το εστιατόριο / μπαρ. Αυτό σημαίνει ότι η τακτική που πρέπει να ακολουθηθεί οφείλει να στοχεύσει στην αύξηση του ποσοστού κέρδους του κωδικού.   " + vbCrLf + vbCrLf _
                + " Προτεινόμενες ενέργειες: " + vbCrLf + vbCrLf _
                + " 1. Σταδιακή αύξηση της τιμής. Η αύξηση της τιμής του κωδικού εάν γίνει προσεκτικά και δεν επηρεάσει αισθητά την σχέση τιμής/ποιότητας στο μυαλό των πελατών και επομένως δεν μειωθεί δραματικά η ζήτηση, θα κάνει τον κωδικό πιο επικερδή. " + vbCrLf + vbCrLf _
                + " 2. Αλλαγή θέσης του κωδικού στο μενού. Εφόσον ο κωδικός έχει μεγάλη ζήτηση, η θέση του στο μενού μπορεί να αλλάξει σε μια λιγότερο ορατή, τοποθετώντας ένα πιο κερδοφόρο κωδικό με λιγότερη ζήτηση (PUZZLE) στην θέση του. " + vbCrLf

            End If

            result.Text += vbCrLf + vbCrLf

            result.Text += "Η ανάλυση έχει γίνει βασισμένη στην θεωρία Menu Engineering Analysis  όπως αυτή αποδόθηκε στο «Restaurant operations management: principles and practices / Jack D. Ninemeier, David K. Hayes. 1st ed.' Pearson Prentice Hall. "
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Exports the chart through the ZedGraph control's SaveAs with a JPEG file name. Any
            ' failure is swallowed, so no error is shown.
            Me.ZGC1.SaveAs("Ανάλυση-Δημοτικότητας-Κερδοφορίας.jpg")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SplitContainer2_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Panel1.Paint

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Reselects every recipe row after the user has narrowed the grid selection.
            DataGridView1.SelectAll()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBoxComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBoxComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListView3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView3.Click

    End Sub

    ''' <summary>
    ''' Turns the selected menus into the quoted list in menus, loads the segments found in those
    ''' menus, then loads the recipes of the first segment. Each half has its own Try, so the recipe
    ''' step still runs if the segment step fails.
    ''' </summary>
    Private Sub ListView3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView3.SelectedIndexChanged
        Try
            ' Wraps the list in # markers so the two Replace calls can strip the trailing comma
            ' and the marker. Selecting A and B gives #'A','B',# and then 'A','B'. A quote inside
            ' a code is doubled so the literal stays closed.
            Dim temp As String = "#"
            For Each i As ListViewItem In ListView3.Items
                If i.Selected = True Then
                    temp += "'" + i.Text.Replace("'", "''") + "',"
                End If
            Next
            temp += "#"
            ' With no menu selected, temp stays ##. The segment query then fails inside its Try
            ' after segs_ds was cleared, so the first row read in the second Try also throws.
            temp = temp.Replace("',#", "'").Replace("#'", "'")
            menus = temp

            segs_ds.Clear()
            segs_da.SelectCommand.CommandText = "SELECT [code], [title], [pic], [description] FROM [menu_segment]  where code in (select distinct code_segment from menu_recipes where code_menu in  ( " + menus + " ) ) order by title "
            segs_da.Fill(segs_ds)
            ' Assigning DataSource raises ComboBox1_SelectedIndexChanged before ValueMember is
            ' set. That is why that handler falls back to an empty segment code when SelectedValue
            ' is not a String.
            ComboBox1.DataSource = segs_ds
            ComboBox1.ValueMember = segs_ds.Columns(0).ColumnName
            ComboBox1.DisplayMember = segs_ds.Columns(1).ColumnName
            DataGridView1.SelectAll()
        Catch ex As Exception
        End Try
        ' Loads the recipes for the first segment directly, since the combo box event above ran
        ' without a usable segment value.
        Try
            recs_ds.Clear()
            recs_da.SelectCommand.Parameters.Clear()
            ' The first segment row's code, which matches the item the combo box shows after
            ' binding.
            recs_da.SelectCommand.Parameters.AddWithValue("@seg", segs_ds.Rows(0)(0).ToString)
            recs_da.SelectCommand.CommandText = "select code, title from recipe  where code in (select distinct code_recipe from menu_recipes where code_segment = @seg and code_menu in (" + menus + ") )  order by title "
            recs_da.Fill(recs_ds)
            DataGridView1.DataSource = recs_ds
            DataGridView1.SelectAll()
        Catch ex As Exception
        End Try
    End Sub
End Class
