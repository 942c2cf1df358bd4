' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' the items (buttons, check boxes, switches, tabs, tiles) placed in SubItems, Items and Tabs,
' and the two ways they are shown: as a drop-down menu (ItemMenu) and as a strip of buttons (ItemStrip).
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' Items hold their own state and raise Changed when Text or Visible is set, or when a check or
    ''' switch value changes. Each collection gives an added item its Owner and raises its own
    ''' Changed on add, remove or clear. ItemMenu builds a fresh ContextMenuStrip from a collection
    ''' at each Show, so it reflects the items only as they were then; a menu click runs the item's
    ''' PerformClick, which flips a CheckBoxItem or SwitchButtonItem before raising Click. ItemStrip
    ''' rebuilds every button when its collection changes and refreshes a single button when that
    ''' item changes.
    ''' </summary>
    Public Class BaseItem
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True
        Public Property Name As String = ""
        Public Property Tooltip As String = ""
        Public Property BeginGroup As Boolean
        Public Property GlobalItem As Boolean
        Public Property ItemAlignment As eItemAlignment
        Public ReadOnly Property SubItems As New SubItemsCollection(Me)
        ' The control or item whose collection holds this item.
        Friend Property Owner As Object
        Friend Event Changed As EventHandler
        Public Event Click As EventHandler

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                NotifyChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                NotifyChanged()
            End Set
        End Property

        Protected Sub NotifyChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Friend Sub PerformClick()
            OnClick(EventArgs.Empty)
        End Sub
        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
    End Class

    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)
        Private ReadOnly owner As Object
        Friend Event Changed As EventHandler
        Public Sub New(owner As Object)
            Me.owner = owner
        End Sub
        Public Sub AddRange(items As BaseItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As BaseItem
            Get
                For Each i In Me
                    If i.Name = name Then Return i
                Next
                Return Nothing
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            item.Owner = owner
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Public Property ButtonStyle As eButtonStyle
        Public Property Image As Image
        Public Property ImageFixedSize As Size
        Public Property ImagePaddingHorizontal As Integer
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
    End Class

    Public Class CheckBoxItem
        Inherits BaseItem
        Private _checked As Boolean
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckSignSize As Size
        Public Event CheckedChanged As EventHandler
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                NotifyChanged()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    Public Class SwitchButtonItem
        Inherits BaseItem
        Private _value As Boolean
        Public Property ButtonWidth As Integer
        Public Event ValueChanged As EventHandler
        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(v As Boolean)
                If _value = v Then Return
                _value = v
                NotifyChanged()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Overrides Sub OnClick(e As EventArgs)
            Value = Not Value
            MyBase.OnClick(e)
        End Sub
    End Class

    Public Class RibbonTabItem
        Inherits BaseItem
        Public Property Checked As Boolean
    End Class

    ' Shows items as a drop-down menu (the SubItems of a ButtonX or of a ButtonItem).
    Friend Module ItemMenu
        Friend Sub Fill(target As ToolStripItemCollection, items As SubItemsCollection)
            For Each item In items
                If Not item.Visible Then Continue For
                If item.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
                Dim mi As New ToolStripMenuItem(item.Text) With {.ToolTipText = item.Tooltip}
                If TypeOf item Is ButtonItem Then mi.Image = DirectCast(item, ButtonItem).Image
                If TypeOf item Is CheckBoxItem Then mi.Checked = DirectCast(item, CheckBoxItem).Checked
                If TypeOf item Is SwitchButtonItem Then mi.Checked = DirectCast(item, SwitchButtonItem).Value
                Dim clicked = item
                AddHandler mi.Click, Sub() clicked.PerformClick()
                If item.SubItems.Count > 0 Then Fill(mi.DropDownItems, item.SubItems)
                target.Add(mi)
            Next
        End Sub

        Friend Sub Show(owner As Control, items As SubItemsCollection)
            Dim menu As New ContextMenuStrip
            Fill(menu.Items, items)
            AddHandler menu.Closed, Sub() owner.BeginInvoke(New Action(AddressOf menu.Dispose))
            menu.Show(owner, New Point(0, owner.Height))
        End Sub
    End Module

    ' Shows items as a row (or column) of buttons: tab headers, side-nav entries, switches.
    Friend Class ItemStrip
        Inherits FlowLayoutPanel
        Private ReadOnly items As SubItemsCollection
        Private ReadOnly shown As New Dictionary(Of BaseItem, Control)
        Private _selected As BaseItem
        Friend Event ItemClicked(item As BaseItem)

        Friend Sub New(items As SubItemsCollection, vertical As Boolean)
            Me.items = items
            If vertical Then
                FlowDirection = FlowDirection.TopDown
                WrapContents = False
                Width = 180
                AutoScroll = True
            Else
                WrapContents = True
                AutoSize = True
                AutoSizeMode = AutoSizeMode.GrowAndShrink
            End If
            AddHandler items.Changed, Sub() Rebuild()
        End Sub

        Friend Property Selected As BaseItem
            Get
                Return _selected
            End Get
            Set(value As BaseItem)
                _selected = value
                For Each item In shown.Keys
                    ShowState(item)
                Next
            End Set
        End Property

        Private Sub Rebuild()
            For Each pair In shown
                RemoveHandler pair.Key.Changed, AddressOf ItemChanged
                pair.Value.Dispose()
            Next
            shown.Clear()
            Controls.Clear()
            For Each item In items
                Dim b As New CheckBox With {.Appearance = Appearance.Button, .AutoCheck = False, .TextAlign = ContentAlignment.MiddleCenter, .Margin = New Padding(1)}
                If FlowDirection = FlowDirection.TopDown Then
                    b.Size = New Size(Width - 8, 30)
                    b.TextAlign = ContentAlignment.MiddleLeft
                Else
                    b.AutoSize = True
                    b.MinimumSize = New Size(0, 26)
                End If
                Dim clicked = item
                AddHandler b.Click, Sub() RaiseEvent ItemClicked(clicked)
                AddHandler item.Changed, AddressOf ItemChanged
                shown(item) = b
                Controls.Add(b)
                ShowState(item)
            Next
        End Sub

        Private Sub ItemChanged(sender As Object, e As EventArgs)
            ShowState(DirectCast(sender, BaseItem))
        End Sub

        Private Sub ShowState(item As BaseItem)
            Dim b = DirectCast(shown(item), CheckBox)
            b.Visible = item.Visible
            If TypeOf item Is SwitchButtonItem Then
                Dim sw = DirectCast(item, SwitchButtonItem)
                b.Text = (item.Text & " " & If(sw.Value, "ON", "OFF")).Trim
                b.Checked = sw.Value
            ElseIf TypeOf item Is CheckBoxItem Then
                b.Text = item.Text
                b.Checked = DirectCast(item, CheckBoxItem).Checked
            Else
                b.Text = item.Text
                b.Checked = item Is _selected
                b.BackColor = If(b.Checked, SystemColors.Window, SystemColors.Control)
            End If
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Class MetroTileItem
        Inherits BaseItem
        Public Property SymbolColor As Color
        Public Property TileColor As eMetroTileColor
        Public Property TileStyle As New ElementStyle
    End Class
End Namespace
