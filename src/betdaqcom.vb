''' <summary>
''' Does nothing when loaded, and clicking the ok control just closes it.
''' </summary>
Public Class betdaqcom
    Private Sub betdaqcom_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ok_Click(sender As Object, e As EventArgs) Handles ok.Click
        Me.Close()
    End Sub
End Class
