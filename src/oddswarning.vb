''' <summary>
''' Resets the shared othervariables.docancel flag to False when shown; ok closes without changing
''' it, while ButtonX1 sets it True before closing.
''' </summary>
Public Class oddswarning

    Private Sub oddswarning_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        othervariables.docancel = False
    End Sub

    Private Sub ok_Click(sender As Object, e As EventArgs) Handles ok.Click
        Me.Close()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        othervariables.docancel = True
        Me.Close()
    End Sub
End Class
