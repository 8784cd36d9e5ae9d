<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class supplier_categories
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim TitleLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(supplier_categories))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Supplier_categoryDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Supplier_categoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.Supplier_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.supplier_categoryTableAdapter
        Me.TableAdapterManager = New BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager
        Me.Supplier_categoryBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Supplier_categoryBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        TitleLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Supplier_categoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Supplier_categoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Supplier_categoryBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Supplier_categoryBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.Location = New System.Drawing.Point(19, 15)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.Size = New System.Drawing.Size(100, 13)
        TitleLabel.TabIndex = 0
        TitleLabel.Text = "Τίτλος κατηγορίας"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(19, 66)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(130, 13)
        DescriptionLabel.TabIndex = 2
        DescriptionLabel.Text = "Σημειώσεις / περιγραφή"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.Supplier_categoryDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel2.Controls.Add(DescriptionLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DescriptionTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(TitleLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TitleTextBox)
        Me.SplitContainer1.Size = New System.Drawing.Size(580, 242)
        Me.SplitContainer1.SplitterDistance = 210
        Me.SplitContainer1.TabIndex = 0
        '
        'Supplier_categoryDataGridView
        '
        Me.Supplier_categoryDataGridView.AllowUserToAddRows = False
        Me.Supplier_categoryDataGridView.AllowUserToResizeRows = False
        Me.Supplier_categoryDataGridView.AutoGenerateColumns = False
        Me.Supplier_categoryDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Supplier_categoryDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Supplier_categoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Supplier_categoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.Supplier_categoryDataGridView.DataSource = Me.Supplier_categoryBindingSource
        Me.Supplier_categoryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Supplier_categoryDataGridView.GridColor = System.Drawing.Color.WhiteSmoke
        Me.Supplier_categoryDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Supplier_categoryDataGridView.Name = "Supplier_categoryDataGridView"
        Me.Supplier_categoryDataGridView.RowHeadersVisible = False
        Me.Supplier_categoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Supplier_categoryDataGridView.Size = New System.Drawing.Size(210, 242)
        Me.Supplier_categoryDataGridView.TabIndex = 0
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
        Me.DataGridViewTextBoxColumn2.HeaderText = "Τίτλος κατηγορίας"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Supplier_categoryBindingSource
        '
        Me.Supplier_categoryBindingSource.DataMember = "supplier_category"
        Me.Supplier_categoryBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Food_cost_xlDataSet
        '
        Me.Food_cost_xlDataSet.DataSetName = "food_cost_xlDataSet"
        Me.Food_cost_xlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Supplier_categoryBindingSource, "description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(22, 82)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBox.Size = New System.Drawing.Size(320, 148)
        Me.DescriptionTextBox.TabIndex = 3
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Supplier_categoryBindingSource, "title", True))
        Me.TitleTextBox.Location = New System.Drawing.Point(22, 31)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(320, 20)
        Me.TitleTextBox.TabIndex = 1
        '
        'Supplier_categoryTableAdapter
        '
        Me.Supplier_categoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.articleTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.contact_categoryTableAdapter = Nothing
        Me.TableAdapterManager.contactTableAdapter = Nothing
        Me.TableAdapterManager.food_guideTableAdapter = Nothing
        Me.TableAdapterManager.ingredient_categoryTableAdapter = Nothing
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
        Me.TableAdapterManager.supplier_categoryTableAdapter = Me.Supplier_categoryTableAdapter
        Me.TableAdapterManager.supplier_comboTableAdapter = Nothing
        Me.TableAdapterManager.supplierTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Supplier_categoryBindingNavigator
        '
        Me.Supplier_categoryBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Supplier_categoryBindingNavigator.BindingSource = Me.Supplier_categoryBindingSource
        Me.Supplier_categoryBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Supplier_categoryBindingNavigator.CountItemFormat = "από {0}"
        Me.Supplier_categoryBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Supplier_categoryBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Supplier_categoryBindingNavigatorSaveItem})
        Me.Supplier_categoryBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Supplier_categoryBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Supplier_categoryBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Supplier_categoryBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Supplier_categoryBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Supplier_categoryBindingNavigator.Name = "Supplier_categoryBindingNavigator"
        Me.Supplier_categoryBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Supplier_categoryBindingNavigator.Size = New System.Drawing.Size(580, 25)
        Me.Supplier_categoryBindingNavigator.TabIndex = 1
        Me.Supplier_categoryBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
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
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        'Supplier_categoryBindingNavigatorSaveItem
        '
        Me.Supplier_categoryBindingNavigatorSaveItem.BackgroundImage = CType(resources.GetObject("Supplier_categoryBindingNavigatorSaveItem.BackgroundImage"), System.Drawing.Image)
        Me.Supplier_categoryBindingNavigatorSaveItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Supplier_categoryBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.White
        Me.Supplier_categoryBindingNavigatorSaveItem.Image = CType(resources.GetObject("Supplier_categoryBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Supplier_categoryBindingNavigatorSaveItem.Name = "Supplier_categoryBindingNavigatorSaveItem"
        Me.Supplier_categoryBindingNavigatorSaveItem.Size = New System.Drawing.Size(96, 22)
        Me.Supplier_categoryBindingNavigatorSaveItem.Text = "Αποθήκευση"
        '
        'supplier_categories
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 267)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Supplier_categoryBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "supplier_categories"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Κατηγορίες προμηθευτών"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Supplier_categoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Supplier_categoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Supplier_categoryBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Supplier_categoryBindingNavigator.ResumeLayout(False)
        Me.Supplier_categoryBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Food_cost_xlDataSet As BrateVio.food_cost_xlDataSet
    Friend WithEvents Supplier_categoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Supplier_categoryTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.supplier_categoryTableAdapter
    Friend WithEvents TableAdapterManager As BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Supplier_categoryBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Supplier_categoryBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Supplier_categoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
