Imports DevComponents.DotNetBar

''' <summary>
''' The main screen's menus and buttons that open the program's other windows and do its
''' housekeeping: the Help menu (Fast Results, steamers/drifters, race cards, database backups and
''' reset, a new instance), the Selection Hunter menu, the record's two views, and each system's
''' link, unlink and linked-selections buttons.
''' </summary>
Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    Private Sub ButtonItem17_Click(sender As Object, e As EventArgs) Handles ButtonItem17.Click
        FastResults.Show()
        FastResults.BringToFront()
    End Sub

    Private Sub ButtonItem27_Click(sender As Object, e As EventArgs) Handles ButtonItem27.Click
        highlow.Show()
        highlow.BringToFront()
    End Sub

    Private Sub ButtonItem16_Click(sender As Object, e As EventArgs) Handles ButtonItem16.Click
        racecards.Show()
        racecards.BringToFront()
    End Sub

    Private Sub ButtonItem28_Click(sender As Object, e As EventArgs) Handles ButtonItem28.Click
        racecardsdog.Show()
        racecardsdog.BringToFront()
    End Sub

    ''' <summary>
    ''' Selection Hunter: a Tag of 0 keeps the system boxes the hunter last had (hunter.CriteriaLists.vb).
    ''' </summary>
    Private Sub ButtonItem29_Click(sender As Object, e As EventArgs) Handles ButtonItem29.Click
        hunter.Tag = 0
        hunter.ShowDialog()
    End Sub

    Private Sub ButtonItem30_Click(sender As Object, e As EventArgs) Handles ButtonItem30.Click
        hunterdogs.Tag = 0
        hunterdogs.ShowDialog()
    End Sub

    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        Process.Start(Application.ExecutablePath)
    End Sub

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles ButtonItem1.Click
        backupdatabase("\settings\ustaking.db3")
    End Sub

    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        If backupdatabase("\history\data.db3") Then backupdatabase("\history\dataarchive.db3")
    End Sub

    Private Sub ButtonItem26_Click(sender As Object, e As EventArgs) Handles ButtonItem26.Click
        backupdatabase("\settings\uhunter.db3")
    End Sub

    ''' <summary>
    ''' Copies a database file beside itself with the date and time in its name, so the folder
    ''' items of the same menu open the backups.
    ''' </summary>
    Function backupdatabase(file As String) As Boolean
        Dim source As String = dblink & file
        Dim target As String = source.Substring(0, source.Length - 4) & " backup " & DateTime.Now.ToString("yyyy-MM-dd HHmmss") & ".db3"
        Try
            IO.File.Copy(source, target)
        Catch ex As Exception
            Using New Centered_MessageBox(Me)
                MessageBox.Show("Unable to back up " & file & ". " & ex.Message)
            End Using
            Return False
        End Try
        savelog("Database Backup Saved - " & target)
        ToastNotification.Show(Me, "Backup saved as " & target, Nothing, 5000, eToastGlowColor.Green, eToastPosition.TopCenter)
        Return True
    End Function

    ''' <summary>
    ''' Every profile's eight systems back to their default settings (databaseresets), then the
    ''' profile in use is reloaded. Refused while connected, as the profile import is.
    ''' </summary>
    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        If con Then
            customdia.desc.Text = "You are currently connected to Gruss. Please disconnect from Gruss BEFORE resetting the system settings."
            customdia.ShowDialog()
            Exit Sub
        End If
        If MsgBox("Reset ALL System Settings of every Profile back to Default ?", MsgBoxStyle.YesNo, "Reset ALL System Settings ?") = MsgBoxResult.No Then Exit Sub
        Dim profiles As ArrayList = getallprofiles()
        dropsystemtable()
        createdatatableifnotexist4()
        addallprofilesback(profiles)
        savelog("All System Settings Reset to Default")
        changeprof(profile)
    End Sub

    ''' <summary>
    ''' Pauses the race list's move to the next race (checkquick1 runs only while not paused); the
    ''' button then shows play.
    ''' </summary>
    Private Sub ButtonX31_Click(sender As Object, e As EventArgs) Handles ButtonX31.Click
        paused = Not paused
        ButtonX31.Symbol = If(paused, "57399", "57396")
    End Sub

    ''' <summary>
    ''' Default View shows today's bets, Dashboard View each system's summary (record2).
    ''' </summary>
    Private Sub ButtonX23_Click(sender As Object, e As EventArgs) Handles ButtonX23.Click
        TabControl1.SelectedTabIndex = 0
    End Sub

    Private Sub ButtonX24_Click(sender As Object, e As EventArgs) Handles ButtonX24.Click
        TabControl1.SelectedTabIndex = 1
    End Sub

    ''' <summary>
    ''' The Selections button on a linked system's panel opens that system's selections.
    ''' </summary>
    Private Sub linkedselections_Click(sender As Object, e As EventArgs) Handles ButtonX51.Click, ButtonX42.Click, ButtonX52.Click, ButtonX54.Click, ButtonX56.Click, ButtonX58.Click, ButtonX60.Click, ButtonX62.Click
        selectedsystemview = Array.IndexOf(New Object() {ButtonX51, ButtonX42, ButtonX52, ButtonX54, ButtonX56, ButtonX58, ButtonX60, ButtonX62}, sender) + 1
        masterselections.ShowDialog()
    End Sub

    ''' <summary>
    ''' The link button on a system's own panel links it to another system (linkselect); while the
    ''' system is switched on, only the lockdown notice shows.
    ''' </summary>
    Private Sub link_Click(sender As Object, e As EventArgs) Handles l1.Click, l2.Click, l3.Click, l4.Click, l5.Click, l6.Click, l7.Click, l8.Click
        selectedsystemview = Array.IndexOf(New Object() {l1, l2, l3, l4, l5, l6, l7, l8}, sender) + 1
        Dim clickedbutton As Control = CType(sender, Control)
        Dim place As Point = clickedbutton.PointToScreen(New Point(0, clickedbutton.Height + 5))
        If {system1, system2, system3, system4, system5, system6, system7, system8}(selectedsystemview - 1) Then
            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. Please switch off System " & selectedsystemview & " before attempting to link it to another system."
            lockdownlink.Location = place
            lockdownlink.ShowDialog()
            Exit Sub
        End If
        linkselect.Tag = 0
        linkselect.Location = place
        linkselect.ShowDialog()
        If linkselect.Tag = 1 Then
            setupinitiallinkdisplay()
            Dim master As Integer = CInt(systemvariables(selectedsystemview).mastersystem.Substring(6))
            masterstatusupdates.checkmasterstatus({system1, system2, system3, system4, system5, system6, system7, system8}(master - 1), "System" & master)
        End If
    End Sub

    ''' <summary>
    ''' A Market Placement button shows its system's Dutch bet in the open market: how many runners
    ''' it selects, their combined odds in the WIN market, and over the markets its advanced
    ''' settings choose for them by their price rank (as placebetssystem does). The pop-up's button
    ''' opens those settings; the pop-up closes itself.
    ''' </summary>
    Private Sub marketplacement_Click(sender As Object, e As EventArgs) Handles mp1.Click, mp2.Click, mp3.Click, mp4.Click, mp5.Click, mp6.Click, mp7.Click, mp8.Click
        Dim n As Integer = Array.IndexOf(New Object() {mp1, mp2, mp3, mp4, mp5, mp6, mp7, mp8}, sender) + 1
        Dim settings As stakingvar = systemvariables(n)
        Dim suitable As ArrayList = {suitable1, suitable2, suitable3, suitable4, suitable5, suitable6, suitable7, suitable8}(n - 1)
        Dim names As New List(Of String)
        Dim winodds As New ArrayList
        For Each runner As String In suitable
            Dim i As Integer = If(selectarray Is Nothing, -1, Array.IndexOf(selectarray, runner))
            If i >= 0 Then
                names.Add(runner)
                winodds.Add(backoddsarray(i))
            End If
        Next
        ' Rank by WIN price, an unpriced runner last, as placebetssystem ranks them.
        Dim ranked() As String = names.ToArray
        Array.Sort(winodds.Cast(Of Double).Select(Function(o) If(o = 0, 1000, o)).ToArray, ranked)
        Dim advodds As New ArrayList
        For k As Integer = 0 To names.Count - 1
            Dim place As Double = marketodds(selectarray2, backoddsarray2, names(k))
            Dim extra As Double = marketodds(selectarray3, backoddsarray3, names(k))
            Dim market As Integer
            Select Case Array.IndexOf(ranked, names(k))
                Case 0 : market = checkwhichmarketdutch1(names(k), winodds(k), place, extra, 0, settings)
                Case 1 : market = checkwhichmarketdutch2(names(k), winodds(k), place, extra, 0, settings)
                Case 2 : market = checkwhichmarketdutch3(names(k), winodds(k), place, extra, 0, settings)
                Case 3 : market = checkwhichmarketdutch4(names(k), winodds(k), place, extra, 0, settings)
                Case Else : market = checkwhichmarketdutch5(names(k), winodds(k), place, extra, 0, settings)
            End Select
            advodds.Add(If(market = 1, winodds(k), If(market = 2, place, If(market = 3, extra, 0))))
        Next
        betinfo.title.Text = "System " & n & " Selections ="
        betinfo.number.Text = names.Count
        betinfo.odds.Text = If(names.Count = 0, 0, calculatecombined(winodds))
        betinfo.odds2.Text = If(names.Count = 0, 0, calculatecombined(advodds))
        betinfo.Tag = n
        Dim clickedbutton As Control = CType(sender, Control)
        betinfo.Location = clickedbutton.PointToScreen(New Point(0, clickedbutton.Height + 5))
        betinfo.Show()
    End Sub

    Private Function marketodds(runners As String(), odds As String(), runner As String) As Double
        Dim i As Integer = If(runners Is Nothing, -1, Array.IndexOf(runners, runner))
        Return If(i < 0 OrElse odds Is Nothing OrElse i >= odds.Length, 0, Val(odds(i)))
    End Function

    ''' <summary>
    ''' The day commission beside the record is kept for the profile; the record's profit uses it.
    ''' </summary>
    Private Sub ButtonX33_Click(sender As Object, e As EventArgs) Handles ButtonX33.Click
        profilesettings1.comdaily = daycom.Value
        savesettings(profilesettings1, profile)
        updaterec()
    End Sub

    ''' <summary>
    ''' The time offset shown beside the button is set on its page of the global settings.
    ''' </summary>
    Private Sub ButtonX32_Click(sender As Object, e As EventArgs) Handles ButtonX32.Click
        appsettings.SideNavItem4.Checked = True
        appsettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' A bet placed outside LANTAVAN, recorded for its system's series (manualbet).
    ''' </summary>
    Private Sub ButtonItem18_Click(sender As Object, e As EventArgs) Handles ButtonItem18.Click
        manualbet.ShowDialog()
    End Sub

    ''' <summary>
    ''' The market grid shows its note until LANTAVAN is connected, then the waiting note until the
    ''' market's runners arrive.
    ''' </summary>
    Private Sub marketdata_Paint(sender As Object, e As PaintEventArgs) Handles marketdata.Paint
        marketdatasplash.Visible = Not con
        waiting.Visible = con And marketdata.RowCount = 0
    End Sub

    Dim record2profitfont As New Font("Arial", 9, FontStyle.Bold)
    ''' <summary>
    ''' As report.record2_CellFormatting: profit by its sign, systems without settled bets greyed.
    ''' </summary>
    Private Sub record2_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles record2.CellFormatting
        Try
            If e.ColumnIndex = record2.Columns("Profit").Index Then
                If e.Value > 0 Then
                    e.CellStyle.ForeColor = Color.Navy
                ElseIf e.Value = 0 Then
                    e.CellStyle.ForeColor = Color.Black
                Else
                    e.CellStyle.ForeColor = Color.Maroon
                End If
                e.CellStyle.Font = record2profitfont
            End If
            If e.ColumnIndex = record2.Columns("No. Of Bets").Index Then
                record2.Rows(e.RowIndex).DefaultCellStyle.BackColor = If(e.Value = 0, Color.Gainsboro, Color.White)
            End If
        Catch
        End Try
    End Sub

End Class
