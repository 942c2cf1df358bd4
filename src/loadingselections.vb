''' <summary>
''' Centers this form over mainscreen on load by adding half the size difference to mainscreen's
''' client origin in screen coordinates.
''' </summary>
Public Class loadingselections
    Private Sub loadingselections_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim c As Point = mainscreen.PointToScreen(Point.Empty)
        ' Offset example: widths 800 and 300 give 400 - 150 = 250.
        Dim locx As Integer = CInt((mainscreen.Width / 2) - ((Me.Width / 2)))
        Dim locy As Integer = CInt((mainscreen.Height / 2) - ((Me.Height / 2)))
        c.X = c.X + locx
        c.Y = c.Y + locy
        Me.Location = New Point(c.X, c.Y)
    End Sub
End Class
