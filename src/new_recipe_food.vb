' Declares a Windows Forms form's controls as fields, in the designer half of a partial class,
' next to a few plain state fields. Every control field is Friend WithEvents, so a method in the
' class with a Handles clause naming that field is attached to whatever instance the field holds,
' and assigning a new instance moves the handler to it. The Double, Boolean and String fields are
' not controls and start at 0, False and Nothing on each new form until code assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class new_recipe_food
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents new_ing_descr As System.Windows.Forms.TextBox
    Friend WithEvents edit_ri_panel As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents edit_ri_descr As System.Windows.Forms.TextBox
    Friend WithEvents edit_ri_unit As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A BindingSource sits between a control and a data list; because the field is WithEvents, its
    ''' events, such as CurrentChanged, can be handled through Handles clauses like any control's.
    ''' </summary>
    Friend WithEvents MeasurementunitBindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between the control's Minimum and Maximum, and
    ''' assigning a value outside that range throws an ArgumentOutOfRangeException rather than
    ''' clamping.
    ''' </summary>
    Friend WithEvents edit_ri_quantity As System.Windows.Forms.NumericUpDown
    Friend WithEvents edit_ri_ingred As System.Windows.Forms.ComboBox
    Friend WithEvents IngredientBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents edit_ri_code As System.Windows.Forms.Label
    Friend WithEvents edit_ri_order As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ing_order As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents gross_profit_val As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents consumable_overall_cost As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents portion_material_cost As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents recipe_material_cost As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents material_code_selected As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents port_fat As System.Windows.Forms.Label
    Friend WithEvents port_proteins As System.Windows.Forms.Label
    Friend WithEvents port_hydrades As System.Windows.Forms.Label
    Friend WithEvents port_calories As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label49 As System.Windows.Forms.Label

    ''' <summary>
    ''' In VB.NET every name before a single As clause takes that type, as the four Double fields
    ''' below and the three save flags do.
    ''' </summary>
    Dim constr As String

    ''' <summary>
    ''' A class-level Dim is Private, so these four values can be reached only inside the class, and
    ''' each reads 0 until it is assigned.
    ''' </summary>
    Dim portion_cost, portion_sell, profit_maring, extra_cost As Double

    ''' <summary>
    ''' Starts False on every new instance of the form.
    ''' </summary>
    Dim loaded_checked As Boolean
    ''' <summary>
    ''' Public, unlike the other state fields, so code outside the class can set it on an instance,
    ''' for example before the form is shown; it defaults to False.
    ''' </summary>
    Public isedit As Boolean

    ''' <summary>
    ''' All three start False on a new instance, so a False flag cannot tell "never set" apart from
    ''' "set to False".
    ''' </summary>
    Dim sav_cat_ok, sav_title_ok, sav_ingreds_ok As Boolean

End Class
