' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' the style and colour-table objects the designer fills in (plain properties).
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' Each property here only stores its value, while DotNetBar's ElementStyle also tells the
    ''' controls that use it to repaint with the new background, border, corner and text settings.
    ''' </summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BackgroundImage As Image
        Public Property BackgroundImagePosition As eStyleBackgroundImage
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomColor As Color
        Public Property BorderBottomWidth As Integer
        Public Property BorderColor As Color
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftColor As Color
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightColor As Color
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopColor As Color
        Public Property BorderTopWidth As Integer
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property CornerTypeBottomLeft As eCornerType
        Public Property Font As Font
        Public Property MarginBottom As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextColor As Color
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property WordWrap As Boolean
    End Class

    ' A colour given either directly or by a part of the colour scheme.
    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public Property BackColor1 As New ColorEx
        Public Property BackColor2 As New ColorEx
        Public Property BackgroundImage As Image
        Public Property BackgroundImageAlpha As Byte = 255
        Public Property BackgroundImagePosition As eBackgroundImagePosition
        Public Property Border As eBorderType
        Public Property BorderColor As New ColorEx
        Public Property BorderDashStyle As Drawing2D.DashStyle
        Public Property BorderSide As eBorderSide = eBorderSide.All
        Public Property BorderWidth As Integer = 1
        Public Property ForeColor As New ColorEx
        Public Property GradientAngle As Integer
    End Class

    ''' <summary>
    ''' ManagerStyle and MetroColorParameters are only stored in this stub, while setting them on
    ''' DotNetBar's StyleManager restyles and recolours the application's DotNetBar controls.
    ''' </summary>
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
