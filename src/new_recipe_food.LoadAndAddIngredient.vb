' Sets up a recipe editing form and adds ingredient lines to the recipe. The Load handler opens
' the connection and replaces nulls in the ingredient lines. It fills the dataset tables, then
' either inserts a new recipe row under a fresh GUID or reloads the recipe chosen for editing.
' Both paths then refresh the ingredient and material lists and read the sub-recipe amount and
' wastage. Button2 inserts one ingredient line under new_id, so it depends on Load having set that
' code first; both handlers share the con and com objects.
Imports System.Data.SqlServerCe
Imports System.IO

Partial Public Class new_recipe_food
    Inherits System.Windows.Forms.Form

    Private Sub new_recipe_food_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel2.Height = 370


        con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("CONSTR").ConnectionString
        con.Open()


        ' These two updates touch every recipe_ingredients row, not only this recipe's, and run
        ' before any list is populated.
        com.CommandText = "update recipe_ingredients set list_order = 0 where list_order is null"
        com.ExecuteNonQuery()

        com.CommandText = "update recipe_ingredients set descr = ' ' where descr is null "
        com.ExecuteNonQuery()

        ' At this point new_id still holds its earlier value; both branches below fill the recipe
        ' table again once new_id is assigned.
        RecipeTableAdapter.FillBy(Food_cost_xlDataSet.recipe, new_id)
        MaterialTableAdapter.Fill(Food_cost_xlDataSet.material)
        Recipe_categoryTableAdapter.Fill(Food_cost_xlDataSet.recipe_category)
        Measurement_unitTableAdapter.Fill(Food_cost_xlDataSet.measurement_unit)
        IngredientTableAdapter.Fill(Food_cost_xlDataSet.ingredient)

        ' The picture box's current image is encoded as JPEG bytes, which only the new-recipe
        ' insert uses.
        Dim imageData() As Byte
        Dim imgms As New MemoryStream
        PictureBox6.Image.Save(imgms, System.Drawing.Imaging.ImageFormat.Jpeg)
        imageData = imgms.ToArray()


        If isedit = False Then

            ' The recipe row is inserted straight away, so Button2 can attach ingredient lines to
            ' its code before anything else is saved.
            new_id = Guid.NewGuid.ToString
            Dim par1 As New SqlCeParameter("code", new_id)
            Dim par2 As New SqlCeParameter("pic", SqlDbType.Image)
            par2.Value = imageData
            com.CommandText = "insert into recipe (code,pic) values (@code,@pic)"
            com.Parameters.Add(par1)
            com.Parameters.Add(par2)
            com.ExecuteScalar()
            RecipeTableAdapter.FillBy(Food_cost_xlDataSet.recipe, new_id)


            NumericUpDown3.Value = 1
            NumericUpDown4.Value = 0
            PORTION_calc_costNumericUpDown.Value = 0
            Try
                ComboBox3.SelectedIndex = 0
            Catch ex As Exception

            End Try
            ' A NumericUpDown raises ValueChanged only when its value changes, so stepping to 0.1
            ' and back makes sure 0 triggers the handlers even when the control already shows 0.
            NumericUpDown5.Value = 0.1
            NumericUpDown5.Value = 0
            NumericUpDown6.Value = 0.1
            NumericUpDown6.Value = 0
            subrec_wastage.Value = 0.1
            subrec_wastage.Value = 0

            populate_ingreds_list(new_id)
            populate_materials(new_id)


        Else

            new_id = sel_recipe
            RecipeTableAdapter.FillBy(Food_cost_xlDataSet.recipe, new_id)
            populate_ingreds_list(new_id)
            populate_materials(new_id)
            com.CommandText = "select sell_price from recipe where code = @code"
            com.Parameters.Clear()
            com.Parameters.Add(New SqlCeParameter("code", new_id))
            Try
                ' If sell_price is null or can't be converted, the field falls back to 0 and the
                ' error is shown.
                NumericUpDown6.Value = com.ExecuteScalar
            Catch ex As Exception
                NumericUpDown6.Value = 0
                MsgBox(ex.Message)
            End Try
            Try
                If NumericUpDown5.Value = 0 Then
                    NumericUpDown5.Value = 0.1
                    NumericUpDown5.Value = 0
                End If

                If NumericUpDown6.Value = 0 Then
                    NumericUpDown6.Value = 0.1
                    NumericUpDown6.Value = 0
                End If
            Catch ex As Exception

            End Try
        End If

        Recipe_matreials_viewTableAdapter.Fill(Food_cost_xlDataSet.recipe_matreials_view, new_id)


        Try
            ' This reads the ingredient row whose code equals the recipe code; for example,
            ' cost_val_in 250 with NumericUpDown3 at 2 gives 500. On any failure the field is set
            ' to 0 and turned red.
            com.CommandText = "select cost_val_in from ingredient where code = @code"
            com.Parameters.Clear()
            com.Parameters.Add(New SqlCeParameter("code", new_id))
            subrec_grams.Value = com.ExecuteScalar * NumericUpDown3.Value
        Catch ex As Exception
            subrec_grams.Value = 0
            subrec_grams.BackColor = Color.Red
        End Try
        Try
            com.CommandText = "select wastage from ingredient where code = @code"
            com.Parameters.Clear()
            com.Parameters.Add(New SqlCeParameter("code", new_id))
            subrec_wastage.Value = com.ExecuteScalar
        Catch ex As Exception
            subrec_wastage.Value = 0
            subrec_wastage.BackColor = Color.Red
        End Try
        ' For a new recipe the grams field is always red, even when the lookup above succeeded.
        If isedit = False Then
            subrec_grams.BackColor = Color.Red
        End If

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' SQL's newid() generates the line's own key, and the parameters are cleared first
            ' because com still holds the ones from Load.
            com.CommandText = "insert into recipe_ingredients (code,code_recipe,code_ingredient,code_unit,unit_val,descr,list_order) values " & _
                              "(newid(),@rec,@ing,@unit,@val,@descr,@ord)"
            com.Parameters.Clear()
            com.Parameters.Add(New SqlCeParameter("rec", new_id))
            com.Parameters.Add(New SqlCeParameter("ing", Convert.ToString(ComboBox1.SelectedValue)))
            com.Parameters.Add(New SqlCeParameter("unit", Convert.ToString(ComboBox2.SelectedValue)))
            com.Parameters.Add(New SqlCeParameter("val", NumericUpDown1.Value))
            ' Apostrophes in the description are stored as backticks.
            com.Parameters.Add(New SqlCeParameter("descr", new_ing_descr.Text.Replace("'", "`")))
            com.Parameters.Add(New SqlCeParameter("ord", ing_order.Value))
            com.ExecuteNonQuery()
            populate_ingreds_list(new_id)
        Catch ex As Exception
            ' Any failure of the insert shows this message, followed by the error itself.
            MsgBox("Παρακαλούμε επιλέξτε ένα συστατικό που υπάρχει ήδη στη λίστα σας." & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
        End Try
        ' The ingredient table is refilled after every attempt, whether or not the insert
        ' succeeded.
        IngredientTableAdapter.Fill(Food_cost_xlDataSet.ingredient)
    End Sub

End Class
