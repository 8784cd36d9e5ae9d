<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ingredients_prices_grid
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.IngredientDataGridView = New System.Windows.Forms.DataGridView
        Me.CategoryColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TitleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Unit_costColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cost_val_inColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cost_inColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.WastageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IngredientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ingredient_categoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Measurement_unitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet
        Me.IngredientTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.ingredientTableAdapter
        Me.Ingredient_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.ingredient_categoryTableAdapter
        Me.Measurement_unitTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.measurement_unitTableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.IngredientDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngredientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ingredient_categoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Measurement_unitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IngredientDataGridView
        '
        Me.IngredientDataGridView.AllowUserToAddRows = False
        Me.IngredientDataGridView.AllowUserToDeleteRows = False
        Me.IngredientDataGridView.AutoGenerateColumns = False
        Me.IngredientDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.IngredientDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IngredientDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CategoryColumn, Me.TitleColumn, Me.Unit_costColumn, Me.Cost_val_inColumn, Me.Cost_inColumn, Me.WastageColumn})
        Me.IngredientDataGridView.DataSource = Me.IngredientBindingSource
        Me.IngredientDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IngredientDataGridView.GridColor = System.Drawing.Color.WhiteSmoke
        Me.IngredientDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.IngredientDataGridView.Name = "IngredientDataGridView"
        Me.IngredientDataGridView.RowHeadersVisible = False
        Me.IngredientDataGridView.Size = New System.Drawing.Size(784, 415)
        Me.IngredientDataGridView.TabIndex = 0
        '
        'CategoryColumn
        '
        Me.CategoryColumn.DataPropertyName = "category"
        Me.CategoryColumn.DataSource = Me.Ingredient_categoryBindingSource
        Me.CategoryColumn.DisplayMember = "title"
        Me.CategoryColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.CategoryColumn.HeaderText = "Κατηγορία"
        Me.CategoryColumn.Name = "CategoryColumn"
        Me.CategoryColumn.ReadOnly = True
        Me.CategoryColumn.ValueMember = "code"
        Me.CategoryColumn.Width = 150
        '
        'TitleColumn
        '
        Me.TitleColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TitleColumn.DataPropertyName = "title"
        Me.TitleColumn.HeaderText = "Συστατικό"
        Me.TitleColumn.Name = "TitleColumn"
        Me.TitleColumn.ReadOnly = True
        '
        'Unit_costColumn
        '
        Me.Unit_costColumn.DataPropertyName = "unit_cost"
        Me.Unit_costColumn.HeaderText = "Κόστος"
        Me.Unit_costColumn.Name = "Unit_costColumn"
        Me.Unit_costColumn.Width = 80
        '
        'Cost_val_inColumn
        '
        Me.Cost_val_inColumn.DataPropertyName = "cost_val_in"
        Me.Cost_val_inColumn.HeaderText = "Ανά ποσότητα"
        Me.Cost_val_inColumn.Name = "Cost_val_inColumn"
        Me.Cost_val_inColumn.Width = 90
        '
        'Cost_inColumn
        '
        Me.Cost_inColumn.DataPropertyName = "cost_in"
        Me.Cost_inColumn.DataSource = Me.Measurement_unitBindingSource
        Me.Cost_inColumn.DisplayMember = "title"
        Me.Cost_inColumn.HeaderText = "Μονάδα"
        Me.Cost_inColumn.Name = "Cost_inColumn"
        Me.Cost_inColumn.ValueMember = "code"
        Me.Cost_inColumn.Width = 110
        '
        'WastageColumn
        '
        Me.WastageColumn.DataPropertyName = "wastage"
        Me.WastageColumn.HeaderText = "Φύρα %"
        Me.WastageColumn.Name = "WastageColumn"
        Me.WastageColumn.Width = 70
        '
        'IngredientBindingSource
        '
        Me.IngredientBindingSource.DataMember = "ingredient"
        Me.IngredientBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Ingredient_categoryBindingSource
        '
        Me.Ingredient_categoryBindingSource.DataMember = "ingredient_category"
        Me.Ingredient_categoryBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Measurement_unitBindingSource
        '
        Me.Measurement_unitBindingSource.DataMember = "measurement_unit"
        Me.Measurement_unitBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Food_cost_xlDataSet
        '
        Me.Food_cost_xlDataSet.DataSetName = "food_cost_xlDataSet"
        Me.Food_cost_xlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IngredientTableAdapter
        '
        Me.IngredientTableAdapter.ClearBeforeFill = True
        '
        'Ingredient_categoryTableAdapter
        '
        Me.Ingredient_categoryTableAdapter.ClearBeforeFill = True
        '
        'Measurement_unitTableAdapter
        '
        Me.Measurement_unitTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 415)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(784, 46)
        Me.Panel1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.Location = New System.Drawing.Point(611, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 36)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Αποθήκευση"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ingredients_prices_grid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.IngredientDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ingredients_prices_grid"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Τιμές συστατικών"
        CType(Me.IngredientDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngredientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ingredient_categoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Measurement_unitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IngredientDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CategoryColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents TitleColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit_costColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cost_val_inColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cost_inColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents WastageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IngredientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ingredient_categoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Measurement_unitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Food_cost_xlDataSet As BrateVio.food_cost_xlDataSet
    Friend WithEvents IngredientTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.ingredientTableAdapter
    Friend WithEvents Ingredient_categoryTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.ingredient_categoryTableAdapter
    Friend WithEvents Measurement_unitTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.measurement_unitTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
