Imports System.IO
Imports System.Reflection

''' <summary>
''' Opens the category editors and similar forms for real. It reaches their private controls through
''' reflection and checks what each save leaves in the database.
''' </summary>
Public Class EditorTests
    Inherits DbTest

    ''' <summary>
    ''' This is the code of the built-in sub-recipe category, which the form must refuse to delete
    ''' and must restore when it closes.
    ''' </summary>
    Private Const SubRecipes As String = "87ae578d-3436-4b87-bb9a-ee4e1ac35341"

    Private Shared Function Ctl(Of T)(f As Form, name As String) As T
        ' The property is looked up by name, including non-public ones. If no property has that
        ' name, GetProperty returns Nothing and the GetValue call throws NullReferenceException.
        Return CType(f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(f), T)
    End Function

    Private Shared Function Source(f As Form) As BindingSource
        ' This takes the first non-public property of type BindingNavigator and returns its
        ' BindingSource. First throws if the form has no such property.
        Return Ctl(Of BindingNavigator)(f, f.GetType().GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic).First(Function(p) p.PropertyType Is GetType(BindingNavigator)).Name).BindingSource
    End Function

    Private Shared Function Open(type As Type) As Form
        Dim f = CType(Activator.CreateInstance(type), Form)
        ' Show raises the form's Load, so the binding source is filled before MoveTo searches it.
        f.Show()
        Return f
    End Function

    Private Shared Sub MoveTo(f As Form, code As String)
        Dim bs = Source(f)
        ' Find matches the "code" column of the bound rows and returns the index that becomes the
        ' current row.
        bs.Position = bs.Find("code", code)
    End Sub

    Private Shared Sub Save(f As Form, table As String)
        ' The button name is built from the table name with its first letter capitalised:
        ' "recipe_category" becomes "Recipe_categoryBindingNavigatorSaveItem".
        Ctl(Of ToolStripButton)(f, table.Substring(0, 1).ToUpper() & table.Substring(1) & "BindingNavigatorSaveItem").PerformClick()
    End Sub

    <Theory>
    <InlineData(GetType(Recipe_Categories), "recipe_category")>
    <InlineData(GetType(material_categories), "material_category")>
    <InlineData(GetType(contact_categories), "contact_category")>
    <InlineData(GetType(menu_segments), "menu_segment")>
    Public Sub EditorAddsSavesAndDeletesACategory(type As Type, table As String)
        ' The first run adds, fills and saves a row. The row's code is only known afterwards, so
        ' it is read back from the table by its title.
        Ui.Run(Sub()
                   Dim f = Open(type)
                   Ctl(Of ToolStripButton)(f, "BindingNavigatorAddNewItem").PerformClick()
                   Dim title = Ctl(Of TextBox)(f, "TitleTextBox")
                   title.Focus()
                   title.Text = "Νέα"
                   Ctl(Of TextBox)(f, "DescriptionTextBox").Focus() ' leaving the box hands its text to the row
                   Save(f, table)
                   f.Close()
               End Sub)
        Dim code = CStr(Scalar("select code from " & table & " where title = 'Νέα'"))
        ' The new row must have been given a GUID code, not a blank or fixed one.
        Assert.True(Guid.TryParse(code, Nothing))
        Ui.Run(Sub()
                   ' A fresh form reloads from the database, so finding the title shows the row
                   ' really was saved.
                   Dim f = Open(type)
                   MoveTo(f, code)
                   Assert.Equal("Νέα", Ctl(Of TextBox)(f, "TitleTextBox").Text)
                   Ctl(Of ToolStripButton)(f, "BindingNavigatorDeleteItem").PerformClick()
                   Save(f, table)
               End Sub)
        ' After the delete and save, no row with that code may remain.
        Assert.Equal(0L, Scalar("select count(*) from " & table & " where code = @p0", code))
    End Sub

    <Theory>
    <InlineData(GetType(Recipe_Categories), "recipe_category", "Δεν μπορείτε να διαγράψετε μία κατηγορία συνταγών")>
    <InlineData(GetType(menu_segments), "menu_segment", "Δε μπορείτε να αφαιρέσετε τμήματα μενού")>
    Public Sub DeletingACategoryInUseShowsTheAdviceAndKeepsIt(type As Type, table As String, message As String)
        ' The category and the segment are both named 'used' and are linked through recipe r and
        ' menu line mr. That way each theory case finds its own row referenced.
        Exec("insert into recipe_category (code, title) values ('used', 'Σε χρήση')")
        Exec("insert into menu_segment (code, title) values ('used', 'Σε χρήση')")
        Exec("insert into recipe (code, category, title) values ('r', 'used', 'Σαλάτα')")
        Exec("insert into menu (code, title) values ('m', 'Μενού')")
        Exec("insert into menu_recipes (code, code_menu, code_recipe, code_segment) values ('mr', 'm', 'r', 'used')")
        Ui.Run(Sub()
                   Dim f = Open(type)
                   MoveTo(f, "used")
                   Ctl(Of ToolStripButton)(f, "BindingNavigatorDeleteItem").PerformClick()
                   Save(f, table)
               End Sub)
        ' The advice is looked for among all texts that Ui.Seen recorded, not just one.
        Assert.Contains(Ui.Seen, Function(s) s.Contains(message))
        Assert.Equal(1L, Scalar("select count(*) from " & table & " where code = 'used'"))
    End Sub

    ' Another window removed the category meanwhile: the save fails, and the message says why.
    <Theory>
    <InlineData(GetType(menu_segments), "menu_segment")>
    <InlineData(GetType(ing_cats_edit), "ingredient_category")>
    Public Sub AFailedSaveShowsItsCause(type As Type, table As String)
        ' The row is inserted before the form loads, so the form's copy starts unchanged.
        Exec("insert into " & table & " (code, title) values ('c', 'Σούπες')")
        Ui.Run(Sub()
                   Dim f = Open(type)
                   MoveTo(f, "c")
                   ' Deleting the row behind the open form's back makes the UPDATE match no row.
                   ' ADO.NET reports this as a concurrency failure with the text checked below.
                   Exec("delete from " & table & " where code = 'c'")
                   ' Editing through the DataRowView marks the row as modified, so the save issues
                   ' an UPDATE instead of doing nothing.
                   CType(Source(f).Current, DataRowView)("title") = "Σούπες ημέρας"
                   Save(f, table)
               End Sub)
        Assert.True(Said("the UpdateCommand affected 0 of the expected 1 records"))
    End Sub

    <Fact>
    Public Sub SubRecipeCategoryCannotBeDeletedAndComesBackOnClosing()
        Exec("insert into recipe_category (code, title) values ('soups', 'Σούπες')")
        Ui.Run(Sub()
                   Dim f As New Recipe_Categories
                   f.Show()
                   ' The delete button's enabled state follows the current row: it is off on the
                   ' built-in row and on for any other.
                   Assert.False(f.BindingNavigatorDeleteItem.Enabled) ' the built-in category is the first row
                   MoveTo(f, "soups")
                   Assert.True(f.BindingNavigatorDeleteItem.Enabled)
                   MoveTo(f, SubRecipes)
                   Assert.False(f.BindingNavigatorDeleteItem.Enabled)
                   ' The built-in row is removed directly in the database while the form is open.
                   ' Once the form closes, the row must be back with its title.
                   Exec("delete from recipe_category where code = @p0", SubRecipes)
                   f.Close()
               End Sub)
        Assert.Equal("ι. Υποσυνταγές", Scalar("select title from recipe_category where code = @p0", SubRecipes))
    End Sub

    ' Recipe_Categories saves the picture at once; the other two with their Save button.
    <Theory>
    <InlineData(GetType(Recipe_Categories), "recipe_category", False)>
    <InlineData(GetType(material_categories), "material_category", True)>
    <InlineData(GetType(menu_segments), "menu_segment", True)>
    Public Sub ChangedPictureIsSaved(type As Type, table As String, save As Boolean)
        Exec("insert into " & table & " (code, title) values ('c', 'Σούπες')")
        Ui.Answer(PictureFile())
        Ui.Run(Sub()
                   Dim f = Open(type)
                   MoveTo(f, "c")
                   ' The private link handler is called directly with Nothing for both sender and
                   ' arguments. The picture path queued by Ui.Answer answers the file dialog it
                   ' opens.
                   type.GetMethod("LinkLabel1_LinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {Nothing, Nothing})
                   ' Me is needed here because the parameter save hides the Save method.
                   If save Then Me.Save(f, table)
               End Sub)
        Assert.Single(Ui.Seen) ' the file dialog: no error message
        ' The pic column must now hold the picture's bytes.
        Assert.IsType(Of Byte())(Scalar("select pic from " & table & " where code = 'c'"))
    End Sub

    <Fact>
    Public Sub ReminderListsTodaysBirthdaysAndNameDaysOnly()
        Dim today = Date.Today, other = Date.Today.AddDays(1)
        ' Anna has her birthday today and her name day tomorrow. Vasilis has his name day today
        ' and his birthday tomorrow. Giorgos matches neither day. The birth years differ, so only
        ' month and day can count.
        Exec("insert into contact (code, first_name, birthday, nday_day, nday_month) values ('a', 'Άννα', @p0, @p1, @p2), ('b', 'Βασίλης', @p3, @p4, @p5), ('c', 'Γιώργος', @p6, @p7, @p8)",
             New Date(1980, today.Month, today.Day), other.Day, other.Month,
             New Date(1975, other.Month, other.Day), today.Day, today.Month,
             New Date(1990, other.Month, other.Day), other.Day, other.Month)
        Ui.Run(Sub()
                   Dim f As New reminder
                   f.Show()
                   ' The first repeater lists birthdays and the second lists name days, each with
                   ' exactly one match.
                   Assert.Equal(1, f.DataRepeater1.ItemCount)
                   Assert.Equal("Άννα", f.First_nameLabel1.Text)
                   Assert.Equal(1, f.DataRepeater2.ItemCount)
                   Assert.Equal("Βασίλης", f.Label5.Text)
               End Sub)
    End Sub
End Class
