''' <summary>
''' A dialog form whose ok button only closes it.
''' </summary>
Public Class grusscom

    Private Sub ok_Click(sender As Object, e As EventArgs) Handles ok.Click
        Me.Close()
    End Sub
End Class
