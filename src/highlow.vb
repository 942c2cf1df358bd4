''' <summary>
''' Shows the profile's early and refresh values and a runner grid of low, high and current prices.
''' Load adds the four columns, then calls showstats, which rebuilds the rows from shared price
''' collections.
''' </summary>
Public Class highlow

    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        appsettings.SideNavItem12.Checked = True
        appsettings.ShowDialog()
    End Sub

    Private Sub highlow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        etext.Text = CStr(profilesettings1.autoearly)
        rtext.Text = CStr(profilesettings1.autorefresh)
        statsgrid.BackgroundColor = Color.White
        For Each column As String In {"Runner", "Low", "High", "Current"}
            statsgrid.Columns.Add(column, column)
        Next
        showstats()
    End Sub

    ''' <summary>
    ''' What statscollection.recordsteamers records: whether it waits for the off or records the
    ''' current race, and each runner's lowest, highest and current WIN back price.
    ''' </summary>
    Public Sub showstats()
        ' Clearing first makes each call a full rebuild, and leaves the grid empty when not
        ' connected.
        statsgrid.Rows.Clear()
        If con = False Or selectarray Is Nothing Then
            status.Text = "Status : Not Connected"
            Exit Sub
        End If
        ' With autoearly at 60, 61 seconds shows Waiting and 60 shows Recording.
        If secondstilloff > profilesettings1.autoearly Then
            status.Text = "Status : Waiting - " & secondstilloff & " seconds to the off"
        Else
            status.Text = "Status : Recording - " & racedets
        End If
        For Each name As String In steamerarraylow.Keys
            ' Only the selectarray entry is uppercased, so a key matches only if it is stored in
            ' uppercase; no match gives -1, which leaves Current blank.
            Dim i As Integer = Array.FindIndex(selectarray, Function(s) s IsNot Nothing AndAlso s.ToUpper = name)
            statsgrid.Rows.Add(name, steamerarraylow(name), steamerarrayhigh(name), If(i < 0, CObj(""), backoddsarray(i)))
        Next
    End Sub

End Class
