<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ing_cats_edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ing_cats_edit))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet
        Me.Ingredient_categoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ingredient_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.ingredient_categoryTableAdapter
        Me.TableAdapterManager = New BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager
        Me.Ingredient_categoryBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Ingredient_categoryBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.Ingredient_categoryDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ingredient_categoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ingredient_categoryBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ingredient_categoryBindingNavigator.SuspendLayout()
        CType(Me.Ingredient_categoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Food_cost_xlDataSet
        '
        Me.Food_cost_xlDataSet.DataSetName = "food_cost_xlDataSet"
        Me.Food_cost_xlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ingredient_categoryBindingSource
        '
        Me.Ingredient_categoryBindingSource.DataMember = "ingredient_category"
        Me.Ingredient_categoryBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Ingredient_categoryTableAdapter
        '
        Me.Ingredient_categoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.articleTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.contact_categoryTableAdapter = Nothing
        Me.TableAdapterManager.contactTableAdapter = Nothing
        Me.TableAdapterManager.food_guideTableAdapter = Nothing
        Me.TableAdapterManager.ingredient_categoryTableAdapter = Me.Ingredient_categoryTableAdapter
        Me.TableAdapterManager.ingredientTableAdapter = Nothing
        Me.TableAdapterManager.material_categoryTableAdapter = Nothing
        Me.TableAdapterManager.materialTableAdapter = Nothing
        Me.TableAdapterManager.measurement_unitTableAdapter = Nothing
        Me.TableAdapterManager.menu_recipesTableAdapter = Nothing
        Me.TableAdapterManager.menu_segmentTableAdapter = Nothing
        Me.TableAdapterManager.menuTableAdapter = Nothing
        Me.TableAdapterManager.MEREPORT_RECinSEGTableAdapter = Nothing
        Me.TableAdapterManager.notebookTableAdapter = Nothing
        Me.TableAdapterManager.recipe_categoryTableAdapter = Nothing
        Me.TableAdapterManager.recipe_ingredientsTableAdapter = Nothing
        Me.TableAdapterManager.recipe_materialsTableAdapter = Nothing
        Me.TableAdapterManager.recipeTableAdapter = Nothing
        Me.TableAdapterManager.supplier_categoryTableAdapter = Nothing
        Me.TableAdapterManager.supplier_comboTableAdapter = Nothing
        Me.TableAdapterManager.supplierTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Ingredient_categoryBindingNavigator
        '
        Me.Ingredient_categoryBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Ingredient_categoryBindingNavigator.BackColor = System.Drawing.Color.OliveDrab
        Me.Ingredient_categoryBindingNavigator.BindingSource = Me.Ingredient_categoryBindingSource
        Me.Ingredient_categoryBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ingredient_categoryBindingNavigator.CountItemFormat = "από {0}"
        Me.Ingredient_categoryBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ingredient_categoryBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Ingredient_categoryBindingNavigatorSaveItem})
        Me.Ingredient_categoryBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ingredient_categoryBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ingredient_categoryBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ingredient_categoryBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ingredient_categoryBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ingredient_categoryBindingNavigator.Name = "Ingredient_categoryBindingNavigator"
        Me.Ingredient_categoryBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ingredient_categoryBindingNavigator.Size = New System.Drawing.Size(869, 25)
        Me.Ingredient_categoryBindingNavigator.TabIndex = 0
        Me.Ingredient_categoryBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Νέα κατηγορία"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.White
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(46, 22)
        Me.BindingNavigatorCountItem.Text = "από {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Διαγραφή"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Ingredient_categoryBindingNavigatorSaveItem
        '
        Me.Ingredient_categoryBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.White
        Me.Ingredient_categoryBindingNavigatorSaveItem.Image = CType(resources.GetObject("Ingredient_categoryBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ingredient_categoryBindingNavigatorSaveItem.Name = "Ingredient_categoryBindingNavigatorSaveItem"
        Me.Ingredient_categoryBindingNavigatorSaveItem.Size = New System.Drawing.Size(96, 22)
        Me.Ingredient_categoryBindingNavigatorSaveItem.Text = "Αποθήκευση"
        '
        'Ingredient_categoryDataGridView
        '
        Me.Ingredient_categoryDataGridView.AllowUserToAddRows = False
        Me.Ingredient_categoryDataGridView.AllowUserToDeleteRows = False
        Me.Ingredient_categoryDataGridView.AllowUserToResizeColumns = False
        Me.Ingredient_categoryDataGridView.AllowUserToResizeRows = False
        Me.Ingredient_categoryDataGridView.AutoGenerateColumns = False
        Me.Ingredient_categoryDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Ingredient_categoryDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Ingredient_categoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ingredient_categoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.Ingredient_categoryDataGridView.DataSource = Me.Ingredient_categoryBindingSource
        Me.Ingredient_categoryDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ingredient_categoryDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.Ingredient_categoryDataGridView.MultiSelect = False
        Me.Ingredient_categoryDataGridView.Name = "Ingredient_categoryDataGridView"
        Me.Ingredient_categoryDataGridView.RowHeadersVisible = False
        Me.Ingredient_categoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Ingredient_categoryDataGridView.Size = New System.Drawing.Size(648, 282)
        Me.Ingredient_categoryDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "code"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 5
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Τίτλος"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 307)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(869, 56)
        Me.Panel1.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 43)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(56, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(286, 34)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Πατήστε το κουμπί με το + για να προσθέσετε μια νέα κατηγορία για τα συστατικά σας" & _
            "!"
        '
        'PictureBox2
        '
        Me.PictureBox2.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Ingredient_categoryBindingSource, "pic", True))
        Me.PictureBox2.Location = New System.Drawing.Point(665, 39)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(192, 163)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(665, 206)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(192, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Αλλαγή εικόνας"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(665, 231)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(192, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Συμπίεση εικόνας"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(757, 152)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(2, 2)
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ingredient_categoryBindingSource, "code", True))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(280, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Label2"
        '
        'ing_cats_edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(869, 363)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Ingredient_categoryDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Ingredient_categoryBindingNavigator)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ing_cats_edit"
        Me.Text = "Κατηγορίες Συστατικών"
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ingredient_categoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ingredient_categoryBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ingredient_categoryBindingNavigator.ResumeLayout(False)
        Me.Ingredient_categoryBindingNavigator.PerformLayout()
        CType(Me.Ingredient_categoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Food_cost_xlDataSet As BrateVio.food_cost_xlDataSet
    Friend WithEvents Ingredient_categoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ingredient_categoryTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.ingredient_categoryTableAdapter
    Friend WithEvents TableAdapterManager As BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ingredient_categoryBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Ingredient_categoryBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Ingredient_categoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
