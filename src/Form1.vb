Imports System.Data.SqlServerCe
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields act as properties. Assigning a new object moves every Handles-bound
    ''' handler to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Bottom_Options_Bar As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' WinForms controls belong to the thread that created their handles, so code running outside
    ''' the UI thread must set this label's Text through Invoke or BeginInvoke. Setting it directly
    ''' from a worker thread raises InvalidOperationException when cross-thread checking is on, as
    ''' it is under the debugger.
    ''' </summary>
    Friend WithEvents Clock_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, so its handler may change controls directly.
    ''' Ticks are not raised while that thread is busy, so the interval is a minimum gap, not a
    ''' fixed schedule.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Setting Visible to False on a panel hides every child control with it and takes them out of
    ''' the tab order. It does not discard them or their values, so showing the panel again restores
    ''' them unchanged.
    ''' </summary>
    Friend WithEvents More_Options_Panel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the image it replaces. Whoever
    ''' created the old bitmap still owns it and must dispose it, or its memory (and, for
    ''' Image.FromFile, its file lock) stays held until finalization.
    ''' </summary>
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox cannot take keyboard focus, so a picture used as a clickable control is
    ''' reachable only by mouse, and Tab skips it.
    ''' </summary>
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' WinForms creates the controls on a TabPage only when that page is first shown. Bindings and
    ''' handle-dependent calls on pages not yet shown may not take effect until then.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Hiding a TabPage with Visible or Hide leaves its tab header in place. A page leaves the
    ''' strip only when it is removed from the TabControl's TabPages collection, and it keeps its
    ''' child controls while detached, so it can be added back later.
    ''' </summary>
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Child controls belong in SplitContainer1.Panel1 or Panel2. The SplitContainer creates those
    ''' two panels itself, and they cannot be removed or replaced.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents new_ingredient_panel As System.Windows.Forms.Panel
    ''' <summary>
    ''' With DataSource set, SelectedValue returns the ValueMember field of the chosen item, or the
    ''' item itself (a DataRowView for a table source) when ValueMember is empty.
    ''' SelectedIndexChanged can fire while DataSource is being assigned, before DisplayMember and
    ''' ValueMember both take effect.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The field name differs from its type only in letter case. Visual Basic names ignore case, so
    ''' inside this class an unqualified food_cost_xlDataSet means this field. Type references must
    ''' keep the BrateVio prefix.
    ''' </summary>
    Friend WithEvents Food_cost_xlDataSet As BrateVio.food_cost_xlDataSet
    ''' <summary>
    ''' All controls bound through one BindingSource share its current-row position, so they move
    ''' together. Edits typed into them stay pending in the current row until EndEdit or a position
    ''' change pushes them into the DataRow, and that must happen before saving.
    ''' </summary>
    Friend WithEvents IngredientcategoryBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed TableAdapter clears its table before Fill while ClearBeforeFill keeps its default of
    ''' True. Setting it to False makes repeated Fill calls add to the rows already there.
    ''' </summary>
    Friend WithEvents Ingredient_categoryTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.ingredient_categoryTableAdapter
    ''' <summary>
    ''' When a BindingSource's DataSource is another BindingSource and its DataMember is a relation
    ''' name, it lists only the child rows of the parent's current row. It refreshes whenever the
    ''' parent moves.
    ''' </summary>
    Friend WithEvents IngredientBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fill opens the adapter's connection if it is closed and closes it again afterwards. Update
    ''' sends only rows whose RowState is Added, Modified or Deleted, then accepts them, so a second
    ''' Update with no new edits sends nothing.
    ''' </summary>
    Friend WithEvents IngredientTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.ingredientTableAdapter
    ''' <summary>
    ''' UpdateAll saves only the tables whose adapters are assigned to the manager. It orders
    ''' inserts, updates and deletes by the dataset's relations, so a parent row is saved before its
    ''' children.
    ''' </summary>
    Friend WithEvents TableAdapterManager As BrateVio.food_cost_xlDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each typed TableAdapter keeps its own Connection object. Adapters therefore share no
    ''' transaction unless code gives them one connection, as TableAdapterManager does for its
    ''' assigned adapters during UpdateAll.
    ''' </summary>
    Friend WithEvents Food_guideTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.food_guideTableAdapter
    Friend WithEvents PictureBox155 As System.Windows.Forms.PictureBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    ''' <summary>
    ''' Click is raised by the mouse, by Space or Enter while the button has focus, by Enter when it
    ''' is the form's AcceptButton, and by PerformClick. A handler therefore cannot assume a mouse
    ''' event.
    ''' </summary>
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents Label96 As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicking a LinkLabel's link area raises LinkClicked. LinkVisited is not set automatically,
    ''' so the link keeps its unvisited colour until code sets it to True.
    ''' </summary>
    Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' TextChanged is raised for each keystroke and for each assignment to Text from code. A
    ''' handler on it therefore also runs while the form fills this box.
    ''' </summary>
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel34 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel31 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel33 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel32 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox142 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox143 As System.Windows.Forms.PictureBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents PictureBox158 As System.Windows.Forms.PictureBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Button53 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Label's Text is a String, so an id kept here has to be parsed back to a number before it
    ''' is used in a query or lookup. Integer.Parse throws on non-numeric text, while
    ''' Integer.TryParse returns False.
    ''' </summary>
    Friend WithEvents sel_ingred_id As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Value is a Decimal, and converting it with CInt rounds half to even, so 2.5 becomes 2 and
    ''' 3.5 becomes 4. Math.Truncate or Int would give 2 and 3.
    ''' </summary>
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Setting Position beyond the list clamps it to the last row: with 5 rows, Position = 9 leaves
    ''' it at 4. An empty list keeps Position at -1, so Current is Nothing.
    ''' </summary>
    Friend WithEvents MeasurementunitBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents SupplierBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel36 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel35 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel40 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel41 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel42 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Panel67 As System.Windows.Forms.Panel
    Friend WithEvents Label120 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataRepeater draws one copy of its ItemTemplate for each visible row and reuses those
    ''' copies while scrolling. A change made in code to a template control therefore follows the
    ''' copy, not the row. Per-row changes belong in the DrawItem event, which runs each time an
    ''' item is drawn.
    ''' </summary>
    Friend WithEvents DataRepeater13 As Microsoft.VisualBasic.PowerPacks.DataRepeater
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PHOTOGALLERYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PHOTO_GALLERYTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.PHOTO_GALLERYTableAdapter
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls inside a TableLayoutPanel are placed by their row and column cell, so their
    ''' Location is ignored. Dock and Anchor act inside the cell.
    ''' </summary>
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Radio buttons that share a parent container form one group, and with AutoCheck on, checking
    ''' one clears the others. CheckedChanged is raised both for the button turned off and for the
    ''' one turned on, so a handler should test Checked.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The Selecting event is raised before the page changes and can cancel the switch by setting
    ''' e.Cancel. SelectedIndexChanged follows for changes made by the user or by code.
    ''' </summary>
    Friend WithEvents TabControl6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Assigning a stored nutrition value outside this control's Minimum..Maximum throws; it is not
    ''' clipped.
    ''' </summary>
    Friend WithEvents nutr_calories As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a Decimal, so a number read from the database must be converted before it is
    ''' assigned. CDec on a DBNull value throws InvalidCastException, so a null column must be
    ''' tested first.
    ''' </summary>
    Friend WithEvents nutr_fat As System.Windows.Forms.NumericUpDown
    Friend WithEvents nutr_hydrades As System.Windows.Forms.NumericUpDown
    Friend WithEvents nutr_proteins As System.Windows.Forms.NumericUpDown
    Friend WithEvents nutr_explain As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel59 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel58 As System.Windows.Forms.LinkLabel
    Friend WithEvents TabControl7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Setting RaiseListChangedEvents to False stops this source from notifying bound controls of
    ''' list changes during bulk loads. Calling ResetBindings afterwards makes those controls reread
    ''' everything.
    ''' </summary>
    Friend WithEvents menu_printout_costBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel90 As System.Windows.Forms.Panel
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents menu_printout_costTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.menu_printout_costTableAdapter
    ''' <summary>
    ''' With Enabled set to False, a button raises no Click, and PerformClick on it does nothing.
    ''' </summary>
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel60 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel61 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Panel93 As System.Windows.Forms.Panel
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel62 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Panel94 As System.Windows.Forms.Panel
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel63 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Button94 As System.Windows.Forms.Button
    ''' <summary>
    ''' Sorting by a column header reorders the grid through the bound view, so a grid row index no
    ''' longer matches the row's place in the DataTable. A grid row maps back to its data through
    ''' DataBoundItem.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents SupplieringredientsrepBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Supplier_ingredients_repTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.supplier_ingredients_repTableAdapter
    ''' <summary>
    ''' A bound column shows the field named by its DataPropertyName. That name must match a column
    ''' of the bound list, and a column whose name matches nothing stays blank.
    ''' </summary>
    Friend WithEvents IngcatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IngDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    ''' <summary>
    ''' While UseMnemonic is True, which is the default, a Label treats an ampersand in its Text as
    ''' a mnemonic prefix. A literal &amp; in text taken from data must be written as &amp;&amp; or
    ''' UseMnemonic turned off.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label134 As System.Windows.Forms.Label
    ''' <summary>
    ''' This source keeps its own position, independent of SupplierBindingSource and
    ''' SupplierBindingSource1.
    ''' </summary>
    Friend WithEvents SupplierBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents aquablu As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' SizeMode decides how an image that does not fit is drawn: Normal clips it at the top-left
    ''' corner, StretchImage distorts it to fill the box, and Zoom scales it while keeping its
    ''' aspect ratio.
    ''' </summary>
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox

End Class
