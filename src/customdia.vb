' Dialog form whose ok button's click handler just closes the form.
Imports DevComponents.DotNetBar

Public Class customdia

    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click
        Me.Close()
    End Sub
End Class
