' Blocks profile import while connected; otherwise it turns off all eight main-screen switches,
' imports the profile data, and then rebuilds the list and display. It also recalculates totals
' when the loss value changes, except during the display reload.
Partial Public Class appsettings
    Inherits System.Windows.Forms.Form

    Private Sub ButtonX28_Click(sender As Object, e As EventArgs) Handles ButtonX28.Click

        If con = True Then

            MessageBox.Show("You are currently connected to Gruss. Please disconnect from Gruss BEFORE Importing Profiles.")
            Exit Sub

        End If

        ' Switches are cleared, and the log entry written, only when at least one is on.
        If mainscreen.switch1.Value = True Or mainscreen.switch2.Value = True Or mainscreen.switch3.Value = True Or mainscreen.switch4.Value = True _
            Or mainscreen.switch5.Value = True Or mainscreen.switch6.Value = True Or mainscreen.switch7.Value = True Or mainscreen.switch8.Value = True Then

            mainscreen.switch1.Value = False
            mainscreen.switch2.Value = False
            mainscreen.switch3.Value = False
            mainscreen.switch4.Value = False
            mainscreen.switch5.Value = False
            mainscreen.switch6.Value = False
            mainscreen.switch7.Value = False
            mainscreen.switch8.Value = False
            savelog("All systems switched off in preparation to importing a profiles.")

        End If

        importprofiledata(True)
        reloadlist()
        ' Keeping firstload True around loaddisplay makes handlers such as
        ' totalpervloss_ValueChanged skip addtotals while the controls are refilled, so firstload
        ' must be set before loaddisplay and cleared after it.
        firstload = True
        loaddisplay()
        firstload = False
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.ListBox1.Enabled = True

    End Sub

    Private Sub totalpervloss_ValueChanged(sender As Object, e As EventArgs) Handles totalpervloss.ValueChanged

        If firstload = True Then Exit Sub

        addtotals()

    End Sub

    Private Sub SideNavItem10_Click(sender As Object, e As EventArgs) Handles SideNavItem10.Click

    End Sub

End Class
