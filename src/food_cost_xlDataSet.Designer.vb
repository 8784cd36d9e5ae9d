Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports System.Text.RegularExpressions

''' <summary>
''' The typed DataSet of food_cost_xl.sdf, cut down to what the forms use: one DataTable per table, view
''' or report query (a field named as the table), the columns bindings, grids, combos and ordinal reads
''' need, and the relation FK__recipe__0000000000000103. Rows are plain DataRows.
''' </summary>
Partial Public Class food_cost_xlDataSet
    Inherits DataSet

    ' Column lists: "name" is a String column, "name:t" another type (b Boolean, i Integer, f Double,
    ' d Date, x Byte() picture). Tables of the database keep their key "code"; views and reports have none.
    Public ReadOnly recipe_category As DataTable = T("recipe_category", "code title description pic:x")
    Public ReadOnly ingredient_category As DataTable = T("ingredient_category", "code title pic:x")
    Public ReadOnly material_category As DataTable = T("material_category", "code title description pic:x")
    Public ReadOnly supplier_category As DataTable = T("supplier_category", "code title description")
    Public ReadOnly contact_category As DataTable = T("contact_category", "code title description")
    Public ReadOnly measurement_unit As DataTable = T("measurement_unit", "code title gr_val:f")
    Public ReadOnly supplier As DataTable = T("supplier", "code category title descr address phone email website logo:x")
    Public ReadOnly recipe As DataTable = T("recipe", "code category title FCCode FCCode2 isSub:b Descr crDate:d Pic:x Preparation Portions:i " &
        "Profit_margin:f PORTION_extra_cost:f PORTION_calc_cost:f PORTION_Calories:f PORTION_Proteins:f PORTION_hydrades:f PORTION_FAT:f " &
        "Video_url sell_price:f total_grams:f")
    Public ReadOnly ingredient As DataTable = T("ingredient", "code category title fccode descr unit_cost:f wastage:f cost_val_in:f cost_in supplier pic:x " &
        "NUTR_Calories:f NUTR_Proteins:f NUTR_Hydrades:f NUTR_Fat:f ref_recipe")
    Public ReadOnly material As DataTable = T("material", "code category title descr unit_cost:f supplier pic:x")
    Public ReadOnly menu As DataTable = T("menu", "code descr title notes pic:x") ' code and title are read as columns 0 and 2
    Public ReadOnly menu_segment As DataTable = T("menu_segment", "code title pic:x description")
    Public ReadOnly contact As DataTable = T("contact", "code category first_name last_name company phone mobile email address descr birthday:d nday_day:i nday_month:i pic:x")
    Public ReadOnly notebook As DataTable = T("notebook", "code note_date:d note_text")
    Public ReadOnly article As DataTable = T("article", "code title descr url dateadded:d")
    Public ReadOnly food_guide As DataTable = T("food_guide", "code title descr source pic:x crdate:d")
    Public ReadOnly supplier_combo As DataTable = T("supplier_combo", "code title")
    Public ReadOnly MEREPORT_RECinSEG As DataTable = T("MEREPORT_RECinSEG", "code title")

    Public ReadOnly MER_GRAPH_POINTS As DataTable = T("MER_GRAPH_POINTS", "title actual_sold:f contribution:f average_contribution:f popular_sold:f", False) ' read by ordinal
    Public ReadOnly menu_printout As DataTable = T("menu_printout", "code title code1 title1 title2 Descr sell_price:f Pic:x code_segment", False)
    Public ReadOnly menu_printout_cost As DataTable = T("menu_printout_cost", "code title code1 title1 title2 PORTION_calc_cost:f sell_price:f Profit_margin:f gross_profit:f", False)
    Public ReadOnly recipe_matreials_view As DataTable = T("recipe_matreials_view", "code title PORTION_quantity:f code_material unit_cost:f list_order:i", False)
    Public ReadOnly RECIPE_PRINTPAGE As DataTable = T("RECIPE_PRINTPAGE", "code title isSub:b Pic:x Preparation Portions:i Profit_margin:f " &
        "PORTION_extra_cost:f PORTION_calc_cost:f sell_price:f total_grams:f Descr Video_url FCCode FCCode2 category_title", False)
    Public ReadOnly RECIPE_PRINTPAGE_INGS As DataTable = T("RECIPE_PRINTPAGE_INGS", "code title unit_val:f unit_title descr list_order:i code_ingredient", False)
    Public ReadOnly ing_used_in As DataTable = T("ing_used_in", "code title title1", False)
    Public ReadOnly ings_used_in As DataTable = T("ings_used_in", "code title code1 title1", False)
    Public ReadOnly ings_grid_print As DataTable = T("ings_grid_print", IngredientListColumns, False)
    Public ReadOnly PRINTOUT_INGREDIENTS_LIST As DataTable = T("PRINTOUT_INGREDIENTS_LIST", IngredientListColumns, False)
    Public ReadOnly most_used_ings_volume As DataTable = T("most_used_ings_volume", "code title total_grams:f times_used:i", False)
    Public ReadOnly most_used_ings_times As DataTable = T("most_used_ings_times", "code title times_used:i total_grams:f", False)
    Public ReadOnly PRINTOUT_ALL_RECIPES As DataTable = T("PRINTOUT_ALL_RECIPES", "code category_title title Portions:i PORTION_calc_cost:f sell_price:f Profit_margin:f isSub:b", False)
    Public ReadOnly PRINTOUT_CONTACTS As DataTable = T("PRINTOUT_CONTACTS", "code category_title first_name last_name company phone mobile email address descr", False)
    Public ReadOnly PRINTOUT_SUPPLIERS As DataTable = T("PRINTOUT_SUPPLIERS", "code category_title title descr address phone email website", False)
    Public ReadOnly supplier_ingredients_rep As DataTable = T("supplier_ingredients_rep", "code title ingcat ing", False)
    Public ReadOnly birthdays As DataTable = T("birthdays", "code first_name last_name phone mobile email", False)
    Public ReadOnly namedays As DataTable = T("namedays", "code first_name last_name phone mobile email", False)
    Public ReadOnly PHOTO_GALLERY As DataTable = T("PHOTO_GALLERY", "code title category_title Pic:x", False)
    Public ReadOnly PHOTO_GALLERY_CATS As DataTable = T("PHOTO_GALLERY_CATS", "code title pic:x", False)

    Friend Const IngredientListColumns As String = "code category_title title fccode unit_cost:f cost_val_in:f unit_title wastage:f supplier_title " &
        "NUTR_Calories:f NUTR_Proteins:f NUTR_Hydrades:f NUTR_Fat:f"

    ' Mono's Binding ignores formattingEnabled:=True, so a NULL picture bound to PictureBox.Image throws (DBNull is
    ' no Image), as does a NULL number or flag bound to a NumericUpDown or CheckBox; the DataView swallows that, and
    ' the grids and the row's other bound controls never hear of it. As .NET formats it: no picture, 0, unticked.
    Shared Sub New()
        TypeDescriptor.AddAttributes(GetType(DBNull), New TypeConverterAttribute(GetType(DBNullConverter)))
    End Sub

    Public Sub New()
        DataSetName = "food_cost_xlDataSet"
        ' Only a BindingSource DataMember names this one; nothing fills it.
        T("order_list", "", False)
        ' No constraint: recipe_category is refilled while recipe holds rows, and recipes may have no category.
        Relations.Add(New DataRelation("FK__recipe__0000000000000103", recipe_category.Columns("code"), recipe.Columns("category"), False))
        ' Form1 lists the ingredients and consumables of the chosen category through these two.
        Relations.Add(New DataRelation("FK_ingredient_category", ingredient_category.Columns("code"), ingredient.Columns("category"), False))
        Relations.Add(New DataRelation("FK_material_category", material_category.Columns("code"), material.Columns("category"), False))
    End Sub

    Private Function T(name As String, columns As String, Optional keyed As Boolean = True) As DataTable
        Dim table = Tables.Add(name)
        For Each c In columns.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim p = c.Split(":"c)
            table.Columns.Add(p(0), If(p.Length = 1, GetType(String),
                {GetType(Boolean), GetType(Integer), GetType(Double), GetType(Date), GetType(Byte())}("bifdx".IndexOf(p(1)))))
        Next
        ' A new row's code starts as DBNull; the editors' RowsAdded handlers give it a GUID string.
        If keyed Then table.PrimaryKey = {table.Columns(0)}
        Return table
    End Function
End Class

' Converts DBNull to Nothing (to String as before: ""; a value type takes its default).
Public Class DBNullConverter
    Inherits TypeConverter

    Public Overrides Function CanConvertTo(context As ITypeDescriptorContext, destinationType As Type) As Boolean
        Return True
    End Function

    Public Overrides Function ConvertTo(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object, destinationType As Type) As Object
        Return If(destinationType Is GetType(String), MyBase.ConvertTo(context, culture, value, destinationType), Nothing)
    End Function
End Class

Namespace food_cost_xlDataSetTableAdapters

    ''' <summary>
    ''' What every table adapter shares: a SqlCeDataAdapter on My.Settings.food_cost_xlConnectionString,
    ''' ClearBeforeFill, and running a query into a table.
    ''' </summary>
    Public MustInherit Class QueryAdapter
        Inherits Component

        Public Property ClearBeforeFill As Boolean = True
        Friend ReadOnly Adapter As New SqlCeDataAdapter("", New SqlCeConnection(My.Settings.food_cost_xlConnectionString))

        ''' <summary>Fills t from sql; each distinct @name in sql takes the next value, in order of appearance.</summary>
        Protected Function Run(t As DataTable, sql As String, ParamArray values() As Object) As Integer
            Dim c = Adapter.SelectCommand
            c.CommandText = sql
            c.Parameters.Clear()
            Dim names = Regex.Matches(sql, "@\w+").Cast(Of Match).Select(Function(m) m.Value).Distinct().ToArray()
            For i = 0 To names.Length - 1
                Add(c, names(i), values(i))
            Next
            If ClearBeforeFill Then t.Clear()
            Return Adapter.Fill(t)
        End Function

        Friend Shared Sub Add(c As DbCommand, name As String, value As Object, Optional column As String = Nothing, Optional version As DataRowVersion = DataRowVersion.Current)
            Dim p = c.CreateParameter()
            p.ParameterName = name
            p.Value = value
            p.SourceColumn = column
            p.SourceVersion = version
            c.Parameters.Add(p)
        End Sub
    End Class

    ''' <summary>
    ''' Adapter of a database table of the same name as the DataTable: Fill selects the DataTable's
    ''' columns; Update inserts, updates and deletes rows by their key "code" alone.
    ''' </summary>
    Public MustInherit Class TableAdapter
        Inherits QueryAdapter

        Public Function Fill(t As DataTable) As Integer
            Return Where(t, "")
        End Function

        Public Function Update(t As DataTable) As Integer
            Return Save(t, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
        End Function

        Protected Function Where(t As DataTable, condition As String, ParamArray values() As Object) As Integer
            Return Run(t, "SELECT " & String.Join(", ", Columns(t)) & " FROM " & t.TableName & " " & condition, values)
        End Function

        Private Shared Function Columns(t As DataTable) As String()
            Return t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray()
        End Function

        ''' <summary>Saves the rows of t in the given states (the TableAdapterManager saves state by state).</summary>
        Friend Function Save(t As DataTable, states As DataViewRowState) As Integer
            Dim rows = t.Select("", "", states)
            If rows.Length = 0 Then Return 0
            Dim cols = Columns(t)
            If Adapter.DeleteCommand Is Nothing Then
                Adapter.InsertCommand = Command("INSERT INTO " & t.TableName & " (" & String.Join(", ", cols) & ") VALUES (@" & String.Join(", @", cols) & ")", cols)
                Adapter.DeleteCommand = Command("DELETE FROM " & t.TableName & " WHERE code = @Original_code", {})
            End If
            Dim n = 0
            For Each r In rows
                If r.RowState = DataRowState.Modified Then
                    ' Only the columns changed since the row was read are written: the forms store others by their own SQL.
                    Dim changed = cols.Where(Function(c) Not r(c, DataRowVersion.Original).Equals(r(c))).ToArray()
                    If changed.Length = 0 Then
                        r.AcceptChanges()
                        Continue For
                    End If
                    Adapter.UpdateCommand = Command("UPDATE " & t.TableName & " SET " & String.Join(", ", changed.Select(Function(c) c & " = @" & c)) & " WHERE code = @Original_code", changed)
                End If
                n += Adapter.Update({r})
            Next
            Return n
        End Function

        Private Function Command(sql As String, cols As String()) As SqlCeCommand
            Dim c As New SqlCeCommand(sql, Adapter.SelectCommand.Connection)
            For Each col In cols
                Add(c, "@" & col, Nothing, col)
            Next
            If sql.Contains("@Original_code") Then Add(c, "@Original_code", Nothing, "code", DataRowVersion.Original)
            Return c
        End Function
    End Class

    Public Class recipe_categoryTableAdapter : Inherits TableAdapter : End Class
    Public Class ingredient_categoryTableAdapter : Inherits TableAdapter : End Class
    Public Class material_categoryTableAdapter : Inherits TableAdapter : End Class
    Public Class supplier_categoryTableAdapter : Inherits TableAdapter : End Class
    Public Class contact_categoryTableAdapter : Inherits TableAdapter : End Class
    Public Class measurement_unitTableAdapter : Inherits TableAdapter : End Class
    Public Class materialTableAdapter : Inherits TableAdapter : End Class
    Public Class menuTableAdapter : Inherits TableAdapter : End Class
    Public Class menu_segmentTableAdapter : Inherits TableAdapter : End Class
    Public Class contactTableAdapter : Inherits TableAdapter : End Class
    ' Only TableAdapterManager properties name these three; the dataset has no table for them.
    Public Class menu_recipesTableAdapter : Inherits TableAdapter : End Class
    Public Class recipe_ingredientsTableAdapter : Inherits TableAdapter : End Class
    Public Class recipe_materialsTableAdapter : Inherits TableAdapter : End Class

    Public Class recipeTableAdapter
        Inherits TableAdapter
        Public Function FillBy(t As DataTable, code As String) As Integer
            Return Where(t, "WHERE code = @code", code)
        End Function
    End Class

    Public Class supplierTableAdapter
        Inherits TableAdapter
        Public Function FillBy(t As DataTable, code As String) As Integer
            Return Where(t, "WHERE code = @code", code)
        End Function
    End Class

    Public Class ingredientTableAdapter
        Inherits TableAdapter
        ''' <summary>Ingredients of one category whose title is LIKE the pattern.</summary>
        Public Function FillBySearch(t As DataTable, category As String, title As String) As Integer
            Return Where(t, "WHERE category = @category AND title LIKE @title ORDER BY title", category, title)
        End Function
    End Class

    Public Class notebookTableAdapter
        Inherits TableAdapter
        Public Function FillBy(t As DataTable, day As Integer, month As Integer, year As Integer) As Integer
            Return Where(t, "WHERE datepart(day, note_date) = @day AND datepart(month, note_date) = @month AND datepart(year, note_date) = @year", day, month, year)
        End Function
    End Class

    Public Class articleTableAdapter
        Inherits TableAdapter
        Public Function FillBy(t As DataTable, pattern As String) As Integer
            Return Where(t, "WHERE title LIKE @pattern OR descr LIKE @pattern ORDER BY dateadded DESC", pattern)
        End Function
    End Class

    Public Class food_guideTableAdapter
        Inherits TableAdapter
        Public Function FillBy1(t As DataTable, pattern As String) As Integer
            Return Where(t, "WHERE title LIKE @pattern ORDER BY title", pattern)
        End Function
    End Class

    Public Class supplier_comboTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT code, title FROM supplier ORDER BY title")
        End Function
    End Class

    ' Never filled: menu_engineering_rep lists the recipes of a segment with its own query.
    Public Class MEREPORT_RECinSEGTableAdapter : Inherits QueryAdapter : End Class
    Public Class order_listTableAdapter : Inherits QueryAdapter : End Class

    Public Class MER_GRAPH_POINTSTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable, mer_id As String) As Integer
            Return Run(t, "SELECT r.title, m.actual_sold, m.contribution, m.average_contribution, m.popular_sold " &
                "FROM MER_Store_Table m INNER JOIN recipe r ON r.code = m.recipe WHERE m.mer_id = @mer_id", mer_id)
        End Function
    End Class

    Public Class menu_printoutTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable, code_menu As String) As Integer
            Return Run(t, "SELECT menu.code, menu.title, menu_recipes.code AS code1, menu_segment.title AS title1, recipe.title AS title2, " &
                "recipe.Descr, recipe.sell_price, recipe.Pic, menu_segment.code AS code_segment" & MenuRecipes, code_menu)
        End Function

        Friend Const MenuRecipes As String = " FROM menu_recipes INNER JOIN menu ON menu.code = menu_recipes.code_menu " &
            "INNER JOIN recipe ON recipe.code = menu_recipes.code_recipe LEFT JOIN menu_segment ON menu_segment.code = menu_recipes.code_segment " &
            "WHERE menu_recipes.code_menu = @code_menu ORDER BY menu_segment.title, recipe.title"
    End Class

    Public Class menu_printout_costTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable, code_menu As String) As Integer
            Return Run(t, "SELECT menu.code, menu.title, menu_recipes.code AS code1, menu_segment.title AS title1, recipe.title AS title2, " &
                "recipe.PORTION_calc_cost, recipe.sell_price, recipe.Profit_margin, recipe.sell_price - recipe.PORTION_calc_cost AS gross_profit" &
                menu_printoutTableAdapter.MenuRecipes, code_menu)
        End Function
    End Class

    Public Class recipe_matreials_viewTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable, code_recipe As String) As Integer
            Return Run(t, "SELECT rm.code, m.title, rm.PORTION_quantity, rm.code_material, m.unit_cost, rm.list_order " &
                "FROM recipe_materials rm INNER JOIN material m ON m.code = rm.code_material WHERE rm.code_recipe = @code_recipe ORDER BY rm.list_order, m.title", code_recipe)
        End Function
    End Class

    Public Class RECIPE_PRINTPAGETableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable, code As String) As Integer
            Return Run(t, "SELECT r.code, r.title, r.isSub, r.Pic, r.Preparation, r.Portions, r.Profit_margin, r.PORTION_extra_cost, r.PORTION_calc_cost, " &
                "r.sell_price, r.total_grams, r.Descr, r.Video_url, r.FCCode, r.FCCode2, c.title AS category_title " &
                "FROM recipe r LEFT JOIN recipe_category c ON c.code = r.category WHERE r.code = @code", code)
        End Function
    End Class

    Public Class RECIPE_PRINTPAGE_INGSTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable, code_recipe As String) As Integer
            Return Run(t, "SELECT ri.code, i.title, ri.unit_val, u.title AS unit_title, ri.descr, ri.list_order, i.code AS code_ingredient " &
                "FROM recipe_ingredients ri INNER JOIN ingredient i ON i.code = ri.code_ingredient INNER JOIN measurement_unit u ON u.code = ri.code_unit " &
                "WHERE ri.code_recipe = @code_recipe ORDER BY ri.list_order, i.title", code_recipe)
        End Function
    End Class

    ''' <summary>The recipes that use one ingredient (code = recipe code).</summary>
    Public Class ing_used_inTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable, code_ingredient As String) As Integer
            Return Run(t, "SELECT DISTINCT r.code, r.title, c.title AS title1 FROM recipe_ingredients ri INNER JOIN recipe r ON r.code = ri.code_recipe " &
                "LEFT JOIN recipe_category c ON c.code = r.category WHERE ri.code_ingredient = @code_ingredient ORDER BY r.title", code_ingredient)
        End Function
    End Class

    Public Class ings_used_inTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT i.code, i.title, r.code AS code1, r.title AS title1 FROM recipe_ingredients ri " &
                "INNER JOIN ingredient i ON i.code = ri.code_ingredient INNER JOIN recipe r ON r.code = ri.code_recipe ORDER BY i.title, r.title")
        End Function
    End Class

    Public Class ings_grid_printTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT i.code, c.title AS category_title, i.title, i.fccode, i.unit_cost, i.cost_val_in, u.title AS unit_title, i.wastage, " &
                "s.title AS supplier_title, i.NUTR_Calories, i.NUTR_Proteins, i.NUTR_Hydrades, i.NUTR_Fat FROM ingredient i " &
                "LEFT JOIN ingredient_category c ON c.code = i.category LEFT JOIN measurement_unit u ON u.code = i.cost_in " &
                "LEFT JOIN supplier s ON s.code = i.supplier ORDER BY c.title, i.title")
        End Function
    End Class

    Public Class PRINTOUT_INGREDIENTS_LISTTableAdapter
        Inherits ings_grid_printTableAdapter
    End Class

    Public Class most_used_ings_timesTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT i.code, i.title, COUNT(DISTINCT ri.code_recipe) AS times_used, SUM(ri.unit_val * u.gr_val) AS total_grams " &
                "FROM recipe_ingredients ri INNER JOIN ingredient i ON i.code = ri.code_ingredient INNER JOIN measurement_unit u ON u.code = ri.code_unit " &
                "GROUP BY i.code, i.title ORDER BY times_used DESC")
        End Function
    End Class

    Public Class most_used_ings_volumeTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT i.code, i.title, SUM(ri.unit_val * u.gr_val) AS total_grams, COUNT(DISTINCT ri.code_recipe) AS times_used " &
                "FROM recipe_ingredients ri INNER JOIN ingredient i ON i.code = ri.code_ingredient INNER JOIN measurement_unit u ON u.code = ri.code_unit " &
                "GROUP BY i.code, i.title ORDER BY total_grams DESC")
        End Function
    End Class

    Public Class PRINTOUT_ALL_RECIPESTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT r.code, c.title AS category_title, r.title, r.Portions, r.PORTION_calc_cost, r.sell_price, r.Profit_margin, r.isSub " &
                "FROM recipe r LEFT JOIN recipe_category c ON c.code = r.category ORDER BY c.title, r.title")
        End Function
    End Class

    Public Class PRINTOUT_CONTACTSTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT ct.code, cc.title AS category_title, ct.first_name, ct.last_name, ct.company, ct.phone, ct.mobile, ct.email, ct.address, ct.descr " &
                "FROM contact ct LEFT JOIN contact_category cc ON cc.code = ct.category ORDER BY cc.title, ct.last_name, ct.first_name")
        End Function
    End Class

    Public Class PRINTOUT_SUPPLIERSTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT s.code, sc.title AS category_title, s.title, s.descr, s.address, s.phone, s.email, s.website " &
                "FROM supplier s LEFT JOIN supplier_category sc ON sc.code = s.category WHERE s.code <> '0' ORDER BY sc.title, s.title")
        End Function
    End Class

    ''' <summary>Ingredients per supplier: all suppliers (Fill) or one (FillByID).</summary>
    Public Class supplier_ingredients_repTableAdapter
        Inherits QueryAdapter
        Private Const Sql As String = "SELECT s.code, s.title, c.title AS ingcat, i.title AS ing FROM ingredient i INNER JOIN supplier s ON s.code = i.supplier " &
            "LEFT JOIN ingredient_category c ON c.code = i.category "

        Public Function Fill(t As DataTable) As Integer
            Return Run(t, Sql & "ORDER BY s.title, c.title, i.title")
        End Function

        Public Function FillByID(t As DataTable, code As String) As Integer
            Return Run(t, Sql & "WHERE s.code = @code ORDER BY c.title, i.title", code)
        End Function
    End Class

    ''' <summary>Contacts whose birthday is today.</summary>
    Public Class birthdaysTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT code, first_name, last_name, phone, mobile, email FROM contact " &
                "WHERE datepart(day, birthday) = datepart(day, getdate()) AND datepart(month, birthday) = datepart(month, getdate())")
        End Function
    End Class

    ''' <summary>Contacts whose name day is today.</summary>
    Public Class namedaysTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT code, first_name, last_name, phone, mobile, email FROM contact " &
                "WHERE nday_day = datepart(day, getdate()) AND nday_month = datepart(month, getdate())")
        End Function
    End Class

    Public Class PHOTO_GALLERYTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT r.code, r.title, c.title AS category_title, r.Pic FROM recipe r LEFT JOIN recipe_category c ON c.code = r.category " &
                "WHERE r.Pic IS NOT NULL ORDER BY c.title, r.title")
        End Function
    End Class

    Public Class PHOTO_GALLERY_CATSTableAdapter
        Inherits QueryAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT code, title, pic FROM recipe_category ORDER BY title")
        End Function
    End Class

    ''' <summary>
    ''' Saves a dataset through the adapters assigned to it: inserts and updates parents before
    ''' children, deletes children before parents. A database error (e.g. deleting a category still in
    ''' use) is thrown to the caller; what was saved before it stays saved.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As IDbConnection
        Public Property recipe_categoryTableAdapter As recipe_categoryTableAdapter
        Public Property ingredient_categoryTableAdapter As ingredient_categoryTableAdapter
        Public Property material_categoryTableAdapter As material_categoryTableAdapter
        Public Property supplier_categoryTableAdapter As supplier_categoryTableAdapter
        Public Property contact_categoryTableAdapter As contact_categoryTableAdapter
        Public Property measurement_unitTableAdapter As measurement_unitTableAdapter
        Public Property menu_segmentTableAdapter As menu_segmentTableAdapter
        Public Property supplierTableAdapter As supplierTableAdapter
        Public Property supplier_comboTableAdapter As supplier_comboTableAdapter
        Public Property contactTableAdapter As contactTableAdapter
        Public Property menuTableAdapter As menuTableAdapter
        Public Property notebookTableAdapter As notebookTableAdapter
        Public Property articleTableAdapter As articleTableAdapter
        Public Property food_guideTableAdapter As food_guideTableAdapter
        Public Property MEREPORT_RECinSEGTableAdapter As MEREPORT_RECinSEGTableAdapter
        Public Property recipeTableAdapter As recipeTableAdapter
        Public Property ingredientTableAdapter As ingredientTableAdapter
        Public Property materialTableAdapter As materialTableAdapter
        Public Property recipe_ingredientsTableAdapter As recipe_ingredientsTableAdapter
        Public Property recipe_materialsTableAdapter As recipe_materialsTableAdapter
        Public Property menu_recipesTableAdapter As menu_recipesTableAdapter

        Public Function UpdateAll(dataSet As food_cost_xlDataSet) As Integer
            ' Parents first (the order of the properties above).
            Dim adapters As QueryAdapter() = {recipe_categoryTableAdapter, ingredient_categoryTableAdapter, material_categoryTableAdapter,
                supplier_categoryTableAdapter, contact_categoryTableAdapter, measurement_unitTableAdapter, menu_segmentTableAdapter, supplierTableAdapter,
                supplier_comboTableAdapter, contactTableAdapter, menuTableAdapter, notebookTableAdapter, articleTableAdapter, food_guideTableAdapter,
                MEREPORT_RECinSEGTableAdapter, recipeTableAdapter, ingredientTableAdapter, materialTableAdapter, recipe_ingredientsTableAdapter,
                recipe_materialsTableAdapter, menu_recipesTableAdapter}
            Dim steps = If(UpdateOrder = UpdateOrderOption.InsertUpdateDelete,
                {DataViewRowState.Added, DataViewRowState.ModifiedCurrent}, {DataViewRowState.ModifiedCurrent, DataViewRowState.Added})
            Dim n = 0
            For Each s In steps
                For Each a In adapters
                    n += Save(a, dataSet, s)
                Next
            Next
            For i = adapters.Length - 1 To 0 Step -1
                n += Save(adapters(i), dataSet, DataViewRowState.Deleted)
            Next
            Return n
        End Function

        Private Shared Function Save(a As QueryAdapter, ds As food_cost_xlDataSet, state As DataViewRowState) As Integer
            ' An adapter saves the table named as its class less "TableAdapter"; view adapters save nothing.
            Dim b = TryCast(a, TableAdapter)
            Dim t = If(b Is Nothing, Nothing, ds.Tables(b.GetType().Name.Replace("TableAdapter", "")))
            Return If(t Is Nothing, 0, b.Save(t, state))
        End Function
    End Class
End Namespace
