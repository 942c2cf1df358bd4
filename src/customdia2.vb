''' <summary>
''' The ok button closes only this dialog, while ButtonX1 ends the whole application.
''' </summary>
Public Class customdia2
    Private Sub ok_Click(sender As Object, e As EventArgs) Handles ok.Click
        Me.Close()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        End
    End Sub
End Class
