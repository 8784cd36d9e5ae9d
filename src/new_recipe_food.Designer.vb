Partial Class new_recipe_food
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(new_recipe_food))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button9 = New System.Windows.Forms.Button
        Me.RECIPE_PRINTPAGEDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RECIPE_PRINTPAGEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.RecipeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.port_fat = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.port_proteins = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.port_hydrades = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.port_calories = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.gross_profit_val = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.subrec_panel = New System.Windows.Forms.Panel
        Me.Label36 = New System.Windows.Forms.Label
        Me.subrec_wastage = New System.Windows.Forms.NumericUpDown
        Me.Label27 = New System.Windows.Forms.Label
        Me.subrec_grams = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PORTION_calc_costNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.RecipecategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.LinkLabel34 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel31 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel33 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel
        Me.RecipeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button11 = New System.Windows.Forms.Button
        Me.LinkLabel48 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel49 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel50 = New System.Windows.Forms.LinkLabel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.edit_ri_panel = New System.Windows.Forms.Panel
        Me.edit_ri_order = New System.Windows.Forms.NumericUpDown
        Me.put_grams_cmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ΜεΔεκαδικάΨηφίαToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label33 = New System.Windows.Forms.Label
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.Button12 = New System.Windows.Forms.Button
        Me.edit_ri_descr = New System.Windows.Forms.TextBox
        Me.edit_ri_unit = New System.Windows.Forms.ComboBox
        Me.MeasurementunitBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.edit_ri_quantity = New System.Windows.Forms.NumericUpDown
        Me.edit_ri_ingred = New System.Windows.Forms.ComboBox
        Me.IngredientBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.edit_ri_code = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.total_ings = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label49 = New System.Windows.Forms.Label
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.ing_order = New System.Windows.Forms.NumericUpDown
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.new_ing_descr = New System.Windows.Forms.TextBox
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.MeasurementunitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.IngredientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PORTION_quantity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecipematreialsviewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.MaterialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.consumable_overall_cost = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.portion_material_cost = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.recipe_material_cost = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.material_code_selected = New System.Windows.Forms.Label
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.IngredientTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.ingredientTableAdapter
        Me.Measurement_unitTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.measurement_unitTableAdapter
        Me.Recipe_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.recipe_categoryTableAdapter
        Me.RecipeTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.recipeTableAdapter
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.MaterialTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.materialTableAdapter
        Me.TableAdapterManager = New BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager
        Me.Recipe_matreials_viewTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.recipe_matreials_viewTableAdapter
        Me.RECIPE_PRINTPAGETableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.RECIPE_PRINTPAGETableAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.find_video = New System.Windows.Forms.OpenFileDialog
        Me.Panel1.SuspendLayout()
        CType(Me.RECIPE_PRINTPAGEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECIPE_PRINTPAGEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.subrec_panel.SuspendLayout()
        CType(Me.subrec_wastage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.subrec_grams, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PORTION_calc_costNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipecategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.edit_ri_panel.SuspendLayout()
        CType(Me.edit_ri_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.put_grams_cmenu.SuspendLayout()
        CType(Me.MeasurementunitBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edit_ri_quantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngredientBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.ing_order, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeasurementunitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngredientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipematreialsviewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.RECIPE_PRINTPAGEDataGridView)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(203, 695)
        Me.Panel1.TabIndex = 0
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(6, 489)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button9.Name = "Button9"
        Me.Button9.Padding = New System.Windows.Forms.Padding(3)
        Me.Button9.Size = New System.Drawing.Size(189, 48)
        Me.Button9.TabIndex = 31
        Me.Button9.Text = "Κλείσιμο"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = False
        '
        'RECIPE_PRINTPAGEDataGridView
        '
        Me.RECIPE_PRINTPAGEDataGridView.AutoGenerateColumns = False
        Me.RECIPE_PRINTPAGEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RECIPE_PRINTPAGEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.RECIPE_PRINTPAGEDataGridView.DataSource = Me.RECIPE_PRINTPAGEBindingSource
        Me.RECIPE_PRINTPAGEDataGridView.Location = New System.Drawing.Point(34, 426)
        Me.RECIPE_PRINTPAGEDataGridView.Name = "RECIPE_PRINTPAGEDataGridView"
        Me.RECIPE_PRINTPAGEDataGridView.Size = New System.Drawing.Size(114, 45)
        Me.RECIPE_PRINTPAGEDataGridView.TabIndex = 30
        Me.RECIPE_PRINTPAGEDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn1.HeaderText = "code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn2.HeaderText = "title"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "isSub"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "isSub"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Pic"
        Me.DataGridViewImageColumn1.HeaderText = "Pic"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Preparation"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Preparation"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Portions"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Portions"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Profit_margin"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Profit_margin"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "PORTION_extra_cost"
        Me.DataGridViewTextBoxColumn6.HeaderText = "PORTION_extra_cost"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "PORTION_calc_cost"
        Me.DataGridViewTextBoxColumn7.HeaderText = "PORTION_calc_cost"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "sell_price"
        Me.DataGridViewTextBoxColumn8.HeaderText = "sell_price"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "total_grams"
        Me.DataGridViewTextBoxColumn9.HeaderText = "total_grams"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'RECIPE_PRINTPAGEBindingSource
        '
        Me.RECIPE_PRINTPAGEBindingSource.DataMember = "RECIPE_PRINTPAGE"
        Me.RECIPE_PRINTPAGEBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Food_cost_xlDataSet
        '
        Me.Food_cost_xlDataSet.DataSetName = "food_cost_xlDataSet"
        Me.Food_cost_xlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(6, 538)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Padding = New System.Windows.Forms.Padding(3)
        Me.Button3.Size = New System.Drawing.Size(189, 48)
        Me.Button3.TabIndex = 30
        Me.Button3.Text = "Εκτύπωση συνταγής"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(21, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(153, 22)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "Ανάλυση Συνταγής"
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(7, 638)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Padding = New System.Windows.Forms.Padding(3)
        Me.Button8.Size = New System.Drawing.Size(188, 48)
        Me.Button8.TabIndex = 28
        Me.Button8.Text = "Διαγραφή της συνταγής"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "code", True))
        Me.Label16.Font = New System.Drawing.Font("Trebuchet MS", 2.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(12, 410)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 4)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "Label16"
        '
        'RecipeBindingSource
        '
        Me.RecipeBindingSource.DataMember = "recipe"
        Me.RecipeBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(15, 347)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(35, 43)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 12
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(15, 275)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(35, 43)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 11
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(15, 198)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(35, 43)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(15, 69)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(35, 43)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(57, 373)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 18)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "..."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(54, 346)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(103, 18)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Τιμή πώλησης (€)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(57, 303)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 18)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "..."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(54, 275)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(107, 18)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Ποσοστό κέρδους"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Snow
        Me.Label20.Location = New System.Drawing.Point(57, 223)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 18)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "..."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(54, 198)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 18)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Κόστος μερίδας (€)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(57, 150)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 18)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "0"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(57, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(129, 80)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Συνολικά γραμμάρια αμαγείρευτων συστατικών που χρησιμοποιήθηκαν :"
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(6, 587)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Padding = New System.Windows.Forms.Padding(3)
        Me.Button4.Size = New System.Drawing.Size(189, 50)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Αποθήκευση συνταγής"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(4, 6)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(221, 30)
        Me.Button10.TabIndex = 32
        Me.Button10.Text = "Αποστολή συνταγής μέσω e-mail"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(176, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Τίτλος νέας συνταγής * "
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "title", True))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.TextBox1.Location = New System.Drawing.Point(179, 103)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(597, 22)
        Me.TextBox1.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "Descr", True))
        Me.TextBox2.Location = New System.Drawing.Point(179, 163)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(211, 73)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(226, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Κωδικός συνταγής"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "FCCode2", True))
        Me.TextBox3.Location = New System.Drawing.Point(229, 55)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(107, 20)
        Me.TextBox3.TabIndex = 2
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RecipeBindingSource, "isSub", True))
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(346, 58)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(139, 20)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Χρήση ως υπο-συνταγή"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.RecipeBindingSource, "Pic", True))
        Me.PictureBox1.Location = New System.Drawing.Point(13, 84)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(158, 152)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.ForeColor = System.Drawing.Color.White
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 245)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(131, 16)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Αλλαγή εικόνας συνταγής"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(175, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Τοποθεσία video"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "Video_url", True))
        Me.TextBox4.Location = New System.Drawing.Point(270, 246)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(99, 20)
        Me.TextBox4.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBox4, "Συσχετίστε ένα Video με αυτή τη συνταγή επικολλώντας τη διεύθυνσή του από το inter" & _
                "net")
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Location = New System.Drawing.Point(375, 242)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 28)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Από τον υπολογιστή μου"
        Me.ToolTip1.SetToolTip(Me.Button1, "Συσχετίστε ένα Video στον υπολογιστή σας με αυτή τη συνταγή ή επικολλήστε μια διε" & _
                "ύθυνση από το internet")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(517, 248)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(85, 16)
        Me.LinkLabel2.TabIndex = 5
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Δείτε το Video"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.gross_profit_val)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.PictureBox7)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.subrec_panel)
        Me.Panel2.Controls.Add(Me.LinkLabel7)
        Me.Panel2.Controls.Add(Me.TextBox5)
        Me.Panel2.Controls.Add(Me.LinkLabel5)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.NumericUpDown6)
        Me.Panel2.Controls.Add(Me.NumericUpDown5)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.NumericUpDown4)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.NumericUpDown3)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.PORTION_calc_costNumericUpDown)
        Me.Panel2.Controls.Add(Me.LinkLabel2)
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.ComboBox3)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.PictureBox6)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(3, 51)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(793, 420)
        Me.Panel2.TabIndex = 6
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.port_fat)
        Me.Panel5.Controls.Add(Me.Label45)
        Me.Panel5.Controls.Add(Me.port_proteins)
        Me.Panel5.Controls.Add(Me.Label46)
        Me.Panel5.Controls.Add(Me.port_hydrades)
        Me.Panel5.Controls.Add(Me.Label47)
        Me.Panel5.Controls.Add(Me.port_calories)
        Me.Panel5.Controls.Add(Me.Label48)
        Me.Panel5.Location = New System.Drawing.Point(607, 132)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(169, 104)
        Me.Panel5.TabIndex = 43
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(5, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(148, 18)
        Me.Label44.TabIndex = 34
        Me.Label44.Text = "Διατροφική αξία / μερίδα"
        '
        'port_fat
        '
        Me.port_fat.AutoSize = True
        Me.port_fat.ForeColor = System.Drawing.Color.White
        Me.port_fat.Location = New System.Drawing.Point(100, 83)
        Me.port_fat.Name = "port_fat"
        Me.port_fat.Size = New System.Drawing.Size(20, 16)
        Me.port_fat.TabIndex = 42
        Me.port_fat.Text = "..."
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(36, 27)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(68, 16)
        Me.Label45.TabIndex = 35
        Me.Label45.Text = "Θερμίδες : "
        '
        'port_proteins
        '
        Me.port_proteins.AutoSize = True
        Me.port_proteins.ForeColor = System.Drawing.Color.White
        Me.port_proteins.Location = New System.Drawing.Point(100, 65)
        Me.port_proteins.Name = "port_proteins"
        Me.port_proteins.Size = New System.Drawing.Size(20, 16)
        Me.port_proteins.TabIndex = 41
        Me.port_proteins.Text = "..."
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(6, 45)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(98, 16)
        Me.Label46.TabIndex = 36
        Me.Label46.Text = "Υδατάνθρακες : "
        '
        'port_hydrades
        '
        Me.port_hydrades.AutoSize = True
        Me.port_hydrades.ForeColor = System.Drawing.Color.White
        Me.port_hydrades.Location = New System.Drawing.Point(100, 45)
        Me.port_hydrades.Name = "port_hydrades"
        Me.port_hydrades.Size = New System.Drawing.Size(20, 16)
        Me.port_hydrades.TabIndex = 40
        Me.port_hydrades.Text = "..."
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(31, 64)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(73, 16)
        Me.Label47.TabIndex = 37
        Me.Label47.Text = "Πρωτεϊνες : "
        '
        'port_calories
        '
        Me.port_calories.AutoSize = True
        Me.port_calories.ForeColor = System.Drawing.Color.White
        Me.port_calories.Location = New System.Drawing.Point(100, 27)
        Me.port_calories.Name = "port_calories"
        Me.port_calories.Size = New System.Drawing.Size(20, 16)
        Me.port_calories.TabIndex = 39
        Me.port_calories.Text = "..."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(54, 83)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(50, 16)
        Me.Label48.TabIndex = 38
        Me.Label48.Text = "Λίπος : "
        '
        'gross_profit_val
        '
        Me.gross_profit_val.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.gross_profit_val.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.gross_profit_val.ForeColor = System.Drawing.Color.White
        Me.gross_profit_val.Location = New System.Drawing.Point(660, 310)
        Me.gross_profit_val.Name = "gross_profit_val"
        Me.gross_profit_val.Size = New System.Drawing.Size(116, 49)
        Me.gross_profit_val.TabIndex = 33
        Me.gross_profit_val.Text = "0"
        Me.gross_profit_val.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(660, 290)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(116, 20)
        Me.Label38.TabIndex = 32
        Me.Label38.Text = "Μεικτό κέρδος (€)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Maroon
        Me.PictureBox7.Enabled = False
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(153, 85)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 31
        Me.PictureBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox7, "Αφαιρέστε τη φωτογραφία από τη συνταγή/υποσυνταγή σας και αντικαταστήστε τη με μι" & _
                "α κενή.")
        Me.PictureBox7.Visible = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(165, 313)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(116, 49)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "0"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'subrec_panel
        '
        Me.subrec_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.subrec_panel.Controls.Add(Me.Label36)
        Me.subrec_panel.Controls.Add(Me.subrec_wastage)
        Me.subrec_panel.Controls.Add(Me.Label27)
        Me.subrec_panel.Controls.Add(Me.subrec_grams)
        Me.subrec_panel.Controls.Add(Me.Label26)
        Me.subrec_panel.Location = New System.Drawing.Point(8, 374)
        Me.subrec_panel.Name = "subrec_panel"
        Me.subrec_panel.Size = New System.Drawing.Size(774, 37)
        Me.subrec_panel.TabIndex = 29
        Me.subrec_panel.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(12, 9)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(157, 20)
        Me.Label36.TabIndex = 18
        Me.Label36.Text = "Στοιχεία υποσυνταγής"
        '
        'subrec_wastage
        '
        Me.subrec_wastage.BackColor = System.Drawing.Color.White
        Me.subrec_wastage.Location = New System.Drawing.Point(719, 9)
        Me.subrec_wastage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.subrec_wastage.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.subrec_wastage.Name = "subrec_wastage"
        Me.subrec_wastage.Size = New System.Drawing.Size(46, 20)
        Me.subrec_wastage.TabIndex = 11
        Me.subrec_wastage.ThousandsSeparator = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(644, 12)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(73, 16)
        Me.Label27.TabIndex = 17
        Me.Label27.Text = "Απώλεια % * :"
        '
        'subrec_grams
        '
        Me.subrec_grams.BackColor = System.Drawing.Color.Red
        Me.subrec_grams.DecimalPlaces = 2
        Me.subrec_grams.Location = New System.Drawing.Point(557, 10)
        Me.subrec_grams.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.subrec_grams.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.subrec_grams.Name = "subrec_grams"
        Me.subrec_grams.Size = New System.Drawing.Size(76, 20)
        Me.subrec_grams.TabIndex = 10
        Me.subrec_grams.ThousandsSeparator = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(427, 12)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(132, 16)
        Me.Label26.TabIndex = 12
        Me.Label26.Text = "Γρ. μετά το μαγείρεμα * : "
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel7.ForeColor = System.Drawing.Color.White
        Me.LinkLabel7.LinkColor = System.Drawing.Color.White
        Me.LinkLabel7.Location = New System.Drawing.Point(10, 266)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(92, 16)
        Me.LinkLabel7.TabIndex = 27
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Συμπίεση εικόνας"
        Me.ToolTip1.SetToolTip(Me.LinkLabel7, "Συμπιέστε την φωτογραφία για να μην καθυστερεί το πρόγραμμα λόγω μεγάλου μεγέθους" & _
                " ανάλυσης. Ιδανικό μέγεθος συμπίεσης και διαστάσεις 200x240 minimum file size")
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "Preparation", True))
        Me.TextBox5.Location = New System.Drawing.Point(179, 157)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(426, 79)
        Me.TextBox5.TabIndex = 5
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel5.ForeColor = System.Drawing.Color.White
        Me.LinkLabel5.LinkColor = System.Drawing.Color.White
        Me.LinkLabel5.Location = New System.Drawing.Point(604, 248)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(172, 16)
        Me.LinkLabel5.TabIndex = 26
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "ή δείτε περισσότερα στο YouTUBE"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(513, 320)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(137, 28)
        Me.Button7.TabIndex = 21
        Me.Button7.Text = "Υπολόγισε τιμή"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(513, 290)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(137, 28)
        Me.Button6.TabIndex = 20
        Me.Button6.Text = "Υπολόγισε κέρδος"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.UseVisualStyleBackColor = False
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecipeBindingSource, "sell_price", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.NumericUpDown6.DecimalPlaces = 2
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown6.Location = New System.Drawing.Point(436, 322)
        Me.NumericUpDown6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown6.TabIndex = 9
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecipeBindingSource, "Profit_margin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.NumericUpDown5.DecimalPlaces = 2
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown5.Location = New System.Drawing.Point(436, 294)
        Me.NumericUpDown5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown5.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(214, 321)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(214, 33)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Τιμή πώλησης μερίδας (€)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(337, 299)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 16)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Μεικτό κέρδος %"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecipeBindingSource, "PORTION_extra_cost", True))
        Me.NumericUpDown4.DecimalPlaces = 2
        Me.NumericUpDown4.Location = New System.Drawing.Point(95, 320)
        Me.NumericUpDown4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown4.TabIndex = 7
        Me.NumericUpDown4.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NumericUpDown4, "Αν εχετε προσθέσει αναλώσιμα για την συνταγή σας (π.χ. χαρτοπετσέτα, συσκευασία " & _
                "Take Away κτλ) στο παρακάτω πεδίο αναλωσίμων τότε το κόστος αυτό προστίθεται αυ" & _
                "τόματα στα «Extra Κόστη» ανα μερίδα")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(10, 322)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Extra Κόστη (€)"
        Me.ToolTip1.SetToolTip(Me.Label13, "Τέτοια κόστη είναι συνήθως κόστη από αναλώσιμα που χρησιμοποιούμε κατά τη παρασκε" & _
                "υή ή και παρουσίαση μιας συνταγής και δεν περιλαμβάνονται στα συστατικά της συ" & _
                "νταγής ")
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecipeBindingSource, "Portions", True))
        Me.NumericUpDown3.Location = New System.Drawing.Point(95, 293)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown3.TabIndex = 6
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(165, 293)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(116, 20)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Κόστος μερίδας (€)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(42, 294)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 16)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Μερίδες *"
        '
        'PORTION_calc_costNumericUpDown
        '
        Me.PORTION_calc_costNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecipeBindingSource, "PORTION_calc_cost", True))
        Me.PORTION_calc_costNumericUpDown.DecimalPlaces = 2
        Me.PORTION_calc_costNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.PORTION_calc_costNumericUpDown.Location = New System.Drawing.Point(204, 331)
        Me.PORTION_calc_costNumericUpDown.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PORTION_calc_costNumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.PORTION_calc_costNumericUpDown.Name = "PORTION_calc_costNumericUpDown"
        Me.PORTION_calc_costNumericUpDown.ReadOnly = True
        Me.PORTION_calc_costNumericUpDown.Size = New System.Drawing.Size(33, 20)
        Me.PORTION_calc_costNumericUpDown.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(177, 135)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 18)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Τρόπος Παρασκευής"
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RecipeBindingSource, "category", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox3.DataSource = Me.RecipecategoryBindingSource
        Me.ComboBox3.DisplayMember = "title"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(12, 54)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(211, 24)
        Me.ComboBox3.TabIndex = 1
        Me.ComboBox3.ValueMember = "code"
        '
        'RecipecategoryBindingSource
        '
        Me.RecipecategoryBindingSource.DataMember = "recipe_category"
        Me.RecipecategoryBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(131, 18)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Σε ποιά κατηγορία; *"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.ToolStripLabel2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(791, 25)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripLabel1.Text = "Βασικά στοιχεία"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.Gold
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripLabel2.Text = "Τα πεδία με * είναι υποχρεωτικά για τη συνταγή σας"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(36, 107)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(135, 116)
        Me.PictureBox6.TabIndex = 28
        Me.PictureBox6.TabStop = False
        '
        'LinkLabel34
        '
        Me.LinkLabel34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel34.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel34.Image = CType(resources.GetObject("LinkLabel34.Image"), System.Drawing.Image)
        Me.LinkLabel34.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel34.Location = New System.Drawing.Point(390, -14)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(55, 68)
        Me.LinkLabel34.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.LinkLabel34, "Βρείτε πληροφορίες στο Google")
        '
        'LinkLabel31
        '
        Me.LinkLabel31.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel31.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel31.Image = CType(resources.GetObject("LinkLabel31.Image"), System.Drawing.Image)
        Me.LinkLabel31.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel31.Location = New System.Drawing.Point(571, -14)
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.Size = New System.Drawing.Size(55, 68)
        Me.LinkLabel31.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.LinkLabel31, "Βρείτε πληροφορίες για τη συνταγή σας στο Internet")
        '
        'LinkLabel33
        '
        Me.LinkLabel33.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel33.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel33.Image = CType(resources.GetObject("LinkLabel33.Image"), System.Drawing.Image)
        Me.LinkLabel33.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel33.Location = New System.Drawing.Point(448, -14)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(55, 68)
        Me.LinkLabel33.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.LinkLabel33, "Βρείτε εικόνες στο internet για τη συνταγή σας")
        '
        'LinkLabel32
        '
        Me.LinkLabel32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel32.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel32.Image = CType(resources.GetObject("LinkLabel32.Image"), System.Drawing.Image)
        Me.LinkLabel32.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel32.Location = New System.Drawing.Point(510, -14)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(55, 68)
        Me.LinkLabel32.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.LinkLabel32, "Δείτε videos για τη συνταγή σας στο YouTUBE")
        '
        'RecipeBindingSource1
        '
        Me.RecipeBindingSource1.DataMember = "FK__recipe__0000000000000103"
        Me.RecipeBindingSource1.DataSource = Me.RecipecategoryBindingSource
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Black
        Me.FlowLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel11)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(203, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(822, 695)
        Me.FlowLayoutPanel1.TabIndex = 9
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.LinkLabel48)
        Me.Panel3.Controls.Add(Me.LinkLabel34)
        Me.Panel3.Controls.Add(Me.LinkLabel49)
        Me.Panel3.Controls.Add(Me.LinkLabel32)
        Me.Panel3.Controls.Add(Me.LinkLabel50)
        Me.Panel3.Controls.Add(Me.LinkLabel33)
        Me.Panel3.Controls.Add(Me.LinkLabel31)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(793, 41)
        Me.Panel3.TabIndex = 12
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(231, 6)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(153, 30)
        Me.Button11.TabIndex = 44
        Me.Button11.Text = "Αντιγραφή συνταγής"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.UseVisualStyleBackColor = False
        '
        'LinkLabel48
        '
        Me.LinkLabel48.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel48.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel48.Image = CType(resources.GetObject("LinkLabel48.Image"), System.Drawing.Image)
        Me.LinkLabel48.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel48.Location = New System.Drawing.Point(737, -6)
        Me.LinkLabel48.Name = "LinkLabel48"
        Me.LinkLabel48.Size = New System.Drawing.Size(52, 55)
        Me.LinkLabel48.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.LinkLabel48, "Αναζήτηση στο Twitter")
        '
        'LinkLabel49
        '
        Me.LinkLabel49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel49.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel49.Image = CType(resources.GetObject("LinkLabel49.Image"), System.Drawing.Image)
        Me.LinkLabel49.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel49.Location = New System.Drawing.Point(682, -6)
        Me.LinkLabel49.Name = "LinkLabel49"
        Me.LinkLabel49.Size = New System.Drawing.Size(52, 55)
        Me.LinkLabel49.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.LinkLabel49, "Αναζήτηση στο Facebook")
        '
        'LinkLabel50
        '
        Me.LinkLabel50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel50.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel50.Image = CType(resources.GetObject("LinkLabel50.Image"), System.Drawing.Image)
        Me.LinkLabel50.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel50.Location = New System.Drawing.Point(627, -6)
        Me.LinkLabel50.Name = "LinkLabel50"
        Me.LinkLabel50.Size = New System.Drawing.Size(52, 55)
        Me.LinkLabel50.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.LinkLabel50, "Αναζήτηση σε ιστολόγια Blogger")
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.ListView1)
        Me.Panel7.Controls.Add(Me.edit_ri_panel)
        Me.Panel7.Controls.Add(Me.Panel10)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Location = New System.Drawing.Point(3, 479)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(793, 381)
        Me.Panel7.TabIndex = 10
        '
        'ListView1
        '
        Me.ListView1.AutoArrange = False
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader9, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(0, 113)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(495, 235)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.StateImageList = Me.ImageList1
        Me.ListView1.TabIndex = 3
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = ""
        Me.ColumnHeader5.Width = 40
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Συστατικό"
        Me.ColumnHeader1.Width = 182
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Ποσ."
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Μονάδα"
        Me.ColumnHeader3.Width = 170
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Κόστος"
        Me.ColumnHeader4.Width = 76
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Width = 0
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Width = 0
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Σημειώσεις"
        Me.ColumnHeader7.Width = 197
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Σειρά"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "green_button.png")
        Me.ImageList1.Images.SetKeyName(1, "red_button.png")
        Me.ImageList1.Images.SetKeyName(2, "orange_button.png")
        Me.ImageList1.Images.SetKeyName(3, "turquoise_button.png")
        Me.ImageList1.Images.SetKeyName(4, "violet_button.png")
        '
        'edit_ri_panel
        '
        Me.edit_ri_panel.BackColor = System.Drawing.Color.White
        Me.edit_ri_panel.Controls.Add(Me.edit_ri_order)
        Me.edit_ri_panel.Controls.Add(Me.Label33)
        Me.edit_ri_panel.Controls.Add(Me.LinkLabel8)
        Me.edit_ri_panel.Controls.Add(Me.Button12)
        Me.edit_ri_panel.Controls.Add(Me.edit_ri_descr)
        Me.edit_ri_panel.Controls.Add(Me.edit_ri_unit)
        Me.edit_ri_panel.Controls.Add(Me.edit_ri_quantity)
        Me.edit_ri_panel.Controls.Add(Me.edit_ri_ingred)
        Me.edit_ri_panel.Controls.Add(Me.Label34)
        Me.edit_ri_panel.Controls.Add(Me.Label32)
        Me.edit_ri_panel.Controls.Add(Me.Label31)
        Me.edit_ri_panel.Controls.Add(Me.Label30)
        Me.edit_ri_panel.Controls.Add(Me.edit_ri_code)
        Me.edit_ri_panel.Dock = System.Windows.Forms.DockStyle.Right
        Me.edit_ri_panel.Location = New System.Drawing.Point(495, 113)
        Me.edit_ri_panel.Name = "edit_ri_panel"
        Me.edit_ri_panel.Size = New System.Drawing.Size(296, 235)
        Me.edit_ri_panel.TabIndex = 5
        Me.edit_ri_panel.Visible = False
        '
        'edit_ri_order
        '
        Me.edit_ri_order.ContextMenuStrip = Me.put_grams_cmenu
        Me.edit_ri_order.Location = New System.Drawing.Point(88, 99)
        Me.edit_ri_order.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.edit_ri_order.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.edit_ri_order.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.edit_ri_order.Name = "edit_ri_order"
        Me.edit_ri_order.Size = New System.Drawing.Size(193, 20)
        Me.edit_ri_order.TabIndex = 24
        Me.edit_ri_order.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'put_grams_cmenu
        '
        Me.put_grams_cmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ΜεΔεκαδικάΨηφίαToolStripMenuItem})
        Me.put_grams_cmenu.Name = "put_grams_cmenu"
        Me.put_grams_cmenu.Size = New System.Drawing.Size(198, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.ToolStripMenuItem1.Text = "Χωρίς δεκαδικά ψηφία"
        '
        'ΜεΔεκαδικάΨηφίαToolStripMenuItem
        '
        Me.ΜεΔεκαδικάΨηφίαToolStripMenuItem.Name = "ΜεΔεκαδικάΨηφίαToolStripMenuItem"
        Me.ΜεΔεκαδικάΨηφίαToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ΜεΔεκαδικάΨηφίαToolStripMenuItem.Text = "Με δεκαδικά ψηφία"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(48, 101)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 16)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "Σειρά"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel8.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.LinkLabel8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel8.LinkColor = System.Drawing.Color.White
        Me.LinkLabel8.Location = New System.Drawing.Point(8, 205)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(74, 26)
        Me.LinkLabel8.TabIndex = 21
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Άκυρο"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(88, 205)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(198, 26)
        Me.Button12.TabIndex = 20
        Me.Button12.Text = "Εφαρμογή αλλαγών"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'edit_ri_descr
        '
        Me.edit_ri_descr.Location = New System.Drawing.Point(88, 124)
        Me.edit_ri_descr.Multiline = True
        Me.edit_ri_descr.Name = "edit_ri_descr"
        Me.edit_ri_descr.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.edit_ri_descr.Size = New System.Drawing.Size(193, 64)
        Me.edit_ri_descr.TabIndex = 19
        '
        'edit_ri_unit
        '
        Me.edit_ri_unit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.edit_ri_unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.edit_ri_unit.DataSource = Me.MeasurementunitBindingSource1
        Me.edit_ri_unit.DisplayMember = "title"
        Me.edit_ri_unit.FormattingEnabled = True
        Me.edit_ri_unit.Location = New System.Drawing.Point(88, 69)
        Me.edit_ri_unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.edit_ri_unit.Name = "edit_ri_unit"
        Me.edit_ri_unit.Size = New System.Drawing.Size(193, 24)
        Me.edit_ri_unit.TabIndex = 15
        Me.edit_ri_unit.ValueMember = "code"
        '
        'MeasurementunitBindingSource1
        '
        Me.MeasurementunitBindingSource1.DataMember = "measurement_unit"
        Me.MeasurementunitBindingSource1.DataSource = Me.Food_cost_xlDataSet
        '
        'edit_ri_quantity
        '
        Me.edit_ri_quantity.ContextMenuStrip = Me.put_grams_cmenu
        Me.edit_ri_quantity.Location = New System.Drawing.Point(88, 43)
        Me.edit_ri_quantity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.edit_ri_quantity.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.edit_ri_quantity.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.edit_ri_quantity.Name = "edit_ri_quantity"
        Me.edit_ri_quantity.Size = New System.Drawing.Size(193, 20)
        Me.edit_ri_quantity.TabIndex = 14
        Me.edit_ri_quantity.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'edit_ri_ingred
        '
        Me.edit_ri_ingred.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.edit_ri_ingred.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.edit_ri_ingred.DataSource = Me.IngredientBindingSource1
        Me.edit_ri_ingred.DisplayMember = "title"
        Me.edit_ri_ingred.FormattingEnabled = True
        Me.edit_ri_ingred.Location = New System.Drawing.Point(88, 14)
        Me.edit_ri_ingred.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.edit_ri_ingred.Name = "edit_ri_ingred"
        Me.edit_ri_ingred.Size = New System.Drawing.Size(193, 24)
        Me.edit_ri_ingred.TabIndex = 13
        Me.edit_ri_ingred.ValueMember = "code"
        '
        'IngredientBindingSource1
        '
        Me.IngredientBindingSource1.DataMember = "ingredient"
        Me.IngredientBindingSource1.DataSource = Me.Food_cost_xlDataSet
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(21, 122)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(61, 16)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "Σημειώσεις"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(37, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 16)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Μονάδα"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(27, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 16)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Ποσότητα"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(25, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Συστατικό"
        '
        'edit_ri_code
        '
        Me.edit_ri_code.AutoSize = True
        Me.edit_ri_code.ForeColor = System.Drawing.Color.White
        Me.edit_ri_code.Location = New System.Drawing.Point(88, 152)
        Me.edit_ri_code.Name = "edit_ri_code"
        Me.edit_ri_code.Size = New System.Drawing.Size(46, 16)
        Me.edit_ri_code.TabIndex = 22
        Me.edit_ri_code.Text = "Label35"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Panel10.Controls.Add(Me.total_ings)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Location = New System.Drawing.Point(0, 348)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(791, 31)
        Me.Panel10.TabIndex = 4
        '
        'total_ings
        '
        Me.total_ings.AutoSize = True
        Me.total_ings.Location = New System.Drawing.Point(6, 9)
        Me.total_ings.Name = "total_ings"
        Me.total_ings.Size = New System.Drawing.Size(363, 16)
        Me.total_ings.TabIndex = 0
        Me.total_ings.Text = "Συνολικά γραμμάρια αμαγείρευτων συσστατικών που χρησιμοποιήθηκαν :"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Panel8.Controls.Add(Me.Label49)
        Me.Panel8.Controls.Add(Me.LinkLabel9)
        Me.Panel8.Controls.Add(Me.ing_order)
        Me.Panel8.Controls.Add(Me.Label35)
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.new_ing_descr)
        Me.Panel8.Controls.Add(Me.LinkLabel6)
        Me.Panel8.Controls.Add(Me.Label2)
        Me.Panel8.Controls.Add(Me.LinkLabel3)
        Me.Panel8.Controls.Add(Me.NumericUpDown1)
        Me.Panel8.Controls.Add(Me.Button2)
        Me.Panel8.Controls.Add(Me.Label6)
        Me.Panel8.Controls.Add(Me.ComboBox2)
        Me.Panel8.Controls.Add(Me.ComboBox1)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(791, 113)
        Me.Panel8.TabIndex = 2
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(12, 7)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(116, 16)
        Me.Label49.TabIndex = 23
        Me.Label49.Text = "Συστατικά συνταγής"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel9.BackColor = System.Drawing.Color.Khaki
        Me.LinkLabel9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel9.Location = New System.Drawing.Point(495, 81)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(291, 23)
        Me.LinkLabel9.TabIndex = 22
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Επεξεργασία επιλεγμένου συστατικού"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ing_order
        '
        Me.ing_order.ContextMenuStrip = Me.put_grams_cmenu
        Me.ing_order.Location = New System.Drawing.Point(428, 81)
        Me.ing_order.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ing_order.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.ing_order.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ing_order.Name = "ing_order"
        Me.ing_order.Size = New System.Drawing.Size(57, 20)
        Me.ing_order.TabIndex = 21
        Me.ing_order.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(389, 83)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 16)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "Σειρά"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(17, 83)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(61, 16)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "Σημειώσεις"
        '
        'new_ing_descr
        '
        Me.new_ing_descr.Location = New System.Drawing.Point(85, 80)
        Me.new_ing_descr.Name = "new_ing_descr"
        Me.new_ing_descr.Size = New System.Drawing.Size(289, 20)
        Me.new_ing_descr.TabIndex = 18
        '
        'LinkLabel6
        '
        Me.LinkLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel6.BackColor = System.Drawing.Color.DarkKhaki
        Me.LinkLabel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(605, 6)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(85, 69)
        Me.LinkLabel6.TabIndex = 16
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Ανάλυση Επιλεγμένου Συστατικού"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(329, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Μονάδα"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel3.BackColor = System.Drawing.Color.Firebrick
        Me.LinkLabel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel3.LinkColor = System.Drawing.Color.White
        Me.LinkLabel3.Location = New System.Drawing.Point(701, 6)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(85, 69)
        Me.LinkLabel3.TabIndex = 17
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Αφαίρεση επιλεγμένου συστατικού"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.ContextMenuStrip = Me.put_grams_cmenu
        Me.NumericUpDown1.Location = New System.Drawing.Point(270, 48)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown1.TabIndex = 13
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(495, 7)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 67)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Προσθήκη στη συνταγή"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(267, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Ποσότητα"
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.DataSource = Me.MeasurementunitBindingSource
        Me.ComboBox2.DisplayMember = "title"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(332, 48)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(153, 24)
        Me.ComboBox2.TabIndex = 14
        Me.ComboBox2.ValueMember = "code"
        '
        'MeasurementunitBindingSource
        '
        Me.MeasurementunitBindingSource.DataMember = "measurement_unit"
        Me.MeasurementunitBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataSource = Me.IngredientBindingSource
        Me.ComboBox1.DisplayMember = "title"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(15, 48)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(249, 24)
        Me.ComboBox1.TabIndex = 12
        Me.ComboBox1.ValueMember = "code"
        '
        'IngredientBindingSource
        '
        Me.IngredientBindingSource.DataMember = "ingredient"
        Me.IngredientBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(187, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Επιλέξτε συστατικό από τη λίστα σας"
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.DataGridView1)
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Controls.Add(Me.Panel4)
        Me.Panel11.Controls.Add(Me.ToolStrip6)
        Me.Panel11.Controls.Add(Me.Panel13)
        Me.Panel11.Location = New System.Drawing.Point(3, 868)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(793, 361)
        Me.Panel11.TabIndex = 11
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeDataGridViewTextBoxColumn, Me.TitleDataGridViewTextBoxColumn, Me.PORTION_quantity})
        Me.DataGridView1.DataSource = Me.RecipematreialsviewBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(0, 108)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(495, 238)
        Me.DataGridView1.TabIndex = 3
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "code"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        Me.CodeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.CodeDataGridViewTextBoxColumn.HeaderText = ""
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeDataGridViewTextBoxColumn.Width = 5
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "title"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TitleDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Υλικό"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        Me.TitleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PORTION_quantity
        '
        Me.PORTION_quantity.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PORTION_quantity.DataPropertyName = "PORTION_quantity"
        Me.PORTION_quantity.HeaderText = "Ποσότητα / μερίδα"
        Me.PORTION_quantity.Name = "PORTION_quantity"
        Me.PORTION_quantity.ReadOnly = True
        Me.PORTION_quantity.Width = 200
        '
        'RecipematreialsviewBindingSource
        '
        Me.RecipematreialsviewBindingSource.DataMember = "recipe_matreials_view"
        Me.RecipematreialsviewBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel12.Controls.Add(Me.Button5)
        Me.Panel12.Controls.Add(Me.NumericUpDown2)
        Me.Panel12.Controls.Add(Me.Label10)
        Me.Panel12.Controls.Add(Me.ComboBox4)
        Me.Panel12.Controls.Add(Me.Label9)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 25)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(495, 83)
        Me.Panel12.TabIndex = 1
        '
        'Button5
        '
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(363, 44)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(122, 29)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Προσθήκη"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(128, 46)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown2.TabIndex = 3
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(12, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 16)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Ποσότητα στη μερίδα"
        '
        'ComboBox4
        '
        Me.ComboBox4.DataSource = Me.MaterialBindingSource
        Me.ComboBox4.DisplayMember = "title"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(128, 12)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(357, 24)
        Me.ComboBox4.TabIndex = 1
        Me.ComboBox4.ValueMember = "code"
        '
        'MaterialBindingSource
        '
        Me.MaterialBindingSource.DataMember = "material"
        Me.MaterialBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(22, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Επιλέξτε αναλώσιμο"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.LinkLabel4)
        Me.Panel4.Controls.Add(Me.consumable_overall_cost)
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Controls.Add(Me.Label43)
        Me.Panel4.Controls.Add(Me.portion_material_cost)
        Me.Panel4.Controls.Add(Me.PictureBox8)
        Me.Panel4.Controls.Add(Me.Label41)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.recipe_material_cost)
        Me.Panel4.Controls.Add(Me.Label39)
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.material_code_selected)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(495, 25)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(296, 321)
        Me.Panel4.TabIndex = 4
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel4.Location = New System.Drawing.Point(165, 291)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(117, 16)
        Me.LinkLabel4.TabIndex = 2
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Αφαίρεση επιλεγμένου"
        '
        'consumable_overall_cost
        '
        Me.consumable_overall_cost.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.consumable_overall_cost.Location = New System.Drawing.Point(20, 74)
        Me.consumable_overall_cost.Name = "consumable_overall_cost"
        Me.consumable_overall_cost.Size = New System.Drawing.Size(225, 31)
        Me.consumable_overall_cost.TabIndex = 28
        Me.consumable_overall_cost.Text = "..."
        Me.consumable_overall_cost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(14, 48)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(257, 16)
        Me.Label42.TabIndex = 27
        Me.Label42.Text = "Συνολικό κόστος αναλωσίμων για όλη τη συνταγή : "
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(69, 193)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(172, 16)
        Me.Label43.TabIndex = 26
        Me.Label43.Text = "στα έξτρα κόστη της κάθε μερίδας"
        '
        'portion_material_cost
        '
        Me.portion_material_cost.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.portion_material_cost.Location = New System.Drawing.Point(20, 186)
        Me.portion_material_cost.Name = "portion_material_cost"
        Me.portion_material_cost.Size = New System.Drawing.Size(46, 20)
        Me.portion_material_cost.TabIndex = 25
        Me.portion_material_cost.Text = "..."
        Me.portion_material_cost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(22, 244)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(35, 43)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 24
        Me.PictureBox8.TabStop = False
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(68, 246)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(178, 33)
        Me.Label41.TabIndex = 23
        Me.Label41.Text = "Τα αναλώσιμα προσθέτουν στα έξτρα κόστη της συνταγής"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(68, 164)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(154, 16)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "στα έξτρα κόστη της συνταγής"
        '
        'recipe_material_cost
        '
        Me.recipe_material_cost.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.recipe_material_cost.Location = New System.Drawing.Point(20, 157)
        Me.recipe_material_cost.Name = "recipe_material_cost"
        Me.recipe_material_cost.Size = New System.Drawing.Size(46, 20)
        Me.recipe_material_cost.TabIndex = 21
        Me.recipe_material_cost.Text = "..."
        Me.recipe_material_cost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(16, 133)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(194, 16)
        Me.Label39.TabIndex = 20
        Me.Label39.Text = "Το επιλεγμένο αναλώσιμο προσθέτει : "
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label40.Location = New System.Drawing.Point(16, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(160, 18)
        Me.Label40.TabIndex = 19
        Me.Label40.Text = "Στοιχεία κοστολόγησης"
        '
        'material_code_selected
        '
        Me.material_code_selected.AutoSize = True
        Me.material_code_selected.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaterialBindingSource, "code", True))
        Me.material_code_selected.ForeColor = System.Drawing.Color.White
        Me.material_code_selected.Location = New System.Drawing.Point(19, 32)
        Me.material_code_selected.Name = "material_code_selected"
        Me.material_code_selected.Size = New System.Drawing.Size(46, 16)
        Me.material_code_selected.TabIndex = 25
        Me.material_code_selected.Text = "Label42"
        '
        'ToolStrip6
        '
        Me.ToolStrip6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.ToolStrip6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel6})
        Me.ToolStrip6.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.Size = New System.Drawing.Size(791, 25)
        Me.ToolStrip6.TabIndex = 0
        Me.ToolStrip6.Text = "ToolStrip6"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripLabel6.Text = "Αναλώσιμα Συνταγής"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel13.Location = New System.Drawing.Point(0, 346)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(791, 13)
        Me.Panel13.TabIndex = 2
        '
        'IngredientTableAdapter
        '
        Me.IngredientTableAdapter.ClearBeforeFill = True
        '
        'Measurement_unitTableAdapter
        '
        Me.Measurement_unitTableAdapter.ClearBeforeFill = True
        '
        'Recipe_categoryTableAdapter
        '
        Me.Recipe_categoryTableAdapter.ClearBeforeFill = True
        '
        'RecipeTableAdapter
        '
        Me.RecipeTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MaterialTableAdapter
        '
        Me.MaterialTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.articleTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.contact_categoryTableAdapter = Nothing
        Me.TableAdapterManager.contactTableAdapter = Nothing
        Me.TableAdapterManager.food_guideTableAdapter = Nothing
        Me.TableAdapterManager.ingredient_categoryTableAdapter = Nothing
        Me.TableAdapterManager.ingredientTableAdapter = Me.IngredientTableAdapter
        Me.TableAdapterManager.material_categoryTableAdapter = Nothing
        Me.TableAdapterManager.materialTableAdapter = Me.MaterialTableAdapter
        Me.TableAdapterManager.measurement_unitTableAdapter = Me.Measurement_unitTableAdapter
        Me.TableAdapterManager.menu_recipesTableAdapter = Nothing
        Me.TableAdapterManager.menu_segmentTableAdapter = Nothing
        Me.TableAdapterManager.menuTableAdapter = Nothing
        Me.TableAdapterManager.MEREPORT_RECinSEGTableAdapter = Nothing
        Me.TableAdapterManager.notebookTableAdapter = Nothing
        Me.TableAdapterManager.recipe_categoryTableAdapter = Me.Recipe_categoryTableAdapter
        Me.TableAdapterManager.recipe_ingredientsTableAdapter = Nothing
        Me.TableAdapterManager.recipe_materialsTableAdapter = Nothing
        Me.TableAdapterManager.recipeTableAdapter = Me.RecipeTableAdapter
        Me.TableAdapterManager.supplier_categoryTableAdapter = Nothing
        Me.TableAdapterManager.supplier_comboTableAdapter = Nothing
        Me.TableAdapterManager.supplierTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Recipe_matreials_viewTableAdapter
        '
        Me.Recipe_matreials_viewTableAdapter.ClearBeforeFill = True
        '
        'RECIPE_PRINTPAGETableAdapter
        '
        Me.RECIPE_PRINTPAGETableAdapter.ClearBeforeFill = True
        '
        'new_recipe_food
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1025, 695)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "new_recipe_food"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Νέα συνταγή - Φαγητό / Γλυκό"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.RECIPE_PRINTPAGEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECIPE_PRINTPAGEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.subrec_panel.ResumeLayout(False)
        Me.subrec_panel.PerformLayout()
        CType(Me.subrec_wastage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.subrec_grams, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PORTION_calc_costNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipecategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.edit_ri_panel.ResumeLayout(False)
        Me.edit_ri_panel.PerformLayout()
        CType(Me.edit_ri_order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.put_grams_cmenu.ResumeLayout(False)
        CType(Me.MeasurementunitBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edit_ri_quantity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngredientBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.ing_order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeasurementunitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngredientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipematreialsviewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaterialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
