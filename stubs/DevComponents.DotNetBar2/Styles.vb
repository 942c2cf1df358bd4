' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' the style and colour-table objects the designer fills in (plain properties).
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    Public Class ElementStyle
    End Class

    Public Class ItemStyle
    End Class

    Public Class StyleManager
        Inherits Component
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        Public Property CanvasColor As Color
        Public Property BaseColor As Color
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Rendering
    Public Class SuperTabColorTable
        Public Property Background As New SuperTabLinearGradientColorTable
        Public Property ControlBoxDefault As New SuperTabControlBoxStateColorTable
        Public Property InnerBorder As Color
        Public Property InsertMarker As Color
        Public Property OuterBorder As Color
        Public Property SelectionMarker As Color
    End Class
    Public Class SuperTabColorStates
        Public Property MouseOver As New SuperTabItemStateColorTable
        Public Property Normal As New SuperTabItemStateColorTable
        Public Property Selected As New SuperTabItemStateColorTable
    End Class
    Public Class SuperTabControlBoxStateColorTable
        Public Property Background As Color
        Public Property Border As Color
    End Class
    Public Class SuperTabItemColorTable
        Public Property Bottom As New SuperTabColorStates
        Public Property [Default] As New SuperTabColorStates
    End Class
    Public Class SuperTabItemStateColorTable
        Public Property Background As New SuperTabLinearGradientColorTable
        Public Property CloseMarker As Color
        Public Property InnerBorder As Color
        Public Property OuterBorder As Color
        Public Property SelectionMarker As Color
    End Class
    Public Class SuperTabLinearGradientColorTable
        Public Property AdaptiveGradient As Boolean?
        Public Property Colors As Color()
        Public Property Positions As Single()
        Public Sub New()
        End Sub
        Public Sub New(ParamArray colors As Color())
            Me.Colors = colors
        End Sub
    End Class
    Public Class SuperTabPanelColorTable
        Public Property [Default] As New SuperTabPanelItemColorTable
    End Class
    Public Class SuperTabPanelItemColorTable
        Public Property Background As New SuperTabLinearGradientColorTable
        Public Property InnerBorder As Color
        Public Property OuterBorder As Color
    End Class
End Namespace
