''' <summary>
''' Class whose Load event handler is empty, so loading it runs no custom setup.
''' </summary>
Public Class showbrowser

    Private Sub showbrowser_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
