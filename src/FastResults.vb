' Shows the fast-results table and its last update time, both read from FastResultsVariables,
' re-reading them on each timer tick and labelling whether the profile's fastresults setting is
' on.
Imports DevComponents.DotNetBar

Public Class FastResults
    Private Sub FastResults_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.BackgroundColor = Color.White
        If databasecreates.profilesettings1.fastresults = True Then

            onofflabel.Text = "ON"
        Else
            onofflabel.Text = "OFF"
        End If
        ' Clearing the source first makes the grid rebind even when the same table object is
        ' assigned again.
        DataGridView1.DataSource = Nothing
        DataGridView1.DataSource = FastResultsVariables.fastresultstable
        latestupdatetext.Text = FastResultsVariables.latestupdate

    End Sub

    ''' <summary>
    ''' Re-reads the shared table and update text.
    ''' </summary>
    Private Sub CheckConnectionTimer_Tick(sender As Object, e As EventArgs) Handles CheckConnectionTimer.Tick
        DataGridView1.DataSource = Nothing
        DataGridView1.DataSource = FastResultsVariables.fastresultstable
        latestupdatetext.Text = FastResultsVariables.latestupdate
    End Sub

    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        Close()
        ' Checks SideNavItem10 before showing settings modally.
        My.Forms.appsettings.SideNavItem10.Checked = True
        My.Forms.appsettings.ShowDialog()
    End Sub
End Class
