Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

''' <summary>
''' The betting loop of the main screen: the Betfair (connection) and Betdaq (connection2)
''' switches connect to the host, comtimer follows the races and places the systems' bets each
''' second, and BackgroundWorker1 looks for the results of the bets still awaiting one.
''' </summary>
Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set while a tick runs, so a tick reached again through DoEvents returns at once.
    ''' </summary>
    Private ticking As Boolean = False

    Private Sub connection_ValueChanged(sender As Object, e As EventArgs) Handles connection.ValueChanged
        connectgruss(connection, 0, connection2)
    End Sub

    Private Sub connection2_ValueChanged(sender As Object, e As EventArgs) Handles connection2.ValueChanged
        connectgruss(connection2, 1, connection)
    End Sub

    ''' <summary>
    ''' Switched on, connects to the host of one exchange (whichgruss 0 Betfair, 1 Betdaq) through
    ''' checkgruss, which also starts the session clock, then starts comtimer and loads today's
    ''' races. Only one exchange is connected at a time. Switched off, the connection ends.
    ''' </summary>
    Private Sub connectgruss(switch As SwitchButton, exchange As Integer, other As SwitchButton)
        If switch.Value = False Then
            If con And whichgruss = exchange Then
                comtimer.Stop()
                con = False
                ba = New Object
                sessionstarttime = "00:00:00"
                connectiontext.BackColor = Color.Red
                connectiontext.ForeColor = Color.Black
                betlabel.Text = "Connection - OFF"
                winlabel.Text = "Win Market - OFF"
                placelabel.Text = "Place Market - OFF"
                extraplacelabel.Text = "Extra Market - OFF"
                savelog("LANTAVAN - Gruss Disconnected")
            End If
            Exit Sub
        End If

        other.Value = False
        whichgruss = exchange
        con = checkgruss()
        If con = False Then
            switch.Value = False
            connectiontext.BackColor = Color.Red
            connectiontext.ForeColor = Color.Black
            Exit Sub
        End If
        comtimer.Start()
        connectiontext.BackColor = Color.Green
        connectiontext.ForeColor = Color.White
        savelog("LANTAVAN - Gruss Connected - Version " & ba.baVersion)
        doingintelrefresh = False
        loadallwin()
        mostrecentwin()
    End Sub

    ''' <summary>
    ''' Each second while connected: the session clock, the open market's prices, the systems'
    ''' selections and bets, the targets and stop losses, the move to the next race, the daily
    ''' checks and the results.
    ''' </summary>
    Private Sub comtimer_Tick(sender As Object, e As EventArgs) Handles comtimer.Tick
        If ticking Or con = False Then Exit Sub
        ticking = True
        Try
            calculatesessionlength()
            Try
                If whichgruss = 0 Then
                    getwindatabetfair()
                    getplacedatabetfair()
                    getextraplacedatabetfair()
                Else
                    getwindatabetdaq()
                    getplacedatabetdaq()
                    getextraplacedatabetdaq()
                End If
                Dim runners As Boolean = selectarray IsNot Nothing AndAlso selectarray(0) IsNot Nothing
                If runners Then
                    statscollection.recordsteamers()
                    loopinstructions.updateselections()
                    checksuitable.updatesuitable()
                    placethebets.checkplacebets()
                End If
                showmarketdata(runners)
            Catch ex As Exception
                savelog("Market Loop Error - " & ex.Message)
            End Try
            checksessionlimitreached()
            racelistmanagement.checkquick1()
            checkfordailyrefresh()
            checkfordailyglobalupdate()
            checkfordailyselections()
            checkclearselections()
            checkfordailyresume()
            autoschedulemodule.checkforautoschedule()
            greyhoundhunter.checkforautoscheduledogs()
            fetchingassumed.checkassumedresults()
            If con And Not BackgroundWorker1.IsBusy Then BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            savelog("Timer Loop Error - " & ex.Message)
        Finally
            ticking = False
        End Try
    End Sub

    ''' <summary>
    ''' The market grid: each runner's prices, and in each system's column a tick where the system
    ''' picks the runner or a + to add it.
    ''' </summary>
    Private Sub showmarketdata(runners As Boolean)
        Dim n As Integer = If(runners, selectarray.Length, 0)
        If marketdatatable.Rows.Count <> n Then
            marketdatatable.Rows.Clear()
            For i As Integer = 1 To n
                marketdatatable.Rows.Add(marketdatatable.NewRow)
            Next
        End If
        Dim suitable() As ArrayList = {suitable1, suitable2, suitable3, suitable4, suitable5, suitable6, suitable7, suitable8}
        For i As Integer = 0 To n - 1
            Dim row As DataRow = marketdatatable.Rows(i)
            row("Selection") = selectarray(i)
            row("Win") = backoddsarray(i)
            row("Win Lay") = layoddsarray(i)
            row("Place") = If(backoddsarray2 IsNot Nothing AndAlso i < backoddsarray2.Length, backoddsarray2(i), "")
            row("Place Lay") = If(layoddsarray2 IsNot Nothing AndAlso i < layoddsarray2.Length, layoddsarray2(i), "")
            row("Extra Place") = If(backoddsarray3 IsNot Nothing AndAlso i < backoddsarray3.Length, backoddsarray3(i), "")
            row("Extra Place Lay") = If(layoddsarray3 IsNot Nothing AndAlso i < layoddsarray3.Length, layoddsarray3(i), "")
            For s As Integer = 1 To 8
                row("S" & s) = If(suitable(s - 1).Contains(selectarray(i)), "✓", "+")
            Next
        Next
    End Sub

    ''' <summary>
    ''' When the worker found results, settles each bet awaiting one from what the host reports, as
    ''' fetchingassumed.checkassumedresults settles assumed results: void, cancelled and lapsed
    ''' bets by their status, others Won or Lost by their profit. A bet whose system's bet timer
    ''' has run out with no result is given the result its timer assumes.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If thereareresults = False Or con = False Then Exit Sub
        Dim outstanding As ArrayList = getoutstanding(New ArrayList, whichgruss)
        If outstanding.Count = 0 Then Exit Sub
        If whichgruss = 0 Then
            outstanding = getresultsbetfair(outstanding)
        Else
            outstanding = getresultsbetdaq(outstanding)
        End If
        For Each entry As String In outstanding
            Dim parts() As String = Split(entry, ",")
            If parts.Length > 4 Then
                If parts(8) = "V" Then
                    updateresult(parts(0), "VOID", parts(5), parts(6), parts(1), parts(3))
                ElseIf parts(8) = "C" Then
                    updateresult(parts(0), "CANCEL", parts(5), parts(6), parts(1), parts(3))
                ElseIf parts(8) = "L" Then
                    updateresult(parts(0), "LAPSE", parts(5), parts(6), parts(1), parts(3))
                Else
                    ' A back winner's price is its profit over its matched stake, plus one.
                    If parts(4) > 0 Then parts(5) = If(parts(7) = "B", Math.Round(parts(4) / parts(6) + 1, 2), Math.Round(CDbl(parts(5)), 2))
                    updateresult(parts(0), If(parts(4) >= 0, "Won", "Lost"), parts(5), parts(6), parts(1), parts(3))
                End If
            ElseIf checkforresults.checktimeandresultbackground(parts) Then
                updatetempresult(parts(0), If(systemsettings(parts(3)).bettimerassumewin, "Assume Won", "Assume Lost"), parts(1), parts(3))
            End If
        Next
        updaterec()
    End Sub

    ''' <summary>
    ''' The settings of a system by its name, System1 to System8.
    ''' </summary>
    Private Function systemsettings(name As String) As stakingvar
        Dim names() As String = {system1n, system2n, system3n, system4n, system5n, system6n, system7n, system8n}
        Dim i As Integer = Array.IndexOf(names, name)
        Return If(i < 0, New stakingvar, systemvariables(i + 1))
    End Function

    ''' <summary>
    ''' Same steps as switch 2 (mainscreen.SystemSwitches.vb), applied to system 1.
    ''' </summary>
    Private Sub switch1_ValueChanged(sender As Object, e As EventArgs) Handles switch1.ValueChanged
        If switch1.Value = False Then
            system1 = False
            If TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time").Hour = 11 Then resumerefresh1done = True
            system1status.Text = "OFF"
            savelog("System 1 Switched Off")
            system1l.BackgroundStyle.BackgroundImage = Nothing
            system1l.Invalidate()
        Else
            If Not isregistered Then
                customdia.desc.Text = "Please register the software if you wish to turn any of the Automated Systems on."
                customdia.ShowDialog()
                switch1.Value = False
                Exit Sub
            End If
            If con Then
                system1 = True
                resetsystem1()
                system1status.Text = "ON"
                savelog("System 1 Switched On")
                If system1variables.useteststake Then
                    system1l.BackgroundStyle.BackgroundImage = My.Resources.orange14
                    system1l.BackgroundStyle.BackgroundImagePosition = CType(3, DevComponents.DotNetBar.eStyleBackgroundImage)
                    system1l.Invalidate()
                Else
                    system1l.BackgroundStyle.BackgroundImage = Nothing
                    system1l.Invalidate()
                End If
            Else
                DevComponents.DotNetBar.ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Connect to Gruss before switching on the individual system", Nothing, 5000, CType(1, DevComponents.DotNetBar.eToastGlowColor), DevComponents.DotNetBar.eToastPosition.TopCenter)
                switch1.Value = False
                Application.DoEvents()
            End If
        End If

        updatestatuscolour(system1status, 0, True)
        masterstatusupdates.checkmasterstatus(system1, "System1")
    End Sub

    ''' <summary>
    ''' The Unlink button on a linked system's panel unlinks it: the system is its own master again,
    ''' its panel comes back and its stake follows its own series.
    ''' </summary>
    Private Sub unlink_Click(sender As Object, e As EventArgs) Handles ButtonX50.Click, ButtonX35.Click, ButtonX36.Click, ButtonX37.Click, ButtonX38.Click, ButtonX39.Click, ButtonX40.Click, ButtonX41.Click
        Dim name As String = "System" & (Array.IndexOf(New Object() {ButtonX50, ButtonX35, ButtonX36, ButtonX37, ButtonX38, ButtonX39, ButtonX40, ButtonX41}, sender) + 1)
        Dim settings As stakingvar = systemsettings(name)
        settings.mastersystem = name
        savelinked(name, name)
        setupinitiallinkdisplay()
        updatenextstakes(name, settings, settings.selectedplan, getflag(name), 0)
    End Sub

End Class
