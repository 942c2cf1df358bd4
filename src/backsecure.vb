''' <summary>
''' Replays a list of bets through a staking plan that sets each stake by odds band, and returns a
''' DataTable with one row per bet and summary figures in its ExtendedProperties. runbacksecure
''' first works out a provisional next stake for newodds from the starting bank. It then walks the
''' input rows in order: each row's odds pick a band multiplier, the multiplier becomes a stake from
''' the current stake base, and the bet is settled as won or lost, carrying the running bank
''' forward. After the loop it works out the next stake for newodds again, from the base the loop
''' left. In live mode it also reads, and may rewrite, the per-system session start held in the
''' shared system1start to system8start, and totals bets, wins, profit and streaks from that row
''' onward.
''' </summary>
Module backsecure
    ''' <summary>
    ''' Input rows must carry Date, RaceDets, BetRef, MarketID, Selection, Odds and Result columns.
    ''' A newodds of 0 means there is no upcoming price, and the nextstake reported is then normally
    ''' the marker -10.
    ''' </summary>
    Public Function runbacksecure(system As String, data As DataTable, settings As stakingvar, live As Boolean, newodds As Double) As DataTable
        If live = True Then resetsessionstats(system)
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
        dt.Columns.Add("Result", GetType(String))
        dt.Columns.Add("Profit", GetType(Double))
        dt.Columns.Add("C.Profit", GetType(Double))
        dt.Columns.Add("Flag", GetType(String))
        Dim nextstake As Double = 0.0
        Dim nextlevel As Double = 0.0
        ' cummlt is the running bank. It starts at the configured starting bank rounded to two
        ' places, gains each row's profit, and its final value is reported as cprofit.
        Dim cummlt As Double = Math.Round(settings.secstart, 2)
        ' Single copy of the starting bank. The session pass uses it as the opening figure when
        ' the session begins at row 1.
        Dim cummltsingle As Single = cummlt
        Dim winners As Integer = 0
        Dim strikewinners As Integer = 0
        Dim calcstake As Single
        ' firststart is the base that stakes are sized from. It moves to the running bank only at
        ' the recalc points inside the loop, so several bets in a row can share one base.
        Dim firststart As Single = settings.secstart
        ' Provisional next stake for newodds, sized from the starting bank. It is reported only
        ' when data has no rows, because the loop and the block after it overwrite nextstake.
        If newodds <> 0.0 Then
            Dim seg1done As Boolean = False
            ' Thirteen bands split by the thresholds so1 to so12. Odds below so1 take multiplier
            ' one, each range from soN up to but not including soN+1 takes the next multiplier,
            ' and so12 or above takes thirteen. Each band's sNcheck flag switches it to
            ' target-profit sizing. Odds that pass no test leave calcstake as it was.
            If newodds < settings.so1 Then
                calcstake = settings.one
                If settings.s1check = True Then seg1done = True
            ElseIf newodds >= settings.so1 And newodds < settings.so2 Then
                calcstake = settings.two
                If settings.s2check = True Then seg1done = True
            ElseIf newodds >= settings.so2 And newodds < settings.so3 Then
                calcstake = settings.three
                If settings.s3check = True Then seg1done = True
            ElseIf newodds >= settings.so3 And newodds < settings.so4 Then
                calcstake = settings.four
                If settings.s4check = True Then seg1done = True
            ElseIf newodds >= settings.so4 And newodds < settings.so5 Then
                calcstake = settings.five
                If settings.s5check = True Then seg1done = True
            ElseIf newodds >= settings.so5 And newodds < settings.so6 Then
                calcstake = settings.six
                If settings.s6check = True Then seg1done = True
            ElseIf newodds >= settings.so6 And newodds < settings.so7 Then
                calcstake = settings.seven
                If settings.s7check = True Then seg1done = True
            ElseIf newodds >= settings.so7 And newodds < settings.so8 Then
                calcstake = settings.eight
                If settings.s8check = True Then seg1done = True
            ElseIf newodds >= settings.so8 And newodds < settings.so9 Then
                calcstake = settings.nine
                If settings.s9check = True Then seg1done = True
            ElseIf newodds >= settings.so9 And newodds < settings.so10 Then
                calcstake = settings.ten
                If settings.s10check = True Then seg1done = True
            ElseIf newodds >= settings.so10 And newodds < settings.so11 Then
                calcstake = settings.eleven
                If settings.s11check = True Then seg1done = True
            ElseIf newodds >= settings.so11 And newodds < settings.so12 Then
                calcstake = settings.twelve
                If settings.s12check = True Then seg1done = True
            ElseIf newodds >= settings.so12 Then
                calcstake = settings.thirteen
                If settings.s13check = True Then seg1done = True
            End If
            If seg1done = True Then
                ' The base amount is bank / 100 × secmaxstake / 100 × multiplier. With a bank of
                ' 1000, secmaxstake 50 and multiplier 2, that gives 10 × 50 / 100 × 2 = 10.
                Dim setbreak As Double = Math.Round(((firststart / 100) * settings.secmaxstake / 100) * calcstake, 2)
                ' Target sizing divides the base amount by (odds − 1), so a win returns that
                ' amount as profit before commission. At odds 3 the stake is 10 / 2 = 5.
                nextstake = Math.Round(setbreak / (newodds - 1), 2)
            Else
                nextstake = Math.Round(((firststart / 100) * settings.secmaxstake / 100) * calcstake, 2)
            End If
            ' A zero stake is reported as -10, the same marker used when there are no new odds.
            If nextstake = 0.0 Then
                nextstake = -10
            End If
        Else
            nextstake = -10
        End If
        nextlevel = nextstake
        Dim i As Integer
        ' coun10 is the last row index, so -1 means there are no rows. The table is then returned
        ' empty and carries only the four overall keys.
        Dim coun10 As Integer = data.Rows.Count - 1
        If coun10 = -1 Then
            dt.ExtendedProperties.Add("nextstake", nextstake)
            dt.ExtendedProperties.Add("totalbets", 0)
            dt.ExtendedProperties.Add("strikerate", 0)
            dt.ExtendedProperties.Add("cprofit", cummlt)
            Return dt
        End If
        ' Parallel arrays, indexed by row position, hold every input field and computed figure, so
        ' the session pass below can read them again after the table is built.
        Dim ddate(coun10) As Date
        Dim betref(coun10) As String
        Dim selection(coun10) As String
        Dim racedet(coun10) As String
        Dim marketid(coun10) As String
        Dim odds(coun10) As Double
        Dim level(coun10) As Double
        Dim result(coun10) As String
        Dim prof(coun10) As Double
        Dim cumm(coun10) As Double
        Dim flag(coun10) As String
        i = 0
        ' Rows are read in table order and i counts them from 0. This order decides how the bank
        ' and the stake base change from bet to bet.
        For Each row As DataRow In data.Rows
            ddate(i) = row.Item("Date")
            racedet(i) = row.Item("RaceDets")
            betref(i) = row.Item("BetRef")
            marketid(i) = row.Item("MarketID")
            selection(i) = row.Item("Selection")
            odds(i) = row.Item("Odds")
            result(i) = row.Item("Result")
            prof(i) = 0.0

            Dim seg1done As Boolean = False

            ' Same banding as for newodds, applied to this row's own odds.
            If odds(i) < settings.so1 Then
                calcstake = settings.one
                If settings.s1check = True Then seg1done = True
            ElseIf odds(i) >= settings.so1 And odds(i) < settings.so2 Then
                calcstake = settings.two
                If settings.s2check = True Then seg1done = True
            ElseIf odds(i) >= settings.so2 And odds(i) < settings.so3 Then
                calcstake = settings.three
                If settings.s3check = True Then seg1done = True
            ElseIf odds(i) >= settings.so3 And odds(i) < settings.so4 Then
                calcstake = settings.four
                If settings.s4check = True Then seg1done = True
            ElseIf odds(i) >= settings.so4 And odds(i) < settings.so5 Then
                calcstake = settings.five
                If settings.s5check = True Then seg1done = True
            ElseIf odds(i) >= settings.so5 And odds(i) < settings.so6 Then
                calcstake = settings.six
                If settings.s6check = True Then seg1done = True
            ElseIf odds(i) >= settings.so6 And odds(i) < settings.so7 Then
                calcstake = settings.seven
                If settings.s7check = True Then seg1done = True
            ElseIf odds(i) >= settings.so7 And odds(i) < settings.so8 Then
                calcstake = settings.eight
                If settings.s8check = True Then seg1done = True
            ElseIf odds(i) >= settings.so8 And odds(i) < settings.so9 Then
                calcstake = settings.nine
                If settings.s9check = True Then seg1done = True
            ElseIf odds(i) >= settings.so9 And odds(i) < settings.so10 Then
                calcstake = settings.ten
                If settings.s10check = True Then seg1done = True
            ElseIf odds(i) >= settings.so10 And odds(i) < settings.so11 Then
                calcstake = settings.eleven
                If settings.s11check = True Then seg1done = True
            ElseIf odds(i) >= settings.so11 And odds(i) < settings.so12 Then
                calcstake = settings.twelve
                If settings.s12check = True Then seg1done = True
            ElseIf odds(i) >= settings.so12 Then
                calcstake = settings.thirteen
                If settings.s13check = True Then seg1done = True
            End If
            If seg1done = True Then
                Dim setbreak As Double = Math.Round(((firststart / 100) * settings.secmaxstake / 100) * calcstake, 2)
                ' Target sizing from this row's odds. A bank of 1000, secmaxstake 50, multiplier 2
                ' and odds 5 give 10 / 4 = 2.5.
                nextstake = setbreak / (odds(i) - 1)
            Else
                nextstake = Math.Round(((firststart / 100) * settings.secmaxstake / 100) * calcstake, 2)
            End If

            ' level holds the stake placed on this row and is written to the Stake column.
            level(i) = nextstake

            ' Only Won and Assume Won pay out. Any other result takes the else branch and is
            ' settled as a loss of the full stake.
            If result(i) = "Won" Or result(i) = "Assume Won" Then
                ' Profit on a win is stake × odds − stake. A stake of 5 at odds 3 gives 10.
                Dim wincalc As Double = Math.Round((level(i) * odds(i)) - level(i), 2)
                ' With commission switched on, comsystem percent of the win is taken off. A win of
                ' 10 at 5 percent becomes 9.5.
                If settings.comswitchsystem = True Then wincalc = Math.Round(wincalc - ((wincalc / 100) * settings.comsystem), 2)
                prof(i) = wincalc
                strikewinners = strikewinners + 1
            Else
                prof(i) = -level(i)
            End If

            ' winners counts every row, not just the wins. It is reported as totalbets and is the
            ' divisor of the strike rate.
            winners = winners + 1

            cummlt = Math.Round(cummlt + prof(i), 2)
            cumm(i) = Math.Round(cummlt, 2)

            ' With seclink set, the base moves to the new bank after every bet. Otherwise it moves
            ' only after every secrecalc-th row. With secrecalc 5, that is after rows 5, 10 and
            ' 15, and the rows in between keep the older base.
            If settings.seclink = True Then
                firststart = cumm(i)
            Else
                If (i + 1) Mod settings.secrecalc = 0 Then
                    firststart = cumm(i)
                End If
            End If

            ' nextstake is cleared to -10 after each row. If newodds is 0, the block after the
            ' loop is skipped and this marker is the value reported.
            nextstake = -10
            nextlevel = nextstake

            ' Every row is flagged "0" here, so the Stop Loss and Target counts in the session
            ' pass stay at zero for this plan.
            flag(i) = "0"

            ' No. is the 1-based row number. The stored session start values count rows the same
            ' way.
            Dim row6 As DataRow = dt.NewRow
            row6("No.") = i + 1
            row6("Date") = ddate(i)
            row6("System") = system
            row6("Race Dets") = racedet(i)
            row6("Selection") = selection(i)
            row6("Bet Ref") = betref(i)
            row6("MarketID") = marketid(i)
            row6("Odds") = odds(i)
            row6("Stake") = level(i)
            row6("Result") = result(i)
            row6("Profit") = prof(i)
            row6("C.Profit") = cumm(i)
            row6("Flag") = flag(i)
            dt.Rows.Add(row6)


            i = i + 1
        Next

        ' Final next stake for newodds, now sized from the base the loop left. That base reflects
        ' the bank only up to the last recalc point.
        If newodds <> 0.0 Then
            Dim seg1done As Boolean = False
            If newodds < settings.so1 Then
                calcstake = settings.one
                If settings.s1check = True Then seg1done = True
            ElseIf newodds >= settings.so1 And newodds < settings.so2 Then
                calcstake = settings.two
                If settings.s2check = True Then seg1done = True
            ElseIf newodds >= settings.so2 And newodds < settings.so3 Then
                calcstake = settings.three
                If settings.s3check = True Then seg1done = True
            ElseIf newodds >= settings.so3 And newodds < settings.so4 Then
                calcstake = settings.four
                If settings.s4check = True Then seg1done = True
            ElseIf newodds >= settings.so4 And newodds < settings.so5 Then
                calcstake = settings.five
                If settings.s5check = True Then seg1done = True
            ElseIf newodds >= settings.so5 And newodds < settings.so6 Then
                calcstake = settings.six
                If settings.s6check = True Then seg1done = True
            ElseIf newodds >= settings.so6 And newodds < settings.so7 Then
                calcstake = settings.seven
                If settings.s7check = True Then seg1done = True
            ElseIf newodds >= settings.so7 And newodds < settings.so8 Then
                calcstake = settings.eight
                If settings.s8check = True Then seg1done = True
            ElseIf newodds >= settings.so8 And newodds < settings.so9 Then
                calcstake = settings.nine
                If settings.s9check = True Then seg1done = True
            ElseIf newodds >= settings.so9 And newodds < settings.so10 Then
                calcstake = settings.ten
                If settings.s10check = True Then seg1done = True
            ElseIf newodds >= settings.so10 And newodds < settings.so11 Then
                calcstake = settings.eleven
                If settings.s11check = True Then seg1done = True
            ElseIf newodds >= settings.so11 And newodds < settings.so12 Then
                calcstake = settings.twelve
                If settings.s12check = True Then seg1done = True
            ElseIf newodds >= settings.so12 Then
                calcstake = settings.thirteen
                If settings.s13check = True Then seg1done = True
            End If
            If seg1done = True Then
                Dim setbreak As Double = Math.Round(((firststart / 100) * settings.secmaxstake / 100) * calcstake, 2)
                nextstake = setbreak / (newodds - 1)
            Else
                nextstake = Math.Round(((firststart / 100) * settings.secmaxstake / 100) * calcstake, 2)
            End If
            If nextstake = 0.0 Then
                nextstake = -10
            End If
        End If
        ' When the last row still Awaits, nextstake is reported as 0 whatever was worked out
        ' above.
        If result(i - 1) = "Awaits" Then
            dt.ExtendedProperties.Add("nextstake", 0)
        Else
            dt.ExtendedProperties.Add("nextstake", nextstake)
        End If
        ' The strike rate is wins as a percentage of all rows; data is non-empty here, so winners
        ' is at least 1. For example, 3 wins in 8 rows give 12.5 × 3 = 37.5.
        Dim strikerate As Double = Math.Round((100 / winners) * strikewinners, 2)
        dt.ExtendedProperties.Add("totalbets", winners)
        dt.ExtendedProperties.Add("strikerate", strikerate)
        dt.ExtendedProperties.Add("cprofit", cummlt)
        ' The session figures start at zero and stay zero when live is False.
        Dim systembets As Integer = 0
        Dim systemstrike As Double = 0
        Dim systemlines As Integer = 0
        Dim systemstop As Integer = 0
        Dim systemwin As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0
        Dim winrow As Integer = 0
        Dim losingrow As Integer = 0
        If live = True Then
            Dim systemstart As Integer = 0
            ' The session start is a 1-based row number held per system name in shared variables.
            ' Only the names System1 to System8 are matched.
            If system = "System1" Then systemstart = system1start
            If system = "System2" Then systemstart = system2start
            If system = "System3" Then systemstart = system3start
            If system = "System4" Then systemstart = system4start
            If system = "System5" Then systemstart = system5start
            If system = "System6" Then systemstart = system6start
            If system = "System7" Then systemstart = system7start
            If system = "System8" Then systemstart = system8start
            ' A session start lying beyond the rows is pulled back to one past the last row and
            ' stored back. For example, with 5 rows a start of 8 becomes 6.
            If cumm.Length < systemstart - 1 Then
                systemstart = cumm.Length + 1
                If system = "System1" Then system1start = systemstart
                If system = "System2" Then system2start = systemstart
                If system = "System3" Then system3start = systemstart
                If system = "System4" Then system4start = systemstart
                If system = "System5" Then system5start = systemstart
                If system = "System6" Then system6start = systemstart
                If system = "System7" Then system7start = systemstart
                If system = "System8" Then system8start = systemstart
            End If
            Dim l As Integer
            ' Session rows run from the stored start to the last row. A start one past the last
            ' row gives an empty range, and every count stays zero.
            For l = systemstart - 1 To i - 1
                ' Pending rows skip the flag checks but are still counted as bets below.
                If result(l) = "Awaits" Then
                Else
                    If flag(l) = "Stop Loss" Then
                        systemstop = systemstop + 1
                    End If
                    If flag(l) = "Target" Then
                        systemlines = systemlines + 1
                    End If
                End If
                ' systembets includes pending rows, so the session strike rate divides by them
                ' too.
                systembets = systembets + 1
                If result(l) = "Won" Or result(l) = "Assume Won" Then
                    systemwin = systemwin + 1
                End If
                ' The streak counters end holding the current run. A win clears the losing run and
                ' a loss clears the winning run, while any other result leaves both unchanged. For
                ' example, Won, Lost, Lost, Awaits ends with losingrow 2 and winrow 0.
                If result(l) = "Won" Or result(l) = "Assume Won" Then
                    winrow = winrow + 1
                    losingrow = 0
                ElseIf result(l) = "Lost" Or result(l) = "Assume Lost" Then
                    losingrow = losingrow + 1
                    winrow = 0
                End If
                ' Session profit sums only settled rows.
                If result(l) <> "Awaits" Then
                    systemprofit = Math.Round(systemprofit + prof(l), 2)
                End If
            Next
            ' The bank at session start is the starting bank when the session begins at row 1.
            ' Otherwise it is the running total after the row before the session: a start of 4
            ' reads cumm(2), the figure after row 3.
            If systemstart = 1 Then
                systemprofitatstart = Math.Round(cummltsingle, 2)
            Else
                systemprofitatstart = Math.Round(cumm(systemstart - 2), 2)
            End If
            ' The session strike rate is session wins as a percentage of session bets. The guard
            ' also keeps it at 0 when there are no wins.
            If systemwin = 0 Then
                systemstrike = 0.0
            Else
                systemstrike = Math.Round((100 / systembets) * systemwin, 2)
            End If
        End If
        ' The nine session keys are added whether or not live is set, and hold zeros when it is
        ' not.
        dt.ExtendedProperties.Add("systembets", systembets)
        dt.ExtendedProperties.Add("systemsessionstrike", systemstrike)
        dt.ExtendedProperties.Add("systemsessioncount", systemlines)
        dt.ExtendedProperties.Add("systemsessionstop", systemstop)
        dt.ExtendedProperties.Add("systemsessionwinners", systemwin)
        dt.ExtendedProperties.Add("systemprofit", systemprofit)
        dt.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        dt.ExtendedProperties.Add("systemsessionwinrow", winrow)
        dt.ExtendedProperties.Add("systemsessionloserow", losingrow)
        Return dt
    End Function
End Module
