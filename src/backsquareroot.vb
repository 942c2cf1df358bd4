''' <summary>
''' Replays bets through a square-root staking plan and returns a DataTable with one row per bet and
''' summary figures in its ExtendedProperties. Each bet is staked with the amount worked out after
''' the previous one: a base of rootper percent of the starting bank plus the square root of the
''' profit so far. Stakes therefore grow slowly as profit rises and drop back to the base when there
''' is none. The running bank carries from row to row, and the stake worked out after the last row
''' is reported as nextstake. In live mode it reads, and may rewrite, the per-system session start
''' in the shared system1start to system8start, and totals bets, wins, profit and streaks from that
''' row.
''' </summary>
Module backsquareroot
    ''' <summary>
    ''' There is no odds parameter here. The next stake depends only on the bank, not on the price
    ''' of the coming bet.
    ''' </summary>
    Public Function runbacksquareroot(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable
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
        ' cummlt is the running bank, starting from rootstart. Its final value is reported as
        ' cprofit.
        Dim cummlt As Double = Math.Round(settings.rootstart, 2)
        Dim cummltsingle As Single = cummlt
        Dim winners As Integer = 0
        Dim strikewinners As Integer = 0
        ' sqr1 holds the square-root add-on worked out after the latest row.
        Dim sqr1 As Single = 0.0
        ' The first stake is the base alone. A rootstart of 1000 with rootper 1 gives 10.
        nextstake = Math.Round((settings.rootstart / 100) * settings.rootper, 2)
        Dim i As Integer
        Dim coun11 As Integer = data.Rows.Count - 1
        ' With no rows, the table is returned empty and carries only the four overall keys, with
        ' the base stake as nextstake.
        If coun11 = -1 Then
            dt.ExtendedProperties.Add("nextstake", nextstake)
            dt.ExtendedProperties.Add("totalbets", 0)
            dt.ExtendedProperties.Add("strikerate", 0)
            dt.ExtendedProperties.Add("cprofit", cummlt)
            Return dt
        End If
        Dim ddate(coun11) As Date
        Dim betref(coun11) As String
        Dim selection(coun11) As String
        Dim racedet(coun11) As String
        Dim marketid(coun11) As String
        Dim odds(coun11) As Double
        Dim stake(coun11) As Double
        Dim result(coun11) As String
        Dim prof(coun11) As Double
        Dim cumm(coun11) As Double
        Dim flag(coun11) As String
        i = 0
        For Each row As DataRow In data.Rows
            ddate(i) = row.Item("Date")
            racedet(i) = row.Item("RaceDets")
            betref(i) = row.Item("BetRef")
            marketid(i) = row.Item("MarketID")
            selection(i) = row.Item("Selection")
            odds(i) = row.Item("Odds")
            result(i) = row.Item("Result")
            prof(i) = 0.0
            ' Each row is staked with the value worked out after the row before it.
            stake(i) = nextstake

            ' Only Won and Assume Won pay out. A win earns stake × odds − stake, less comsystem
            ' percent when commission is on: 10 at odds 2.5 gives 15, or 14.25 after 5 percent.
            If result(i) = "Won" Or result(i) = "Assume Won" Then
                Dim wincalc As Double = Math.Round((nextstake * odds(i)) - nextstake, 2)
                If settings.comswitchsystem = True Then wincalc = Math.Round(wincalc - ((wincalc / 100) * settings.comsystem), 2)
                prof(i) = wincalc
                strikewinners = strikewinners + 1
            Else
                prof(i) = -nextstake
            End If

            ' winners counts every row. It is reported as totalbets and is the divisor of the
            ' strike rate.
            winners = winners + 1

            cummlt = Math.Round(cummlt + prof(i), 2)
            cumm(i) = Math.Round(cummlt, 2)
            ' squareglobal measures profit against the starting bank. Otherwise the square root is
            ' taken of the whole running total. For a bank of 1100 that started at 1000, the first
            ' gives √100 = 10 and a next stake of 20, while the second gives √1100 ≈ 33.17 and a
            ' next stake of 43.17. A bank at or below the reference adds nothing.
            If settings.squareglobal = True Then
                If cumm(i) - settings.rootstart > 0 Then sqr1 = Math.Sqrt(cumm(i) - settings.rootstart)
                If cumm(i) - settings.rootstart <= 0 Then sqr1 = 0.0
            Else
                If cumm(i) > 0 Then sqr1 = Math.Sqrt(cumm(i))
                If cumm(i) <= 0 Then sqr1 = 0.0
            End If
            nextstake = Math.Round(((settings.rootstart / 100) * settings.rootper) + (sqr1), 2)

            nextlevel = nextstake

            ' Every row is flagged "0", so the Stop Loss and Target counts in the session pass
            ' stay at zero.
            flag(i) = "0"

            Dim row7 As DataRow = dt.NewRow
            row7("No.") = i + 1
            row7("Date") = ddate(i)
            row7("System") = system
            row7("Race Dets") = racedet(i)
            row7("Selection") = selection(i)
            row7("Bet Ref") = betref(i)
            row7("MarketID") = marketid(i)
            row7("Odds") = odds(i)
            row7("Stake") = stake(i)
            row7("Result") = result(i)
            row7("Profit") = prof(i)
            row7("C.Profit") = cumm(i)
            row7("Flag") = flag(i)
            dt.Rows.Add(row7)


            i = i + 1
        Next
        ' When the last row still Awaits, nextstake is reported as 0.
        If result(i - 1) = "Awaits" Then
            dt.ExtendedProperties.Add("nextstake", 0)
        Else
            dt.ExtendedProperties.Add("nextstake", nextstake)
        End If
        ' The strike rate is wins as a percentage of all rows. winners is at least 1 here because
        ' data has rows.
        Dim strikerate As Double = Math.Round((100 / winners) * strikewinners, 2)
        dt.ExtendedProperties.Add("totalbets", winners)
        dt.ExtendedProperties.Add("strikerate", strikerate)
        dt.ExtendedProperties.Add("cprofit", cummlt)
        Dim systembets As Integer = 0
        Dim systemstrike As Double = 0
        Dim systemlines As Integer = 0
        Dim systemstop As Integer = 0
        Dim systemwin As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0
        Dim winrow As Integer = 0
        Dim losingrow As Integer = 0
        ' The session pass reads the stored 1-based start row for this system and totals bets,
        ' wins, settled profit and the current streak from that row to the end.
        If live = True Then
            Dim systemstart As Integer = 0
            If system = "System1" Then systemstart = system1start
            If system = "System2" Then systemstart = system2start
            If system = "System3" Then systemstart = system3start
            If system = "System4" Then systemstart = system4start
            If system = "System5" Then systemstart = system5start
            If system = "System6" Then systemstart = system6start
            If system = "System7" Then systemstart = system7start
            If system = "System8" Then systemstart = system8start
            ' A session start lying beyond the rows is pulled back to one past the last row and
            ' stored back.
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
            ' A start one past the last row gives an empty range, and every count stays zero.
            For l = systemstart - 1 To i - 1
                If result(l) = "Awaits" Then
                Else
                    If flag(l) = "Stop Loss" Then
                        systemstop = systemstop + 1
                    End If
                    If flag(l) = "Target" Then
                        systemlines = systemlines + 1
                    End If
                End If
                systembets = systembets + 1
                If result(l) = "Won" Or result(l) = "Assume Won" Then
                    systemwin = systemwin + 1
                End If
                ' A win clears the losing run and a loss clears the winning run. Any other result,
                ' such as Awaits, leaves both unchanged.
                If result(l) = "Won" Or result(l) = "Assume Won" Then
                    winrow = winrow + 1
                    losingrow = 0
                ElseIf result(l) = "Lost" Or result(l) = "Assume Lost" Then
                    losingrow = losingrow + 1
                    winrow = 0
                End If
                If result(l) <> "Awaits" Then
                    systemprofit = Math.Round(systemprofit + prof(l), 2)
                End If
            Next
            ' The bank at session start is the starting bank for row 1. Otherwise it is the
            ' running total after the row before the session.
            If systemstart = 1 Then
                systemprofitatstart = Math.Round(cummltsingle, 2)
            Else
                systemprofitatstart = Math.Round(cumm(systemstart - 2), 2)
            End If
            If systemwin = 0 Then
                systemstrike = 0.0
            Else
                systemstrike = Math.Round((100 / systembets) * systemwin, 2)
            End If
        End If
        ' The nine session keys are always added, and hold zeros when live is False.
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
