' Runs the timed jobs the main form polls for: up to two scheduled Gruss market refreshes a day
' plus an "intelligent" refresh, a daily update of the global target and stop loss, an hourly
' tipster-selection refresh, and a midnight clearing of the day's selections. Every check compares
' the current time with a schedule and uses a flag in dailyrefresh so its job runs once per
' matching minute or hour. Each flag is re-armed once the clock leaves that window. Jobs that need
' Gruss check grussconnection.con first, then report the outcome with a toast and a log entry.
Imports DevComponents.DotNetBar

Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called repeatedly; each scheduled slot fires once in its configured UK minute. The flag for
    ''' a slot is reset whenever the clock is outside that minute, so repeated calls inside the
    ''' minute do nothing after the first.
    ''' </summary>
    Public Sub checkfordailyrefresh()
        Dim ukDatetime As DateTime
        ' "GMT Standard Time" is the Windows zone id for UK time, so the schedule follows GMT in
        ' winter and BST in summer whatever the machine's own zone.
        ukDatetime = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")
        If (ukDatetime.Hour <> profilesettings1.grusstimehours Or ukDatetime.Minute <> profilesettings1.grusstimeminutes) = True Then
            dailyrefresh.dailygrussdone = False
        End If
        If profilesettings1.grussrefresh = True And dailyrefresh.dailygrussdone = False Then
            If ukDatetime.Hour = profilesettings1.grusstimehours And ukDatetime.Minute = profilesettings1.grusstimeminutes Then
                ' A missing connection still marks the slot done below, so a failed slot is not
                ' retried until the next day's matching minute.
                Dim gc As Boolean = grussconnection.con
                If gc = False Then
                    ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Gruss Refresh 1 Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                    System.Windows.Forms.Application.DoEvents()
                    logging.savelog("Gruss Daily Refresh 1 Failed. No Gruss Connection.")
                Else
                    ' Cleared so loadallwin and mostrecentwin treat this as a scheduled refresh;
                    ' the intelligent branch below sets it True instead.
                    othervariables.doingintelrefresh = False
                    loadallwin()
                    racelistmanagement.mostrecentwin()
                    ToastNotification.Show(Me, "Gruss Markets Refresh 1 Completed as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                    logging.savelog("Gruss Daily Refresh 1 Completed")
                    System.Windows.Forms.Application.DoEvents()
                End If
                dailyrefresh.dailygrussdone = True
                ' Leaving here means slot 2 and the intelligent refresh are not evaluated on this
                ' call. If both slots share one time, slot 1 runs now and slot 2 runs on the next
                ' call within that minute.
                Exit Sub
            End If
        End If
        If (ukDatetime.Hour <> profilesettings1.grusstimehours2 Or ukDatetime.Minute <> profilesettings1.grusstimeminutes2) = True Then
            dailyrefresh.dailygrussdone2 = False
        End If
        If profilesettings1.grussrefresh = True And dailyrefresh.dailygrussdone2 = False Then
            If ukDatetime.Hour = profilesettings1.grusstimehours2 And ukDatetime.Minute = profilesettings1.grusstimeminutes2 Then
                Dim gc As Boolean = grussconnection.con
                If gc = False Then
                    ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Gruss Refresh 2 Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                    System.Windows.Forms.Application.DoEvents()
                    logging.savelog("Gruss Daily Refresh 2 Failed. No Gruss Connection.")
                Else
                    othervariables.doingintelrefresh = False
                    loadallwin()
                    racelistmanagement.mostrecentwin()
                    ToastNotification.Show(Me, "Gruss Markets Refresh 2 Completed as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                    logging.savelog("Gruss Daily Refresh 2 Completed")
                    System.Windows.Forms.Application.DoEvents()
                End If
                dailyrefresh.dailygrussdone2 = True
                Exit Sub
            End If
        End If

        ' Hours is only the hour component of the span. For example, 1h10m since the last
        ' intelligent refresh gives 1 and re-arms it, while 50 minutes gives 0 and keeps it
        ' blocked.
        Dim difference As TimeSpan = ukDatetime - dailyrefresh.dailygrussintellast
        If difference.Hours > 0 Then
            dailyrefresh.dailygrussintel = False
        End If
        ' The intelligent refresh is allowed only while grussconnection.secondstilloff lies
        ' strictly between 150 and 900.
        If profilesettings1.grussrefresh = True And grussconnection.secondstilloff < 900 And grussconnection.secondstilloff > 150 Then
            If dailyrefresh.dailygrussintel = False Then
                Dim gc As Boolean = grussconnection.con
                If gc = False Then
                    ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Gruss Intelligent Refresh Cancelled", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                    System.Windows.Forms.Application.DoEvents()
                    logging.savelog("Gruss Intelligent Refresh Failed. No Gruss Connection.")
                Else
                    ' Set True only for the duration of the load so the called routines can tell
                    ' an intelligent refresh from a scheduled one, then restored to False.
                    othervariables.doingintelrefresh = True
                    loadallwin()
                    racelistmanagement.mostrecentwin()
                    othervariables.doingintelrefresh = False
                    ToastNotification.Show(Me, "Gruss Intelligent Refresh Completed as per Daily Schedule Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                    logging.savelog("Gruss Intelligent Refresh Completed")
                    System.Windows.Forms.Application.DoEvents()
                End If
                ' The time is recorded even when the connection was missing, so the next attempt
                ' waits on the Hours test above.
                dailyrefresh.dailygrussintellast = ukDatetime
                dailyrefresh.dailygrussintel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs once in the configured UK minute when either the target or the stop-loss option is on.
    ''' Both values are always computed, but only the enabled ones overwrite the profile before the
    ''' settings are saved.
    ''' </summary>
    Public Sub checkfordailyglobalupdate()
        Dim ukDatetime As DateTime
        ukDatetime = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")
        If (ukDatetime.Hour <> profilesettings1.updateglobalhours Or ukDatetime.Minute <> profilesettings1.updateglobalminutes) = True Then
            dailyrefresh.dailyglobalupdatedone = False
        End If
        If profilesettings1.useupdateglobaltarget = True Or profilesettings1.useupdateglobalstoploss = True Then
            If dailyrefresh.dailyglobalupdatedone = False Then
                ' As with the refreshes, a failed connection still sets the done flag, so no retry
                ' happens within that minute.
                If ukDatetime.Hour = profilesettings1.updateglobalhours And ukDatetime.Minute = profilesettings1.updateglobalminutes Then
                    Dim gc As Boolean = grussconnection.con
                    If gc = False Then
                        ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Global Target Update Not Completed", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        System.Windows.Forms.Application.DoEvents()
                        logging.savelog("Global Daily Target Update Failed. No Gruss Connection.")
                    Else
                        Dim target As Double
                        target = addtotalsandgetvalue()
                        If profilesettings1.useupdateglobaltarget = True Then
                            profilesettings1.daystarget = target
                        End If
                        Dim stoploss As Double
                        stoploss = addtotalsandgetvalueloss()
                        If profilesettings1.useupdateglobalstoploss = True Then
                            profilesettings1.daysstoploss = stoploss
                        End If
                        ' Persists the whole profile, so the new day's target and stop loss
                        ' survive a restart.
                        databasesaves.savesettings(profilesettings1, profile)
                        ToastNotification.Show(Me, "Global Daily Target/Stoploss Update Completed as per Global Application Settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                        ' Both amounts are logged even when their option is off and the value was
                        ' not applied.
                        logging.savelog("Global Daily Target Update Completed - Target Set as " & target)
                        logging.savelog("Global Daily Stop Loss Update Completed - Target Set as " & stoploss)
                        System.Windows.Forms.Application.DoEvents()
                    End If
                    dailyrefresh.dailyglobalupdatedone = True
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sums the cumulative totals of systems 1-8 whose globaluse flag is set, rounds the sum to 2
    ''' places and returns globalpercent percent of it, rounded again. For example, selected totals
    ''' of 120.50 and 79.50 give 200.00; with globalpercent 10 the result is 20.00. With no system
    ''' selected it returns 0.
    ''' </summary>
    Function addtotalsandgetvalue() As Double
        Dim total As Double = 0
        If profilesettings1.globaluse1 = True Then
            total = total + system1cumtotal
        End If
        If profilesettings1.globaluse2 = True Then
            total = total + system2cumtotal
        End If
        If profilesettings1.globaluse3 = True Then
            total = total + system3cumtotal
        End If
        If profilesettings1.globaluse4 = True Then
            total = total + system4cumtotal
        End If
        If profilesettings1.globaluse5 = True Then
            total = total + system5cumtotal
        End If
        If profilesettings1.globaluse6 = True Then
            total = total + system6cumtotal
        End If
        If profilesettings1.globaluse7 = True Then
            total = total + system7cumtotal
        End If
        If profilesettings1.globaluse8 = True Then
            total = total + system8cumtotal
        End If
        total = Math.Round(total, 2)
        Dim newamount As Double = 0
        newamount = total / 100
        newamount = newamount * profilesettings1.globalpercent
        newamount = Math.Round(newamount, 2)
        Return newamount
    End Function
    ''' <summary>
    ''' Same sum as addtotalsandgetvalue, but scaled by globalpercentloss for the stop loss. For
    ''' example, a total of 200.00 with globalpercentloss 5 gives 10.00.
    ''' </summary>
    Function addtotalsandgetvalueloss() As Double
        Dim total As Double = 0
        If profilesettings1.globaluse1 = True Then
            total = total + system1cumtotal
        End If
        If profilesettings1.globaluse2 = True Then
            total = total + system2cumtotal
        End If
        If profilesettings1.globaluse3 = True Then
            total = total + system3cumtotal
        End If
        If profilesettings1.globaluse4 = True Then
            total = total + system4cumtotal
        End If
        If profilesettings1.globaluse5 = True Then
            total = total + system5cumtotal
        End If
        If profilesettings1.globaluse6 = True Then
            total = total + system6cumtotal
        End If
        If profilesettings1.globaluse7 = True Then
            total = total + system7cumtotal
        End If
        If profilesettings1.globaluse8 = True Then
            total = total + system8cumtotal
        End If
        total = Math.Round(total, 2)
        Dim newamount As Double = 0
        newamount = total / 100
        newamount = newamount * profilesettings1.globalpercentloss
        newamount = Math.Round(newamount, 2)
        Return newamount
    End Function
    ''' <summary>
    ''' Refreshes tipster selections at most once per hour. The first call at minute 45 or later
    ''' fires, and the flag is re-armed during minutes 0-44. A first call at, say, minute 52 still
    ''' fires for that hour.
    ''' </summary>
    Public Sub checkfordailyselections()
        Dim ukDatetime As DateTime
        ukDatetime = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")

        If ukDatetime.Minute >= 45 Then
            If dailyrefresh.doselectionrefresh = True Then
                jsonselections.getxmlselections(1, True, True, True, True, True, True, True, True)
                ToastNotification.Show(Me, "Tipster Selections Refreshed as per Each System's settings", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                dailyrefresh.doselectionrefresh = False
            End If
        Else
            If ukDatetime.Minute < 45 Then
                dailyrefresh.doselectionrefresh = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Clears the previous day's selections once during hour 0. The flag is armed in any other hour
    ''' and cleared only after a successful run.
    ''' </summary>
    Public Sub checkclearselections()
        Dim ukDatetime As DateTime
        ukDatetime = DateTime.Now
        ' Unlike the other checks, this uses the machine's local time shifted by grussgmt hours
        ' rather than the UK time-zone conversion.
        ukDatetime = ukDatetime.AddHours(profilesettings1.grussgmt)
        If ukDatetime.Hour <> 0 Then
            dailyrefresh.dailyclearselections = True
        End If
        If dailyrefresh.dailyclearselections = True Then
            If ukDatetime.Hour = 0 Then

                Dim gc As Boolean = grussconnection.con
                ' Without a connection the flag stays True, so the clear is retried on later calls
                ' throughout hour 0.
                If gc = True Then
                    othervariables.bettingdaystart = DateTime.Now
                    ' Rebuilds bettingdaystart as today's date plus the current local hour.
                    ' DateTime.Now.Date has no time part, so its Minute adds 0; a run at 00:37
                    ' gives 00:00.
                    Dim daystart As DateTime = othervariables.bettingdaystart.Date
                    daystart = daystart.AddHours(othervariables.bettingdaystart.Hour)
                    othervariables.bettingdaystart = daystart.AddMinutes(DateTime.Now.Date.Minute)
                    ' Placed selections, the selections table, the fast-results dictionary and the
                    ' targets are cleared before updateallstakes runs on the emptied state.
                    clearplacedselections()
                    clearselectionstable()
                    clearfastresultsdictionary()
                    cleartargets()
                    updateallstakes()
                    dailyrefresh.dailyclearselections = False
                    ' cancelrecord is emptied after the flag is dropped, which starts a fresh
                    ' daily record of bets.
                    cancelrecord.Clear()
                    logging.savelog("Previous Selections Cleared & Daily Record Of Bets Refreshed")
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Delegates entirely to updaterec.
    ''' </summary>
    Public Sub cleartargets()
        updaterec()

    End Sub
    ''' <summary>
    ''' Stores tempstart, rounded to 2 places, as the starting bank of the staking plan named by
    ''' selected, in the variables of the given system.
    ''' </summary>
    Public Sub updatestartbankrefresh(selected As String, system As Integer, tempstart As Double, extra As Double)
        ' For a system outside 1-8, temp stays this new stakingvar and the system variables are
        ' not touched.
        Dim temp As stakingvar = New stakingvar
        If system = 1 Then
            temp = system1variables
        End If
        If system = 2 Then
            temp = system2variables
        End If
        If system = 3 Then
            temp = system3variables
        End If
        If system = 4 Then
            temp = system4variables
        End If
        If system = 5 Then
            temp = system5variables
        End If
        If system = 6 Then
            temp = system6variables
        End If
        If system = 7 Then
            temp = system7variables
        End If
        If system = 8 Then
            temp = system8variables
        End If
        ' Single holds fewer significant digits than Double, so a large bank may not keep exactly
        ' 2 decimal places after the round.
        Dim startamount As Single = 0
        startamount = Math.Round(tempstart, 2)
        ' Plan names are compared as exact, case-sensitive strings; a name that matches none of
        ' these leaves every field unchanged. Each name maps to its own field, some of which, such
        ' as ht1 and rt21, do not follow the pattern of the others.
        If selected = "Level/Perc." Then
            temp.percentagestart = startamount
        End If
        If selected = "D alembert" Then
            temp.dalembertbank = startamount
        End If
        If selected = "Parlay" Then
            temp.parlaybank = startamount
        End If
        If selected = "Pro" Then
            temp.proadvancedbank = startamount
        End If
        If selected = "Secure" Then
            temp.secstart = startamount
        End If
        If selected = "Fixed" Then
            temp.advfixed2 = startamount
        End If
        If selected = "Kelly" Then
            temp.kellystart = startamount
        End If
        If selected = "Square Root" Then
            temp.rootstart = startamount
        End If
        If selected = "Labouchere" Then
            temp.labstart = startamount
        End If
        If selected = "Retirement" Then
            temp.retirestartbank = startamount
        End If
        If selected = "Bookies Bank" Then
            temp.bookiebank = startamount
        End If
        If selected = "Bookies Bank V2" Then
            temp.ht1 = startamount
        End If
        If selected = "XYZ" Then
            temp.xyzstart = startamount
        End If
        If selected = "Up X Down Y" Then
            temp.infinitestartbank = startamount
        End If
        If selected = "LP 28" Then
            temp.lp28startbank = startamount
        End If
        If selected = "Recovery" Then
            temp.recstart = startamount
        End If
        If selected = "Recovery Type 2" Then
            temp.rt21 = startamount
        End If
        If selected = "Recovery Type 3" Then
            temp.recthreestart = startamount
        End If
        If selected = "SAW" Then
            temp.sawstart = startamount
        End If
        If selected = "Rolling Doubles" Then
            temp.rollbank = startamount
        End If
        If selected = "Coup Master" Then
            temp.coupstartbank = startamount
        End If
        If selected = "1 Point" Then
            temp.onepointstartbank = startamount
        End If
        If selected = "i-TSM Plan" Then
            temp.iplanstart = startamount
        End If
        If selected = "Lay Level/Perc." Then
            temp.laylevelstart = startamount
        End If
        If selected = "Lay Liability" Then
            temp.layperliabilitybank = startamount
        End If
        If selected = "Lay Mixed" Then
            temp.laymixstart = startamount
        End If
        If selected = "Lay Maria" Then
            temp.laymariabank = startamount
        End If
        If selected = "Lay Ladder" Then
            temp.layladderstart = startamount
        End If
        If selected = "Lay Kelly" Then
            temp.laykellybank = startamount
        End If
        If selected = "Lay 1-4" Then
            temp.lay14start = startamount
        End If
        If selected = "Lay HiPro86 SP4" Then
            temp.layhiprostartbank = startamount
        End If
        If selected = "Lay % Recovery" Then
            temp.layperrecstart = startamount
        End If
        If selected = "Lay XYZ" Then
            temp.layxyzstart = startamount
        End If
        If selected = "Lay % Up Down" Then
            temp.layupdownstart = startamount
        End If
        If selected = "Lay Goff" Then
            temp.laygoffstart = startamount
        End If
        If selected = "Lay 1 Point" Then
            temp.layonepointstartbank = startamount
        End If

    End Sub

End Class
