Imports DevComponents.DotNetBar


Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called repeatedly. For each of the eight systems in turn, it restarts the system when its
    ''' daily-refresh option is on, today is one of its chosen weekdays, and the UK clock shows its
    ''' configured hour and minute. Rolling the bank forward and advancing the series happen before
    ''' the restart, and only when resumearchive is on.
    ''' </summary>
    Sub checkfordailyresume()

        ' "GMT Standard Time" is the Windows zone for UK local time, so the schedule follows UK
        ' summer time changes whatever zone the machine is set to.
        Dim timeinbritishzone As Date = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time")

        ' Re-arms the restart once the clock has left the scheduled minute, so the done flag only
        ' stops repeats within that minute. For a 09:30 schedule the flag stays set through 09:30
        ' and clears at 09:31, ready for the next matching day.
        If timeinbritishzone.Hour <> system1variables.grusstimehours Or timeinbritishzone.Minute <> system1variables.grusstimeminutes Then resumerefresh1done = False

        ' System 1's whole schedule sits inside this test, so with resumerefresh off nothing below
        ' runs for it, though the done flag above is still cleared. A done flag left True by a
        ' restart keeps this block shut until the clock leaves the scheduled minute.
        If system1variables.resumerefresh = True And resumerefresh1done = False Then

            ' Starts False on every call and becomes True only when today's weekday flag is set,
            ' so with all seven day flags off System 1 never restarts.
            Dim dayofweek As Boolean = False
            ' DayOfWeek counts from Sunday as 0 to Saturday as 6, so day1 is Sunday and day7 is
            ' Saturday. A Wednesday (3) passes only if day4 is set.
            If timeinbritishzone.DayOfWeek = 0 And system1variables.day1 = True Then dayofweek = True
            ' DayOfWeek holds one value, so at most one of these seven tests can succeed. The
            ' others leave dayofweek as it was, so the order of the tests does not change the
            ' result.
            If timeinbritishzone.DayOfWeek = 1 And system1variables.day2 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 2 And system1variables.day3 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 3 And system1variables.day4 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 4 And system1variables.day5 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 5 And system1variables.day6 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 6 And system1variables.day7 = True Then dayofweek = True

            ' When today is not a chosen day the block ends here with resumerefresh1done still
            ' False, and the method goes on to test System 2 in the same call.
            If dayofweek Then


                ' Seconds are ignored, so every call made during the whole scheduled minute
                ' qualifies until the done flag is set. Date.Hour is on the 24-hour clock, so a
                ' 2:30 pm schedule needs an hour of 14. An hour outside 0 to 23 or a minute
                ' outside 0 to 59 never matches, and the system then never restarts.
                If timeinbritishzone.Hour = system1variables.grusstimehours And
                   timeinbritishzone.Minute = system1variables.grusstimeminutes Then

                    ' dayofweek is always True at this point, so this entry records the switch
                    ' settings that allowed the run.
                    logging.savelog("day of week shown as - " & timeinbritishzone.DayOfWeek & "Switches shown as -" &
                                    system1variables.day1 & "," &
                                    system1variables.day2 & "," &
                                    system1variables.day3 & "," &
                                    system1variables.day4 & "," &
                                    system1variables.day5 & "," &
                                    system1variables.day6 & "," &
                                    system1variables.day7 & " Pass = " & dayofweek)


                    ' The done flag is not set on this path, so every call during the scheduled
                    ' minute repeats the warning and the log entry. If the link comes back before
                    ' the minute ends, the restart still goes ahead. Execution then falls through
                    ' to the next system.
                    If con = False Then
                        ' The toast stays up for 5000 milliseconds, five seconds, at the top
                        ' centre of this form.
                        ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. System 1 Start Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' On this path System 1's bank, series and switch are all left as they
                        ' were for this call.
                        Call logging.savelog("System 1 Restart Failed. No Gruss Connection.")
                        ' Processes pending window messages so the toast can be shown before the
                        ' method carries on.
                        Application.DoEvents()
                    Else


                        ' With resumearchive off, the stake, start bank and series steps are all
                        ' skipped, and control goes straight to turning the switch on.
                        If system1variables.resumearchive Then

                            ' The result replaces the shared systembets table, which the
                            ' series check below also reads.
                            systembets = updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
                            ' resumeupdate controls only the start bank refresh. The series number
                            ' further down is advanced even when this is off.
                            If system1variables.resumeupdate Then
                                ' An empty table leaves the start bank and saved settings as they
                                ' were. The matching row check further down then also skips the
                                ' series step, so nothing but the restart happens.
                                If systembets.Rows.Count > 0 Then
                                    ' Rows are counted from zero, so a table of 3 rows gives
                                    ' lastrow 2, the most recent row.
                                    Dim lastrow As Integer = systembets.Rows.Count - 1
                                    ' The last row's C.Profit becomes the new start bank, rounded
                                    ' to two decimal places; for example 152.456 becomes 152.46.
                                    ' The table is known to have rows here, so lastrow is at least
                                    ' 0. CDbl fails if that cell holds DBNull.
                                    Dim startbank As Double = Math.Round(CDbl(systembets.Rows(lastrow).Item("C.Profit")), 2)
                                    ' Defaults to zero and is rounded like the start bank when
                                    ' read, so a Surplus of 4.999 becomes 5.00.
                                    Dim currentfunds As Double = 0
                                    ' Tables without a Surplus column pass 0 as the current funds.
                                    If systembets.Columns.Contains("Surplus") Then currentfunds = Math.Round(CDbl(systembets.Rows(lastrow).Item("Surplus")), 2)

                                    ' Only a start bank under 10 is refused, so exactly 10.00 is
                                    ' accepted. When resumeupdateprofit is on, a session profit of
                                    ' zero or less also leaves the start bank and saved settings
                                    ' untouched. In both cases the series below still advances.
                                    If startbank < 10 Then
                                        ' Nothing is saved on this branch, and the series step
                                        ' below runs as usual.
                                        logging.savelog("Start Bank cannot be Less Than or Equal to 10. The Start Bank will not be updated")
                                    ElseIf system1variables.resumeupdateprofit = True And system1sessionprofit <= 0 Then
                                        'do nothing
                                    Else
                                        Dim tempplan As String = system1variables.selectedplan
                                        ' The second argument, 1, is this block's system number.
                                        ' Both amounts are the rounded values from the last row,
                                        ' for example 152.46 and 0 when the table has no Surplus
                                        ' column.
                                        updatestartbankrefresh(tempplan, 1, startbank, currentfunds)
                                        ' The logged figure is the rounded start bank just passed
                                        ' on, taken from the last row's C.Profit.
                                        logging.savelog("Update Start Bank Refresh - Previous Cumulative Total = " & startbank)
                                        ' Settings are saved only on this branch, so a refused or
                                        ' unprofitable refresh writes nothing.
                                        saveback("System1", system1variables, profile)
                                    End If
                                End If
                            End If
                            ' Runs whenever the table has rows, even when the start bank was left
                            ' unchanged above.
                            If systembets.Rows.Count > 0 Then

                                ' The in-memory series number is advanced before incrementflag is
                                ' called, and it stays advanced even when that call returns False.
                                system1flag += 1
                                ' incrementflag is given system1n and the value already advanced,
                                ' so it receives the new number: 5 after a flag of 4, not 4.
                                If incrementflag(system1n, system1flag) Then
                                    ' The old value is rebuilt by subtracting one; a flag moved to
                                    ' 5 logs "from 4 to 5".
                                    Call logging.savelog("System 1 Series increased from " & system1flag - 1 & " to " & system1flag)
                                Else
                                    ' The result decides only which log line is written. The
                                    ' switch step and the done flag below do not depend on it, so
                                    ' the restart still goes ahead.
                                    Call logging.savelog("Error updating System 1 Series Number from " & system1flag - 1 & " to " & system1flag)
                                End If


                            End If

                        End If

                        ' Turning the switch off first means a system that is already on still
                        ' goes through an off-to-on change, instead of the assignment doing
                        ' nothing. After both lines the switch is always on.
                        If switch1.Value = True Then switch1.Value = False
                        ' When the switch was already off, the assignment above does nothing and
                        ' this line alone turns it on.
                        If switch1.Value = False Then switch1.Value = True

                        ' The toast appears only after the switch is on. It is shown whether or
                        ' not resumearchive let the bank and series steps run.
                        ToastNotification.Show(Me, "System 1 Method Switched On as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Written on every completed restart, even when the start bank was refused
                        ' or the series update failed.
                        logging.savelog("System 1 Restarted as per daily refresh.")
                        ' Marks this system done for the rest of the scheduled minute. The reset
                        ' at the top of the block clears it once the minute has passed.
                        resumerefresh1done = True
                        ' Only one system is restarted per call. A later system scheduled for the
                        ' same minute keeps its done flag False and is picked up by the next call.
                        ' It is passed over for the day if no further call falls within that
                        ' minute.
                        Exit Sub
                    End If
                End If
            End If


        End If

        ' System 2 follows the same schedule, connection, bank and series steps as System 1, using
        ' its own settings, done flag, series flag and switch.
        If timeinbritishzone.Hour <> system2variables.grusstimehours Or timeinbritishzone.Minute <> system2variables.grusstimeminutes Then resumerefresh2done = False

        ' Like every block, System 2 is tested against the single timeinbritishzone value read at
        ' the top of the method. All eight systems in one call are judged at the same instant,
        ' however long earlier steps such as a cancelled System 1 take.
        If system2variables.resumerefresh = True And resumerefresh2done = False Then

            ' A separate local for System 2. The same name can be declared in each block because
            ' each Dim sits in its own If scope.
            Dim dayofweek As Boolean = False
            ' The same mapping as System 1, read from system2variables: day1 is Sunday, value 0,
            ' through day7, Saturday, value 6.
            If timeinbritishzone.DayOfWeek = 0 And system2variables.day1 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 1 And system2variables.day2 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 2 And system2variables.day3 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 3 And system2variables.day4 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 4 And system2variables.day5 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 5 And system2variables.day6 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 6 And system2variables.day7 = True Then dayofweek = True

            ' An unchosen day leaves resumerefresh2done False and passes on to System 3.
            If dayofweek Then
                ' Unlike System 1, this block writes no weekday log entry before the connection
                ' check.
                If timeinbritishzone.Hour = system2variables.grusstimehours And
                       timeinbritishzone.Minute = system2variables.grusstimeminutes Then

                    ' con is the same connection flag tested for System 1, so when it is False
                    ' every system due in this minute is cancelled, each with its own toast and
                    ' log entry.
                    If con = False Then
                        ToastNotification.Show(Me, "LANTAVAN And Gruss Not connected. System 2 Start Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        Call logging.savelog("System 2 Restart Failed. No Gruss Connection.")
                        ' Queued window messages are processed here, before Systems 3 to 8 are
                        ' checked in this same call.
                        Application.DoEvents()
                    Else


                        ' Read from system2variables, so System 2 can archive while System 1 does
                        ' not, or the other way round.
                        If system2variables.resumearchive Then

                            ' Overwrites the shared systembets, so after this call the table holds
                            ' System 2's rows, not those of any system handled earlier.
                            ' system2flag is passed before it is advanced below.
                            systembets = updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
                            ' Only the start bank update depends on resumeupdate. The series step
                            ' below does not.
                            If system2variables.resumeupdate Then
                                If systembets.Rows.Count > 0 Then
                                    ' Index of the most recent row, counting from zero.
                                    Dim lastrow As Integer = systembets.Rows.Count - 1
                                    ' Rounded to two places as for System 1. A C.Profit of 9.994
                                    ' becomes 9.99 and is refused by the test below.
                                    Dim startbank As Double = Math.Round(CDbl(systembets.Rows(lastrow).Item("C.Profit")), 2)
                                    Dim currentfunds As Double = 0
                                    ' Zero stays as the funds when System 2's table has no Surplus
                                    ' column.
                                    If systembets.Columns.Contains("Surplus") Then currentfunds = Math.Round(CDbl(systembets.Rows(lastrow).Item("Surplus")), 2)

                                    ' The threshold is the same 10 for every system, and the test
                                    ' runs on the rounded value.
                                    If startbank < 10 Then
                                        logging.savelog("Start Bank cannot be Less Than or Equal to 10. The Start Bank will not be updated")
                                    ElseIf system2variables.resumeupdateprofit = True And system2sessionprofit <= 0 Then
                                        'do nothing
                                    Else
                                        Dim tempplan As String = system2variables.selectedplan
                                        ' The second argument is this block's system number, 2.
                                        ' Each block passes its own number.
                                        updatestartbankrefresh(tempplan, 2, startbank, currentfunds)
                                        ' Logs the rounded start bank just passed to
                                        ' updatestartbankrefresh for System 2.
                                        logging.savelog("Update Start Bank Refresh - Previous Cumulative Total = " & startbank)
                                        ' Called with system2variables and the shared profile, and
                                        ' only when the start bank was passed on.
                                        saveback("System2", system2variables, profile)
                                    End If
                                End If
                            End If
                            ' The row count is tested again here because the earlier test sits
                            ' inside the resumeupdate branch and may not have run.
                            If systembets.Rows.Count > 0 Then

                                ' Advanced before incrementflag is called, so the call gets the
                                ' new number.
                                system2flag += 1
                                ' Passes system2n with the new flag. A True result logs the
                                ' change, and a False one logs an error, with no other effect.
                                If incrementflag(system2n, system2flag) Then
                                    Call logging.savelog("System 2 Series increased from " & system2flag - 1 & " to " & system2flag)
                                Else
                                    ' The message still names both numbers, for example from 2 to
                                    ' 3, although the saved update did not succeed.
                                    Call logging.savelog("Error updating System 2 Series Number from " & system2flag - 1 & " to " & system2flag)
                                End If

                            End If
                        End If
                        ' The same off-then-on sequence as System 1, using switch2, so an already
                        ' running System 2 is switched off and on again.
                        If switch2.Value = True Then switch2.Value = False
                        If switch2.Value = False Then switch2.Value = True

                        ' Unlike System 1's message, this text omits the word Method.
                        ToastNotification.Show(Me, "System 2 Switched On as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        logging.savelog("System 2 Restarted as per daily refresh.")
                        ' Set only after a restart. Until the minute changes, later calls skip
                        ' this block and can reach System 3.
                        resumerefresh2done = True
                        ' As with System 1, leaving here restarts at most one system per call.
                        Exit Sub
                    End If
                End If
            End If


        End If

        ' System 3 follows the same steps as System 1, using its own settings, done flag, series
        ' flag and switch.
        If timeinbritishzone.Hour <> system3variables.grusstimehours Or timeinbritishzone.Minute <> system3variables.grusstimeminutes Then resumerefresh3done = False

        ' System 3 is reached on a call only when neither System 1 nor System 2 restarted during
        ' that call.
        If system3variables.resumerefresh = True And resumerefresh3done = False Then

            ' Starts False, so System 3 stays idle on any weekday whose flag is off in
            ' system3variables.
            Dim dayofweek As Boolean = False
            ' Sunday is 0, so day1 of system3variables decides Sundays. A Monday, 1, is decided by
            ' day2 alone.
            If timeinbritishzone.DayOfWeek = 0 And system3variables.day1 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 1 And system3variables.day2 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 2 And system3variables.day3 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 3 And system3variables.day4 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 4 And system3variables.day5 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 5 And system3variables.day6 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 6 And system3variables.day7 = True Then dayofweek = True

            ' Leaving here on an unchosen day keeps resumerefresh3done False, and System 4 is
            ' checked next.
            If dayofweek Then
                ' Hour and minute must both match exactly. A schedule of 07:05 matches from
                ' 07:05:00 up to 07:05:59 only.
                If timeinbritishzone.Hour = system3variables.grusstimehours And
                   timeinbritishzone.Minute = system3variables.grusstimeminutes Then

                    ' A cancel leaves System 3's flag, bank and switch untouched and does not stop
                    ' the method, so Systems 4 to 8 are still examined.
                    If con = False Then
                        ToastNotification.Show(Me, "LANTAVAN And Gruss Not connected. System 3 Start Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        Call logging.savelog("System 3 Restart Failed. No Gruss Connection.")
                        Application.DoEvents()
                    Else


                        ' When this is off, none of System 3's stake, bank or series work is done.
                        ' Only the restart happens.
                        If system3variables.resumearchive Then

                            ' Replaces systembets again, now with System 3's table from
                            ' updatenextstakes, which receives system3flag before it is advanced
                            ' below.
                            systembets = updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
                            If system3variables.resumeupdate Then
                                If systembets.Rows.Count > 0 Then
                                    ' Zero-based index of the newest row. It is only computed when
                                    ' the table has at least one row.
                                    Dim lastrow As Integer = systembets.Rows.Count - 1
                                    ' A C.Profit of 9.999 rounds to 10.00 and passes the test
                                    ' below, because the test runs on the rounded figure.
                                    Dim startbank As Double = Math.Round(CDbl(systembets.Rows(lastrow).Item("C.Profit")), 2)
                                    Dim currentfunds As Double = 0
                                    ' Without a Surplus column the funds passed on stay 0.
                                    If systembets.Columns.Contains("Surplus") Then currentfunds = Math.Round(CDbl(systembets.Rows(lastrow).Item("Surplus")), 2)

                                    ' An unrounded 9.994 becomes 9.99 and is refused here, leaving
                                    ' System 3's stored start bank as it was.
                                    If startbank < 10 Then
                                        logging.savelog("Start Bank cannot be Less Than or Equal to 10. The Start Bank will not be updated")
                                    ElseIf system3variables.resumeupdateprofit = True And system3sessionprofit <= 0 Then
                                        'do nothing
                                    Else
                                        ' Holds system3variables' selected plan for the call
                                        ' below.
                                        Dim tempplan As String = system3variables.selectedplan
                                        ' Passes this block's system number, 3.
                                        updatestartbankrefresh(tempplan, 3, startbank, currentfunds)
                                        ' The same message text is used by every system, so the
                                        ' surrounding log lines show which system it belongs to.
                                        logging.savelog("Update Start Bank Refresh - Previous Cumulative Total = " & startbank)
                                        ' Saved only on this branch, so a refused or unprofitable
                                        ' refresh writes nothing for System 3.
                                        saveback("System3", system3variables, profile)
                                    End If
                                End If
                            End If
                            ' Separate from the resumeupdate branch, so System 3's series advances
                            ' whenever the table has rows.
                            If systembets.Rows.Count > 0 Then

                                ' The in-memory flag moves on first, for example from 7 to 8,
                                ' before incrementflag is asked to record it.
                                system3flag += 1
                                ' Passes system3n with the new value. The result only chooses
                                ' between the two log lines.
                                If incrementflag(system3n, system3flag) Then
                                    Call logging.savelog("System 3 Series increased from " & system3flag - 1 & " to " & system3flag)
                                Else
                                    ' Logged as an error, but System 3 still restarts below.
                                    Call logging.savelog("Error updating System 3 Series Number from " & system3flag - 1 & " to " & system3flag)
                                End If


                            End If
                        End If
                        ' Turning switch3 off first gives even a running System 3 an off-to-on
                        ' change.
                        If switch3.Value = True Then switch3.Value = False
                        If switch3.Value = False Then switch3.Value = True

                        ' Shown after switch3 is on, for five seconds at the top centre of the
                        ' form.
                        ToastNotification.Show(Me, "System 3 Switched On as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        logging.savelog("System 3 Restarted as per daily refresh.")
                        ' Keeps this block shut for the rest of the scheduled minute.
                        resumerefresh3done = True
                        ' Leaving here restarts at most one system per call. Systems 4 to 8 due in
                        ' the same minute wait for a later call.
                        Exit Sub
                    End If
                End If
            End If


        End If

        ' System 4 follows the same steps as System 1, using its own settings, done flag, series
        ' flag and switch.
        If timeinbritishzone.Hour <> system4variables.grusstimehours Or timeinbritishzone.Minute <> system4variables.grusstimeminutes Then resumerefresh4done = False

        ' Reached only when Systems 1 to 3 did not restart on this call. The done flag above has
        ' already been cleared if the minute has moved on.
        If system4variables.resumerefresh = True And resumerefresh4done = False Then

            ' Fresh for System 4 and set only by the matching weekday flag in system4variables.
            Dim dayofweek As Boolean = False
            ' The weekday flags map in the same order as every other block: day1 Sunday through
            ' day7 Saturday.
            If timeinbritishzone.DayOfWeek = 0 And system4variables.day1 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 1 And system4variables.day2 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 2 And system4variables.day3 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 3 And system4variables.day4 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 4 And system4variables.day5 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 5 And system4variables.day6 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 6 And system4variables.day7 = True Then dayofweek = True

            ' On an unchosen day nothing is logged for System 4, and control passes on to System
            ' 5.
            If dayofweek Then
                ' A call that arrives a minute late, for example at 07:06 for a 07:05 schedule,
                ' misses the day's restart, because the comparison is for equality.
                If timeinbritishzone.Hour = system4variables.grusstimehours And
                   timeinbritishzone.Minute = system4variables.grusstimeminutes Then

                    ' The same shared connection flag as the earlier blocks. A cancel here does
                    ' not set resumerefresh4done, so a later call in the minute can still restart
                    ' System 4.
                    If con = False Then
                        ToastNotification.Show(Me, "LANTAVAN And Gruss Not connected. System 4 Start Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        Call logging.savelog("System 4 Restart Failed. No Gruss Connection.")
                        ' Window messages waiting in the queue run here before System 5 is tested.
                        Application.DoEvents()
                    Else


                        ' Read from system4variables. Off means only the switch is cycled.
                        If system4variables.resumearchive Then

                            ' After this assignment systembets holds System 4's table for the rest
                            ' of the method and for any other code reading it.
                            systembets = updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
                            If system4variables.resumeupdate Then
                                ' An empty System 4 table skips the start bank work.
                                If systembets.Rows.Count > 0 Then
                                    Dim lastrow As Integer = systembets.Rows.Count - 1
                                    ' Rounded to two places, so 25.125 as stored in the table
                                    ' becomes the start bank after rounding to the nearest
                                    ' hundredth.
                                    Dim startbank As Double = Math.Round(CDbl(systembets.Rows(lastrow).Item("C.Profit")), 2)
                                    Dim currentfunds As Double = 0
                                    ' Funds default to 0 unless the table carries a Surplus
                                    ' column.
                                    If systembets.Columns.Contains("Surplus") Then currentfunds = Math.Round(CDbl(systembets.Rows(lastrow).Item("Surplus")), 2)

                                    ' Start banks of 10.00 and above pass. Anything lower is
                                    ' logged and skipped.
                                    If startbank < 10 Then
                                        logging.savelog("Start Bank cannot be Less Than or Equal to 10. The Start Bank will not be updated")
                                    ElseIf system4variables.resumeupdateprofit = True And system4sessionprofit <= 0 Then
                                        'do nothing
                                    Else
                                        ' Takes System 4's selected plan for the update call.
                                        Dim tempplan As String = system4variables.selectedplan
                                        ' Passes this block's system number, 4.
                                        updatestartbankrefresh(tempplan, 4, startbank, currentfunds)
                                        ' Records the rounded start bank that was passed on.
                                        logging.savelog("Update Start Bank Refresh - Previous Cumulative Total = " & startbank)
                                        ' Written only after updatestartbankrefresh has run on
                                        ' this branch.
                                        saveback("System4", system4variables, profile)
                                    End If
                                End If
                            End If
                            ' Tested again because the resumeupdate branch above may have been
                            ' skipped.
                            If systembets.Rows.Count > 0 Then

                                ' Advanced before recording, and not rolled back if the recording
                                ' fails.
                                system4flag += 1
                                ' Passes system4n with the new number. True and False differ only
                                ' in the log line written.
                                If incrementflag(system4n, system4flag) Then
                                    Call logging.savelog("System 4 Series increased from " & system4flag - 1 & " to " & system4flag)
                                Else
                                    Call logging.savelog("Error updating System 4 Series Number from " & system4flag - 1 & " to " & system4flag)
                                End If


                            End If
                        End If
                        ' The same off-then-on sequence, here on switch4.
                        If switch4.Value = True Then switch4.Value = False
                        If switch4.Value = False Then switch4.Value = True

                        ' The restart toast is shown for five seconds after switch4 is on.
                        ToastNotification.Show(Me, "System 4 Switched On as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        logging.savelog("System 4 Restarted as per daily refresh.")
                        ' Blocks further System 4 restarts until the clock leaves the scheduled
                        ' minute.
                        resumerefresh4done = True
                        ' Leaving here restarts at most one system per call.
                        Exit Sub
                    End If
                End If
            End If


        End If

        ' System 5 follows the same steps as System 1, using its own settings, done flag, series
        ' flag and switch.
        If timeinbritishzone.Hour <> system5variables.grusstimehours Or timeinbritishzone.Minute <> system5variables.grusstimeminutes Then resumerefresh5done = False

        ' Reached only when none of Systems 1 to 4 restarted on this call.
        If system5variables.resumerefresh = True And resumerefresh5done = False Then

            ' Becomes True only through system5variables' flag for today.
            Dim dayofweek As Boolean = False
            ' The same mapping as the earlier blocks, from Sunday, 0, to Saturday, 6.
            If timeinbritishzone.DayOfWeek = 0 And system5variables.day1 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 1 And system5variables.day2 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 2 And system5variables.day3 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 3 And system5variables.day4 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 4 And system5variables.day5 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 5 And system5variables.day6 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 6 And system5variables.day7 = True Then dayofweek = True

            ' An unchosen day passes straight on to System 6 with the done flag still False.
            If dayofweek Then
                ' Both fields must equal System 5's configured hour and minute at once. Matching
                ' the hour alone is not enough.
                If timeinbritishzone.Hour = system5variables.grusstimehours And
                   timeinbritishzone.Minute = system5variables.grusstimeminutes Then

                    ' When con is False, System 5 is cancelled for this call only. A later call in
                    ' the same minute retries it.
                    If con = False Then
                        ToastNotification.Show(Me, "LANTAVAN And Gruss Not connected. System 5 Start Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        Call logging.savelog("System 5 Restart Failed. No Gruss Connection.")
                        ' Processes pending messages before Systems 6 to 8 are checked.
                        Application.DoEvents()
                    Else


                        ' Controls all three of System 5's stake, bank and series steps.
                        If system5variables.resumearchive Then

                            ' systembets now holds System 5's table.
                            systembets = updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
                            If system5variables.resumeupdate Then
                                ' The start bank is read only when the table has rows.
                                If systembets.Rows.Count > 0 Then
                                    Dim lastrow As Integer = systembets.Rows.Count - 1
                                    ' The newest row's C.Profit, rounded to two places.
                                    Dim startbank As Double = Math.Round(CDbl(systembets.Rows(lastrow).Item("C.Profit")), 2)
                                    Dim currentfunds As Double = 0
                                    ' Zero stands for the funds when there is no Surplus column.
                                    If systembets.Columns.Contains("Surplus") Then currentfunds = Math.Round(CDbl(systembets.Rows(lastrow).Item("Surplus")), 2)

                                    ' Refused below 10 after rounding, so 9.99 is refused and
                                    ' 10.00 is not.
                                    If startbank < 10 Then
                                        logging.savelog("Start Bank cannot be Less Than or Equal to 10. The Start Bank will not be updated")
                                    ElseIf system5variables.resumeupdateprofit = True And system5sessionprofit <= 0 Then
                                        'do nothing
                                    Else
                                        ' System 5's selected plan, passed on below.
                                        Dim tempplan As String = system5variables.selectedplan
                                        ' Passes this block's system number, 5.
                                        updatestartbankrefresh(tempplan, 5, startbank, currentfunds)
                                        ' Logs the rounded value passed on.
                                        logging.savelog("Update Start Bank Refresh - Previous Cumulative Total = " & startbank)
                                        ' Saves System 5's settings only on this accepted branch.
                                        saveback("System5", system5variables, profile)
                                    End If
                                End If
                            End If
                            ' Advances the series whenever there are rows, whatever happened to
                            ' the start bank.
                            If systembets.Rows.Count > 0 Then

                                ' The new value is what incrementflag receives.
                                system5flag += 1
                                ' Passes system5n. A failure is only logged.
                                If incrementflag(system5n, system5flag) Then
                                    Call logging.savelog("System 5 Series increased from " & system5flag - 1 & " to " & system5flag)
                                Else
                                    Call logging.savelog("Error updating System 5 Series Number from " & system5flag - 1 & " to " & system5flag)
                                End If


                            End If
                        End If
                        ' switch5 always ends up on after these two lines.
                        If switch5.Value = True Then switch5.Value = False
                        If switch5.Value = False Then switch5.Value = True

                        ' Five-second toast confirming System 5's restart.
                        ToastNotification.Show(Me, "System 5 Switched On as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        logging.savelog("System 5 Restarted as per daily refresh.")
                        ' Marks System 5 done until the minute changes.
                        resumerefresh5done = True
                        ' Leaving here restarts at most one system per call.
                        Exit Sub
                    End If
                End If
            End If


        End If

        ' System 6 follows the same steps as System 1, using its own settings, done flag, series
        ' flag and switch.
        If timeinbritishzone.Hour <> system6variables.grusstimehours Or timeinbritishzone.Minute <> system6variables.grusstimeminutes Then resumerefresh6done = False

        ' Reached only when Systems 1 to 5 did not restart on this call.
        If system6variables.resumerefresh = True And resumerefresh6done = False Then

            ' A fresh local, True only for a weekday chosen in system6variables.
            Dim dayofweek As Boolean = False
            ' day1 to day7 map to DayOfWeek 0 to 6 as before.
            If timeinbritishzone.DayOfWeek = 0 And system6variables.day1 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 1 And system6variables.day2 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 2 And system6variables.day3 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 3 And system6variables.day4 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 4 And system6variables.day5 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 5 And system6variables.day6 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 6 And system6variables.day7 = True Then dayofweek = True

            ' An unchosen day hands control on to System 7.
            If dayofweek Then
                ' An exact hour and minute match against system6variables, with the seconds
                ' ignored.
                If timeinbritishzone.Hour = system6variables.grusstimehours And
                   timeinbritishzone.Minute = system6variables.grusstimeminutes Then

                    ' A cancel here leaves System 6 to be retried by a later call within the
                    ' minute.
                    If con = False Then
                        ToastNotification.Show(Me, "LANTAVAN And Gruss Not connected. System 6 Start Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        Call logging.savelog("System 6 Restart Failed. No Gruss Connection.")
                        ' Pending window messages run before Systems 7 and 8 are examined.
                        Application.DoEvents()
                    Else


                        ' When off, System 6 only restarts, with no bank or series change.
                        If system6variables.resumearchive Then

                            ' Replaces systembets with System 6's table, built from system6flag
                            ' before the increment below.
                            systembets = updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
                            If system6variables.resumeupdate Then
                                ' The start bank work needs at least one row.
                                If systembets.Rows.Count > 0 Then
                                    Dim lastrow As Integer = systembets.Rows.Count - 1
                                    ' Rounded last-row C.Profit for System 6.
                                    Dim startbank As Double = Math.Round(CDbl(systembets.Rows(lastrow).Item("C.Profit")), 2)
                                    Dim currentfunds As Double = 0
                                    ' Surplus is optional. Without it the funds stay 0.
                                    If systembets.Columns.Contains("Surplus") Then currentfunds = Math.Round(CDbl(systembets.Rows(lastrow).Item("Surplus")), 2)

                                    ' The same 10 threshold as every other system.
                                    If startbank < 10 Then
                                        logging.savelog("Start Bank cannot be Less Than or Equal to 10. The Start Bank will not be updated")
                                    ElseIf system6variables.resumeupdateprofit = True And system6sessionprofit <= 0 Then
                                        'do nothing
                                    Else
                                        ' Holds System 6's plan for the call below.
                                        Dim tempplan As String = system6variables.selectedplan
                                        ' Passes this block's system number, 6.
                                        updatestartbankrefresh(tempplan, 6, startbank, currentfunds)
                                        ' Logs the accepted start bank.
                                        logging.savelog("Update Start Bank Refresh - Previous Cumulative Total = " & startbank)
                                        ' Saved only when the start bank was passed on.
                                        saveback("System6", system6variables, profile)
                                    End If
                                End If
                            End If
                            ' Re-tested because it may be reached without the resumeupdate branch
                            ' having run.
                            If systembets.Rows.Count > 0 Then

                                ' The flag is raised first, so the log lines below show the pair
                                ' of old and new values.
                                system6flag += 1
                                ' Only the log line depends on this result.
                                If incrementflag(system6n, system6flag) Then
                                    Call logging.savelog("System 6 Series increased from " & system6flag - 1 & " to " & system6flag)
                                Else
                                    Call logging.savelog("Error updating System 6 Series Number from " & system6flag - 1 & " to " & system6flag)
                                End If


                            End If
                        End If
                        ' The off-then-on sequence for switch6.
                        If switch6.Value = True Then switch6.Value = False
                        If switch6.Value = False Then switch6.Value = True

                        ' Five-second restart toast for System 6.
                        ToastNotification.Show(Me, "System 6 Switched On as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        logging.savelog("System 6 Restarted as per daily refresh.")
                        ' Prevents repeats during the rest of the scheduled minute.
                        resumerefresh6done = True
                        ' Leaving here restarts at most one system per call.
                        Exit Sub
                    End If
                End If
            End If


        End If

        ' System 7 follows the same steps as System 1, using its own settings, done flag, series
        ' flag and switch.
        If timeinbritishzone.Hour <> system7variables.grusstimehours Or timeinbritishzone.Minute <> system7variables.grusstimeminutes Then resumerefresh7done = False

        ' Reached only when Systems 1 to 6 did not restart on this call.
        If system7variables.resumerefresh = True And resumerefresh7done = False Then

            ' A fresh local for System 7's weekday test.
            Dim dayofweek As Boolean = False
            ' The same Sunday-first mapping, read from system7variables.
            If timeinbritishzone.DayOfWeek = 0 And system7variables.day1 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 1 And system7variables.day2 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 2 And system7variables.day3 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 3 And system7variables.day4 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 4 And system7variables.day5 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 5 And system7variables.day6 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 6 And system7variables.day7 = True Then dayofweek = True

            ' An unchosen day passes control to System 8.
            If dayofweek Then
                ' Exact hour and minute equality against System 7's settings.
                If timeinbritishzone.Hour = system7variables.grusstimehours And
                   timeinbritishzone.Minute = system7variables.grusstimeminutes Then

                    ' A cancelled System 7 does not stop System 8 from being checked in this call.
                    If con = False Then
                        ToastNotification.Show(Me, "LANTAVAN And Gruss Not connected. System 7 Start Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        Call logging.savelog("System 7 Restart Failed. No Gruss Connection.")
                        ' Queued messages run before System 8 is tested.
                        Application.DoEvents()
                    Else


                        ' Gates every one of System 7's stake, bank and series steps.
                        If system7variables.resumearchive Then

                            ' systembets now holds System 7's table, built with system7flag before
                            ' it is advanced.
                            systembets = updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
                            If system7variables.resumeupdate Then
                                ' No rows means no start bank change.
                                If systembets.Rows.Count > 0 Then
                                    Dim lastrow As Integer = systembets.Rows.Count - 1
                                    ' Rounded to two places before the threshold test.
                                    Dim startbank As Double = Math.Round(CDbl(systembets.Rows(lastrow).Item("C.Profit")), 2)
                                    Dim currentfunds As Double = 0
                                    ' Funds stay 0 without a Surplus column.
                                    If systembets.Columns.Contains("Surplus") Then currentfunds = Math.Round(CDbl(systembets.Rows(lastrow).Item("Surplus")), 2)

                                    ' 10.00 and above pass. Lower values are only logged.
                                    If startbank < 10 Then
                                        logging.savelog("Start Bank cannot be Less Than or Equal to 10. The Start Bank will not be updated")
                                    ElseIf system7variables.resumeupdateprofit = True And system7sessionprofit <= 0 Then
                                        'do nothing
                                    Else
                                        ' System 7's selected plan, used in the call below.
                                        Dim tempplan As String = system7variables.selectedplan
                                        ' Passes this block's system number, 7.
                                        updatestartbankrefresh(tempplan, 7, startbank, currentfunds)
                                        ' Records the start bank passed on for System 7.
                                        logging.savelog("Update Start Bank Refresh - Previous Cumulative Total = " & startbank)
                                        ' Saved only on this accepted branch.
                                        saveback("System7", system7variables, profile)
                                    End If
                                End If
                            End If
                            ' Checked again, independently of resumeupdate.
                            If systembets.Rows.Count > 0 Then

                                ' Raised before incrementflag sees it.
                                system7flag += 1
                                ' Passes system7n and the new flag. The outcome is only logged.
                                If incrementflag(system7n, system7flag) Then
                                    Call logging.savelog("System 7 Series increased from " & system7flag - 1 & " to " & system7flag)
                                Else
                                    Call logging.savelog("Error updating System 7 Series Number from " & system7flag - 1 & " to " & system7flag)
                                End If


                            End If
                        End If
                        ' The off-then-on sequence for switch7.
                        If switch7.Value = True Then switch7.Value = False
                        If switch7.Value = False Then switch7.Value = True

                        ' Five-second restart toast for System 7.
                        ToastNotification.Show(Me, "System 7 Switched On as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        logging.savelog("System 7 Restarted as per daily refresh.")
                        ' Marks System 7 done for the remaining seconds of its minute.
                        resumerefresh7done = True
                        ' Leaving here restarts at most one system per call, so System 8 waits if
                        ' it shares this minute.
                        Exit Sub
                    End If
                End If
            End If


        End If

        ' System 8 follows the same steps as System 1, using its own settings, done flag, series
        ' flag and switch. Being last, it runs only when no earlier system restarted on this call.
        If timeinbritishzone.Hour <> system8variables.grusstimehours Or timeinbritishzone.Minute <> system8variables.grusstimeminutes Then resumerefresh8done = False

        ' Reached only when Systems 1 to 7 all left their blocks without restarting on this call.
        If system8variables.resumerefresh = True And resumerefresh8done = False Then

            ' A fresh local for System 8's weekday test.
            Dim dayofweek As Boolean = False
            ' Sunday, 0, through Saturday, 6, map to day1 through day7 of system8variables.
            If timeinbritishzone.DayOfWeek = 0 And system8variables.day1 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 1 And system8variables.day2 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 2 And system8variables.day3 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 3 And system8variables.day4 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 4 And system8variables.day5 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 5 And system8variables.day6 = True Then dayofweek = True
            If timeinbritishzone.DayOfWeek = 6 And system8variables.day7 = True Then dayofweek = True

            ' On an unchosen day the method simply ends.
            If dayofweek Then
                ' Exact hour and minute equality against System 8's settings.
                If timeinbritishzone.Hour = system8variables.grusstimehours And
                   timeinbritishzone.Minute = system8variables.grusstimeminutes Then

                    ' As the last block, a cancel here ends the call with System 8 still eligible
                    ' for a retry within the minute.
                    If con = False Then
                        ToastNotification.Show(Me, "LANTAVAN And Gruss Not connected. System 8 Start Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        Call logging.savelog("System 8 Restart Failed. No Gruss Connection.")
                        ' Queued messages are processed just before the method returns.
                        Application.DoEvents()
                    Else


                        ' When off, System 8 only has its switch cycled.
                        If system8variables.resumearchive Then

                            ' systembets is left holding System 8's table after the method
                            ' returns.
                            systembets = updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
                            If system8variables.resumeupdate Then
                                ' No rows means no start bank change for System 8.
                                If systembets.Rows.Count > 0 Then
                                    Dim lastrow As Integer = systembets.Rows.Count - 1
                                    ' The newest row's C.Profit, rounded to two places.
                                    Dim startbank As Double = Math.Round(CDbl(systembets.Rows(lastrow).Item("C.Profit")), 2)
                                    Dim currentfunds As Double = 0
                                    ' Zero is used when there is no Surplus column.
                                    If systembets.Columns.Contains("Surplus") Then currentfunds = Math.Round(CDbl(systembets.Rows(lastrow).Item("Surplus")), 2)

                                    ' Below 10 after rounding is refused and logged.
                                    If startbank < 10 Then
                                        logging.savelog("Start Bank cannot be Less Than or Equal to 10. The Start Bank will not be updated")
                                    ElseIf system8variables.resumeupdateprofit = True And system8sessionprofit <= 0 Then
                                        'do nothing
                                    Else
                                        ' System 8's selected plan for the call below.
                                        Dim tempplan As String = system8variables.selectedplan
                                        ' Passes this block's system number, 8.
                                        updatestartbankrefresh(tempplan, 8, startbank, currentfunds)
                                        ' Logs the accepted start bank.
                                        logging.savelog("Update Start Bank Refresh - Previous Cumulative Total = " & startbank)
                                        ' Saves System 8's settings only on this branch.
                                        saveback("System8", system8variables, profile)
                                    End If
                                End If
                            End If
                            ' Runs even when the start bank step was skipped.
                            If systembets.Rows.Count > 0 Then

                                ' Advanced first, for example from 1 to 2, and kept even if
                                ' recording fails.
                                system8flag += 1
                                ' Passes system8n and the new value. The result only picks the log
                                ' line.
                                If incrementflag(system8n, system8flag) Then
                                    Call logging.savelog("System 8 Series increased from " & system8flag - 1 & " to " & system8flag)
                                Else
                                    Call logging.savelog("Error updating System 8 Series Number from " & system8flag - 1 & " to " & system8flag)
                                End If


                            End If
                        End If
                        ' The off-then-on sequence for switch8.
                        If switch8.Value = True Then switch8.Value = False
                        If switch8.Value = False Then switch8.Value = True

                        ' Five-second restart toast for System 8.
                        ToastNotification.Show(Me, "System 8 Switched On as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        logging.savelog("System 8 Restarted as per daily refresh.")
                        ' Keeps System 8 from restarting again until the scheduled minute has
                        ' passed.
                        resumerefresh8done = True
                        ' Being the last block, this exit has the same effect as reaching End Sub.
                        Exit Sub
                    End If
                End If
            End If


        End If


    End Sub

End Class
