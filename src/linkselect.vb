''' <summary>
''' The link picker: lists the systems that stand on their own (their own master) so the system in
''' selectedsystemview can be linked to one of them; its selections then bet through that
''' system's staking plan (placethebets.combineslave). Tag is 1 once a link was made (the caller
''' sets it to 0 before showing the picker).
''' </summary>
Public Class linkselect

    Private Sub linkselect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        systemlist.Items.Clear()
        For n As Integer = 1 To 8
            If n <> selectedsystemview AndAlso systemvariables(n).mastersystem = "System" & n Then systemlist.Items.Add("System" & n)
        Next
        Me.Text = "Link System " & selectedsystemview & " To"
    End Sub

    Private Sub choose(sender As Object, e As EventArgs) Handles okbutton.Click, systemlist.DoubleClick
        If systemlist.SelectedItem Is Nothing Or selectedsystemview < 1 Or selectedsystemview > 8 Then Exit Sub
        Dim master As String = systemlist.SelectedItem.ToString
        If savelinked("System" & selectedsystemview, master) Then
            systemvariables(selectedsystemview).mastersystem = master
            Me.Tag = 1
        End If
        Me.Close()
    End Sub

    Private Sub cancelbutton_Click(sender As Object, e As EventArgs) Handles cancelbutton.Click
        Me.Close()
    End Sub
End Class
