''' <summary>
''' Closes itself when either of its two buttons is clicked.
''' </summary>
Public Class lockdownlink
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Behaves exactly like ButtonX1, so both buttons dismiss the window the same way.
    ''' </summary>
    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        Me.Close()
    End Sub
End Class
