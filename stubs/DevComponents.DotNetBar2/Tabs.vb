' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' SuperTabControl and TabControl with their panels and tab items, and SideNav.
' Each shows its items as a strip of buttons and, of the panels, only the selected item's.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    ' What SuperTabControl, TabControl and SideNav share: the items, the strip and the selection.
    Public MustInherit Class ItemPageHost
        Inherits Panel
        Implements ISupportInitialize
        Friend ReadOnly PageItems As SubItemsCollection
        Friend ReadOnly Strip As ItemStrip
        Private _selected As BaseItem
        Private _index As Integer = -1
        Private initializing As Boolean
        Private chosen As Boolean

        Friend Sub New(vertical As Boolean)
            PageItems = New SubItemsCollection(Me)
            Strip = New ItemStrip(PageItems, vertical) With {.Dock = If(vertical, DockStyle.Left, DockStyle.Top)}
            Controls.Add(Strip)
            AddHandler PageItems.Changed, AddressOf ItemsChanged
            AddHandler Strip.ItemClicked, AddressOf ItemClicked
        End Sub

        Friend ReadOnly Property Selected As BaseItem
            Get
                Return _selected
            End Get
        End Property

        Protected Property SelectedIndex As Integer
            Get
                If _selected Is Nothing Then Return _index
                Return PageItems.IndexOf(_selected)
            End Get
            Set(value As Integer)
                _index = value
                If value >= 0 AndAlso value < PageItems.Count Then SelectItem(PageItems(value))
            End Set
        End Property

        Friend Sub SelectItem(item As BaseItem)
            chosen = True
            ShowItem(item)
        End Sub

        Private Sub ShowItem(item As BaseItem)
            Dim old = _selected
            _selected = item
            ShowSelected()
            If old IsNot item AndAlso Not initializing Then OnSelectedItemChanged(old, item)
        End Sub

        Protected Overridable Sub OnSelectedItemChanged(oldItem As BaseItem, newItem As BaseItem)
        End Sub

        ' The item's own panel: the one it names, or the one that names it.
        Private Function PageOf(item As BaseItem) As Control
            If TypeOf item Is SuperTabItem Then
                Dim c = DirectCast(item, SuperTabItem).AttachedControl
                If c IsNot Nothing Then Return c
            ElseIf TypeOf item Is TabItem Then
                Dim c = DirectCast(item, TabItem).AttachedControl
                If c IsNot Nothing Then Return c
            ElseIf TypeOf item Is Controls.SideNavItem Then
                Return DirectCast(item, Controls.SideNavItem).Panel
            End If
            For Each c As Control In Controls
                If TypeOf c Is SuperTabControlPanel AndAlso DirectCast(c, SuperTabControlPanel).TabItem Is item Then Return c
                If TypeOf c Is TabControlPanel AndAlso DirectCast(c, TabControlPanel).TabItem Is item Then Return c
            Next
            Return Nothing
        End Function

        Private Shared Function IsPage(item As BaseItem) As Boolean
            Return TypeOf item Is SuperTabItem OrElse TypeOf item Is TabItem OrElse TypeOf item Is Controls.SideNavItem
        End Function

        Private Sub ShowSelected()
            For Each item In PageItems
                Dim page = PageOf(item)
                If page IsNot Nothing AndAlso item IsNot _selected Then page.Visible = False
            Next
            If _selected IsNot Nothing Then
                Dim page = PageOf(_selected)
                If page IsNot Nothing Then
                    page.Visible = True
                    page.BringToFront()
                End If
            End If
            Strip.Selected = _selected
        End Sub

        Private Sub ItemsChanged(sender As Object, e As EventArgs)
            If chosen AndAlso PageItems.Contains(_selected) Then
                ShowSelected()
                Return
            End If
            Dim first As BaseItem = Nothing
            For Each item In PageItems
                If TypeOf item Is Controls.SideNavItem AndAlso DirectCast(item, Controls.SideNavItem).CheckedBeforeAdded Then
                    ShowItem(item)
                    Return
                End If
                If first Is Nothing AndAlso IsPage(item) Then first = item
            Next
            If _index >= 0 AndAlso _index < PageItems.Count Then
                ShowItem(PageItems(_index))
            Else
                ShowItem(first)
            End If
        End Sub

        Private Sub ItemClicked(item As BaseItem)
            If IsPage(item) Then SelectItem(item)
            item.PerformClick()
        End Sub

        ' The strip docks first (last in the z-order), so the pages fill what is left.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot Strip Then Strip.SendToBack()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ShowSelected()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            ShowSelected()
        End Sub
    End Class

    ''' <summary>What SuperTabControl and TabControl share: a strip of tabs across the top.</summary>
    Public MustInherit Class TabPageHost
        Inherits ItemPageHost

        Public Sub New()
            MyBase.New(False)
        End Sub

        Public ReadOnly Property Tabs As SubItemsCollection
            Get
                Return PageItems
            End Get
        End Property

        Public Property TabsVisible As Boolean
            Get
                Return Strip.Visible
            End Get
            Set(value As Boolean)
                Strip.Visible = value
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property
    End Class

    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldValue As BaseItem
        Public ReadOnly Property NewValue As BaseItem
        Public Sub New(oldValue As BaseItem, newValue As BaseItem)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
    End Class

    ''' <summary>
    ''' CloseButtonVisible, the symbol, colour and font properties are only stored in this stub,
    ''' while DotNetBar draws the tab's close button, symbol and colours from them.
    ''' </summary>
    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property CloseButtonVisible As Boolean
        Public Property FixedTabSize As Size
        Public Property PredefinedColor As eTabItemColor
        Public Property SelectedTabFont As Font
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public Property TabColor As New Rendering.SuperTabItemColorTable
        Public Property TabFont As Font
        Public Property TextAlignment As eItemAlignment?
        Public ReadOnly Property IsSelected As Boolean
            Get
                Return TypeOf Owner Is ItemPageHost AndAlso DirectCast(Owner, ItemPageHost).Selected Is Me
            End Get
        End Property
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property PanelColor As New Rendering.SuperTabPanelColorTable
        Public Property TabItem As SuperTabItem
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    ''' <summary>
    ''' TabAlignment, TabStyle, TabStripColor and the font, size and spacing properties are only
    ''' stored here, so the strip always runs across the top and is drawn plainly, while in
    ''' DotNetBar they set where the tabs sit and how they look. AutoCloseTabs and
    ''' ReorderTabsEnabled do nothing in this stub, unlike DotNetBar, where they let the user close
    ''' tabs and drag them into a new order.
    ''' </summary>
    Public Class SuperTabControl
        Inherits TabPageHost
        Public Property AutoCloseTabs As Boolean
        Public Property CloseButtonOnTabsAlwaysDisplayed As Boolean
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public Property FixedTabSize As Size
        Public Property HorizontalText As Boolean = True
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabAlignment As eTabStripAlignment
        Public Property TabFont As Font
        Public Property TabHorizontalSpacing As Integer
        Public Property TabLayoutType As eSuperTabLayoutType
        Public Property TabStripColor As New Rendering.SuperTabColorTable
        Public Property TabStyle As eSuperTabStyle
        Public Property TabVerticalSpacing As Integer
        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)

        Public Property SelectedTab As SuperTabItem
            Get
                Return TryCast(Selected, SuperTabItem)
            End Get
            Set(value As SuperTabItem)
                SelectItem(value)
            End Set
        End Property

        Protected Overrides Sub OnSelectedItemChanged(oldItem As BaseItem, newItem As BaseItem)
            RaiseEvent SelectedTabChanged(Me, New SuperTabStripSelectedTabChangedEventArgs(oldItem, newItem))
        End Sub
    End Class

    Public Class TabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class TabControlPanel
        Inherits Panel
        Public Property DisabledBackColor As Color
        Public Property Style As New ItemStyle
        Public Property TabItem As TabItem
    End Class

    ''' <summary>
    ''' Style, TabLayoutType and CanReorderTabs are only stored in this stub, while in DotNetBar
    ''' they change how the tabs are drawn and laid out and let the user drag tabs to reorder them.
    ''' </summary>
    Public Class TabControl
        Inherits TabPageHost
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property Style As eTabStripStyle
        Public Property TabLayoutType As eTabLayoutType
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class SideNavPanel
        Inherits Panel
    End Class

    Public Class SideNavItem
        Inherits BaseItem
        Private _checked As Boolean
        Public Property NotificationMarkPosition As eNotificationMarkPosition
        Public Property Panel As SideNavPanel
        Public Property Symbol As String = ""
        Public Property SymbolSet As eSymbolSet
        Public Property Title As String = ""

        Friend ReadOnly Property CheckedBeforeAdded As Boolean
            Get
                Return _checked
            End Get
        End Property

        ' Checking an item shows its panel in the SideNav that holds it.
        Public Property Checked As Boolean
            Get
                If TypeOf Owner Is ItemPageHost Then Return DirectCast(Owner, ItemPageHost).Selected Is Me
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                If value AndAlso TypeOf Owner Is ItemPageHost Then DirectCast(Owner, ItemPageHost).SelectItem(Me)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' EnableClose, EnableMaximize and EnableSplitter are only stored in this stub, unlike
    ''' DotNetBar's SideNav, which shows close and maximize buttons and a splitter for resizing.
    ''' </summary>
    Public Class SideNav
        Inherits ItemPageHost
        Public Property EnableClose As Boolean
        Public Property EnableMaximize As Boolean
        Public Property EnableSplitter As Boolean

        Public Sub New()
            MyBase.New(True)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
            Get
                Return PageItems
            End Get
        End Property
    End Class
End Namespace
