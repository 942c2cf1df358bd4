''' <summary>
''' Replays a list of bets through a percentage-based staking scheme that raises the stake after
''' losses to win back the running deficit over a set number of bets, and returns the results as a
''' new table. runlayperrecovery copies each input row into parallel arrays and walks them in order.
''' For each row it computes the stake, profit, deficit and running bank, then writes one output
''' row. Summary figures (next stake, bet count, strike rate, cumulative profit) go into the table's
''' ExtendedProperties. When live is True it also totals session figures from the per-system start
''' row held in system1start through system8start, and may move that start back and save it.
''' </summary>
Module layperrecovery
    ''' <summary>
    ''' Input rows must carry Date, RaceDets, BetRef, MarketID, Selection, Odds and Result; values
    ''' are assigned to typed arrays without checks, so a DBNull or mistyped cell raises a cast
    ''' error at assignment.
    ''' </summary>
    Public Function runlayperrecovery(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean) As DataTable
        If live = True Then
            ' Only live runs call resetsessionstats, and they do so before any row is processed.
            Call resetsessionstats(system)
        End If

        ' The output column names differ from the input ones (for example "Race Dets" against
        ' "RaceDets"), so callers must read results by these names.
        Dim processdata As New DataTable
        processdata.Columns.Clear()
        processdata.Rows.Clear()
        processdata.Columns.Add("No.", GetType(Integer))
        processdata.Columns.Add("Date", GetType(Date))
        processdata.Columns.Add("System", GetType(String))
        processdata.Columns.Add("Race Dets", GetType(String))
        processdata.Columns.Add("Selection", GetType(String))
        processdata.Columns.Add("Bet Ref", GetType(String))
        processdata.Columns.Add("MarketID", GetType(String))
        processdata.Columns.Add("Odds", GetType(Double))
        processdata.Columns.Add("Stake", GetType(Double))
        processdata.Columns.Add("Result", GetType(String))
        processdata.Columns.Add("Profit", GetType(Double))
        processdata.Columns.Add("S.Deficit", GetType(Double))
        processdata.Columns.Add("C.Profit", GetType(Double))
        processdata.Columns.Add("Flag", GetType(String))

        ' nextstakereq is the stake for the row being processed and is recomputed at the end of
        ' each row for the next one; nextstake keeps the last value for the "nextstake" property.
        Dim nextstakereq As Double = 0
        Dim nextstake As Double = 0

        ' cumprofit starts at layperrecstart, so C.Profit is a running bank that includes the
        ' starting amount rather than profit counted from zero.
        Dim cumprofit As Double = (Math.Round(settings.layperrecstart, 2))
        Dim startprofit As Single = cumprofit
        Dim selectionno As Integer = 0
        Dim wonbets As Integer = 0
        Dim bets As Integer = settings.layperrecbets
        Dim startpoint As Single = settings.layperrecstart
        Dim percentage As Single = settings.layperrecpercent
        ' cyclecount counts losses in the current recovery cycle (0 means no cycle is open),
        ' betcount counts winning recovery bets taken within it, and subtotal is the cycle's
        ' running deficit, negative after losses.
        Dim cyclecount As Integer = 0
        Dim amount As Single = settings.layperrecamount
        Dim subtotal As Single = 0
        Dim subprofit As Single = 0
        Dim betcount As Integer = 0
        Dim commission As Boolean = settings.layperreccom
        Dim firststake As Boolean = settings.layperrecinitialstake
        Dim totstartsam As Single = 0
        ' analyslay holds the base stake in force when the current cycle began; it is captured on
        ' the first row and on any row taken while no cycle is open.
        Dim analyslay As Single = 0


        ' Base stake is a percentage of startpoint, e.g. start 500 and percent 2 gives 500/100*2 =
        ' 10.00.
        nextstakereq = startpoint / 100 * percentage
        nextstakereq = (Math.Round(nextstakereq, 2))

        Dim totalrecords = data.Rows.Count - 1

        ' Empty input returns an empty table whose next stake is the base stake and whose cprofit
        ' is the rounded start; none of the session properties are added on this path.
        If totalrecords = -1 Then
            processdata.ExtendedProperties.Add("nextstake", nextstakereq)
            processdata.ExtendedProperties.Add("totalbets", 0)
            processdata.ExtendedProperties.Add("strikerate", 0)
            processdata.ExtendedProperties.Add("cprofit", cumprofit)
            Return processdata
        End If

        ' totalrecords is the last index, so each array has exactly one slot per input row.
        Dim DateArray(totalrecords) As Date
        Dim BetrefArray(totalrecords) As String
        Dim racedetsarray(totalrecords) As String
        Dim seldetsarray(totalrecords) As String
        Dim marketarray(totalrecords) As String
        Dim oddsarray(totalrecords) As Double
        Dim stakearray(totalrecords) As Double
        Dim resultarray(totalrecords) As String
        Dim profitarray(totalrecords) As Double
        Dim straightdeficitarray(totalrecords) As Double
        Dim cumprofitarray(totalrecords) As Double
        Dim flagblankarray(totalrecords) As String


        Dim I As Integer = 0

        For Each row As DataRow In data.Rows
            DateArray(I) = row.Item("Date")
            racedetsarray(I) = row.Item("RaceDets")
            BetrefArray(I) = row.Item("BetRef")
            marketarray(I) = row.Item("MarketID")
            seldetsarray(I) = row.Item("Selection")
            oddsarray(I) = row.Item("Odds")
            resultarray(I) = row.Item("Result")
            profitarray(I) = 0.0#
            ' The stake recorded for a row is the value computed at the end of the previous row,
            ' or the base stake for the first row.
            stakearray(I) = nextstakereq

            If I = 0 Then
                analyslay = nextstakereq
            Else
                If cyclecount = 0 Then
                    analyslay = nextstakereq
                End If
            End If

            ' Only "Won" and "Assume Won" take this branch; every other result, "Awaits" included,
            ' goes through the losing branch.
            If resultarray(I) = "Won" Or resultarray(I) = "Assume Won" Then
                Dim profit As Double = 0
                ' Selections tagged #SBP, #SBE, #DP or #DS win stake*(odds-1); any other selection
                ' wins the stake itself, e.g. stake 10 at odds 4 gives 30.00 tagged and 10.00
                ' untagged.
                If InStr(seldetsarray(I), "#SBP") > 0 Then
                    profit = (Math.Round(((nextstakereq * oddsarray(I)) - (nextstakereq)), 2))
                ElseIf InStr(seldetsarray(I), "#SBE") > 0 Then
                    profit = (Math.Round(((nextstakereq * oddsarray(I)) - (nextstakereq)), 2))
                ElseIf InStr(seldetsarray(I), "#DP") > 0 Then
                    profit = (Math.Round(((nextstakereq * oddsarray(I)) - (nextstakereq)), 2))
                ElseIf InStr(seldetsarray(I), "#DS") > 0 Then
                    profit = (Math.Round(((nextstakereq * oddsarray(I)) - (nextstakereq)), 2))
                Else : profit = (Math.Round((nextstakereq), 2))
                End If
                ' Commission comes off the win as a percentage, e.g. 10.00 with comsystem 5
                ' becomes 9.50.
                If settings.comswitchsystem = True Then
                    profit = ((Math.Round(profit - (profit / 100 * settings.comsystem), 2)))
                End If

                profitarray(I) = profit


                ' With layperrectreatloss set, a win at odds below 1 is booked as a negative
                ' amount and handled like a loss, opening or extending the cycle, is not counted
                ' in wonbets, and is shown as "Neg. Won".
                If settings.layperrectreatloss = True And oddsarray(I) < 1 Then
                    If profit > 0 Then
                        profit = profit * -1
                    End If

                    profitarray(I) = profit

                    totstartsam = profitarray(I) * -1
                    subtotal = subtotal + profitarray(I)
                    subprofit = subtotal + profitarray(I)
                    cyclecount = cyclecount + 1
                    betcount = 0
                    ' The cycle closes once the loss count goes one past layperreccycle, e.g. with
                    ' layperreccycle 3 the fourth loss clears the counters and drops the
                    ' accumulated deficit.
                    If cyclecount - 1 = settings.layperreccycle Then
                        cyclecount = 0
                        betcount = 0
                        subtotal = 0
                    End If

                    resultarray(I) = "Neg. Won"
                Else
                    wonbets = wonbets + 1

                    ' A win on the first row clears all cycle state.
                    If I = 0 Then
                        cyclecount = 0
                        betcount = 0
                        subtotal = 0
                        subprofit = 0
                    Else
                        ' Each win adds its stake, not its profit, to subtotal, so the deficit
                        ' shrinks by the stakes taken.
                        subtotal = subtotal + nextstakereq

                        If cyclecount <> 0 Then
                            ' The cycle stays open until layperrecbets wins have been taken, e.g.
                            ' with layperrecbets 3 the first two wins raise betcount to 1 and 2
                            ' and the third closes the cycle.
                            If betcount + 1 < settings.layperrecbets Then
                                betcount = betcount + 1
                                cyclecount = cyclecount
                            Else
                                subtotal = 0
                                subprofit = 0
                                betcount = 0
                                cyclecount = 0
                            End If
                        Else
                            ' A win with no cycle open just keeps the state cleared.
                            subprofit = 0
                            subtotal = 0
                            betcount = 0
                            cyclecount = 0
                        End If
                    End If
                End If

            Else

                Dim profit As Double = 0
                If InStr(seldetsarray(I), "#SBP") > 0 Then
                    profit = (Math.Round(((oddsarray(I) * nextstakereq) - (nextstakereq)), 2))
                ElseIf InStr(seldetsarray(I), "#SBE") > 0 Then
                    profit = (Math.Round(((oddsarray(I) * nextstakereq) - (nextstakereq)), 2))
                ElseIf InStr(seldetsarray(I), "#DP") > 0 Then
                    profit = (Math.Round(((oddsarray(I) * nextstakereq) - (nextstakereq)), 2))
                ElseIf InStr(seldetsarray(I), "#DS") > 0 Then
                    profit = (Math.Round(((oddsarray(I) * nextstakereq) - (nextstakereq)), 2))
                Else
                    ' Untagged selections lose stake*(odds-1), e.g. stake 10 at odds 4 loses
                    ' 30.00; tagged ones produce the same amount positive.
                    profit = ((Math.Round(((nextstakereq * oddsarray(I)) - nextstakereq), 2)) * -1)
                End If

                ' This makes every amount in the losing branch zero or negative whatever the tag.
                If profit > 0 Then
                    profit = profit * -1
                End If

                profitarray(I) = profit

                totstartsam = profitarray(I) * -1
                subtotal = subtotal + profitarray(I)
                subprofit = subtotal + profitarray(I)
                cyclecount = cyclecount + 1
                betcount = 0
                If cyclecount - 1 = settings.layperreccycle Then
                    cyclecount = 0
                    betcount = 0
                    subtotal = 0
                End If

            End If

            selectionno = selectionno + 1

            ' Rounding after each addition keeps the running bank at two decimals.
            cumprofit = (Math.Round(cumprofit + profitarray(I), 2))
            cumprofitarray(I) = Math.Round(cumprofit, 2)
            ' S.Deficit is the cycle subtotal after this row, so it reads 0 on any row where the
            ' cycle closed.
            Dim tempsrs As Single = subtotal
            tempsrs = (Math.Round(tempsrs, 2))
            straightdeficitarray(I) = (Math.Round(tempsrs, 2))

            ' startpoint moves only when no cycle is open; with layperreclink it follows the bank,
            ' e.g. a bank of 520 at percent 2 gives a base stake of 10.40.
            If betcount = 0 And cyclecount = 0 Then
                If settings.layperreclink = True Then
                    startpoint = cumprofitarray(I)
                Else
                    startpoint = startpoint
                End If
            End If


            ' The next stake is the base percentage when no cycle is open, unchanged while wins
            ' are being taken inside a cycle, and a recovery stake right after a loss.
            If cyclecount = 0 Then
                nextstakereq = (Math.Round(startpoint / 100 * percentage, 2))
            Else
                If betcount <> 0 Then
                    nextstakereq = nextstakereq
                Else
                    ' The recovery stake spreads amount percent of the deficit over layperrecbets
                    ' bets, e.g. subtotal -30, amount 100 and bets 3 gives 30/100*100/3 = 10.00.
                    nextstakereq = ((Math.Round(subtotal * -1 / 100 * amount / bets, 2)))

                    ' layperrecinitialstake adds the base stake captured in analyslay on top of
                    ' the recovery stake.
                    If firststake = True Then
                        nextstakereq = Math.Round(nextstakereq + analyslay, 2)
                    End If

                    ' With layperreccom and comswitchsystem both set, the stake is grossed up by
                    ' commission plus commission on that commission, e.g. 10.00 at 5 adds 0.50 +
                    ' 0.025 before rounding.
                    If commission = True Then
                        If settings.comswitchsystem = True Then
                            Dim temp As Single = nextstakereq / 100 * settings.comsystem
                            temp = temp + (temp / 100 * settings.comsystem)
                            nextstakereq = Math.Round(nextstakereq + temp, 2)
                        Else
                        End If
                    Else
                    End If
                End If
            End If

            nextstake = nextstakereq
            ' Every row's Flag is written as "0".
            flagblankarray(I) = "0"

            Dim row2 As DataRow = processdata.NewRow()
            row2.Item("No.") = I + 1
            row2.Item("Date") = DateArray(I)
            row2.Item("System") = system
            row2.Item("Race Dets") = (racedetsarray(I))
            row2.Item("Selection") = (seldetsarray(I))
            row2.Item("Bet Ref") = (BetrefArray(I))
            row2.Item("MarketID") = (marketarray(I))
            row2.Item("Odds") = (oddsarray(I))
            row2.Item("Stake") = (stakearray(I))
            row2.Item("Result") = (resultarray(I))
            row2.Item("Profit") = (profitarray(I))
            row2.Item("S.Deficit") = (straightdeficitarray(I))
            row2.Item("C.Profit") = (cumprofitarray(I))
            row2.Item("Flag") = (flagblankarray(I))
            processdata.Rows.Add(row2)
            I = I + 1
        Next

        ' A pending last row reports 0 as the next stake; otherwise it is the stake computed after
        ' the final row.
        If resultarray(I - 1) = "Awaits" Then
            processdata.ExtendedProperties.Add("nextstake", 0)
        Else
            processdata.ExtendedProperties.Add("nextstake", nextstake)
        End If

        ' Strike rate divides winners by all rows, pending ones included, e.g. 3 wins in 8 rows
        ' gives 37.5; selectionno is at least 1 here because empty input returned earlier.
        Dim strikerate As Double = ((Math.Round(100 / selectionno * wonbets, 2)))
        processdata.ExtendedProperties.Add("totalbets", selectionno)
        processdata.ExtendedProperties.Add("strikerate", strikerate)
        processdata.ExtendedProperties.Add("cprofit", cumprofit)

        ' These stay at zero unless live is True, yet they are always added as properties.
        Dim systembets As Integer = 0
        Dim systemsessionstrike As Double = 0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0

        If live = True Then

            Dim session As Integer = 0

            ' session is the 1-based row at which the current session began for the named system;
            ' a name outside System1 to System8 leaves it 0.
            If system = "System1" Then
                session = system1start
            End If

            If system = "System2" Then
                session = system2start
            End If

            If system = "System3" Then
                session = system3start
            End If

            If system = "System4" Then
                session = system4start
            End If

            If system = "System5" Then
                session = system5start
            End If

            If system = "System6" Then
                session = system6start
            End If

            If system = "System7" Then
                session = system7start
            End If

            If system = "System8" Then
                session = system8start
            End If


            ' If the table is shorter than the stored start implies, the start moves back to one
            ' past the last row and is saved for that system.
            If cumprofitarray.Length < session - 1 Then
                session = cumprofitarray.Length + 1

                If system = "System1" Then
                    system1start = session
                End If

                If system = "System2" Then
                    system2start = session
                End If

                If system = "System3" Then
                    system3start = session
                End If

                If system = "System4" Then
                    system4start = session
                End If

                If system = "System5" Then
                    system5start = session
                End If

                If system = "System6" Then
                    system6start = session
                End If

                If system = "System7" Then
                    system7start = session
                End If

                If system = "System8" Then
                    system8start = session
                End If
            End If


            For Loopy As Integer = session - 1 To I - 1
                If resultarray(Loopy) = "Awaits" Then
                Else
                    If flagblankarray(Loopy) = "Stop Loss" Then
                        systemsessionstop = systemsessionstop + 1
                    End If

                    If flagblankarray(Loopy) = "Target" Then
                        systemsessioncount = systemsessioncount + 1
                    End If
                End If

                ' systembets counts pending rows too, while systemprofit below leaves them out.
                systembets = systembets + 1

                If resultarray(Loopy) = "Won" Or resultarray(Loopy) = "Assume Won" Then
                    systemsessionwinners = systemsessionwinners + 1
                End If

                ' Win and loss streaks reset each other; any other result leaves both as they are.
                If resultarray(Loopy) = "Won" Or resultarray(Loopy) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1
                    systemsessionloserow = 0
                ElseIf resultarray(Loopy) = "Lost" Or resultarray(Loopy) = "Assume Lost" Then
                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0
                End If

                If resultarray(Loopy) <> "Awaits" Then
                    systemprofit = (Math.Round(systemprofit + profitarray(Loopy), 2))
                End If
            Next

            ' Profit at start is the bank before the session's first row: the start amount for row
            ' 1, otherwise the cumulative profit of the row before it.
            If session = 1 Then
                systemprofitatstart = (Math.Round(startprofit, 2))
            Else
                systemprofitatstart = (Math.Round(cumprofitarray(session - 2), 2))
            End If

            ' Strike rate is 0 when nothing won; otherwise winners over all session rows, e.g. 2
            ' of 5 gives 40.
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                systemsessionstrike = (Math.Round(100 / systembets * systemsessionwinners, 2))
            End If
        Else

        End If

        processdata.ExtendedProperties.Add("systembets", systembets)
        processdata.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        processdata.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        processdata.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        processdata.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        processdata.ExtendedProperties.Add("systemprofit", systemprofit)
        processdata.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        processdata.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        processdata.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return processdata

    End Function

End Module
