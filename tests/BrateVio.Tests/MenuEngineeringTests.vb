Imports System.IO
Imports System.Reflection

Public Class MenuEngineeringTests
    Inherits DbTest

    ' Four dishes at 10 € each; cost 5, 6.7, 6.9, 6.1 → contributions 5, 3.3, 3.1, 3.9 (average 3.825); the popularity line is 70 / 4 = 17.5 %.
    Sub New()
        Exec("insert into menu (code, title) values ('m', 'Χειμερινό')")
        Exec("insert into menu_segment (code, title) values ('s', 'Κυρίως')")
        Exec("insert into recipe (code, title, sell_price, PORTION_calc_cost) values ('a', 'Αρνί', 10, 5), ('b', 'Βακαλάος', 10, 6.7), ('c', 'Γεμιστά', 10, 6.9), ('d', 'Ντολμάδες', 10, 6.1)")
        ' All four dishes sit in segment 's' of menu 'm', so that section lists four rows.
        Exec("insert into menu_recipes (code, code_menu, code_recipe, code_segment) values ('1', 'm', 'a', 's'), ('2', 'm', 'b', 's'), ('3', 'm', 'c', 's'), ('4', 'm', 'd', 's')")
    End Sub

    ' Step 1: the menu's section lists its dishes, all selected.
    Private Shared Function Open() As menu_engineering_rep
        Dim f As New menu_engineering_rep
        f.Show()
        ' Menu 'm' is the only row, so selecting item 0 loads its dishes.
        f.ListView3.Items(0).Selected = True
        Return f
    End Function

    ' Step 2: each dish's sales typed into the InputBox its selection opens.
    Private Shared Sub EnterSales(f As menu_engineering_rep, sales As Dictionary(Of String, String))
        ' Each selection opens a prompt answered with that dish's sales, looked up by the recipe
        ' code in SubItems(1); deselecting at once lets the next selection open a fresh prompt.
        For Each item As ListViewItem In f.ListView1.Items
            Ui.Answer(sales(item.SubItems(1).Text))
            item.Selected = True
            item.Selected = False
        Next
    End Sub

    ' Steps 1 to 3: the dishes listed, their sales entered, the report computed; each dish's class.
    Private Shared Function Compute(f As menu_engineering_rep, sales As Dictionary(Of String, String)) As Dictionary(Of String, String)
        f.Button1.PerformClick()
        EnterSales(f, sales)
        f.Button2.PerformClick()
        ' ListView2 pairs each dish title, SubItems(1), with its class, SubItems(2), so the result
        ' maps for example Αρνί to STAR.
        Return f.ListView2.Items.Cast(Of ListViewItem).ToDictionary(Function(i) i.SubItems(1).Text, Function(i) i.SubItems(2).Text)
    End Function

    <Fact>
    Public Sub SalesGiveEachDishItsClassAndTheChartIsSaved()
        Dim jpg = Path.Combine(Dir, "chart.jpg")
        Dim classes = Ui.Run(Function()
                                 Dim f = Open()
                                 ' Sales total 1000: shares 45, 21, 17.2 and 16.8 %; a share of at
                                 ' least 17.5 % is popular and a contribution above 3.825 € is
                                 ' profitable, giving Αρνί STAR, Βακαλάος HORSE, Ντολμάδες PUZZLE
                                 ' and Γεμιστά DOG.
                                 Dim c = Compute(f, New Dictionary(Of String, String) From {{"a", "450"}, {"b", "210"}, {"c", "172"}, {"d", "168"}})
                                 Ui.Answer(jpg)
                                 ' The chart link handler is private, so it is invoked by
                                 ' reflection; the jpg path answers its save prompt.
                                 f.GetType().GetMethod("LinkLabel1_LinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {Nothing, Nothing})
                                 Return c
                             End Function)
        Assert.Equal("STAR", classes("Αρνί"))        ' 45 %, 5 €
        Assert.Equal("HORSE", classes("Βακαλάος"))   ' 21 %, 3.3 €
        Assert.Equal("DOG", classes("Γεμιστά"))      ' 17.2 %, 3.1 €
        Assert.Equal("PUZZLE", classes("Ντολμάδες")) ' 16.8 %, 3.9 €
        Assert.True(New FileInfo(jpg).Length > 0)
    End Sub

    ' A cancelled prompt leaves no figure and a word is no figure: both count as no sales.
    <Fact>
    Public Sub BlankOrWordSalesCountAsNone()
        ' Cancel and πολλά both count as 0, so the total is 618: 450 is 72.8 % and 168 is 27.2 %,
        ' and Ντολμάδες, now popular with 3.9 € above 3.825, becomes STAR.
        Dim classes = Ui.Run(Function() Compute(Open(), New Dictionary(Of String, String) From {{"a", "450"}, {"b", "Cancel"}, {"c", "πολλά"}, {"d", "168"}}))
        Assert.Equal("STAR", classes("Αρνί"))        ' 72.8 %, 5 €
        Assert.Equal("DOG", classes("Βακαλάος"))     ' 0 %, 3.3 €
        Assert.Equal("DOG", classes("Γεμιστά"))      ' 0 %, 3.1 €
        Assert.Equal("STAR", classes("Ντολμάδες"))   ' 27.2 %, 3.9 €
        ' The zero also reaches MER_Store_Table as b's item_sales.
        Assert.Equal(0.0, Scalar("select item_sales from MER_Store_Table where recipe = 'b'"))
    End Sub

    <Fact>
    Public Sub OneDishIsRefused()
        Ui.Run(Sub()
                   Dim f = Open()
                   ' Only row 0 of DataGridView1 stays selected, so Button1 lists no dish and
                   ' shows a single message.
                   f.DataGridView1.ClearSelection()
                   f.DataGridView1.Rows(0).Selected = True
                   f.Button1.PerformClick()
                   Assert.Equal(0, f.ListView1.Items.Count)
               End Sub)
        Assert.Contains("τουλάχιστον δυο πιάτα", Assert.Single(Ui.Seen))
    End Sub

    <Fact>
    Public Sub AllSalesZeroIsRefused()
        Ui.Run(Sub()
                   Dim f = Open()
                   f.Button1.PerformClick()
                   ' No sales are entered, so every dish has 0; Button2 fills no class and writes
                   ' nothing to MER_Store_Table.
                   f.Button2.PerformClick()
                   Assert.Equal(0, f.ListView2.Items.Count)
               End Sub)
        Assert.Contains("Όλες οι πωλήσεις", Assert.Single(Ui.Seen))
        Assert.Equal(0L, Scalar("select count(*) from MER_Store_Table"))
    End Sub
End Class
