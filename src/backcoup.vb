''' <summary>
''' Replays a list of bets under a coup staking plan and returns a results table with each bet's
''' stake, coup number, remaining target, profit, bank and surplus. In this plan a target profit, a
''' percentage of the bank split over a number of coups, is won coup by coup. runbackcoup lowers the
''' current coup's remaining target by each win and raises it by each lost stake. A win that
''' overshoots the target rolls the surplus into the next coup, and the plan restarts from the
''' current bank after the last coup or a stop loss. calccom grosses up an amount for commission and
''' helps turn the final remaining target into the odds needed at the next stake, stored with the
''' totals and, when live, session figures as extended properties.
''' </summary>
Module backcoup
    Public coupodds1 As Double = 0
    Public coupodds2 As Double = 0
    Public coupodds3 As Double = 0
    Public coupodds4 As Double = 0
    Public coupodds5 As Double = 0
    Public coupodds6 As Double = 0
    Public coupodds7 As Double = 0
    Public coupodds8 As Double = 0


    ''' <summary>
    ''' When onoff is set, this adds comamount percent of amount and then that percent again of the
    ''' added part, so roughly amount is left after commission is taken: 20 at 5 gives 20 + 1 + 0.05
    ''' = 21.05, and 21.05 less 5 percent is about 20. When off, amount is returned unrounded.
    ''' </summary>
    Public Function calccom(amount As Single, onoff As Boolean, comamount As Double) As Single

        If onoff = True Then
            'calculate com
            Dim comval As Single = (amount / 100 * comamount)
            comval += ((comval / 100 * comamount))
            amount = Math.Round(amount + comval, 2)
        Else

        End If


        Return amount
    End Function
    ''' <summary>
    ''' settings.coupstartbank is the starting bank, couppervalue the percent of it to be won, and
    ''' coupnovalue the number of coups it is split into. coupdivvalue divides a remaining target
    ''' into a stake, and coupstoplossvalue is the percent of the bank a next stake may reach before
    ''' a stop loss.
    ''' </summary>
    Public Function runbackcoup(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable
        If live Then
            resetsessionstats(system)
        End If
        Dim dt As New DataTable
        dt.Columns.Clear()
        dt.Rows.Clear()
        dt.Columns.Add("No.", GetType(Integer))
        dt.Columns.Add("Date", GetType(Date))
        dt.Columns.Add("System", GetType(String))
        dt.Columns.Add("Race Dets", GetType(String))
        dt.Columns.Add("Selection", GetType(String))
        dt.Columns.Add("Bet Ref", GetType(String))
        dt.Columns.Add("MarketID", GetType(String))
        dt.Columns.Add("Odds", GetType(Double))
        dt.Columns.Add("Stake", GetType(Double))
        dt.Columns.Add("C.No.", GetType(Double))
        dt.Columns.Add("C.Tar.", GetType(Double))
        dt.Columns.Add("Result", GetType(String))
        dt.Columns.Add("Profit", GetType(Double))
        dt.Columns.Add("C.Profit", GetType(Double))
        dt.Columns.Add("Surplus", GetType(Double))
        dt.Columns.Add("Rem.", GetType(Double))
        dt.Columns.Add("Flag", GetType(String))
        Dim nextstake As Double = 0.0
        Dim calcstake As Double = 0.0
        ' bank is the running bank; cbank keeps the starting value as the session baseline when
        ' the session begins at row 1.
        Dim bank As Double = Math.Round(settings.coupstartbank, 2)
        Dim bets As Integer = 0
        Dim wins As Integer = 0
        Dim coupstartbank As Single = settings.coupstartbank
        Dim cbank As Single = bank
        Dim cp As Single = settings.couppervalue
        Dim cl As Integer = settings.coupnovalue
        Dim cd As Single = settings.coupdivvalue
        Dim cd1 As Single = 0
        ' avgodds holds the per-coup target, runbank what is still to win in the current coup,
        ' count1 the current coup number, and lspend the surplus carried from a coup won by more
        ' than its target.
        Dim avgodds As Single = 0
        Dim runbank As Single = 0
        Dim count1 As Integer = 0
        Dim coupodds As Double = 0
        Dim lspend As Single = 0
        ' With a bank of 1000, cp 10 and cl 5, the per-coup target is 1000 * 10% / 5 = 20, which
        ' is also the first remaining target.
        avgodds = coupstartbank / 100 * cp
        avgodds = Math.Round(avgodds / cl, 2)
        runbank = avgodds
        count1 = 1

        ' The opening stake is the target divided by coupdivvalue; without coupmin2 it is raised
        ' to at least the whole target, so with a divisor of 4 the stake is 20 instead of 5.
        If settings.coupmin2 = True Then
            nextstake = Math.Round(((settings.coupstartbank / 100 * settings.couppervalue) / settings.coupnovalue) / settings.coupdivvalue, 2)
        Else
            nextstake = Math.Round(((settings.coupstartbank / 100 * settings.couppervalue) / settings.coupnovalue) / settings.coupdivvalue, 2)
            Dim checknext As Single = settings.coupstartbank / 100 * settings.couppervalue
            checknext = Math.Round(checknext / settings.coupnovalue, 2)

            If nextstake < checknext Then
                nextstake = Math.Round(checknext, 2)
            End If
        End If

        Dim n As Integer = data.Rows.Count - 1
        If n = -1 Then
            Dim varcom As Double = 0
            ' The odds reported are those that would win, after the commission gross-up, either
            ' the whole remaining target when less than half the per-coup target is left, or the
            ' part above half of it otherwise. With target 20, stake 20 and no commission, that is
            ' 10 / 20 + 1 = 1.5.
            If runbank < (avgodds / 2) Then
                varcom = calccom(runbank, settings.comswitchsystem, settings.comsystem)
            Else
                varcom = calccom(runbank - (avgodds / 2), settings.comswitchsystem, settings.comsystem)
            End If
            coupodds = Math.Round((varcom / nextstake) + 1, 2)
            ' Odds are floored at 1.01.
            If coupodds < 1.01 Then coupodds = 1.01
            dt.ExtendedProperties.Add("nextstake", nextstake)
            dt.ExtendedProperties.Add("totalbets", 0)
            dt.ExtendedProperties.Add("strikerate", 0)
            dt.ExtendedProperties.Add("cprofit", bank)
            dt.ExtendedProperties.Add("coupodds", coupodds)
            Return dt
        Else
            Dim ddate(n) As Date
            Dim dbetref(n) As String
            Dim draceDets(n) As String
            Dim dselection(n) As String
            Dim dmarketid(n) As String
            Dim dOdds(n) As Double
            Dim dStake(n) As Double
            Dim dcoupno(n) As Double
            Dim dercoup(n) As Double
            Dim dresult(n) As String
            Dim dprofit(n) As Double
            Dim dbank(n) As Double
            Dim dsurplus(n) As Double
            Dim dRem(n) As Double
            Dim dflag(n) As String
            Dim c2 As Integer = 0
            Dim c As Integer = 0
            For Each row As DataRow In data.Rows
                ddate(c) = row("Date")
                draceDets(c) = row("RaceDets")
                dbetref(c) = row("BetRef")
                dmarketid(c) = row("MarketID")
                dselection(c) = row("Selection")
                dOdds(c) = row("Odds")
                dresult(c) = row("Result")
                dprofit(c) = 0.0

                'coup profits
                dStake(c) = nextstake
                ' C.No. shows the coup this bet belongs to and C.Tar. the target still to win
                ' before the bet is settled.
                dcoupno(c) = count1
                dercoup(c) = Math.Round(runbank, 2)
                ' Only Won and Assume Won pay; any other result, Awaits included, is settled as a
                ' loss.
                If dresult(c) = "Won" Or dresult(c) = "Assume Won" Then
                    Dim varT As Double = Math.Round((nextstake * dOdds(c)) - nextstake, 2)
                    If settings.comswitchsystem = True Then varT = Math.Round(varT - ((varT / 100) * settings.comsystem), 2)
                    dprofit(c) = varT
                    wins += 1
                    ' A win lowers the remaining target by its net profit; on the first row the
                    ' target starts from avgodds, the same value runbank was set to.
                    If c = 0 Then
                        runbank = Math.Round(avgodds - dprofit(c), 2)
                    Else
                        runbank = Math.Round(runbank - dprofit(c), 2)
                    End If

                    ' Reaching or passing zero lands the coup: the overshoot becomes surplus and
                    ' is taken off the next coup's target. With target 20, 8 remaining and a win
                    ' of 11, the surplus is 3 and the next coup needs 17.
                    If runbank <= 0 Then
                        lspend += (-runbank)
                        count1 += 1
                        dflag(c) = "Landed!"
                        c2 = 2
                        ' After the last coup the plan restarts at coup 1 with a target recomputed
                        ' from the bank after this win; for example, 1100 at cp 10 over 5 coups
                        ' gives 22.
                        If count1 > cl Then
                            count1 = 1
                            If c = 0 Then
                                avgodds = ((coupstartbank + dprofit(c)) / 100) * cp
                            Else
                                avgodds = ((dbank(c - 1) + dprofit(c)) / 100) * cp
                            End If

                            avgodds = Math.Round(avgodds / cl, 2)
                            runbank = Math.Round(avgodds - lspend, 2)
                            count1 = 1
                        Else

                            runbank = Math.Round(avgodds - lspend, 2)

                        End If
                        ' Surplus records the overshoot for this row, and the carried amount is
                        ' then cleared.
                        dsurplus(c) = Math.Round(lspend, 2)
                        lspend = 0
                    Else
                        ' Getting to half the target or below without landing flags Job Target
                        ' once. Later wins in the same stretch are flagged Job Target X until c2
                        ' changes on a landing or stop loss.
                        If runbank <= (avgodds / 2) Then
                            If c2 <> 1 Then
                                dflag(c) = "Job Target"
                                c2 = 1
                            Else
                                dflag(c) = "Job Target X"
                            End If

                            ' lspend is cleared each time it is recorded on a landing, so this
                            ' column shows 0 on these rows.
                            dsurplus(c) = lspend
                        End If

                    End If
                Else
                    'lost
                    dprofit(c) = -nextstake
                    ' A loss adds the lost stake back onto the remaining target.
                    runbank = Math.Round(runbank - dprofit(c), 2)

                    ' With coupstoploss set, the next stake (remaining target / cd) is compared
                    ' with coupstoplossvalue percent of the bank after this loss. When it is
                    ' larger, the coups restart at coup 1 with a target recomputed from that bank.
                    ' A bank of 980 at 5 percent allows 49, so 220 remaining with cd 4, a stake of
                    ' 55, triggers it.
                    If settings.coupstoploss = True Then
                        Dim runtotal As Single = runbank / cd
                        Dim runtotal2 As Single = 0
                        If c = 0 Then
                            runtotal2 = ((settings.coupstartbank + dprofit(c)) / 100) * settings.coupstoplossvalue
                        Else
                            runtotal2 = ((dbank(c - 1) + dprofit(c)) / 100) * settings.coupstoplossvalue
                        End If



                        If runtotal > runtotal2 Then
                            dflag(c) = "Stop Loss"
                            count1 = 1
                            c2 = 3
                            If c = 0 Then
                                avgodds = ((settings.coupstartbank + dprofit(c)) / 100) * cp

                            Else

                                avgodds = ((dbank(c - 1) + dprofit(c)) / 100) * cp
                            End If

                            avgodds = Math.Round(avgodds / cl, 2)
                            runbank = avgodds
                            count1 = 1
                        End If
                    End If
                    dsurplus(c) = lspend
                End If
                ' Rem. records the target left after this bet, including any restart above.
                bets += 1
                'calculate remaining runners
                dRem(c) = Math.Round(runbank, 2)
                bank = Math.Round(bank + dprofit(c), 2)
                dbank(c) = Math.Round(bank, 2)
                ' The next stake is the remaining target over cd, floored at target / cd with
                ' coupmin2 and at the whole target without it; an exception while computing it
                ' leaves the stake at 0.
                Try
                    calcstake = Math.Round(runbank / cd, 2)
                    If settings.coupmin2 = True Then
                        If calcstake < avgodds / cd Then
                            calcstake = Math.Round(avgodds / cd, 2)
                        End If
                    Else
                        If calcstake < avgodds Then
                            calcstake = Math.Round(avgodds, 2)
                        End If
                    End If
                Catch
                    calcstake = 0
                End Try
                nextstake = calcstake

                Dim dr As DataRow
                dr = dt.NewRow
                dr("No.") = c + 1
                dr("Date") = ddate(c)
                dr("System") = system
                dr("Race Dets") = draceDets(c)
                dr("Selection") = dselection(c)
                dr("Bet Ref") = dbetref(c)
                dr("MarketID") = dmarketid(c)
                dr("Odds") = dOdds(c)
                dr("Stake") = dStake(c)
                dr("C.No.") = dcoupno(c)
                dr("C.Tar.") = dercoup(c)
                dr("Result") = dresult(c)
                dr("Profit") = dprofit(c)
                dr("C.Profit") = dbank(c)
                dr("Surplus") = dsurplus(c)
                dr("Rem.") = dRem(c)
                dr("Flag") = dflag(c)
                dt.Rows.Add(dr)
                c += 1
            Next
            ' A pending last bet reports a next stake of 0 instead of the calculated one.
            If dresult(c - 1) = "Awaits" Then
                dt.ExtendedProperties.Add("nextstake", 0)
            Else
                dt.ExtendedProperties.Add("nextstake", calcstake)
            End If


            ' The reported odds set the final remaining target against the next stake. They use
            ' the whole remaining target when it is under half the per-coup target or c2 marks a
            ' Job Target, otherwise the part above half. With 30 remaining, target 20 and next
            ' stake 7.5, the odds are (30 - 10) / 7.5 + 1 = 3.67 without commission.
            Dim varcom2 As Double = 0
            If runbank < (avgodds / 2) Or c2 = 1 Then
                varcom2 = calccom(runbank, settings.comswitchsystem, settings.comsystem)
            Else
                varcom2 = calccom(runbank - (avgodds / 2), settings.comswitchsystem, settings.comsystem)
            End If
            'convert into odds
            coupodds = Math.Round((varcom2 / nextstake) + 1, 2)
            If coupodds < 1.01 Then coupodds = 1.01

            ' Strike rate is the percentage of winners over all rows, Awaits included, so 1 win in
            ' 4 rows gives 25; rows exist on this path, so bets is at least 1.
            Dim strikerate As Double = Math.Round((100 / bets) * wins, 2)
            dt.ExtendedProperties.Add("totalbets", bets)
            dt.ExtendedProperties.Add("strikerate", strikerate)
            dt.ExtendedProperties.Add("cprofit", bank)
            dt.ExtendedProperties.Add("coupodds", coupodds)
            Dim systembets As Integer = 0
            Dim systemsessionstrike As Double = 0
            Dim systemsessioncount As Integer = 0
            Dim systemsessionstop As Integer = 0
            Dim systemsessionwinners As Integer = 0
            Dim systemprofit As Double = 0
            Dim systemprofitatstart As Double = 0
            Dim systemsessionwinrow As Integer = 0
            Dim systemsessionloserow As Integer = 0
            ' Session figures cover only rows from this system's start row onward; start comes
            ' from the shared system1start to system8start values, so the name must be one of
            ' System1 to System8.
            If live Then
                Dim start As Integer = 0
                If system = "System1" Then start = system1start
                If system = "System2" Then start = system2start
                If system = "System3" Then start = system3start
                If system = "System4" Then start = system4start
                If system = "System5" Then start = system5start
                If system = "System6" Then start = system6start
                If system = "System7" Then start = system7start
                If system = "System8" Then start = system8start

                ' start is the 1-based row where this system's session began. It moves back to
                ' just past the last row when the table is shorter.
                If dbank.Length < start - 1 Then
                    start = dbank.Length + 1
                    If system = "System1" Then
                        system1start = start
                    End If
                    If system = "System2" Then
                        system2start = start
                    End If
                    If system = "System3" Then
                        system3start = start
                    End If
                    If system = "System4" Then
                        system4start = start
                    End If
                    If system = "System5" Then
                        system5start = start
                    End If
                    If system = "System6" Then
                        system6start = start
                    End If
                    If system = "System7" Then
                        system7start = start
                    End If
                    If system = "System8" Then
                        system8start = start
                    End If


                End If
                ' A settled session row flagged Job Target or Landed! counts as a coup reached,
                ' and one flagged Stop Loss counts as a stop; Job Target X rows and Awaits rows
                ' add to neither.
                For x As Integer = start - 1 To c - 1
                    If dresult(x) = "Awaits" Then

                    Else
                        If dflag(x) = "Stop Loss" Then
                            systemsessionstop += 1
                        End If
                        If dflag(x) = "Job Target" Or dflag(x) = "Landed!" Then
                            systemsessioncount += 1
                        End If
                    End If
                    ' Awaits rows count as session bets but add no profit and leave both streak
                    ' counters unchanged.
                    systembets += 1
                    If dresult(x) = "Won" Or dresult(x) = "Assume Won" Then
                        systemsessionwinners += 1
                    End If
                    ' The streak counters end as the length of the run of results at the end of
                    ' the session; only Lost and Assume Lost extend the losing run.
                    If dresult(x) = "Won" Or dresult(x) = "Assume Won" Then
                        systemsessionwinrow += 1
                        systemsessionloserow = 0
                    ElseIf dresult(x) = "Lost" Or dresult(x) = "Assume Lost" Then
                        systemsessionloserow += 1
                        systemsessionwinrow = 0
                    End If


                    If dresult(x) <> "Awaits" Then
                        systemprofit = Math.Round(systemprofit + dprofit(x), 2)
                    End If
                Next
                ' The session's opening bank is the starting bank when the session begins at row
                ' 1, otherwise the bank after the row before it; with start 3, that is dbank(1).
                If start = 1 Then
                    systemprofitatstart = Math.Round(cbank, 2)
                Else
                    systemprofitatstart = Math.Round(dbank(start - 2), 2)
                End If
                If systemsessionwinners = 0 Then
                    systemsessionstrike = 0
                Else
                    systemsessionstrike = Math.Round((100 / systembets) * systemsessionwinners, 2)
                End If
            Else

            End If
            ' These properties are written even when not live, and then hold zeros.
            dt.ExtendedProperties.Add("systembets", systembets)
            dt.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
            dt.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
            dt.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
            dt.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
            dt.ExtendedProperties.Add("systemprofit", systemprofit)
            dt.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
            dt.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
            dt.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

            Return dt
        End If


    End Function

End Module
