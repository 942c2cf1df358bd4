''' <summary>
''' Runs a Kelly-style staking plan over a table of back bets and returns a results table with one
''' row per bet, plus summary values in its ExtendedProperties. For each row, the stake is a
''' fraction of a bank figure, worked out from the row's odds and the settings. Profit is then
''' booked as a win or a loss, and with kellylink the running profit becomes the bank for the next
''' row. After the loop, a stake for a pending selection priced at newodds is worked out from the
''' final bank. In live mode resetsessionstats runs first, and session totals are then read from the
''' stored start row for the named system, which may be clamped and written back.
''' </summary>
Module backkelly

    Public Function runbackkelly(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean, ByVal newodds As Double) As DataTable

        If live = True Then
            ' Live runs call this before any other work, so the session start read further down is
            ' whatever state exists after this call.
            resetsessionstats(system)
        End If

        ' This is the output schema; rows are added in input order and numbered from 1 in "No.".
        Dim results As New DataTable()
        results.Columns.Clear()
        results.Rows.Clear()

        results.Columns.Add("No.", GetType(Int32))
        results.Columns.Add("Date", GetType(Date))
        results.Columns.Add("System", GetType(String))
        results.Columns.Add("Race Dets", GetType(String))
        results.Columns.Add("Selection", GetType(String))
        results.Columns.Add("Bet Ref", GetType(String))
        results.Columns.Add("MarketID", GetType(String))
        results.Columns.Add("Odds", GetType(Double))
        results.Columns.Add("Stake", GetType(Double))
        results.Columns.Add("Result", GetType(String))
        results.Columns.Add("Profit", GetType(Double))
        results.Columns.Add("C.Profit", GetType(Double))
        results.Columns.Add("Flag", GetType(String))


        '***** Vars ********
        Dim stake As Double = 0
        Dim profit As Double = 0
        Dim newstake As Double
        ' Running profit starts at the configured bank, so "C.Profit" and the cprofit property are
        ' bank plus profit, not profit alone.
        Dim cprofit As Double = Math.Round(settings.kellystart, 2)
        ' Keeps the opening bank so the session baseline can be reported when the session starts
        ' at row 1.
        Dim cpatstart As Single = Math.Round(cprofit, 2)
        Dim strikecount As Integer = 0
        Dim totalwinners As Integer = 0
        ' This is the bank the Kelly fraction is applied to; it stays at kellystart, or with
        ' kellylink it is replaced by the running profit after each row.
        Dim adjust As Single = settings.kellystart
        stake = -10
        ' Kelly stake for the pending odds: the edge (odds times kellypercent over 100, minus 1)
        ' is divided by the net odds, multiplied by the bank and divided by kellydivisor, to 2
        ' decimals. Example: odds 3, kellypercent 40, bank 100 and divisor 2 give (1.2 - 1) / 2 =
        ' 0.1, then 0.1 x 100 / 2 = 5.00.
        If newodds <> 0 Then
            newstake = Math.Round((newodds * (settings.kellypercent / 100) - 1) / (newodds - 1) * adjust / settings.kellydivisor, 2)
            ' A zero or negative result becomes -10 as a no-bet marker; the same marker is used
            ' when newodds is 0.
            If newstake <= 0 Then
                newstake = -10
            End If
        Else
            newstake = -10
        End If
        stake = newstake

        ' Index of the last input row; -1 means an empty table, which returns early with only the
        ' four basic properties and no session figures.
        Dim pos As Int32 = (data.Rows.Count - 1)
        If pos = -1 Then
            results.ExtendedProperties.Add("nextstake", stake)
            results.ExtendedProperties.Add("totalbets", 0)
            results.ExtendedProperties.Add("strikerate", 0)
            results.ExtendedProperties.Add("cprofit", cprofit)
            Return results
        End If


        '************** Create arrays with data table results *********
        Dim dateArray(pos) As Date
        Dim refArray(pos) As String
        Dim racedetsArray(pos) As String
        Dim selArray(pos) As String
        Dim marketIDArray(pos) As String
        Dim oddsArray(pos) As Double
        Dim stakeArray(pos) As Double
        Dim resultArray(pos) As String
        Dim profitArray(pos) As Double
        Dim cprofitArray(pos) As Double
        Dim flagArray(pos) As String
        ' c is the 0-based index into the arrays in input order; after the loop it equals the row
        ' count.
        Dim c As Int32 = 0
        ' Each input row must have Date, RaceDets, BetRef, MarketID, Selection, Odds and Result
        ' columns that these casts can convert.
        For Each r As DataRow In data.Rows
            dateArray(c) = CDate(r("Date"))
            racedetsArray(c) = CStr(r("RaceDets"))
            refArray(c) = CStr(r("BetRef"))
            marketIDArray(c) = CStr(r("MarketID"))
            selArray(c) = CStr(r("Selection"))
            oddsArray(c) = CDbl(r("Odds"))
            resultArray(c) = CStr(r("Result"))
            profitArray(c) = 0

            '*********Calculate stake
            stake = Math.Round((oddsArray(c) * (settings.kellypercent / 100) - 1) / (oddsArray(c) - 1) * adjust / settings.kellydivisor, 2)
            ' The per-row stake uses the row's odds and the bank as it stood after the previous
            ' row. A zero or negative result becomes a zero stake here, unlike the -10 marker used
            ' for newodds.
            If stake <= 0 Then
                stake = 0
            End If
            stakeArray(c) = stake

            '********Calculate profit
            If resultArray(c) = "Won" Or resultArray(c) = "Assume Won" Then
                ' Winning profit is the net return, stake times odds minus stake; a stake of 5 at
                ' odds 3 gives 10.00.
                Dim tprofit As Double = Math.Round(stake * oddsArray(c) - stake, 2)
                ' Commission takes comsystem percent off winning profit only; with comsystem 5,
                ' the 10.00 becomes 9.50.
                If settings.comswitchsystem = True Then
                    tprofit = Math.Round(tprofit - ((tprofit / 100) * settings.comsystem), 2)
                End If
                profitArray(c) = tprofit
                strikecount += 1
            Else
                ' Every other result, including "Awaits", is booked as losing the stake, so
                ' pending bets already reduce cprofit.
                profitArray(c) = -stake
            End If
            ' Counts every row whatever its result; this is the bet total used as the strike-rate
            ' divisor.
            totalwinners += 1
            cprofit = Math.Round(cprofit + profitArray(c), 2)
            cprofitArray(c) = Math.Round(cprofit, 2)

            ' With kellylink, the next row's bank is the running profit after this row, so stakes
            ' grow and shrink with results.
            If settings.kellylink = True Then
                adjust = cprofitArray(c)
            Else
                adjust = settings.kellystart
            End If
            ' Reset to the marker; the next row recomputes its own stake, so this value is not
            ' carried forward.
            newstake = -10
            stake = newstake
            ' Flags in this module are always "0", so the "Stop Loss" and "Target" counts in the
            ' session figures stay 0 here.
            flagArray(c) = "0"

            '********Add to results table
            Dim row As DataRow = results.NewRow()
            row("No.") = c + 1
            row("Date") = dateArray(c)
            row("System") = system
            row("Race Dets") = racedetsArray(c)
            row("Selection") = selArray(c)
            row("Bet Ref") = refArray(c)
            row("MarketID") = marketIDArray(c)
            row("Odds") = oddsArray(c)
            row("Stake") = stakeArray(c)
            row("Result") = resultArray(c)
            row("Profit") = profitArray(c)
            row("C.Profit") = cprofitArray(c)
            row("Flag") = flagArray(c)
            results.Rows.Add(row)
            c = c + 1
        Next

        '********Calculate next stake
        If newodds <> 0 Then
            ' The stake for newodds uses the bank left by the last row, so with kellylink it
            ' reflects every booked result, pending rows included.
            newstake = Math.Round((newodds * (settings.kellypercent / 100) - 1) / (newodds - 1) * adjust / settings.kellydivisor, 2)
            If newstake <= 0 Then
                newstake = -10
            End If
        Else
            newstake = -10
        End If

        ' If the last row is still pending, the next stake is reported as 0 instead of the
        ' computed value.
        If resultArray(c - 1) = "Awaits" Then
            results.ExtendedProperties.Add("nextstake", 0)
        Else
            results.ExtendedProperties.Add("nextstake", newstake)
        End If

        '*********Calculate strike rate
        Dim strikerate As Double = Math.Round(100 / totalwinners * strikecount, 2)
        ' The strike rate above is wins as a percentage of all rows, so 1 win in 4 rows gives 25;
        ' rows are non-empty here, so the divisor is at least 1.
        results.ExtendedProperties.Add("totalbets", totalwinners)
        results.ExtendedProperties.Add("strikerate", strikerate)
        results.ExtendedProperties.Add("cprofit", cprofit)

        '******** Get session performance stats ********
        Dim threshold As Integer = 0
        Dim thresholdprofit As Double = 0
        Dim thresholdsessions As Integer = 0
        Dim thresholdassess As Integer = 0
        Dim winsinsession As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0
        Dim thresholdwinrow As Integer = 0
        Dim thresholdlossrow As Integer = 0
        ' Session figures cover rows from the stored 1-based start row for this system to the last
        ' row; outside live mode they stay at zero.
        If live = True Then
            Dim start As Integer = 0
            ' A system name other than System1 to System8 leaves start at 0.
            If system = "System1" Then
                start = sessionresets.system1start
            End If
            If system = "System2" Then
                start = sessionresets.system2start
            End If
            If system = "System3" Then
                start = sessionresets.system3start
            End If
            If system = "System4" Then
                start = sessionresets.system4start

            End If
            If system = "System5" Then
                start = sessionresets.system5start

            End If
            If system = "System6" Then
                start = sessionresets.system6start

            End If
            If system = "System7" Then
                start = sessionresets.system7start

            End If
            If system = "System8" Then
                start = sessionresets.system8start

            End If
            ' A stored start past the end of the rows is moved back to just past the last row and
            ' written back for this system.
            If cprofitArray.Length < start - 1 Then
                start = cprofitArray.Length + 1
                If system = "System1" Then
                    sessionresets.system1start = start
                End If
                If system = "System2" Then
                    sessionresets.system2start = start
                End If
                If system = "System3" Then
                    sessionresets.system3start = start
                End If
                If system = "System4" Then
                    sessionresets.system4start = start

                End If
                If system = "System5" Then
                    sessionresets.system5start = start

                End If
                If system = "System6" Then
                    sessionresets.system6start = start

                End If
                If system = "System7" Then
                    sessionresets.system7start = start

                End If
                If system = "System8" Then
                    sessionresets.system8start = start

                End If
            End If

            ' start is 1-based, so index start - 1 is its row; a start of row count plus 1 gives
            ' an empty range and zero session counts.
            For ls As Integer = (start - 1) To c - 1
                ' Pending rows are left out of the flag counts and the session profit, but every
                ' row still adds to threshold.
                If resultArray(ls) = "Awaits" Then
                Else
                    If flagArray(ls) = "Stop Loss" Then
                        thresholdassess += 1
                    End If
                    If flagArray(ls) = "Target" Then
                        thresholdsessions += 1
                    End If
                End If
                threshold += 1
                If resultArray(ls) = "Won" Or resultArray(ls) = "Assume Won" Then
                    winsinsession += 1
                End If
                ' The streak counters end as the current run: a win resets the losing run and a
                ' loss resets the winning run. Other results, such as "Awaits", leave both
                ' unchanged.
                If resultArray(ls) = "Won" Or resultArray(ls) = "Assume Won" Then
                    thresholdwinrow += 1
                    thresholdlossrow = 0
                ElseIf resultArray(ls) = "Lost" Or resultArray(ls) = "Assume Lost" Then
                    thresholdlossrow += 1
                    thresholdwinrow = 0
                End If
                If resultArray(ls) <> "Awaits" Then
                    systemprofit = Math.Round(systemprofit + profitArray(ls), 2)
                End If
            Next
            ' The baseline is the opening bank when the session starts at row 1; otherwise it is
            ' the running profit after the row before the start row.
            If start = 1 Then
                systemprofitatstart = Math.Round(cpatstart, 2)
            Else
                systemprofitatstart = Math.Round(cprofitArray(start - 2), 2)
            End If
            ' The session strike rate is wins as a percentage of session rows, so 2 wins in 8 rows
            ' gives 25. No wins gives 0, which also covers an empty range where threshold is 0.
            If winsinsession = 0 Then
                thresholdprofit = 0
            Else
                thresholdprofit = Math.Round(100 / threshold * winsinsession, 2)
            End If
        Else
        End If

        ' These nine properties are added on every non-empty run, live or not.
        results.ExtendedProperties.Add("systembets", threshold)
        results.ExtendedProperties.Add("systemsessionstrike", thresholdprofit)
        results.ExtendedProperties.Add("systemsessioncount", thresholdsessions)
        results.ExtendedProperties.Add("systemsessionstop", thresholdassess)
        results.ExtendedProperties.Add("systemsessionwinners", winsinsession)
        results.ExtendedProperties.Add("systemprofit", systemprofit)
        results.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        results.ExtendedProperties.Add("systemsessionwinrow", thresholdwinrow)
        results.ExtendedProperties.Add("systemsessionloserow", thresholdlossrow)
        '**********


        Return results

    End Function

End Module
