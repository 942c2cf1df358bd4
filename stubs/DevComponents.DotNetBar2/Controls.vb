' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' the controls, each on the nearest Windows Forms control.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    Public Class LabelX
        Inherits Label
        Public Property BackgroundStyle As New ElementStyle
        Public Property FontBold As Boolean
        Public Property ImagePosition As eImagePosition
        Public Property ImageTextSpacing As Integer
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public Property TextAlignment As StringAlignment
        Public Property TextLineAlignment As StringAlignment
        Public Property TextOrientation As eOrientation
        Public Property WordWrap As Boolean
    End Class

    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ItemStyle
        Public Property StyleMouseDown As New ItemStyle
        Public Property StyleMouseOver As New ItemStyle
    End Class

    Public Class ExpandablePanel
        Inherits PanelEx
        Public Property ExpandButtonVisible As Boolean = True
        Public Property Expanded As Boolean = True
        Public Property HideControlsWhenCollapsed As Boolean
        Public Property TitleHeight As Integer = 26
        Public Property TitlePanel As New PanelEx
        Public Property TitleStyle As New ItemStyle
        Public Property TitleText As String = ""
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property AutoExpandOnClick As Boolean
        Public Property ColorTable As eButtonColor
        Public Property ImageFixedSize As Size
        Public Shadows Property ImagePosition As eImagePosition
        Public Property ImageTextSpacing As Integer
        Public Property ShowSubItems As Boolean = True
        Public Property Style As eDotNetBarStyle
        Public ReadOnly Property SubItems As New SubItemsCollection(Me)
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public Property TextColor As Color
        Public Property Tooltip As String = ""
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class CheckBoxX
        Inherits CheckBox
        Public Property BackgroundStyle As New ElementStyle
        Public Property CheckBoxPosition As eCheckBoxPosition
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckSignSize As Size
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle
        Public Property TextColor As Color
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property DisabledBackColor As Color
        Public Property DisabledForeColor As Color
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Public Property Border As New ElementStyle
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkText As String = ""
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
        Public Property HighlightSelectedColumnHeaders As Boolean
    End Class

    Public Class DataGridViewButtonXColumn
        Inherits DataGridViewButtonColumn
        Public Property ColorTable As eButtonColor
        Public Property Image As Image
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class GroupPanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ElementStyle
        Public Property StyleMouseDown As New ElementStyle
        Public Property StyleMouseOver As New ElementStyle
    End Class

    Public Class Line
        Inherits Control
        Public Property Thickness As Integer = 1
        Public Property VerticalLine As Boolean
    End Class

    Public Class ListViewEx
        Inherits ListView
        Public Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public Property BackgroundStyle As New ElementStyle
        Public Property ChunkColor As Color
        Public Property ChunkColor2 As Color
    End Class

    Public Class SwitchButton
        Inherits Button
        Public Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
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
    End Class
End Namespace
