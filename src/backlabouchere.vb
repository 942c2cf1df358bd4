''' <summary>
''' Runs a Labouchere staking plan over a table of back bets and returns a results table with one
''' row per bet, plus summary values in its ExtendedProperties. The sequence starts as consecutive
''' whole numbers from labostakevalue to labohighstakevalue, and each stake is its first entry plus
''' its last. After each result, entries are either crossed off or the stake is appended, and
''' labreverse swaps which result does which. A completed sequence, or a next stake at or above
''' labostop, restarts the sequence and flags the row. In live mode resetsessionstats runs first,
''' and session totals are then read from the stored start row for the named system, which may be
''' clamped and written back.
''' </summary>
Module backlabouchere

    Public Function runbacklabouchere(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean) As DataTable

        If live = True Then
            resetsessionstats(system)
        End If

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


        '******** Vars *********
        Dim stake As Double = 0
        Dim profit As Double = 0
        Dim newstake As Double
        ' Running profit starts at labstart, so "C.Profit" and the cprofit property include the
        ' opening bank.
        Dim cprofit As Double = Math.Round(settings.labstart, 2)
        ' Keeps the opening bank for the session baseline when the session starts at row 1.
        Dim cpatstart As Single = Math.Round(cprofit, 2)
        Dim strikecount As Integer = 0
        Dim totalwinners As Integer = 0


        ' Held as Integer here, so every sequence entry is a whole number.
        Dim stakeunit As Integer = settings.labostakevalue
        ' start first holds the high sequence value; it is reused later as the session start row.
        Dim start As Integer = settings.labohighstakevalue
        ' This is the sequence's upper bound; stakeunit 2 and a high value of 5 give 3, so seq is
        ' {2, 3, 4, 5}.
        Dim sequencelength As Integer = (start - stakeunit)

        Dim seq(sequencelength) As Integer
        Dim up As Integer = stakeunit
        For x As Integer = 0 To sequencelength
            seq(x) = up
            up = up + 1
        Next
        ' First plus last entry of a fresh sequence, or its single entry, reported only when there are no rows.
        If UBound(seq) = 0 Then
            stake = seq(0)
        Else
            stake = Math.Round(settings.labostakevalue + settings.labohighstakevalue, 2)
        End If

        ' An empty input returns early with only the four basic properties and no session figures.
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
        ' c indexes the arrays in input order; after the loop it equals the row count.
        Dim c As Int32 = 0
        ' Each input row needs Date, RaceDets, BetRef, MarketID, Selection, Odds and Result
        ' columns that the casts can convert.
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
            If UBound(seq) = 0 Then
                stake = seq(0)
            Else
                stake = seq(0) + seq(UBound(seq))
            End If
            stakeArray(c) = stake

            '********Calculate profit
            If resultArray(c) = "Won" Or resultArray(c) = "Assume Won" Then
                ' Winning profit is stake times odds minus stake, less comsystem percent when
                ' commission is on. Losses and pending rows cost the whole stake.
                Dim tprofit As Double = Math.Round(stake * oddsArray(c) - stake, 2)
                If settings.comswitchsystem = True Then
                    tprofit = Math.Round(tprofit - ((tprofit / 100) * settings.comsystem), 2)
                End If
                profitArray(c) = tprofit
                strikecount += 1
            Else
                profitArray(c) = -stake
            End If
            ' Counts every row; this is the divisor for the strike rate.
            totalwinners += 1
            cprofit = Math.Round(cprofit + profitArray(c), 2)
            cprofitArray(c) = Math.Round(cprofit, 2)
            '*****************************
            Dim ub As Integer = 0
            ' In normal mode, a win crosses off the first and last entries, and any other result,
            ' including "Awaits", appends the stake.
            If settings.labreverse = False Then
                If resultArray(c) = "Won" Or resultArray(c) = "Assume Won" Then
                    ' ub is the entry count minus 1. One or two entries left means this result
                    ' clears the sequence, so it restarts from the fresh range and the row is
                    ' flagged "Target".
                    ub = UBound(seq) - LBound(seq)
                    If ub = 0 Or ub = 1 Then
                        seq = New Integer(sequencelength) {}
                        Dim up2 As Integer = stakeunit
                        For x As Integer = 0 To sequencelength
                            seq(x) = up2
                            up2 = up2 + 1
                        Next
                        flagArray(c) = "Target"
                    Else
                        ' Zeroing both ends and then copying the nonzero entries removes them;
                        ' newseq has room for count - 2 entries, which is exact only while no
                        ' other entry is 0. Example: {2, 3, 4, 5} becomes {3, 4}, for a next stake
                        ' of 7.
                        seq(0) = 0
                        seq(ub) = 0
                        Dim newseq(ub - 2) As Integer
                        Dim y As Integer = 0
                        For x As Integer = 0 To UBound(seq)
                            If seq(x) <> 0 Then
                                newseq(y) = seq(x)
                                y = y + 1
                            End If
                        Next
                        seq = New Integer(newseq.Length - 1) {}
                        newseq.CopyTo(seq, 0)
                    End If
                End If

                ' Any non-win, including "Awaits", appends the rounded stake; {2, 3, 4, 5} after
                ' losing 7 becomes {2, 3, 4, 5, 7}, for a next stake of 9.
                If resultArray(c) <> "Won" And resultArray(c) <> "Assume Won" Then
                    ub = UBound(seq) - LBound(seq)
                    ReDim Preserve seq(ub + 1)
                    seq(ub + 1) = Math.Round(stake)
                End If
            End If

            ' Reverse mode swaps the roles: a non-win crosses off the ends or completes the
            ' sequence, and a win appends the stake.
            If settings.labreverse = True Then
                If resultArray(c) <> "Won" And resultArray(c) <> "Assume Won" Then
                    ub = UBound(seq) - LBound(seq)
                    If ub = 0 Or ub = 1 Then
                        seq = New Integer(sequencelength) {}
                        Dim up2 As Integer = stakeunit
                        For x As Integer = 0 To sequencelength
                            seq(x) = up2
                            up2 = up2 + 1
                        Next
                        flagArray(c) = "Target"
                    Else
                        seq(0) = 0
                        seq(ub) = 0
                        Dim newseq(ub - 2) As Integer
                        Dim y As Integer = 0
                        For x As Integer = 0 To UBound(seq)
                            If seq(x) <> 0 Then
                                newseq(y) = seq(x)
                                y = y + 1
                            End If
                        Next
                        seq = New Integer(newseq.Length - 1) {}
                        newseq.CopyTo(seq, 0)
                    End If
                End If

                If resultArray(c) = "Won" Or resultArray(c) = "Assume Won" Then
                    ub = UBound(seq) - LBound(seq)
                    ReDim Preserve seq(ub + 1)
                    seq(ub + 1) = Math.Round(stake)
                End If
            End If
            '*****************************

            ub = (UBound(seq))
            ' The next stake comes from the updated sequence, using the same first-plus-last rule.
            If ub = 0 Then
                newstake = seq(0)
            Else
                newstake = seq(0) + seq(ub)
            End If

            ' A next stake at or above labostop abandons the sequence: it restarts from the fresh
            ' range, the stake is recomputed, and the flag becomes "Stop Loss", replacing any
            ' "Target" set on this row.
            If newstake >= settings.labostop Then
                seq = New Integer(sequencelength) {}
                Dim up2 As Integer = stakeunit
                For x As Integer = 0 To sequencelength
                    seq(x) = up2
                    up2 = up2 + 1
                Next
                Dim ub2 As Integer = (UBound(seq))
                If ub2 = 0 Then
                    newstake = seq(0)
                Else
                    newstake = seq(0) + seq(ub2)
                End If
                flagArray(c) = "Stop Loss"
            End If


            ' The next row recomputes the same value from seq; after the loop, newstake is what
            ' gets reported as the next stake.
            stake = newstake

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
            ' flagArray(c) is only assigned on "Target" or "Stop Loss" rows; other rows pass an
            ' unassigned entry.
            row("Flag") = flagArray(c)
            results.Rows.Add(row)
            c = c + 1
        Next

        ' A pending last row reports 0 as the next stake instead of the sequence value.
        If resultArray(c - 1) = "Awaits" Then
            results.ExtendedProperties.Add("nextstake", 0)
        Else
            results.ExtendedProperties.Add("nextstake", newstake)
        End If


        '*********Calculate strike rate
        Dim strikerate As Double = Math.Round((100 / totalwinners) * strikecount, 2)
        ' The strike rate above is wins as a percentage of all rows, so 3 wins in 12 rows gives
        ' 25; the divisor is at least 1 because rows are non-empty here.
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
        ' Session figures count rows from the stored 1-based start row for this system; they stay
        ' zero when not live, and an unknown system name leaves start at 0.
        If live = True Then
            start = 0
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

            ' Index start - 1 is the start row; a start of row count plus 1 gives an empty range.
            For ls As Integer = (start - 1) To c - 1
                ' Pending rows are skipped for the flag tallies, but every row still adds to
                ' threshold.
                If resultArray(ls) = "Awaits" Then
                Else
                    ' thresholdassess counts sequences abandoned at labostop, and
                    ' thresholdsessions counts completed sequences.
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
                ' The streaks end as the current run: a win resets the losing run and a loss
                ' resets the winning run, while other results leave both unchanged.
                If resultArray(ls) = "Won" Or resultArray(ls) = "Assume Won" Then
                    thresholdwinrow += 1
                    thresholdlossrow = 0
                ElseIf resultArray(ls) = "Lost" Or resultArray(ls) = "Assume Lost" Then
                    thresholdlossrow += 1
                    thresholdwinrow = 0
                End If
                ' Session profit sums settled rows only, whereas cprofit also includes the stake
                ' lost on pending rows.
                If resultArray(ls) <> "Awaits" Then
                    systemprofit = Math.Round(systemprofit + profitArray(ls), 2)
                End If
            Next
            ' The baseline is the opening bank for a start at row 1; otherwise it is the running
            ' profit after the row before the start row.
            If start = 1 Then
                systemprofitatstart = Math.Round(cpatstart, 2)
            Else
                systemprofitatstart = Math.Round(cprofitArray(start - 2), 2)
            End If
            ' No wins gives 0, which also covers an empty range where threshold is 0; otherwise
            ' the result is wins as a percentage of session rows.
            If winsinsession = 0 Then
                thresholdprofit = 0
            Else
                thresholdprofit = Math.Round(100 / threshold * winsinsession, 2)
            End If
        Else
        End If

        ' Reported on every non-empty run; outside live mode all of these values are 0.
        results.ExtendedProperties.Add("systembets", threshold)
        results.ExtendedProperties.Add("systemsessionstrike", thresholdprofit)
        results.ExtendedProperties.Add("systemsessioncount", thresholdsessions)
        results.ExtendedProperties.Add("systemsessionstop", thresholdassess)
        results.ExtendedProperties.Add("systemsessionwinners", winsinsession)
        results.ExtendedProperties.Add("systemprofit", systemprofit)
        results.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        results.ExtendedProperties.Add("systemsessionwinrow", thresholdwinrow)
        results.ExtendedProperties.Add("systemsessionloserow", thresholdlossrow)

        Return results

    End Function

End Module
