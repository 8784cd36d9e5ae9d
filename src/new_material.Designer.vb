<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class new_material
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
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim Unit_costLabel As System.Windows.Forms.Label
        Dim SupplierLabel As System.Windows.Forms.Label
        Dim DescrLabel As System.Windows.Forms.Label
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.CategoryComboBox = New System.Windows.Forms.ComboBox
        Me.Unit_costTextBox = New System.Windows.Forms.TextBox
        Me.SupplierComboBox = New System.Windows.Forms.ComboBox
        Me.DescrTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Material_categoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SupplierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet
        Me.Material_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.material_categoryTableAdapter
        Me.SupplierTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.supplierTableAdapter
        TitleLabel = New System.Windows.Forms.Label
        CategoryLabel = New System.Windows.Forms.Label
        Unit_costLabel = New System.Windows.Forms.Label
        SupplierLabel = New System.Windows.Forms.Label
        DescrLabel = New System.Windows.Forms.Label
        CType(Me.Material_categoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.Location = New System.Drawing.Point(12, 15)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.Text = "Τίτλος"
        '
        'CategoryLabel
        '
        CategoryLabel.AutoSize = True
        CategoryLabel.Location = New System.Drawing.Point(12, 45)
        CategoryLabel.Name = "CategoryLabel"
        CategoryLabel.Text = "Κατηγορία"
        '
        'Unit_costLabel
        '
        Unit_costLabel.AutoSize = True
        Unit_costLabel.Location = New System.Drawing.Point(12, 75)
        Unit_costLabel.Name = "Unit_costLabel"
        Unit_costLabel.Text = "Κόστος μονάδας"
        '
        'SupplierLabel
        '
        SupplierLabel.AutoSize = True
        SupplierLabel.Location = New System.Drawing.Point(12, 105)
        SupplierLabel.Name = "SupplierLabel"
        SupplierLabel.Text = "Προμηθευτής"
        '
        'DescrLabel
        '
        DescrLabel.AutoSize = True
        DescrLabel.Location = New System.Drawing.Point(12, 135)
        DescrLabel.Name = "DescrLabel"
        DescrLabel.Text = "Σημειώσεις"
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Location = New System.Drawing.Point(120, 12)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(260, 20)
        Me.TitleTextBox.TabIndex = 0
        '
        'CategoryComboBox
        '
        Me.CategoryComboBox.DataSource = Me.Material_categoryBindingSource
        Me.CategoryComboBox.DisplayMember = "title"
        Me.CategoryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CategoryComboBox.Location = New System.Drawing.Point(120, 42)
        Me.CategoryComboBox.Name = "CategoryComboBox"
        Me.CategoryComboBox.Size = New System.Drawing.Size(260, 21)
        Me.CategoryComboBox.TabIndex = 1
        Me.CategoryComboBox.ValueMember = "code"
        '
        'Unit_costTextBox
        '
        Me.Unit_costTextBox.Location = New System.Drawing.Point(120, 72)
        Me.Unit_costTextBox.Name = "Unit_costTextBox"
        Me.Unit_costTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Unit_costTextBox.TabIndex = 2
        Me.Unit_costTextBox.Text = "0"
        '
        'SupplierComboBox
        '
        Me.SupplierComboBox.DataSource = Me.SupplierBindingSource
        Me.SupplierComboBox.DisplayMember = "title"
        Me.SupplierComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SupplierComboBox.Location = New System.Drawing.Point(120, 102)
        Me.SupplierComboBox.Name = "SupplierComboBox"
        Me.SupplierComboBox.Size = New System.Drawing.Size(260, 21)
        Me.SupplierComboBox.TabIndex = 3
        Me.SupplierComboBox.ValueMember = "code"
        '
        'DescrTextBox
        '
        Me.DescrTextBox.Location = New System.Drawing.Point(120, 132)
        Me.DescrTextBox.Multiline = True
        Me.DescrTextBox.Name = "DescrTextBox"
        Me.DescrTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescrTextBox.Size = New System.Drawing.Size(260, 80)
        Me.DescrTextBox.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(120, 222)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(260, 35)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Αποθήκευση"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Material_categoryBindingSource
        '
        Me.Material_categoryBindingSource.DataMember = "material_category"
        Me.Material_categoryBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'SupplierBindingSource
        '
        Me.SupplierBindingSource.DataMember = "supplier"
        Me.SupplierBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Food_cost_xlDataSet
        '
        Me.Food_cost_xlDataSet.DataSetName = "food_cost_xlDataSet"
        Me.Food_cost_xlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Material_categoryTableAdapter
        '
        Me.Material_categoryTableAdapter.ClearBeforeFill = True
        '
        'SupplierTableAdapter
        '
        Me.SupplierTableAdapter.ClearBeforeFill = True
        '
        'new_material
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 270)
        Me.Controls.Add(TitleLabel)
        Me.Controls.Add(Me.TitleTextBox)
        Me.Controls.Add(CategoryLabel)
        Me.Controls.Add(Me.CategoryComboBox)
        Me.Controls.Add(Unit_costLabel)
        Me.Controls.Add(Me.Unit_costTextBox)
        Me.Controls.Add(SupplierLabel)
        Me.Controls.Add(Me.SupplierComboBox)
        Me.Controls.Add(DescrLabel)
        Me.Controls.Add(Me.DescrTextBox)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "new_material"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Νέο αναλώσιμο"
        CType(Me.Material_categoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Unit_costTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SupplierComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DescrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Material_categoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupplierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Food_cost_xlDataSet As BrateVio.food_cost_xlDataSet
    Friend WithEvents Material_categoryTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.material_categoryTableAdapter
    Friend WithEvents SupplierTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.supplierTableAdapter
End Class
