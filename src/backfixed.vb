''' <summary>
''' Replays a list of bets under fixed-target staking. Each stake is sized so that a win at that
''' bet's odds earns a target profit, and the target is a percentage of the balance. The target
''' starts from the bank in settings.advfixed2 and is recomputed from the running balance either
''' after every bet or, when settings.advfixed4 is set, only on the last bet of each calendar day.
''' Each input row yields one output row with its stake, target, profit, running balance and a New
''' Day flag, and the run totals plus the stake for a bet at newodds go into the returned table's
''' ExtendedProperties. When live is True, session stats are reset through sessionresets and the
''' rows from the system's stored session start onward are summarised, with that start possibly
''' written back.
''' </summary>
Module backfixed
    ''' <summary>
    ''' newodds is the price of the next bet to be sized; when it is 0 the reported nextstake is
    ''' -10. Result values are treated as in runbackdalembert: Won and Assume Won win, Awaits is
    ''' pending, and anything else is settled as a loss.
    ''' </summary>
    Public Function runbackfixed(system As String,
                                 data As DataTable,
                                 settings As stakingvar,
                                 live As Boolean,
                                 newodds As Double) As DataTable

        If live = True Then
            sessionresets.resetsessionstats(system)
        End If

        Dim datatable1 As New DataTable

        datatable1.Columns.Clear()
        datatable1.Rows.Clear()

        datatable1.Columns.Add("No.", GetType(Integer))
        datatable1.Columns.Add("Date", GetType(Date))
        datatable1.Columns.Add("System", GetType(String))
        datatable1.Columns.Add("Race Dets", GetType(String))
        datatable1.Columns.Add("Selection", GetType(String))
        datatable1.Columns.Add("Bet Ref", GetType(String))
        datatable1.Columns.Add("MarketID", GetType(String))
        datatable1.Columns.Add("Odds", GetType(Double))
        datatable1.Columns.Add("Stake", GetType(Double))
        datatable1.Columns.Add("Target", GetType(Double))
        datatable1.Columns.Add("Result", GetType(String))
        datatable1.Columns.Add("Profit", GetType(Double))
        datatable1.Columns.Add("C.Profit", GetType(Double))
        datatable1.Columns.Add("Flag", GetType(String))
        Dim origstake As Double = 0
        Dim nextstake As Double = 0
        Dim nstake As Double = 0
        Dim strikerate As Double
        ' The running balance starts at the bank, so cp holds balances rather than profit since
        ' the first bet.
        Dim cprofit As Double = Math.Round(settings.advfixed2, 2) 'cumulative profit
        Dim cprofit1 As Single = cprofit
        Dim totalbets As Integer = 0
        Dim winners As Integer = 0
        Dim lastnewdaycp As Single = 0
        Dim lastdayprofit As Single = 0
        nextstake = -10
        ' origstake is the target profit, not a stake. For example, a bank of 500 and advfixed3 2
        ' give 500 / 100 * 2 = 10; the value passes through CSng, so it is held at Single
        ' precision.
        origstake = (settings.advfixed2 / 100) * settings.advfixed3
        origstake = CSng(Math.Round(origstake, 2))

        If newodds <> 0 Then
            ' This is the stake that wins the target at newodds: 10 / (3 - 1) = 5 at odds 3.
            nstake = Math.Round(origstake / (newodds - 1), 2)
        Else
            nstake = -10
        End If

        nextstake = nstake


        Dim rows As Integer = data.Rows.Count - 1

        ' With no rows, nextstake is the stake sized for newodds from the starting target, and the
        ' nine session keys are not added.
        If rows = -1 Then
            datatable1.ExtendedProperties.Add("nextstake", nextstake)
            datatable1.ExtendedProperties.Add("totalbets", 0)
            datatable1.ExtendedProperties.Add("strikerate", 0)
            datatable1.ExtendedProperties.Add("cprofit", cprofit)
            Return datatable1
        End If

        ' The current time, shifted by profilesettings1.grussgmt hours, is used only to decide
        ' whether the last row's day has ended.
        Dim nowdate As Date = Date.Now
        nowdate = nowdate.AddHours(profilesettings1.grussgmt)

        Dim counter As Integer

        Dim datearray(rows) As Date
        Dim betref(rows) As String
        Dim racedetails(rows) As String
        Dim market(rows) As String
        Dim selection(rows) As String
        Dim betod(rows) As Double
        Dim backstake(rows) As Double
        Dim sp(rows) As Double
        Dim result(rows) As String
        Dim profit(rows) As Double
        Dim cp(rows) As Double
        Dim newday(rows) As String

        counter = 0

        For Each row1 As DataRow In data.Rows
            datearray(counter) = row1("Date")
            racedetails(counter) = row1("RaceDets")
            betref(counter) = row1("BetRef")
            market(counter) = row1("MarketID")
            selection(counter) = row1("Selection")
            betod(counter) = row1("Odds")
            Try
                ' Odds of 1 or under are raised to 1.01 before the stake divides by odds - 1.
                If betod(counter) <= 1 Then
                    betod(counter) = 1.01
                End If
            Catch ex As Exception
                betod(counter) = 1.01
            End Try
            result(counter) = row1("Result")
            profit(counter) = 0
            ' Each row's stake comes from the target in force before this row. For example, a
            ' target of 10 at odds 1.5 gives 10 / 0.5 = 20, and at the 1.01 floor it gives 10 /
            ' 0.01 = 1000.
            nextstake = Math.Round(origstake / (betod(counter) - 1), 2)
            backstake(counter) = nextstake

            If result(counter) = "Won" Or result(counter) = "Assume Won" Then
                Dim profit1 As Double
                ' Before commission, a win returns the target give or take rounding: 20 * 1.5 - 20
                ' = 10. When comswitchsystem is set, comsystem percent of that is then taken off.
                profit1 = Math.Round(nextstake * betod(counter) - nextstake, 2)

                If settings.comswitchsystem = True Then
                    profit1 = Math.Round(profit1 - (profit1 / 100 * settings.comsystem), 2)
                End If

                profit(counter) = profit1
                winners = winners + 1

            Else
                ' Every non-winning result, including Awaits, is booked as a loss of the stake.
                profit(counter) = -nextstake
            End If

            totalbets = totalbets + 1
            cprofit = Math.Round(cprofit + profit(counter), 2)
            cp(counter) = Math.Round(cprofit, 2)


            'checking next staking
            Dim datetocheck As Date

            datetocheck = datearray(counter)

            ' A row ends its day when the next input row has a later calendar date; times of day
            ' are ignored, and only the next row is compared, so rows are expected in date order.
            If counter < rows Then
                Dim nextdate As Date = data.Rows(counter + 1).Item("Date")

                If nextdate.Date > datetocheck.Date Then
                    newday(counter) = "New Day"
                End If
            Else

                ' The last row is flagged only once the adjusted current date has passed its date,
                ' so a bet placed today is not yet treated as the end of the day.
                If nowdate.Date > datetocheck.Date Then
                    newday(counter) = "New Day"
                End If

            End If

            ' With advfixed4 on, the target is rebased to advfixed3 percent of the balance only on
            ' New Day rows, so every bet in a day shares one target; otherwise it is rebased after
            ' every bet. For example, a balance of 540 at 2 percent gives 10.8.
            If settings.advfixed4 = True Then
                If newday(counter) = "New Day" Then
                    origstake = (cprofit / 100) * settings.advfixed3
                    origstake = CSng(Math.Round(origstake, 2))
                    sp(counter) = Math.Round(origstake, 2)
                Else
                    origstake = origstake
                    sp(counter) = Math.Round(origstake, 2)
                End If
            Else
                origstake = (cprofit / 100) * settings.advfixed3
                origstake = CSng(Math.Round(origstake, 2))
                sp(counter) = Math.Round(origstake, 2)

            End If

            Dim datarow As DataRow = datatable1.NewRow

            datarow("No.") = counter + 1
            datarow("Date") = datearray(counter)
            datarow("System") = system
            datarow("Race Dets") = racedetails(counter)
            datarow("Selection") = selection(counter)
            datarow("Bet Ref") = betref(counter)
            datarow("MarketID") = market(counter)
            datarow("Odds") = betod(counter)
            datarow("Stake") = backstake(counter)
            ' sp holds the target after this row's rebase, so the Target column shows the target
            ' for the following bet, not the one this row's stake was sized from.
            datarow("Target") = sp(counter)
            datarow("Result") = result(counter)
            datarow("Profit") = profit(counter)
            datarow("C.Profit") = cp(counter)
            datarow("Flag") = newday(counter)
            datatable1.Rows.Add(datarow)



            counter = counter + 1
        Next


        ' The reported next stake uses the target left by the last row and is sized for newodds,
        ' with -10 again returned when newodds is 0.
        If newodds <> 0 Then
            nstake = Math.Round(origstake / (newodds - 1), 2)
        Else
            nstake = -10
        End If

        ' counter equals the row count here; when the last bet is still pending, the next stake is
        ' reported as 0.
        If result(counter - 1) = "Awaits" Then
            datatable1.ExtendedProperties.Add("nextstake", 0)
        Else
            datatable1.ExtendedProperties.Add("nextstake", nstake)
        End If

        ' totalbets is at least 1 because the empty case returned earlier; for example, 2 wins in
        ' 8 bets give 100 / 8 * 2 = 25.
        strikerate = Math.Round(100 / totalbets * winners, 2)

        datatable1.ExtendedProperties.Add("totalbets", totalbets)
        datatable1.ExtendedProperties.Add("strikerate", strikerate)
        datatable1.ExtendedProperties.Add("cprofit", cprofit)

        ' The session values default to 0 and are always written below, so when live is False
        ' every session key is reported as 0.
        Dim systembets As Integer = 0
        Dim systemsessionstrike As Double = 0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0

        Dim systemsessionprofit As Double = 0
        Dim systemsessionprofitatstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0

        If live = True Then
            Dim sessionstart As Integer = 0

            ' Only the names System1 to System8 map to a stored start; sessionstart is a 1-based
            ' row number.
            If system = "System1" Then
                sessionstart = sessionresets.system1start
            End If
            If system = "System2" Then
                sessionstart = sessionresets.system2start
            End If
            If system = "System3" Then
                sessionstart = sessionresets.system3start
            End If
            If system = "System4" Then
                sessionstart = sessionresets.system4start
            End If
            If system = "System5" Then
                sessionstart = sessionresets.system5start
            End If
            If system = "System6" Then
                sessionstart = sessionresets.system6start
            End If
            If system = "System7" Then
                sessionstart = sessionresets.system7start
            End If
            If system = "System8" Then
                sessionstart = sessionresets.system8start
            End If

            ' When the stored session start lies beyond the ledger, it is moved back to just past
            ' the last row and written back for this system.
            If cp.Length < sessionstart - 1 Then
                sessionstart = cp.Length + 1
                If system = "System1" Then
                    sessionresets.system1start = sessionstart
                End If
                If system = "System2" Then
                    sessionresets.system2start = sessionstart
                End If
                If system = "System3" Then
                    sessionresets.system3start = sessionstart
                End If
                If system = "System4" Then
                    sessionresets.system4start = sessionstart
                End If
                If system = "System5" Then
                    sessionresets.system5start = sessionstart
                End If
                If system = "System6" Then
                    sessionresets.system6start = sessionstart
                End If
                If system = "System7" Then
                    sessionresets.system7start = sessionstart
                End If
                If system = "System8" Then
                    sessionresets.system8start = sessionstart
                End If

            End If

            ' Walks zero-based indexes from the session's first row to the last row; a start moved
            ' to one past the last row makes the loop run zero times.
            For n As Integer = sessionstart - 1 To counter - 1
                If result(n) = "Awaits" Then
                Else
                    ' This function only ever writes the New Day flag, so the Stop Loss and Target
                    ' counts stay 0 here; systembets below also counts pending rows.
                    If newday(n) = "Stop Loss" Then
                        systemsessionstop = systemsessionstop + 1
                    End If
                    If newday(n) = "Target" Then
                        systemsessioncount = systemsessioncount + 1
                    End If
                End If

                systembets = systembets + 1
                ' The streaks describe the run ending at the last row: a win clears the losing
                ' run, Lost or Assume Lost clears the winning run, and any other result leaves
                ' both unchanged.
                If result(n) = "Won" Or result(n) = "Assume Won" Then
                    systemsessionwinners = systemsessionwinners + 1
                End If
                'winners
                If result(n) = "Won" Or result(n) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1
                    systemsessionloserow = 0
                ElseIf result(n) = "Lost" Or result(n) = "Assume Lost" Then
                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0
                End If
                If result(n) = "Awaits" Then
                Else
                    ' Session profit skips pending rows, although their stake was subtracted from
                    ' the running balance.
                    systemsessionprofit = Math.Round(systemsessionprofit + profit(n), 2)
                End If
            Next

            ' The balance before the session is the starting bank for a start at row 1, and
            ' otherwise the balance after the preceding row; for example, sessionstart 3 reads
            ' cp(1), the balance after the second row.
            If sessionstart = 1 Then
                systemsessionprofitatstart = Math.Round(cprofit1, 2)
            Else
                systemsessionprofitatstart = Math.Round(cp(sessionstart - 2), 2)
            End If


            ' Testing winners also protects the division, since any winner means systembets is at
            ' least 1.
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                systemsessionstrike = Math.Round(100 / systembets * systemsessionwinners, 2)
            End If
        Else

        End If

        ' These nine keys are added on every path that reaches this point, live or not.
        datatable1.ExtendedProperties.Add("systembets", systembets)
        datatable1.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        datatable1.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        datatable1.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        datatable1.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        datatable1.ExtendedProperties.Add("systemprofit", systemsessionprofit)
        datatable1.ExtendedProperties.Add("systemprofitatstart", systemsessionprofitatstart)
        datatable1.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        datatable1.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return datatable1

    End Function

End Module
