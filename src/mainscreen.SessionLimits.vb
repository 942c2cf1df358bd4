' Checks eight betting systems against their per-session targets and stop losses, then checks the
' day-wide target and stop loss, and turns each system's on/off switch accordingly.
' checksessionlimitreached goes through systems 1 to 8 in order, and each system gets the same
' seven tests: a profit target (a fixed amount or a percentage of a starting figure), then
' consecutive-winner, winning-bet and bespoke count targets, then a profit stop loss and
' bespoke-count and consecutive-loser stops. When a test trips, it logs through savelog, turns
' switchN off, writes the status label and calls updatestatuscolour with 0 for targets or 1 for
' stops. If seriestargetdo or seriesstopdo is set, the switch is then turned straight back on with
' a toast. The day-wide limits run last and turn off every switch that is on, with no restart, so
' they override any restart made earlier in the same call. All inputs are shared form state: the
' systemN flags, the session counters, systemNvariables and profilesettings1.
Imports DevComponents.DotNetBar

Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the session counters and settings but writes none of them; only the switches and
    ''' labels change. A condition that stays true therefore trips again on every later call. The
    ''' switch test is what stops it from turning an already-off switch off again. Tests run in a
    ''' fixed order and each one sees the switch state left by the test before it. So after a
    ''' restart one system can trip several tests in a single call, and its label ends on whichever
    ''' tripped last.
    ''' </summary>
    Sub checksessionlimitreached()
        'checks for targets and stoplosses here for each system

#Region "System 1"
        'system 1
        'if system 1 have targets set then check every few secs / change on expired or if profit above value it is set to
        If system1variables.seriestarget = True Then
            ' Declared inside the If block, so it starts False on every call. Only one of the two
            ' branches below can set it, chosen by seriestargetfixed.
            Dim settargethit As Boolean = False


            ' True compares profit with the absolute amount in seriesfixtarget. False builds a
            ' threshold from seriespertarget as a percentage of system1sessionprofitatstart.
            If system1variables.seriestargetfixed = True Then

                ' The comparison is strict, so profit equal to the target does not trip it. With
                ' seriesfixtarget at 50, a profit of 50 leaves the switch alone and 50.01 trips
                ' it.
                If system1sessionprofit > system1variables.seriesfixtarget Then
                    ' Fixed branch result. The percent branch below is skipped entirely in this
                    ' case.
                    settargethit = True
                End If
            Else
                'percent
                If system1sessionprofit > ((system1sessionprofitatstart / 100) * system1variables.seriespertarget) Then
                    ' The threshold is (system1sessionprofitatstart / 100) * seriespertarget, and
                    ' VB's / always gives a Double. With a start of 150 and 10 percent, that is
                    ' 1.5 * 10 = 15, so profit must be above 15. A start of 0 makes the threshold
                    ' 0, so any positive profit trips. A negative start gives a negative
                    ' threshold; for example, -100 at 10 percent gives -10, so a profit of -5
                    ' would trip.
                    settargethit = True
                End If
            End If


            ' The profit target is not gated on the system1 flag. Only the log line below checks
            ' system1, so the switch handling still runs when system1 is False.
            If settargethit = True Then

                'checks if 1 by 1 method has reached its target
                If system1 = True Then
                    ' The log is written before the switch test. While profit stays over the line
                    ' and system1 is set, this line is logged on every call, even after the switch
                    ' has been turned off.
                    savelog("System 1 Target Hit - Targets = " & system1sessionprofit)
                End If
                ' Acts only on a switch that is on. A switch the user or an earlier test left off
                ' is not touched, and its label is not overwritten.
                If switch1.Value = True Then
                    ' Turned off first so the status label and colour describe the stop. Targets
                    ' pass 0 to updatestatuscolour and stops pass 1, and the third argument is
                    ' False in every call in this method.
                    switch1.Value = False
                    ' This text remains if seriestargetdo is False. Otherwise it is replaced a few
                    ' lines down.
                    system1status.Text = "TARGET HIT"
                    ' Colour is set only here, once. The later text change back to an ON state
                    ' does not call updatestatuscolour again.
                    updatestatuscolour(system1status, 0, False)
                    ' seriestargetdo controls the restart for all four system 1 target tests, not
                    ' only the profit one.
                    If system1variables.seriestargetdo = True Then

                        ' The switch ends the call on, but it has been set to False and then True
                        ' in this call. If a later system 1 test also trips in the same call, it
                        ' finds the switch on and turns it off again.
                        switch1.Value = True

                        ' DotNetBar toast on this form with no image, shown for 5000 milliseconds
                        ' at the top centre. Target and stop restarts both use the blue glow.
                        ToastNotification.Show(Me, "System 1 Method Immediately Switched Back ON as per Target Settings.",
                                               Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)


                        ' Only the restart is logged here; the hit itself was logged above under
                        ' the system1 flag.
                        savelog("System 1 Switched Back ON as per Target Settings.")
                        ' Replaces "TARGET HIT". The colour stays at whatever updatestatuscolour
                        ' set for index 0.
                        system1status.Text = "ON (TARGET)"


                    End If


                End If

            End If

        End If

        'system 1
        'live target section
        'system 1
        If system1variables.consectargetc = True And system1 = True Then
            ' Inclusive test, so with consectargetv at 3 a winning run of exactly 3 trips it.
            ' Unlike the bespoke test, there is no greater-than-zero guard, so a value of 0 trips
            ' on every call while consectargetc and system1 are set.
            If system1sessionwinrow >= system1variables.consectargetv Then
                'target hit
                If system1 = True Then
                    ' The outer condition already requires system1, so this inner test always
                    ' passes here.
                    savelog("System 1 Consecutive Winners Target Hit - Targets = " & system1sessionwinrow)
                End If
                ' If the profit target above restarted the switch in this same call, this test
                ' finds it on and runs the off/on sequence again. That writes a second log line
                ' and shows a second toast.
                If switch1.Value = True Then
                    switch1.Value = False
                    ' Same label as the profit target; only the log text tells the two apart.
                    system1status.Text = "TARGET HIT"
                    updatestatuscolour(system1status, 0, False)
                    ' Uses the target restart flag, not a separate one for consecutive winners.
                    If system1variables.seriestargetdo = True Then
                        switch1.Value = True
                        ToastNotification.Show(Me, "System 1 Method Immediately Switched Back ON as per Target Settings.",
                                            Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' The log text names the consecutive-winners test. It is the only per-test
                        ' difference in the restart path.
                        savelog("System 1 Switched Back ON as per Target Settings Following Consecutive Winners Target Being Reached.")
                        system1status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' Second count-based target. Like the consecutive test, it needs both its own enable flag
        ' and system1, and has no zero guard.
        If system1variables.winningbetstargetc = True And system1 = True Then
            ' Inclusive count test. With winningbetstargetv at 5, the fifth winner of the session
            ' trips it and every later call trips it as well.
            If system1sessionwinners >= system1variables.winningbetstargetv Then
                'target hit
                If system1 = True Then
                    ' Logs the winner count, not profit, as the figure after "Targets =".
                    savelog("System 1 Number of Winning Bets Target Hit - Targets = " & system1sessionwinners)
                End If
                ' Shares switch1 with the other tests, so whether it acts depends on what the
                ' earlier tests in this call left behind.
                If switch1.Value = True Then
                    switch1.Value = False
                    system1status.Text = "TARGET HIT"
                    updatestatuscolour(system1status, 0, False)
                    If system1variables.seriestargetdo = True Then
                        switch1.Value = True
                        ToastNotification.Show(Me, "System 1 Method Immediately Switched Back ON as per Target Settings.",
                                            Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Restart logged with the winning-bets wording. The toast text is the same
                        ' as for the other target tests.
                        savelog("System 1 Switched Back ON as per Target Settings Following Number of Winners Target Being Reached.")
                        system1status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' seriesxvalue > 0 lets 0 mean disabled. Without it, system1sessioncount >= 0 would hold
        ' on every call. VB's And evaluates all three operands; that has no side effects here.
        If system1variables.seriesxvaluecheck = True And system1 = True And system1variables.seriesxvalue > 0 Then
            ' With seriesxvalue at 20, the twentieth counted item of the session trips it. The
            ' value logged is system1sessioncount.
            If system1sessioncount >= system1variables.seriesxvalue Then
                'target hit
                If system1 = True Then
                    savelog("System 1 Bespoke Target Hit - Targets = " & system1sessioncount)
                End If
                ' As with the other targets, a switch already off is left off and only the log
                ' above repeats.
                If switch1.Value = True Then
                    switch1.Value = False
                    system1status.Text = "TARGET HIT"
                    updatestatuscolour(system1status, 0, False)
                    ' seriestargetdo again decides the restart, so the bespoke target cannot be
                    ' set to restart differently from the profit target.
                    If system1variables.seriestargetdo = True Then
                        switch1.Value = True
                        ToastNotification.Show(Me, "System 1 Method Immediately Switched Back ON as per Target Settings.",
                                            Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Last target test for system 1. After it, the stop tests can still turn
                        ' the switch off in the same call.
                        savelog("System 1 Switched Back ON as per Target Settings Following Bespoke Target Being Reached.")
                        system1status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If

        'system 1
        'stoploss
        If system1variables.seriesstop = True Then
            'if system 1 have stoploss set then check every few secs / change on expired or if loss above value it is set to
            '1 by 1

            Dim setstopishit As Boolean = False

            'if the stoploss is fixed then just use that, else work out percent
            If system1variables.seriesstopfixed = True Then
                'check if loss > stop loss value
                If system1sessionprofit < (-1 * system1variables.seriesfixstop) Then
                    ' Threshold is minus seriesfixstop with a strict <. With seriesfixstop at 40,
                    ' a profit of -40 does not trip and -40.01 does. A seriesfixstop of 0 trips on
                    ' any loss at all.
                    setstopishit = True
                End If
            Else
                'percent

                If system1sessionprofit < (-1 * ((system1sessionprofitatstart / 100) * system1variables.seriesperstop)) Then
                    ' Threshold is minus (start / 100 * seriesperstop). With a start of 200 and 25
                    ' percent, that is -(2 * 25) = -50, so profit must fall below -50. A start of
                    ' 0 gives 0, so any loss trips. Like the target, this check is not gated on
                    ' system1.
                    setstopishit = True
                End If
            End If


            'stop reached , so turn them off if settings want to
            If setstopishit = True Then
                'checks if 1 by 1 method has reached its stop
                If system1 = True Then
                    ' Logs the session profit, which is negative when this trips.
                    savelog("System 1 Stop Loss Hit - Stop Loss = " & system1sessionprofit)
                End If
                ' A target restart earlier in the same call leaves the switch on, so a stop can
                ' still trip right after it. The label then ends on a stop value.
                If switch1.Value = True Then
                    switch1.Value = False
                    ' Stop labels use index 1 for updatestatuscolour, set just below.
                    system1status.Text = "STOP LOSS"
                    updatestatuscolour(system1status, 1, False)
                    ' seriesstopdo controls the restart for all three system 1 stop tests,
                    ' separately from seriestargetdo.
                    If system1variables.seriesstopdo = True Then

                        ' Switch is back on at the end of the call. The stop condition is not
                        ' cleared, so the next call trips this stop again.
                        switch1.Value = True

                        'turn straight back on here


                        ToastNotification.Show(Me, "System 1 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                               Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)


                        ' Same restart log text for the profit stop and both count-based stops;
                        ' the hit log above tells them apart.
                        savelog("System 1 Switched Back ON as per Stop Loss Settings.")
                        ' Final label after a stop restart. The colour is the one set with index
                        ' 1.
                        system1status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
        'bespoke settings section

        'system 1
        'live stop section
        If system1variables.seriesxstopcheck = True And system1 = True And system1variables.seriesxstop > 0 Then
            ' Inclusive, and guarded by seriesxstop > 0 so that 0 disables it. With seriesxstop at
            ' 6, a system1sessionstop of 6 trips. Only the stop counter is compared, not profit.
            If system1sessionstop >= system1variables.seriesxstop Then
                'stop loss hit
                If system1 = True Then
                    ' The "Stop Loss =" value here is the count in system1sessionstop, not money.
                    savelog("System 1 Bespoke Stop Loss Hit - Stop Loss = " & system1sessionstop)
                End If
                ' Off-then-on handling matches the profit stop. It can run again in the same call
                ' if the profit stop already restarted the switch.
                If switch1.Value = True Then
                    switch1.Value = False
                    system1status.Text = "STOP LOSS"
                    updatestatuscolour(system1status, 1, False)
                    If system1variables.seriesstopdo = True Then
                        switch1.Value = True
                        ToastNotification.Show(Me, "System 1 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                               Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Restart log matches the profit-stop wording exactly.
                        savelog("System 1 Switched Back ON as per Stop Loss Settings.")
                        system1status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
        ' No zero guard. A consecstopv of 0 trips on every call while consecstopc and system1 are
        ' set.
        If system1variables.consecstopc = True And system1 = True Then
            ' With consecstopv at 4, a losing run of 4 trips, and so does every call after it
            ' until the run counter changes elsewhere.
            If system1sessionloserow >= system1variables.consecstopv Then
                'stop loss hit
                If system1 = True Then
                    ' Logs the length of the losing run.
                    savelog("System 1 Consecutive Losing Run Stop Loss Hit - Stop Loss = " & system1sessionloserow)
                End If
                ' Last test for system 1. Whatever state it leaves switch1 in is the state the
                ' day-wide checks at the end of the method start from.
                If switch1.Value = True Then
                    switch1.Value = False
                    system1status.Text = "STOP LOSS"
                    updatestatuscolour(system1status, 1, False)
                    ' The same seriesstopdo flag as the other two stop tests.
                    If system1variables.seriesstopdo = True Then
                        switch1.Value = True
                        ToastNotification.Show(Me, "System 1 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                               Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 1 Switched Back ON as per Stop Loss Settings.")
                        ' If this restart runs, switch1 is on when the day-wide checks start and
                        ' can still be turned off there.
                        system1status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
#End Region

#Region "System 2"

        'system 2

        'system 2
        'if system 2 have targets set then check every few secs / change on expired or if profit above value it is set to
        If system2variables.seriestarget = True Then
            ' System 2 repeats the system 1 sequence, using system2variables, system2 session
            ' counters, switch2 and system2status.
            Dim settargethit As Boolean = False


            ' Fixed amount versus percentage, as for system 1, but read from system2variables.
            If system2variables.seriestargetfixed = True Then

                ' Strict comparison. With seriesfixtarget at 100, a system2 profit of exactly 100
                ' does not trip it.
                If system2sessionprofit > system2variables.seriesfixtarget Then
                    ' Set in the fixed branch only.
                    settargethit = True
                End If
            Else
                'percent
                If system2sessionprofit > ((system2sessionprofitatstart / 100) * system2variables.seriespertarget) Then
                    ' Percent threshold. With a start of 80 and 25 percent, that is 0.8 * 25 = 20,
                    ' so profit must be above 20.
                    settargethit = True
                End If
            End If


            ' Runs whether or not system2 is set; that flag controls only the log line below.
            If settargethit = True Then

                'checks if 1 by 1 method has reached its target
                If system2 = True Then
                    ' Repeats on every call while the target holds and system2 is set.
                    savelog("System 2 Target Hit - Targets = " & system2sessionprofit)
                End If
                ' A switch that is already off is left alone, so repeated trips only add log
                ' lines.
                If switch2.Value = True Then
                    switch2.Value = False
                    system2status.Text = "TARGET HIT"
                    ' Index 0 marks a target state for system2status.
                    updatestatuscolour(system2status, 0, False)
                    ' system2variables.seriestargetdo decides the restart for all four system 2
                    ' target tests.
                    If system2variables.seriestargetdo = True Then
                        ' Turns switch2 back on in the same call it was turned off.
                        switch2.Value = True
                        ToastNotification.Show(Me, "System 2 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 2 Switched Back ON as per Target Settings.")
                        ' Label text after restart; the colour from index 0 is kept.
                        system2status.Text = "ON (TARGET)"
                    End If
                End If

            End If
        End If

        'system 2
        'live target section
        If system2variables.consectargetc = True And system2 = True Then
            ' Inclusive, with no zero guard. A consectargetv of 0 for system 2 trips whenever
            ' consectargetc and system2 are set.
            If system2sessionwinrow >= system2variables.consectargetv Then
                'target hit
                If system2 = True Then
                    ' The inner system2 test always passes because the outer condition needs it.
                    savelog("System 2 Consecutive Winners Target Hit - Targets = " & system2sessionwinrow)
                End If
                ' The profit target above may already have restarted switch2 this call, so this
                ' test can turn it off and on again.
                If switch2.Value = True Then
                    switch2.Value = False
                    system2status.Text = "TARGET HIT"
                    updatestatuscolour(system2status, 0, False)
                    ' Target restart flag, shared with the profit target.
                    If system2variables.seriestargetdo = True Then
                        switch2.Value = True
                        ToastNotification.Show(Me, "System 2 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Consecutive-winners restart log for system 2.
                        savelog("System 2 Switched Back ON as per Target Settings Following Consecutive Winners Target Being Reached.")
                        system2status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' Needs winningbetstargetc and system2.
        If system2variables.winningbetstargetc = True And system2 = True Then
            ' Inclusive count of winners. A winningbetstargetv of 0 trips on any call while
            ' enabled.
            If system2sessionwinners >= system2variables.winningbetstargetv Then
                'target hit
                If system2 = True Then
                    ' Logs system2sessionwinners.
                    savelog("System 2 Number of Winning Bets Target Hit - Targets = " & system2sessionwinners)
                End If
                ' Same switch2 gate as the other tests.
                If switch2.Value = True Then
                    switch2.Value = False
                    system2status.Text = "TARGET HIT"
                    updatestatuscolour(system2status, 0, False)
                    ' seriestargetdo restart.
                    If system2variables.seriestargetdo = True Then
                        switch2.Value = True
                        ToastNotification.Show(Me, "System 2 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Winning-bets restart log.
                        savelog("System 2 Switched Back ON as per Target Settings Following Number of Winners Target Being Reached.")
                        system2status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' The seriesxvalue > 0 guard makes 0 mean disabled for system 2's bespoke target.
        If system2variables.seriesxvaluecheck = True And system2 = True And system2variables.seriesxvalue > 0 Then
            ' With seriesxvalue at 12, a system2sessioncount of 12 trips it.
            If system2sessioncount >= system2variables.seriesxvalue Then
                'target hit
                If system2 = True Then
                    ' Logs the count.
                    savelog("System 2 Bespoke Target Hit - Targets = " & system2sessioncount)
                End If
                ' Acts only when switch2 is on.
                If switch2.Value = True Then
                    switch2.Value = False
                    system2status.Text = "TARGET HIT"
                    updatestatuscolour(system2status, 0, False)
                    ' Bespoke target restarts use the same flag.
                    If system2variables.seriestargetdo = True Then
                        switch2.Value = True
                        ToastNotification.Show(Me, "System 2 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Last target restart log for system 2.
                        savelog("System 2 Switched Back ON as per Target Settings Following Bespoke Target Being Reached.")
                        system2status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If

        'stoploss
        If system2variables.seriesstop = True Then
            'if system 2 have stoploss set then check every few secs / change on expired or if loss above value it is set to
            '1 by 1

            Dim setstopishit As Boolean = False

            'if the stoploss is fixed then just use that, else work out percent
            If system2variables.seriesstopfixed = True Then
                'check if loss > stop loss value
                If system2sessionprofit < (-1 * system2variables.seriesfixstop) Then
                    ' Strict: with seriesfixstop at 30, profit must drop below -30.
                    setstopishit = True
                End If
            Else
                'percent

                If system2sessionprofit < (-1 * ((system2sessionprofitatstart / 100) * system2variables.seriesperstop)) Then
                    ' Start 500 at 10 percent gives -(5 * 10) = -50 as the threshold.
                    setstopishit = True
                End If
            End If


            'stop reached , so turn them off if settings want to
            If setstopishit = True Then
                'checks if 1 by 1 method has reached its stop
                If system2 = True Then
                    ' Logs system2sessionprofit when the stop trips.
                    savelog("System 2 Stop Loss Hit - Stop Loss = " & system2sessionprofit)
                End If

                ' A target restart in this call leaves switch2 on, so this stop can still turn it
                ' off.
                If switch2.Value = True Then
                    switch2.Value = False
                    ' Stop label; index 1 below.
                    system2status.Text = "STOP LOSS"
                    updatestatuscolour(system2status, 1, False)
                    ' seriesstopdo restart for system 2 stops.
                    If system2variables.seriesstopdo = True Then
                        ' Switch2 returns on; the next call trips again while the loss persists.
                        switch2.Value = True
                        ToastNotification.Show(Me, "System 2 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 2 Switched Back ON as per Stop Loss Settings.")
                        ' Post-restart stop label.
                        system2status.Text = "ON (STOP)"
                    End If
                End If

            End If
        End If

        'bespoke settings section

        'system 2
        'live stop section
        If system2variables.seriesxstopcheck = True And system2 = True And system2variables.seriesxstop > 0 Then
            ' Inclusive, guarded so a seriesxstop of 0 disables it.
            If system2sessionstop >= system2variables.seriesxstop Then
                'stop loss hit
                If system2 = True Then
                    ' Logs the stop counter, not profit.
                    savelog("System 2 Bespoke Stop Loss Hit - Stop Loss = " & system2sessionstop)
                End If
                ' Same switch2 gate.
                If switch2.Value = True Then
                    switch2.Value = False
                    system2status.Text = "STOP LOSS"
                    updatestatuscolour(system2status, 1, False)
                    ' seriesstopdo again.
                    If system2variables.seriesstopdo = True Then
                        switch2.Value = True
                        ToastNotification.Show(Me, "System 2 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Same restart text as the profit stop.
                        savelog("System 2 Switched Back ON as per Stop Loss Settings.")
                        system2status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
        ' No zero guard on consecstopv for system 2.
        If system2variables.consecstopc = True And system2 = True Then
            ' With consecstopv at 5, a losing run of 5 trips.
            If system2sessionloserow >= system2variables.consecstopv Then
                'stop loss hit
                If system2 = True Then
                    ' Logs the run length.
                    savelog("System 2 Consecutive Losing Run Stop Loss Hit - Stop Loss = " & system2sessionloserow)
                End If
                ' Last system 2 test before system 3 begins.
                If switch2.Value = True Then
                    switch2.Value = False
                    system2status.Text = "STOP LOSS"
                    updatestatuscolour(system2status, 1, False)
                    ' seriesstopdo restart.
                    If system2variables.seriesstopdo = True Then
                        switch2.Value = True
                        ToastNotification.Show(Me, "System 2 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 2 Switched Back ON as per Stop Loss Settings.")
                        ' Switch2 may still be turned off by the day-wide checks at the end.
                        system2status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
#End Region

#Region "System 3"

        'system 3

        'system 3
        'if system 3 have targets set then check every few secs / change on expired or if profit above value it is set to
        If system3variables.seriestarget = True Then
            ' System 3 block; same structure, with system3variables, switch3 and system3status.
            Dim settargethit As Boolean = False


            ' Fixed or percent target, chosen per system.
            If system3variables.seriestargetfixed = True Then

                ' Strict >. A fixed target of 25 needs profit of at least 25.01.
                If system3sessionprofit > system3variables.seriesfixtarget Then
                    ' Fixed branch flag.
                    settargethit = True
                End If
            Else
                'percent
                If system3sessionprofit > ((system3sessionprofitatstart / 100) * system3variables.seriespertarget) Then
                    ' Start 40 at 50 percent gives 0.4 * 50 = 20.
                    settargethit = True
                End If
            End If


            ' Not gated on system3; only the log is.
            If settargethit = True Then

                'checks if 1 by 1 method has reached its target
                If system3 = True Then
                    ' Repeats per call while it holds.
                    savelog("System 3 Target Hit - Targets = " & system3sessionprofit)
                End If
                ' Already-off switches are skipped.
                If switch3.Value = True Then
                    switch3.Value = False
                    system3status.Text = "TARGET HIT"
                    ' Target colour index.
                    updatestatuscolour(system3status, 0, False)
                    ' Restart governed by system3variables.seriestargetdo.
                    If system3variables.seriestargetdo = True Then
                        ' Back on within this call.
                        switch3.Value = True
                        ToastNotification.Show(Me, "System 3 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 3 Switched Back ON as per Target Settings.")
                        ' Label after restart.
                        system3status.Text = "ON (TARGET)"
                    End If
                End If

            End If
        End If

        'system 3
        'live target section
        If system3variables.consectargetc = True And system3 = True Then
            ' Inclusive, with no zero guard.
            If system3sessionwinrow >= system3variables.consectargetv Then
                'target hit
                If system3 = True Then
                    ' Always runs here because the outer condition checks system3.
                    savelog("System 3 Consecutive Winners Target Hit - Targets = " & system3sessionwinrow)
                End If
                ' Can act again after a restart in this same call.
                If switch3.Value = True Then
                    switch3.Value = False
                    system3status.Text = "TARGET HIT"
                    updatestatuscolour(system3status, 0, False)
                    ' Target restart flag.
                    If system3variables.seriestargetdo = True Then
                        switch3.Value = True
                        ToastNotification.Show(Me, "System 3 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Consecutive-winners restart log.
                        savelog("System 3 Switched Back ON as per Target Settings Following Consecutive Winners Target Being Reached.")
                        system3status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' Winning-bets target for system 3.
        If system3variables.winningbetstargetc = True And system3 = True Then
            ' Inclusive; reaching the value trips it.
            If system3sessionwinners >= system3variables.winningbetstargetv Then
                'target hit
                If system3 = True Then
                    ' Logs the winner count.
                    savelog("System 3 Number of Winning Bets Target Hit - Targets = " & system3sessionwinners)
                End If
                ' switch3 gate.
                If switch3.Value = True Then
                    switch3.Value = False
                    system3status.Text = "TARGET HIT"
                    updatestatuscolour(system3status, 0, False)
                    ' Same restart flag as the other targets.
                    If system3variables.seriestargetdo = True Then
                        switch3.Value = True
                        ToastNotification.Show(Me, "System 3 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Restart log.
                        savelog("System 3 Switched Back ON as per Target Settings Following Number of Winners Target Being Reached.")
                        system3status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' Zero means disabled through the > 0 guard.
        If system3variables.seriesxvaluecheck = True And system3 = True And system3variables.seriesxvalue > 0 Then
            ' A seriesxvalue of 8 trips once system3sessioncount reaches 8.
            If system3sessioncount >= system3variables.seriesxvalue Then
                'target hit
                If system3 = True Then
                    ' Count logged.
                    savelog("System 3 Bespoke Target Hit - Targets = " & system3sessioncount)
                End If
                ' switch3 gate.
                If switch3.Value = True Then
                    switch3.Value = False
                    system3status.Text = "TARGET HIT"
                    updatestatuscolour(system3status, 0, False)
                    ' Target restart.
                    If system3variables.seriestargetdo = True Then
                        switch3.Value = True
                        ToastNotification.Show(Me, "System 3 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Bespoke target restart log.
                        savelog("System 3 Switched Back ON as per Target Settings Following Bespoke Target Being Reached.")
                        system3status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If

        'stoploss
        If system3variables.seriesstop = True Then
            'if system 3 have stoploss set then check every few secs / change on expired or if loss above value it is set to
            '1 by 1

            Dim setstopishit As Boolean = False

            'if the stoploss is fixed then just use that, else work out percent
            If system3variables.seriesstopfixed = True Then
                'check if loss > stop loss value
                If system3sessionprofit < (-1 * system3variables.seriesfixstop) Then
                    ' Fixed stop: minus seriesfixstop, strict.
                    setstopishit = True
                End If
            Else
                'percent

                If system3sessionprofit < (-1 * ((system3sessionprofitatstart / 100) * system3variables.seriesperstop)) Then
                    ' Start 300 at 20 percent gives a threshold of -60.
                    setstopishit = True
                End If
            End If


            'stop reached , so turn them off if settings want to
            If setstopishit = True Then
                'checks if 1 by 1 method has reached its stop
                If system3 = True Then
                    ' Profit logged.
                    savelog("System 3 Stop Loss Hit - Stop Loss = " & system3sessionprofit)
                End If

                ' A target restart earlier this call does not prevent this stop.
                If switch3.Value = True Then
                    switch3.Value = False
                    ' Stop label.
                    system3status.Text = "STOP LOSS"
                    updatestatuscolour(system3status, 1, False)
                    ' seriesstopdo for system 3.
                    If system3variables.seriesstopdo = True Then
                        ' Switch3 restored.
                        switch3.Value = True
                        ToastNotification.Show(Me, "System 3 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 3 Switched Back ON as per Stop Loss Settings.")
                        ' Restart label.
                        system3status.Text = "ON (STOP)"
                    End If
                End If

            End If
        End If

        'bespoke settings section

        'system 3
        'live stop section
        If system3variables.seriesxstopcheck = True And system3 = True And system3variables.seriesxstop > 0 Then
            ' Inclusive bespoke stop, disabled at 0.
            If system3sessionstop >= system3variables.seriesxstop Then
                'stop loss hit
                If system3 = True Then
                    ' Counter logged.
                    savelog("System 3 Bespoke Stop Loss Hit - Stop Loss = " & system3sessionstop)
                End If
                ' switch3 gate.
                If switch3.Value = True Then
                    switch3.Value = False
                    system3status.Text = "STOP LOSS"
                    updatestatuscolour(system3status, 1, False)
                    ' Stop restart flag.
                    If system3variables.seriesstopdo = True Then
                        switch3.Value = True
                        ToastNotification.Show(Me, "System 3 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Restart log.
                        savelog("System 3 Switched Back ON as per Stop Loss Settings.")
                        system3status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
        ' No zero guard.
        If system3variables.consecstopc = True And system3 = True Then
            ' A run equal to consecstopv trips.
            If system3sessionloserow >= system3variables.consecstopv Then
                'stop loss hit
                If system3 = True Then
                    ' Run length logged.
                    savelog("System 3 Consecutive Losing Run Stop Loss Hit - Stop Loss = " & system3sessionloserow)
                End If
                ' Final system 3 test.
                If switch3.Value = True Then
                    switch3.Value = False
                    system3status.Text = "STOP LOSS"
                    updatestatuscolour(system3status, 1, False)
                    ' Stop restart flag.
                    If system3variables.seriesstopdo = True Then
                        switch3.Value = True
                        ToastNotification.Show(Me, "System 3 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 3 Switched Back ON as per Stop Loss Settings.")
                        ' Day-wide checks can still override this.
                        system3status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If

#End Region

#Region "System 4"
        'system 4

        'system 4
        'if system 4 have targets set then check every few secs / change on expired or if profit above value it is set to
        If system4variables.seriestarget = True Then
            ' System 4 block, with system4variables, switch4 and system4status.
            Dim settargethit As Boolean = False


            ' Chooses fixed or percent.
            If system4variables.seriestargetfixed = True Then

                ' Strict: equal to the fixed target does not trip.
                If system4sessionprofit > system4variables.seriesfixtarget Then
                    ' Fixed result.
                    settargethit = True
                End If
            Else
                'percent
                If system4sessionprofit > ((system4sessionprofitatstart / 100) * system4variables.seriespertarget) Then
                    ' Start 1000 at 5 percent gives 10 * 5 = 50.
                    settargethit = True
                End If
            End If


            ' Switch handling does not depend on system4; the log does.
            If settargethit = True Then

                'checks if 1 by 1 method has reached its target
                If system4 = True Then
                    ' Logged while the condition holds.
                    savelog("System 4 Target Hit - Targets = " & system4sessionprofit)
                End If
                ' Skipped if switch4 is off.
                If switch4.Value = True Then
                    switch4.Value = False
                    system4status.Text = "TARGET HIT"
                    ' Index 0 for targets.
                    updatestatuscolour(system4status, 0, False)
                    ' seriestargetdo for system 4.
                    If system4variables.seriestargetdo = True Then
                        ' Restored on.
                        switch4.Value = True
                        ToastNotification.Show(Me, "System 4 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 4 Switched Back ON as per Target Settings.")
                        ' Post-restart label.
                        system4status.Text = "ON (TARGET)"
                    End If
                End If

            End If
        End If

        'system 4
        'live target section
        If system4variables.consectargetc = True And system4 = True Then
            ' Inclusive consecutive-winner test with no zero guard.
            If system4sessionwinrow >= system4variables.consectargetv Then
                'target hit
                If system4 = True Then
                    ' Always passes inside this block.
                    savelog("System 4 Consecutive Winners Target Hit - Targets = " & system4sessionwinrow)
                End If
                ' May run after a restart in the same call.
                If switch4.Value = True Then
                    switch4.Value = False
                    system4status.Text = "TARGET HIT"
                    updatestatuscolour(system4status, 0, False)
                    ' Target restart.
                    If system4variables.seriestargetdo = True Then
                        switch4.Value = True
                        ToastNotification.Show(Me, "System 4 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Restart log.
                        savelog("System 4 Switched Back ON as per Target Settings Following Consecutive Winners Target Being Reached.")
                        system4status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' Winning-bets target, system 4.
        If system4variables.winningbetstargetc = True And system4 = True Then
            ' Inclusive count.
            If system4sessionwinners >= system4variables.winningbetstargetv Then
                'target hit
                If system4 = True Then
                    ' Winner count logged.
                    savelog("System 4 Number of Winning Bets Target Hit - Targets = " & system4sessionwinners)
                End If
                ' switch4 gate.
                If switch4.Value = True Then
                    switch4.Value = False
                    system4status.Text = "TARGET HIT"
                    updatestatuscolour(system4status, 0, False)
                    ' Target restart.
                    If system4variables.seriestargetdo = True Then
                        switch4.Value = True
                        ToastNotification.Show(Me, "System 4 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Restart log.
                        savelog("System 4 Switched Back ON as per Target Settings Following Number of Winners Target Being Reached.")
                        system4status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' The > 0 guard disables it at zero.
        If system4variables.seriesxvaluecheck = True And system4 = True And system4variables.seriesxvalue > 0 Then
            ' With seriesxvalue at 15, a count of 15 trips.
            If system4sessioncount >= system4variables.seriesxvalue Then
                'target hit
                If system4 = True Then
                    ' Count logged.
                    savelog("System 4 Bespoke Target Hit - Targets = " & system4sessioncount)
                End If
                ' switch4 gate.
                If switch4.Value = True Then
                    switch4.Value = False
                    system4status.Text = "TARGET HIT"
                    updatestatuscolour(system4status, 0, False)
                    ' Target restart.
                    If system4variables.seriestargetdo = True Then
                        switch4.Value = True
                        ToastNotification.Show(Me, "System 4 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Bespoke restart log.
                        savelog("System 4 Switched Back ON as per Target Settings Following Bespoke Target Being Reached.")
                        system4status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If

        'stoploss
        If system4variables.seriesstop = True Then
            'if system 4 have stoploss set then check every few secs / change on expired or if loss above value it is set to
            '1 by 1

            Dim setstopishit As Boolean = False

            'if the stoploss is fixed then just use that, else work out percent
            If system4variables.seriesstopfixed = True Then
                'check if loss > stop loss value
                If system4sessionprofit < (-1 * system4variables.seriesfixstop) Then
                    ' Strict fixed stop.
                    setstopishit = True
                End If
            Else
                'percent

                If system4sessionprofit < (-1 * ((system4sessionprofitatstart / 100) * system4variables.seriesperstop)) Then
                    ' Start 400 at 15 percent gives -(4 * 15) = -60.
                    setstopishit = True
                End If
            End If


            'stop reached , so turn them off if settings want to
            If setstopishit = True Then
                'checks if 1 by 1 method has reached its stop
                If system4 = True Then
                    ' Profit logged.
                    savelog("System 4 Stop Loss Hit - Stop Loss = " & system4sessionprofit)
                End If

                ' Can follow a target restart in this call.
                If switch4.Value = True Then
                    switch4.Value = False
                    ' Stop label.
                    system4status.Text = "STOP LOSS"
                    updatestatuscolour(system4status, 1, False)
                    ' seriesstopdo for system 4.
                    If system4variables.seriesstopdo = True Then
                        ' Switch4 restored.
                        switch4.Value = True
                        ToastNotification.Show(Me, "System 4 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 4 Switched Back ON as per Stop Loss Settings.")
                        ' Restart label.
                        system4status.Text = "ON (STOP)"
                    End If
                End If

            End If
        End If

        'bespoke settings section

        'system 4
        'live stop section
        If system4variables.seriesxstopcheck = True And system4 = True And system4variables.seriesxstop > 0 Then
            ' Inclusive bespoke stop, zero disables.
            If system4sessionstop >= system4variables.seriesxstop Then
                'stop loss hit
                If system4 = True Then
                    ' Stop counter logged.
                    savelog("System 4 Bespoke Stop Loss Hit - Stop Loss = " & system4sessionstop)
                End If
                ' switch4 gate.
                If switch4.Value = True Then
                    switch4.Value = False
                    system4status.Text = "STOP LOSS"
                    updatestatuscolour(system4status, 1, False)
                    ' Stop restart.
                    If system4variables.seriesstopdo = True Then
                        switch4.Value = True
                        ToastNotification.Show(Me, "System 4 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Restart log.
                        savelog("System 4 Switched Back ON as per Stop Loss Settings.")
                        system4status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
        ' No zero guard.
        If system4variables.consecstopc = True And system4 = True Then
            ' Run length at or above consecstopv trips.
            If system4sessionloserow >= system4variables.consecstopv Then
                'stop loss hit
                If system4 = True Then
                    ' Run logged.
                    savelog("System 4 Consecutive Losing Run Stop Loss Hit - Stop Loss = " & system4sessionloserow)
                End If
                ' Last system 4 test.
                If switch4.Value = True Then
                    switch4.Value = False
                    system4status.Text = "STOP LOSS"
                    updatestatuscolour(system4status, 1, False)
                    ' Stop restart.
                    If system4variables.seriesstopdo = True Then
                        switch4.Value = True
                        ToastNotification.Show(Me, "System 4 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 4 Switched Back ON as per Stop Loss Settings.")
                        ' May still be cleared by the day-wide checks.
                        system4status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
#End Region

#Region "System 5"
        'system 5

        'system 5
        'if system 5 have targets set then check every few secs / change on expired or if profit above value it is set to
        If system5variables.seriestarget = True Then
            ' System 5 block, with system5variables, switch5 and system5status.
            Dim settargethit As Boolean = False


            ' Fixed or percent.
            If system5variables.seriestargetfixed = True Then

                ' Strict >.
                If system5sessionprofit > system5variables.seriesfixtarget Then
                    ' Fixed branch.
                    settargethit = True
                End If
            Else
                'percent
                If system5sessionprofit > ((system5sessionprofitatstart / 100) * system5variables.seriespertarget) Then
                    ' Start 60 at 50 percent gives 30.
                    settargethit = True
                End If
            End If


            ' Not gated on system5.
            If settargethit = True Then

                'checks if 1 by 1 method has reached its target
                If system5 = True Then
                    ' Repeats per call.
                    savelog("System 5 Target Hit - Targets = " & system5sessionprofit)
                End If
                ' switch5 gate.
                If switch5.Value = True Then
                    switch5.Value = False
                    system5status.Text = "TARGET HIT"
                    ' Target colour.
                    updatestatuscolour(system5status, 0, False)
                    ' seriestargetdo for system 5.
                    If system5variables.seriestargetdo = True Then
                        ' Back on.
                        switch5.Value = True
                        ToastNotification.Show(Me, "System 5 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 5 Switched Back ON as per Target Settings.")
                        ' Label.
                        system5status.Text = "ON (TARGET)"
                    End If
                End If

            End If
        End If

        'system 5
        'live target section
        If system5variables.consectargetc = True And system5 = True Then
            ' Inclusive, no zero guard.
            If system5sessionwinrow >= system5variables.consectargetv Then
                'target hit
                If system5 = True Then
                    ' Always true here.
                    savelog("System 5 Consecutive Winners Target Hit - Targets = " & system5sessionwinrow)
                End If
                ' Can repeat after restart.
                If switch5.Value = True Then
                    switch5.Value = False
                    system5status.Text = "TARGET HIT"
                    updatestatuscolour(system5status, 0, False)
                    ' Target restart.
                    If system5variables.seriestargetdo = True Then
                        switch5.Value = True
                        ToastNotification.Show(Me, "System 5 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Restart log.
                        savelog("System 5 Switched Back ON as per Target Settings Following Consecutive Winners Target Being Reached.")
                        system5status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' Winning-bets target.
        If system5variables.winningbetstargetc = True And system5 = True Then
            ' Inclusive.
            If system5sessionwinners >= system5variables.winningbetstargetv Then
                'target hit
                If system5 = True Then
                    ' Count logged.
                    savelog("System 5 Number of Winning Bets Target Hit - Targets = " & system5sessionwinners)
                End If
                ' switch5 gate.
                If switch5.Value = True Then
                    switch5.Value = False
                    system5status.Text = "TARGET HIT"
                    updatestatuscolour(system5status, 0, False)
                    ' Target restart.
                    If system5variables.seriestargetdo = True Then
                        switch5.Value = True
                        ToastNotification.Show(Me, "System 5 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Restart log.
                        savelog("System 5 Switched Back ON as per Target Settings Following Number of Winners Target Being Reached.")
                        system5status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' > 0 guard.
        If system5variables.seriesxvaluecheck = True And system5 = True And system5variables.seriesxvalue > 0 Then
            ' Count reaching seriesxvalue trips.
            If system5sessioncount >= system5variables.seriesxvalue Then
                'target hit
                If system5 = True Then
                    ' Count logged.
                    savelog("System 5 Bespoke Target Hit - Targets = " & system5sessioncount)
                End If
                ' switch5 gate.
                If switch5.Value = True Then
                    switch5.Value = False
                    system5status.Text = "TARGET HIT"
                    updatestatuscolour(system5status, 0, False)
                    ' Target restart.
                    If system5variables.seriestargetdo = True Then
                        switch5.Value = True
                        ToastNotification.Show(Me, "System 5 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Restart log.
                        savelog("System 5 Switched Back ON as per Target Settings Following Bespoke Target Being Reached.")
                        system5status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        'stoploss
        If system5variables.seriesstop = True Then
            'if system 5 have stoploss set then check every few secs / change on expired or if loss above value it is set to
            '1 by 1

            Dim setstopishit As Boolean = False

            'if the stoploss is fixed then just use that, else work out percent
            If system5variables.seriesstopfixed = True Then
                'check if loss > stop loss value
                If system5sessionprofit < (-1 * system5variables.seriesfixstop) Then
                    ' Strict fixed stop.
                    setstopishit = True
                End If
            Else
                'percent

                If system5sessionprofit < (-1 * ((system5sessionprofitatstart / 100) * system5variables.seriesperstop)) Then
                    ' Start 250 at 40 percent gives -100.
                    setstopishit = True
                End If
            End If


            'stop reached , so turn them off if settings want to
            If setstopishit = True Then
                'checks if 1 by 1 method has reached its stop
                If system5 = True Then
                    ' Profit logged.
                    savelog("System 5 Stop Loss Hit - Stop Loss = " & system5sessionprofit)
                End If

                ' Stop can follow a target restart.
                If switch5.Value = True Then
                    switch5.Value = False
                    ' Stop label.
                    system5status.Text = "STOP LOSS"
                    updatestatuscolour(system5status, 1, False)
                    ' seriesstopdo.
                    If system5variables.seriesstopdo = True Then
                        ' Restored.
                        switch5.Value = True
                        ToastNotification.Show(Me, "System 5 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 5 Switched Back ON as per Stop Loss Settings.")
                        ' Label.
                        system5status.Text = "ON (STOP)"
                    End If
                End If

            End If
        End If

        'bespoke settings section

        'system 5
        'live stop section
        If system5variables.seriesxstopcheck = True And system5 = True And system5variables.seriesxstop > 0 Then
            ' Inclusive, zero disables.
            If system5sessionstop >= system5variables.seriesxstop Then
                'stop loss hit
                If system5 = True Then
                    ' Counter logged.
                    savelog("System 5 Bespoke Stop Loss Hit - Stop Loss = " & system5sessionstop)
                End If
                ' switch5 gate.
                If switch5.Value = True Then
                    switch5.Value = False
                    system5status.Text = "STOP LOSS"
                    updatestatuscolour(system5status, 1, False)
                    ' Stop restart.
                    If system5variables.seriesstopdo = True Then
                        switch5.Value = True
                        ToastNotification.Show(Me, "System 5 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 5 Switched Back ON as per Stop Loss Settings.")
                        system5status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
        ' No zero guard.
        If system5variables.consecstopc = True And system5 = True Then
            ' Run length check.
            If system5sessionloserow >= system5variables.consecstopv Then
                'stop loss hit
                If system5 = True Then
                    ' Run logged.
                    savelog("System 5 Consecutive Losing Run Stop Loss Hit - Stop Loss = " & system5sessionloserow)
                End If
                ' Final system 5 test.
                If switch5.Value = True Then
                    switch5.Value = False
                    system5status.Text = "STOP LOSS"
                    updatestatuscolour(system5status, 1, False)
                    ' Stop restart.
                    If system5variables.seriesstopdo = True Then
                        switch5.Value = True
                        ToastNotification.Show(Me, "System 5 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 5 Switched Back ON as per Stop Loss Settings.")
                        ' Day-wide checks may override.
                        system5status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
#End Region

#Region "System 6"
        'system 6

        'system 6
        'if system 6 have targets set then check every few secs / change on expired or if profit above value it is set to
        If system6variables.seriestarget = True Then
            ' System 6 block, with system6variables, switch6 and system6status.
            Dim settargethit As Boolean = False


            ' Fixed or percent.
            If system6variables.seriestargetfixed = True Then

                ' Strict >.
                If system6sessionprofit > system6variables.seriesfixtarget Then
                    ' Fixed result.
                    settargethit = True
                End If
            Else
                'percent
                If system6sessionprofit > ((system6sessionprofitatstart / 100) * system6variables.seriespertarget) Then
                    ' Start 120 at 25 percent gives 30.
                    settargethit = True
                End If
            End If


            ' Not gated on system6.
            If settargethit = True Then

                'checks if 1 by 1 method has reached its target
                If system6 = True Then
                    ' Logged per call.
                    savelog("System 6 Target Hit - Targets = " & system6sessionprofit)
                End If
                ' switch6 gate.
                If switch6.Value = True Then
                    switch6.Value = False
                    system6status.Text = "TARGET HIT"
                    ' Target colour.
                    updatestatuscolour(system6status, 0, False)
                    ' seriestargetdo.
                    If system6variables.seriestargetdo = True Then
                        ' Back on.
                        switch6.Value = True
                        ToastNotification.Show(Me, "System 6 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 6 Switched Back ON as per Target Settings.")
                        ' Label.
                        system6status.Text = "ON (TARGET)"
                    End If
                End If

            End If
        End If

        'system 6
        'live target section
        If system6variables.consectargetc = True And system6 = True Then
            ' Inclusive, no zero guard.
            If system6sessionwinrow >= system6variables.consectargetv Then
                'target hit
                If system6 = True Then
                    ' Always true here.
                    savelog("System 6 Consecutive Winners Target Hit - Targets = " & system6sessionwinrow)
                End If
                ' Can repeat after restart.
                If switch6.Value = True Then
                    switch6.Value = False
                    system6status.Text = "TARGET HIT"
                    updatestatuscolour(system6status, 0, False)
                    ' Target restart.
                    If system6variables.seriestargetdo = True Then
                        switch6.Value = True
                        ToastNotification.Show(Me, "System 6 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 6 Switched Back ON as per Target Settings Following Consecutive Winners Target Being Reached.")
                        system6status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' Winning-bets target.
        If system6variables.winningbetstargetc = True And system6 = True Then
            ' Inclusive.
            If system6sessionwinners >= system6variables.winningbetstargetv Then
                'target hit
                If system6 = True Then
                    ' Logged.
                    savelog("System 6 Number of Winning Bets Target Hit - Targets = " & system6sessionwinners)
                End If
                ' Gate.
                If switch6.Value = True Then
                    switch6.Value = False
                    system6status.Text = "TARGET HIT"
                    updatestatuscolour(system6status, 0, False)
                    ' Restart.
                    If system6variables.seriestargetdo = True Then
                        switch6.Value = True
                        ToastNotification.Show(Me, "System 6 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 6 Switched Back ON as per Target Settings Following Number of Winners Target Being Reached.")
                        system6status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' > 0 guard.
        If system6variables.seriesxvaluecheck = True And system6 = True And system6variables.seriesxvalue > 0 Then
            ' Count check.
            If system6sessioncount >= system6variables.seriesxvalue Then
                'target hit
                If system6 = True Then
                    ' Logged.
                    savelog("System 6 Bespoke Target Hit - Targets = " & system6sessioncount)
                End If
                ' Gate.
                If switch6.Value = True Then
                    switch6.Value = False
                    system6status.Text = "TARGET HIT"
                    updatestatuscolour(system6status, 0, False)
                    ' Restart.
                    If system6variables.seriestargetdo = True Then
                        switch6.Value = True
                        ToastNotification.Show(Me, "System 6 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 6 Switched Back ON as per Target Settings Following Bespoke Target Being Reached.")
                        system6status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If

        'stoploss
        If system6variables.seriesstop = True Then
            'if system 6 have stoploss set then check every few secs / change on expired or if loss above value it is set to
            '1 by 1

            Dim setstopishit As Boolean = False

            'if the stoploss is fixed then just use that, else work out percent
            If system6variables.seriesstopfixed = True Then
                'check if loss > stop loss value
                If system6sessionprofit < (-1 * system6variables.seriesfixstop) Then
                    ' Strict fixed stop.
                    setstopishit = True
                End If
            Else
                'percent

                If system6sessionprofit < (-1 * ((system6sessionprofitatstart / 100) * system6variables.seriesperstop)) Then
                    ' Start 100 at 30 percent gives -30.
                    setstopishit = True
                End If
            End If


            'stop reached , so turn them off if settings want to
            If setstopishit = True Then
                'checks if 1 by 1 method has reached its stop
                If system6 = True Then
                    ' Profit logged.
                    savelog("System 6 Stop Loss Hit - Stop Loss = " & system6sessionprofit)
                End If

                ' Stop after a possible restart.
                If switch6.Value = True Then
                    switch6.Value = False
                    ' Stop label.
                    system6status.Text = "STOP LOSS"
                    updatestatuscolour(system6status, 1, False)
                    ' seriesstopdo.
                    If system6variables.seriesstopdo = True Then
                        ' Restored.
                        switch6.Value = True
                        ToastNotification.Show(Me, "System 6 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 6 Switched Back ON as per Stop Loss Settings.")
                        ' Label.
                        system6status.Text = "ON (STOP)"
                    End If
                End If

            End If
        End If

        'bespoke settings section

        'system 6
        'live stop section
        If system6variables.seriesxstopcheck = True And system6 = True And system6variables.seriesxstop > 0 Then
            ' Inclusive, zero disables.
            If system6sessionstop >= system6variables.seriesxstop Then
                'stop loss hit
                If system6 = True Then
                    ' Counter logged.
                    savelog("System 6 Bespoke Stop Loss Hit - Stop Loss = " & system6sessionstop)
                End If
                ' Gate.
                If switch6.Value = True Then
                    switch6.Value = False
                    system6status.Text = "STOP LOSS"
                    updatestatuscolour(system6status, 1, False)
                    ' Restart.
                    If system6variables.seriesstopdo = True Then
                        switch6.Value = True
                        ToastNotification.Show(Me, "System 6 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 6 Switched Back ON as per Stop Loss Settings.")
                        system6status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
        ' No zero guard.
        If system6variables.consecstopc = True And system6 = True Then
            ' Run check.
            If system6sessionloserow >= system6variables.consecstopv Then
                'stop loss hit
                If system6 = True Then
                    ' Logged.
                    savelog("System 6 Consecutive Losing Run Stop Loss Hit - Stop Loss = " & system6sessionloserow)
                End If
                ' Final system 6 test.
                If switch6.Value = True Then
                    switch6.Value = False
                    system6status.Text = "STOP LOSS"
                    updatestatuscolour(system6status, 1, False)
                    ' Restart.
                    If system6variables.seriesstopdo = True Then
                        switch6.Value = True
                        ToastNotification.Show(Me, "System 6 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 6 Switched Back ON as per Stop Loss Settings.")
                        ' May be overridden by the day-wide checks.
                        system6status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
#End Region

#Region "System 7"
        'system 7

        'system 7
        'if system 7 have targets set then check every few secs / change on expired or if profit above value it is set to
        If system7variables.seriestarget = True Then
            ' System 7 block, with system7variables, switch7 and system7status.
            Dim settargethit As Boolean = False


            ' Fixed or percent.
            If system7variables.seriestargetfixed = True Then

                ' Strict >.
                If system7sessionprofit > system7variables.seriesfixtarget Then
                    ' Fixed result.
                    settargethit = True
                End If
            Else
                'percent
                If system7sessionprofit > ((system7sessionprofitatstart / 100) * system7variables.seriespertarget) Then
                    ' Start 20 at 50 percent gives 10.
                    settargethit = True
                End If
            End If


            ' Not gated on system7.
            If settargethit = True Then

                'checks if 1 by 1 method has reached its target
                If system7 = True Then
                    ' Logged per call.
                    savelog("System 7 Target Hit - Targets = " & system7sessionprofit)
                End If
                ' switch7 gate.
                If switch7.Value = True Then
                    switch7.Value = False
                    system7status.Text = "TARGET HIT"
                    ' Target colour.
                    updatestatuscolour(system7status, 0, False)
                    ' seriestargetdo.
                    If system7variables.seriestargetdo = True Then
                        ' Back on.
                        switch7.Value = True
                        ToastNotification.Show(Me, "System 7 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 7 Switched Back ON as per Target Settings.")
                        ' Label.
                        system7status.Text = "ON (TARGET)"
                    End If
                End If

            End If
        End If

        'system 7
        'live target section
        If system7variables.consectargetc = True And system7 = True Then
            ' Inclusive, no zero guard.
            If system7sessionwinrow >= system7variables.consectargetv Then
                'target hit
                If system7 = True Then
                    ' Always true here.
                    savelog("System 7 Consecutive Winners Target Hit - Targets = " & system7sessionwinrow)
                End If
                ' Can repeat after restart.
                If switch7.Value = True Then
                    switch7.Value = False
                    system7status.Text = "TARGET HIT"
                    updatestatuscolour(system7status, 0, False)
                    ' Restart.
                    If system7variables.seriestargetdo = True Then
                        switch7.Value = True
                        ToastNotification.Show(Me, "System 7 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 7 Switched Back ON as per Target Settings Following Consecutive Winners Target Being Reached.")
                        system7status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' Winning-bets target.
        If system7variables.winningbetstargetc = True And system7 = True Then
            ' Inclusive.
            If system7sessionwinners >= system7variables.winningbetstargetv Then
                'target hit
                If system7 = True Then
                    ' Logged.
                    savelog("System 7 Number of Winning Bets Target Hit - Targets = " & system7sessionwinners)
                End If
                ' Gate.
                If switch7.Value = True Then
                    switch7.Value = False
                    system7status.Text = "TARGET HIT"
                    updatestatuscolour(system7status, 0, False)
                    ' Restart.
                    If system7variables.seriestargetdo = True Then
                        switch7.Value = True
                        ToastNotification.Show(Me, "System 7 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 7 Switched Back ON as per Target Settings Following Number of Winners Target Being Reached.")
                        system7status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' > 0 guard.
        If system7variables.seriesxvaluecheck = True And system7 = True And system7variables.seriesxvalue > 0 Then
            ' Count check.
            If system7sessioncount >= system7variables.seriesxvalue Then
                'target hit
                If system7 = True Then
                    ' Logged.
                    savelog("System 7 Bespoke Target Hit - Targets = " & system7sessioncount)
                End If
                ' Gate.
                If switch7.Value = True Then
                    switch7.Value = False
                    system7status.Text = "TARGET HIT"
                    updatestatuscolour(system7status, 0, False)
                    ' Restart.
                    If system7variables.seriestargetdo = True Then
                        switch7.Value = True
                        ToastNotification.Show(Me, "System 7 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 7 Switched Back ON as per Target Settings Following Bespoke Target Being Reached.")
                        system7status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If

        'stoploss
        If system7variables.seriesstop = True Then
            'if system 7 have stoploss set then check every few secs / change on expired or if loss above value it is set to
            '1 by 1

            Dim setstopishit As Boolean = False

            'if the stoploss is fixed then just use that, else work out percent
            If system7variables.seriesstopfixed = True Then
                'check if loss > stop loss value
                If system7sessionprofit < (-1 * system7variables.seriesfixstop) Then
                    ' Strict fixed stop.
                    setstopishit = True
                End If
            Else
                'percent

                If system7sessionprofit < (-1 * ((system7sessionprofitatstart / 100) * system7variables.seriesperstop)) Then
                    ' Start 600 at 5 percent gives -30.
                    setstopishit = True
                End If
            End If


            'stop reached , so turn them off if settings want to
            If setstopishit = True Then
                'checks if 1 by 1 method has reached its stop
                If system7 = True Then
                    ' Profit logged.
                    savelog("System 7 Stop Loss Hit - Stop Loss = " & system7sessionprofit)
                End If

                ' Stop after a possible restart.
                If switch7.Value = True Then
                    switch7.Value = False
                    ' Stop label.
                    system7status.Text = "STOP LOSS"
                    updatestatuscolour(system7status, 1, False)
                    ' seriesstopdo.
                    If system7variables.seriesstopdo = True Then
                        ' Restored.
                        switch7.Value = True
                        ToastNotification.Show(Me, "System 7 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 7 Switched Back ON as per Stop Loss Settings.")
                        ' Label.
                        system7status.Text = "ON (STOP)"
                    End If
                End If

            End If
        End If

        'bespoke settings section

        'system 7
        'live stop section
        If system7variables.seriesxstopcheck = True And system7 = True And system7variables.seriesxstop > 0 Then
            ' Inclusive, zero disables.
            If system7sessionstop >= system7variables.seriesxstop Then
                'stop loss hit
                If system7 = True Then
                    ' Counter logged.
                    savelog("System 7 Bespoke Stop Loss Hit - Stop Loss = " & system7sessionstop)
                End If
                ' Gate.
                If switch7.Value = True Then
                    switch7.Value = False
                    system7status.Text = "STOP LOSS"
                    updatestatuscolour(system7status, 1, False)
                    ' Restart.
                    If system7variables.seriesstopdo = True Then
                        switch7.Value = True
                        ToastNotification.Show(Me, "System 7 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 7 Switched Back ON as per Stop Loss Settings.")
                        system7status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
        ' No zero guard.
        If system7variables.consecstopc = True And system7 = True Then
            ' Run check.
            If system7sessionloserow >= system7variables.consecstopv Then
                'stop loss hit
                If system7 = True Then
                    ' Logged.
                    savelog("System 7 Consecutive Losing Run Stop Loss Hit - Stop Loss = " & system7sessionloserow)
                End If
                ' Final system 7 test.
                If switch7.Value = True Then
                    switch7.Value = False
                    system7status.Text = "STOP LOSS"
                    updatestatuscolour(system7status, 1, False)
                    ' Restart.
                    If system7variables.seriesstopdo = True Then
                        switch7.Value = True
                        ToastNotification.Show(Me, "System 7 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 7 Switched Back ON as per Stop Loss Settings.")
                        ' May be overridden by the day-wide checks.
                        system7status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
#End Region

#Region "System 8"
        'system 8

        'system 8
        'if system 8 have targets set then check every few secs / change on expired or if profit above value it is set to
        If system8variables.seriestarget = True Then
            ' System 8 block, with system8variables, switch8 and system8status.
            Dim settargethit As Boolean = False


            ' Fixed or percent.
            If system8variables.seriestargetfixed = True Then

                ' Strict >.
                If system8sessionprofit > system8variables.seriesfixtarget Then
                    ' Fixed result.
                    settargethit = True
                End If
            Else
                'percent
                If system8sessionprofit > ((system8sessionprofitatstart / 100) * system8variables.seriespertarget) Then
                    ' Start 90 at 10 percent gives 0.9 * 10 = 9.
                    settargethit = True
                End If
            End If


            ' Not gated on system8.
            If settargethit = True Then

                'checks if 1 by 1 method has reached its target
                If system8 = True Then
                    ' Logged per call.
                    savelog("System 8 Target Hit - Targets = " & system8sessionprofit)
                End If
                ' switch8 gate.
                If switch8.Value = True Then
                    switch8.Value = False
                    system8status.Text = "TARGET HIT"
                    ' Target colour.
                    updatestatuscolour(system8status, 0, False)
                    ' seriestargetdo.
                    If system8variables.seriestargetdo = True Then
                        ' Back on.
                        switch8.Value = True
                        ToastNotification.Show(Me, "System 8 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 8 Switched Back ON as per Target Settings.")
                        ' Label.
                        system8status.Text = "ON (TARGET)"
                    End If
                End If

            End If
        End If

        'system 8
        'live target section
        If system8variables.consectargetc = True And system8 = True Then
            ' Inclusive, no zero guard.
            If system8sessionwinrow >= system8variables.consectargetv Then
                'target hit
                If system8 = True Then
                    ' Always true here.
                    savelog("System 8 Consecutive Winners Target Hit - Targets = " & system8sessionwinrow)
                End If
                ' Can repeat after restart.
                If switch8.Value = True Then
                    switch8.Value = False
                    system8status.Text = "TARGET HIT"
                    updatestatuscolour(system8status, 0, False)
                    ' Restart.
                    If system8variables.seriestargetdo = True Then
                        switch8.Value = True
                        ToastNotification.Show(Me, "System 8 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 8 Switched Back ON as per Target Settings Following Consecutive Winners Target Being Reached.")
                        system8status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' Winning-bets target.
        If system8variables.winningbetstargetc = True And system8 = True Then
            ' Inclusive.
            If system8sessionwinners >= system8variables.winningbetstargetv Then
                'target hit
                If system8 = True Then
                    ' Logged.
                    savelog("System 8 Number of Winning Bets Target Hit - Targets = " & system8sessionwinners)
                End If
                ' Gate.
                If switch8.Value = True Then
                    switch8.Value = False
                    system8status.Text = "TARGET HIT"
                    updatestatuscolour(system8status, 0, False)
                    ' Restart.
                    If system8variables.seriestargetdo = True Then
                        switch8.Value = True
                        ToastNotification.Show(Me, "System 8 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 8 Switched Back ON as per Target Settings Following Number of Winners Target Being Reached.")
                        system8status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If
        ' > 0 guard.
        If system8variables.seriesxvaluecheck = True And system8 = True And system8variables.seriesxvalue > 0 Then
            ' Count check.
            If system8sessioncount >= system8variables.seriesxvalue Then
                'target hit
                If system8 = True Then
                    ' Logged.
                    savelog("System 8 Bespoke Target Hit - Targets = " & system8sessioncount)
                End If
                ' Gate.
                If switch8.Value = True Then
                    switch8.Value = False
                    system8status.Text = "TARGET HIT"
                    updatestatuscolour(system8status, 0, False)
                    ' Restart.
                    If system8variables.seriestargetdo = True Then
                        switch8.Value = True
                        ToastNotification.Show(Me, "System 8 Method Immediately Switched Back ON as per Target Settings.",
                                           Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 8 Switched Back ON as per Target Settings Following Bespoke Target Being Reached.")
                        system8status.Text = "ON (TARGET)"
                    End If
                End If
            End If
        End If

        'stoploss
        If system8variables.seriesstop = True Then
            'if system 8 have stoploss set then check every few secs / change on expired or if loss above value it is set to
            '1 by 1

            Dim setstopishit As Boolean = False

            'if the stoploss is fixed then just use that, else work out percent
            If system8variables.seriesstopfixed = True Then
                'check if loss > stop loss value
                If system8sessionprofit < (-1 * system8variables.seriesfixstop) Then
                    ' Strict fixed stop.
                    setstopishit = True
                End If
            Else
                'percent

                If system8sessionprofit < (-1 * ((system8sessionprofitatstart / 100) * system8variables.seriesperstop)) Then
                    ' Start 350 at 20 percent gives -70.
                    setstopishit = True
                End If
            End If


            'stop reached , so turn them off if settings want to
            If setstopishit = True Then
                'checks if 1 by 1 method has reached its stop
                If system8 = True Then
                    ' Profit logged.
                    savelog("System 8 Stop Loss Hit - Stop Loss = " & system8sessionprofit)
                End If

                ' Stop after a possible restart.
                If switch8.Value = True Then
                    switch8.Value = False
                    ' Stop label.
                    system8status.Text = "STOP LOSS"
                    updatestatuscolour(system8status, 1, False)
                    ' seriesstopdo.
                    If system8variables.seriesstopdo = True Then
                        ' Restored.
                        switch8.Value = True
                        ToastNotification.Show(Me, "System 8 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 8 Switched Back ON as per Stop Loss Settings.")
                        ' Label.
                        system8status.Text = "ON (STOP)"
                    End If
                End If

            End If
        End If

        'bespoke settings section

        'system 8
        'live stop section
        If system8variables.seriesxstopcheck = True And system8 = True And system8variables.seriesxstop > 0 Then
            ' Inclusive, zero disables.
            If system8sessionstop >= system8variables.seriesxstop Then
                'stop loss hit
                If system8 = True Then
                    ' Counter logged.
                    savelog("System 8 Bespoke Stop Loss Hit - Stop Loss = " & system8sessionstop)
                End If
                ' Gate.
                If switch8.Value = True Then
                    switch8.Value = False
                    system8status.Text = "STOP LOSS"
                    updatestatuscolour(system8status, 1, False)
                    ' Restart.
                    If system8variables.seriesstopdo = True Then
                        switch8.Value = True
                        ToastNotification.Show(Me, "System 8 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Log.
                        savelog("System 8 Switched Back ON as per Stop Loss Settings.")
                        system8status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
        ' No zero guard.
        If system8variables.consecstopc = True And system8 = True Then
            ' Run check.
            If system8sessionloserow >= system8variables.consecstopv Then
                'stop loss hit
                If system8 = True Then
                    ' Logged.
                    savelog("System 8 Consecutive Losing Run Stop Loss Hit - Stop Loss = " & system8sessionloserow)
                End If
                ' Final system 8 test; the day-wide checks follow.
                If switch8.Value = True Then
                    switch8.Value = False
                    system8status.Text = "STOP LOSS"
                    updatestatuscolour(system8status, 1, False)
                    ' Restart.
                    If system8variables.seriesstopdo = True Then
                        switch8.Value = True
                        ToastNotification.Show(Me, "System 8 Method Immediately Switched Back ON as per Stop Loss Settings.",
                                             Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        savelog("System 8 Switched Back ON as per Stop Loss Settings.")
                        ' A switch restarted here is still subject to the day-wide checks just
                        ' below.
                        system8status.Text = "ON (STOP)"
                    End If
                End If
            End If
        End If
#End Region

#Region "Global Limits"
        'universal limts
        '1) daily profit has been reached
        '2) daily stoploss has been triggerred - does not include the awaiting results bets which could take the hit on that daily stop loss bank

        'getglobaltarget


        If profilesettings1.checkdaysprofit = True And daysprofit >= profilesettings1.daystarget Then
            ' Day-wide target, inclusive: with daystarget at 200, a daysprofit of exactly 200
            ' trips it. The log is written only when at least one systemN flag is set, but the
            ' switches below are turned off either way.
            If system1 = True Or system2 = True Or system3 = True Or system4 = True Or system5 = True Or system6 = True Or system7 = True Or system8 = True Then
                ' Logged on every call while the day target holds and any system flag is set.
                savelog("Global Target Hit = " & daysprofit)
            End If

            ' Unlike the per-system tests, day-wide hits never restart a switch. This also turns
            ' off a switch that a seriestargetdo or seriesstopdo restart turned back on earlier in
            ' this same call.
            If switch1.Value = True Then
                ' Only switches that are on are touched. Their labels get "GLOBAL HIT" and target
                ' colour index 0, while off switches keep their earlier labels.
                switch1.Value = False
                system1status.Text = "GLOBAL HIT"
                updatestatuscolour(system1status, 0, False)
            End If
            ' Each of the eight switches is checked independently, so every system that is running
            ' is stopped together.
            If switch2.Value = True Then
                switch2.Value = False
                system2status.Text = "GLOBAL HIT"
                updatestatuscolour(system2status, 0, False)
            End If
            ' Same handling for switch3.
            If switch3.Value = True Then
                switch3.Value = False
                system3status.Text = "GLOBAL HIT"
                updatestatuscolour(system3status, 0, False)
            End If

            ' Same handling for switch4.
            If switch4.Value = True Then
                switch4.Value = False
                system4status.Text = "GLOBAL HIT"
                updatestatuscolour(system4status, 0, False)
            End If
            ' Same handling for switch5.
            If switch5.Value = True Then
                switch5.Value = False
                system5status.Text = "GLOBAL HIT"
                updatestatuscolour(system5status, 0, False)
            End If
            ' Same handling for switch6.
            If switch6.Value = True Then
                switch6.Value = False
                system6status.Text = "GLOBAL HIT"
                updatestatuscolour(system6status, 0, False)
            End If

            ' Same handling for switch7.
            If switch7.Value = True Then
                switch7.Value = False
                system7status.Text = "GLOBAL HIT"
                updatestatuscolour(system7status, 0, False)
            End If
            ' Last switch. If every switch was already off, the day target only logs.
            If switch8.Value = True Then
                switch8.Value = False
                system8status.Text = "GLOBAL HIT"
                updatestatuscolour(system8status, 0, False)
            End If


        End If

        'getglobalstoploss
        If profilesettings1.checkdaysstoploss = True And daysprofitminusawaits < 0 - profilesettings1.daysstoploss Then
            ' The day stop compares daysprofitminusawaits against 0 - daysstoploss with a strict
            ' <. With daysstoploss at 100, -100 does not trip and -100.5 does. It is checked after
            ' the day target, so a switch still on after that check can be stopped here.
            If system1 = True Or system2 = True Or system3 = True Or system4 = True Or system5 = True Or system6 = True Or system7 = True Or system8 = True Then
                ' The figure is appended directly after the message text.
                savelog("Global Stop Loss Hit = Not including Pending Results" & daysprofitminusawaits)
            End If
            ' As with the day target, no restart follows; the switch stays off.
            If switch1.Value = True Then
                switch1.Value = False
                ' Stop label with colour index 1, matching the per-system stops.
                system1status.Text = "GLOBAL STOP"
                updatestatuscolour(system1status, 1, False)
            End If
            ' Same for switch2.
            If switch2.Value = True Then
                switch2.Value = False
                system2status.Text = "GLOBAL STOP"
                updatestatuscolour(system2status, 1, False)
            End If

            ' Same for switch3.
            If switch3.Value = True Then
                switch3.Value = False
                system3status.Text = "GLOBAL STOP"
                updatestatuscolour(system3status, 1, False)
            End If

            ' Same for switch4.
            If switch4.Value = True Then
                switch4.Value = False
                system4status.Text = "GLOBAL STOP"
                updatestatuscolour(system4status, 1, False)
            End If
            ' Same for switch5.
            If switch5.Value = True Then
                switch5.Value = False
                system5status.Text = "GLOBAL STOP"
                updatestatuscolour(system5status, 1, False)
            End If
            ' Same for switch6.
            If switch6.Value = True Then
                switch6.Value = False
                system6status.Text = "GLOBAL STOP"
                updatestatuscolour(system6status, 1, False)
            End If

            ' Same for switch7.
            If switch7.Value = True Then
                switch7.Value = False
                system7status.Text = "GLOBAL STOP"
                updatestatuscolour(system7status, 1, False)
            End If
            ' Last switch checked by the day stop; this is the final state change made by the
            ' method.
            If switch8.Value = True Then
                switch8.Value = False
                system8status.Text = "GLOBAL STOP"
                updatestatuscolour(system8status, 1, False)
            End If
        End If
#End Region

    End Sub


End Class
