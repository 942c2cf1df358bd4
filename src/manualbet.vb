''' <summary>
''' Help ▸ Add Manual Bet: a bet placed outside LANTAVAN, recorded in today's log for a system
''' (databaselogwork.addrow) in the series of its master system, whose next stake then follows it.
''' </summary>
Public Class manualbet

    Private Sub manualbet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        systembox.SelectedIndex = 0
        typebox.SelectedIndex = 0
        marketbox.SelectedIndex = 0
        resultbox.SelectedIndex = 0
        selectionbox.Text = ""
        racebox.Text = ""
    End Sub

    Private Sub addbutton_Click(sender As Object, e As EventArgs) Handles addbutton.Click
        If selectionbox.Text.Trim = "" Or stakebox.Value <= 0 Then
            MessageBox.Show("Please enter the Selection and a Stake.")
            Exit Sub
        End If
        Dim system As String = systembox.Text
        Dim master As String = systemvariables(systembox.SelectedIndex + 1).mastersystem
        addrow(Date.Now.ToString("yyyy-MM-dd HH:mm:ss"), system, racebox.Text, "", "Manual-" & getunixtimestamp(), "Manual-" & getunixtimestamp(), typebox.Text, selectionbox.Text.Trim, oddsbox.Value, stakebox.Value, resultbox.Text, marketbox.Text, getflag(master), profilesettings1.grussgmt, " - Manual Bet", getunixtimestamp(), whichgruss, master, 1)
        mainscreen.updaterec()
        Me.Close()
    End Sub

    Private Sub cancelbutton_Click(sender As Object, e As EventArgs) Handles cancelbutton.Click
        Me.Close()
    End Sub
End Class
