' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' the controls, each on the nearest Windows Forms control.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' Each control derives from its nearest Windows Forms control and mostly just holds
    ''' DotNetBar's styling properties. The controls that paint themselves share the Markup module,
    ''' which strips tags from text and turns a colour-scheme part into a system colour. In LabelX,
    ''' tags are removed rather than rendered as DotNetBar's text-markup would render them. Its
    ''' Symbol, BackgroundStyle and TextOrientation are kept but never drawn.
    ''' </summary>
    Public Class LabelX
        Inherits Label
        Public Property BackgroundStyle As New ElementStyle
        Public Property FontBold As Boolean
        Public Property ImagePosition As eImagePosition
        Public Property ImageTextSpacing As Integer
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public Property TextAlignment As StringAlignment
        Public Property TextLineAlignment As StringAlignment = StringAlignment.Center
        Public Property TextOrientation As eOrientation
        Public Property WordWrap As Boolean

        Public Property PaddingLeft As Integer
            Get
                Return Padding.Left
            End Get
            Set(value As Integer)
                Padding = New Padding(value, Padding.Top, Padding.Right, Padding.Bottom)
            End Set
        End Property
        Public Property PaddingRight As Integer
            Get
                Return Padding.Right
            End Get
            Set(value As Integer)
                Padding = New Padding(Padding.Left, Padding.Top, value, Padding.Bottom)
            End Set
        End Property
        Public Property PaddingTop As Integer
            Get
                Return Padding.Top
            End Get
            Set(value As Integer)
                Padding = New Padding(Padding.Left, value, Padding.Right, Padding.Bottom)
            End Set
        End Property
        Public Property PaddingBottom As Integer
            Get
                Return Padding.Bottom
            End Get
            Set(value As Integer)
                Padding = New Padding(Padding.Left, Padding.Top, Padding.Right, value)
            End Set
        End Property

        ' Text is drawn by TextAlignment/TextLineAlignment, with its <b>-style markup left out.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Image IsNot Nothing Then e.Graphics.DrawImage(Image, 0, (Height - Image.Height) \ 2)
            Dim flags = TextFormatFlags.NoPrefix Or
                {TextFormatFlags.Left, TextFormatFlags.HorizontalCenter, TextFormatFlags.Right}(TextAlignment) Or
                {TextFormatFlags.Top, TextFormatFlags.VerticalCenter, TextFormatFlags.Bottom}(TextLineAlignment)
            If WordWrap Then flags = flags Or TextFormatFlags.WordBreak
            Dim r = New Rectangle(Padding.Left, Padding.Top, Width - Padding.Horizontal, Height - Padding.Vertical)
            TextRenderer.DrawText(e.Graphics, Markup.Plain(Text), Font, r, If(Enabled, ForeColor, SystemColors.GrayText), flags)
        End Sub
    End Class

    Friend Module Markup
        Friend Function Plain(text As String) As String
            If text Is Nothing OrElse text.IndexOf("<"c) < 0 Then Return text
            Return Regex.Replace(Regex.Replace(text, "<br\s*/?>", vbCrLf, RegexOptions.IgnoreCase), "</?(b|i|u|font|div|span|a|p)\b[^>]*>", "", RegexOptions.IgnoreCase)
        End Function

        ' A colour given directly, or by its part of the colour scheme.
        Friend Function Resolve(c As ColorEx, fallback As Color) As Color
            If Not c.Color.IsEmpty Then Return c.Color
            Select Case c.ColorSchemePart
                Case eColorSchemePart.None
                    Return fallback
                Case eColorSchemePart.PanelText, eColorSchemePart.ItemText, eColorSchemePart.ItemPressedText, eColorSchemePart.BarDockedText
                    Return SystemColors.ControlText
                Case eColorSchemePart.PanelBorder, eColorSchemePart.Border, eColorSchemePart.ItemBorder, eColorSchemePart.ItemPressedBorder, eColorSchemePart.BarDockedBorder
                    Return SystemColors.ControlDark
                Case Else
                    Return SystemColors.Control
            End Select
        End Function
    End Module

    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ItemStyle
        Public Property StyleMouseDown As New ItemStyle
        ''' <summary>
        ''' StyleMouseDown and StyleMouseOver are stored but never applied, so this panel does not
        ''' restyle itself under the mouse or on a press the way DotNetBar's PanelEx does.
        ''' </summary>
        Public Property StyleMouseOver As New ItemStyle

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        ' The panel is painted from its Style: gradient, border sides and its text.
        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Dim c1 = Resolve(Style.BackColor1, BackColor)
            Dim c2 = Resolve(Style.BackColor2, c1)
            If Width <= 0 OrElse Height <= 0 OrElse c1.A < 255 OrElse c2.A < 255 Then
                MyBase.OnPaintBackground(e)
                Return
            End If
            Using b As New LinearGradientBrush(ClientRectangle, c1, c2, Style.GradientAngle)
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
            If BackgroundImage IsNot Nothing Then e.Graphics.DrawImage(BackgroundImage, ClientRectangle)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Style.Border <> eBorderType.None Then
                Using p As New Pen(Resolve(Style.BorderColor, SystemColors.ControlDark), Math.Max(1, Style.BorderWidth)) With {.DashStyle = Style.BorderDashStyle}
                    Dim r = Width - 1, b = Height - 1
                    If (Style.BorderSide And eBorderSide.Left) <> 0 Then e.Graphics.DrawLine(p, 0, 0, 0, b)
                    If (Style.BorderSide And eBorderSide.Top) <> 0 Then e.Graphics.DrawLine(p, 0, 0, r, 0)
                    If (Style.BorderSide And eBorderSide.Right) <> 0 Then e.Graphics.DrawLine(p, r, 0, r, b)
                    If (Style.BorderSide And eBorderSide.Bottom) <> 0 Then e.Graphics.DrawLine(p, 0, b, r, b)
                End Using
            End If
            If Text <> "" Then
                Dim flags = TextFormatFlags.NoPrefix Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or
                    {TextFormatFlags.Left, TextFormatFlags.HorizontalCenter, TextFormatFlags.Right}(Style.Alignment)
                TextRenderer.DrawText(e.Graphics, Markup.Plain(Text), Font, ClientRectangle, Resolve(Style.ForeColor, ForeColor), flags)
            End If
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
    End Class

    Public Class ExpandablePanel
        Inherits PanelEx
        Private _expanded As Boolean = True
        Private fullHeight As Integer
        Public Property ExpandButtonVisible As Boolean = True
        Public Property HideControlsWhenCollapsed As Boolean
        Public ReadOnly Property TitlePanel As New PanelEx With {.Dock = DockStyle.Top, .Height = 26}
        ''' <summary>
        ''' TitleStyle is never read; the title strip paints from TitlePanel's own Style instead,
        ''' unlike DotNetBar, where TitleStyle styles the title.
        ''' </summary>
        Public Property TitleStyle As New ItemStyle

        Public Sub New()
            Controls.Add(TitlePanel)
            AddHandler TitlePanel.Click, Sub() If ExpandButtonVisible Then Expanded = Not Expanded
        End Sub

        Public Property TitleText As String
            Get
                Return TitlePanel.Text
            End Get
            Set(value As String)
                TitlePanel.Text = value
            End Set
        End Property

        Public Property TitleHeight As Integer
            Get
                Return TitlePanel.Height
            End Get
            Set(value As Integer)
                TitlePanel.Height = value
            End Set
        End Property

        ' Collapsed, the panel keeps only its title's height.
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If value = _expanded Then Return
                _expanded = value
                If value Then
                    Height = fullHeight
                Else
                    fullHeight = Height
                    Height = TitleHeight
                End If
                If HideControlsWhenCollapsed Then
                    For Each c As Control In Controls
                        If c IsNot TitlePanel Then c.Visible = value
                    Next
                End If
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot TitlePanel Then TitlePanel.SendToBack()
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button
        ''' <summary>
        ''' AutoExpandOnClick is ignored here: OnClick opens the sub-item menu on every click
        ''' whenever items exist. In DotNetBar, a click on the body of the button opens them only
        ''' when this is set.
        ''' </summary>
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
        Public Property Tooltip As String = ""

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                If Not value.IsEmpty Then ForeColor = value
            End Set
        End Property

        ' A button that holds items opens them as a drop-down menu below it.
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If ShowSubItems AndAlso SubItems.Count > 0 Then ItemMenu.Show(Me, SubItems)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class CheckBoxX
        Inherits CheckBox
        Private checkStyle As eCheckBoxStyle
        Public Property BackgroundStyle As New ElementStyle
        Public Property CheckSignSize As Size
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle

        Public Property CheckBoxPosition As eCheckBoxPosition
            Get
                Return If(CheckAlign = ContentAlignment.MiddleRight, eCheckBoxPosition.Right, eCheckBoxPosition.Left)
            End Get
            Set(value As eCheckBoxPosition)
                CheckAlign = If(value = eCheckBoxPosition.Right, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
                TextAlign = If(value = eCheckBoxPosition.Right, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                If Not value.IsEmpty Then ForeColor = value
            End Set
        End Property

        ' In the radio-button style a click only checks, and checking clears the other radio boxes beside it.
        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return checkStyle
            End Get
            Set(value As eCheckBoxStyle)
                checkStyle = value
                AutoCheck = (value <> eCheckBoxStyle.RadioButton)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If checkStyle = eCheckBoxStyle.RadioButton Then Checked = True
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            If checkStyle = eCheckBoxStyle.RadioButton AndAlso Checked AndAlso Parent IsNot Nothing Then
                For Each c As Control In Parent.Controls
                    Dim other = TryCast(c, CheckBoxX)
                    If other IsNot Nothing AndAlso other IsNot Me AndAlso other.checkStyle = eCheckBoxStyle.RadioButton Then other.Checked = False
                Next
            End If
        End Sub
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property DisabledBackColor As Color
        Public Property DisabledForeColor As Color
        Public Property Style As eDotNetBarStyle

        ' The designer sets an owner-drawn list: each item is drawn by its text (a ComboItem's Text).
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Public Property Border As New ElementStyle
        Public Property PreventEnterBeep As Boolean
        ''' <summary>
        ''' WatermarkText is stored but never drawn, so an empty box shows no hint text, where
        ''' DotNetBar's TextBoxX would show it.
        ''' </summary>
        Public Property WatermarkText As String = ""

        ' A right-click shows the ContextMenuStrip the form gives the box, not Mono's own edit menu.
        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            If ContextMenuStrip IsNot Nothing Then ContextMenu = Nothing
        End Sub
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

    ''' <summary>
    ''' This is a bare Panel: Style is ignored and Text is not shown, whereas DotNetBar's GroupPanel
    ''' draws its Text as a caption inside a styled frame.
    ''' </summary>
    Public Class GroupPanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ElementStyle
        Public Property StyleMouseDown As New ElementStyle
        Public Property StyleMouseOver As New ElementStyle
    End Class

    ' A straight line across the middle of the control, in its ForeColor.
    Public Class Line
        Inherits Control
        Public Property Thickness As Integer = 1
        Public Property VerticalLine As Boolean

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using p As New Pen(ForeColor, Thickness)
                If VerticalLine Then
                    e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
                Else
                    e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
                End If
            End Using
        End Sub
    End Class

    Public Class ListViewEx
        Inherits ListView
        Public Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public Property BackgroundStyle As New ElementStyle
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        ''' <summary>
        ''' ChunkColor and ChunkColor2 are ignored; the bar keeps the platform's own fill colour
        ''' rather than DotNetBar's chosen chunk colours.
        ''' </summary>
        Public Property ChunkColor As Color
        Public Property ChunkColor2 As Color
    End Class

    ' An on/off switch: a click turns it over, and it shows ON or OFF.
    Public Class SwitchButton
        Inherits Button
        Private _value As Boolean
        Public Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Event ValueChanged As EventHandler

        Public Sub New()
            ShowValue()
        End Sub

        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(v As Boolean)
                If _value = v Then Return
                _value = v
                ShowValue()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowValue()
            Text = If(_value, "ON", "OFF")
            BackColor = If(_value, Color.FromArgb(146, 208, 80), SystemColors.Control)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            Value = Not Value
            MyBase.OnClick(e)
        End Sub
    End Class
End Namespace
