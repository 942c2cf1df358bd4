''' <summary>
''' Replays one system's list of settled and pending bets through a staking plan. For each bet it
''' rebuilds the stake, profit and running bank, and returns a new table whose extended properties
''' carry the summary figures. Each row's stake is the figure worked out after the row before, so
''' the loop must run in row order. Per row, it books the profit, moves the bank, measures the
''' overall and rolling win rates, then sizes the stake for the next row. When live is set it also
''' reads, and may rewrite, the per-system session start held in shared state, and tallies the
''' session from that row on.
''' </summary>
Module backitsm
    Public Function runbackitsm(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean) As DataTable


        ' Only live runs call the session reset; a backtest leaves session state alone and reports
        ' zeroed session figures.
        If live = True Then
            resetsessionstats(system)
        End If

        Dim tempholdingtable As New DataTable
        tempholdingtable.Columns.Clear()
        tempholdingtable.Rows.Clear()

        ' One output row per input bet: Stake, Profit and C.Profit are rebuilt here rather than
        ' copied, and All % holds the overall win rate as text.
        tempholdingtable.Columns.Add("No.", GetType(Integer))
        tempholdingtable.Columns.Add("Date", GetType(Date))
        tempholdingtable.Columns.Add("System", GetType(String))
        tempholdingtable.Columns.Add("Race Dets", GetType(String))
        tempholdingtable.Columns.Add("Selection", GetType(String))
        tempholdingtable.Columns.Add("Bet Ref", GetType(String))
        tempholdingtable.Columns.Add("MarketID", GetType(String))
        tempholdingtable.Columns.Add("Odds", GetType(Double))
        tempholdingtable.Columns.Add("Stake", GetType(Double))
        tempholdingtable.Columns.Add("Result", GetType(String))
        tempholdingtable.Columns.Add("Profit", GetType(Double))
        tempholdingtable.Columns.Add("C.Profit", GetType(Double))
        tempholdingtable.Columns.Add("All %", GetType(String))
        tempholdingtable.Columns.Add("Flag", GetType(String))

        Dim combstake As Double = 0.0
        Dim running As Double = 0.0

        ' The bank starts at the plan's starting amount rounded to two decimals; correctedbank
        ' keeps a Single copy, used later as the bank before the first bet when a session begins
        ' at row 1.
        Dim newbank As Double = Math.Round(settings.iplanstart, 2)
        Dim correctedbank As Single = CSng(newbank)
        Dim bettotal As Integer = 0
        Dim strotal As Integer = 0


        ' Stakes are sized from bettingbank, which only moves with results when iplanlink is set.
        Dim bettingbank As Single = settings.iplanstart

        Dim iplan As Single = 0
        Dim rollbetpercentall As Single = 0
        Dim rollbetpercentlast10 As Single = 0
        Dim rollbetpercentlast20 As Single = 0
        Dim rollbetpercentlast30 As Single = 0
        Dim rollbetpercentlast50 As Single = 0

        Dim basicstake As Single = 0
        Dim basicp11 As Single = 0
        Dim level1stake As Single = 0
        Dim level2stake As Single = 0
        Dim level3stake As Single = 0
        Dim strikecright As Single = 0



        ' The first stake is iplanpercent percent of the starting bank, e.g. 1000 at 2 gives
        ' 20.00; later stakes are rebuilt inside the loop.
        combstake = Math.Round(settings.iplanstart / 100 * settings.iplanpercent, 2) 'workout and round next stake
        Dim totrows As Integer = data.Rows.Count - 1

        ' With no rows only the four basic properties are set and the session keys are absent, so
        ' readers cannot count on those keys existing.
        If totrows = -1 Then
            tempholdingtable.ExtendedProperties.Add("nextstake", combstake)

            tempholdingtable.ExtendedProperties.Add("totalbets", 0)
            tempholdingtable.ExtendedProperties.Add("strikerate", 0)
            tempholdingtable.ExtendedProperties.Add("cprofit", newbank)
            Return tempholdingtable
        End If

        ' Each array has upper bound totrows, giving one slot per input row in the same order as
        ' data.Rows.
        Dim datearray(totrows) As Date
        Dim BRarray(totrows) As String
        Dim seldetarray(totrows) As String
        Dim selarray(totrows) As String
        Dim marketidarray(totrows) As String
        Dim oddsarray(totrows) As Double
        Dim statusarray(totrows) As String
        Dim stakearray(totrows) As Double
        Dim pandlarray(totrows) As Double
        Dim cpandlarray(totrows) As Double
        Dim flagarray(totrows) As String
        Dim betpercent(totrows) As String
        Dim counter As Integer = 0

        For Each row1 As DataRow In data.Rows
            ' The input needs columns Date, RaceDets, BetRef, MarketID, Selection, Odds and
            ' Result; a DBNull cell makes these conversions throw.
            datearray(counter) = CDate(row1("Date"))
            seldetarray(counter) = CStr(row1("RaceDets"))
            BRarray(counter) = CStr(row1("BetRef"))
            marketidarray(counter) = CStr(row1("MarketID"))
            selarray(counter) = CStr(row1("Selection"))
            oddsarray(counter) = CDbl(row1("Odds"))

            statusarray(counter) = CStr(row1("Result"))
            pandlarray(counter) = 0

            ' This row's stake is the one computed after the previous row, or the opening stake
            ' for the first row.
            stakearray(counter) = combstake

            If statusarray(counter) = "Won" Or statusarray(counter) = "Assume Won" Then
                ' Winning profit is stake times odds less stake, e.g. 20 at 3.5 gives 50.00; with
                ' commission switched on at 5 it becomes 47.50.
                Dim ptransprofit As Double = Math.Round((combstake) * oddsarray(counter) - combstake, 2)
                If settings.comswitchsystem = True Then
                    ptransprofit = Math.Round(ptransprofit - ptransprofit / 100 * settings.comsystem, 2)
                End If
                pandlarray(counter) = ptransprofit
                strotal = strotal + 1
                strikecright = strikecright + 1
            Else
                ' Any other result, including Lost, Assume Lost and Awaits, books the full stake
                ' as a loss.
                pandlarray(counter) = -combstake
            End If

            bettotal = bettotal + 1

            ' Rounding after each step keeps the running bank at two decimals, so C.Profit is the
            ' bank after this bet, not the profit alone.
            newbank = Math.Round(newbank + pandlarray(counter), 2)
            cpandlarray(counter) = Math.Round(newbank, 2)

            ' Linked plans size stakes from the bank after this bet; unlinked plans keep sizing
            ' from the starting amount.
            If settings.iplanlink = True Then
                bettingbank = CSng(cpandlarray(counter))
            Else
                bettingbank = bettingbank
            End If

            ' iplan starts as the base stake, iplanpercent percent of the betting bank, and the
            ' adjustments below are added to it.
            iplan = bettingbank / 100 * settings.iplanpercent

            rollbetpercentall = 0
            rollbetpercentlast10 = 0
            rollbetpercentlast20 = 0
            rollbetpercentlast30 = 0
            rollbetpercentlast50 = 0
            basicstake = 0
            basicp11 = 0
            level1stake = 0
            level2stake = 0
            level3stake = 0


            Dim dividebylevels As Integer = 0
            ' Walks back from the current row over at most 51 rows. Wins are tallied into each
            ' window only while fewer than 10, 20, 30 or 50 rows have been passed.
            For i As Integer = counter To 0 Step -1
                If statusarray(i) = "Won" Or statusarray(i) = "Assume Won" Then
                    rollbetpercentall = rollbetpercentall + 1
                    If dividebylevels < 10 Then
                        rollbetpercentlast10 = rollbetpercentlast10 + 1
                    End If
                    If dividebylevels < 20 Then
                        rollbetpercentlast20 = rollbetpercentlast20 + 1
                    End If
                    If dividebylevels < 30 Then
                        rollbetpercentlast30 = rollbetpercentlast30 + 1
                    End If
                    If dividebylevels < 50 Then
                        rollbetpercentlast50 = rollbetpercentlast50 + 1
                    End If
                End If
                ' After the loop dividebylevels equals the number of rows walked, which is counter
                ' + 1 capped at 51.
                dividebylevels = dividebylevels + 1
                If dividebylevels > 50 Then
                    Exit For
                End If
            Next

            ' The loop's overall tally is replaced by the win rate over all rows so far, e.g. 3
            ' wins in 8 rows gives 37.5.
            rollbetpercentall = 100 / (counter + 1) * strikecright
            ' Window counts become percentages by scaling to the window size, e.g. 4 wins in the
            ' last 10 gives 40. A window stays at zero until at least 9, 19, 29 or 49 rows have
            ' been walked.
            If dividebylevels >= 9 Then
                rollbetpercentlast10 = 10 * rollbetpercentlast10
            Else
                rollbetpercentlast10 = 0
            End If
            If dividebylevels >= 19 Then
                rollbetpercentlast20 = 5 * rollbetpercentlast20
            Else
                rollbetpercentlast20 = 0
            End If
            If dividebylevels >= 29 Then
                rollbetpercentlast30 = 3.3333333333333335 * rollbetpercentlast30
            Else
                rollbetpercentlast30 = 0
            End If
            If dividebylevels >= 49 Then
                rollbetpercentlast50 = 2 * rollbetpercentlast50
            Else
                rollbetpercentlast50 = 0
            End If
            ' The rate is stored as text, so the All % column holds a string.
            betpercent(counter) = Math.Round(rollbetpercentall, 2)

            ' Each part is a percentage of the base stake: iplan1 when the rate is strictly above
            ' iplanrate, iplan5 otherwise, so a rate equal to iplanrate takes the second branch.
            If rollbetpercentall > settings.iplanrate Then
                basicstake = bettingbank / 100 * settings.iplanpercent
                basicstake = (basicstake / 100) * settings.iplan1
            Else
                basicstake = bettingbank / 100 * settings.iplanpercent
                basicstake = (basicstake / 100) * settings.iplan5
            End If

            ' Window parts only join once the index reaches the window size less one, that is on
            ' the 10th row for the last-10 rate and then the 20th, 30th and 50th; before that they
            ' stay zero.
            If counter >= 9 Then
                If rollbetpercentlast10 > settings.iplanrate Then
                    basicp11 = bettingbank / 100 * settings.iplanpercent
                    basicp11 = (basicp11 / 100) * settings.iplan2
                Else
                    basicp11 = bettingbank / 100 * settings.iplanpercent
                    basicp11 = (basicp11 / 100) * settings.iplan6
                End If
            End If
            If counter >= 19 Then
                If rollbetpercentlast20 > settings.iplanrate Then
                    level1stake = bettingbank / 100 * settings.iplanpercent
                    level1stake = (level1stake / 100) * settings.iplan3
                Else
                    level1stake = bettingbank / 100 * settings.iplanpercent
                    level1stake = (level1stake / 100) * settings.iplan7
                End If
            End If
            If counter >= 29 Then
                If rollbetpercentlast30 > settings.iplanrate Then
                    level2stake = bettingbank / 100 * settings.iplanpercent
                    level2stake = (level2stake / 100) * settings.iplan4
                Else
                    level2stake = bettingbank / 100 * settings.iplanpercent
                    level2stake = (level2stake / 100) * settings.iplan8
                End If
            End If
            ' The 50-row part uses the same iplan4 and iplan8 percentages as the 30-row part.
            If counter >= 49 Then
                If rollbetpercentlast50 > settings.iplanrate Then
                    level3stake = bettingbank / 100 * settings.iplanpercent
                    level3stake = (level3stake / 100) * settings.iplan4
                Else
                    level3stake = bettingbank / 100 * settings.iplanpercent
                    level3stake = (level3stake / 100) * settings.iplan8
                End If
            End If

            ' Example: a bank of 1000 with iplanpercent 2 gives a base of 20. With an overall rate
            ' of 40 above an iplanrate of 30 and iplan1 of 10, basicstake adds 2, so the next
            ' stake is 22.00 while fewer than 10 rows exist.
            iplan = iplan + basicstake + basicp11 + level1stake + level2stake + level3stake

            ' If rounding throws, the next stake falls back to zero rather than ending the run.
            Try
                running = Math.Round(iplan, 2)
            Catch
                running = 0
            End Try
            ' This becomes the stake written on the next row.
            combstake = running
            flagarray(counter) = "0"
            Dim newRow As DataRow
            newRow = tempholdingtable.NewRow()
            ' No. is 1-based, one more than the array index.
            newRow("No.") = CInt(counter + 1)
            newRow("Date") = datearray(counter)
            newRow("System") = system
            newRow("Race Dets") = seldetarray(counter)
            newRow("Selection") = selarray(counter)
            newRow("Bet Ref") = BRarray(counter)
            newRow("MarketID") = marketidarray(counter)
            newRow("Odds") = oddsarray(counter)
            newRow("Stake") = stakearray(counter)
            newRow("Result") = statusarray(counter)
            newRow("Profit") = pandlarray(counter)
            newRow("C.Profit") = cpandlarray(counter)
            newRow("All %") = betpercent(counter)
            newRow("Flag") = flagarray(counter)

            tempholdingtable.Rows.Add(newRow)

            counter = counter + 1
        Next

        ' counter now equals the row count, so this checks the last bet; an unsettled last bet
        ' gives a next stake of 0.
        If statusarray(counter - 1) = "Awaits" Then
            tempholdingtable.ExtendedProperties.Add("nextstake", 0)
        Else

            tempholdingtable.ExtendedProperties.Add("nextstake", running)
        End If

        ' bettotal is at least 1 here because empty input returned earlier; e.g. 12 wins in 40
        ' bets gives 30.
        Dim strikerate As Double = Math.Round(100 / bettotal * strotal, 2)


        tempholdingtable.ExtendedProperties.Add("totalbets", bettotal)
        tempholdingtable.ExtendedProperties.Add("strikerate", strikerate)
        ' cprofit is the closing bank, including the starting amount.
        tempholdingtable.ExtendedProperties.Add("cprofit", newbank)


        Dim systembets As Integer = 0
        Dim systemsessionstrike As Double = 0.0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemprofit As Double = 0.0
        Dim systemprofitatstart As Double = 0.0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0

        If live = True Then

            Dim systemstartat As Integer = 0
            ' systemstartat is a 1-based row number kept per system in shared state; a name
            ' outside System1 to System8 leaves it at 0.
            If system = "System1" Then
                systemstartat = system1start
            End If
            If system = "System2" Then
                systemstartat = system2start
            End If
            If system = "System3" Then
                systemstartat = system3start
            End If
            If system = "System4" Then
                systemstartat = system4start
            End If
            If system = "System5" Then
                systemstartat = system5start
            End If
            If system = "System6" Then
                systemstartat = system6start
            End If
            If system = "System7" Then
                systemstartat = system7start
            End If
            If system = "System8" Then
                systemstartat = system8start
            End If

            ' A start lying past the data is moved back to the row just after the data and saved,
            ' and the loop below then runs zero times.
            If cpandlarray.Length < systemstartat - 1 Then
                systemstartat = cpandlarray.Length + 1
                If system = "System1" Then
                    system1start = systemstartat
                End If
                If system = "System2" Then
                    system2start = systemstartat
                End If
                If system = "System3" Then
                    system3start = systemstartat
                End If
                If system = "System4" Then
                    system4start = systemstartat
                End If
                If system = "System5" Then
                    system5start = systemstartat
                End If
                If system = "System6" Then
                    system6start = systemstartat
                End If
                If system = "System7" Then
                    system7start = systemstartat
                End If
                If system = "System8" Then
                    system8start = systemstartat
                End If
            End If

            ' The session covers rows from systemstartat to the last row, and every row, pending
            ' ones included, counts toward systembets.
            For i As Integer = systemstartat - 1 To counter - 1
                If statusarray(i) = "Awaits" Then
                Else
                    If flagarray(i) = "Stop Loss" Then
                        systemsessionstop = systemsessionstop + 1
                    End If
                    If flagarray(i) = "Target" Then
                        systemsessioncount = systemsessioncount + 1
                    End If
                End If
                systembets = systembets + 1
                If statusarray(i) = "Won" Or statusarray(i) = "Assume Won" Then
                    systemsessionwinners = systemsessionwinners + 1
                End If

                ' Streaks follow the latest result: a win resets the losing run, a loss resets the
                ' winning run, and Awaits leaves both unchanged.
                If statusarray(i) = "Won" Or statusarray(i) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1
                    systemsessionloserow = 0
                ElseIf statusarray(i) = "Lost" Or statusarray(i) = "Assume Lost" Then
                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0
                End If

                ' Pending bets are left out of session profit, although the main loop booked their
                ' stake as a loss.
                If statusarray(i) <> "Awaits" Then
                    systemprofit = Math.Round(systemprofit + pandlarray(i), 2)
                End If


            Next

            ' The bank before the session is the opening bank for row 1, otherwise the C.Profit of
            ' the row just before, e.g. a start of 5 reads index 3.
            If systemstartat = 1 Then
                systemprofitatstart = Math.Round(correctedbank, 2)
            Else
                systemprofitatstart = Math.Round(cpandlarray(systemstartat - 2), 2)
            End If

            ' With no winners the strike is 0; otherwise it is wins over session bets, e.g. 3 in
            ' 12 gives 25.
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                systemsessionstrike = Math.Round(100 / systembets * systemsessionwinners, 2)
            End If


        Else

        End If

        ' The session keys are added in both live and backtest runs, all zero in a backtest. Each
        ' key goes on once, since adding the same key twice to ExtendedProperties throws.
        tempholdingtable.ExtendedProperties.Add("systembets", systembets)
        tempholdingtable.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        tempholdingtable.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        tempholdingtable.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        tempholdingtable.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        tempholdingtable.ExtendedProperties.Add("systemprofit", systemprofit)
        tempholdingtable.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        tempholdingtable.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        tempholdingtable.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return tempholdingtable

    End Function
End Module
