Public Class highlow

    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        ' Checked before ShowDialog so the settings dialog opens on this page.
        appsettings.SideNavItem12.Checked = True
        appsettings.ShowDialog()
    End Sub

    Private Sub highlow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Read only at Load, so later setting changes are not shown here.
        etext.Text = CStr(profilesettings1.autoearly)
        rtext.Text = CStr(profilesettings1.autorefresh)
        statsgrid.BackgroundColor = Color.White
    End Sub

End Class
