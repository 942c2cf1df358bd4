Partial Public Class editstaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the settings of the system in view (selectedsystemview) with its plan's page open, so
    ''' Save (saveallsettings) writes back what the system had plus the edits.
    ''' </summary>
    Private Sub editstaking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If selectedsystemview < 1 Or selectedsystemview > 8 Then Exit Sub
        Dim settings As stakingvar = systemvariables(selectedsystemview)
        displaysettings(settings)
        listplans.SelectedItem = settings.selectedplan
    End Sub
End Class
