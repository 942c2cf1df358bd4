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
        planlist.SelectedItem = systemvariables(selectedsystemview)?.selectedplan
    End Sub

    Private Sub choose(sender As Object, e As EventArgs) Handles okbutton.Click, planlist.DoubleClick
        Dim settings As stakingvar = systemvariables(selectedsystemview)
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
