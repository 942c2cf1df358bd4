' Closes itself on Timer1's first tick after loading; its button instead stores Tag in
' selectedsystemview, closes, then opens Multiplebetsadv modally.
Imports DevComponents.DotNetBar.Metro
Public Class betinfo

    Private Sub betinfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ' CInt throws if Tag holds no value convertible to an integer.
        selectedsystemview = CInt(Tag)
        Me.Close()
        Multiplebetsadv.ShowDialog()
    End Sub
End Class
