<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IMPORT_INGREDS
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
        Me.components = New System.ComponentModel.Container()
        Me.Food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet()
        Me.Ingredient_categoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Measurement_unitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ingredient_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.ingredient_categoryTableAdapter()
        Me.Measurement_unitTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.measurement_unitTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ingredient_categoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Measurement_unitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Measurement_unitBindingSource
        '
        Me.Measurement_unitBindingSource.DataMember = "measurement_unit"
        Me.Measurement_unitBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Ingredient_categoryTableAdapter
        '
        Me.Ingredient_categoryTableAdapter.ClearBeforeFill = True
        '
        'Measurement_unitTableAdapter
        '
        Me.Measurement_unitTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Κατηγορία :"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.Ingredient_categoryBindingSource
        Me.ComboBox1.DisplayMember = "title"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(130, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.ValueMember = "code"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Μονάδα κόστους :"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.Measurement_unitBindingSource
        Me.ComboBox2.DisplayMember = "title"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Location = New System.Drawing.Point(130, 42)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox2.TabIndex = 3
        Me.ComboBox2.ValueMember = "code"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(370, 45)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Αρχείο κειμένου (π.χ. CSV από λογιστικό φύλλο), ένα συστατικό ανά γραμμή : τίτλος;κόστος μονάδας;φύρα"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 125)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 25)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Επιλογή αρχείου και εισαγωγή..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Αρχεία κειμένου (*.csv;*.txt)|*.csv;*.txt|Όλα τα αρχεία (*.*)|*.*"
        '
        'IMPORT_INGREDS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(395, 162)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "IMPORT_INGREDS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Εισαγωγή συστατικών"
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ingredient_categoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Measurement_unitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Food_cost_xlDataSet As BrateVio.food_cost_xlDataSet
    Friend WithEvents Ingredient_categoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Measurement_unitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ingredient_categoryTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.ingredient_categoryTableAdapter
    Friend WithEvents Measurement_unitTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.measurement_unitTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
