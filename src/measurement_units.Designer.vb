<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class measurement_units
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
        Me.Measurement_unitDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Measurement_unitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet
        Me.Measurement_unitTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.measurement_unitTableAdapter
        Me.Measurement_unitBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.Measurement_unitBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        CType(Me.Measurement_unitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Measurement_unitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Measurement_unitBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Measurement_unitBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Measurement_unitDataGridView
        '
        Me.Measurement_unitDataGridView.AllowUserToAddRows = False
        Me.Measurement_unitDataGridView.AllowUserToResizeRows = False
        Me.Measurement_unitDataGridView.AutoGenerateColumns = False
        Me.Measurement_unitDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Measurement_unitDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Measurement_unitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Measurement_unitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.Measurement_unitDataGridView.DataSource = Me.Measurement_unitBindingSource
        Me.Measurement_unitDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Measurement_unitDataGridView.GridColor = System.Drawing.Color.WhiteSmoke
        Me.Measurement_unitDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.Measurement_unitDataGridView.Name = "Measurement_unitDataGridView"
        Me.Measurement_unitDataGridView.RowHeadersVisible = False
        Me.Measurement_unitDataGridView.Size = New System.Drawing.Size(424, 276)
        Me.Measurement_unitDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Τίτλος"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "gr_val"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Γραμμάρια ανά μονάδα"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 150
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
        'Measurement_unitTableAdapter
        '
        Me.Measurement_unitTableAdapter.ClearBeforeFill = True
        '
        'Measurement_unitBindingNavigator
        '
        Me.Measurement_unitBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Measurement_unitBindingNavigator.BindingSource = Me.Measurement_unitBindingSource
        Me.Measurement_unitBindingNavigator.CountItem = Nothing
        Me.Measurement_unitBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Measurement_unitBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Measurement_unitBindingNavigatorSaveItem})
        Me.Measurement_unitBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Measurement_unitBindingNavigator.MoveFirstItem = Nothing
        Me.Measurement_unitBindingNavigator.MoveLastItem = Nothing
        Me.Measurement_unitBindingNavigator.MoveNextItem = Nothing
        Me.Measurement_unitBindingNavigator.MovePreviousItem = Nothing
        Me.Measurement_unitBindingNavigator.Name = "Measurement_unitBindingNavigator"
        Me.Measurement_unitBindingNavigator.PositionItem = Nothing
        Me.Measurement_unitBindingNavigator.Size = New System.Drawing.Size(424, 25)
        Me.Measurement_unitBindingNavigator.TabIndex = 1
        Me.Measurement_unitBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Νέα μονάδα"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Διαγραφή"
        '
        'Measurement_unitBindingNavigatorSaveItem
        '
        Me.Measurement_unitBindingNavigatorSaveItem.Name = "Measurement_unitBindingNavigatorSaveItem"
        Me.Measurement_unitBindingNavigatorSaveItem.Text = "Αποθήκευση"
        '
        'measurement_units
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 301)
        Me.Controls.Add(Me.Measurement_unitDataGridView)
        Me.Controls.Add(Me.Measurement_unitBindingNavigator)
        Me.Name = "measurement_units"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Μονάδες μέτρησης"
        CType(Me.Measurement_unitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Measurement_unitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Measurement_unitBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Measurement_unitBindingNavigator.ResumeLayout(False)
        Me.Measurement_unitBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Measurement_unitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Measurement_unitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Food_cost_xlDataSet As BrateVio.food_cost_xlDataSet
    Friend WithEvents Measurement_unitTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.measurement_unitTableAdapter
    Friend WithEvents Measurement_unitBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Measurement_unitBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
End Class
