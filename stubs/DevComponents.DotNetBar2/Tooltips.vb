' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' SuperTooltip (a plain tooltip) and ToastNotification (a message shown over a control for a time).
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    Public Class SuperTooltipInfo
        Public Property HeaderText As String
        Public Property FooterText As String
        Public Property BodyText As String
        Public Property BodyImage As Image
        Public Property FooterImage As Image
        Public Property Color As eTooltipColor
        Public Sub New()
        End Sub
        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image, footerImage As Image, color As eTooltipColor)
            Me.HeaderText = headerText
            Me.FooterText = footerText
            Me.BodyText = bodyText
            Me.BodyImage = bodyImage
            Me.FooterImage = footerImage
            Me.Color = color
        End Sub
        ''' <summary>
        ''' headerVisible, footerVisible and customSize are ignored in this stub, while DotNetBar
        ''' uses them to hide the header or footer and to give the tooltip a fixed size.
        ''' </summary>
        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image, footerImage As Image, color As eTooltipColor, headerVisible As Boolean, footerVisible As Boolean, customSize As Size)
            Me.New(headerText, footerText, bodyText, bodyImage, footerImage, color)
        End Sub
    End Class

    Public Class SuperTooltip
        Inherits Component
        Private ReadOnly tip As New ToolTip
        Public Property DefaultFont As Font
        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Property LicenseKey As String = ""
        ''' <summary>
        ''' MaximumWidth, PositionBelowControl and DefaultFont are only stored here, while DotNetBar
        ''' wraps the tooltip, places it and sets its font by them.
        ''' </summary>
        Public Property MaximumWidth As Integer
        Public Property PositionBelowControl As Boolean

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ' The tooltip shows the header, body and footer texts, one to a line.
        Public Sub SetSuperTooltip(c As Object, info As SuperTooltipInfo)
            Dim text = ""
            If info IsNot Nothing Then
                text = String.Join(vbCrLf, Array.FindAll({info.HeaderText, info.BodyText, info.FooterText}, Function(s) Not String.IsNullOrEmpty(s)))
            End If
            If TypeOf c Is Control Then
                tip.SetToolTip(DirectCast(c, Control), text)
            ElseIf TypeOf c Is BaseItem Then
                DirectCast(c, BaseItem).Tooltip = text
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class ToastNotification
        ' Shows the message over the parent, at the given place, for timeoutInterval milliseconds.
        Public Shared Sub Show(parent As Control, message As String, image As Image, timeoutInterval As Integer, glowColor As eToastGlowColor, position As eToastPosition)
            If parent.IsHandleCreated AndAlso parent.InvokeRequired Then
                parent.BeginInvoke(New Action(Sub() Show(parent, message, image, timeoutInterval, glowColor, position)))
                Return
            End If
            Dim glow = {Color.DimGray, Color.Red, Color.DodgerBlue, Color.LimeGreen}(Math.Max(0, Math.Min(3, CInt(glowColor))))
            Dim toast As New Label With {
                .Text = message, .Image = image, .ImageAlign = ContentAlignment.MiddleLeft,
                .AutoSize = False, .TextAlign = ContentAlignment.MiddleCenter,
                .BackColor = Color.FromArgb(48, 48, 48), .ForeColor = Color.White,
                .Padding = New Padding(10), .BorderStyle = BorderStyle.FixedSingle}
            Dim area = parent.ClientRectangle
            Dim textSize = TextRenderer.MeasureText(message, toast.Font, New Size(Math.Max(100, area.Width - 60), 0), TextFormatFlags.WordBreak)
            toast.Size = New Size(Math.Min(area.Width - 20, textSize.Width + 30), textSize.Height + 26)
            Dim x = {10, (area.Width - toast.Width) \ 2, area.Width - toast.Width - 10}
            Dim y = {10, (area.Height - toast.Height) \ 2, area.Height - toast.Height - 10}
            Select Case position
                Case eToastPosition.TopLeft : toast.Location = New Point(x(0), y(0))
                Case eToastPosition.TopCenter : toast.Location = New Point(x(1), y(0))
                Case eToastPosition.TopRight : toast.Location = New Point(x(2), y(0))
                Case eToastPosition.MiddleCenter : toast.Location = New Point(x(1), y(1))
                Case eToastPosition.BottomLeft : toast.Location = New Point(x(0), y(2))
                Case eToastPosition.BottomCenter : toast.Location = New Point(x(1), y(2))
                Case Else : toast.Location = New Point(x(2), y(2))
            End Select
            AddHandler toast.Paint, Sub(s, e)
                                        Using p As New Pen(glow, 3)
                                            e.Graphics.DrawRectangle(p, 1, 1, toast.Width - 3, toast.Height - 3)
                                        End Using
                                    End Sub
            parent.Controls.Add(toast)
            toast.BringToFront()
            Dim timer As New Timer With {.Interval = Math.Max(1, timeoutInterval)}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       parent.Controls.Remove(toast)
                                       toast.Dispose()
                                   End Sub
            timer.Start()
        End Sub
    End Class
End Namespace
