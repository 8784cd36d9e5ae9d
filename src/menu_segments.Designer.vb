<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class menu_segments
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
        Dim TitleLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(menu_segments))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Menu_segmentDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Menu_segmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet
        Me.Button1 = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.PicPictureBox = New System.Windows.Forms.PictureBox
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.Menu_segmentTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.menu_segmentTableAdapter
        Me.TableAdapterManager = New BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager
        Me.Menu_segmentBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Menu_segmentBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        TitleLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Menu_segmentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Menu_segmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Menu_segmentBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_segmentBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.Location = New System.Drawing.Point(143, 14)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.Size = New System.Drawing.Size(39, 13)
        TitleLabel.TabIndex = 0
        TitleLabel.Text = "Τίτλος"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(145, 65)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(62, 13)
        DescriptionLabel.TabIndex = 3
        DescriptionLabel.Text = "Περιγραφή"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.Menu_segmentDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel1)
        Me.SplitContainer1.Panel2.Controls.Add(DescriptionLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DescriptionTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PicPictureBox)
        Me.SplitContainer1.Panel2.Controls.Add(TitleLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TitleTextBox)
        Me.SplitContainer1.Size = New System.Drawing.Size(736, 226)
        Me.SplitContainer1.SplitterDistance = 304
        Me.SplitContainer1.TabIndex = 0
        '
        'Menu_segmentDataGridView
        '
        Me.Menu_segmentDataGridView.AllowUserToAddRows = False
        Me.Menu_segmentDataGridView.AllowUserToResizeColumns = False
        Me.Menu_segmentDataGridView.AllowUserToResizeRows = False
        Me.Menu_segmentDataGridView.AutoGenerateColumns = False
        Me.Menu_segmentDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Menu_segmentDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Menu_segmentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Menu_segmentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.Menu_segmentDataGridView.DataSource = Me.Menu_segmentBindingSource
        Me.Menu_segmentDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Menu_segmentDataGridView.GridColor = System.Drawing.Color.WhiteSmoke
        Me.Menu_segmentDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Menu_segmentDataGridView.Name = "Menu_segmentDataGridView"
        Me.Menu_segmentDataGridView.RowHeadersVisible = False
        Me.Menu_segmentDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Menu_segmentDataGridView.Size = New System.Drawing.Size(304, 226)
        Me.Menu_segmentDataGridView.TabIndex = 0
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
        'Menu_segmentBindingSource
        '
        Me.Menu_segmentBindingSource.DataMember = "menu_segment"
        Me.Menu_segmentBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Food_cost_xlDataSet
        '
        Me.Food_cost_xlDataSet.DataSetName = "food_cost_xlDataSet"
        Me.Food_cost_xlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(148, 177)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(268, 35)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Αποθήκευση"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 145)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(85, 13)
        Me.LinkLabel1.TabIndex = 5
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Αλλαγή εικόνας"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Menu_segmentBindingSource, "description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(148, 81)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBox.Size = New System.Drawing.Size(268, 90)
        Me.DescriptionTextBox.TabIndex = 4
        '
        'PicPictureBox
        '
        Me.PicPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Menu_segmentBindingSource, "pic", True))
        Me.PicPictureBox.Location = New System.Drawing.Point(14, 14)
        Me.PicPictureBox.Name = "PicPictureBox"
        Me.PicPictureBox.Size = New System.Drawing.Size(125, 125)
        Me.PicPictureBox.TabIndex = 3
        Me.PicPictureBox.TabStop = False
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Menu_segmentBindingSource, "title", True))
        Me.TitleTextBox.Location = New System.Drawing.Point(146, 33)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(270, 20)
        Me.TitleTextBox.TabIndex = 1
        '
        'Menu_segmentTableAdapter
        '
        Me.Menu_segmentTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.menu_segmentTableAdapter = Me.Menu_segmentTableAdapter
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
        'Menu_segmentBindingNavigator
        '
        Me.Menu_segmentBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Menu_segmentBindingNavigator.BindingSource = Me.Menu_segmentBindingSource
        Me.Menu_segmentBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Menu_segmentBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Menu_segmentBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Menu_segmentBindingNavigatorSaveItem})
        Me.Menu_segmentBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Menu_segmentBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Menu_segmentBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Menu_segmentBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Menu_segmentBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Menu_segmentBindingNavigator.Name = "Menu_segmentBindingNavigator"
        Me.Menu_segmentBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Menu_segmentBindingNavigator.Size = New System.Drawing.Size(736, 25)
        Me.Menu_segmentBindingNavigator.TabIndex = 1
        Me.Menu_segmentBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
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
        'Menu_segmentBindingNavigatorSaveItem
        '
        Me.Menu_segmentBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Menu_segmentBindingNavigatorSaveItem.Image = CType(resources.GetObject("Menu_segmentBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Menu_segmentBindingNavigatorSaveItem.Name = "Menu_segmentBindingNavigatorSaveItem"
        Me.Menu_segmentBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Menu_segmentBindingNavigatorSaveItem.Text = "Αποθήκευση αλλαγών"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'menu_segments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(736, 251)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Menu_segmentBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "menu_segments"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Τμήματα μενού"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Menu_segmentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Menu_segmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Menu_segmentBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_segmentBindingNavigator.ResumeLayout(False)
        Me.Menu_segmentBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Food_cost_xlDataSet As BrateVio.food_cost_xlDataSet
    Friend WithEvents Menu_segmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Menu_segmentTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.menu_segmentTableAdapter
    Friend WithEvents TableAdapterManager As BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Menu_segmentBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Menu_segmentBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Menu_segmentDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PicPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
