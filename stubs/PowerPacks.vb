' Stands in for Microsoft.VisualBasic.PowerPacks (Visual Basic Power Packs): DataRepeater and its helper types.
' Lists every row of the BindingSource its template's controls are bound to and shows the template for the current row
' (no template and no current item when there are no rows). A move of the current row while the list is being refilled
' is reported once the program's own handler has finished, unless that handler has chosen a row itself.
Imports System.ComponentModel

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class DataRepeaterItem
        Inherits Panel
    End Class

    Public Class DataRepeaterAddRemoveItemsEventArgs
        Inherits EventArgs
    End Class

    Public Class DataRepeater
        Inherits ContainerControl

        Public Event CurrentItemIndexChanged As EventHandler
        Public Event ItemsAdded As EventHandler(Of DataRepeaterAddRemoveItemsEventArgs)
        Public Property ItemHeaderVisible As Boolean = True
        Public ReadOnly Property ItemTemplate As New DataRepeaterItem With {.Dock = DockStyle.Top}
        Private ReadOnly list As New ListBox With {.Dock = DockStyle.Fill, .IntegralHeight = False}
        Private bs As BindingSource
        Private lastCount As Integer
        Private movedInRefill As Boolean

        Public Sub New()
            ' Mono's ListBox with no room for a line scrolls past its last line and fails selecting it.
            list.MinimumSize = New Size(0, 2 * list.ItemHeight)
            Controls.Add(list)
            Controls.Add(ItemTemplate)
            AddHandler list.SelectedIndexChanged, Sub() If bs IsNot Nothing AndAlso list.SelectedIndex >= 0 Then bs.Position = list.SelectedIndex
        End Sub

        Public ReadOnly Property CurrentItem As DataRepeaterItem
            Get
                Return If(ItemCount = 0, Nothing, ItemTemplate)
            End Get
        End Property

        Public ReadOnly Property ItemCount As Integer
            Get
                Return If(Source() Is Nothing, 0, bs.Count)
            End Get
        End Property

        Public Property CurrentItemIndex As Integer
            Get
                Return If(Source() Is Nothing, -1, bs.Position)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= ItemCount Then Throw New ArgumentOutOfRangeException("CurrentItemIndex")
                bs.Position = value
            End Set
        End Property

        ' The template's controls get their bindings after the repeater is made, so the source is looked for late.
        Private Function Source() As BindingSource
            If bs Is Nothing Then
                bs = Bindings(ItemTemplate).Select(Function(b) TryCast(b.DataSource, BindingSource)).FirstOrDefault(Function(s) s IsNot Nothing)
                If bs IsNot Nothing Then
                    AddHandler bs.ListChanged, AddressOf OnListChanged
                    AddHandler bs.PositionChanged, Sub()
                                                       Mark()
                                                       For Each b As Binding In bs.CurrencyManager.Bindings ' Mono updates them after this event
                                                           b.ReadValue()
                                                       Next
                                                       ' The lines lag the rows while the list changes (they follow in OnListChanged).
                                                       movedInRefill = bs.Count <> list.Items.Count AndAlso IsHandleCreated
                                                       If movedInRefill Then
                                                           BeginInvoke(New MethodInvoker(AddressOf ReportRefillMove))
                                                       Else
                                                           RaiseEvent CurrentItemIndexChanged(Me, EventArgs.Empty)
                                                       End If
                                                   End Sub
                    lastCount = bs.Count
                    Fill()
                End If
            End If
            Return bs
        End Function

        Private Iterator Function Bindings(c As Control) As IEnumerable(Of Binding)
            For Each b As Binding In c.DataBindings
                Yield b
            Next
            For Each child As Control In c.Controls
                For Each b In Bindings(child)
                    Yield b
                Next
            Next
        End Function

        ' One line per row: the texts the template's visible bound controls show (not code carriers kept tiny or same-colour).
        Private Function Line(i As Integer) As String
            Dim props = bs.GetItemProperties(Nothing)
            Return String.Join("  ", From b In Bindings(ItemTemplate)
                                     Where b.DataSource Is bs AndAlso b.PropertyName = "Text" AndAlso b.Control.Visible AndAlso
                                         b.Control.Font.Size >= 4 AndAlso b.Control.ForeColor <> b.Control.BackColor
                                     Let p = props.Find(b.BindingMemberInfo.BindingField, True)
                                     Where p IsNot Nothing
                                     Select Convert.ToString(p.GetValue(bs(i))))
        End Function

        Private Sub ReportRefillMove()
            If movedInRefill Then
                movedInRefill = False
                RaiseEvent CurrentItemIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Private Sub Fill()
            ItemTemplate.Visible = bs.Count > 0
            list.BeginUpdate()
            list.Items.Clear()
            For i = 0 To bs.Count - 1
                list.Items.Add(Line(i))
            Next
            list.EndUpdate()
            Mark()
        End Sub

        ' Selects the current row's line.
        Private Sub Mark()
            If list.SelectedIndex <> bs.Position AndAlso bs.Position < list.Items.Count Then list.SelectedIndex = bs.Position
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            Dim n = list.Items.Count, i = e.NewIndex, t = e.ListChangedType
            ItemTemplate.Visible = bs.Count > 0
            If t = ListChangedType.ItemAdded AndAlso n = bs.Count - 1 AndAlso i >= 0 AndAlso i <= n Then
                list.Items.Insert(i, Line(i))
            ElseIf t = ListChangedType.ItemDeleted AndAlso n = bs.Count + 1 AndAlso i >= 0 AndAlso i < n Then
                list.Items.RemoveAt(i)
            ElseIf t = ListChangedType.ItemChanged AndAlso n = bs.Count AndAlso i >= 0 AndAlso i < n Then
                list.Items(i) = Line(i)
            Else
                Fill()
            End If
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Mark)) ' the position may have moved before the lines did
            If bs.Count > lastCount Then RaiseEvent ItemsAdded(Me, New DataRepeaterAddRemoveItemsEventArgs())
            lastCount = bs.Count
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            Source()
            MyBase.OnLayout(e)
        End Sub

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            If Source() IsNot Nothing AndAlso Visible Then Fill()
            MyBase.OnVisibleChanged(e)
        End Sub
    End Class

End Namespace
