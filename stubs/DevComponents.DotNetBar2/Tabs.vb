' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' SuperTabControl and TabControl with their panels and tab items, and SideNav.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldValue As BaseItem
        Public ReadOnly Property NewValue As BaseItem
        Public Sub New(oldValue As BaseItem, newValue As BaseItem)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
    End Class

    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property CloseButtonVisible As Boolean
        Public Property FixedTabSize As Size
        Public Property IsSelected As Boolean
        Public Property PredefinedColor As eTabItemColor
        Public Property SelectedTabFont As Font
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public Property TabColor As New Rendering.SuperTabItemColorTable
        Public Property TabFont As Font
        Public Property TextAlignment As eItemAlignment?
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property PanelColor As New Rendering.SuperTabPanelColorTable
        Public Property TabItem As SuperTabItem
    End Class

    Public Class SuperTabControl
        Inherits Panel
        Public Property AutoCloseTabs As Boolean
        Public Property CloseButtonOnTabsAlwaysDisplayed As Boolean
        Public Property ControlBox As New Object
        Public Property FixedTabSize As Size
        Public Property HorizontalText As Boolean = True
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property SelectedTabIndex As Integer
        Public Property TabAlignment As eTabStripAlignment
        Public Property TabFont As Font
        Public Property TabHorizontalSpacing As Integer
        Public Property TabLayoutType As eSuperTabLayoutType
        Public Property TabStripColor As New Rendering.SuperTabColorTable
        Public Property TabStyle As eSuperTabStyle
        Public Property TabVerticalSpacing As Integer
        Public ReadOnly Property Tabs As New SubItemsCollection(Me)
        Public Property TabsVisible As Boolean = True
        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)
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

    Public Class TabControl
        Inherits Panel
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property SelectedTabIndex As Integer
        Public Property Style As eTabStripStyle
        Public Property TabLayoutType As eTabLayoutType
        Public ReadOnly Property Tabs As New SubItemsCollection(Me)
        Public Property TabsVisible As Boolean = True
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class SideNavPanel
        Inherits Panel
    End Class

    Public Class SideNavItem
        Inherits BaseItem
        Public Property Checked As Boolean
        Public Property NotificationMarkPosition As eNotificationMarkPosition
        Public Property Panel As SideNavPanel
        Public Property Symbol As String = ""
        Public Property SymbolSet As eSymbolSet
        Public Property Title As String = ""
    End Class

    Public Class SideNav
        Inherits Panel
        Public Property EnableClose As Boolean
        Public Property EnableMaximize As Boolean
        Public Property EnableSplitter As Boolean
        Public ReadOnly Property Items As New SubItemsCollection(Me)
    End Class
End Namespace
