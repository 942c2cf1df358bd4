''' <summary>
''' Replays a list of bets under a loss-recovery staking plan and returns a new table of stakes,
''' profits and running bank, with summary figures stored in the table's ExtendedProperties. Each
''' stake depends on the state left by the rows before it. Stakes are a level percentage of a base
''' bank until a loss opens a recovery cycle. Inside a cycle, stakes are sized to win back a share
''' of the accumulated deficit on each win. After the replay it can price the next bet from odds
''' passed in. For a live run it also totals results from the session start bet number held in
''' sessionresets for the named system.
''' </summary>
Module backrecovery3

    ''' <summary>
    ''' Expects data rows in bet order with Date, RaceDets, BetRef, MarketID, Selection, Odds and
    ''' Result columns. A newodds of 0 skips pricing the next bet.
    ''' </summary>
    Function runbackrecovery3(system As String, data As DataTable, settings As stakingvar, live As Boolean, newodds As Double) As DataTable
        If live Then sessionresets.resetsessionstats(system)
        Dim recoverytable As New DataTable

        recoverytable.Columns.Clear()
        recoverytable.Rows.Clear()
        recoverytable.Columns.Add("No.", GetType(Integer))
        recoverytable.Columns.Add("Date", GetType(Date))
        recoverytable.Columns.Add("System", GetType(String))
        recoverytable.Columns.Add("Race Dets", GetType(String))
        recoverytable.Columns.Add("Selection", GetType(String))
        recoverytable.Columns.Add("Bet Ref", GetType(String))
        recoverytable.Columns.Add("MarketID", GetType(String))
        recoverytable.Columns.Add("Odds", GetType(Double))
        recoverytable.Columns.Add("Stake", GetType(Double))
        recoverytable.Columns.Add("Result", GetType(String))
        recoverytable.Columns.Add("Profit", GetType(Double))
        recoverytable.Columns.Add("S.Deficit", GetType(Double))
        recoverytable.Columns.Add("C.Profit", GetType(Double))
        recoverytable.Columns.Add("Flag", GetType(String))

        Dim basestake As Double = 0
        Dim nextstake As Double = 0
        ' startbank becomes the running bank, rounded to two places after every bet. startbank2
        ' keeps the opening bank for the session start figure.
        Dim startbank As Double = Math.Round(settings.recthreestart, 2)
        Dim startbank2 As Single = startbank

        Dim totalbetcount As Integer = 0
        Dim winners As Integer = 0
        Dim strikerate As Double = 0
        Dim runningprofit As Single = 0
        Dim pandl As Double

        ' recthreebets is the number of recovery wins a deficit is split across, and also the
        ' number of wins that close a cycle.
        Dim bankpercent As Integer = settings.recthreebets
        Dim baseamount As Single = settings.recthreestart
        Dim bankcyclepercent As Single = settings.recthreepercent
        ' cycleswitch counts losses since the current recovery cycle opened, and counter counts
        ' wins inside it. Both at zero means level staking; any other state means recovery
        ' staking.
        Dim cycleswitch As Integer
        Dim bankcyclerecpercent As Single = settings.recthreerecover
        Dim counter As Integer = 0
        Dim commissionswitch As Boolean = settings.recthreecom
        Dim firststakeswitch As Boolean = settings.recthreestake
        Dim fixedstake As Single = 0
        Dim lastloss As Single = 0
        ' comstore holds the deficit, as a negative amount, that recovery stakes are sized
        ' against. strikefixed is the share of it each recovery win aims to return.
        Dim strikefixed As Single = 0
        Dim comstore As Single = 0

        ' A 500 bank at 2 percent gives a level stake of 10.00. This value is only reported as-is
        ' for empty data, because the loop sets its own stake for every row.
        basestake = Math.Round(settings.recthreestart / 100 * settings.recthreepercent, 2)

        Dim lastrow As Integer = data.Rows.Count - 1
        ' With no rows only the four basic keys are set, and the session keys below are never
        ' added.
        If lastrow = -1 Then
            recoverytable.ExtendedProperties.Add("nextstake", basestake)
            recoverytable.ExtendedProperties.Add("totalbets", 0)
            recoverytable.ExtendedProperties.Add("strikerate", 0)
            recoverytable.ExtendedProperties.Add("cprofit", startbank)

            Return recoverytable
        End If


        Dim datearray(lastrow) As Date
        Dim betrefarray(lastrow) As String
        Dim raceinfoarray(lastrow) As String
        Dim betinfoarray(lastrow) As String
        Dim marketidarray(lastrow) As String
        Dim oddsarray(lastrow) As Double
        Dim stakearray(lastrow) As Double
        Dim resultarray(lastrow) As String
        Dim profitarray(lastrow) As Double
        Dim classarray(lastrow) As Double
        Dim cumarray(lastrow) As Double
        Dim flagarray(lastrow) As String

        Dim index As Integer = 0

        For Each row As DataRow In data.Rows
            datearray(index) = row.Item("Date")
            raceinfoarray(index) = row.Item("RaceDets")
            betrefarray(index) = row.Item("BetRef")
            marketidarray(index) = row.Item("MarketID")
            betinfoarray(index) = row.Item("Selection")
            oddsarray(index) = row.Item("Odds")
            resultarray(index) = row.Item("Result")
            profitarray(index) = 0

            ' The first bet, and any bet placed while no cycle is open, uses the level stake.
            ' fixedstake remembers that stake for the optional top-up during recovery.
            If index = 0 Then
                basestake = Math.Round(baseamount / 100 * bankcyclepercent, 2)
                fixedstake = basestake
            Else
                If cycleswitch = 0 And counter = 0 Then
                    basestake = Math.Round(baseamount / 100 * bankcyclepercent, 2)
                    fixedstake = basestake
                Else
                    ' Each recovery win should return recthreerecover percent of the deficit
                    ' divided by recthreebets, so the stake is that amount over the net odds. With
                    ' comstore -20, 100 percent, 2 bets and odds 3.0, strikefixed is 10 and the
                    ' stake is 10 / 2 = 5.00.
                    strikefixed = comstore * -1 / 100 * bankcyclerecpercent / bankpercent
                    basestake = Math.Round(strikefixed / (oddsarray(index) - 1), 2)

                    ' With the first-stake option the recovery stake sits on top of the normal
                    ' level stake.
                    If firststakeswitch Then
                        basestake = basestake + fixedstake
                    End If

                    ' The gross-up takes the commission percentage of the stake, then the same
                    ' percentage of that amount. For a 5.00 stake at 5 percent it adds 0.25 +
                    ' 0.0125, giving 5.26. It runs only when both the recovery commission option
                    ' and the system commission switch are on.
                    If commissionswitch Then
                        If settings.comswitchsystem Then
                            Dim comadjust As Single
                            comadjust = basestake / 100 * settings.comsystem
                            comadjust = comadjust + comadjust / 100 * settings.comsystem
                            basestake = Math.Round(basestake + comadjust, 2)
                        Else

                        End If
                    Else

                    End If
                End If
            End If

            stakearray(index) = basestake

            ' update totals
            If resultarray(index) = "Won" Or resultarray(index) = "Assume Won" Then
                ' Only Won and Assume Won count as wins. Every other result, including Awaits, is
                ' booked in the else branch as a loss of the full stake.
                pandl = Math.Round(basestake * oddsarray(index) - basestake, 2)

                If settings.comswitchsystem Then
                    ' Commission comes off winning profit only, so 20.00 profit at 5 percent
                    ' becomes 19.00.
                    pandl = Math.Round(pandl - pandl / 100 * settings.comsystem, 2)
                End If

                profitarray(index) = Math.Round(pandl, 2)
                winners = winners + 1

                If index = 0 Then
                    cycleswitch = 0
                    counter = 0
                    runningprofit = 0
                    comstore = 0
                Else

                    ' A recovery win reduces the shown deficit by the targeted share, not by the
                    ' actual profit. It leaves comstore alone, so the next recovery stake aims at
                    ' the same share.
                    runningprofit = runningprofit + strikefixed
                    If cycleswitch <> 0 Then

                        ' The cycle closes once recthreebets wins have landed since the last loss.
                        ' With 2, the first win moves counter to 1 and the second returns
                        ' everything to level staking.
                        If counter + 1 < settings.recthreebets Then
                            counter = counter + 1
                            cycleswitch = cycleswitch
                        Else
                            runningprofit = 0
                            comstore = 0
                            counter = 0
                            cycleswitch = 0
                        End If
                    Else
                        comstore = 0
                        runningprofit = 0
                        counter = 0
                        cycleswitch = 0
                    End If

                End If

            Else
                ' A loss adds the stake to the deficit and makes comstore the whole new deficit,
                ' with any partial recovery already counted in. It also opens or extends the cycle
                ' and restarts the win count.
                profitarray(index) = -basestake
                If index = 0 Then
                    lastloss = profitarray(index) * 1
                    runningprofit = runningprofit + profitarray(index)
                    comstore = runningprofit
                    cycleswitch = cycleswitch + 1
                    counter = 0
                    If cycleswitch - 1 = settings.recthreecycles Then
                        cycleswitch = 0
                        counter = 0
                        runningprofit = 0
                    End If
                Else
                    lastloss = profitarray(index) * -1
                    runningprofit = runningprofit + profitarray(index)
                    comstore = runningprofit
                    cycleswitch = cycleswitch + 1
                    counter = 0
                    ' After recthreecycles plus one losses in a cycle the deficit is dropped, as
                    ' in the first-bet branch. With 3, the fourth loss brings cycleswitch to 4 and
                    ' resets to level staking. comstore keeps its value but is not read again
                    ' until the next loss overwrites it.
                    If cycleswitch - 1 = settings.recthreecycles Then
                        cycleswitch = 0
                        counter = 0
                        runningprofit = 0
                    End If
                End If

            End If

            totalbetcount = totalbetcount + 1
            ' The bank moves by each row's booked profit, so pending bets already show as losses
            ' in C.Profit.
            startbank = Math.Round(startbank + profitarray(index), 2)
            cumarray(index) = Math.Round(startbank, 2)
            ' S.Deficit shows runningprofit after this bet, and it is zero outside a cycle.
            Dim sdeficit As Single = runningprofit
            sdeficit = Math.Round(sdeficit, 2)
            classarray(index) = Math.Round(sdeficit, 2)

            ' Between cycles the dynamic option rebases the level stake on the current bank, so a
            ' bank of 600 at 2 percent stakes 12.00 next. Without it the opening bank is kept.
            If counter = 0 And cycleswitch = 0 Then
                If settings.recthreedynamic Then
                    baseamount = cumarray(index)
                Else
                    baseamount = baseamount
                End If
            End If

            ' When newodds is 0 and the last bet has settled, the nextstake key reports this -10.
            ' Every flag is "0", so the Stop Loss and Target session counts below stay zero for
            ' this plan.
            nextstake = -10
            basestake = nextstake
            flagarray(index) = "0"

            Dim newrow As DataRow = recoverytable.NewRow
            newrow.Item("No.") = index + 1
            newrow.Item("Date") = datearray(index)
            newrow.Item("System") = system
            newrow.Item("Race Dets") = raceinfoarray(index)
            newrow.Item("Selection") = betinfoarray(index)
            newrow.Item("Bet Ref") = betrefarray(index)
            newrow.Item("MarketID") = marketidarray(index)
            newrow.Item("Odds") = oddsarray(index)
            newrow.Item("Stake") = stakearray(index)
            newrow.Item("Result") = resultarray(index)
            newrow.Item("Profit") = profitarray(index)
            newrow.Item("S.Deficit") = classarray(index)
            newrow.Item("C.Profit") = cumarray(index)
            newrow.Item("Flag") = flagarray(index)

            recoverytable.Rows.Add(newrow)

            index = index + 1
        Next

        ' last row array(index -1)
        If newodds <> 0 Then
            ' The next bet is priced by the same rules as the loop, but on newodds and without
            ' rounding to two places.
            If cycleswitch = 0 And counter = 0 Then
                nextstake = baseamount / 100 * bankcyclepercent
            Else
                strikefixed = comstore * -1 / 100 * bankcyclerecpercent / bankpercent
                nextstake = strikefixed / (newodds - 1)

                If firststakeswitch Then
                    nextstake = nextstake + fixedstake
                End If

                If commissionswitch Then
                    If settings.comswitchsystem Then
                        Dim comadjust As Single
                        comadjust = nextstake / 100 * settings.comsystem
                        comadjust = comadjust + comadjust / 100 * settings.comsystem
                        nextstake = nextstake + comadjust
                    Else

                    End If
                Else

                End If
            End If
        End If

        ' A pending last bet reports a next stake of 0, whatever was priced above.
        If resultarray(index - 1) = "Awaits" Then
            recoverytable.ExtendedProperties.Add("nextstake", 0)
        Else
            recoverytable.ExtendedProperties.Add("nextstake", nextstake)
        End If

        ' Strike rate is the win percentage over all rows, pending ones included, so 4 wins in 10
        ' rows gives 40. totalbetcount is at least 1 here because empty data returned earlier.
        strikerate = Math.Round(100 / totalbetcount * winners, 2)

        recoverytable.ExtendedProperties.Add("totalbets", totalbetcount)
        recoverytable.ExtendedProperties.Add("strikerate", strikerate)
        recoverytable.ExtendedProperties.Add("cprofit", startbank)

        ' system settings
        Dim systemsessionbets As Integer = 0
        Dim systemsessionstrike As Double = 0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemsessionprofit As Double = 0
        Dim systemsessionprofitatstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0

        If live = True Then
            Dim startbetno As Integer = 0

            ' startbetno is a 1-based bet number kept per system. Names other than System1 to
            ' System8 leave it at 0.
            If system = "System1" Then
                startbetno = sessionresets.system1start
            End If

            If system = "System2" Then
                startbetno = sessionresets.system2start
            End If

            If system = "System3" Then
                startbetno = sessionresets.system3start
            End If

            If system = "System4" Then
                startbetno = sessionresets.system4start
            End If

            If system = "System5" Then
                startbetno = sessionresets.system5start
            End If

            If system = "System6" Then
                startbetno = sessionresets.system6start
            End If

            If system = "System7" Then
                startbetno = sessionresets.system7start
            End If

            If system = "System8" Then
                startbetno = sessionresets.system8start
            End If

            ' A stored start more than one past the last bet is pulled back to one past the last
            ' bet and saved for this system. For example, 10 rows and start 13 become 11.
            If cumarray.Length < startbetno - 1 Then
                startbetno = cumarray.Length + 1

                If system = "System1" Then
                    sessionresets.system1start = startbetno
                End If

                If system = "System2" Then
                    sessionresets.system2start = startbetno
                End If

                If system = "System3" Then
                    sessionresets.system3start = startbetno
                End If

                If system = "System4" Then
                    sessionresets.system4start = startbetno
                End If

                If system = "System5" Then
                    sessionresets.system5start = startbetno
                End If

                If system = "System6" Then
                    sessionresets.system6start = startbetno
                End If

                If system = "System7" Then
                    sessionresets.system7start = startbetno
                End If

                If system = "System8" Then
                    sessionresets.system8start = startbetno
                End If

            End If

            ' The session range runs from the stored start to the last row. A start one past the
            ' last bet gives an empty range and zero totals.
            For x As Integer = startbetno - 1 To index - 1

                If resultarray(x) = "Awaits" Then
                Else
                    If flagarray(x) = "Stop Loss" Then
                        systemsessionstop = systemsessionstop + 1
                    End If

                    If flagarray(x) = "Target" Then
                        systemsessioncount = systemsessioncount + 1
                    End If

                End If

                ' Pending bets count toward session bets, but they add no profit and leave both
                ' streaks unchanged.
                systemsessionbets = systemsessionbets + 1

                If resultarray(x) = "Won" Or resultarray(x) = "Assume Won" Then
                    systemsessionwinners = systemsessionwinners + 1

                End If

                ' The streak counters end as the length of the current run, so three wins after a
                ' loss leave winrow 3 and loserow 0.
                If resultarray(x) = "Won" Or resultarray(x) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1
                    systemsessionloserow = 0
                ElseIf resultarray(x) = "Lost" Or resultarray(x) = "Assume Lost" Then
                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0
                End If

                If resultarray(x) <> "Awaits" Then
                    systemsessionprofit = Math.Round(systemsessionprofit + profitarray(x), 2)
                End If

            Next

            ' For a start at bet 1, the bank at session start is the opening bank. Otherwise it is
            ' the running bank after the previous bet, so a start at bet 5 reads cumarray(3).
            If startbetno = 1 Then
                systemsessionprofitatstart = Math.Round(startbank2, 2)
            Else
                systemsessionprofitatstart = Math.Round(cumarray(startbetno - 2), 2)
            End If

            ' Zero winners skips the division, which also covers an empty session range.
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                systemsessionstrike = Math.Round(100 / systemsessionbets * systemsessionwinners, 2)
            End If

        Else

        End If

        recoverytable.ExtendedProperties.Add("systembets", systemsessionbets)
        recoverytable.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        recoverytable.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        recoverytable.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        recoverytable.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        recoverytable.ExtendedProperties.Add("systemprofit", systemsessionprofit)
        recoverytable.ExtendedProperties.Add("systemprofitatstart", systemsessionprofitatstart)
        recoverytable.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        recoverytable.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return recoverytable
    End Function

End Module
