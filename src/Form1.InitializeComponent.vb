Partial Public Class Form1
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Bottom_Options_Bar = New Panel()
        Me.Panel1 = New Panel()
        Me.Clock_Label = New Label()
        Me.Timer1 = New Timer(Me.components)
        Me.More_Options_Panel = New Panel()
        Me.PictureBox4 = New PictureBox()
        Me.PictureBox3 = New PictureBox()
        Me.PictureBox2 = New PictureBox()
        Me.PictureBox1 = New PictureBox()
        Me.Label3 = New Label()
        Me.PictureBox5 = New PictureBox()
        Me.Label10 = New Label()
        Me.PictureBox10 = New PictureBox()
        Me.Label9 = New Label()
        Me.PictureBox9 = New PictureBox()
        Me.Label8 = New Label()
        Me.PictureBox8 = New PictureBox()
        Me.Label7 = New Label()
        Me.PictureBox7 = New PictureBox()
        Me.Label2 = New Label()
        Me.Label6 = New Label()
        Me.PictureBox6 = New PictureBox()
        Me.Label5 = New Label()
        Me.Label4 = New Label()
        Me.PictureBox11 = New PictureBox()
        Me.PictureBox22 = New PictureBox()
        Me.PictureBox21 = New PictureBox()
        Me.PictureBox20 = New PictureBox()
        Me.PictureBox19 = New PictureBox()
        Me.PictureBox18 = New PictureBox()
        Me.PictureBox17 = New PictureBox()
        Me.PictureBox16 = New PictureBox()
        Me.PictureBox15 = New PictureBox()
        Me.PictureBox14 = New PictureBox()
        Me.PictureBox13 = New PictureBox()
        Me.PictureBox12 = New PictureBox()
        Me.TabControl1 = New TabControl()
        Me.TabPage2 = New TabPage()
        Me.TabPage3 = New TabPage()
        Me.TabPage4 = New TabPage()
        Me.TabPage5 = New TabPage()
        Me.TabPage6 = New TabPage()
        Me.TabPage7 = New TabPage()
        Me.TabPage8 = New TabPage()
        Me.TabPage9 = New TabPage()
        Me.TabPage10 = New TabPage()
        Me.TabPage11 = New TabPage()
        Me.TabPage12 = New TabPage()
        Me.TabPage13 = New TabPage()
        Me.PictureBox23 = New PictureBox()
        Me.PictureBox26 = New PictureBox()
        Me.PictureBox27 = New PictureBox()
        Me.PictureBox28 = New PictureBox()
        Me.PictureBox30 = New PictureBox()
        Me.Panel3 = New Panel()
        Me.SplitContainer1 = New SplitContainer()
        Me.Panel4 = New Panel()
        Me.Panel5 = New Panel()
        Me.new_ingredient_panel = New Panel()
        Me.ComboBox1 = New ComboBox()
        Me.Food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet()
        Me.IngredientcategoryBindingSource = New BindingSource(Me.components)
        Me.Ingredient_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.ingredient_categoryTableAdapter()
        Me.IngredientBindingSource = New BindingSource(Me.components)
        Me.IngredientTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.ingredientTableAdapter()
        Me.TableAdapterManager = New BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager()
        Me.Label11 = New Label()
        Me.Label17 = New Label()
        Me.Label16 = New Label()
        Me.Food_guideTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.food_guideTableAdapter()
        Me.PictureBox155 = New PictureBox()
        Me.Label94 = New Label()
        Me.Label95 = New Label()
        Me.Button49 = New Button()
        Me.Button50 = New Button()
        Me.Panel54 = New Panel()
        Me.Label96 = New Label()
        Me.LinkLabel27 = New LinkLabel()
        Me.LinkLabel28 = New LinkLabel()
        Me.LinkLabel29 = New LinkLabel()
        Me.LinkLabel30 = New LinkLabel()
        Me.TextBox23 = New TextBox()
        Me.Label97 = New Label()
        Me.Button52 = New Button()
        Me.Button51 = New Button()
        Me.LinkLabel34 = New LinkLabel()
        Me.LinkLabel31 = New LinkLabel()
        Me.LinkLabel33 = New LinkLabel()
        Me.LinkLabel32 = New LinkLabel()
        Me.PictureBox142 = New PictureBox()
        Me.PictureBox143 = New PictureBox()
        Me.Label98 = New Label()
        Me.PictureBox158 = New PictureBox()
        Me.Label99 = New Label()
        Me.TabPage21 = New TabPage()
        Me.TabPage22 = New TabPage()
        Me.Panel55 = New Panel()
        Me.Panel56 = New Panel()
        Me.Label106 = New Label()
        Me.Label107 = New Label()
        Me.Label108 = New Label()
        Me.Label109 = New Label()
        Me.Label111 = New Label()
        Me.Label112 = New Label()
        Me.Button53 = New Button()
        Me.sel_ingred_id = New Label()
        Me.ComboBox8 = New ComboBox()
        Me.NumericUpDown4 = New NumericUpDown()
        Me.MeasurementunitBindingSource3 = New BindingSource(Me.components)
        Me.SupplierBindingSource1 = New BindingSource(Me.components)
        Me.Panel57 = New Panel()
        Me.Label115 = New Label()
        Me.Panel58 = New Panel()
        Me.Panel59 = New Panel()
        Me.Panel60 = New Panel()
        Me.Label118 = New Label()
        Me.LinkLabel36 = New LinkLabel()
        Me.Label119 = New Label()
        Me.Label117 = New Label()
        Me.LinkLabel35 = New LinkLabel()
        Me.Label116 = New Label()
        Me.Panel63 = New Panel()
        Me.Label123 = New Label()
        Me.LinkLabel40 = New LinkLabel()
        Me.Label124 = New Label()
        Me.Panel65 = New Panel()
        Me.Label127 = New Label()
        Me.LinkLabel41 = New LinkLabel()
        Me.Label128 = New Label()
        Me.Panel66 = New Panel()
        Me.Label129 = New Label()
        Me.LinkLabel42 = New LinkLabel()
        Me.Label130 = New Label()
        Me.Panel67 = New Panel()
        Me.Label120 = New Label()
        Me.DataRepeater13 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.PictureBox48 = New PictureBox()
        Me.PHOTOGALLERYBindingSource = New BindingSource(Me.components)
        Me.PHOTO_GALLERYTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.PHOTO_GALLERYTableAdapter()
        Me.Label132 = New Label()
        Me.Label131 = New Label()
        Me.TableLayoutPanel4 = New TableLayoutPanel()
        Me.RadioButton2 = New RadioButton()
        Me.Panel42 = New Panel()
        Me.Panel89 = New Panel()
        Me.Panel88 = New Panel()
        Me.Panel87 = New Panel()
        Me.TabControl6 = New TabControl()
        Me.TabPage26 = New TabPage()
        Me.TabPage27 = New TabPage()
        Me.Panel86 = New Panel()
        Me.nutr_calories = New NumericUpDown()
        Me.Label194 = New Label()
        Me.Label193 = New Label()
        Me.Label192 = New Label()
        Me.Label191 = New Label()
        Me.nutr_fat = New NumericUpDown()
        Me.nutr_hydrades = New NumericUpDown()
        Me.nutr_proteins = New NumericUpDown()
        Me.nutr_explain = New Label()
        Me.Label190 = New Label()
        Me.LinkLabel59 = New LinkLabel()
        Me.LinkLabel58 = New LinkLabel()
        Me.TabControl7 = New TabControl()
        Me.TabPage29 = New TabPage()
        Me.TabPage30 = New TabPage()
        Me.menu_printout_costBindingSource = New BindingSource(Me.components)
        Me.Panel90 = New Panel()
        Me.TabPage28 = New TabPage()
        Me.menu_printout_costTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.menu_printout_costTableAdapter()
        Me.Button90 = New Button()
        Me.Button89 = New Button()
        Me.Label195 = New Label()
        Me.Panel91 = New Panel()
        Me.Label196 = New Label()
        Me.LinkLabel60 = New LinkLabel()
        Me.Label197 = New Label()
        Me.Button91 = New Button()
        Me.Panel92 = New Panel()
        Me.Label198 = New Label()
        Me.LinkLabel61 = New LinkLabel()
        Me.Label199 = New Label()
        Me.Button92 = New Button()
        Me.Panel93 = New Panel()
        Me.Label200 = New Label()
        Me.LinkLabel62 = New LinkLabel()
        Me.Label201 = New Label()
        Me.Button93 = New Button()
        Me.Panel94 = New Panel()
        Me.Label202 = New Label()
        Me.LinkLabel63 = New LinkLabel()
        Me.Label203 = New Label()
        Me.Button94 = New Button()
        Me.DataGridView2 = New DataGridView()
        Me.SupplieringredientsrepBindingSource = New BindingSource(Me.components)
        Me.Supplier_ingredients_repTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.supplier_ingredients_repTableAdapter()
        Me.IngcatDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Me.IngDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Me.Label204 = New Label()
        Me.PictureBox51 = New PictureBox()
        Me.Label205 = New Label()
        Me.Panel83 = New Panel()
        Me.Label20 = New Label()
        Me.Button64 = New Button()
        Me.Button12 = New Button()
        Me.Label134 = New Label()
        Me.SupplierBindingSource2 = New BindingSource(Me.components)
        Me.aquablu = New PictureBox()
        Me.PictureBox54 = New PictureBox()
        Me.PictureBox68 = New PictureBox()
        Me.PictureBox69 = New PictureBox()
        Me.PictureBox50 = New PictureBox()
        Me.Label14 = New Label()
        Me.Label13 = New Label()
        Me.Label12 = New Label()
        Me.Label15 = New Label()
        Me.new_ing_cat = New ComboBox()
        Me.new_ing_wastage = New TextBox()
        Me.new_ing_cost = New TextBox()
        Me.new_ing_fccode = New TextBox()
        Me.new_ing_descr = New TextBox()
        Me.new_ing_title = New TextBox()
        Me.Button3 = New Button()
        Me.Button2 = New Button()
        Me.Button4 = New Button()
        Me.Button7 = New Button()
        Me.ContextMenuStrip1 = New ContextMenuStrip(Me.components)
        Me.ΑλλαγήΕικόναςToolStripMenuItem = New ToolStripMenuItem()
        Me.OpenFileDialog1 = New OpenFileDialog()
        Me.Panel6 = New Panel()
        Me.FCCodeTextBox = New TextBox()
        Me.PicPictureBox = New PictureBox()
        Me.TitleTextBox = New TextBox()
        Me.LinkLabel1 = New LinkLabel()
        Me.DescrTextBox = New TextBox()
        Me.SupplierComboBox = New ComboBox()
        Me.WastageTextBox = New TextBox()
        Me.LinkLabel3 = New LinkLabel()
        Me.LinkLabel2 = New LinkLabel()
        Me.LinkLabel4 = New LinkLabel()
        Me.Panel7 = New Panel()
        Me.Panel8 = New Panel()
        Me.Panel9 = New Panel()
        Me.ContextMenuStrip2 = New ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New ToolStripMenuItem()
        Me.Panel10 = New Panel()
        Me.Panel11 = New Panel()
        Me.DataRepeater1 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.Recipe_categoryBindingSource = New BindingSource(Me.components)
        Me.Recipe_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.recipe_categoryTableAdapter()
        Me.TitleLabel2 = New Label()
        Me.LinkLabel6 = New LinkLabel()
        Me.Panel12 = New Panel()
        Me.Label21 = New Label()
        Me.Label22 = New Label()
        Me.Label23 = New Label()
        Me.Label24 = New Label()
        Me.Label25 = New Label()
        Me.Label26 = New Label()
        Me.Label27 = New Label()
        Me.Label28 = New Label()
        Me.Label29 = New Label()
        Me.Label30 = New Label()
        Me.Label31 = New Label()
        Me.Label32 = New Label()
        Me.PictureBox40 = New PictureBox()
        Me.DataRepeater2 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.Panel13 = New Panel()
        Me.PictureBox41 = New PictureBox()
        Me.internet_status = New Label()
        Me.Button1 = New Button()
        Me.Button8 = New Button()
        Me.RecipeBindingSource = New BindingSource(Me.components)
        Me.RecipeTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.recipeTableAdapter()
        Me.PicPictureBox1 = New PictureBox()
        Me.Panel2 = New Panel()
        Me.TabPage1 = New TabPage()
        Me.Panel14 = New Panel()
        Me.TitleLabel4 = New Label()
        Me.PicPictureBox2 = New PictureBox()
        Me.Label33 = New Label()
        Me.Button10 = New Button()
        Me.Button11 = New Button()
        Me.Panel15 = New Panel()
        Me.Label34 = New Label()
        Me.Label35 = New Label()
        Me.CodeLabel1 = New Label()
        Me.DataRepeater3 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.TitleLabel5 = New Label()
        Me.PicPictureBox3 = New PictureBox()
        Me.Panel16 = New Panel()
        Me.Panel17 = New Panel()
        Me.DataRepeater4 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.MaterialcategoryBindingSource = New BindingSource(Me.components)
        Me.Material_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.material_categoryTableAdapter()
        Me.Panel18 = New Panel()
        Me.Label36 = New Label()
        Me.Panel19 = New Panel()
        Me.Label37 = New Label()
        Me.DataRepeater5 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.MaterialBindingSource = New BindingSource(Me.components)
        Me.MaterialTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.materialTableAdapter()
        Me.TitleLabel6 = New Label()
        Me.PicPictureBox4 = New PictureBox()
        Me.LinkLabel7 = New LinkLabel()
        Me.SupplierComboBox1 = New ComboBox()
        Me.DescrTextBox1 = New TextBox()
        Me.TitleTextBox1 = New TextBox()
        Me.PicPictureBox5 = New PictureBox()
        Me.Button13 = New Button()
        Me.PictureBox42 = New PictureBox()
        Me.PictureBox43 = New PictureBox()
        Me.LinkLabel8 = New LinkLabel()
        Me.Button14 = New Button()
        Me.LinkLabel10 = New LinkLabel()
        Me.LinkLabel11 = New LinkLabel()
        Me.LinkLabel12 = New LinkLabel()
        Me.Button15 = New Button()
        Me.Label39 = New Label()
        Me.Panel20 = New Panel()
        Me.TabControl2 = New TabControl()
        Me.TabPage14 = New TabPage()
        Me.TabPage15 = New TabPage()
        Me.Label40 = New Label()
        Me.ComboBox2 = New ComboBox()
        Me.SuppliercategoryBindingSource = New BindingSource(Me.components)
        Me.Supplier_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.supplier_categoryTableAdapter()
        Me.SupplierBindingSource = New BindingSource(Me.components)
        Me.SupplierTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.supplierTableAdapter()
        Me.DataRepeater6 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.TitleLabel8 = New Label()
        Me.LogoPictureBox = New PictureBox()
        Me.DescrLabel4 = New Label()
        Me.AddressLabel1 = New Label()
        Me.Panel22 = New Panel()
        Me.PhoneLabel1 = New Label()
        Me.EMailLinkLabel = New LinkLabel()
        Me.Panel21 = New Panel()
        Me.Button16 = New Button()
        Me.EMailTextBox = New TextBox()
        Me.PhoneTextBox = New TextBox()
        Me.LinkLabel13 = New LinkLabel()
        Me.DescrTextBox2 = New TextBox()
        Me.AddressTextBox = New TextBox()
        Me.LogoPictureBox1 = New PictureBox()
        Me.TitleTextBox2 = New TextBox()
        Me.Panel23 = New Panel()
        Me.Panel26 = New Panel()
        Me.TabControl3 = New TabControl()
        Me.TabPage16 = New TabPage()
        Me.TabPage17 = New TabPage()
        Me.TabPage18 = New TabPage()
        Me.Button19 = New Button()
        Me.Button18 = New Button()
        Me.Button17 = New Button()
        Me.TabPage20 = New TabPage()
        Me.Button20 = New Button()
        Me.Panel27 = New Panel()
        Me.Button23 = New Button()
        Me.Label41 = New Label()
        Me.Label45 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.Button22 = New Button()
        Me.Label42 = New Label()
        Me.Label44 = New Label()
        Me.ComboBox3 = New ComboBox()
        Me.ComboBox4 = New ComboBox()
        Me.Label43 = New Label()
        Me.Panel28 = New Panel()
        Me.Label46 = New Label()
        Me.WebBrowser2 = New WebBrowser()
        Me.WebBrowser3 = New WebBrowser()
        Me.LinkLabel14 = New LinkLabel()
        Me.Panel31 = New Panel()
        Me.Panel35 = New Panel()
        Me.TextBox2 = New TextBox()
        Me.Unit_costNumericUpDown = New NumericUpDown()
        Me.Cost_inComboBox = New ComboBox()
        Me.Cost_val_inNumericUpDown = New NumericUpDown()
        Me.MeasurementunitBindingSource = New BindingSource(Me.components)
        Me.Measurement_unitTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.measurement_unitTableAdapter()
        Me.TextBox3 = New TextBox()
        Me.Button9 = New Button()
        Me.SplitContainer2 = New SplitContainer()
        Me.DataRepeater7 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.Panel24 = New Panel()
        Me.ComboBox5 = New ComboBox()
        Me.ContactcategoryBindingSource = New BindingSource(Me.components)
        Me.Contact_categoryTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.contact_categoryTableAdapter()
        Me.ContactBindingSource = New BindingSource(Me.components)
        Me.ContactTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.contactTableAdapter()
        Me.PictureBox24 = New PictureBox()
        Me.Label49 = New Label()
        Me.Label50 = New Label()
        Me.Label59 = New Label()
        Me.Label58 = New Label()
        Me.TextBox10 = New TextBox()
        Me.Label57 = New Label()
        Me.TextBox9 = New TextBox()
        Me.Label56 = New Label()
        Me.TextBox8 = New TextBox()
        Me.Label55 = New Label()
        Me.TextBox7 = New TextBox()
        Me.Label54 = New Label()
        Me.TextBox6 = New TextBox()
        Me.Label53 = New Label()
        Me.TextBox5 = New TextBox()
        Me.Label52 = New Label()
        Me.TextBox4 = New TextBox()
        Me.Label51 = New Label()
        Me.LinkLabel15 = New LinkLabel()
        Me.PictureBox25 = New PictureBox()
        Me.TextBox11 = New TextBox()
        Me.Label61 = New Label()
        Me.Label60 = New Label()
        Me.Button25 = New Button()
        Me.Button26 = New Button()
        Me.Panel38 = New Panel()
        Me.DataRepeater8 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.PictureBox36 = New PictureBox()
        Me.Panel41 = New Panel()
        Me.Panel40 = New Panel()
        Me.MenuBindingSource = New BindingSource(Me.components)
        Me.MenuTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.menuTableAdapter()
        Me.LinkLabel16 = New LinkLabel()
        Me.Button27 = New Button()
        Me.TextBox12 = New TextBox()
        Me.TextBox13 = New TextBox()
        Me.PictureBox37 = New PictureBox()
        Me.Label62 = New Label()
        Me.LinkLabel17 = New LinkLabel()
        Me.MenusegmentBindingSource = New BindingSource(Me.components)
        Me.Menu_segmentTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.menu_segmentTableAdapter()
        Me.LinkLabel18 = New LinkLabel()
        Me.Button29 = New Button()
        Me.PictureBox38 = New PictureBox()
        Me.RecipeBindingSource1 = New BindingSource(Me.components)
        Me.menu_printoutBindingSource = New BindingSource(Me.components)
        Me.menu_printoutTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.menu_printoutTableAdapter()
        Me.TabControl5 = New TabControl()
        Me.TabPage24 = New TabPage()
        Me.TabPage23 = New TabPage()
        Me.Panel43 = New Panel()
        Me.ComboBox7 = New ComboBox()
        Me.Label65 = New Label()
        Me.Button28 = New Button()
        Me.ComboBox6 = New ComboBox()
        Me.Label63 = New Label()
        Me.Panel45 = New Panel()
        Me.DataRepeater9 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.Label67 = New Label()
        Me.PictureBox39 = New PictureBox()
        Me.Label66 = New Label()
        Me.Label68 = New Label()
        Me.Button30 = New Button()
        Me.Code1Label1 = New Label()
        Me.Panel39 = New Panel()
        Me.Button32 = New Button()
        Me.Button31 = New Button()
        Me.Label69 = New Label()
        Me.Button33 = New Button()
        Me.Panel44 = New Panel()
        Me.LinkLabel19 = New LinkLabel()
        Me.PictureBox148 = New PictureBox()
        Me.Label70 = New Label()
        Me.Button24 = New Button()
        Me.LinkLabel20 = New LinkLabel()
        Me.Label71 = New Label()
        Me.Button34 = New Button()
        Me.PictureBox149 = New PictureBox()
        Me.Button35 = New Button()
        Me.Label72 = New Label()
        Me.Label73 = New Label()
        Me.Panel46 = New Panel()
        Me.Panel48 = New Panel()
        Me.MonthCalendar1 = New MonthCalendar()
        Me.Panel47 = New Panel()
        Me.DataRepeater10 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.Button36 = New Button()
        Me.Label74 = New Label()
        Me.Button37 = New Button()
        Me.PictureBox150 = New PictureBox()
        Me.NotebookBindingSource = New BindingSource(Me.components)
        Me.NotebookTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.notebookTableAdapter()
        Me.Label76 = New Label()
        Me.Label75 = New Label()
        Me.TextBox14 = New TextBox()
        Me.Label78 = New Label()
        Me.DateTimePicker2 = New DateTimePicker()
        Me.Label77 = New Label()
        Me.Button38 = New Button()
        Me.Button40 = New Button()
        Me.Button39 = New Button()
        Me.Panel49 = New Panel()
        Me.DataRepeater11 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.Label79 = New Label()
        Me.PictureBox151 = New PictureBox()
        Me.Panel50 = New Panel()
        Me.ArticleBindingSource = New BindingSource(Me.components)
        Me.ArticleTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.articleTableAdapter()
        Me.Button41 = New Button()
        Me.Label80 = New Label()
        Me.Label81 = New Label()
        Me.Button42 = New Button()
        Me.Label82 = New Label()
        Me.TextBox16 = New TextBox()
        Me.Label83 = New Label()
        Me.TextBox15 = New TextBox()
        Me.Label86 = New Label()
        Me.Label87 = New Label()
        Me.Button44 = New Button()
        Me.Button43 = New Button()
        Me.DateTimePicker3 = New DateTimePicker()
        Me.Label85 = New Label()
        Me.TextBox17 = New TextBox()
        Me.Button45 = New Button()
        Me.TextBox18 = New TextBox()
        Me.Label88 = New Label()
        Me.Button46 = New Button()
        Me.Button47 = New Button()
        Me.Button48 = New Button()
        Me.Label89 = New Label()
        Me.Label90 = New Label()
        Me.TextBox19 = New TextBox()
        Me.TextBox20 = New TextBox()
        Me.Label47 = New Label()
        Me.MeasurementunitBindingSource1 = New BindingSource(Me.components)
        Me.MeasurementunitBindingSource2 = New BindingSource(Me.components)
        Me.Panel25 = New Panel()
        Me.DataRepeater12 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.Panel53 = New Panel()
        Me.Label91 = New Label()
        Me.PictureBox32 = New PictureBox()
        Me.LinkLabel26 = New LinkLabel()
        Me.PictureBox154 = New PictureBox()
        Me.TextBox22 = New TextBox()
        Me.Label93 = New Label()
        Me.TextBox21 = New TextBox()
        Me.Label92 = New Label()
        Me.FoodguideBindingSource = New BindingSource(Me.components)
        Me.Button5 = New Button()
        Me.LOCAL_EMAIL = New TextBox()
        Me.LOCAL_PHONE = New TextBox()
        Me.LOCAL_FULLNAME = New TextBox()
        Me.Label104 = New Label()
        Me.Label103 = New Label()
        Me.Label102 = New Label()
        Me.LOCAL_BOXCODE = New TextBox()
        Me.Label101 = New Label()
        Me.RadioButton1 = New RadioButton()
        Me.Panel34 = New Panel()
        Me.Label100 = New Label()
        Me.Panel68 = New Panel()
        Me.Label105 = New Label()
        Me.Label64 = New Label()
        Me.Label110 = New Label()
        Me.web_activate_panel = New Panel()
        Me.LinkLabel37 = New LinkLabel()
        Me.Label122 = New Label()
        Me.TextBox24 = New TextBox()
        Me.Label121 = New Label()
        Me.web_machine_code = New TextBox()
        Me.Label113 = New Label()
        Me.Button6 = New Button()
        Me.help_browser = New WebBrowser()
        Me.Panel62 = New Panel()
        Me.ComboBox9 = New ComboBox()
        Me.FOODCAPITAL_BROWSER = New WebBrowser()
        Me.Panel70 = New Panel()
        Me.Label136 = New Label()
        Me.Panel69 = New Panel()
        Me.Label137 = New Label()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.food_guide_ie = New WebBrowser()
        Me.Panel71 = New Panel()
        Me.Label138 = New Label()
        Me.DataRepeater14 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.Label139 = New Label()
        Me.PictureBox55 = New PictureBox()
        Me.PHOTOCATS_Binding_Source = New BindingSource(Me.components)
        Me.PHOTO_GALLERY_CATSTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.PHOTO_GALLERY_CATSTableAdapter()
        Me.Panel72 = New Panel()
        Me.Label140 = New Label()
        Me.LinkLabel38 = New LinkLabel()
        Me.Label141 = New Label()
        Me.FlowLayoutPanel1 = New FlowLayoutPanel()
        Me.Button21 = New Button()
        Me.Button55 = New Button()
        Me.Button56 = New Button()
        Me.Button57 = New Button()
        Me.Button58 = New Button()
        Me.Button59 = New Button()
        Me.Label125 = New Label()
        Me.WebBrowser1 = New WebBrowser()
        Me.Label126 = New Label()
        Me.Panel61 = New Panel()
        Me.Button60 = New Button()
        Me.Button54 = New Button()
        Me.Panel64 = New Panel()
        Me.Label142 = New Label()
        Me.WEBSITETextBox = New TextBox()
        Me.LinkLabel39 = New LinkLabel()
        Me.NotifyIcon1 = New NotifyIcon(Me.components)
        Me.ComboBox10 = New ComboBox()
        Me.Label143 = New Label()
        Me.PictureBox31 = New PictureBox()
        Me.Label144 = New Label()
        Me.Button62 = New Button()
        Me.Button61 = New Button()
        Me.PictureBox33 = New PictureBox()
        Me.Button63 = New Button()
        Me.Label145 = New Label()
        Me.SuppliercomboBindingSource = New BindingSource(Me.components)
        Me.Supplier_comboTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.supplier_comboTableAdapter()
        Me.Label146 = New Label()
        Me.Label147 = New Label()
        Me.PictureBox34 = New PictureBox()
        Me.TabPage19 = New TabPage()
        Me.WebBrowser4 = New WebBrowser()
        Me.Panel29 = New Panel()
        Me.Label148 = New Label()
        Me.Button65 = New Button()
        Me.Label133 = New Label()
        Me.Label149 = New Label()
        Me.PictureBox44 = New PictureBox()
        Me.Label150 = New Label()
        Me.PictureBox45 = New PictureBox()
        Me.Label151 = New Label()
        Me.PictureBox35 = New PictureBox()
        Me.Label152 = New Label()
        Me.Label153 = New Label()
        Me.PictureBox46 = New PictureBox()
        Me.Label154 = New Label()
        Me.PictureBox47 = New PictureBox()
        Me.Panel73 = New Panel()
        Me.Label155 = New Label()
        Me.PictureBox56 = New PictureBox()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.PictureBox57 = New PictureBox()
        Me.Panel74 = New Panel()
        Me.Button66 = New Button()
        Me.backupdialog = New SaveFileDialog()
        Me.SaveFileDialog1 = New SaveFileDialog()
        Me.Button67 = New Button()
        Me.restoredialog = New OpenFileDialog()
        Me.Label135 = New Label()
        Me.IngredientcategoryBindingSource1 = New BindingSource(Me.components)
        Me.LinkLabel21 = New LinkLabel()
        Me.LinkLabel22 = New LinkLabel()
        Me.Label157 = New Label()
        Me.LinkLabel23 = New LinkLabel()
        Me.LinkLabel24 = New LinkLabel()
        Me.LinkLabel25 = New LinkLabel()
        Me.LinkLabel43 = New LinkLabel()
        Me.nday_day = New TextBox()
        Me.nday_month = New TextBox()
        Me.DateTimePicker1 = New DateTimePicker()
        Me.Button68 = New Button()
        Me.Panel75 = New Panel()
        Me.Label159 = New Label()
        Me.PictureBox59 = New PictureBox()
        Me.Panel76 = New Panel()
        Me.Label160 = New Label()
        Me.Label161 = New Label()
        Me.IngredientcategoryBindingSource2 = New BindingSource(Me.components)
        Me.Label163 = New Label()
        Me.Label162 = New Label()
        Me.Panel79 = New Panel()
        Me.Label166 = New Label()
        Me.Panel78 = New Panel()
        Me.Label168 = New Label()
        Me.PictureBox61 = New PictureBox()
        Me.Label165 = New Label()
        Me.Panel77 = New Panel()
        Me.Label167 = New Label()
        Me.PictureBox60 = New PictureBox()
        Me.Label164 = New Label()
        Me.Label169 = New Label()
        Me.PictureBox62 = New PictureBox()
        Me.Panel80 = New Panel()
        Me.Label171 = New Label()
        Me.Label170 = New Label()
        Me.PictureBox63 = New PictureBox()
        Me.PictureBox64 = New PictureBox()
        Me.PictureBox65 = New PictureBox()
        Me.PictureBox66 = New PictureBox()
        Me.PictureBox67 = New PictureBox()
        Me.Button69 = New Button()
        Me.Button70 = New Button()
        Me.Label172 = New Label()
        Me.Panel81 = New Panel()
        Me.ucook_logo = New PictureBox()
        Me.formaxits_present_logo = New PictureBox()
        Me.Label173 = New Label()
        Me.PictureBox53 = New PictureBox()
        Me.Button71 = New Button()
        Me.Button72 = New Button()
        Me.Button74 = New Button()
        Me.Button73 = New Button()
        Me.Label174 = New Label()
        Me.Label175 = New Label()
        Me.Label19 = New Label()
        Me.Label38 = New Label()
        Me.Button76 = New Button()
        Me.Button75 = New Button()
        Me.Label177 = New Label()
        Me.Label176 = New Label()
        Me.Label178 = New Label()
        Me.Label179 = New Label()
        Me.Label180 = New Label()
        Me.Label181 = New Label()
        Me.Panel30 = New Panel()
        Me.Label183 = New Label()
        Me.Panel32 = New Panel()
        Me.Label182 = New Label()
        Me.Label158 = New Label()
        Me.LinkLabel44 = New LinkLabel()
        Me.Panel33 = New Panel()
        Me.Label184 = New Label()
        Me.Panel37 = New Panel()
        Me.Panel52 = New Panel()
        Me.Panel82 = New Panel()
        Me.Button77 = New Button()
        Me.Label156 = New Label()
        Me.ToolTip2 = New ToolTip(Me.components)
        Me.LinkLabel45 = New LinkLabel()
        Me.LinkLabel47 = New LinkLabel()
        Me.LinkLabel46 = New LinkLabel()
        Me.LinkLabel48 = New LinkLabel()
        Me.LinkLabel49 = New LinkLabel()
        Me.LinkLabel50 = New LinkLabel()
        Me.LinkLabel51 = New LinkLabel()
        Me.LinkLabel5 = New LinkLabel()
        Me.LinkLabel9 = New LinkLabel()
        Me.LinkLabel52 = New LinkLabel()
        Me.LinkLabel53 = New LinkLabel()
        Me.PictureBox29 = New PictureBox()
        Me.Button78 = New Button()
        Me.LinkLabel54 = New LinkLabel()
        Me.eza_panel = New Panel()
        Me.eza_present = New PictureBox()
        Me.Panel36 = New Panel()
        Me.Button79 = New Button()
        Me.Button80 = New Button()
        Me.Button81 = New Button()
        Me.original_sin_logo = New PictureBox()
        Me.melsanix_logo = New PictureBox()
        Me.material_cost = New NumericUpDown()
        Me.front_trial_notice = New Label()
        Me.LinkLabel55 = New LinkLabel()
        Me.LinkLabel56 = New LinkLabel()
        Me.Panel51 = New Panel()
        Me.Button83 = New Button()
        Me.Button82 = New Button()
        Me.ing_search = New TextBox()
        Me.Button84 = New Button()
        Me.Panel84 = New Panel()
        Me.Label189 = New Label()
        Me.TabControl4 = New TabControl()
        Me.TabPage25 = New TabPage()
        Me.DataGridView1 = New DataGridView()
        Me.IngusedinBindingSource = New BindingSource(Me.components)
        Me.Panel85 = New Panel()
        Me.LinkLabel57 = New LinkLabel()
        Me.Ing_used_inTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.ing_used_inTableAdapter()
        Me.Button85 = New Button()
        Me.CodeDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Me.title1 = New DataGridViewTextBoxColumn()
        Me.TitleDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Me.Button86 = New Button()
        Me.Button88 = New Button()
        Me.Button87 = New Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngredientcategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngredientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeasurementunitBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PHOTOGALLERYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nutr_calories, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nutr_fat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nutr_hydrades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nutr_proteins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.menu_printout_costBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplieringredientsrepBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Recipe_categoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialcategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuppliercategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unit_costNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cost_val_inNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeasurementunitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactcategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenusegmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.menu_printoutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotebookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeasurementunitBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeasurementunitBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoodguideBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PHOTOCATS_Binding_Source, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuppliercomboBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngredientcategoryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngredientcategoryBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.material_cost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngusedinBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Food_cost_xlDataSet.DataSetName = "food_cost_xlDataSet"
        Me.Food_cost_xlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.IngredientcategoryBindingSource.DataMember = "ingredient_category"
        Me.IngredientcategoryBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.IngredientBindingSource.DataSource = Me.IngredientcategoryBindingSource
        Me.IngredientBindingSource.DataMember = "FK_ingredient_category"
        Me.IngredientcategoryBindingSource1.DataMember = "ingredient_category"
        Me.IngredientcategoryBindingSource1.DataSource = Me.Food_cost_xlDataSet
        Me.IngredientcategoryBindingSource2.DataMember = "ingredient_category"
        Me.IngredientcategoryBindingSource2.DataSource = Me.Food_cost_xlDataSet
        Me.Recipe_categoryBindingSource.DataMember = "recipe_category"
        Me.Recipe_categoryBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.RecipeBindingSource.DataSource = Me.Recipe_categoryBindingSource
        Me.RecipeBindingSource.DataMember = "FK__recipe__0000000000000103"
        Me.RecipeBindingSource1.DataMember = "recipe"
        Me.RecipeBindingSource1.DataSource = Me.Food_cost_xlDataSet
        Me.MaterialcategoryBindingSource.DataMember = "material_category"
        Me.MaterialcategoryBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.MaterialBindingSource.DataSource = Me.MaterialcategoryBindingSource
        Me.MaterialBindingSource.DataMember = "FK_material_category"
        Me.SuppliercategoryBindingSource.DataMember = "supplier_category"
        Me.SuppliercategoryBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.SupplierBindingSource.DataMember = "supplier"
        Me.SupplierBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.SupplierBindingSource1.DataMember = "supplier"
        Me.SupplierBindingSource1.DataSource = Me.Food_cost_xlDataSet
        Me.SupplierBindingSource2.DataMember = "supplier"
        Me.SupplierBindingSource2.DataSource = Me.Food_cost_xlDataSet
        Me.SuppliercomboBindingSource.DataMember = "supplier_combo"
        Me.SuppliercomboBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.MeasurementunitBindingSource.DataMember = "measurement_unit"
        Me.MeasurementunitBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.MeasurementunitBindingSource1.DataMember = "measurement_unit"
        Me.MeasurementunitBindingSource1.DataSource = Me.Food_cost_xlDataSet
        Me.MeasurementunitBindingSource2.DataMember = "measurement_unit"
        Me.MeasurementunitBindingSource2.DataSource = Me.Food_cost_xlDataSet
        Me.MeasurementunitBindingSource3.DataMember = "measurement_unit"
        Me.MeasurementunitBindingSource3.DataSource = Me.Food_cost_xlDataSet
        Me.ContactcategoryBindingSource.DataMember = "contact_category"
        Me.ContactcategoryBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.ContactBindingSource.DataMember = "contact"
        Me.ContactBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.MenuBindingSource.DataMember = "menu"
        Me.MenuBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.MenusegmentBindingSource.DataMember = "menu_segment"
        Me.MenusegmentBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.menu_printoutBindingSource.DataMember = "menu_printout"
        Me.menu_printoutBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.menu_printout_costBindingSource.DataMember = "menu_printout_cost"
        Me.menu_printout_costBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.NotebookBindingSource.DataMember = "notebook"
        Me.NotebookBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.ArticleBindingSource.DataMember = "article"
        Me.ArticleBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.FoodguideBindingSource.DataMember = "food_guide"
        Me.FoodguideBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.PHOTOGALLERYBindingSource.DataMember = "PHOTO_GALLERY"
        Me.PHOTOGALLERYBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.PHOTOCATS_Binding_Source.DataMember = "PHOTO_GALLERY_CATS"
        Me.PHOTOCATS_Binding_Source.DataSource = Me.Food_cost_xlDataSet
        Me.IngusedinBindingSource.DataMember = "ing_used_in"
        Me.IngusedinBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.SupplieringredientsrepBindingSource.DataMember = "supplier_ingredients_rep"
        Me.SupplieringredientsrepBindingSource.DataSource = Me.Food_cost_xlDataSet
        Me.Ingredient_categoryTableAdapter.ClearBeforeFill = True
        Me.IngredientTableAdapter.ClearBeforeFill = True
        Me.Food_guideTableAdapter.ClearBeforeFill = True
        Me.PHOTO_GALLERYTableAdapter.ClearBeforeFill = True
        Me.menu_printout_costTableAdapter.ClearBeforeFill = True
        Me.Supplier_ingredients_repTableAdapter.ClearBeforeFill = True
        Me.Recipe_categoryTableAdapter.ClearBeforeFill = True
        Me.RecipeTableAdapter.ClearBeforeFill = True
        Me.Material_categoryTableAdapter.ClearBeforeFill = True
        Me.MaterialTableAdapter.ClearBeforeFill = True
        Me.Supplier_categoryTableAdapter.ClearBeforeFill = True
        Me.SupplierTableAdapter.ClearBeforeFill = True
        Me.Measurement_unitTableAdapter.ClearBeforeFill = True
        Me.Contact_categoryTableAdapter.ClearBeforeFill = True
        Me.ContactTableAdapter.ClearBeforeFill = True
        Me.MenuTableAdapter.ClearBeforeFill = True
        Me.Menu_segmentTableAdapter.ClearBeforeFill = True
        Me.menu_printoutTableAdapter.ClearBeforeFill = True
        Me.NotebookTableAdapter.ClearBeforeFill = True
        Me.ArticleTableAdapter.ClearBeforeFill = True
        Me.PHOTO_GALLERY_CATSTableAdapter.ClearBeforeFill = True
        Me.Supplier_comboTableAdapter.ClearBeforeFill = True
        Me.Ing_used_inTableAdapter.ClearBeforeFill = True
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.articleTableAdapter = Me.ArticleTableAdapter
        Me.TableAdapterManager.contact_categoryTableAdapter = Me.Contact_categoryTableAdapter
        Me.TableAdapterManager.contactTableAdapter = Me.ContactTableAdapter
        Me.TableAdapterManager.food_guideTableAdapter = Me.Food_guideTableAdapter
        Me.TableAdapterManager.ingredient_categoryTableAdapter = Me.Ingredient_categoryTableAdapter
        Me.TableAdapterManager.ingredientTableAdapter = Me.IngredientTableAdapter
        Me.TableAdapterManager.material_categoryTableAdapter = Me.Material_categoryTableAdapter
        Me.TableAdapterManager.materialTableAdapter = Me.MaterialTableAdapter
        Me.TableAdapterManager.measurement_unitTableAdapter = Me.Measurement_unitTableAdapter
        Me.TableAdapterManager.menu_segmentTableAdapter = Me.Menu_segmentTableAdapter
        Me.TableAdapterManager.menuTableAdapter = Me.MenuTableAdapter
        Me.TableAdapterManager.notebookTableAdapter = Me.NotebookTableAdapter
        Me.TableAdapterManager.recipe_categoryTableAdapter = Me.Recipe_categoryTableAdapter
        Me.TableAdapterManager.recipeTableAdapter = Me.RecipeTableAdapter
        Me.TableAdapterManager.supplier_categoryTableAdapter = Me.Supplier_categoryTableAdapter
        Me.TableAdapterManager.supplier_comboTableAdapter = Me.Supplier_comboTableAdapter
        Me.TableAdapterManager.supplierTableAdapter = Me.SupplierTableAdapter
        Me.TableAdapterManager.UpdateOrder = BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.NotifyIcon1.Icon = SystemIcons.Application
        Me.NotifyIcon1.Text = "Κοστολόγιο με...Νου!"
        Me.NotifyIcon1.Visible = True
        Me.FileSystemWatcher1.EnableRaisingEvents = False
        Me.FileSystemWatcher1.SynchronizingObject = Me
        Me.OpenFileDialog1.Filter = "Εικόνες|*.jpg;*.jpeg;*.png;*.gif;*.bmp|Όλα|*.*"
        Me.backupdialog.DefaultExt = "kmn"
        Me.backupdialog.Filter = "Αντίγραφα (*.kmn)|*.kmn"
        Me.restoredialog.Filter = "Αντίγραφα (*.kmn)|*.kmn"
        Me.ContextMenuStrip1.Items.AddRange(New ToolStripItem() {Me.ΑλλαγήΕικόναςToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ΑλλαγήΕικόναςToolStripMenuItem.Name = "ΑλλαγήΕικόναςToolStripMenuItem"
        Me.ΑλλαγήΕικόναςToolStripMenuItem.Text = "Αλλαγή Εικόνας"
        Me.ContextMenuStrip2.Items.AddRange(New ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.aquablu.Image = CType(resources.GetObject("aquablu.Image"), Image)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New DataGridViewColumn() {Me.CodeDataGridViewTextBoxColumn, Me.title1, Me.TitleDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.IngusedinBindingSource
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.Width = 5
        Me.title1.DataPropertyName = "title1"
        Me.title1.HeaderText = "Κατηγορία"
        Me.title1.Name = "title1"
        Me.title1.Width = 180
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Συνταγή"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        Me.TitleDataGridViewTextBoxColumn.Width = 330
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", Me.menu_printoutBindingSource))
        Me.ReportViewer2.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", Me.menu_printout_costBindingSource))
        'Panel1
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Dock = DockStyle.Fill
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage21)
        Me.TabControl1.Controls.Add(Me.TabPage22)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Dock = DockStyle.Fill
        Me.TabControl1.Appearance = TabAppearance.FlatButtons
        Me.TabControl1.SizeMode = TabSizeMode.Fixed
        Me.TabControl1.ItemSize = New Size(0, 1)
        'Panel2
        Me.Panel2.Controls.Add(Me.Clock_Label)
        Me.Panel2.Controls.Add(Me.PictureBox143)
        Me.Panel2.Controls.Add(Me.Label98)
        Me.Panel2.Controls.Add(Me.PictureBox158)
        Me.Panel2.Controls.Add(Me.Label99)
        Me.Panel2.Controls.Add(Me.PictureBox34)
        Me.Panel2.Controls.Add(Me.Label147)
        Me.Panel2.Controls.Add(Me.PictureBox29)
        Me.Panel2.Controls.Add(Me.Label133)
        Me.Panel2.Controls.Add(Me.PictureBox56)
        Me.Panel2.Controls.Add(Me.Label205)
        Me.Panel2.Controls.Add(Me.Label126)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Dock = DockStyle.Top
        Me.Panel2.Height = 26
        Me.Panel2.BackColor = Color.Honeydew
        'Clock_Label
        Me.Clock_Label.Name = "Clock_Label"
        Me.Clock_Label.Dock = DockStyle.Right
        Me.Clock_Label.AutoSize = True
        Me.Clock_Label.Padding = New Padding(0, 6, 8, 0)
        Me.Clock_Label.Cursor = Cursors.Hand
        'Label39
        Me.Label39.Location = New Point(700, 6)
        Me.Label39.Size = New Size(60, 62)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Αρχική"
        Me.Label39.ForeColor = Color.White
        Me.Label39.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold)
        Me.Label39.TextAlign = ContentAlignment.MiddleCenter
        Me.Label39.Cursor = Cursors.Hand
        'PictureBox143
        Me.PictureBox143.Location = New Point(80, 5)
        Me.PictureBox143.Size = New Size(16, 16)
        Me.PictureBox143.Name = "PictureBox143"
        Me.PictureBox143.BackColor = Color.OrangeRed
        Me.PictureBox143.Cursor = Cursors.Hand
        'Label98
        Me.Label98.Location = New Point(98, 6)
        Me.Label98.Size = New Size(80, 16)
        Me.Label98.Name = "Label98"
        Me.Label98.Text = "FoodCapital"
        'PictureBox158
        Me.PictureBox158.Location = New Point(185, 5)
        Me.PictureBox158.Size = New Size(16, 16)
        Me.PictureBox158.Name = "PictureBox158"
        Me.PictureBox158.BackColor = Color.SteelBlue
        Me.PictureBox158.Cursor = Cursors.Hand
        'Label99
        Me.Label99.Location = New Point(203, 6)
        Me.Label99.Size = New Size(100, 16)
        Me.Label99.Name = "Label99"
        Me.Label99.Text = "Οδηγός χρήσης"
        'PictureBox34
        Me.PictureBox34.Location = New Point(310, 5)
        Me.PictureBox34.Size = New Size(16, 16)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.BackColor = Color.Goldenrod
        Me.PictureBox34.Cursor = Cursors.Hand
        'Label147
        Me.Label147.Location = New Point(328, 6)
        Me.Label147.Size = New Size(80, 16)
        Me.Label147.Name = "Label147"
        Me.Label147.Text = "Επικοινωνία"
        'PictureBox29
        Me.PictureBox29.Location = New Point(415, 5)
        Me.PictureBox29.Size = New Size(16, 16)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.BackColor = Color.SlateGray
        Me.PictureBox29.Cursor = Cursors.Hand
        'Label133
        Me.Label133.Location = New Point(433, 6)
        Me.Label133.Size = New Size(90, 16)
        Me.Label133.Name = "Label133"
        Me.Label133.Text = "Πλήρης οθόνη"
        'PictureBox56
        Me.PictureBox56.Location = New Point(530, 5)
        Me.PictureBox56.Size = New Size(16, 16)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.BackColor = Color.Firebrick
        Me.PictureBox56.Cursor = Cursors.Hand
        'Label205
        Me.Label205.Location = New Point(548, 6)
        Me.Label205.Size = New Size(50, 16)
        Me.Label205.Name = "Label205"
        Me.Label205.Text = "Έξοδος"
        'Label126
        Me.Label126.Location = New Point(610, 6)
        Me.Label126.Size = New Size(330, 16)
        Me.Label126.Name = "Label126"
        Me.Label126.Text = "Ενεργοποιήστε τώρα!"
        Me.Label126.ForeColor = Color.Red
        Me.Label126.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold)
        Me.Label126.Visible = False
        'Bottom_Options_Bar
        Me.Bottom_Options_Bar.Controls.Add(Me.Panel37)
        Me.Bottom_Options_Bar.Controls.Add(Me.Panel52)
        Me.Bottom_Options_Bar.Name = "Bottom_Options_Bar"
        Me.Bottom_Options_Bar.Dock = DockStyle.Bottom
        Me.Bottom_Options_Bar.Height = 72
        Me.Bottom_Options_Bar.BackColor = Color.DarkOliveGreen
        'Panel37
        Me.Panel37.Controls.Add(Me.PictureBox11)
        Me.Panel37.Controls.Add(Me.Label176)
        Me.Panel37.Controls.Add(Me.PictureBox12)
        Me.Panel37.Controls.Add(Me.Label177)
        Me.Panel37.Controls.Add(Me.PictureBox13)
        Me.Panel37.Controls.Add(Me.Label178)
        Me.Panel37.Controls.Add(Me.PictureBox14)
        Me.Panel37.Controls.Add(Me.Label179)
        Me.Panel37.Controls.Add(Me.PictureBox15)
        Me.Panel37.Controls.Add(Me.Label180)
        Me.Panel37.Controls.Add(Me.PictureBox16)
        Me.Panel37.Controls.Add(Me.Label181)
        Me.Panel37.Controls.Add(Me.PictureBox17)
        Me.Panel37.Controls.Add(Me.Label182)
        Me.Panel37.Controls.Add(Me.PictureBox18)
        Me.Panel37.Controls.Add(Me.Label183)
        Me.Panel37.Controls.Add(Me.PictureBox19)
        Me.Panel37.Controls.Add(Me.Label184)
        Me.Panel37.Controls.Add(Me.PictureBox20)
        Me.Panel37.Controls.Add(Me.Label158)
        Me.Panel37.Controls.Add(Me.PictureBox21)
        Me.Panel37.Controls.Add(Me.Label174)
        Me.Panel37.Controls.Add(Me.PictureBox22)
        Me.Panel37.Controls.Add(Me.Label175)
        Me.Panel37.Controls.Add(Me.Label39)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Dock = DockStyle.Left
        Me.Panel37.Width = 760
        'Panel52
        Me.Panel52.Controls.Add(Me.Label156)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Dock = DockStyle.Left
        Me.Panel52.Width = 340
        'Label156
        Me.Label156.Name = "Label156"
        Me.Label156.Text = "| Χωρίς update..."
        Me.Label156.Dock = DockStyle.Fill
        Me.Label156.ForeColor = Color.White
        Me.Label156.TextAlign = ContentAlignment.MiddleLeft
        'More_Options_Panel
        Me.More_Options_Panel.Controls.Add(Me.PictureBox1)
        Me.More_Options_Panel.Controls.Add(Me.PictureBox2)
        Me.More_Options_Panel.Controls.Add(Me.PictureBox3)
        Me.More_Options_Panel.Controls.Add(Me.PictureBox4)
        Me.More_Options_Panel.Controls.Add(Me.PictureBox5)
        Me.More_Options_Panel.Controls.Add(Me.PictureBox6)
        Me.More_Options_Panel.Controls.Add(Me.PictureBox7)
        Me.More_Options_Panel.Controls.Add(Me.PictureBox8)
        Me.More_Options_Panel.Controls.Add(Me.PictureBox9)
        Me.More_Options_Panel.Controls.Add(Me.PictureBox10)
        Me.More_Options_Panel.Controls.Add(Me.Label2)
        Me.More_Options_Panel.Controls.Add(Me.Label3)
        Me.More_Options_Panel.Controls.Add(Me.Label4)
        Me.More_Options_Panel.Controls.Add(Me.Label5)
        Me.More_Options_Panel.Controls.Add(Me.Label6)
        Me.More_Options_Panel.Controls.Add(Me.Label7)
        Me.More_Options_Panel.Controls.Add(Me.Label8)
        Me.More_Options_Panel.Controls.Add(Me.Label9)
        Me.More_Options_Panel.Controls.Add(Me.Label10)
        Me.More_Options_Panel.Location = New Point(0, 0)
        Me.More_Options_Panel.Size = New Size(200, 330)
        Me.More_Options_Panel.Name = "More_Options_Panel"
        Me.More_Options_Panel.Visible = False
        'PictureBox11
        Me.PictureBox11.Location = New Point(5, 6)
        Me.PictureBox11.Size = New Size(40, 32)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.BackColor = Color.Khaki
        Me.PictureBox11.Cursor = Cursors.Hand
        'Label176
        Me.Label176.Location = New Point(0, 40)
        Me.Label176.Size = New Size(50, 28)
        Me.Label176.Name = "Label176"
        Me.Label176.Text = "Μενού"
        Me.Label176.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label176.ForeColor = Color.White
        Me.Label176.TextAlign = ContentAlignment.TopCenter
        'PictureBox12
        Me.PictureBox12.Location = New Point(55, 6)
        Me.PictureBox12.Size = New Size(40, 32)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.BackColor = Color.Tan
        Me.PictureBox12.Cursor = Cursors.Hand
        'Label177
        Me.Label177.Location = New Point(50, 40)
        Me.Label177.Size = New Size(50, 28)
        Me.Label177.Name = "Label177"
        Me.Label177.Text = "Συνταγές"
        Me.Label177.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label177.ForeColor = Color.White
        Me.Label177.TextAlign = ContentAlignment.TopCenter
        'PictureBox13
        Me.PictureBox13.Location = New Point(105, 6)
        Me.PictureBox13.Size = New Size(40, 32)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.BackColor = Color.DarkSeaGreen
        Me.PictureBox13.Cursor = Cursors.Hand
        'Label178
        Me.Label178.Location = New Point(100, 40)
        Me.Label178.Size = New Size(50, 28)
        Me.Label178.Name = "Label178"
        Me.Label178.Text = "Πρώτες ύλες"
        Me.Label178.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label178.ForeColor = Color.White
        Me.Label178.TextAlign = ContentAlignment.TopCenter
        'PictureBox14
        Me.PictureBox14.Location = New Point(155, 6)
        Me.PictureBox14.Size = New Size(40, 32)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.BackColor = Color.LightSteelBlue
        Me.PictureBox14.Cursor = Cursors.Hand
        'Label179
        Me.Label179.Location = New Point(150, 40)
        Me.Label179.Size = New Size(50, 28)
        Me.Label179.Name = "Label179"
        Me.Label179.Text = "Αναλώσιμα"
        Me.Label179.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label179.ForeColor = Color.White
        Me.Label179.TextAlign = ContentAlignment.TopCenter
        'PictureBox15
        Me.PictureBox15.Location = New Point(205, 6)
        Me.PictureBox15.Size = New Size(40, 32)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.BackColor = Color.BurlyWood
        Me.PictureBox15.Cursor = Cursors.Hand
        'Label180
        Me.Label180.Location = New Point(200, 40)
        Me.Label180.Size = New Size(50, 28)
        Me.Label180.Name = "Label180"
        Me.Label180.Text = "Προμηθευτές"
        Me.Label180.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label180.ForeColor = Color.White
        Me.Label180.TextAlign = ContentAlignment.TopCenter
        'PictureBox16
        Me.PictureBox16.Location = New Point(255, 6)
        Me.PictureBox16.Size = New Size(40, 32)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.BackColor = Color.LightPink
        Me.PictureBox16.Cursor = Cursors.Hand
        'Label181
        Me.Label181.Location = New Point(250, 40)
        Me.Label181.Size = New Size(50, 28)
        Me.Label181.Name = "Label181"
        Me.Label181.Text = "Επαφές"
        Me.Label181.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label181.ForeColor = Color.White
        Me.Label181.TextAlign = ContentAlignment.TopCenter
        'PictureBox17
        Me.PictureBox17.Location = New Point(305, 6)
        Me.PictureBox17.Size = New Size(40, 32)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.BackColor = Color.PaleGoldenrod
        Me.PictureBox17.Cursor = Cursors.Hand
        'Label182
        Me.Label182.Location = New Point(300, 40)
        Me.Label182.Size = New Size(50, 28)
        Me.Label182.Name = "Label182"
        Me.Label182.Text = "Σημειωματάριο"
        Me.Label182.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label182.ForeColor = Color.White
        Me.Label182.TextAlign = ContentAlignment.TopCenter
        'PictureBox18
        Me.PictureBox18.Location = New Point(355, 6)
        Me.PictureBox18.Size = New Size(40, 32)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.BackColor = Color.LightSkyBlue
        Me.PictureBox18.Cursor = Cursors.Hand
        'Label183
        Me.Label183.Location = New Point(350, 40)
        Me.Label183.Size = New Size(50, 28)
        Me.Label183.Name = "Label183"
        Me.Label183.Text = "Άρθρα"
        Me.Label183.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label183.ForeColor = Color.White
        Me.Label183.TextAlign = ContentAlignment.TopCenter
        'PictureBox19
        Me.PictureBox19.Location = New Point(405, 6)
        Me.PictureBox19.Size = New Size(40, 32)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.BackColor = Color.YellowGreen
        Me.PictureBox19.Cursor = Cursors.Hand
        'Label184
        Me.Label184.Location = New Point(400, 40)
        Me.Label184.Size = New Size(50, 28)
        Me.Label184.Name = "Label184"
        Me.Label184.Text = "Οδηγός τροφίμων"
        Me.Label184.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label184.ForeColor = Color.White
        Me.Label184.TextAlign = ContentAlignment.TopCenter
        'PictureBox20
        Me.PictureBox20.Location = New Point(455, 6)
        Me.PictureBox20.Size = New Size(40, 32)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.BackColor = Color.Silver
        Me.PictureBox20.Cursor = Cursors.Hand
        'Label158
        Me.Label158.Location = New Point(450, 40)
        Me.Label158.Size = New Size(50, 28)
        Me.Label158.Name = "Label158"
        Me.Label158.Text = "Εργαλεία"
        Me.Label158.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label158.ForeColor = Color.White
        Me.Label158.TextAlign = ContentAlignment.TopCenter
        'PictureBox21
        Me.PictureBox21.Location = New Point(505, 6)
        Me.PictureBox21.Size = New Size(40, 32)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.BackColor = Color.LightCyan
        Me.PictureBox21.Cursor = Cursors.Hand
        'Label174
        Me.Label174.Location = New Point(500, 40)
        Me.Label174.Size = New Size(50, 28)
        Me.Label174.Name = "Label174"
        Me.Label174.Text = "Βοήθεια"
        Me.Label174.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label174.ForeColor = Color.White
        Me.Label174.TextAlign = ContentAlignment.TopCenter
        'PictureBox22
        Me.PictureBox22.Location = New Point(555, 6)
        Me.PictureBox22.Size = New Size(40, 32)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.BackColor = Color.Plum
        Me.PictureBox22.Cursor = Cursors.Hand
        'Label175
        Me.Label175.Location = New Point(550, 40)
        Me.Label175.Size = New Size(50, 28)
        Me.Label175.Name = "Label175"
        Me.Label175.Text = "Αναφορές"
        Me.Label175.Font = New Font("Microsoft Sans Serif", 7!, FontStyle.Regular)
        Me.Label175.ForeColor = Color.White
        Me.Label175.TextAlign = ContentAlignment.TopCenter
        'PictureBox1
        Me.PictureBox1.Name = "PictureBox1"
        'PictureBox2
        Me.PictureBox2.Name = "PictureBox2"
        'PictureBox3
        Me.PictureBox3.Name = "PictureBox3"
        'PictureBox4
        Me.PictureBox4.Name = "PictureBox4"
        'PictureBox5
        Me.PictureBox5.Name = "PictureBox5"
        'PictureBox6
        Me.PictureBox6.Name = "PictureBox6"
        'PictureBox7
        Me.PictureBox7.Name = "PictureBox7"
        'PictureBox8
        Me.PictureBox8.Name = "PictureBox8"
        'PictureBox9
        Me.PictureBox9.Name = "PictureBox9"
        'PictureBox10
        Me.PictureBox10.Name = "PictureBox10"
        'Label2
        Me.Label2.Name = "Label2"
        'Label3
        Me.Label3.Name = "Label3"
        'Label4
        Me.Label4.Name = "Label4"
        'Label5
        Me.Label5.Name = "Label5"
        'Label6
        Me.Label6.Name = "Label6"
        'Label7
        Me.Label7.Name = "Label7"
        'Label8
        Me.Label8.Name = "Label8"
        'Label9
        Me.Label9.Name = "Label9"
        'Label10
        Me.Label10.Name = "Label10"
        'TabPage1
        Me.TabPage1.Controls.Add(Me.Panel80)
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPage1.Controls.Add(Me.eza_panel)
        Me.TabPage1.Controls.Add(Me.Panel81)
        Me.TabPage1.Controls.Add(Me.formaxits_present_logo)
        Me.TabPage1.Controls.Add(Me.original_sin_logo)
        Me.TabPage1.Controls.Add(Me.melsanix_logo)
        Me.TabPage1.Controls.Add(Me.aquablu)
        Me.TabPage1.Controls.Add(Me.Panel65)
        Me.TabPage1.Controls.Add(Me.Label127)
        Me.TabPage1.Controls.Add(Me.Label128)
        Me.TabPage1.Controls.Add(Me.Panel66)
        Me.TabPage1.Controls.Add(Me.Label129)
        Me.TabPage1.Controls.Add(Me.Label130)
        Me.TabPage1.Controls.Add(Me.Panel67)
        Me.TabPage1.Controls.Add(Me.Label120)
        Me.TabPage1.Controls.Add(Me.Panel42)
        Me.TabPage1.Controls.Add(Me.Panel89)
        Me.TabPage1.Controls.Add(Me.PictureBox54)
        Me.TabPage1.Controls.Add(Me.PictureBox68)
        Me.TabPage1.Controls.Add(Me.LinkLabel22)
        Me.TabPage1.Controls.Add(Me.LinkLabel23)
        Me.TabPage1.Controls.Add(Me.LinkLabel24)
        Me.TabPage1.Controls.Add(Me.LinkLabel25)
        Me.TabPage1.Controls.Add(Me.LinkLabel43)
        Me.TabPage1.Controls.Add(Me.Label161)
        Me.TabPage1.Controls.Add(Me.Panel77)
        Me.TabPage1.Controls.Add(Me.PictureBox53)
        Me.TabPage1.Controls.Add(Me.Panel36)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Αρχική"
        Me.TabPage1.BackColor = Color.White
        'Panel80
        Me.Panel80.Controls.Add(Me.Panel75)
        Me.Panel80.Controls.Add(Me.Panel82)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Dock = DockStyle.Top
        Me.Panel80.Height = 330
        'Panel75
        Me.Panel75.Controls.Add(Me.Label157)
        Me.Panel75.Controls.Add(Me.Label160)
        Me.Panel75.Controls.Add(Me.front_trial_notice)
        Me.Panel75.Controls.Add(Me.Label159)
        Me.Panel75.Controls.Add(Me.PictureBox62)
        Me.Panel75.Controls.Add(Me.Label169)
        Me.Panel75.Controls.Add(Me.PictureBox61)
        Me.Panel75.Controls.Add(Me.Label165)
        Me.Panel75.Controls.Add(Me.PictureBox60)
        Me.Panel75.Controls.Add(Me.Label167)
        Me.Panel75.Controls.Add(Me.Label146)
        Me.Panel75.Controls.Add(Me.Label173)
        Me.Panel75.Controls.Add(Me.Label168)
        Me.Panel75.Controls.Add(Me.LinkLabel21)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Dock = DockStyle.Left
        Me.Panel75.Width = 756
        'Panel82
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Dock = DockStyle.Left
        Me.Panel82.Width = 250
        'Label157
        Me.Label157.Location = New Point(0, 10)
        Me.Label157.Size = New Size(756, 40)
        Me.Label157.Name = "Label157"
        Me.Label157.Text = "Κοστολόγιο με...Νου!"
        Me.Label157.Font = New Font("Microsoft Sans Serif", 20!, FontStyle.Bold)
        Me.Label157.ForeColor = Color.DarkOliveGreen
        Me.Label157.TextAlign = ContentAlignment.MiddleCenter
        'Label160
        Me.Label160.Location = New Point(0, 52)
        Me.Label160.Size = New Size(756, 18)
        Me.Label160.Name = "Label160"
        Me.Label160.TextAlign = ContentAlignment.MiddleCenter
        'front_trial_notice
        Me.front_trial_notice.Location = New Point(0, 72)
        Me.front_trial_notice.Size = New Size(756, 20)
        Me.front_trial_notice.Name = "front_trial_notice"
        Me.front_trial_notice.ForeColor = Color.Red
        Me.front_trial_notice.Font = New Font("Microsoft Sans Serif", 9!, FontStyle.Bold)
        Me.front_trial_notice.TextAlign = ContentAlignment.MiddleCenter
        Me.front_trial_notice.Visible = False
        'Label159
        Me.Label159.Location = New Point(0, 100)
        Me.Label159.Size = New Size(756, 20)
        Me.Label159.Name = "Label159"
        Me.Label159.Text = "Γρήγορη πρόσβαση"
        Me.Label159.Font = New Font("Microsoft Sans Serif", 10!, FontStyle.Regular)
        Me.Label159.TextAlign = ContentAlignment.MiddleCenter
        'PictureBox62
        Me.PictureBox62.Location = New Point(118, 130)
        Me.PictureBox62.Size = New Size(120, 90)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.BackColor = Color.DarkKhaki
        Me.PictureBox62.Cursor = Cursors.Hand
        'Label169
        Me.Label169.Location = New Point(118, 222)
        Me.Label169.Size = New Size(120, 20)
        Me.Label169.Name = "Label169"
        Me.Label169.Text = "Μενού"
        Me.Label169.TextAlign = ContentAlignment.MiddleCenter
        'PictureBox61
        Me.PictureBox61.Location = New Point(318, 130)
        Me.PictureBox61.Size = New Size(120, 90)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.BackColor = Color.Tan
        Me.PictureBox61.Cursor = Cursors.Hand
        'Label165
        Me.Label165.Location = New Point(318, 222)
        Me.Label165.Size = New Size(120, 20)
        Me.Label165.Name = "Label165"
        Me.Label165.Text = "Συνταγές"
        Me.Label165.TextAlign = ContentAlignment.MiddleCenter
        'PictureBox60
        Me.PictureBox60.Location = New Point(518, 130)
        Me.PictureBox60.Size = New Size(120, 90)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.BackColor = Color.DarkSeaGreen
        Me.PictureBox60.Cursor = Cursors.Hand
        'Label167
        Me.Label167.Location = New Point(518, 222)
        Me.Label167.Size = New Size(120, 20)
        Me.Label167.Name = "Label167"
        Me.Label167.Text = "Πρώτες ύλες"
        Me.Label167.TextAlign = ContentAlignment.MiddleCenter
        'Label146
        Me.Label146.Location = New Point(118, 260)
        Me.Label146.Size = New Size(250, 18)
        Me.Label146.Name = "Label146"
        Me.Label146.Text = "Υπενθυμίσεις (γενέθλια, γιορτές)"
        Me.Label146.ForeColor = Color.Blue
        Me.Label146.Cursor = Cursors.Hand
        'Label173
        Me.Label173.Location = New Point(388, 260)
        Me.Label173.Size = New Size(250, 18)
        Me.Label173.Name = "Label173"
        Me.Label173.Text = "Προτείνετε το πρόγραμμα σε έναν φίλο"
        Me.Label173.ForeColor = Color.Blue
        Me.Label173.Cursor = Cursors.Hand
        'Label168
        Me.Label168.Location = New Point(118, 285)
        Me.Label168.Size = New Size(520, 18)
        Me.Label168.Name = "Label168"
        Me.Label168.Text = "Επιλέξτε μια ενότητα από τη γραμμή στο κάτω μέρος του παραθύρου."
        Me.Label168.TextAlign = ContentAlignment.MiddleCenter
        'TableLayoutPanel4
        Me.TableLayoutPanel4.Controls.Add(Me.ucook_logo)
        Me.TableLayoutPanel4.Location = New Point(20, 345)
        Me.TableLayoutPanel4.Size = New Size(400, 70)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        'ucook_logo
        Me.ucook_logo.Name = "ucook_logo"
        Me.ucook_logo.BackColor = Color.LightGray
        Me.ucook_logo.Cursor = Cursors.Hand
        Me.ucook_logo.Size = New Size(120, 60)
        'eza_panel
        Me.eza_panel.Controls.Add(Me.eza_present)
        Me.eza_panel.Location = New Point(20, 345)
        Me.eza_panel.Size = New Size(400, 70)
        Me.eza_panel.Name = "eza_panel"
        Me.eza_panel.Visible = False
        Me.eza_panel.Cursor = Cursors.Hand
        'eza_present
        Me.eza_present.Location = New Point(5, 5)
        Me.eza_present.Size = New Size(120, 60)
        Me.eza_present.Name = "eza_present"
        Me.eza_present.BackColor = Color.LightGray
        'Panel81
        Me.Panel81.Controls.Add(Me.Label172)
        Me.Panel81.Location = New Point(440, 345)
        Me.Panel81.Size = New Size(400, 40)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Visible = False
        Me.Panel81.BackColor = Color.LightYellow
        'Label172
        Me.Label172.Name = "Label172"
        Me.Label172.Dock = DockStyle.Fill
        Me.Label172.Cursor = Cursors.Hand
        'formaxits_present_logo
        Me.formaxits_present_logo.Location = New Point(860, 345)
        Me.formaxits_present_logo.Size = New Size(120, 60)
        Me.formaxits_present_logo.Name = "formaxits_present_logo"
        Me.formaxits_present_logo.Visible = False
        Me.formaxits_present_logo.BackColor = Color.LightGray
        'original_sin_logo
        Me.original_sin_logo.Location = New Point(990, 345)
        Me.original_sin_logo.Size = New Size(120, 60)
        Me.original_sin_logo.Name = "original_sin_logo"
        Me.original_sin_logo.Visible = False
        Me.original_sin_logo.BackColor = Color.LightGray
        'melsanix_logo
        Me.melsanix_logo.Location = New Point(1120, 345)
        Me.melsanix_logo.Size = New Size(120, 60)
        Me.melsanix_logo.Name = "melsanix_logo"
        Me.melsanix_logo.Visible = False
        Me.melsanix_logo.BackColor = Color.LightGray
        'aquablu
        Me.aquablu.Location = New Point(1200, 600)
        Me.aquablu.Size = New Size(48, 48)
        Me.aquablu.Name = "aquablu"
        Me.aquablu.Visible = False
        Me.aquablu.SizeMode = PictureBoxSizeMode.Zoom
        'TabPage2
        Me.TabPage2.Controls.Add(Me.Label69)
        Me.TabPage2.Controls.Add(Me.DataRepeater8)
        Me.TabPage2.Controls.Add(Me.Button27)
        Me.TabPage2.Controls.Add(Me.Button48)
        Me.TabPage2.Controls.Add(Me.PictureBox38)
        Me.TabPage2.Controls.Add(Me.Label89)
        Me.TabPage2.Controls.Add(Me.Button74)
        Me.TabPage2.Controls.Add(Me.Button73)
        Me.TabPage2.Controls.Add(Me.PictureBox44)
        Me.TabPage2.Controls.Add(Me.PictureBox59)
        Me.TabPage2.Controls.Add(Me.TabControl5)
        Me.TabPage2.Controls.Add(Me.Label195)
        Me.TabPage2.Controls.Add(Me.Panel38)
        Me.TabPage2.Controls.Add(Me.Panel41)
        Me.TabPage2.Controls.Add(Me.Panel40)
        Me.TabPage2.Controls.Add(Me.Panel45)
        Me.TabPage2.Controls.Add(Me.Panel44)
        Me.TabPage2.Controls.Add(Me.Panel48)
        Me.TabPage2.Controls.Add(Me.Panel47)
        Me.TabPage2.Controls.Add(Me.PictureBox150)
        Me.TabPage2.Controls.Add(Me.Panel76)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Μενού"
        'Label69
        Me.Label69.Location = New Point(8, 6)
        Me.Label69.Size = New Size(290, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "Τα μενού σας"
        Me.Label69.Font = New Font("Microsoft Sans Serif", 10!, FontStyle.Bold)
        'DataRepeater8
        Me.DataRepeater8.ItemTemplate.Controls.Add(Me.LinkLabel16)
        Me.DataRepeater8.ItemTemplate.Controls.Add(Me.PictureBox36)
        Me.DataRepeater8.ItemTemplate.Controls.Add(Me.Label105)
        Me.DataRepeater8.Location = New Point(8, 30)
        Me.DataRepeater8.Size = New Size(290, 440)
        Me.DataRepeater8.Name = "DataRepeater8"
        Me.DataRepeater8.ItemHeaderVisible = False
        Me.DataRepeater8.ItemTemplate.Size = New Size(282, 44)
        'LinkLabel16
        Me.LinkLabel16.Location = New Point(4, 4)
        Me.LinkLabel16.Size = New Size(220, 18)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.DataBindings.Add(New Binding("Text", Me.MenuBindingSource, "title", True))
        'PictureBox36
        Me.PictureBox36.Location = New Point(230, 2)
        Me.PictureBox36.Size = New Size(40, 22)
        Me.PictureBox36.Name = "PictureBox36"
        'Label105
        Me.Label105.Location = New Point(4, 26)
        Me.Label105.Size = New Size(60, 4)
        Me.Label105.Name = "Label105"
        Me.Label105.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        Me.Label105.DataBindings.Add(New Binding("Text", Me.MenuBindingSource, "code", True))
        'Button27
        Me.Button27.Location = New Point(8, 476)
        Me.Button27.Size = New Size(140, 26)
        Me.Button27.Name = "Button27"
        Me.Button27.Text = "Νέο μενού"
        'Button48
        Me.Button48.Location = New Point(156, 476)
        Me.Button48.Size = New Size(140, 26)
        Me.Button48.Name = "Button48"
        Me.Button48.Text = "Διαγραφή μενού"
        'PictureBox38
        Me.PictureBox38.Location = New Point(8, 508)
        Me.PictureBox38.Size = New Size(20, 20)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.BackColor = Color.SteelBlue
        Me.PictureBox38.Cursor = Cursors.Hand
        'Label89
        Me.Label89.Location = New Point(40, 512)
        Me.Label89.Size = New Size(60, 4)
        Me.Label89.Name = "Label89"
        Me.Label89.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        Me.Label89.DataBindings.Add(New Binding("Text", Me.MenuBindingSource, "code", True))
        'Button74
        Me.Button74.Location = New Point(310, 6)
        Me.Button74.Size = New Size(150, 24)
        Me.Button74.Name = "Button74"
        Me.Button74.Text = "Εκτύπωση μενού"
        'Button73
        Me.Button73.Location = New Point(466, 6)
        Me.Button73.Size = New Size(150, 24)
        Me.Button73.Name = "Button73"
        Me.Button73.Text = "Στοιχεία μενού"
        'PictureBox44
        Me.PictureBox44.Location = New Point(624, 8)
        Me.PictureBox44.Size = New Size(20, 20)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.BackColor = Color.SteelBlue
        Me.PictureBox44.Cursor = Cursors.Hand
        'PictureBox59
        Me.PictureBox59.Location = New Point(650, 8)
        Me.PictureBox59.Size = New Size(20, 20)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.BackColor = Color.CadetBlue
        Me.PictureBox59.Cursor = Cursors.Hand
        'TabControl5
        Me.TabControl5.Controls.Add(Me.TabPage24)
        Me.TabControl5.Controls.Add(Me.TabPage23)
        Me.TabControl5.Location = New Point(310, 34)
        Me.TabControl5.Size = New Size(940, 560)
        Me.TabControl5.Name = "TabControl5"
        'TabPage24
        Me.TabPage24.Controls.Add(Me.TabControl7)
        Me.TabPage24.Controls.Add(Me.Panel39)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Text = "Εκτύπωση"
        'TabPage23
        Me.TabPage23.Controls.Add(Me.Label62)
        Me.TabPage23.Controls.Add(Me.TextBox12)
        Me.TabPage23.Controls.Add(Me.Label149)
        Me.TabPage23.Controls.Add(Me.TextBox13)
        Me.TabPage23.Controls.Add(Me.PictureBox37)
        Me.TabPage23.Controls.Add(Me.LinkLabel17)
        Me.TabPage23.Controls.Add(Me.PictureBox63)
        Me.TabPage23.Controls.Add(Me.Button29)
        Me.TabPage23.Controls.Add(Me.Button33)
        Me.TabPage23.Controls.Add(Me.Label64)
        Me.TabPage23.Controls.Add(Me.Panel43)
        Me.TabPage23.Controls.Add(Me.LinkLabel18)
        Me.TabPage23.Controls.Add(Me.Label150)
        Me.TabPage23.Controls.Add(Me.DataRepeater9)
        Me.TabPage23.Controls.Add(Me.Button30)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Text = "Στοιχεία μενού"
        'TabControl7
        Me.TabControl7.Controls.Add(Me.TabPage29)
        Me.TabControl7.Controls.Add(Me.TabPage30)
        Me.TabControl7.Controls.Add(Me.TabPage28)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.Dock = DockStyle.Fill
        'Panel39
        Me.Panel39.Controls.Add(Me.Button32)
        Me.Panel39.Controls.Add(Me.Button31)
        Me.Panel39.Controls.Add(Me.Button89)
        Me.Panel39.Controls.Add(Me.Button90)
        Me.Panel39.Controls.Add(Me.Panel61)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Dock = DockStyle.Top
        Me.Panel39.Height = 34
        'Button32
        Me.Button32.Location = New Point(4, 4)
        Me.Button32.Size = New Size(120, 26)
        Me.Button32.Name = "Button32"
        Me.Button32.Text = "Εκτύπωση"
        'Button31
        Me.Button31.Location = New Point(130, 4)
        Me.Button31.Size = New Size(170, 26)
        Me.Button31.Name = "Button31"
        Me.Button31.Text = "Στοιχεία μενού..."
        'Button89
        Me.Button89.Location = New Point(310, 4)
        Me.Button89.Size = New Size(100, 26)
        Me.Button89.Name = "Button89"
        Me.Button89.Text = "Τιμές"
        'Button90
        Me.Button90.Location = New Point(416, 4)
        Me.Button90.Size = New Size(100, 26)
        Me.Button90.Name = "Button90"
        Me.Button90.Text = "Κόστος"
        'Panel61
        Me.Panel61.Controls.Add(Me.Button54)
        Me.Panel61.Controls.Add(Me.Button60)
        Me.Panel61.Location = New Point(530, 0)
        Me.Panel61.Size = New Size(300, 34)
        Me.Panel61.Name = "Panel61"
        'Button54
        Me.Button54.Location = New Point(0, 4)
        Me.Button54.Size = New Size(140, 26)
        Me.Button54.Name = "Button54"
        Me.Button54.Text = "◄ Προηγούμενη σελίδα"
        'Button60
        Me.Button60.Location = New Point(146, 4)
        Me.Button60.Size = New Size(140, 26)
        Me.Button60.Name = "Button60"
        Me.Button60.Text = "Επόμενη σελίδα ►"
        'TabPage29
        Me.TabPage29.Controls.Add(Me.ReportViewer1)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Text = "Τιμές"
        'TabPage30
        Me.TabPage30.Controls.Add(Me.ReportViewer2)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Text = "Κόστος"
        'TabPage28
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Text = "Σημειώσεις"
        'ReportViewer1
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Dock = DockStyle.Fill
        'ReportViewer2
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Dock = DockStyle.Fill
        'Label62
        Me.Label62.Location = New Point(10, 12)
        Me.Label62.Size = New Size(110, 18)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "Τίτλος μενού:"
        'TextBox12
        Me.TextBox12.Location = New Point(125, 10)
        Me.TextBox12.Size = New Size(360, 22)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.DataBindings.Add(New Binding("Text", Me.MenuBindingSource, "title", True))
        'Label149
        Me.Label149.Location = New Point(10, 42)
        Me.Label149.Size = New Size(110, 18)
        Me.Label149.Name = "Label149"
        Me.Label149.Text = "Περιγραφή:"
        'TextBox13
        Me.TextBox13.Location = New Point(125, 40)
        Me.TextBox13.Size = New Size(360, 60)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Multiline = True
        Me.TextBox13.DataBindings.Add(New Binding("Text", Me.MenuBindingSource, "descr", True))
        'PictureBox37
        Me.PictureBox37.Location = New Point(500, 10)
        Me.PictureBox37.Size = New Size(160, 120)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox37.SizeMode = PictureBoxSizeMode.Zoom
        Me.PictureBox37.DataBindings.Add(New Binding("Image", Me.MenuBindingSource, "pic", True, DataSourceUpdateMode.OnValidation, New Bitmap(1, 1)))
        'LinkLabel17
        Me.LinkLabel17.Location = New Point(670, 12)
        Me.LinkLabel17.Size = New Size(130, 18)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Text = "Αλλαγή εικόνας"
        'PictureBox63
        Me.PictureBox63.Location = New Point(670, 36)
        Me.PictureBox63.Size = New Size(16, 16)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.BackColor = Color.Firebrick
        Me.PictureBox63.Cursor = Cursors.Hand
        'Button29
        Me.Button29.Location = New Point(125, 106)
        Me.Button29.Size = New Size(160, 26)
        Me.Button29.Name = "Button29"
        Me.Button29.Text = "Αποθήκευση"
        'Button33
        Me.Button33.Location = New Point(291, 106)
        Me.Button33.Size = New Size(160, 26)
        Me.Button33.Name = "Button33"
        Me.Button33.Text = "Εκτύπωση μενού..."
        'Label64
        Me.Label64.Location = New Point(820, 12)
        Me.Label64.Size = New Size(60, 4)
        Me.Label64.Name = "Label64"
        Me.Label64.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        Me.Label64.DataBindings.Add(New Binding("Text", Me.MenuBindingSource, "code", True))
        'Panel43
        Me.Panel43.Controls.Add(Me.Label63)
        Me.Panel43.Controls.Add(Me.ComboBox6)
        Me.Panel43.Controls.Add(Me.Label65)
        Me.Panel43.Controls.Add(Me.ComboBox7)
        Me.Panel43.Controls.Add(Me.Button28)
        Me.Panel43.Location = New Point(10, 140)
        Me.Panel43.Size = New Size(910, 40)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.BackColor = Color.Honeydew
        'Label63
        Me.Label63.Location = New Point(4, 12)
        Me.Label63.Size = New Size(60, 18)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "Συνταγή:"
        'ComboBox6
        Me.ComboBox6.Location = New Point(66, 9)
        Me.ComboBox6.Size = New Size(300, 22)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox6.DataSource = Me.RecipeBindingSource1
        Me.ComboBox6.DisplayMember = "title"
        Me.ComboBox6.ValueMember = "code"
        'Label65
        Me.Label65.Location = New Point(376, 12)
        Me.Label65.Size = New Size(110, 18)
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "Κατηγορία μενού:"
        'ComboBox7
        Me.ComboBox7.Location = New Point(490, 9)
        Me.ComboBox7.Size = New Size(200, 22)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox7.DataSource = Me.MenusegmentBindingSource
        Me.ComboBox7.DisplayMember = "title"
        Me.ComboBox7.ValueMember = "code"
        'Button28
        Me.Button28.Location = New Point(700, 7)
        Me.Button28.Size = New Size(150, 26)
        Me.Button28.Name = "Button28"
        Me.Button28.Text = "Προσθήκη στο μενού"
        'LinkLabel18
        Me.LinkLabel18.Location = New Point(10, 186)
        Me.LinkLabel18.Size = New Size(200, 18)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Text = "Κατηγορίες μενού..."
        'Label150
        Me.Label150.Location = New Point(10, 208)
        Me.Label150.Size = New Size(300, 18)
        Me.Label150.Name = "Label150"
        Me.Label150.Text = "Οι συνταγές του μενού"
        Me.Label150.Font = New Font("Microsoft Sans Serif", 9!, FontStyle.Bold)
        'DataRepeater9
        Me.DataRepeater9.ItemTemplate.Controls.Add(Me.Label67)
        Me.DataRepeater9.ItemTemplate.Controls.Add(Me.Label66)
        Me.DataRepeater9.ItemTemplate.Controls.Add(Me.Label68)
        Me.DataRepeater9.ItemTemplate.Controls.Add(Me.PictureBox39)
        Me.DataRepeater9.ItemTemplate.Controls.Add(Me.Code1Label1)
        Me.DataRepeater9.Location = New Point(10, 230)
        Me.DataRepeater9.Size = New Size(700, 290)
        Me.DataRepeater9.Name = "DataRepeater9"
        Me.DataRepeater9.ItemHeaderVisible = False
        Me.DataRepeater9.ItemTemplate.Size = New Size(692, 44)
        'Label67
        Me.Label67.Location = New Point(60, 4)
        Me.Label67.Size = New Size(300, 18)
        Me.Label67.Name = "Label67"
        Me.Label67.DataBindings.Add(New Binding("Text", Me.menu_printoutBindingSource, "title2", True))
        'Label66
        Me.Label66.Location = New Point(370, 4)
        Me.Label66.Size = New Size(180, 18)
        Me.Label66.Name = "Label66"
        Me.Label66.DataBindings.Add(New Binding("Text", Me.menu_printoutBindingSource, "title1", True))
        'Label68
        Me.Label68.Location = New Point(560, 4)
        Me.Label68.Size = New Size(80, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.DataBindings.Add(New Binding("Text", Me.menu_printoutBindingSource, "sell_price", True))
        'PictureBox39
        Me.PictureBox39.Location = New Point(4, 2)
        Me.PictureBox39.Size = New Size(50, 36)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.SizeMode = PictureBoxSizeMode.Zoom
        Me.PictureBox39.DataBindings.Add(New Binding("Image", Me.menu_printoutBindingSource, "Pic", True, DataSourceUpdateMode.OnValidation, New Bitmap(1, 1)))
        'Code1Label1
        Me.Code1Label1.Location = New Point(60, 26)
        Me.Code1Label1.Size = New Size(60, 4)
        Me.Code1Label1.Name = "Code1Label1"
        Me.Code1Label1.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        Me.Code1Label1.DataBindings.Add(New Binding("Text", Me.menu_printoutBindingSource, "code1", True))
        'Button30
        Me.Button30.Location = New Point(720, 230)
        Me.Button30.Size = New Size(180, 26)
        Me.Button30.Name = "Button30"
        Me.Button30.Text = "Αφαίρεση από το μενού"
        'TabPage3
        Me.TabPage3.Controls.Add(Me.Panel15)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.DataRepeater1)
        Me.TabPage3.Controls.Add(Me.Label110)
        Me.TabPage3.Controls.Add(Me.LinkLabel6)
        Me.TabPage3.Controls.Add(Me.PictureBox45)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.DataRepeater2)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.PictureBox40)
        Me.TabPage3.Controls.Add(Me.Panel14)
        Me.TabPage3.Controls.Add(Me.PictureBox142)
        Me.TabPage3.Controls.Add(Me.Panel10)
        Me.TabPage3.Controls.Add(Me.Panel11)
        Me.TabPage3.Controls.Add(Me.Panel12)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.Panel13)
        Me.TabPage3.Controls.Add(Me.PictureBox41)
        Me.TabPage3.Controls.Add(Me.internet_status)
        Me.TabPage3.Controls.Add(Me.Panel31)
        Me.TabPage3.Controls.Add(Me.Panel35)
        Me.TabPage3.Controls.Add(Me.Label151)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Συνταγές"
        'Panel15
        Me.Panel15.Controls.Add(Me.Label34)
        Me.Panel15.Controls.Add(Me.Label35)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Dock = DockStyle.Top
        Me.Panel15.Height = 40
        Me.Panel15.BackColor = Color.Honeydew
        'Label34
        Me.Label34.Location = New Point(8, 6)
        Me.Label34.Size = New Size(600, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Font = New Font("Microsoft Sans Serif", 14!, FontStyle.Bold)
        Me.Label34.ForeColor = Color.DarkOliveGreen
        'Label35
        Me.Label35.Location = New Point(620, 12)
        Me.Label35.Size = New Size(200, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.Font = New Font("Microsoft Sans Serif", 10!, FontStyle.Regular)
        'Label21
        Me.Label21.Location = New Point(8, 46)
        Me.Label21.Size = New Size(250, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Κατηγορίες"
        Me.Label21.Font = New Font("Microsoft Sans Serif", 9!, FontStyle.Bold)
        'DataRepeater1
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.TitleLabel2)
        Me.DataRepeater1.Location = New Point(8, 66)
        Me.DataRepeater1.Size = New Size(250, 420)
        Me.DataRepeater1.Name = "DataRepeater1"
        Me.DataRepeater1.ItemHeaderVisible = False
        Me.DataRepeater1.ItemTemplate.Size = New Size(242, 44)
        'TitleLabel2
        Me.TitleLabel2.Location = New Point(4, 4)
        Me.TitleLabel2.Size = New Size(230, 20)
        Me.TitleLabel2.Name = "TitleLabel2"
        Me.TitleLabel2.Font = New Font("Microsoft Sans Serif", 9!, FontStyle.Bold)
        Me.TitleLabel2.DataBindings.Add(New Binding("Text", Me.Recipe_categoryBindingSource, "title", True))
        'Label110
        Me.Label110.Location = New Point(8, 490)
        Me.Label110.Size = New Size(60, 4)
        Me.Label110.Name = "Label110"
        Me.Label110.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        Me.Label110.DataBindings.Add(New Binding("Text", Me.Recipe_categoryBindingSource, "title", True))
        'LinkLabel6
        Me.LinkLabel6.Location = New Point(8, 500)
        Me.LinkLabel6.Size = New Size(200, 18)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Text = "Επεξεργασία κατηγοριών"
        'PictureBox45
        Me.PictureBox45.Location = New Point(220, 498)
        Me.PictureBox45.Size = New Size(20, 20)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.BackColor = Color.SteelBlue
        Me.PictureBox45.Cursor = Cursors.Hand
        'Label22
        Me.Label22.Location = New Point(270, 46)
        Me.Label22.Size = New Size(420, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Συνταγές"
        Me.Label22.Font = New Font("Microsoft Sans Serif", 9!, FontStyle.Bold)
        'DataRepeater2
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.LinkLabel14)
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.PicPictureBox1)
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.CodeLabel1)
        Me.DataRepeater2.Location = New Point(270, 66)
        Me.DataRepeater2.Size = New Size(420, 420)
        Me.DataRepeater2.Name = "DataRepeater2"
        Me.DataRepeater2.ItemHeaderVisible = False
        Me.DataRepeater2.ItemTemplate.Size = New Size(412, 44)
        'LinkLabel14
        Me.LinkLabel14.Location = New Point(50, 4)
        Me.LinkLabel14.Size = New Size(300, 20)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.DataBindings.Add(New Binding("Text", Me.RecipeBindingSource, "title", True))
        'PicPictureBox1
        Me.PicPictureBox1.Location = New Point(4, 2)
        Me.PicPictureBox1.Size = New Size(40, 36)
        Me.PicPictureBox1.Name = "PicPictureBox1"
        Me.PicPictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        Me.PicPictureBox1.DataBindings.Add(New Binding("Image", Me.RecipeBindingSource, "Pic", True, DataSourceUpdateMode.OnValidation, New Bitmap(1, 1)))
        'CodeLabel1
        Me.CodeLabel1.Location = New Point(50, 28)
        Me.CodeLabel1.Size = New Size(60, 4)
        Me.CodeLabel1.Name = "CodeLabel1"
        Me.CodeLabel1.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        Me.CodeLabel1.DataBindings.Add(New Binding("Text", Me.RecipeBindingSource, "code", True))
        'Label23
        Me.Label23.Location = New Point(270, 490)
        Me.Label23.Size = New Size(420, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Διπλό κλικ στον τίτλο της συνταγής για να την ανοίξετε."
        Me.Label23.ForeColor = Color.DimGray
        'PictureBox40
        Me.PictureBox40.Location = New Point(670, 498)
        Me.PictureBox40.Size = New Size(20, 20)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.BackColor = Color.CadetBlue
        Me.PictureBox40.Cursor = Cursors.Hand
        'Panel14
        Me.Panel14.Controls.Add(Me.TitleLabel4)
        Me.Panel14.Controls.Add(Me.PicPictureBox2)
        Me.Panel14.Controls.Add(Me.Button8)
        Me.Panel14.Controls.Add(Me.Button79)
        Me.Panel14.Controls.Add(Me.Button81)
        Me.Panel14.Controls.Add(Me.Label24)
        Me.Panel14.Controls.Add(Me.LinkLabel34)
        Me.Panel14.Controls.Add(Me.LinkLabel33)
        Me.Panel14.Controls.Add(Me.LinkLabel32)
        Me.Panel14.Controls.Add(Me.LinkLabel31)
        Me.Panel14.Controls.Add(Me.LinkLabel45)
        Me.Panel14.Controls.Add(Me.LinkLabel46)
        Me.Panel14.Controls.Add(Me.LinkLabel47)
        Me.Panel14.Controls.Add(Me.Button10)
        Me.Panel14.Controls.Add(Me.Button11)
        Me.Panel14.Controls.Add(Me.Label33)
        Me.Panel14.Controls.Add(Me.Button1)
        Me.Panel14.Location = New Point(700, 46)
        Me.Panel14.Size = New Size(550, 540)
        Me.Panel14.Name = "Panel14"
        'TitleLabel4
        Me.TitleLabel4.Location = New Point(4, 4)
        Me.TitleLabel4.Size = New Size(540, 26)
        Me.TitleLabel4.Name = "TitleLabel4"
        Me.TitleLabel4.Font = New Font("Microsoft Sans Serif", 12!, FontStyle.Bold)
        Me.TitleLabel4.DataBindings.Add(New Binding("Text", Me.RecipeBindingSource, "title", True))
        'PicPictureBox2
        Me.PicPictureBox2.Location = New Point(4, 34)
        Me.PicPictureBox2.Size = New Size(320, 240)
        Me.PicPictureBox2.Name = "PicPictureBox2"
        Me.PicPictureBox2.BorderStyle = BorderStyle.FixedSingle
        Me.PicPictureBox2.SizeMode = PictureBoxSizeMode.Zoom
        Me.PicPictureBox2.DataBindings.Add(New Binding("Image", Me.RecipeBindingSource, "Pic", True, DataSourceUpdateMode.OnValidation, New Bitmap(1, 1)))
        'Button8
        Me.Button8.Location = New Point(334, 34)
        Me.Button8.Size = New Size(200, 28)
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Νέα συνταγή"
        'Button79
        Me.Button79.Location = New Point(334, 68)
        Me.Button79.Size = New Size(200, 28)
        Me.Button79.Name = "Button79"
        Me.Button79.Text = "Αντιγραφή συνταγής"
        'Button81
        Me.Button81.Location = New Point(334, 102)
        Me.Button81.Size = New Size(200, 28)
        Me.Button81.Name = "Button81"
        Me.Button81.Text = "Επανυπολογισμός όλων"
        'Label24
        Me.Label24.Location = New Point(4, 284)
        Me.Label24.Size = New Size(300, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Αναζήτηση στο διαδίκτυο:"
        'LinkLabel34
        Me.LinkLabel34.Location = New Point(4, 306)
        Me.LinkLabel34.Size = New Size(70, 18)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Text = "Google"
        'LinkLabel33
        Me.LinkLabel33.Location = New Point(80, 306)
        Me.LinkLabel33.Size = New Size(90, 18)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Text = "Εικόνες"
        'LinkLabel32
        Me.LinkLabel32.Location = New Point(176, 306)
        Me.LinkLabel32.Size = New Size(70, 18)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Text = "YouTube"
        'LinkLabel31
        Me.LinkLabel31.Location = New Point(252, 306)
        Me.LinkLabel31.Size = New Size(80, 18)
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.Text = "WordPress"
        'LinkLabel45
        Me.LinkLabel45.Location = New Point(4, 328)
        Me.LinkLabel45.Size = New Size(110, 18)
        Me.LinkLabel45.Name = "LinkLabel45"
        Me.LinkLabel45.Text = "Google (ελληνικά)"
        'LinkLabel46
        Me.LinkLabel46.Location = New Point(120, 328)
        Me.LinkLabel46.Size = New Size(80, 18)
        Me.LinkLabel46.Name = "LinkLabel46"
        Me.LinkLabel46.Text = "Facebook"
        'LinkLabel47
        Me.LinkLabel47.Location = New Point(206, 328)
        Me.LinkLabel47.Size = New Size(80, 18)
        Me.LinkLabel47.Name = "LinkLabel47"
        Me.LinkLabel47.Text = "Twitter"
        'Button10
        Me.Button10.Location = New Point(334, 136)
        Me.Button10.Size = New Size(200, 28)
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Άνοιγμα συνταγής"
        'Button11
        Me.Button11.Location = New Point(334, 170)
        Me.Button11.Size = New Size(200, 28)
        Me.Button11.Name = "Button11"
        Me.Button11.Text = "Εκτύπωση συνταγής"
        'Label33
        Me.Label33.Location = New Point(334, 206)
        Me.Label33.Size = New Size(210, 70)
        Me.Label33.Name = "Label33"
        'Button1
        Me.Button1.Location = New Point(4, 360)
        Me.Button1.Size = New Size(10, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Visible = False
        'TabPage4
        Me.TabPage4.Controls.Add(Me.Panel51)
        Me.TabPage4.Controls.Add(Me.DataRepeater3)
        Me.TabPage4.Controls.Add(Me.new_ingredient_panel)
        Me.TabPage4.Controls.Add(Me.Panel9)
        Me.TabPage4.Controls.Add(Me.Panel6)
        Me.TabPage4.Controls.Add(Me.PictureBox23)
        Me.TabPage4.Controls.Add(Me.PictureBox26)
        Me.TabPage4.Controls.Add(Me.PictureBox27)
        Me.TabPage4.Controls.Add(Me.PictureBox28)
        Me.TabPage4.Controls.Add(Me.PictureBox30)
        Me.TabPage4.Controls.Add(Me.Panel3)
        Me.TabPage4.Controls.Add(Me.SplitContainer1)
        Me.TabPage4.Controls.Add(Me.Panel4)
        Me.TabPage4.Controls.Add(Me.Panel5)
        Me.TabPage4.Controls.Add(Me.Panel57)
        Me.TabPage4.Controls.Add(Me.Label115)
        Me.TabPage4.Controls.Add(Me.Panel58)
        Me.TabPage4.Controls.Add(Me.Panel59)
        Me.TabPage4.Controls.Add(Me.Panel60)
        Me.TabPage4.Controls.Add(Me.Label118)
        Me.TabPage4.Controls.Add(Me.Label119)
        Me.TabPage4.Controls.Add(Me.Label117)
        Me.TabPage4.Controls.Add(Me.Label116)
        Me.TabPage4.Controls.Add(Me.Panel63)
        Me.TabPage4.Controls.Add(Me.Label123)
        Me.TabPage4.Controls.Add(Me.Label124)
        Me.TabPage4.Controls.Add(Me.Panel88)
        Me.TabPage4.Controls.Add(Me.Panel87)
        Me.TabPage4.Controls.Add(Me.PictureBox51)
        Me.TabPage4.Controls.Add(Me.Panel83)
        Me.TabPage4.Controls.Add(Me.PictureBox69)
        Me.TabPage4.Controls.Add(Me.PictureBox50)
        Me.TabPage4.Controls.Add(Me.Panel7)
        Me.TabPage4.Controls.Add(Me.Panel8)
        Me.TabPage4.Controls.Add(Me.Panel16)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        Me.TabPage4.Controls.Add(Me.TextBox19)
        Me.TabPage4.Controls.Add(Me.PictureBox31)
        Me.TabPage4.Controls.Add(Me.Label152)
        Me.TabPage4.Controls.Add(Me.Label153)
        Me.TabPage4.Controls.Add(Me.Panel73)
        Me.TabPage4.Controls.Add(Me.Label162)
        Me.TabPage4.Controls.Add(Me.Panel30)
        Me.TabPage4.Controls.Add(Me.Panel32)
        Me.TabPage4.Controls.Add(Me.Panel33)
        Me.TabPage4.Controls.Add(Me.Panel85)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Πρώτες ύλες"
        'Panel51
        Me.Panel51.Controls.Add(Me.Label11)
        Me.Panel51.Controls.Add(Me.ComboBox1)
        Me.Panel51.Controls.Add(Me.ing_search)
        Me.Panel51.Controls.Add(Me.Button83)
        Me.Panel51.Controls.Add(Me.Button82)
        Me.Panel51.Controls.Add(Me.PictureBox35)
        Me.Panel51.Controls.Add(Me.Button4)
        Me.Panel51.Controls.Add(Me.Button7)
        Me.Panel51.Controls.Add(Me.Button69)
        Me.Panel51.Controls.Add(Me.Button77)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Dock = DockStyle.Top
        Me.Panel51.Height = 36
        Me.Panel51.BackColor = Color.Honeydew
        'Label11
        Me.Label11.Location = New Point(6, 10)
        Me.Label11.Size = New Size(70, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Κατηγορία:"
        'ComboBox1
        Me.ComboBox1.Location = New Point(78, 7)
        Me.ComboBox1.Size = New Size(200, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.DataSource = Me.IngredientcategoryBindingSource
        Me.ComboBox1.DisplayMember = "title"
        Me.ComboBox1.ValueMember = "code"
        'ing_search
        Me.ing_search.Location = New Point(290, 7)
        Me.ing_search.Size = New Size(180, 22)
        Me.ing_search.Name = "ing_search"
        'Button83
        Me.Button83.Location = New Point(476, 5)
        Me.Button83.Size = New Size(90, 26)
        Me.Button83.Name = "Button83"
        Me.Button83.Text = "Αναζήτηση"
        'Button82
        Me.Button82.Location = New Point(570, 5)
        Me.Button82.Size = New Size(60, 26)
        Me.Button82.Name = "Button82"
        Me.Button82.Text = "Όλα"
        'PictureBox35
        Me.PictureBox35.Location = New Point(636, 8)
        Me.PictureBox35.Size = New Size(20, 20)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.BackColor = Color.SteelBlue
        Me.PictureBox35.Cursor = Cursors.Hand
        'Button4
        Me.Button4.Location = New Point(666, 5)
        Me.Button4.Size = New Size(140, 26)
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Νέο συστατικό"
        'Button7
        Me.Button7.Location = New Point(810, 5)
        Me.Button7.Size = New Size(100, 26)
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Κατηγορίες"
        'Button69
        Me.Button69.Location = New Point(914, 5)
        Me.Button69.Size = New Size(110, 26)
        Me.Button69.Name = "Button69"
        Me.Button69.Text = "Τιμοκατάλογος"
        'Button77
        Me.Button77.Location = New Point(1028, 5)
        Me.Button77.Size = New Size(140, 26)
        Me.Button77.Name = "Button77"
        Me.Button77.Text = "Μονάδες μέτρησης"
        'DataRepeater3
        Me.DataRepeater3.ItemTemplate.Controls.Add(Me.TitleLabel5)
        Me.DataRepeater3.ItemTemplate.Controls.Add(Me.PicPictureBox3)
        Me.DataRepeater3.Location = New Point(6, 42)
        Me.DataRepeater3.Size = New Size(300, 540)
        Me.DataRepeater3.Name = "DataRepeater3"
        Me.DataRepeater3.ItemHeaderVisible = False
        Me.DataRepeater3.ItemTemplate.Size = New Size(292, 44)
        'TitleLabel5
        Me.TitleLabel5.Location = New Point(44, 8)
        Me.TitleLabel5.Size = New Size(240, 20)
        Me.TitleLabel5.Name = "TitleLabel5"
        Me.TitleLabel5.DataBindings.Add(New Binding("Text", Me.IngredientBindingSource, "title", True))
        'PicPictureBox3
        Me.PicPictureBox3.Location = New Point(4, 2)
        Me.PicPictureBox3.Size = New Size(36, 36)
        Me.PicPictureBox3.Name = "PicPictureBox3"
        Me.PicPictureBox3.SizeMode = PictureBoxSizeMode.Zoom
        Me.PicPictureBox3.DataBindings.Add(New Binding("Image", Me.IngredientBindingSource, "pic", True, DataSourceUpdateMode.OnValidation, New Bitmap(1, 1)))
        'new_ingredient_panel
        Me.new_ingredient_panel.Controls.Add(Me.Label12)
        Me.new_ingredient_panel.Controls.Add(Me.new_ing_cat)
        Me.new_ingredient_panel.Controls.Add(Me.Label13)
        Me.new_ingredient_panel.Controls.Add(Me.new_ing_title)
        Me.new_ingredient_panel.Controls.Add(Me.Label14)
        Me.new_ingredient_panel.Controls.Add(Me.new_ing_fccode)
        Me.new_ingredient_panel.Controls.Add(Me.Label15)
        Me.new_ingredient_panel.Controls.Add(Me.new_ing_descr)
        Me.new_ingredient_panel.Controls.Add(Me.Label19)
        Me.new_ingredient_panel.Controls.Add(Me.new_ing_cost)
        Me.new_ingredient_panel.Controls.Add(Me.Label38)
        Me.new_ingredient_panel.Controls.Add(Me.NumericUpDown4)
        Me.new_ingredient_panel.Controls.Add(Me.ComboBox8)
        Me.new_ingredient_panel.Controls.Add(Me.Label204)
        Me.new_ingredient_panel.Controls.Add(Me.new_ing_wastage)
        Me.new_ingredient_panel.Controls.Add(Me.PictureBox57)
        Me.new_ingredient_panel.Controls.Add(Me.Button2)
        Me.new_ingredient_panel.Controls.Add(Me.Button3)
        Me.new_ingredient_panel.Location = New Point(312, 42)
        Me.new_ingredient_panel.Size = New Size(600, 250)
        Me.new_ingredient_panel.Name = "new_ingredient_panel"
        Me.new_ingredient_panel.Visible = False
        Me.new_ingredient_panel.BackColor = Color.LightYellow
        Me.new_ingredient_panel.BorderStyle = BorderStyle.FixedSingle
        'Label12
        Me.Label12.Location = New Point(8, 12)
        Me.Label12.Size = New Size(100, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Κατηγορία:"
        'new_ing_cat
        Me.new_ing_cat.Location = New Point(112, 9)
        Me.new_ing_cat.Size = New Size(250, 22)
        Me.new_ing_cat.Name = "new_ing_cat"
        Me.new_ing_cat.DropDownStyle = ComboBoxStyle.DropDownList
        Me.new_ing_cat.DataSource = Me.IngredientcategoryBindingSource1
        Me.new_ing_cat.DisplayMember = "title"
        Me.new_ing_cat.ValueMember = "code"
        'Label13
        Me.Label13.Location = New Point(8, 40)
        Me.Label13.Size = New Size(100, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Τίτλος:"
        'new_ing_title
        Me.new_ing_title.Location = New Point(112, 37)
        Me.new_ing_title.Size = New Size(250, 22)
        Me.new_ing_title.Name = "new_ing_title"
        'Label14
        Me.Label14.Location = New Point(8, 68)
        Me.Label14.Size = New Size(100, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Κωδικός FC:"
        'new_ing_fccode
        Me.new_ing_fccode.Location = New Point(112, 65)
        Me.new_ing_fccode.Size = New Size(250, 22)
        Me.new_ing_fccode.Name = "new_ing_fccode"
        'Label15
        Me.Label15.Location = New Point(8, 96)
        Me.Label15.Size = New Size(100, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Περιγραφή:"
        'new_ing_descr
        Me.new_ing_descr.Location = New Point(112, 93)
        Me.new_ing_descr.Size = New Size(250, 22)
        Me.new_ing_descr.Name = "new_ing_descr"
        'Label19
        Me.Label19.Location = New Point(8, 124)
        Me.Label19.Size = New Size(100, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Κόστος (€):"
        'new_ing_cost
        Me.new_ing_cost.Location = New Point(112, 121)
        Me.new_ing_cost.Size = New Size(80, 22)
        Me.new_ing_cost.Name = "new_ing_cost"
        'Label38
        Me.Label38.Location = New Point(200, 124)
        Me.Label38.Size = New Size(30, 18)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "ανά"
        'NumericUpDown4
        Me.NumericUpDown4.Location = New Point(232, 121)
        Me.NumericUpDown4.Size = New Size(60, 22)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.DecimalPlaces = 2
        Me.NumericUpDown4.Maximum = 100000
        'ComboBox8
        Me.ComboBox8.Location = New Point(298, 121)
        Me.ComboBox8.Size = New Size(120, 22)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox8.DataSource = Me.MeasurementunitBindingSource3
        Me.ComboBox8.DisplayMember = "title"
        Me.ComboBox8.ValueMember = "code"
        'Label204
        Me.Label204.Location = New Point(8, 152)
        Me.Label204.Size = New Size(100, 18)
        Me.Label204.Name = "Label204"
        Me.Label204.Text = "Φύρα (%):"
        'new_ing_wastage
        Me.new_ing_wastage.Location = New Point(112, 149)
        Me.new_ing_wastage.Size = New Size(80, 22)
        Me.new_ing_wastage.Name = "new_ing_wastage"
        Me.new_ing_wastage.Text = "0"
        'PictureBox57
        Me.PictureBox57.Location = New Point(430, 9)
        Me.PictureBox57.Size = New Size(150, 120)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox57.SizeMode = PictureBoxSizeMode.Zoom
        'Button2
        Me.Button2.Location = New Point(112, 190)
        Me.Button2.Size = New Size(120, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Προσθήκη"
        'Button3
        Me.Button3.Location = New Point(240, 190)
        Me.Button3.Size = New Size(120, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Ακύρωση"
        'Panel9
        Me.Panel9.Controls.Add(Me.TabControl4)
        Me.Panel9.Controls.Add(Me.Panel84)
        Me.Panel9.Location = New Point(312, 42)
        Me.Panel9.Size = New Size(600, 36)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Visible = False
        Me.Panel9.BorderStyle = BorderStyle.FixedSingle
        'TabControl4
        Me.TabControl4.Controls.Add(Me.TabPage25)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.Dock = DockStyle.Fill
        'TabPage25
        Me.TabPage25.Controls.Add(Me.DataGridView1)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Text = "Χρησιμοποιείται σε"
        'DataGridView1
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Dock = DockStyle.Fill
        'Panel84
        Me.Panel84.Controls.Add(Me.Label189)
        Me.Panel84.Controls.Add(Me.LinkLabel57)
        Me.Panel84.Controls.Add(Me.Button85)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Dock = DockStyle.Top
        Me.Panel84.Height = 34
        Me.Panel84.BackColor = Color.Honeydew
        'Label189
        Me.Label189.Location = New Point(6, 9)
        Me.Label189.Size = New Size(250, 18)
        Me.Label189.Name = "Label189"
        Me.Label189.Text = "Συνταγές με αυτό το συστατικό"
        Me.Label189.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold)
        'LinkLabel57
        Me.LinkLabel57.Location = New Point(260, 9)
        Me.LinkLabel57.Size = New Size(130, 18)
        Me.LinkLabel57.Name = "LinkLabel57"
        Me.LinkLabel57.Text = "Άνοιγμα συνταγής"
        'Button85
        Me.Button85.Location = New Point(480, 4)
        Me.Button85.Size = New Size(110, 26)
        Me.Button85.Name = "Button85"
        Me.Button85.Text = "Κλείσιμο"
        'Panel6
        Me.Panel6.Controls.Add(Me.sel_ingred_id)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.TitleTextBox)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.FCCodeTextBox)
        Me.Panel6.Controls.Add(Me.Label143)
        Me.Panel6.Controls.Add(Me.ComboBox10)
        Me.Panel6.Controls.Add(Me.Label144)
        Me.Panel6.Controls.Add(Me.DescrTextBox)
        Me.Panel6.Controls.Add(Me.PicPictureBox)
        Me.Panel6.Controls.Add(Me.LinkLabel1)
        Me.Panel6.Controls.Add(Me.PictureBox64)
        Me.Panel6.Controls.Add(Me.Button88)
        Me.Panel6.Controls.Add(Me.Button87)
        Me.Panel6.Controls.Add(Me.TabControl6)
        Me.Panel6.Controls.Add(Me.Button12)
        Me.Panel6.Controls.Add(Me.Button64)
        Me.Panel6.Controls.Add(Me.Button84)
        Me.Panel6.Controls.Add(Me.Button86)
        Me.Panel6.Controls.Add(Me.LinkLabel2)
        Me.Panel6.Controls.Add(Me.LinkLabel3)
        Me.Panel6.Controls.Add(Me.LinkLabel4)
        Me.Panel6.Controls.Add(Me.LinkLabel51)
        Me.Panel6.Controls.Add(Me.LinkLabel50)
        Me.Panel6.Controls.Add(Me.LinkLabel49)
        Me.Panel6.Controls.Add(Me.LinkLabel48)
        Me.Panel6.Controls.Add(Me.Label163)
        Me.Panel6.Location = New Point(312, 42)
        Me.Panel6.Size = New Size(600, 540)
        Me.Panel6.Name = "Panel6"
        'sel_ingred_id
        Me.sel_ingred_id.Location = New Point(580, 2)
        Me.sel_ingred_id.Size = New Size(10, 4)
        Me.sel_ingred_id.Name = "sel_ingred_id"
        Me.sel_ingred_id.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        Me.sel_ingred_id.DataBindings.Add(New Binding("Text", Me.IngredientBindingSource, "code", True))
        'Label16
        Me.Label16.Location = New Point(8, 10)
        Me.Label16.Size = New Size(100, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Τίτλος:"
        'TitleTextBox
        Me.TitleTextBox.Location = New Point(112, 7)
        Me.TitleTextBox.Size = New Size(280, 22)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.DataBindings.Add(New Binding("Text", Me.IngredientBindingSource, "title", True))
        'Label17
        Me.Label17.Location = New Point(8, 38)
        Me.Label17.Size = New Size(100, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Κωδικός FC:"
        'FCCodeTextBox
        Me.FCCodeTextBox.Location = New Point(112, 35)
        Me.FCCodeTextBox.Size = New Size(280, 22)
        Me.FCCodeTextBox.Name = "FCCodeTextBox"
        Me.FCCodeTextBox.DataBindings.Add(New Binding("Text", Me.IngredientBindingSource, "fccode", True))
        'Label143
        Me.Label143.Location = New Point(8, 66)
        Me.Label143.Size = New Size(100, 18)
        Me.Label143.Name = "Label143"
        Me.Label143.Text = "Κατηγορία:"
        'ComboBox10
        Me.ComboBox10.Location = New Point(112, 63)
        Me.ComboBox10.Size = New Size(280, 22)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox10.DataSource = Me.IngredientcategoryBindingSource2
        Me.ComboBox10.DisplayMember = "title"
        Me.ComboBox10.ValueMember = "code"
        'Label144
        Me.Label144.Location = New Point(8, 94)
        Me.Label144.Size = New Size(100, 18)
        Me.Label144.Name = "Label144"
        Me.Label144.Text = "Περιγραφή:"
        'DescrTextBox
        Me.DescrTextBox.Location = New Point(112, 91)
        Me.DescrTextBox.Size = New Size(280, 60)
        Me.DescrTextBox.Name = "DescrTextBox"
        Me.DescrTextBox.Multiline = True
        Me.DescrTextBox.DataBindings.Add(New Binding("Text", Me.IngredientBindingSource, "descr", True))
        'PicPictureBox
        Me.PicPictureBox.Location = New Point(404, 7)
        Me.PicPictureBox.Size = New Size(180, 140)
        Me.PicPictureBox.Name = "PicPictureBox"
        Me.PicPictureBox.BorderStyle = BorderStyle.FixedSingle
        Me.PicPictureBox.SizeMode = PictureBoxSizeMode.Zoom
        Me.PicPictureBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PicPictureBox.DataBindings.Add(New Binding("Image", Me.IngredientBindingSource, "pic", True, DataSourceUpdateMode.OnValidation, New Bitmap(1, 1)))
        'LinkLabel1
        Me.LinkLabel1.Location = New Point(404, 150)
        Me.LinkLabel1.Size = New Size(130, 18)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Text = "Αλλαγή εικόνας"
        'PictureBox64
        Me.PictureBox64.Location = New Point(566, 150)
        Me.PictureBox64.Size = New Size(16, 16)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.BackColor = Color.Firebrick
        Me.PictureBox64.Cursor = Cursors.Hand
        'Button88
        Me.Button88.Location = New Point(8, 160)
        Me.Button88.Size = New Size(120, 26)
        Me.Button88.Name = "Button88"
        Me.Button88.Text = "Κόστος"
        'Button87
        Me.Button87.Location = New Point(132, 160)
        Me.Button87.Size = New Size(120, 26)
        Me.Button87.Name = "Button87"
        Me.Button87.Text = "Διατροφικά"
        'TabControl6
        Me.TabControl6.Controls.Add(Me.TabPage26)
        Me.TabControl6.Controls.Add(Me.TabPage27)
        Me.TabControl6.Location = New Point(8, 190)
        Me.TabControl6.Size = New Size(580, 220)
        Me.TabControl6.Name = "TabControl6"
        'TabPage26
        Me.TabPage26.Controls.Add(Me.Label134)
        Me.TabPage26.Controls.Add(Me.Unit_costNumericUpDown)
        Me.TabPage26.Controls.Add(Me.Label47)
        Me.TabPage26.Controls.Add(Me.Cost_val_inNumericUpDown)
        Me.TabPage26.Controls.Add(Me.Cost_inComboBox)
        Me.TabPage26.Controls.Add(Me.TextBox3)
        Me.TabPage26.Controls.Add(Me.Label20)
        Me.TabPage26.Controls.Add(Me.WastageTextBox)
        Me.TabPage26.Controls.Add(Me.Label90)
        Me.TabPage26.Controls.Add(Me.SupplierComboBox)
        Me.TabPage26.Controls.Add(Me.TextBox20)
        Me.TabPage26.Controls.Add(Me.Button70)
        Me.TabPage26.Controls.Add(Me.LinkLabel44)
        Me.TabPage26.Controls.Add(Me.LinkLabel54)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Text = "Κόστος"
        'TabPage27
        Me.TabPage27.Controls.Add(Me.Panel86)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Text = "Διατροφικά"
        'Label134
        Me.Label134.Location = New Point(8, 12)
        Me.Label134.Size = New Size(110, 18)
        Me.Label134.Name = "Label134"
        Me.Label134.Text = "Τιμή (€):"
        'Unit_costNumericUpDown
        Me.Unit_costNumericUpDown.Location = New Point(120, 9)
        Me.Unit_costNumericUpDown.Size = New Size(90, 22)
        Me.Unit_costNumericUpDown.Name = "Unit_costNumericUpDown"
        Me.Unit_costNumericUpDown.DecimalPlaces = 3
        Me.Unit_costNumericUpDown.Maximum = 100000
        Me.Unit_costNumericUpDown.DataBindings.Add(New Binding("Value", Me.IngredientBindingSource, "unit_cost", True, DataSourceUpdateMode.OnValidation, 0D))
        'Label47
        Me.Label47.Location = New Point(216, 12)
        Me.Label47.Size = New Size(30, 18)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "ανά"
        'Cost_val_inNumericUpDown
        Me.Cost_val_inNumericUpDown.Location = New Point(248, 9)
        Me.Cost_val_inNumericUpDown.Size = New Size(70, 22)
        Me.Cost_val_inNumericUpDown.Name = "Cost_val_inNumericUpDown"
        Me.Cost_val_inNumericUpDown.DecimalPlaces = 2
        Me.Cost_val_inNumericUpDown.Maximum = 100000
        Me.Cost_val_inNumericUpDown.DataBindings.Add(New Binding("Value", Me.IngredientBindingSource, "cost_val_in", True, DataSourceUpdateMode.OnValidation, 0D))
        'Cost_inComboBox
        Me.Cost_inComboBox.Location = New Point(324, 9)
        Me.Cost_inComboBox.Size = New Size(140, 22)
        Me.Cost_inComboBox.Name = "Cost_inComboBox"
        Me.Cost_inComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.Cost_inComboBox.DataSource = Me.MeasurementunitBindingSource
        Me.Cost_inComboBox.DisplayMember = "title"
        Me.Cost_inComboBox.ValueMember = "code"
        'TextBox3
        Me.TextBox3.Location = New Point(470, 9)
        Me.TextBox3.Size = New Size(10, 4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        Me.TextBox3.BorderStyle = BorderStyle.None
        Me.TextBox3.DataBindings.Add(New Binding("Text", Me.IngredientBindingSource, "cost_in", True))
        Me.TextBox3.DataBindings(0).DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        'Label20
        Me.Label20.Location = New Point(8, 42)
        Me.Label20.Size = New Size(110, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Φύρα (%):"
        'WastageTextBox
        Me.WastageTextBox.Location = New Point(120, 39)
        Me.WastageTextBox.Size = New Size(90, 22)
        Me.WastageTextBox.Name = "WastageTextBox"
        Me.WastageTextBox.DataBindings.Add(New Binding("Text", Me.IngredientBindingSource, "wastage", True))
        'Label90
        Me.Label90.Location = New Point(8, 72)
        Me.Label90.Size = New Size(110, 18)
        Me.Label90.Name = "Label90"
        Me.Label90.Text = "Προμηθευτής:"
        'SupplierComboBox
        Me.SupplierComboBox.Location = New Point(120, 69)
        Me.SupplierComboBox.Size = New Size(250, 22)
        Me.SupplierComboBox.Name = "SupplierComboBox"
        Me.SupplierComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.SupplierComboBox.DataSource = Me.SupplierBindingSource2
        Me.SupplierComboBox.DisplayMember = "title"
        Me.SupplierComboBox.ValueMember = "code"
        'TextBox20
        Me.TextBox20.Location = New Point(376, 69)
        Me.TextBox20.Size = New Size(10, 4)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        Me.TextBox20.BorderStyle = BorderStyle.None
        Me.TextBox20.DataBindings.Add(New Binding("Text", Me.IngredientBindingSource, "supplier", True))
        Me.TextBox20.DataBindings(0).DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        'Button70
        Me.Button70.Location = New Point(120, 100)
        Me.Button70.Size = New Size(160, 26)
        Me.Button70.Name = "Button70"
        Me.Button70.Text = "Τιμοκατάλογος"
        'Panel86
        Me.Panel86.Controls.Add(Me.nutr_explain)
        Me.Panel86.Controls.Add(Me.Label191)
        Me.Panel86.Controls.Add(Me.nutr_calories)
        Me.Panel86.Controls.Add(Me.Label192)
        Me.Panel86.Controls.Add(Me.nutr_proteins)
        Me.Panel86.Controls.Add(Me.Label193)
        Me.Panel86.Controls.Add(Me.nutr_hydrades)
        Me.Panel86.Controls.Add(Me.Label194)
        Me.Panel86.Controls.Add(Me.nutr_fat)
        Me.Panel86.Controls.Add(Me.Label190)
        Me.Panel86.Controls.Add(Me.LinkLabel58)
        Me.Panel86.Controls.Add(Me.LinkLabel59)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Dock = DockStyle.Fill
        'nutr_explain
        Me.nutr_explain.Location = New Point(8, 6)
        Me.nutr_explain.Size = New Size(560, 32)
        Me.nutr_explain.Name = "nutr_explain"
        'Label191
        Me.Label191.Location = New Point(8, 44)
        Me.Label191.Size = New Size(110, 18)
        Me.Label191.Name = "Label191"
        Me.Label191.Text = "Θερμίδες:"
        'nutr_calories
        Me.nutr_calories.Location = New Point(120, 41)
        Me.nutr_calories.Size = New Size(90, 22)
        Me.nutr_calories.Name = "nutr_calories"
        Me.nutr_calories.DecimalPlaces = 2
        Me.nutr_calories.Maximum = 100000
        Me.nutr_calories.DataBindings.Add(New Binding("Value", Me.IngredientBindingSource, "NUTR_Calories", True, DataSourceUpdateMode.OnValidation, 0D))
        'Label192
        Me.Label192.Location = New Point(8, 72)
        Me.Label192.Size = New Size(110, 18)
        Me.Label192.Name = "Label192"
        Me.Label192.Text = "Πρωτεΐνες (γρ.):"
        'nutr_proteins
        Me.nutr_proteins.Location = New Point(120, 69)
        Me.nutr_proteins.Size = New Size(90, 22)
        Me.nutr_proteins.Name = "nutr_proteins"
        Me.nutr_proteins.DecimalPlaces = 2
        Me.nutr_proteins.Maximum = 100000
        Me.nutr_proteins.DataBindings.Add(New Binding("Value", Me.IngredientBindingSource, "NUTR_Proteins", True, DataSourceUpdateMode.OnValidation, 0D))
        'Label193
        Me.Label193.Location = New Point(8, 100)
        Me.Label193.Size = New Size(110, 18)
        Me.Label193.Name = "Label193"
        Me.Label193.Text = "Υδατάνθρακες (γρ.):"
        'nutr_hydrades
        Me.nutr_hydrades.Location = New Point(120, 97)
        Me.nutr_hydrades.Size = New Size(90, 22)
        Me.nutr_hydrades.Name = "nutr_hydrades"
        Me.nutr_hydrades.DecimalPlaces = 2
        Me.nutr_hydrades.Maximum = 100000
        Me.nutr_hydrades.DataBindings.Add(New Binding("Value", Me.IngredientBindingSource, "NUTR_Hydrades", True, DataSourceUpdateMode.OnValidation, 0D))
        'Label194
        Me.Label194.Location = New Point(8, 128)
        Me.Label194.Size = New Size(110, 18)
        Me.Label194.Name = "Label194"
        Me.Label194.Text = "Λιπαρά (γρ.):"
        'nutr_fat
        Me.nutr_fat.Location = New Point(120, 125)
        Me.nutr_fat.Size = New Size(90, 22)
        Me.nutr_fat.Name = "nutr_fat"
        Me.nutr_fat.DecimalPlaces = 2
        Me.nutr_fat.Maximum = 100000
        Me.nutr_fat.DataBindings.Add(New Binding("Value", Me.IngredientBindingSource, "NUTR_Fat", True, DataSourceUpdateMode.OnValidation, 0D))
        'Label190
        Me.Label190.Location = New Point(220, 44)
        Me.Label190.Size = New Size(200, 18)
        Me.Label190.Name = "Label190"
        Me.Label190.Text = "ανά 100 γραμμάρια"
        Me.Label190.ForeColor = Color.DimGray
        'LinkLabel58
        Me.LinkLabel58.Location = New Point(220, 72)
        Me.LinkLabel58.Size = New Size(200, 18)
        Me.LinkLabel58.Name = "LinkLabel58"
        Me.LinkLabel58.Text = "Θερμίδες (thermides.gr)"
        'LinkLabel59
        Me.LinkLabel59.Location = New Point(220, 94)
        Me.LinkLabel59.Size = New Size(200, 18)
        Me.LinkLabel59.Name = "LinkLabel59"
        Me.LinkLabel59.Text = "USDA (ndb.nal.usda.gov)"
        'Button12
        Me.Button12.Location = New Point(8, 420)
        Me.Button12.Size = New Size(130, 28)
        Me.Button12.Name = "Button12"
        Me.Button12.Text = "Αποθήκευση"
        'Button64
        Me.Button64.Location = New Point(144, 420)
        Me.Button64.Size = New Size(130, 28)
        Me.Button64.Name = "Button64"
        Me.Button64.Text = "Διαγραφή"
        Me.Button64.DataBindings.Add(New Binding("Tag", Me.IngredientBindingSource, "code", True))
        'Button84
        Me.Button84.Location = New Point(280, 420)
        Me.Button84.Size = New Size(150, 28)
        Me.Button84.Name = "Button84"
        Me.Button84.Text = "Χρησιμοποιείται σε..."
        'Button86
        Me.Button86.Location = New Point(436, 420)
        Me.Button86.Size = New Size(150, 28)
        Me.Button86.Name = "Button86"
        Me.Button86.Text = "Συνώνυμα"
        'LinkLabel2
        Me.LinkLabel2.Location = New Point(8, 460)
        Me.LinkLabel2.Size = New Size(70, 18)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Text = "Google"
        'LinkLabel3
        Me.LinkLabel3.Location = New Point(84, 460)
        Me.LinkLabel3.Size = New Size(80, 18)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Text = "Εικόνες"
        'LinkLabel4
        Me.LinkLabel4.Location = New Point(170, 460)
        Me.LinkLabel4.Size = New Size(70, 18)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Text = "YouTube"
        'LinkLabel51
        Me.LinkLabel51.Location = New Point(246, 460)
        Me.LinkLabel51.Size = New Size(80, 18)
        Me.LinkLabel51.Name = "LinkLabel51"
        Me.LinkLabel51.Text = "WordPress"
        'LinkLabel50
        Me.LinkLabel50.Location = New Point(8, 482)
        Me.LinkLabel50.Size = New Size(110, 18)
        Me.LinkLabel50.Name = "LinkLabel50"
        Me.LinkLabel50.Text = "Google (ελληνικά)"
        'LinkLabel49
        Me.LinkLabel49.Location = New Point(124, 482)
        Me.LinkLabel49.Size = New Size(80, 18)
        Me.LinkLabel49.Name = "LinkLabel49"
        Me.LinkLabel49.Text = "Facebook"
        'LinkLabel48
        Me.LinkLabel48.Location = New Point(210, 482)
        Me.LinkLabel48.Size = New Size(80, 18)
        Me.LinkLabel48.Name = "LinkLabel48"
        Me.LinkLabel48.Text = "Twitter"
        'TabPage5
        Me.TabPage5.Controls.Add(Me.Panel19)
        Me.TabPage5.Controls.Add(Me.DataRepeater4)
        Me.TabPage5.Controls.Add(Me.DataRepeater5)
        Me.TabPage5.Controls.Add(Me.Panel17)
        Me.TabPage5.Controls.Add(Me.Panel79)
        Me.TabPage5.Controls.Add(Me.Panel78)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Αναλώσιμα"
        'TabPage6
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Προμηθευτές"
        'TabPage7
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "Επαφές"
        'TabPage8
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Text = "Σημειωματάριο"
        'TabPage9
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Text = "Άρθρα"
        'TabPage10
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Text = "Οδηγός τροφίμων"
        'TabPage11
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Text = "Εργαλεία"
        'TabPage12
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Text = "FoodCapital"
        'TabPage13
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Text = "Φωτογραφίες"
        'TabPage21
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Text = "Βοήθεια"
        'TabPage22
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Text = "Αναφορές"
        'Panel19
        Me.Panel19.Controls.Add(Me.Label37)
        Me.Panel19.Controls.Add(Me.PictureBox42)
        Me.Panel19.Controls.Add(Me.Button13)
        Me.Panel19.Controls.Add(Me.LinkLabel8)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Dock = DockStyle.Top
        Me.Panel19.Height = 40
        Me.Panel19.BackColor = Color.Honeydew
        'Label37
        Me.Label37.Location = New Point(8, 6)
        Me.Label37.Size = New Size(600, 28)
        Me.Label37.Name = "Label37"
        Me.Label37.Font = New Font("Microsoft Sans Serif", 14!, FontStyle.Bold)
        Me.Label37.ForeColor = Color.DarkOliveGreen
        'PictureBox42
        Me.PictureBox42.Location = New Point(620, 10)
        Me.PictureBox42.Size = New Size(20, 20)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.BackColor = Color.SteelBlue
        Me.PictureBox42.Cursor = Cursors.Hand
        'Button13
        Me.Button13.Location = New Point(650, 6)
        Me.Button13.Size = New Size(150, 28)
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "Νέο αναλώσιμο"
        'LinkLabel8
        Me.LinkLabel8.Location = New Point(810, 12)
        Me.LinkLabel8.Size = New Size(150, 18)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Text = "Κατηγορίες"
        'DataRepeater4
        Me.DataRepeater4.ItemTemplate.Controls.Add(Me.Panel18)
        Me.DataRepeater4.Location = New Point(6, 46)
        Me.DataRepeater4.Size = New Size(240, 520)
        Me.DataRepeater4.Name = "DataRepeater4"
        Me.DataRepeater4.ItemHeaderVisible = False
        Me.DataRepeater4.ItemTemplate.Size = New Size(232, 44)
        'Panel18
        Me.Panel18.Controls.Add(Me.Label36)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Dock = DockStyle.Fill
        'Label36
        Me.Label36.Location = New Point(4, 4)
        Me.Label36.Size = New Size(220, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Font = New Font("Microsoft Sans Serif", 9!, FontStyle.Bold)
        Me.Label36.DataBindings.Add(New Binding("Text", Me.MaterialcategoryBindingSource, "title", True))
        'DataRepeater5
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.TitleLabel6)
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.PicPictureBox4)
        Me.DataRepeater5.Location = New Point(252, 46)
        Me.DataRepeater5.Size = New Size(320, 520)
        Me.DataRepeater5.Name = "DataRepeater5"
        Me.DataRepeater5.ItemHeaderVisible = False
        Me.DataRepeater5.ItemTemplate.Size = New Size(312, 44)
        'TitleLabel6
        Me.TitleLabel6.Location = New Point(44, 8)
        Me.TitleLabel6.Size = New Size(260, 20)
        Me.TitleLabel6.Name = "TitleLabel6"
        Me.TitleLabel6.DataBindings.Add(New Binding("Text", Me.MaterialBindingSource, "title", True))
        'PicPictureBox4
        Me.PicPictureBox4.Location = New Point(4, 2)
        Me.PicPictureBox4.Size = New Size(36, 36)
        Me.PicPictureBox4.Name = "PicPictureBox4"
        Me.PicPictureBox4.SizeMode = PictureBoxSizeMode.Zoom
        Me.PicPictureBox4.DataBindings.Add(New Binding("Image", Me.MaterialBindingSource, "pic", True, DataSourceUpdateMode.OnValidation, New Bitmap(1, 1)))
        'Panel17
        Me.Panel17.Controls.Add(Me.Label145)
        Me.Panel17.Controls.Add(Me.Label164)
        Me.Panel17.Controls.Add(Me.TitleTextBox1)
        Me.Panel17.Controls.Add(Me.Label166)
        Me.Panel17.Controls.Add(Me.DescrTextBox1)
        Me.Panel17.Controls.Add(Me.Label170)
        Me.Panel17.Controls.Add(Me.material_cost)
        Me.Panel17.Controls.Add(Me.Label171)
        Me.Panel17.Controls.Add(Me.SupplierComboBox1)
        Me.Panel17.Controls.Add(Me.PicPictureBox5)
        Me.Panel17.Controls.Add(Me.LinkLabel7)
        Me.Panel17.Controls.Add(Me.PictureBox65)
        Me.Panel17.Controls.Add(Me.Button14)
        Me.Panel17.Controls.Add(Me.Button63)
        Me.Panel17.Controls.Add(Me.PictureBox33)
        Me.Panel17.Controls.Add(Me.LinkLabel12)
        Me.Panel17.Controls.Add(Me.LinkLabel11)
        Me.Panel17.Controls.Add(Me.LinkLabel10)
        Me.Panel17.Controls.Add(Me.LinkLabel53)
        Me.Panel17.Controls.Add(Me.LinkLabel52)
        Me.Panel17.Controls.Add(Me.LinkLabel9)
        Me.Panel17.Controls.Add(Me.LinkLabel5)
        Me.Panel17.Controls.Add(Me.PictureBox43)
        Me.Panel17.Controls.Add(Me.Button15)
        Me.Panel17.Location = New Point(580, 46)
        Me.Panel17.Size = New Size(600, 520)
        Me.Panel17.Name = "Panel17"
        'Label145
        Me.Label145.Location = New Point(580, 2)
        Me.Label145.Size = New Size(10, 4)
        Me.Label145.Name = "Label145"
        Me.Label145.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        Me.Label145.DataBindings.Add(New Binding("Text", Me.MaterialBindingSource, "code", True))
        'Label164
        Me.Label164.Location = New Point(8, 10)
        Me.Label164.Size = New Size(110, 18)
        Me.Label164.Name = "Label164"
        Me.Label164.Text = "Τίτλος:"
        'TitleTextBox1
        Me.TitleTextBox1.Location = New Point(120, 7)
        Me.TitleTextBox1.Size = New Size(280, 22)
        Me.TitleTextBox1.Name = "TitleTextBox1"
        Me.TitleTextBox1.DataBindings.Add(New Binding("Text", Me.MaterialBindingSource, "title", True))
        'Label166
        Me.Label166.Location = New Point(8, 38)
        Me.Label166.Size = New Size(110, 18)
        Me.Label166.Name = "Label166"
        Me.Label166.Text = "Περιγραφή:"
        'DescrTextBox1
        Me.DescrTextBox1.Location = New Point(120, 35)
        Me.DescrTextBox1.Size = New Size(280, 60)
        Me.DescrTextBox1.Name = "DescrTextBox1"
        Me.DescrTextBox1.Multiline = True
        Me.DescrTextBox1.DataBindings.Add(New Binding("Text", Me.MaterialBindingSource, "descr", True))
        'Label170
        Me.Label170.Location = New Point(8, 104)
        Me.Label170.Size = New Size(110, 18)
        Me.Label170.Name = "Label170"
        Me.Label170.Text = "Κόστος (€):"
        'material_cost
        Me.material_cost.Location = New Point(120, 101)
        Me.material_cost.Size = New Size(90, 22)
        Me.material_cost.Name = "material_cost"
        Me.material_cost.DecimalPlaces = 3
        Me.material_cost.Maximum = 100000
        Me.material_cost.DataBindings.Add(New Binding("Value", Me.MaterialBindingSource, "unit_cost", True, DataSourceUpdateMode.OnValidation, 0D))
        'Label171
        Me.Label171.Location = New Point(8, 132)
        Me.Label171.Size = New Size(110, 18)
        Me.Label171.Name = "Label171"
        Me.Label171.Text = "Προμηθευτής:"
        'SupplierComboBox1
        Me.SupplierComboBox1.Location = New Point(120, 129)
        Me.SupplierComboBox1.Size = New Size(280, 22)
        Me.SupplierComboBox1.Name = "SupplierComboBox1"
        Me.SupplierComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.SupplierComboBox1.DataSource = Me.SuppliercomboBindingSource
        Me.SupplierComboBox1.DisplayMember = "title"
        Me.SupplierComboBox1.ValueMember = "code"
        'PicPictureBox5
        Me.PicPictureBox5.Location = New Point(410, 7)
        Me.PicPictureBox5.Size = New Size(170, 140)
        Me.PicPictureBox5.Name = "PicPictureBox5"
        Me.PicPictureBox5.BorderStyle = BorderStyle.FixedSingle
        Me.PicPictureBox5.SizeMode = PictureBoxSizeMode.Zoom
        Me.PicPictureBox5.DataBindings.Add(New Binding("Image", Me.MaterialBindingSource, "pic", True, DataSourceUpdateMode.OnValidation, New Bitmap(1, 1)))
        'LinkLabel7
        Me.LinkLabel7.Location = New Point(432, 150)
        Me.LinkLabel7.Size = New Size(130, 18)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Text = "Αλλαγή εικόνας"
        'PictureBox65
        Me.PictureBox65.Location = New Point(410, 150)
        Me.PictureBox65.Size = New Size(16, 16)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.BackColor = Color.Firebrick
        Me.PictureBox65.Cursor = Cursors.Hand
        'Button14
        Me.Button14.Location = New Point(120, 165)
        Me.Button14.Size = New Size(130, 28)
        Me.Button14.Name = "Button14"
        Me.Button14.Text = "Αποθήκευση"
        'Button63
        Me.Button63.Location = New Point(256, 165)
        Me.Button63.Size = New Size(130, 28)
        Me.Button63.Name = "Button63"
        Me.Button63.Text = "Διαγραφή"
        'PictureBox33
        Me.PictureBox33.Location = New Point(392, 170)
        Me.PictureBox33.Size = New Size(20, 20)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.BackColor = Color.CadetBlue
        Me.PictureBox33.Cursor = Cursors.Hand
        'LinkLabel12
        Me.LinkLabel12.Location = New Point(8, 210)
        Me.LinkLabel12.Size = New Size(70, 18)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Text = "Google"
        'LinkLabel11
        Me.LinkLabel11.Location = New Point(84, 210)
        Me.LinkLabel11.Size = New Size(80, 18)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Text = "Εικόνες"
        'LinkLabel10
        Me.LinkLabel10.Location = New Point(170, 210)
        Me.LinkLabel10.Size = New Size(70, 18)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Text = "YouTube"
        'LinkLabel53
        Me.LinkLabel53.Location = New Point(246, 210)
        Me.LinkLabel53.Size = New Size(80, 18)
        Me.LinkLabel53.Name = "LinkLabel53"
        Me.LinkLabel53.Text = "WordPress"
        'LinkLabel52
        Me.LinkLabel52.Location = New Point(8, 232)
        Me.LinkLabel52.Size = New Size(110, 18)
        Me.LinkLabel52.Name = "LinkLabel52"
        Me.LinkLabel52.Text = "Google (ελληνικά)"
        'LinkLabel9
        Me.LinkLabel9.Location = New Point(124, 232)
        Me.LinkLabel9.Size = New Size(80, 18)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Text = "Facebook"
        'LinkLabel5
        Me.LinkLabel5.Location = New Point(210, 232)
        Me.LinkLabel5.Size = New Size(80, 18)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Text = "Twitter"
        'PictureBox43
        Me.PictureBox43.Location = New Point(8, 260)
        Me.PictureBox43.Size = New Size(10, 10)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Visible = False
        'Button15
        Me.Button15.Location = New Point(8, 260)
        Me.Button15.Size = New Size(10, 10)
        Me.Button15.Name = "Button15"
        Me.Button15.Visible = False
        'LinkLabel21
        Me.LinkLabel21.Location = New Point(118, 308)
        Me.LinkLabel21.Size = New Size(520, 18)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Text = "Ρυθμίσεις και εργαλεία..."
        Me.LinkLabel21.TextAlign = ContentAlignment.MiddleCenter
        'LinkLabel44
        Me.LinkLabel44.Location = New Point(290, 100)
        Me.LinkLabel44.Size = New Size(140, 18)
        Me.LinkLabel44.Name = "LinkLabel44"
        Me.LinkLabel44.Text = "Μονάδες μέτρησης..."
        'LinkLabel54
        Me.LinkLabel54.Location = New Point(440, 100)
        Me.LinkLabel54.Size = New Size(130, 18)
        Me.LinkLabel54.Name = "LinkLabel54"
        Me.LinkLabel54.Text = "Ανανέωση μονάδων"
        'Label163
        Me.Label163.Location = New Point(590, 520)
        Me.Label163.Size = New Size(4, 4)
        Me.Label163.Name = "Label163"
        Me.Label163.Font = New Font("Microsoft Sans Serif", 1!, FontStyle.Regular)
        'PictureBox23
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Visible = False
        'PictureBox26
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Visible = False
        'PictureBox27
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Visible = False
        'PictureBox28
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Visible = False
        'PictureBox30
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Visible = False
        'Panel3
        Me.Panel3.Name = "Panel3"
        'SplitContainer1
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Visible = False
        'Panel4
        Me.Panel4.Name = "Panel4"
        'Panel5
        Me.Panel5.Name = "Panel5"
        'PictureBox142
        Me.PictureBox142.Name = "PictureBox142"
        Me.PictureBox142.Visible = False
        'Panel57
        Me.Panel57.Name = "Panel57"
        'Label115
        Me.Label115.Name = "Label115"
        'Panel58
        Me.Panel58.Name = "Panel58"
        'Panel59
        Me.Panel59.Name = "Panel59"
        'Panel60
        Me.Panel60.Name = "Panel60"
        'Label118
        Me.Label118.Name = "Label118"
        'Label119
        Me.Label119.Name = "Label119"
        'Label117
        Me.Label117.Name = "Label117"
        'Label116
        Me.Label116.Name = "Label116"
        'Panel63
        Me.Panel63.Name = "Panel63"
        'Label123
        Me.Label123.Name = "Label123"
        'Label124
        Me.Label124.Name = "Label124"
        'Panel65
        Me.Panel65.Name = "Panel65"
        'Label127
        Me.Label127.Name = "Label127"
        'Label128
        Me.Label128.Name = "Label128"
        'Panel66
        Me.Panel66.Name = "Panel66"
        'Label129
        Me.Label129.Name = "Label129"
        'Label130
        Me.Label130.Name = "Label130"
        'Panel67
        Me.Panel67.Name = "Panel67"
        'Label120
        Me.Label120.Name = "Label120"
        'Panel42
        Me.Panel42.Name = "Panel42"
        'Panel89
        Me.Panel89.Name = "Panel89"
        'Panel88
        Me.Panel88.Name = "Panel88"
        'Panel87
        Me.Panel87.Name = "Panel87"
        'Label195
        Me.Label195.Name = "Label195"
        'PictureBox51
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Visible = False
        'Panel83
        Me.Panel83.Name = "Panel83"
        'PictureBox54
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Visible = False
        'PictureBox68
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Visible = False
        'PictureBox69
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Visible = False
        'PictureBox50
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Visible = False
        'Panel7
        Me.Panel7.Name = "Panel7"
        'Panel8
        Me.Panel8.Name = "Panel8"
        'Panel10
        Me.Panel10.Name = "Panel10"
        'Panel11
        Me.Panel11.Name = "Panel11"
        'Panel12
        Me.Panel12.Name = "Panel12"
        'Label25
        Me.Label25.Name = "Label25"
        'Label26
        Me.Label26.Name = "Label26"
        'Label27
        Me.Label27.Name = "Label27"
        'Label28
        Me.Label28.Name = "Label28"
        'Label29
        Me.Label29.Name = "Label29"
        'Label30
        Me.Label30.Name = "Label30"
        'Label31
        Me.Label31.Name = "Label31"
        'Label32
        Me.Label32.Name = "Label32"
        'Panel13
        Me.Panel13.Name = "Panel13"
        'PictureBox41
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Visible = False
        'internet_status
        Me.internet_status.Name = "internet_status"
        'Panel16
        Me.Panel16.Name = "Panel16"
        'Panel31
        Me.Panel31.Name = "Panel31"
        'Panel35
        Me.Panel35.Name = "Panel35"
        'TextBox2
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Visible = False
        'Panel38
        Me.Panel38.Name = "Panel38"
        'Panel41
        Me.Panel41.Name = "Panel41"
        'Panel40
        Me.Panel40.Name = "Panel40"
        'Panel45
        Me.Panel45.Name = "Panel45"
        'Panel44
        Me.Panel44.Name = "Panel44"
        'Panel48
        Me.Panel48.Name = "Panel48"
        'Panel47
        Me.Panel47.Name = "Panel47"
        'PictureBox150
        Me.PictureBox150.Name = "PictureBox150"
        Me.PictureBox150.Visible = False
        'TextBox19
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Visible = False
        'PictureBox31
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Visible = False
        'Label151
        Me.Label151.Name = "Label151"
        'Label152
        Me.Label152.Name = "Label152"
        'Label153
        Me.Label153.Name = "Label153"
        'Panel73
        Me.Panel73.Name = "Panel73"
        'LinkLabel22
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Visible = False
        'LinkLabel23
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Visible = False
        'LinkLabel24
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Visible = False
        'LinkLabel25
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Visible = False
        'LinkLabel43
        Me.LinkLabel43.Name = "LinkLabel43"
        Me.LinkLabel43.Visible = False
        'Panel76
        Me.Panel76.Name = "Panel76"
        'Label161
        Me.Label161.Name = "Label161"
        'Label162
        Me.Label162.Name = "Label162"
        'Panel79
        Me.Panel79.Name = "Panel79"
        'Panel78
        Me.Panel78.Name = "Panel78"
        'Panel77
        Me.Panel77.Name = "Panel77"
        'PictureBox53
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Visible = False
        'Panel30
        Me.Panel30.Name = "Panel30"
        'Panel32
        Me.Panel32.Name = "Panel32"
        'Panel33
        Me.Panel33.Name = "Panel33"
        'Panel36
        Me.Panel36.Name = "Panel36"
        'Panel85
        Me.Panel85.Name = "Panel85"
        Me.ToolTip1.SetToolTip(Me.Clock_Label, "Υπενθυμίσεις")
        Me.ToolTip1.SetToolTip(Me.PictureBox38, "Ανανέωση")
        Me.ToolTip1.SetToolTip(Me.PictureBox44, "Ανανέωση")
        Me.ToolTip1.SetToolTip(Me.PictureBox59, "Ανανέωση")
        Me.ToolTip1.SetToolTip(Me.PictureBox63, "Αφαίρεση εικόνας")
        Me.ToolTip1.SetToolTip(Me.PictureBox45, "Ανανέωση")
        Me.ToolTip1.SetToolTip(Me.PictureBox40, "Ανανέωση")
        Me.ToolTip1.SetToolTip(Me.PictureBox35, "Ανανέωση")
        Me.ToolTip1.SetToolTip(Me.PictureBox64, "Αφαίρεση εικόνας")
        Me.ToolTip1.SetToolTip(Me.PictureBox42, "Ανανέωση")
        Me.ToolTip1.SetToolTip(Me.PictureBox65, "Αφαίρεση εικόνας")
        Me.ToolTip1.SetToolTip(Me.PictureBox33, "Ανανέωση")
        ' Pages 5-14 of TabControl1 (TabPage6..TabPage13, TabPage21, TabPage22). Caption labels the declarations
        ' lack are locals here.
        Dim SupCap_title As New System.Windows.Forms.Label()
        Dim SupCap_descr As New System.Windows.Forms.Label()
        Dim SupCap_address As New System.Windows.Forms.Label()
        Dim SupCap_phone As New System.Windows.Forms.Label()
        Dim SupCap_email As New System.Windows.Forms.Label()
        Me.Panel20.SuspendLayout()
        Me.DataRepeater6.ItemTemplate.SuspendLayout()
        Me.DataRepeater6.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.DataRepeater7.ItemTemplate.SuspendLayout()
        Me.DataRepeater7.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.DataRepeater10.ItemTemplate.SuspendLayout()
        Me.DataRepeater10.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.DataRepeater11.ItemTemplate.SuspendLayout()
        Me.DataRepeater11.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.DataRepeater12.ItemTemplate.SuspendLayout()
        Me.DataRepeater12.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.web_activate_panel.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.DataRepeater14.ItemTemplate.SuspendLayout()
        Me.DataRepeater14.SuspendLayout()
        Me.DataRepeater13.ItemTemplate.SuspendLayout()
        Me.DataRepeater13.SuspendLayout()
        Me.Panel72.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel90.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel91.SuspendLayout()
        Me.Panel92.SuspendLayout()
        Me.Panel93.SuspendLayout()
        Me.Panel94.SuspendLayout()
        Me.TabControl2.Location = New System.Drawing.Point(460, 50)
        Me.TabControl2.Size = New System.Drawing.Size(800, 580)
        Me.TabControl2.Name = "TabControl2"
        Me.TabPage6.Controls.Add(Me.TabControl2)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Text = "Στοιχεία προμηθευτή"
        Me.TabControl2.Controls.Add(Me.TabPage14)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage14.Controls.Add(Me.Panel21)
        SupCap_title.Location = New System.Drawing.Point(16, 19)
        SupCap_title.Size = New System.Drawing.Size(110, 18)
        SupCap_title.Name = "SupCap_title"
        SupCap_title.Text = "Επωνυμία"
        Me.Panel21.Controls.Add(SupCap_title)
        Me.TitleTextBox2.Location = New System.Drawing.Point(130, 16)
        Me.TitleTextBox2.Size = New System.Drawing.Size(400, 20)
        Me.TitleTextBox2.Name = "TitleTextBox2"
        Me.TitleTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "title", True))
        Me.Panel21.Controls.Add(Me.TitleTextBox2)
        SupCap_descr.Location = New System.Drawing.Point(16, 51)
        SupCap_descr.Size = New System.Drawing.Size(110, 18)
        SupCap_descr.Name = "SupCap_descr"
        SupCap_descr.Text = "Περιγραφή"
        Me.Panel21.Controls.Add(SupCap_descr)
        Me.DescrTextBox2.Location = New System.Drawing.Point(130, 48)
        Me.DescrTextBox2.Size = New System.Drawing.Size(400, 90)
        Me.DescrTextBox2.Name = "DescrTextBox2"
        Me.DescrTextBox2.Multiline = True
        Me.DescrTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescrTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "descr", True))
        Me.Panel21.Controls.Add(Me.DescrTextBox2)
        SupCap_address.Location = New System.Drawing.Point(16, 153)
        SupCap_address.Size = New System.Drawing.Size(110, 18)
        SupCap_address.Name = "SupCap_address"
        SupCap_address.Text = "Διεύθυνση"
        Me.Panel21.Controls.Add(SupCap_address)
        Me.AddressTextBox.Location = New System.Drawing.Point(130, 150)
        Me.AddressTextBox.Size = New System.Drawing.Size(400, 20)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "address", True))
        Me.Panel21.Controls.Add(Me.AddressTextBox)
        SupCap_phone.Location = New System.Drawing.Point(16, 185)
        SupCap_phone.Size = New System.Drawing.Size(110, 18)
        SupCap_phone.Name = "SupCap_phone"
        SupCap_phone.Text = "Τηλέφωνο"
        Me.Panel21.Controls.Add(SupCap_phone)
        Me.PhoneTextBox.Location = New System.Drawing.Point(130, 182)
        Me.PhoneTextBox.Size = New System.Drawing.Size(400, 20)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "phone", True))
        Me.Panel21.Controls.Add(Me.PhoneTextBox)
        SupCap_email.Location = New System.Drawing.Point(16, 217)
        SupCap_email.Size = New System.Drawing.Size(110, 18)
        SupCap_email.Name = "SupCap_email"
        SupCap_email.Text = "e-mail"
        Me.Panel21.Controls.Add(SupCap_email)
        Me.EMailTextBox.Location = New System.Drawing.Point(130, 214)
        Me.EMailTextBox.Size = New System.Drawing.Size(400, 20)
        Me.EMailTextBox.Name = "EMailTextBox"
        Me.EMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "email", True))
        Me.Panel21.Controls.Add(Me.EMailTextBox)
        Me.LinkLabel39.Location = New System.Drawing.Point(16, 249)
        Me.LinkLabel39.Size = New System.Drawing.Size(110, 18)
        Me.LinkLabel39.Name = "LinkLabel39"
        Me.LinkLabel39.Text = "Ιστοσελίδα"
        Me.Panel21.Controls.Add(Me.LinkLabel39)
        Me.WEBSITETextBox.Location = New System.Drawing.Point(130, 246)
        Me.WEBSITETextBox.Size = New System.Drawing.Size(400, 20)
        Me.WEBSITETextBox.Name = "WEBSITETextBox"
        Me.WEBSITETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "website", True))
        Me.Panel21.Controls.Add(Me.WEBSITETextBox)
        Me.Label40.Location = New System.Drawing.Point(16, 281)
        Me.Label40.Size = New System.Drawing.Size(110, 18)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Κατηγορία"
        Me.Panel21.Controls.Add(Me.Label40)
        Me.ComboBox2.Location = New System.Drawing.Point(130, 278)
        Me.ComboBox2.Size = New System.Drawing.Size(260, 21)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.DataSource = Me.SuppliercategoryBindingSource
        Me.ComboBox2.DisplayMember = "title"
        Me.ComboBox2.ValueMember = "code"
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SupplierBindingSource, "category", True))
        Me.Panel21.Controls.Add(Me.ComboBox2)
        Me.LogoPictureBox1.Location = New System.Drawing.Point(560, 16)
        Me.LogoPictureBox1.Size = New System.Drawing.Size(200, 150)
        Me.LogoPictureBox1.Name = "LogoPictureBox1"
        Me.LogoPictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogoPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.SupplierBindingSource, "logo", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.Panel21.Controls.Add(Me.LogoPictureBox1)
        Me.LinkLabel13.Location = New System.Drawing.Point(560, 172)
        Me.LinkLabel13.Size = New System.Drawing.Size(160, 18)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Text = "Αλλαγή λογότυπου..."
        Me.Panel21.Controls.Add(Me.LinkLabel13)
        Me.PictureBox66.Location = New System.Drawing.Point(736, 170)
        Me.PictureBox66.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolTip1.SetToolTip(Me.PictureBox66, "Αφαίρεση λογότυπου")
        Me.Panel21.Controls.Add(Me.PictureBox66)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Text = "Συστατικά προμηθευτή"
        Me.TabControl2.Controls.Add(Me.TabPage15)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.DataSource = Me.SupplieringredientsrepBindingSource
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IngcatDataGridViewTextBoxColumn, Me.IngDataGridViewTextBoxColumn})
        Me.TabPage15.Controls.Add(Me.DataGridView2)
        Me.IngcatDataGridViewTextBoxColumn.DataPropertyName = "ingcat"
        Me.IngcatDataGridViewTextBoxColumn.HeaderText = "Κατηγορία συστατικού"
        Me.IngcatDataGridViewTextBoxColumn.Name = "IngcatDataGridViewTextBoxColumn"
        Me.IngcatDataGridViewTextBoxColumn.ReadOnly = True
        Me.IngcatDataGridViewTextBoxColumn.Width = 260
        Me.IngDataGridViewTextBoxColumn.DataPropertyName = "ing"
        Me.IngDataGridViewTextBoxColumn.HeaderText = "Συστατικό"
        Me.IngDataGridViewTextBoxColumn.Name = "IngDataGridViewTextBoxColumn"
        Me.IngDataGridViewTextBoxColumn.ReadOnly = True
        Me.IngDataGridViewTextBoxColumn.Width = 480
        Me.DataRepeater6.Location = New System.Drawing.Point(8, 50)
        Me.DataRepeater6.Size = New System.Drawing.Size(444, 580)
        Me.DataRepeater6.Name = "DataRepeater6"
        Me.DataRepeater6.ItemHeaderVisible = False
        Me.DataRepeater6.BackColor = System.Drawing.Color.White
        Me.DataRepeater6.ItemTemplate.Size = New System.Drawing.Size(440, 118)
        Me.DataRepeater6.ItemTemplate.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage6.Controls.Add(Me.DataRepeater6)
        Me.TitleLabel8.Location = New System.Drawing.Point(92, 4)
        Me.TitleLabel8.Size = New System.Drawing.Size(340, 20)
        Me.TitleLabel8.Name = "TitleLabel8"
        Me.TitleLabel8.Text = ""
        Me.TitleLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "title", True))
        DataRepeater6.ItemTemplate.Controls.Add(Me.TitleLabel8)
        Me.DescrLabel4.Location = New System.Drawing.Point(92, 24)
        Me.DescrLabel4.Size = New System.Drawing.Size(340, 32)
        Me.DescrLabel4.Name = "DescrLabel4"
        Me.DescrLabel4.Text = ""
        Me.DescrLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "descr", True))
        DataRepeater6.ItemTemplate.Controls.Add(Me.DescrLabel4)
        Me.AddressLabel1.Location = New System.Drawing.Point(92, 56)
        Me.AddressLabel1.Size = New System.Drawing.Size(340, 18)
        Me.AddressLabel1.Name = "AddressLabel1"
        Me.AddressLabel1.Text = ""
        Me.AddressLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "address", True))
        DataRepeater6.ItemTemplate.Controls.Add(Me.AddressLabel1)
        Me.Panel22.Location = New System.Drawing.Point(88, 74)
        Me.Panel22.Size = New System.Drawing.Size(350, 40)
        Me.Panel22.Name = "Panel22"
        DataRepeater6.ItemTemplate.Controls.Add(Me.Panel22)
        Me.PhoneLabel1.Location = New System.Drawing.Point(4, 2)
        Me.PhoneLabel1.Size = New System.Drawing.Size(340, 18)
        Me.PhoneLabel1.Name = "PhoneLabel1"
        Me.PhoneLabel1.Text = ""
        Me.PhoneLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "phone", True))
        Me.Panel22.Controls.Add(Me.PhoneLabel1)
        Me.EMailLinkLabel.Location = New System.Drawing.Point(4, 20)
        Me.EMailLinkLabel.Size = New System.Drawing.Size(340, 18)
        Me.EMailLinkLabel.Name = "EMailLinkLabel"
        Me.EMailLinkLabel.Text = ""
        Me.EMailLinkLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "email", True))
        Me.Panel22.Controls.Add(Me.EMailLinkLabel)
        Me.LogoPictureBox.Location = New System.Drawing.Point(4, 4)
        Me.LogoPictureBox.Size = New System.Drawing.Size(80, 80)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.SupplierBindingSource, "logo", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        DataRepeater6.ItemTemplate.Controls.Add(Me.LogoPictureBox)
        Me.Label70.Location = New System.Drawing.Point(4, 100)
        Me.Label70.Size = New System.Drawing.Size(40, 8)
        Me.Label70.Name = "Label70"
        Me.Label70.Text = ""
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 2.0!)
        Me.Label70.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "code", True))
        DataRepeater6.ItemTemplate.Controls.Add(Me.Label70)
        Me.Panel20.Size = New System.Drawing.Size(1272, 44)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage6.Controls.Add(Me.Panel20)
        Me.Button16.Location = New System.Drawing.Point(8, 8)
        Me.Button16.Size = New System.Drawing.Size(150, 28)
        Me.Button16.Name = "Button16"
        Me.Button16.Text = "Νέος προμηθευτής"
        Me.Panel20.Controls.Add(Me.Button16)
        Me.Button9.Location = New System.Drawing.Point(164, 8)
        Me.Button9.Size = New System.Drawing.Size(110, 28)
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Αποθήκευση"
        Me.Panel20.Controls.Add(Me.Button9)
        Me.Button24.Location = New System.Drawing.Point(280, 8)
        Me.Button24.Size = New System.Drawing.Size(100, 28)
        Me.Button24.Name = "Button24"
        Me.Button24.Text = "Διαγραφή"
        Me.Panel20.Controls.Add(Me.Button24)
        Me.PictureBox148.Location = New System.Drawing.Point(392, 10)
        Me.PictureBox148.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox148.Name = "PictureBox148"
        Me.PictureBox148.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolTip1.SetToolTip(Me.PictureBox148, "Ανανέωση")
        Me.Panel20.Controls.Add(Me.PictureBox148)
        Me.LinkLabel19.Location = New System.Drawing.Point(426, 14)
        Me.LinkLabel19.Size = New System.Drawing.Size(180, 18)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Text = "Κατηγορίες προμηθευτών"
        Me.Panel20.Controls.Add(Me.LinkLabel19)
        Me.Button75.Location = New System.Drawing.Point(660, 8)
        Me.Button75.Size = New System.Drawing.Size(170, 28)
        Me.Button75.Name = "Button75"
        Me.Button75.Text = "Στοιχεία προμηθευτή"
        Me.Panel20.Controls.Add(Me.Button75)
        Me.Button76.Location = New System.Drawing.Point(836, 8)
        Me.Button76.Size = New System.Drawing.Size(170, 28)
        Me.Button76.Name = "Button76"
        Me.Button76.Text = "Συστατικά προμηθευτή"
        Me.Panel20.Controls.Add(Me.Button76)
        Me.Label142.Location = New System.Drawing.Point(1220, 2)
        Me.Label142.Size = New System.Drawing.Size(40, 8)
        Me.Label142.Name = "Label142"
        Me.Label142.Text = ""
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 2.0!)
        Me.Label142.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.Label142.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierBindingSource, "code", True))
        Me.Panel20.Controls.Add(Me.Label142)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Size = New System.Drawing.Size(1272, 640)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.SplitterDistance = 420
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage7.Controls.Add(Me.SplitContainer2)
        Me.DataRepeater7.Name = "DataRepeater7"
        Me.DataRepeater7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataRepeater7.ItemHeaderVisible = False
        Me.DataRepeater7.BackColor = System.Drawing.Color.White
        Me.DataRepeater7.ItemTemplate.Size = New System.Drawing.Size(416, 64)
        Me.DataRepeater7.ItemTemplate.BackColor = System.Drawing.Color.Honeydew
        SplitContainer2.Panel1.Controls.Add(Me.DataRepeater7)
        Me.Label49.Location = New System.Drawing.Point(68, 6)
        Me.Label49.Size = New System.Drawing.Size(340, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = ""
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label49.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "last_name", True))
        DataRepeater7.ItemTemplate.Controls.Add(Me.Label49)
        Me.Label50.Location = New System.Drawing.Point(68, 28)
        Me.Label50.Size = New System.Drawing.Size(340, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = ""
        Me.Label50.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "first_name", True))
        DataRepeater7.ItemTemplate.Controls.Add(Me.Label50)
        Me.PictureBox24.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox24.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox24.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ContactBindingSource, "pic", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        DataRepeater7.ItemTemplate.Controls.Add(Me.PictureBox24)
        Me.Label51.Location = New System.Drawing.Point(16, 87)
        Me.Label51.Size = New System.Drawing.Size(110, 18)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "Όνομα"
        SplitContainer2.Panel2.Controls.Add(Me.Label51)
        Me.TextBox4.Location = New System.Drawing.Point(130, 84)
        Me.TextBox4.Size = New System.Drawing.Size(380, 20)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "first_name", True))
        SplitContainer2.Panel2.Controls.Add(Me.TextBox4)
        Me.Label52.Location = New System.Drawing.Point(16, 117)
        Me.Label52.Size = New System.Drawing.Size(110, 18)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "Επώνυμο"
        SplitContainer2.Panel2.Controls.Add(Me.Label52)
        Me.TextBox5.Location = New System.Drawing.Point(130, 114)
        Me.TextBox5.Size = New System.Drawing.Size(380, 20)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "last_name", True))
        SplitContainer2.Panel2.Controls.Add(Me.TextBox5)
        Me.Label53.Location = New System.Drawing.Point(16, 147)
        Me.Label53.Size = New System.Drawing.Size(110, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "Εταιρεία"
        SplitContainer2.Panel2.Controls.Add(Me.Label53)
        Me.TextBox6.Location = New System.Drawing.Point(130, 144)
        Me.TextBox6.Size = New System.Drawing.Size(380, 20)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "company", True))
        SplitContainer2.Panel2.Controls.Add(Me.TextBox6)
        Me.Label54.Location = New System.Drawing.Point(16, 177)
        Me.Label54.Size = New System.Drawing.Size(110, 18)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "Τηλέφωνο"
        SplitContainer2.Panel2.Controls.Add(Me.Label54)
        Me.TextBox7.Location = New System.Drawing.Point(130, 174)
        Me.TextBox7.Size = New System.Drawing.Size(380, 20)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "phone", True))
        SplitContainer2.Panel2.Controls.Add(Me.TextBox7)
        Me.Label55.Location = New System.Drawing.Point(16, 207)
        Me.Label55.Size = New System.Drawing.Size(110, 18)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "Κινητό"
        SplitContainer2.Panel2.Controls.Add(Me.Label55)
        Me.TextBox8.Location = New System.Drawing.Point(130, 204)
        Me.TextBox8.Size = New System.Drawing.Size(380, 20)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "mobile", True))
        SplitContainer2.Panel2.Controls.Add(Me.TextBox8)
        Me.Label56.Location = New System.Drawing.Point(16, 237)
        Me.Label56.Size = New System.Drawing.Size(110, 18)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "Διεύθυνση"
        SplitContainer2.Panel2.Controls.Add(Me.Label56)
        Me.TextBox9.Location = New System.Drawing.Point(130, 234)
        Me.TextBox9.Size = New System.Drawing.Size(380, 20)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "address", True))
        SplitContainer2.Panel2.Controls.Add(Me.TextBox9)
        Me.Label57.Location = New System.Drawing.Point(16, 267)
        Me.Label57.Size = New System.Drawing.Size(110, 18)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "e-mail"
        SplitContainer2.Panel2.Controls.Add(Me.Label57)
        Me.TextBox10.Location = New System.Drawing.Point(130, 264)
        Me.TextBox10.Size = New System.Drawing.Size(380, 20)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "email", True))
        SplitContainer2.Panel2.Controls.Add(Me.TextBox10)
        Me.Label58.Location = New System.Drawing.Point(16, 297)
        Me.Label58.Size = New System.Drawing.Size(110, 18)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "Σημειώσεις"
        SplitContainer2.Panel2.Controls.Add(Me.Label58)
        Me.TextBox11.Location = New System.Drawing.Point(130, 294)
        Me.TextBox11.Size = New System.Drawing.Size(380, 80)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Multiline = True
        Me.TextBox11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "descr", True))
        SplitContainer2.Panel2.Controls.Add(Me.TextBox11)
        Me.Label60.Location = New System.Drawing.Point(16, 387)
        Me.Label60.Size = New System.Drawing.Size(110, 18)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "Ονομαστική εορτή"
        SplitContainer2.Panel2.Controls.Add(Me.Label60)
        Me.nday_day.Location = New System.Drawing.Point(130, 384)
        Me.nday_day.Size = New System.Drawing.Size(40, 20)
        Me.nday_day.Name = "nday_day"
        Me.nday_day.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "nday_day", True))
        SplitContainer2.Panel2.Controls.Add(Me.nday_day)
        Me.Label61.Location = New System.Drawing.Point(176, 387)
        Me.Label61.Size = New System.Drawing.Size(90, 18)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "(ημέρα / μήνας)"
        SplitContainer2.Panel2.Controls.Add(Me.Label61)
        Me.nday_month.Location = New System.Drawing.Point(270, 384)
        Me.nday_month.Size = New System.Drawing.Size(40, 20)
        Me.nday_month.Name = "nday_month"
        Me.nday_month.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "nday_month", True))
        SplitContainer2.Panel2.Controls.Add(Me.nday_month)
        Me.DateTimePicker1.Location = New System.Drawing.Point(330, 384)
        Me.DateTimePicker1.Size = New System.Drawing.Size(180, 20)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Visible = False
        SplitContainer2.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.Button34.Location = New System.Drawing.Point(560, 290)
        Me.Button34.Size = New System.Drawing.Size(160, 28)
        Me.Button34.Name = "Button34"
        Me.Button34.Text = "Αποστολή e-mail"
        SplitContainer2.Panel2.Controls.Add(Me.Button34)
        Me.PictureBox25.Location = New System.Drawing.Point(560, 84)
        Me.PictureBox25.Size = New System.Drawing.Size(200, 170)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox25.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ContactBindingSource, "pic", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        SplitContainer2.Panel2.Controls.Add(Me.PictureBox25)
        Me.LinkLabel15.Location = New System.Drawing.Point(560, 260)
        Me.LinkLabel15.Size = New System.Drawing.Size(160, 18)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Text = "Αλλαγή φωτογραφίας..."
        SplitContainer2.Panel2.Controls.Add(Me.LinkLabel15)
        Me.PictureBox67.Location = New System.Drawing.Point(736, 258)
        Me.PictureBox67.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolTip1.SetToolTip(Me.PictureBox67, "Αφαίρεση φωτογραφίας")
        SplitContainer2.Panel2.Controls.Add(Me.PictureBox67)
        Me.Label72.Location = New System.Drawing.Point(800, 50)
        Me.Label72.Size = New System.Drawing.Size(40, 8)
        Me.Label72.Name = "Label72"
        Me.Label72.Text = ""
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 2.0!)
        Me.Label72.ForeColor = System.Drawing.Color.Honeydew
        Me.Label72.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactBindingSource, "code", True))
        SplitContainer2.Panel2.Controls.Add(Me.Label72)
        Me.Panel24.Size = New System.Drawing.Size(840, 44)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.BackColor = System.Drawing.Color.DarkSeaGreen
        SplitContainer2.Panel2.Controls.Add(Me.Panel24)
        Me.Label59.Location = New System.Drawing.Point(8, 14)
        Me.Label59.Size = New System.Drawing.Size(150, 18)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "Κατηγορία νέας επαφής"
        Me.Panel24.Controls.Add(Me.Label59)
        Me.ComboBox5.Location = New System.Drawing.Point(160, 11)
        Me.ComboBox5.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.DataSource = Me.ContactcategoryBindingSource
        Me.ComboBox5.DisplayMember = "title"
        Me.ComboBox5.ValueMember = "code"
        Me.Panel24.Controls.Add(Me.ComboBox5)
        Me.Button26.Location = New System.Drawing.Point(316, 8)
        Me.Button26.Size = New System.Drawing.Size(110, 28)
        Me.Button26.Name = "Button26"
        Me.Button26.Text = "Νέα επαφή"
        Me.Panel24.Controls.Add(Me.Button26)
        Me.Button25.Location = New System.Drawing.Point(432, 8)
        Me.Button25.Size = New System.Drawing.Size(110, 28)
        Me.Button25.Name = "Button25"
        Me.Button25.Text = "Αποθήκευση"
        Me.Panel24.Controls.Add(Me.Button25)
        Me.Button35.Location = New System.Drawing.Point(548, 8)
        Me.Button35.Size = New System.Drawing.Size(100, 28)
        Me.Button35.Name = "Button35"
        Me.Button35.Text = "Διαγραφή"
        Me.Panel24.Controls.Add(Me.Button35)
        Me.PictureBox149.Location = New System.Drawing.Point(656, 10)
        Me.PictureBox149.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox149.Name = "PictureBox149"
        Me.PictureBox149.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolTip1.SetToolTip(Me.PictureBox149, "Ανανέωση")
        Me.Panel24.Controls.Add(Me.PictureBox149)
        Me.LinkLabel20.Location = New System.Drawing.Point(690, 14)
        Me.LinkLabel20.Size = New System.Drawing.Size(140, 18)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Text = "Κατηγορίες επαφών"
        Me.Panel24.Controls.Add(Me.LinkLabel20)
        Me.DataRepeater10.Location = New System.Drawing.Point(290, 50)
        Me.DataRepeater10.Size = New System.Drawing.Size(970, 580)
        Me.DataRepeater10.Name = "DataRepeater10"
        Me.DataRepeater10.ItemHeaderVisible = False
        Me.DataRepeater10.BackColor = System.Drawing.Color.White
        Me.DataRepeater10.ItemTemplate.Size = New System.Drawing.Size(966, 150)
        Me.DataRepeater10.ItemTemplate.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage8.Controls.Add(Me.DataRepeater10)
        Me.Label75.Location = New System.Drawing.Point(8, 10)
        Me.Label75.Size = New System.Drawing.Size(80, 18)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "Ημερομηνία"
        DataRepeater10.ItemTemplate.Controls.Add(Me.Label75)
        Me.DateTimePicker2.Location = New System.Drawing.Point(92, 6)
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NotebookBindingSource, "note_date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        DataRepeater10.ItemTemplate.Controls.Add(Me.DateTimePicker2)
        Me.Label78.Location = New System.Drawing.Point(8, 36)
        Me.Label78.Size = New System.Drawing.Size(80, 18)
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "Σημείωση"
        DataRepeater10.ItemTemplate.Controls.Add(Me.Label78)
        Me.TextBox14.Location = New System.Drawing.Point(92, 34)
        Me.TextBox14.Size = New System.Drawing.Size(860, 100)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Multiline = True
        Me.TextBox14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NotebookBindingSource, "note_text", True))
        DataRepeater10.ItemTemplate.Controls.Add(Me.TextBox14)
        Me.Label77.Location = New System.Drawing.Point(300, 10)
        Me.Label77.Size = New System.Drawing.Size(400, 18)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "Οι αλλαγές αποθηκεύονται με «Αποθήκευση»."
        Me.Label77.ForeColor = System.Drawing.Color.DimGray
        DataRepeater10.ItemTemplate.Controls.Add(Me.Label77)
        Me.Label76.Location = New System.Drawing.Point(920, 4)
        Me.Label76.Size = New System.Drawing.Size(40, 8)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = ""
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 2.0!)
        Me.Label76.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NotebookBindingSource, "code", True))
        DataRepeater10.ItemTemplate.Controls.Add(Me.Label76)
        Me.MonthCalendar1.Location = New System.Drawing.Point(8, 60)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.TabPage8.Controls.Add(Me.MonthCalendar1)
        Me.Label74.Location = New System.Drawing.Point(8, 240)
        Me.Label74.Size = New System.Drawing.Size(270, 36)
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "Επιλέξτε ημέρα για να δείτε τις σημειώσεις της."
        Me.TabPage8.Controls.Add(Me.Label74)
        Me.Button39.Location = New System.Drawing.Point(8, 280)
        Me.Button39.Size = New System.Drawing.Size(230, 28)
        Me.Button39.Name = "Button39"
        Me.Button39.Text = "Σημειώσεις της ημέρας"
        Me.TabPage8.Controls.Add(Me.Button39)
        Me.Button40.Location = New System.Drawing.Point(8, 314)
        Me.Button40.Size = New System.Drawing.Size(230, 28)
        Me.Button40.Name = "Button40"
        Me.Button40.Text = "Όλες οι σημειώσεις"
        Me.TabPage8.Controls.Add(Me.Button40)
        Me.Panel46.Size = New System.Drawing.Size(1272, 44)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel46.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage8.Controls.Add(Me.Panel46)
        Me.Label73.Location = New System.Drawing.Point(8, 12)
        Me.Label73.Size = New System.Drawing.Size(170, 22)
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "Σημειωματάριο"
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Panel46.Controls.Add(Me.Label73)
        Me.Button36.Location = New System.Drawing.Point(290, 8)
        Me.Button36.Size = New System.Drawing.Size(120, 28)
        Me.Button36.Name = "Button36"
        Me.Button36.Text = "Νέα σημείωση"
        Me.Panel46.Controls.Add(Me.Button36)
        Me.Button38.Location = New System.Drawing.Point(416, 8)
        Me.Button38.Size = New System.Drawing.Size(110, 28)
        Me.Button38.Name = "Button38"
        Me.Button38.Text = "Αποθήκευση"
        Me.Panel46.Controls.Add(Me.Button38)
        Me.Button37.Location = New System.Drawing.Point(532, 8)
        Me.Button37.Size = New System.Drawing.Size(100, 28)
        Me.Button37.Name = "Button37"
        Me.Button37.Text = "Διαγραφή"
        Me.Panel46.Controls.Add(Me.Button37)
        Me.Button78.Location = New System.Drawing.Point(638, 8)
        Me.Button78.Size = New System.Drawing.Size(100, 28)
        Me.Button78.Name = "Button78"
        Me.Button78.Text = "Εκτύπωση"
        Me.Panel46.Controls.Add(Me.Button78)
        Me.DataRepeater11.Location = New System.Drawing.Point(8, 50)
        Me.DataRepeater11.Size = New System.Drawing.Size(520, 580)
        Me.DataRepeater11.Name = "DataRepeater11"
        Me.DataRepeater11.ItemHeaderVisible = False
        Me.DataRepeater11.BackColor = System.Drawing.Color.White
        Me.DataRepeater11.ItemTemplate.Size = New System.Drawing.Size(516, 48)
        Me.DataRepeater11.ItemTemplate.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage9.Controls.Add(Me.DataRepeater11)
        Me.Label79.Location = New System.Drawing.Point(40, 4)
        Me.Label79.Size = New System.Drawing.Size(470, 18)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = ""
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label79.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArticleBindingSource, "title", True))
        DataRepeater11.ItemTemplate.Controls.Add(Me.Label79)
        Me.Label87.Location = New System.Drawing.Point(40, 24)
        Me.Label87.Size = New System.Drawing.Size(470, 18)
        Me.Label87.Name = "Label87"
        Me.Label87.Text = ""
        Me.Label87.ForeColor = System.Drawing.Color.Blue
        Me.Label87.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArticleBindingSource, "url", True))
        DataRepeater11.ItemTemplate.Controls.Add(Me.Label87)
        Me.PictureBox151.Location = New System.Drawing.Point(6, 8)
        Me.PictureBox151.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox151.Name = "PictureBox151"
        Me.PictureBox151.BackColor = System.Drawing.Color.SteelBlue
        DataRepeater11.ItemTemplate.Controls.Add(Me.PictureBox151)
        Me.Label86.Location = New System.Drawing.Point(470, 2)
        Me.Label86.Size = New System.Drawing.Size(40, 8)
        Me.Label86.Name = "Label86"
        Me.Label86.Text = ""
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 2.0!)
        Me.Label86.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArticleBindingSource, "code", True))
        DataRepeater11.ItemTemplate.Controls.Add(Me.Label86)
        Me.Panel50.Location = New System.Drawing.Point(536, 50)
        Me.Panel50.Size = New System.Drawing.Size(724, 580)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage9.Controls.Add(Me.Panel50)
        Me.Label80.Location = New System.Drawing.Point(16, 19)
        Me.Label80.Size = New System.Drawing.Size(120, 18)
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "Τίτλος"
        Me.Panel50.Controls.Add(Me.Label80)
        Me.TextBox15.Location = New System.Drawing.Point(140, 16)
        Me.TextBox15.Size = New System.Drawing.Size(560, 20)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArticleBindingSource, "title", True))
        Me.Panel50.Controls.Add(Me.TextBox15)
        Me.Label81.Location = New System.Drawing.Point(16, 51)
        Me.Label81.Size = New System.Drawing.Size(120, 18)
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "Περιγραφή"
        Me.Panel50.Controls.Add(Me.Label81)
        Me.TextBox16.Location = New System.Drawing.Point(140, 48)
        Me.TextBox16.Size = New System.Drawing.Size(560, 220)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Multiline = True
        Me.TextBox16.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArticleBindingSource, "descr", True))
        Me.Panel50.Controls.Add(Me.TextBox16)
        Me.Label82.Location = New System.Drawing.Point(16, 283)
        Me.Label82.Size = New System.Drawing.Size(120, 18)
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "Διεύθυνση (URL)"
        Me.Panel50.Controls.Add(Me.Label82)
        Me.TextBox17.Location = New System.Drawing.Point(140, 280)
        Me.TextBox17.Size = New System.Drawing.Size(560, 20)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArticleBindingSource, "url", True))
        Me.Panel50.Controls.Add(Me.TextBox17)
        Me.Button44.Location = New System.Drawing.Point(140, 312)
        Me.Button44.Size = New System.Drawing.Size(150, 28)
        Me.Button44.Name = "Button44"
        Me.Button44.Text = "Άνοιγμα διεύθυνσης"
        Me.Panel50.Controls.Add(Me.Button44)
        Me.Button42.Location = New System.Drawing.Point(296, 312)
        Me.Button42.Size = New System.Drawing.Size(200, 28)
        Me.Button42.Name = "Button42"
        Me.Button42.Text = "Άνοιγμα (επιλεγμένο άρθρο)"
        Me.Panel50.Controls.Add(Me.Button42)
        Me.Label83.Location = New System.Drawing.Point(16, 359)
        Me.Label83.Size = New System.Drawing.Size(120, 18)
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "Ημ/νία καταχώρησης"
        Me.Panel50.Controls.Add(Me.Label83)
        Me.DateTimePicker3.Location = New System.Drawing.Point(140, 356)
        Me.DateTimePicker3.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticleBindingSource, "dateadded", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.Panel50.Controls.Add(Me.DateTimePicker3)
        Me.Panel49.Size = New System.Drawing.Size(1272, 44)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel49.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage9.Controls.Add(Me.Panel49)
        Me.Label85.Location = New System.Drawing.Point(8, 12)
        Me.Label85.Size = New System.Drawing.Size(100, 22)
        Me.Label85.Name = "Label85"
        Me.Label85.Text = "Άρθρα"
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Panel49.Controls.Add(Me.Label85)
        Me.Button45.Location = New System.Drawing.Point(110, 8)
        Me.Button45.Size = New System.Drawing.Size(110, 28)
        Me.Button45.Name = "Button45"
        Me.Button45.Text = "Νέο άρθρο"
        Me.Panel49.Controls.Add(Me.Button45)
        Me.Button43.Location = New System.Drawing.Point(226, 8)
        Me.Button43.Size = New System.Drawing.Size(110, 28)
        Me.Button43.Name = "Button43"
        Me.Button43.Text = "Αποθήκευση"
        Me.Panel49.Controls.Add(Me.Button43)
        Me.Button41.Location = New System.Drawing.Point(342, 8)
        Me.Button41.Size = New System.Drawing.Size(100, 28)
        Me.Button41.Name = "Button41"
        Me.Button41.Text = "Διαγραφή"
        Me.Panel49.Controls.Add(Me.Button41)
        Me.Label88.Location = New System.Drawing.Point(560, 14)
        Me.Label88.Size = New System.Drawing.Size(80, 18)
        Me.Label88.Name = "Label88"
        Me.Label88.Text = "Αναζήτηση"
        Me.Panel49.Controls.Add(Me.Label88)
        Me.TextBox18.Location = New System.Drawing.Point(644, 12)
        Me.TextBox18.Size = New System.Drawing.Size(260, 20)
        Me.TextBox18.Name = "TextBox18"
        Me.Panel49.Controls.Add(Me.TextBox18)
        Me.Button46.Location = New System.Drawing.Point(910, 8)
        Me.Button46.Size = New System.Drawing.Size(100, 28)
        Me.Button46.Name = "Button46"
        Me.Button46.Text = "Αναζήτηση"
        Me.Panel49.Controls.Add(Me.Button46)
        Me.Button47.Location = New System.Drawing.Point(1016, 8)
        Me.Button47.Size = New System.Drawing.Size(100, 28)
        Me.Button47.Name = "Button47"
        Me.Button47.Text = "Όλα"
        Me.Panel49.Controls.Add(Me.Button47)
        Me.DataRepeater12.Location = New System.Drawing.Point(8, 50)
        Me.DataRepeater12.Size = New System.Drawing.Size(480, 580)
        Me.DataRepeater12.Name = "DataRepeater12"
        Me.DataRepeater12.ItemHeaderVisible = False
        Me.DataRepeater12.BackColor = System.Drawing.Color.White
        Me.DataRepeater12.ItemTemplate.Size = New System.Drawing.Size(476, 64)
        Me.DataRepeater12.ItemTemplate.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage10.Controls.Add(Me.DataRepeater12)
        Me.Panel53.Location = New System.Drawing.Point(0, 0)
        Me.Panel53.Size = New System.Drawing.Size(460, 60)
        Me.Panel53.Name = "Panel53"
        DataRepeater12.ItemTemplate.Controls.Add(Me.Panel53)
        Me.Label91.Location = New System.Drawing.Point(66, 8)
        Me.Label91.Size = New System.Drawing.Size(390, 40)
        Me.Label91.Name = "Label91"
        Me.Label91.Text = ""
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label91.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodguideBindingSource, "title", True))
        Me.Panel53.Controls.Add(Me.Label91)
        Me.PictureBox32.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox32.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox32.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.FoodguideBindingSource, "pic", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.Panel53.Controls.Add(Me.PictureBox32)
        Me.Label94.Location = New System.Drawing.Point(430, 2)
        Me.Label94.Size = New System.Drawing.Size(40, 8)
        Me.Label94.Name = "Label94"
        Me.Label94.Text = ""
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 2.0!)
        Me.Label94.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodguideBindingSource, "code", True))
        DataRepeater12.ItemTemplate.Controls.Add(Me.Label94)
        Me.Panel25.Location = New System.Drawing.Point(496, 50)
        Me.Panel25.Size = New System.Drawing.Size(764, 580)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage10.Controls.Add(Me.Panel25)
        Me.Label92.Location = New System.Drawing.Point(16, 19)
        Me.Label92.Size = New System.Drawing.Size(100, 18)
        Me.Label92.Name = "Label92"
        Me.Label92.Text = "Τίτλος"
        Me.Panel25.Controls.Add(Me.Label92)
        Me.TextBox21.Location = New System.Drawing.Point(120, 16)
        Me.TextBox21.Size = New System.Drawing.Size(620, 20)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodguideBindingSource, "title", True))
        Me.Panel25.Controls.Add(Me.TextBox21)
        Me.Label93.Location = New System.Drawing.Point(16, 51)
        Me.Label93.Size = New System.Drawing.Size(100, 18)
        Me.Label93.Name = "Label93"
        Me.Label93.Text = "Περιγραφή"
        Me.Panel25.Controls.Add(Me.Label93)
        Me.TextBox22.Location = New System.Drawing.Point(120, 48)
        Me.TextBox22.Size = New System.Drawing.Size(400, 400)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Multiline = True
        Me.TextBox22.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodguideBindingSource, "descr", True))
        Me.Panel25.Controls.Add(Me.TextBox22)
        Me.PictureBox154.Location = New System.Drawing.Point(536, 48)
        Me.PictureBox154.Size = New System.Drawing.Size(204, 180)
        Me.PictureBox154.Name = "PictureBox154"
        Me.PictureBox154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox154.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox154.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.FoodguideBindingSource, "pic", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.Panel25.Controls.Add(Me.PictureBox154)
        Me.LinkLabel26.Location = New System.Drawing.Point(536, 234)
        Me.LinkLabel26.Size = New System.Drawing.Size(180, 18)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Text = "Αλλαγή εικόνας..."
        Me.Panel25.Controls.Add(Me.LinkLabel26)
        Me.food_guide_ie.Location = New System.Drawing.Point(536, 270)
        Me.food_guide_ie.Size = New System.Drawing.Size(200, 150)
        Me.food_guide_ie.Name = "food_guide_ie"
        Me.food_guide_ie.Visible = False
        Me.Panel25.Controls.Add(Me.food_guide_ie)
        Me.LinkLabel27.Location = New System.Drawing.Point(536, 440)
        Me.LinkLabel27.Size = New System.Drawing.Size(100, 18)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Text = "Google"
        Me.Panel25.Controls.Add(Me.LinkLabel27)
        Me.LinkLabel28.Location = New System.Drawing.Point(646, 440)
        Me.LinkLabel28.Size = New System.Drawing.Size(100, 18)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Text = "Google εικόνες"
        Me.Panel25.Controls.Add(Me.LinkLabel28)
        Me.LinkLabel29.Location = New System.Drawing.Point(536, 464)
        Me.LinkLabel29.Size = New System.Drawing.Size(100, 18)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Text = "YouTube"
        Me.Panel25.Controls.Add(Me.LinkLabel29)
        Me.LinkLabel30.Location = New System.Drawing.Point(646, 464)
        Me.LinkLabel30.Size = New System.Drawing.Size(100, 18)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Text = "WordPress"
        Me.Panel25.Controls.Add(Me.LinkLabel30)
        Me.Panel54.Size = New System.Drawing.Size(1272, 44)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel54.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage10.Controls.Add(Me.Panel54)
        Me.Label95.Location = New System.Drawing.Point(8, 12)
        Me.Label95.Size = New System.Drawing.Size(150, 22)
        Me.Label95.Name = "Label95"
        Me.Label95.Text = "Food Guide"
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Panel54.Controls.Add(Me.Label95)
        Me.Button50.Location = New System.Drawing.Point(160, 8)
        Me.Button50.Size = New System.Drawing.Size(120, 28)
        Me.Button50.Name = "Button50"
        Me.Button50.Text = "Νέο στοιχείο"
        Me.Panel54.Controls.Add(Me.Button50)
        Me.Button49.Location = New System.Drawing.Point(286, 8)
        Me.Button49.Size = New System.Drawing.Size(110, 28)
        Me.Button49.Name = "Button49"
        Me.Button49.Text = "Αποθήκευση"
        Me.Panel54.Controls.Add(Me.Button49)
        Me.PictureBox155.Location = New System.Drawing.Point(404, 10)
        Me.PictureBox155.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox155.Name = "PictureBox155"
        Me.PictureBox155.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolTip1.SetToolTip(Me.PictureBox155, "Διαγραφή στοιχείου")
        Me.Panel54.Controls.Add(Me.PictureBox155)
        Me.Label96.Location = New System.Drawing.Point(432, 14)
        Me.Label96.Size = New System.Drawing.Size(70, 18)
        Me.Label96.Name = "Label96"
        Me.Label96.Text = "Διαγραφή"
        Me.Panel54.Controls.Add(Me.Label96)
        Me.PictureBox46.Location = New System.Drawing.Point(508, 10)
        Me.PictureBox46.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolTip1.SetToolTip(Me.PictureBox46, "Ανανέωση")
        Me.Panel54.Controls.Add(Me.PictureBox46)
        Me.Label154.Location = New System.Drawing.Point(536, 14)
        Me.Label154.Size = New System.Drawing.Size(70, 18)
        Me.Label154.Name = "Label154"
        Me.Label154.Text = "Ανανέωση"
        Me.Panel54.Controls.Add(Me.Label154)
        Me.Label97.Location = New System.Drawing.Point(640, 14)
        Me.Label97.Size = New System.Drawing.Size(80, 18)
        Me.Label97.Name = "Label97"
        Me.Label97.Text = "Αναζήτηση"
        Me.Panel54.Controls.Add(Me.Label97)
        Me.TextBox23.Location = New System.Drawing.Point(724, 12)
        Me.TextBox23.Size = New System.Drawing.Size(260, 20)
        Me.TextBox23.Name = "TextBox23"
        Me.Panel54.Controls.Add(Me.TextBox23)
        Me.Button51.Location = New System.Drawing.Point(990, 8)
        Me.Button51.Size = New System.Drawing.Size(100, 28)
        Me.Button51.Name = "Button51"
        Me.Button51.Text = "Αναζήτηση"
        Me.Panel54.Controls.Add(Me.Button51)
        Me.Button52.Location = New System.Drawing.Point(1096, 8)
        Me.Button52.Size = New System.Drawing.Size(100, 28)
        Me.Button52.Name = "Button52"
        Me.Button52.Text = "Όλα"
        Me.Panel54.Controls.Add(Me.Button52)
        Me.Panel26.Location = New System.Drawing.Point(16, 8)
        Me.Panel26.Size = New System.Drawing.Size(514, 2)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Panel21.Controls.Add(Me.Panel26)
        Me.Panel23.Location = New System.Drawing.Point(560, 8)
        Me.Panel23.Size = New System.Drawing.Size(200, 2)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Panel21.Controls.Add(Me.Panel23)
        Me.Panel64.Location = New System.Drawing.Point(16, 330)
        Me.Panel64.Size = New System.Drawing.Size(744, 2)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Panel21.Controls.Add(Me.Panel64)
        Me.Label71.Location = New System.Drawing.Point(16, 56)
        Me.Label71.Size = New System.Drawing.Size(300, 20)
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "Στοιχεία επαφής"
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        SplitContainer2.Panel2.Controls.Add(Me.Label71)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.TabIndex = 1
        Me.TabPage11.Controls.Add(Me.TabControl3)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Text = "Εργαλεία"
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.Panel74.Location = New System.Drawing.Point(16, 16)
        Me.Panel74.Size = New System.Drawing.Size(420, 190)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel74.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage16.Controls.Add(Me.Panel74)
        Me.Button66.Location = New System.Drawing.Point(16, 16)
        Me.Button66.Size = New System.Drawing.Size(380, 36)
        Me.Button66.Name = "Button66"
        Me.Button66.Text = "Δημιουργία αντιγράφου ασφαλείας"
        Me.Panel74.Controls.Add(Me.Button66)
        Me.Button67.Location = New System.Drawing.Point(16, 60)
        Me.Button67.Size = New System.Drawing.Size(380, 36)
        Me.Button67.Name = "Button67"
        Me.Button67.Text = "Επαναφορά από αντίγραφο ασφαλείας"
        Me.Panel74.Controls.Add(Me.Button67)
        Me.Button68.Location = New System.Drawing.Point(16, 130)
        Me.Button68.Size = New System.Drawing.Size(380, 36)
        Me.Button68.Name = "Button68"
        Me.Button68.Text = "Διαγραφή όλων των μενού, συνταγών και συστατικών"
        Me.Button68.ForeColor = System.Drawing.Color.DarkRed
        Me.Panel74.Controls.Add(Me.Button68)
        Me.Button80.Location = New System.Drawing.Point(460, 16)
        Me.Button80.Size = New System.Drawing.Size(300, 36)
        Me.Button80.Name = "Button80"
        Me.Button80.Text = "Εργαλείο ερωτημάτων"
        Me.TabPage16.Controls.Add(Me.Button80)
        Me.Button72.Location = New System.Drawing.Point(460, 60)
        Me.Button72.Size = New System.Drawing.Size(300, 36)
        Me.Button72.Name = "Button72"
        Me.Button72.Text = "Εισαγωγή συστατικών"
        Me.TabPage16.Controls.Add(Me.Button72)
        Me.Button71.Location = New System.Drawing.Point(460, 104)
        Me.Button71.Size = New System.Drawing.Size(300, 36)
        Me.Button71.Name = "Button71"
        Me.Button71.Text = "Κέντρο συνεργασίας"
        Me.TabPage16.Controls.Add(Me.Button71)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Text = "Μετάφραση"
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage17.Controls.Add(Me.WebBrowser2)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Text = "Μετατροπή μονάδων"
        Me.TabControl3.Controls.Add(Me.TabPage18)
        Me.Panel27.Location = New System.Drawing.Point(16, 16)
        Me.Panel27.Size = New System.Drawing.Size(640, 230)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage18.Controls.Add(Me.Panel27)
        Me.Label41.Location = New System.Drawing.Point(16, 12)
        Me.Label41.Size = New System.Drawing.Size(600, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Μετατροπή μονάδων μέτρησης"
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Panel27.Controls.Add(Me.Label41)
        Me.Label42.Location = New System.Drawing.Point(16, 54)
        Me.Label42.Size = New System.Drawing.Size(120, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Ποσότητα"
        Me.Panel27.Controls.Add(Me.Label42)
        Me.NumericUpDown1.Location = New System.Drawing.Point(140, 52)
        Me.NumericUpDown1.Size = New System.Drawing.Size(120, 20)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Panel27.Controls.Add(Me.NumericUpDown1)
        Me.Label43.Location = New System.Drawing.Point(16, 86)
        Me.Label43.Size = New System.Drawing.Size(120, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Από μονάδα"
        Me.Panel27.Controls.Add(Me.Label43)
        Me.ComboBox3.Location = New System.Drawing.Point(140, 84)
        Me.ComboBox3.Size = New System.Drawing.Size(220, 21)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.DataSource = Me.MeasurementunitBindingSource1
        Me.ComboBox3.DisplayMember = "title"
        Me.ComboBox3.ValueMember = "gr_val"
        Me.Panel27.Controls.Add(Me.ComboBox3)
        Me.Label44.Location = New System.Drawing.Point(16, 118)
        Me.Label44.Size = New System.Drawing.Size(120, 18)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Σε μονάδα"
        Me.Panel27.Controls.Add(Me.Label44)
        Me.ComboBox4.Location = New System.Drawing.Point(140, 116)
        Me.ComboBox4.Size = New System.Drawing.Size(220, 21)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.DataSource = Me.MeasurementunitBindingSource2
        Me.ComboBox4.DisplayMember = "title"
        Me.ComboBox4.ValueMember = "gr_val"
        Me.Panel27.Controls.Add(Me.ComboBox4)
        Me.Button23.Location = New System.Drawing.Point(140, 150)
        Me.Button23.Size = New System.Drawing.Size(120, 28)
        Me.Button23.Name = "Button23"
        Me.Button23.Text = "Μετατροπή"
        Me.Panel27.Controls.Add(Me.Button23)
        Me.Button22.Location = New System.Drawing.Point(270, 150)
        Me.Button22.Size = New System.Drawing.Size(60, 28)
        Me.Button22.Name = "Button22"
        Me.Button22.Text = ""
        Me.Button22.Visible = False
        Me.Panel27.Controls.Add(Me.Button22)
        Me.Panel28.Location = New System.Drawing.Point(380, 52)
        Me.Panel28.Size = New System.Drawing.Size(240, 96)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.BackColor = System.Drawing.Color.White
        Me.Panel27.Controls.Add(Me.Panel28)
        Me.Label46.Location = New System.Drawing.Point(8, 8)
        Me.Label46.Size = New System.Drawing.Size(220, 18)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "Αποτέλεσμα"
        Me.Panel28.Controls.Add(Me.Label46)
        Me.Label45.Location = New System.Drawing.Point(8, 36)
        Me.Label45.Size = New System.Drawing.Size(220, 40)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "-"
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.ForeColor = System.Drawing.Color.DarkGreen
        Me.Panel28.Controls.Add(Me.Label45)
        Me.WebBrowser1.Location = New System.Drawing.Point(16, 260)
        Me.WebBrowser1.Size = New System.Drawing.Size(640, 200)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Visible = False
        Me.TabPage18.Controls.Add(Me.WebBrowser1)
        Me.Label125.Location = New System.Drawing.Point(16, 230)
        Me.Label125.Size = New System.Drawing.Size(400, 18)
        Me.Label125.Name = "Label125"
        Me.Label125.Text = "Μονάδες μέτρησης και γραμμάρια ανά μονάδα..."
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label125.ForeColor = System.Drawing.Color.Blue
        Me.TabPage18.Controls.Add(Me.Label125)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Text = "Ενεργοποίηση"
        Me.TabControl3.Controls.Add(Me.TabPage20)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage20.Controls.Add(Me.Panel68)
        Me.web_activate_panel.Location = New System.Drawing.Point(16, 40)
        Me.web_activate_panel.Size = New System.Drawing.Size(720, 250)
        Me.web_activate_panel.Name = "web_activate_panel"
        Me.web_activate_panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.web_activate_panel.BackColor = System.Drawing.Color.Honeydew
        Me.Panel68.Controls.Add(Me.web_activate_panel)
        Me.Label113.Location = New System.Drawing.Point(16, 12)
        Me.Label113.Size = New System.Drawing.Size(680, 22)
        Me.Label113.Name = "Label113"
        Me.Label113.Text = "Ενεργοποίηση του προγράμματος"
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.web_activate_panel.Controls.Add(Me.Label113)
        Me.LinkLabel37.Location = New System.Drawing.Point(16, 40)
        Me.LinkLabel37.Size = New System.Drawing.Size(680, 36)
        Me.LinkLabel37.Name = "LinkLabel37"
        Me.LinkLabel37.Text = "Στείλτε μας τον κωδικό μηχανής και πληκτρολογήστε εδώ τον κωδικό ενεργοποίησης που θα λάβετε."
        Me.web_activate_panel.Controls.Add(Me.LinkLabel37)
        Me.Label121.Location = New System.Drawing.Point(16, 91)
        Me.Label121.Size = New System.Drawing.Size(180, 18)
        Me.Label121.Name = "Label121"
        Me.Label121.Text = "Κωδικός μηχανής"
        Me.web_activate_panel.Controls.Add(Me.Label121)
        Me.web_machine_code.Location = New System.Drawing.Point(200, 88)
        Me.web_machine_code.Size = New System.Drawing.Size(300, 20)
        Me.web_machine_code.Name = "web_machine_code"
        Me.web_machine_code.ReadOnly = True
        Me.web_activate_panel.Controls.Add(Me.web_machine_code)
        Me.Label122.Location = New System.Drawing.Point(16, 125)
        Me.Label122.Size = New System.Drawing.Size(180, 18)
        Me.Label122.Name = "Label122"
        Me.Label122.Text = "Κωδικός ενεργοποίησης"
        Me.web_activate_panel.Controls.Add(Me.Label122)
        Me.TextBox24.Location = New System.Drawing.Point(200, 122)
        Me.TextBox24.Size = New System.Drawing.Size(300, 20)
        Me.TextBox24.Name = "TextBox24"
        Me.web_activate_panel.Controls.Add(Me.TextBox24)
        Me.Button6.Location = New System.Drawing.Point(200, 160)
        Me.Button6.Size = New System.Drawing.Size(160, 32)
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "Ενεργοποίηση"
        Me.web_activate_panel.Controls.Add(Me.Button6)
        Me.LinkLabel55.Location = New System.Drawing.Point(16, 212)
        Me.LinkLabel55.Size = New System.Drawing.Size(400, 18)
        Me.LinkLabel55.Name = "LinkLabel55"
        Me.LinkLabel55.Text = "Αίτηση κωδικού ενεργοποίησης"
        Me.web_activate_panel.Controls.Add(Me.LinkLabel55)
        Me.RadioButton1.Location = New System.Drawing.Point(16, 8)
        Me.RadioButton1.Size = New System.Drawing.Size(300, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "Έχω κωδικό ενεργοποίησης"
        Me.RadioButton1.Checked = True
        Me.Panel68.Controls.Add(Me.RadioButton1)
        Me.RadioButton2.Location = New System.Drawing.Point(330, 8)
        Me.RadioButton2.Size = New System.Drawing.Size(360, 20)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "Ζητώ κωδικό ενεργοποίησης με τα στοιχεία μου"
        Me.Panel68.Controls.Add(Me.RadioButton2)
        Me.Label101.Location = New System.Drawing.Point(16, 40)
        Me.Label101.Size = New System.Drawing.Size(150, 20)
        Me.Label101.Name = "Label101"
        Me.Label101.Text = "Κωδικός κουτιού"
        Me.Label101.Visible = False
        Me.Panel68.Controls.Add(Me.Label101)
        Me.LOCAL_BOXCODE.Location = New System.Drawing.Point(170, 40)
        Me.LOCAL_BOXCODE.Size = New System.Drawing.Size(300, 20)
        Me.LOCAL_BOXCODE.Name = "LOCAL_BOXCODE"
        Me.LOCAL_BOXCODE.Visible = False
        Me.Panel68.Controls.Add(Me.LOCAL_BOXCODE)
        Me.Label104.Location = New System.Drawing.Point(16, 70)
        Me.Label104.Size = New System.Drawing.Size(150, 20)
        Me.Label104.Name = "Label104"
        Me.Label104.Text = "Ονοματεπώνυμο"
        Me.Label104.Visible = False
        Me.Panel68.Controls.Add(Me.Label104)
        Me.LOCAL_FULLNAME.Location = New System.Drawing.Point(170, 70)
        Me.LOCAL_FULLNAME.Size = New System.Drawing.Size(300, 20)
        Me.LOCAL_FULLNAME.Name = "LOCAL_FULLNAME"
        Me.LOCAL_FULLNAME.Visible = False
        Me.Panel68.Controls.Add(Me.LOCAL_FULLNAME)
        Me.Label102.Location = New System.Drawing.Point(16, 100)
        Me.Label102.Size = New System.Drawing.Size(150, 20)
        Me.Label102.Name = "Label102"
        Me.Label102.Text = "Τηλέφωνο"
        Me.Label102.Visible = False
        Me.Panel68.Controls.Add(Me.Label102)
        Me.LOCAL_PHONE.Location = New System.Drawing.Point(170, 100)
        Me.LOCAL_PHONE.Size = New System.Drawing.Size(300, 20)
        Me.LOCAL_PHONE.Name = "LOCAL_PHONE"
        Me.LOCAL_PHONE.Visible = False
        Me.Panel68.Controls.Add(Me.LOCAL_PHONE)
        Me.Label103.Location = New System.Drawing.Point(16, 130)
        Me.Label103.Size = New System.Drawing.Size(150, 20)
        Me.Label103.Name = "Label103"
        Me.Label103.Text = "e-mail"
        Me.Label103.Visible = False
        Me.Panel68.Controls.Add(Me.Label103)
        Me.LOCAL_EMAIL.Location = New System.Drawing.Point(170, 130)
        Me.LOCAL_EMAIL.Size = New System.Drawing.Size(300, 20)
        Me.LOCAL_EMAIL.Name = "LOCAL_EMAIL"
        Me.LOCAL_EMAIL.Visible = False
        Me.Panel68.Controls.Add(Me.LOCAL_EMAIL)
        Me.Button5.Location = New System.Drawing.Point(170, 160)
        Me.Button5.Size = New System.Drawing.Size(300, 32)
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Αποστολή αιτήματος κωδικού"
        Me.Button5.Visible = False
        Me.Panel68.Controls.Add(Me.Button5)
        Me.Panel34.Size = New System.Drawing.Size(1000, 40)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel34.BackColor = System.Drawing.Color.Orange
        Me.TabPage20.Controls.Add(Me.Panel34)
        Me.Label100.Location = New System.Drawing.Point(16, 10)
        Me.Label100.Size = New System.Drawing.Size(640, 20)
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "Κατάσταση ενεργοποίησης"
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Panel34.Controls.Add(Me.Label100)
        Me.LinkLabel56.Location = New System.Drawing.Point(680, 12)
        Me.LinkLabel56.Size = New System.Drawing.Size(300, 18)
        Me.LinkLabel56.Name = "LinkLabel56"
        Me.LinkLabel56.Text = "Αίτηση κωδικού ενεργοποίησης"
        Me.LinkLabel56.LinkColor = System.Drawing.Color.White
        Me.Panel34.Controls.Add(Me.LinkLabel56)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Text = "Διαδίκτυο"
        Me.TabControl3.Controls.Add(Me.TabPage19)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage19.Controls.Add(Me.WebBrowser4)
        Me.WebBrowser3.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser3.Size = New System.Drawing.Size(100, 100)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.Visible = False
        Me.TabPage19.Controls.Add(Me.WebBrowser3)
        Me.Panel29.Size = New System.Drawing.Size(1000, 30)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel29.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage19.Controls.Add(Me.Panel29)
        Me.Label148.Location = New System.Drawing.Point(8, 6)
        Me.Label148.Size = New System.Drawing.Size(600, 18)
        Me.Label148.Name = "Label148"
        Me.Label148.Text = ""
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LinkLabel35.Location = New System.Drawing.Point(8, 6)
        Me.LinkLabel35.Size = New System.Drawing.Size(245, 18)
        Me.LinkLabel35.Name = "LinkLabel35"
        Me.LinkLabel35.Text = "Μετατροπές μονάδων (recfoodcooking.org)"
        Me.Panel29.Controls.Add(Me.LinkLabel35)
        Me.LinkLabel36.Location = New System.Drawing.Point(258, 6)
        Me.LinkLabel36.Size = New System.Drawing.Size(245, 18)
        Me.LinkLabel36.Name = "LinkLabel36"
        Me.LinkLabel36.Text = "Υπολογιστές κουζίνας (hungrymonster.com)"
        Me.Panel29.Controls.Add(Me.LinkLabel36)
        Me.LinkLabel40.Location = New System.Drawing.Point(508, 6)
        Me.LinkLabel40.Size = New System.Drawing.Size(245, 18)
        Me.LinkLabel40.Name = "LinkLabel40"
        Me.LinkLabel40.Text = "Σελίδες συνταγών (recipes-page.example)"
        Me.Panel29.Controls.Add(Me.LinkLabel40)
        Me.LinkLabel41.Location = New System.Drawing.Point(758, 6)
        Me.LinkLabel41.Size = New System.Drawing.Size(245, 18)
        Me.LinkLabel41.Name = "LinkLabel41"
        Me.LinkLabel41.Text = "Μαγειρέματα (mageiremata.gr)"
        Me.Panel29.Controls.Add(Me.LinkLabel41)
        Me.LinkLabel42.Location = New System.Drawing.Point(1008, 6)
        Me.LinkLabel42.Size = New System.Drawing.Size(245, 18)
        Me.LinkLabel42.Name = "LinkLabel42"
        Me.LinkLabel42.Text = "I cook Greek (icookgreek.com)"
        Me.Panel29.Controls.Add(Me.LinkLabel42)
        Me.Panel29.Controls.Add(Me.Label148)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1272, 44)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage11.Controls.Add(Me.FlowLayoutPanel1)
        Me.Button17.Size = New System.Drawing.Size(160, 30)
        Me.Button17.Name = "Button17"
        Me.Button17.Text = "Εργαλεία"
        Me.FlowLayoutPanel1.Controls.Add(Me.Button17)
        Me.Button18.Size = New System.Drawing.Size(160, 30)
        Me.Button18.Name = "Button18"
        Me.Button18.Text = "Μετάφραση"
        Me.FlowLayoutPanel1.Controls.Add(Me.Button18)
        Me.Button19.Size = New System.Drawing.Size(160, 30)
        Me.Button19.Name = "Button19"
        Me.Button19.Text = "Μετατροπή μονάδων"
        Me.FlowLayoutPanel1.Controls.Add(Me.Button19)
        Me.Button20.Size = New System.Drawing.Size(160, 30)
        Me.Button20.Name = "Button20"
        Me.Button20.Text = "Ενεργοποίηση"
        Me.FlowLayoutPanel1.Controls.Add(Me.Button20)
        Me.Button65.Size = New System.Drawing.Size(160, 30)
        Me.Button65.Name = "Button65"
        Me.Button65.Text = "Διαδίκτυο"
        Me.FlowLayoutPanel1.Controls.Add(Me.Button65)
        Me.Button21.Size = New System.Drawing.Size(100, 30)
        Me.Button21.Name = "Button21"
        Me.Button21.Text = ""
        Me.Button21.Visible = False
        Me.FlowLayoutPanel1.Controls.Add(Me.Button21)
        Me.Button55.Size = New System.Drawing.Size(100, 30)
        Me.Button55.Name = "Button55"
        Me.Button55.Text = ""
        Me.Button55.Visible = False
        Me.FlowLayoutPanel1.Controls.Add(Me.Button55)
        Me.Button56.Size = New System.Drawing.Size(100, 30)
        Me.Button56.Name = "Button56"
        Me.Button56.Text = ""
        Me.Button56.Visible = False
        Me.FlowLayoutPanel1.Controls.Add(Me.Button56)
        Me.Button57.Size = New System.Drawing.Size(100, 30)
        Me.Button57.Name = "Button57"
        Me.Button57.Text = ""
        Me.Button57.Visible = False
        Me.FlowLayoutPanel1.Controls.Add(Me.Button57)
        Me.Button58.Size = New System.Drawing.Size(100, 30)
        Me.Button58.Name = "Button58"
        Me.Button58.Text = ""
        Me.Button58.Visible = False
        Me.FlowLayoutPanel1.Controls.Add(Me.Button58)
        Me.Button59.Size = New System.Drawing.Size(100, 30)
        Me.Button59.Name = "Button59"
        Me.Button59.Text = ""
        Me.Button59.Visible = False
        Me.FlowLayoutPanel1.Controls.Add(Me.Button59)
        Me.FOODCAPITAL_BROWSER.Name = "FOODCAPITAL_BROWSER"
        Me.FOODCAPITAL_BROWSER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage12.Controls.Add(Me.FOODCAPITAL_BROWSER)
        Me.Panel70.Size = New System.Drawing.Size(1272, 30)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel70.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage12.Controls.Add(Me.Panel70)
        Me.Label136.Location = New System.Drawing.Point(8, 6)
        Me.Label136.Size = New System.Drawing.Size(600, 18)
        Me.Label136.Name = "Label136"
        Me.Label136.Text = "FoodCapital.gr"
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel70.Controls.Add(Me.Label136)
        Me.DataRepeater14.Location = New System.Drawing.Point(8, 80)
        Me.DataRepeater14.Size = New System.Drawing.Size(360, 550)
        Me.DataRepeater14.Name = "DataRepeater14"
        Me.DataRepeater14.ItemHeaderVisible = False
        Me.DataRepeater14.BackColor = System.Drawing.Color.White
        Me.DataRepeater14.ItemTemplate.Size = New System.Drawing.Size(356, 64)
        Me.DataRepeater14.ItemTemplate.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage13.Controls.Add(Me.DataRepeater14)
        Me.Label139.Location = New System.Drawing.Point(66, 20)
        Me.Label139.Size = New System.Drawing.Size(280, 20)
        Me.Label139.Name = "Label139"
        Me.Label139.Text = ""
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label139.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PHOTOCATS_Binding_Source, "title", True))
        DataRepeater14.ItemTemplate.Controls.Add(Me.Label139)
        Me.PictureBox55.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox55.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox55.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PHOTOCATS_Binding_Source, "pic", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        DataRepeater14.ItemTemplate.Controls.Add(Me.PictureBox55)
        Me.DataRepeater13.Location = New System.Drawing.Point(376, 80)
        Me.DataRepeater13.Size = New System.Drawing.Size(884, 550)
        Me.DataRepeater13.Name = "DataRepeater13"
        Me.DataRepeater13.ItemHeaderVisible = False
        Me.DataRepeater13.BackColor = System.Drawing.Color.White
        Me.DataRepeater13.ItemTemplate.Size = New System.Drawing.Size(880, 330)
        Me.DataRepeater13.ItemTemplate.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage13.Controls.Add(Me.DataRepeater13)
        Me.Label131.Location = New System.Drawing.Point(380, 20)
        Me.Label131.Size = New System.Drawing.Size(480, 24)
        Me.Label131.Name = "Label131"
        Me.Label131.Text = ""
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label131.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PHOTOGALLERYBindingSource, "title", True))
        DataRepeater13.ItemTemplate.Controls.Add(Me.Label131)
        Me.Label132.Location = New System.Drawing.Point(380, 52)
        Me.Label132.Size = New System.Drawing.Size(480, 20)
        Me.Label132.Name = "Label132"
        Me.Label132.Text = ""
        Me.Label132.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PHOTOGALLERYBindingSource, "category_title", True))
        DataRepeater13.ItemTemplate.Controls.Add(Me.Label132)
        Me.PictureBox48.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox48.Size = New System.Drawing.Size(360, 314)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox48.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PHOTOGALLERYBindingSource, "Pic", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        DataRepeater13.ItemTemplate.Controls.Add(Me.PictureBox48)
        Me.Panel72.Size = New System.Drawing.Size(1272, 28)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabPage13.Controls.Add(Me.Panel72)
        Me.Label140.Location = New System.Drawing.Point(8, 6)
        Me.Label140.Size = New System.Drawing.Size(360, 18)
        Me.Label140.Name = "Label140"
        Me.Label140.Text = "Κατηγορίες"
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel72.Controls.Add(Me.Label140)
        Me.Label141.Location = New System.Drawing.Point(376, 6)
        Me.Label141.Size = New System.Drawing.Size(600, 18)
        Me.Label141.Name = "Label141"
        Me.Label141.Text = "Φωτογραφίες"
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel72.Controls.Add(Me.Label141)
        Me.LinkLabel38.Location = New System.Drawing.Point(1000, 6)
        Me.LinkLabel38.Size = New System.Drawing.Size(100, 18)
        Me.LinkLabel38.Name = "LinkLabel38"
        Me.LinkLabel38.Text = "Όλες οι κατηγορίες"
        Me.Panel72.Controls.Add(Me.LinkLabel38)
        Me.Panel71.Size = New System.Drawing.Size(1272, 44)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel71.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage13.Controls.Add(Me.Panel71)
        Me.Label138.Location = New System.Drawing.Point(8, 12)
        Me.Label138.Size = New System.Drawing.Size(300, 22)
        Me.Label138.Name = "Label138"
        Me.Label138.Text = "Φωτογραφίες"
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Panel71.Controls.Add(Me.Label138)
        Me.PictureBox47.Location = New System.Drawing.Point(320, 10)
        Me.PictureBox47.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolTip1.SetToolTip(Me.PictureBox47, "Ανανέωση")
        Me.Panel71.Controls.Add(Me.PictureBox47)
        Me.Label155.Location = New System.Drawing.Point(348, 14)
        Me.Label155.Size = New System.Drawing.Size(80, 18)
        Me.Label155.Name = "Label155"
        Me.Label155.Text = "Ανανέωση"
        Me.Panel71.Controls.Add(Me.Label155)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage21.Controls.Add(Me.Panel62)
        Me.help_browser.Name = "help_browser"
        Me.help_browser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel62.Controls.Add(Me.help_browser)
        Me.ComboBox9.Location = New System.Drawing.Point(0, 0)
        Me.ComboBox9.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Visible = False
        Me.Panel62.Controls.Add(Me.ComboBox9)
        Me.Panel69.Size = New System.Drawing.Size(1272, 44)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel69.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage21.Controls.Add(Me.Panel69)
        Me.Label137.Location = New System.Drawing.Point(8, 12)
        Me.Label137.Size = New System.Drawing.Size(120, 22)
        Me.Label137.Name = "Label137"
        Me.Label137.Text = "Βοήθεια"
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Panel69.Controls.Add(Me.Label137)
        Me.Button61.Location = New System.Drawing.Point(130, 8)
        Me.Button61.Size = New System.Drawing.Size(170, 28)
        Me.Button61.Name = "Button61"
        Me.Button61.Text = "Οδηγός χρήσης"
        Me.Panel69.Controls.Add(Me.Button61)
        Me.Button62.Location = New System.Drawing.Point(306, 8)
        Me.Button62.Size = New System.Drawing.Size(170, 28)
        Me.Button62.Name = "Button62"
        Me.Button62.Text = "Βοήθεια online"
        Me.Panel69.Controls.Add(Me.Button62)
        Me.Label135.Location = New System.Drawing.Point(500, 14)
        Me.Label135.Size = New System.Drawing.Size(420, 18)
        Me.Label135.Name = "Label135"
        Me.Label135.Text = "Υποστήριξη: info@costing-help.example"
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label135.ForeColor = System.Drawing.Color.Navy
        Me.Panel69.Controls.Add(Me.Label135)
        Me.Panel90.Location = New System.Drawing.Point(8, 52)
        Me.Panel90.Size = New System.Drawing.Size(1250, 260)
        Me.Panel90.Name = "Panel90"
        Me.TabPage22.Controls.Add(Me.Panel90)
        Me.Panel91.Location = New System.Drawing.Point(0, 0)
        Me.Panel91.Size = New System.Drawing.Size(300, 160)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel91.BackColor = System.Drawing.Color.Honeydew
        Me.Panel90.Controls.Add(Me.Panel91)
        Me.Label196.Location = New System.Drawing.Point(10, 10)
        Me.Label196.Size = New System.Drawing.Size(278, 40)
        Me.Label196.Name = "Label196"
        Me.Label196.Text = "Συστατικά: βάρος και όγκος"
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel91.Controls.Add(Me.Label196)
        Me.Label197.Location = New System.Drawing.Point(10, 52)
        Me.Label197.Size = New System.Drawing.Size(278, 56)
        Me.Label197.Name = "Label197"
        Me.Label197.Text = "Τα πιο χρησιμοποιούμενα συστατικά κατά ποσότητα."
        Me.Panel91.Controls.Add(Me.Label197)
        Me.LinkLabel60.Location = New System.Drawing.Point(10, 120)
        Me.LinkLabel60.Size = New System.Drawing.Size(200, 18)
        Me.LinkLabel60.Name = "LinkLabel60"
        Me.LinkLabel60.Text = "Άνοιγμα αναφοράς"
        Me.Panel91.Controls.Add(Me.LinkLabel60)
        Me.Button91.Location = New System.Drawing.Point(220, 116)
        Me.Button91.Size = New System.Drawing.Size(70, 28)
        Me.Button91.Name = "Button91"
        Me.Button91.Text = ""
        Me.Button91.Visible = False
        Me.Panel91.Controls.Add(Me.Button91)
        Me.Panel92.Location = New System.Drawing.Point(312, 0)
        Me.Panel92.Size = New System.Drawing.Size(300, 160)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel92.BackColor = System.Drawing.Color.Honeydew
        Me.Panel90.Controls.Add(Me.Panel92)
        Me.Label198.Location = New System.Drawing.Point(10, 10)
        Me.Label198.Size = New System.Drawing.Size(278, 40)
        Me.Label198.Name = "Label198"
        Me.Label198.Text = "Συστατικά: συχνότητα"
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel92.Controls.Add(Me.Label198)
        Me.Label199.Location = New System.Drawing.Point(10, 52)
        Me.Label199.Size = New System.Drawing.Size(278, 56)
        Me.Label199.Name = "Label199"
        Me.Label199.Text = "Τα συστατικά που μπαίνουν στις περισσότερες συνταγές."
        Me.Panel92.Controls.Add(Me.Label199)
        Me.LinkLabel61.Location = New System.Drawing.Point(10, 120)
        Me.LinkLabel61.Size = New System.Drawing.Size(200, 18)
        Me.LinkLabel61.Name = "LinkLabel61"
        Me.LinkLabel61.Text = "Άνοιγμα αναφοράς"
        Me.Panel92.Controls.Add(Me.LinkLabel61)
        Me.Button92.Location = New System.Drawing.Point(220, 116)
        Me.Button92.Size = New System.Drawing.Size(70, 28)
        Me.Button92.Name = "Button92"
        Me.Button92.Text = ""
        Me.Button92.Visible = False
        Me.Panel92.Controls.Add(Me.Button92)
        Me.Panel93.Location = New System.Drawing.Point(624, 0)
        Me.Panel93.Size = New System.Drawing.Size(300, 160)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel93.BackColor = System.Drawing.Color.Honeydew
        Me.Panel90.Controls.Add(Me.Panel93)
        Me.Label200.Location = New System.Drawing.Point(10, 10)
        Me.Label200.Size = New System.Drawing.Size(278, 40)
        Me.Label200.Name = "Label200"
        Me.Label200.Text = "Πού χρησιμοποιούνται τα συστατικά"
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel93.Controls.Add(Me.Label200)
        Me.Label201.Location = New System.Drawing.Point(10, 52)
        Me.Label201.Size = New System.Drawing.Size(278, 56)
        Me.Label201.Name = "Label201"
        Me.Label201.Text = "Οι συνταγές κάθε συστατικού."
        Me.Panel93.Controls.Add(Me.Label201)
        Me.LinkLabel62.Location = New System.Drawing.Point(10, 120)
        Me.LinkLabel62.Size = New System.Drawing.Size(200, 18)
        Me.LinkLabel62.Name = "LinkLabel62"
        Me.LinkLabel62.Text = "Άνοιγμα αναφοράς"
        Me.Panel93.Controls.Add(Me.LinkLabel62)
        Me.Button93.Location = New System.Drawing.Point(220, 116)
        Me.Button93.Size = New System.Drawing.Size(70, 28)
        Me.Button93.Name = "Button93"
        Me.Button93.Text = ""
        Me.Button93.Visible = False
        Me.Panel93.Controls.Add(Me.Button93)
        Me.Panel94.Location = New System.Drawing.Point(936, 0)
        Me.Panel94.Size = New System.Drawing.Size(300, 160)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel94.BackColor = System.Drawing.Color.Honeydew
        Me.Panel90.Controls.Add(Me.Panel94)
        Me.Label202.Location = New System.Drawing.Point(10, 10)
        Me.Label202.Size = New System.Drawing.Size(278, 40)
        Me.Label202.Name = "Label202"
        Me.Label202.Text = "Συστατικά ανά προμηθευτή"
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel94.Controls.Add(Me.Label202)
        Me.Label203.Location = New System.Drawing.Point(10, 52)
        Me.Label203.Size = New System.Drawing.Size(278, 56)
        Me.Label203.Name = "Label203"
        Me.Label203.Text = "Τα συστατικά που προμηθεύει κάθε προμηθευτής."
        Me.Panel94.Controls.Add(Me.Label203)
        Me.LinkLabel63.Location = New System.Drawing.Point(10, 120)
        Me.LinkLabel63.Size = New System.Drawing.Size(200, 18)
        Me.LinkLabel63.Name = "LinkLabel63"
        Me.LinkLabel63.Text = "Άνοιγμα αναφοράς"
        Me.Panel94.Controls.Add(Me.LinkLabel63)
        Me.Button94.Location = New System.Drawing.Point(220, 116)
        Me.Button94.Size = New System.Drawing.Size(70, 28)
        Me.Button94.Name = "Button94"
        Me.Button94.Text = ""
        Me.Button94.Visible = False
        Me.Panel94.Controls.Add(Me.Button94)
        Me.Panel56.Location = New System.Drawing.Point(8, 330)
        Me.Panel56.Size = New System.Drawing.Size(1250, 120)
        Me.Panel56.Name = "Panel56"
        Me.TabPage22.Controls.Add(Me.Panel56)
        Me.Label106.Location = New System.Drawing.Point(8, 4)
        Me.Label106.Size = New System.Drawing.Size(600, 18)
        Me.Label106.Name = "Label106"
        Me.Label106.Text = "Αναφορά: όλοι οι προμηθευτές"
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label106.ForeColor = System.Drawing.Color.Blue
        Me.Panel56.Controls.Add(Me.Label106)
        Me.Label107.Location = New System.Drawing.Point(8, 26)
        Me.Label107.Size = New System.Drawing.Size(600, 18)
        Me.Label107.Name = "Label107"
        Me.Label107.Text = "Αναφορά: όλες οι συνταγές"
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label107.ForeColor = System.Drawing.Color.Blue
        Me.Panel56.Controls.Add(Me.Label107)
        Me.Label108.Location = New System.Drawing.Point(8, 48)
        Me.Label108.Size = New System.Drawing.Size(600, 18)
        Me.Label108.Name = "Label108"
        Me.Label108.Text = "Αναφορά: όλες οι επαφές"
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label108.ForeColor = System.Drawing.Color.Blue
        Me.Panel56.Controls.Add(Me.Label108)
        Me.Label109.Location = New System.Drawing.Point(8, 70)
        Me.Label109.Size = New System.Drawing.Size(600, 18)
        Me.Label109.Name = "Label109"
        Me.Label109.Text = "Αναφορά: λίστα όλων των συστατικών"
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label109.ForeColor = System.Drawing.Color.Blue
        Me.Panel56.Controls.Add(Me.Label109)
        Me.Label112.Location = New System.Drawing.Point(8, 92)
        Me.Label112.Size = New System.Drawing.Size(600, 18)
        Me.Label112.Name = "Label112"
        Me.Label112.Text = "Αναφορά: menu engineering (ανάλυση μενού)"
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label112.ForeColor = System.Drawing.Color.Blue
        Me.Panel56.Controls.Add(Me.Label112)
        Me.Button53.Location = New System.Drawing.Point(604, 20)
        Me.Button53.Size = New System.Drawing.Size(90, 30)
        Me.Button53.Name = "Button53"
        Me.Button53.Text = "Φωτογραφίες"
        Me.Button53.BackColor = System.Drawing.Color.Khaki
        Me.Panel37.Controls.Add(Me.Button53)
        Me.Panel55.Size = New System.Drawing.Size(1272, 44)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel55.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage22.Controls.Add(Me.Panel55)
        Me.Label111.Location = New System.Drawing.Point(8, 12)
        Me.Label111.Size = New System.Drawing.Size(300, 22)
        Me.Label111.Name = "Label111"
        Me.Label111.Text = "Αναφορές"
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Panel55.Controls.Add(Me.Label111)
        Me.Panel94.ResumeLayout(False)
        Me.Panel93.ResumeLayout(False)
        Me.Panel92.ResumeLayout(False)
        Me.Panel91.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel90.ResumeLayout(False)
        Me.Panel69.ResumeLayout(False)
        Me.Panel62.ResumeLayout(False)
        Me.Panel72.ResumeLayout(False)
        Me.DataRepeater13.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater13.ResumeLayout(False)
        Me.DataRepeater14.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater14.ResumeLayout(False)
        Me.Panel71.ResumeLayout(False)
        Me.Panel70.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.web_activate_panel.ResumeLayout(False)
        Me.Panel68.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel74.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.DataRepeater12.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater12.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.DataRepeater11.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater11.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.DataRepeater10.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater10.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.DataRepeater7.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater7.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.DataRepeater6.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater6.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        'Form1
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Bottom_Options_Bar)
        Me.Controls.Add(Me.More_Options_Panel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Me.Name = "Form1"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Κοστολόγιο με...Νου!"
        CType(Me.Food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngredientcategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngredientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeasurementunitBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PHOTOGALLERYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nutr_calories, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nutr_fat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nutr_hydrades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nutr_proteins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.menu_printout_costBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplieringredientsrepBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Recipe_categoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaterialcategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaterialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuppliercategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unit_costNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cost_val_inNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeasurementunitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactcategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenusegmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.menu_printoutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotebookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeasurementunitBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeasurementunitBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoodguideBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PHOTOCATS_Binding_Source, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuppliercomboBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngredientcategoryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngredientcategoryBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.material_cost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngusedinBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        Me.ClientSize = New Size(1280, 760)
    End Sub
End Class
