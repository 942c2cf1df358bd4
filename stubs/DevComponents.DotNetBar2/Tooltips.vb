' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' SuperTooltip and ToastNotification.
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
        Public Property MaximumWidth As Integer
        Public Property PositionBelowControl As Boolean
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub SetSuperTooltip(c As Object, info As SuperTooltipInfo)
        End Sub
    End Class

    Public Class ToastNotification
        Public Shared Sub Show(parent As Control, message As String, image As Image, timeoutInterval As Integer, glowColor As eToastGlowColor, position As eToastPosition)
        End Sub
    End Class
End Namespace
