''' <summary>
''' The staking-plan picker: lists the plans the plan editor knows (editstaking.listplans) and gives
''' the chosen one to the system in selectedsystemview, which is saved. Tag is 1 once a plan was
''' chosen (the callers set it to 0 before showing the picker).
''' </summary>
Public Class spselect

    Private Sub spselect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        planlist.Items.Clear()
        For Each plan As Object In editstaking.listplans.Items
            planlist.Items.Add(plan)
        Next
        planlist.SelectedItem = currentsettings()?.selectedplan
    End Sub

    Private Function currentsettings() As stakingvar
        Select Case selectedsystemview
            Case 1 : Return system1variables
            Case 2 : Return system2variables
            Case 3 : Return system3variables
            Case 4 : Return system4variables
            Case 5 : Return system5variables
            Case 6 : Return system6variables
            Case 7 : Return system7variables
            Case 8 : Return system8variables
        End Select
        Return Nothing
    End Function

    Private Sub choose(sender As Object, e As EventArgs) Handles okbutton.Click, planlist.DoubleClick
        Dim settings As stakingvar = currentsettings()
        If planlist.SelectedItem Is Nothing Or settings Is Nothing Then Exit Sub
        settings.selectedplan = planlist.SelectedItem.ToString
        saveback("System" & selectedsystemview, settings, profile)
        Me.Tag = 1
        Me.Close()
    End Sub

    Private Sub cancelbutton_Click(sender As Object, e As EventArgs) Handles cancelbutton.Click
        Me.Close()
    End Sub
End Class
