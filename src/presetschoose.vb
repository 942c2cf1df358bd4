' Records which of eight checked controls is chosen, as a number from 1 to 8 in
' othervariables.whichsystem, then closes the form.
Imports DevComponents.DotNetBar

Public Class presetschoose
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        ' Tests run from s1 to s8, so the first checked control wins; if none is checked,
        ' whichsystem keeps its earlier value.
        If s1.Checked = True Then
            othervariables.whichsystem = 1
        ElseIf (s2.Checked = True) Then
            othervariables.whichsystem = 2
        ElseIf (s3.Checked = True) Then
            othervariables.whichsystem = 3
        ElseIf (s4.Checked = True) Then
            othervariables.whichsystem = 4
        ElseIf (s5.Checked = True) Then
            othervariables.whichsystem = 5
        ElseIf (s6.Checked = True) Then
            othervariables.whichsystem = 6
        ElseIf (s7.Checked = True) Then
            othervariables.whichsystem = 7
        ElseIf (s8.Checked = True) Then
            othervariables.whichsystem = 8
        End If
        ' The form closes whether or not a value was stored.
        Me.Close()
    End Sub
End Class
