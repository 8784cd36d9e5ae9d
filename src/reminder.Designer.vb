<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reminder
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
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim MobileLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(reminder))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataRepeater1 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.First_nameLabel1 = New System.Windows.Forms.Label()
        Me.BirthdaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet()
        Me.Last_nameLabel1 = New System.Windows.Forms.Label()
        Me.PhoneLabel1 = New System.Windows.Forms.Label()
        Me.MobileLabel1 = New System.Windows.Forms.Label()
        Me.EmailLabel1 = New System.Windows.Forms.Label()
        Me.BirthdaysTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.birthdaysTableAdapter()
        Me.TableAdapterManager = New BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataRepeater2 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NamedaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NamedaysTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.namedaysTableAdapter()
        PhoneLabel = New System.Windows.Forms.Label()
        MobileLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Me.DataRepeater1.ItemTemplate.SuspendLayout()
        Me.DataRepeater1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.BirthdaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataRepeater2.ItemTemplate.SuspendLayout()
        Me.DataRepeater2.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.NamedaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.ForeColor = System.Drawing.Color.Maroon
        PhoneLabel.Location = New System.Drawing.Point(108, 3)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(27, 13)
        PhoneLabel.TabIndex = 2
        PhoneLabel.Text = "Τηλ."
        '
        'MobileLabel
        '
        MobileLabel.AutoSize = True
        MobileLabel.ForeColor = System.Drawing.Color.DarkGoldenrod
        MobileLabel.Location = New System.Drawing.Point(186, 3)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(25, 13)
        MobileLabel.TabIndex = 4
        MobileLabel.Text = "Κιν."
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Label2.Location = New System.Drawing.Point(262, 3)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(40, 13)
        Label2.TabIndex = 6
        Label2.Text = "email : "
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Maroon
        Label6.Location = New System.Drawing.Point(108, 3)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(27, 13)
        Label6.TabIndex = 2
        Label6.Text = "Τηλ."
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ForeColor = System.Drawing.Color.DarkGoldenrod
        Label8.Location = New System.Drawing.Point(186, 3)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(25, 13)
        Label8.TabIndex = 4
        Label8.Text = "Κιν."
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Label10.Location = New System.Drawing.Point(262, 3)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(40, 13)
        Label10.TabIndex = 6
        Label10.Text = "email : "
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(473, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Σήμερα έχουν γενέθλια"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataRepeater1
        '
        Me.DataRepeater1.BackColor = System.Drawing.Color.Honeydew
        Me.DataRepeater1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataRepeater1.ItemHeaderVisible = False
        '
        'DataRepeater1.ItemTemplate
        '
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.FlowLayoutPanel1)
        Me.DataRepeater1.ItemTemplate.Size = New System.Drawing.Size(465, 48)
        Me.DataRepeater1.Location = New System.Drawing.Point(0, 23)
        Me.DataRepeater1.Name = "DataRepeater1"
        Me.DataRepeater1.Size = New System.Drawing.Size(473, 107)
        Me.DataRepeater1.TabIndex = 1
        Me.DataRepeater1.Text = "DataRepeater1"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.First_nameLabel1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Last_nameLabel1)
        Me.FlowLayoutPanel1.Controls.Add(PhoneLabel)
        Me.FlowLayoutPanel1.Controls.Add(Me.PhoneLabel1)
        Me.FlowLayoutPanel1.Controls.Add(MobileLabel)
        Me.FlowLayoutPanel1.Controls.Add(Me.MobileLabel1)
        Me.FlowLayoutPanel1.Controls.Add(Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.EmailLabel1)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(3)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(461, 43)
        Me.FlowLayoutPanel1.TabIndex = 6
        '
        'First_nameLabel1
        '
        Me.First_nameLabel1.AutoSize = True
        Me.First_nameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirthdaysBindingSource, "first_name", True))
        Me.First_nameLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.First_nameLabel1.Location = New System.Drawing.Point(6, 3)
        Me.First_nameLabel1.Name = "First_nameLabel1"
        Me.First_nameLabel1.Size = New System.Drawing.Size(45, 13)
        Me.First_nameLabel1.TabIndex = 1
        Me.First_nameLabel1.Text = "Label2"
        '
        'BirthdaysBindingSource
        '
        Me.BirthdaysBindingSource.DataMember = "birthdays"
        Me.BirthdaysBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Food_cost_xlDataSet
        '
        Me.Food_cost_xlDataSet.DataSetName = "food_cost_xlDataSet"
        Me.Food_cost_xlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Last_nameLabel1
        '
        Me.Last_nameLabel1.AutoSize = True
        Me.Last_nameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirthdaysBindingSource, "last_name", True))
        Me.Last_nameLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Last_nameLabel1.Location = New System.Drawing.Point(57, 3)
        Me.Last_nameLabel1.Name = "Last_nameLabel1"
        Me.Last_nameLabel1.Size = New System.Drawing.Size(45, 13)
        Me.Last_nameLabel1.TabIndex = 2
        Me.Last_nameLabel1.Text = "Label2"
        '
        'PhoneLabel1
        '
        Me.PhoneLabel1.AutoSize = True
        Me.PhoneLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirthdaysBindingSource, "phone", True))
        Me.PhoneLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.PhoneLabel1.Location = New System.Drawing.Point(141, 3)
        Me.PhoneLabel1.Name = "PhoneLabel1"
        Me.PhoneLabel1.Size = New System.Drawing.Size(39, 13)
        Me.PhoneLabel1.TabIndex = 3
        Me.PhoneLabel1.Text = "Label2"
        '
        'MobileLabel1
        '
        Me.MobileLabel1.AutoSize = True
        Me.MobileLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirthdaysBindingSource, "mobile", True))
        Me.MobileLabel1.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.MobileLabel1.Location = New System.Drawing.Point(217, 3)
        Me.MobileLabel1.Name = "MobileLabel1"
        Me.MobileLabel1.Size = New System.Drawing.Size(39, 13)
        Me.MobileLabel1.TabIndex = 5
        Me.MobileLabel1.Text = "Label2"
        '
        'EmailLabel1
        '
        Me.EmailLabel1.AutoSize = True
        Me.EmailLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirthdaysBindingSource, "email", True))
        Me.EmailLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.EmailLabel1.Location = New System.Drawing.Point(308, 3)
        Me.EmailLabel1.Name = "EmailLabel1"
        Me.EmailLabel1.Size = New System.Drawing.Size(39, 13)
        Me.EmailLabel1.TabIndex = 8
        Me.EmailLabel1.Text = "Label3"
        '
        'BirthdaysTableAdapter
        '
        Me.BirthdaysTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.articleTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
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
        Me.TableAdapterManager.supplier_categoryTableAdapter = Nothing
        Me.TableAdapterManager.supplier_comboTableAdapter = Nothing
        Me.TableAdapterManager.supplierTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(473, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Σήμερα γιορτάζουν"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataRepeater2
        '
        Me.DataRepeater2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.DataRepeater2.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataRepeater2.ItemHeaderVisible = False
        '
        'DataRepeater2.ItemTemplate
        '
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.FlowLayoutPanel2)
        Me.DataRepeater2.ItemTemplate.Size = New System.Drawing.Size(465, 48)
        Me.DataRepeater2.Location = New System.Drawing.Point(0, 153)
        Me.DataRepeater2.Name = "DataRepeater2"
        Me.DataRepeater2.Size = New System.Drawing.Size(473, 107)
        Me.DataRepeater2.TabIndex = 3
        Me.DataRepeater2.Text = "DataRepeater2"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel2.Controls.Add(Label6)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label7)
        Me.FlowLayoutPanel2.Controls.Add(Label8)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label9)
        Me.FlowLayoutPanel2.Controls.Add(Label10)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label11)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Padding = New System.Windows.Forms.Padding(3)
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(461, 43)
        Me.FlowLayoutPanel2.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NamedaysBindingSource, "last_name", True))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Label2"
        '
        'NamedaysBindingSource
        '
        Me.NamedaysBindingSource.DataMember = "namedays"
        Me.NamedaysBindingSource.DataSource = Me.Food_cost_xlDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NamedaysBindingSource, "first_name", True))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.Location = New System.Drawing.Point(57, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Label2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NamedaysBindingSource, "phone", True))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(141, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Label2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NamedaysBindingSource, "mobile", True))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label9.Location = New System.Drawing.Point(217, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Label2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NamedaysBindingSource, "email", True))
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Location = New System.Drawing.Point(308, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Label3"
        '
        'NamedaysTableAdapter
        '
        Me.NamedaysTableAdapter.ClearBeforeFill = True
        '
        'reminder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(473, 262)
        Me.Controls.Add(Me.DataRepeater2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataRepeater1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "reminder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Υπενθυμίσεις"
        Me.DataRepeater1.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.BirthdaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataRepeater2.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater2.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.NamedaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataRepeater1 As Microsoft.VisualBasic.PowerPacks.DataRepeater
    Friend WithEvents Food_cost_xlDataSet As BrateVio.food_cost_xlDataSet
    Friend WithEvents BirthdaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BirthdaysTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.birthdaysTableAdapter
    Friend WithEvents TableAdapterManager As BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents First_nameLabel1 As System.Windows.Forms.Label
    Friend WithEvents Last_nameLabel1 As System.Windows.Forms.Label
    Friend WithEvents PhoneLabel1 As System.Windows.Forms.Label
    Friend WithEvents MobileLabel1 As System.Windows.Forms.Label
    Friend WithEvents EmailLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataRepeater2 As Microsoft.VisualBasic.PowerPacks.DataRepeater
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NamedaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NamedaysTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.namedaysTableAdapter
End Class
