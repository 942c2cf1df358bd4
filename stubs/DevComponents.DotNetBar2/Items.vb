' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' the items (buttons, check boxes, switches, tabs, tiles) placed in SubItems, Items and Tabs.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    Public Class BaseItem
        Inherits Component
        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Tooltip As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property BeginGroup As Boolean
        Public Property GlobalItem As Boolean
        Public Property ItemAlignment As eItemAlignment
        Public Property Tag As Object
        Public ReadOnly Property SubItems As New SubItemsCollection(Me)
        Public Event Click As EventHandler
        Public Sub RaiseClick()
            OnClick(EventArgs.Empty)
        End Sub
        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
    End Class

    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)
        Private ReadOnly owner As Object
        Public Event Changed As EventHandler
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
        Public Sub New()
        End Sub
        Public Sub New(name As String, text As String)
            Me.Name = name
            Me.Text = text
        End Sub
    End Class

    Public Class CheckBoxItem
        Inherits BaseItem
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckSignSize As Size
        Private _checked As Boolean
        Public Event CheckedChanged As EventHandler
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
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
        Public Property ButtonWidth As Integer
        Private _value As Boolean
        Public Event ValueChanged As EventHandler
        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(v As Boolean)
                If _value = v Then Return
                _value = v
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
        Private _checked As Boolean
        Public Event CheckedChanged As EventHandler
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property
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
