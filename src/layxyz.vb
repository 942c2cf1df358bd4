''' <summary>
''' Simulates a lay staking plan over a table of bets and returns a new DataTable with one row per
''' bet, with summary figures in its ExtendedProperties. runlayxyz first rebuilds the shared
''' multiplier series through buildlayxyzarray. It then walks the rows in order: each stake is a
''' series value times a percentage of a working bank, each result is booked, and layreturnxyz moves
''' the series position. A position pushed below zero or past the series end, or a session total
''' reaching the target, closes the session and restarts at position zero. In live mode it also
''' tallies per-system session statistics from a start row held in sessionresets.
''' </summary>
Module layxyz

    ''' <summary>
    ''' Multipliers indexed by zero-based series position; being module-level, every runlayxyz call
    ''' overwrites it through buildlayxyzarray before reading it.
    ''' </summary>
    Public layxyzseries() As Single

    Public Function runlayxyz(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean) As DataTable

        ' In live mode the reset for this system happens before any row is priced and before the
        ' sessionresets start values are read further down.
        If live Then sessionresets.resetsessionstats(system)

        Dim table As New DataTable

        table.Columns.Clear()
        table.Rows.Clear()

        table.Columns.Add("No.", GetType(Integer))
        table.Columns.Add("Date", GetType(Date))
        table.Columns.Add("System", GetType(String))
        table.Columns.Add("Race Dets", GetType(String))
        table.Columns.Add("Selection", GetType(String))
        table.Columns.Add("Bet Ref", GetType(String))
        table.Columns.Add("MarketID", GetType(String))
        table.Columns.Add("Odds", GetType(Double))
        table.Columns.Add("Stake", GetType(Double))
        ' Multiple stores the 1-based series position that priced the row, not the multiplier
        ' value itself.
        table.Columns.Add("Multiple", GetType(Double))
        table.Columns.Add("Result", GetType(String))
        table.Columns.Add("Profit", GetType(Double))
        ' S.Profit is the session running total after the row (the closing total when the row ends
        ' a session); C.Profit is the starting bank plus every profit so far.
        table.Columns.Add("S.Profit", GetType(Double))
        table.Columns.Add("C.Profit", GetType(Double))
        table.Columns.Add("Flag", GetType(String))



        Dim bettostake As Double = 0
        Dim nextstake As Double = 0
        ' Cumulative profit is seeded with the starting bank, so C.Profit and the cprofit property
        ' read as a balance rather than as net gain.
        Dim startprofit As Double = Math.Round(settings.layxyzstart, 2)

        ' Unchanged copy of the start, used as the profit-at-start figure when the live session
        ' begins on row 1.
        Dim startanamount As Single = startprofit

        Dim totalbets As Integer = 0

        Dim winners As Integer = 0

        Call buildlayxyzarray(settings)

        ' The series length bounds the position: reaching it means the series is exhausted.
        Dim layxyzseries_usedbackxyzlength As Integer = layxyzseries.Length

        Dim seriesplace As Integer = 0

        Dim setup_startbank As Double = settings.layxyzstart
        ' Session target as a percentage of the working bank, e.g. bank 100 with layxyztargetv 10
        ' gives 10.00.
        Dim setup_target As Double = Math.Round(setup_startbank / 100 * settings.layxyztargetv, 2)

        Dim runtot As Double = 0

        Dim amount As Double
        ' Base unit per bet: bank 100 with layxyzper 2 gives 2, so a multiplier of 1 stakes 2.00
        ' and one of 3 stakes 6.00.
        amount = setup_startbank / 100 * settings.layxyzper

        ' With an empty series the first stake stays 0.
        If layxyzseries_usedbackxyzlength > 0 Then bettostake = Math.Round(layxyzseries(seriesplace) * amount, 2)

        'ready

        Dim rec As Integer = data.Rows.Count - 1

        ' With no input rows only these four properties are set; the session properties added at
        ' the end are absent in this case.
        If rec = -1 Then
            table.ExtendedProperties.Add("nextstake", bettostake)
            table.ExtendedProperties.Add("totalbets", 0)
            table.ExtendedProperties.Add("strikerate", 0)
            table.ExtendedProperties.Add("cprofit", startprofit)
            Return table
        End If

        ' Parallel arrays sized to the row count, filled at index ff as each input row is read.
        Dim array_date(rec) As Date
        Dim array_index(rec) As String
        Dim array_raceref(rec) As String
        Dim array_horse(rec) As String
        Dim array_marketid(rec) As String
        Dim array_odds(rec) As Double
        Dim array_stake(rec) As Double
        Dim array_seriesplace(rec) As Double
        Dim array_result(rec) As String
        Dim array_profit(rec) As Double
        Dim array_runstops(rec) As Double
        Dim array_cprofit(rec) As Double
        Dim array_sessionflag(rec) As String

        Dim ff As Integer = 0
        For Each row As DataRow In data.Rows

            array_date(ff) = row("Date")
            array_raceref(ff) = row("RaceDets")
            array_index(ff) = row("BetRef")
            array_marketid(ff) = row("MarketID")
            array_horse(ff) = row("Selection")
            array_odds(ff) = row("Odds")
            array_result(ff) = row("Result")
            array_profit(ff) = 0
            ' The stake recorded is the one computed after the previous row, so a row's own result
            ' never changes its own stake.
            array_stake(ff) = bettostake
            array_seriesplace(ff) = seriesplace + 1

            ' Only these two result strings count as winners; any other value, Awaits included,
            ' goes down the losing branch and is booked as a loss at the current stake.
            If array_result(ff) = "Won" Or array_result(ff) = "Assume Won" Then

                Dim profit As Double = 0

                ' A selection name containing any of these four tags wins stake times odds minus
                ' stake, e.g. stake 2 at odds 3 gives 4.00; an untagged lay win keeps just the
                ' stake.
                If InStr(array_horse(ff), "#SBP") > 0 Then
                    profit = Math.Round(bettostake * array_odds(ff) - bettostake, 2)
                ElseIf InStr(array_horse(ff), "#SBE") > 0 Then
                    profit = Math.Round(bettostake * array_odds(ff) - bettostake, 2)
                ElseIf InStr(array_horse(ff), "#DP") > 0 Then
                    profit = Math.Round(bettostake * array_odds(ff) - bettostake, 2)
                ElseIf InStr(array_horse(ff), "#DS") > 0 Then
                    profit = Math.Round(bettostake * array_odds(ff) - bettostake, 2)
                Else

                    profit = Math.Round(bettostake, 2)

                End If

                ' Commission is taken as a percentage of winning profit only, e.g. 2.00 at
                ' comsystem 5 becomes 1.90; losses are never reduced.
                If settings.comswitchsystem = True Then
                    profit = Math.Round(profit - (profit / 100 * settings.comsystem), 2)
                End If

                array_profit(ff) = profit

                winners = winners + 1

                ' runtot is the session total and is cleared whenever a session closes below.
                runtot = Math.Round(runtot + array_profit(ff), 2)

                'reset start

                seriesplace = layreturnxyz(seriesplace, True, True, array_odds(ff), settings)

                ' The target test runs before the bounds checks and only when layxyzresettargetv
                ' is on, so a win that both reaches the target and leaves the series is flagged
                ' Target.
                If settings.layxyzresettargetv = True And runtot >= setup_target Then
                    seriesplace = 0
                    array_sessionflag(ff) = "Target"
                    array_runstops(ff) = runtot
                    runtot = 0
                ElseIf seriesplace < 0 Then
                    seriesplace = 0
                    array_runstops(ff) = runtot
                    runtot = 0
                ElseIf seriesplace >= layxyzseries_usedbackxyzlength Then
                    seriesplace = 0
                    array_sessionflag(ff) = "Stop Loss"
                    array_runstops(ff) = runtot
                    runtot = 0
                Else
                    ' Mid-session rows get an empty flag and show the running total.
                    array_sessionflag(ff) = ""
                    array_runstops(ff) = runtot
                End If

            Else
                Dim profit As Double = 0

                If InStr(array_horse(ff), "#SBP") > 0 Then
                    profit = Math.Round(array_odds(ff) * bettostake - bettostake, 2)
                ElseIf InStr(array_horse(ff), "#SBE") > 0 Then
                    profit = Math.Round(array_odds(ff) * bettostake - bettostake, 2)
                ElseIf InStr(array_horse(ff), "#DP") > 0 Then
                    profit = Math.Round(array_odds(ff) * bettostake - bettostake, 2)
                ElseIf InStr(array_horse(ff), "#DS") > 0 Then
                    profit = Math.Round(array_odds(ff) * bettostake - bettostake, 2)
                Else

                    ' An untagged loss costs the lay liability, stake times odds minus stake:
                    ' stake 2 at odds 3 loses 4.00.
                    profit = -Math.Round(bettostake * array_odds(ff) - bettostake, 2)

                End If

                ' Forces every loss to be non-positive, which matters for tagged selections, whose
                ' formula above is the same as on a win.
                If profit > 0 Then profit = profit * -1

                array_profit(ff) = profit

                runtot = Math.Round(runtot + array_profit(ff), 2)

                ' The lose rule moves the position; the bounds handling after it mirrors the win
                ' branch but has no target test.
                seriesplace = layreturnxyz(seriesplace, True, False, array_odds(ff), settings)

                If seriesplace < 0 Then
                    seriesplace = 0
                    array_runstops(ff) = runtot
                    runtot = 0
                ElseIf seriesplace >= layxyzseries_usedbackxyzlength Then
                    seriesplace = 0
                    array_sessionflag(ff) = "Stop Loss"
                    array_runstops(ff) = runtot
                    runtot = 0
                Else
                    array_sessionflag(ff) = ""
                    array_runstops(ff) = runtot
                End If


            End If

            totalbets = totalbets + 1

            ' startprofit accumulates from the starting bank, so after a 1.90 win on a bank of
            ' 100, C.Profit reads 101.90.
            startprofit = Math.Round(startprofit + array_profit(ff), 2)

            array_cprofit(ff) = Math.Round(startprofit, 2)

            ' With linking on, each return to position zero rebases the working bank to the
            ' current balance, so later stakes and the target scale with it.
            If settings.layxyzlink = True And seriesplace = 0 Then
                If settings.layxyzresettargetv = True Then
                    ' With target resets on, rebasing waits for runtot to be zero, which the
                    ' session-closing paths above set.
                    If runtot = 0 Then
                        setup_startbank = array_cprofit(ff)
                        setup_target = Math.Round(setup_startbank / 100 * settings.layxyztargetv, 2)
                    End If
                Else
                    setup_startbank = array_cprofit(ff)
                    setup_target = Math.Round(setup_startbank / 100 * settings.layxyztargetv, 2)
                End If

            End If

            ' The next stake uses the possibly rebased bank and the new position; an empty series
            ' makes the index fail, and the stake becomes 0.
            Try
                Dim amount1 As Double
                amount1 = setup_startbank / 100 * settings.layxyzper
                nextstake = Math.Round(layxyzseries(seriesplace) * amount1, 2)
            Catch
                nextstake = 0
            End Try

            ' Carried into the next row as its stake.
            bettostake = nextstake

            Dim objNewRow As DataRow
            objNewRow = table.NewRow
            objNewRow("No.") = ff + 1
            objNewRow("Date") = array_date(ff)
            objNewRow("System") = system
            objNewRow("Race Dets") = array_raceref(ff)
            objNewRow("Selection") = array_horse(ff)
            objNewRow("Bet Ref") = array_index(ff)
            objNewRow("MarketID") = array_marketid(ff)
            objNewRow("Odds") = array_odds(ff)
            objNewRow("Stake") = array_stake(ff)
            objNewRow("Multiple") = array_seriesplace(ff)
            objNewRow("Result") = array_result(ff)
            objNewRow("Profit") = array_profit(ff)
            objNewRow("S.Profit") = array_runstops(ff)
            objNewRow("C.Profit") = array_cprofit(ff)
            objNewRow("Flag") = array_sessionflag(ff)
            table.Rows.Add(objNewRow)
            ff = ff + 1
        Next

        ' A pending last bet reports a next stake of 0; otherwise the property holds the stake
        ' priced after the final row.
        If array_result(ff - 1) = "Awaits" Then
            table.ExtendedProperties.Add("nextstake", 0)
        Else
            table.ExtendedProperties.Add("nextstake", nextstake)
        End If

        ' Percentage of winners among all rows, Awaits included; totalbets is at least 1 here
        ' because empty input returned earlier.
        Dim strikerate As Double = Math.Round(100 / totalbets * winners, 2)

        table.ExtendedProperties.Add("totalbets", totalbets)
        table.ExtendedProperties.Add("strikerate", strikerate)
        table.ExtendedProperties.Add("cprofit", startprofit)

        Dim systembets As Integer = 0
        Dim systemsessionstrike As Double = 0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0

        ' Session statistics are computed only in live mode; otherwise the properties below stay
        ' zero.
        If live Then

            Dim start As Integer = 0
            ' The 1-based session start row is looked up by system name among eight fixed names.
            If system = "System1" Then start = sessionresets.system1start
            If system = "System2" Then start = sessionresets.system2start
            If system = "System3" Then start = sessionresets.system3start
            If system = "System4" Then start = sessionresets.system4start
            If system = "System5" Then start = sessionresets.system5start
            If system = "System6" Then start = sessionresets.system6start
            If system = "System7" Then start = sessionresets.system7start
            If system = "System8" Then start = sessionresets.system8start

            Dim setstart_array As Integer = array_cprofit.Length
            ' When the stored start lies beyond the rows plus one, it is moved back to one past
            ' the last row and written back for that system.
            If setstart_array < start - 1 Then
                start = setstart_array + 1
                If system = "System1" Then sessionresets.system1start = start
                If system = "System2" Then sessionresets.system2start = start
                If system = "System3" Then sessionresets.system3start = start
                If system = "System4" Then sessionresets.system4start = start
                If system = "System5" Then sessionresets.system5start = start
                If system = "System6" Then sessionresets.system6start = start
                If system = "System7" Then sessionresets.system7start = start
                If system = "System8" Then sessionresets.system8start = start
            End If

            ' Walks from the start row (index start-1) to the last row; when start was clamped to
            ' one past the end, the loop body never runs.
            For i = start - 1 To ff - 1

                ' Pending rows add no flag count and no profit but still count in systembets.
                If array_result(i) = "Awaits" Then

                Else

                    If array_sessionflag(i) = "Stop Loss" Then systemsessionstop = systemsessionstop + 1
                    If array_sessionflag(i) = "Target" Then systemsessioncount = systemsessioncount + 1

                End If

                systembets = systembets + 1

                If array_result(i) = "Won" Or array_result(i) = "Assume Won" Then systemsessionwinners = systemsessionwinners + 1

                ' The streak counters end holding the current run: a win clears the losing run and
                ' a loss clears the winning run, while other results leave both unchanged.
                If array_result(i) = "Won" Or array_result(i) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1
                    systemsessionloserow = 0
                ElseIf array_result(i) = "Lost" Or array_result(i) = "Assume Lost" Then
                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0
                End If

                If array_result(i) = "Awaits" Then

                Else
                    systemprofit = Math.Round(systemprofit + array_profit(i), 2)
                End If

            Next

            ' Profit at start is the balance before the session's first row: the starting bank
            ' when that is row 1, otherwise the cumulative profit of the row before, e.g. start 5
            ' reads index 3.
            If start = 1 Then
                systemprofitatstart = Math.Round(startanamount, 2)
            Else
                systemprofitatstart = Math.Round(array_cprofit(start - 2), 2)
            End If

            ' Guards the percentage; systembets is at least 1 whenever there are winners.
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                systemsessionstrike = Math.Round(100 / systembets * systemsessionwinners, 2)
            End If

        Else

        End If

        ' These nine properties are added on every non-empty run, live or not.
        table.ExtendedProperties.Add("systembets", systembets)
        table.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        table.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        table.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        table.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        table.ExtendedProperties.Add("systemprofit", systemprofit)
        table.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        table.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        table.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return table

    End Function

    ''' <summary>
    ''' Returns the new series position after one result: a win applies the layxyzwin rule, anything
    ''' else applies layxyzlose. Codes 0 to 2 step forward by 1 to 3, codes 3 to 5 step back by 1 to
    ''' 3, 6 stays, 7 jumps to zero, and any other code leaves the position unchanged. The caller
    ''' deals with positions outside the series.
    ''' </summary>
    Public Function layreturnxyz(ByVal seriesplace As Integer, ByVal normal As Boolean, ByVal win As Boolean, ByVal odds As Double, ByVal settings As stakingvar) As Integer

        If win = True Then

            If settings.layxyzwin = 0 Then
                seriesplace = seriesplace + 1
            ElseIf settings.layxyzwin = 1 Then
                seriesplace = seriesplace + 2
            ElseIf settings.layxyzwin = 2 Then
                seriesplace = seriesplace + 3
            ElseIf settings.layxyzwin = 3 Then
                seriesplace = seriesplace - 1
            ElseIf settings.layxyzwin = 4 Then
                seriesplace = seriesplace - 2
            ElseIf settings.layxyzwin = 5 Then
                seriesplace = seriesplace - 3
            ElseIf settings.layxyzwin = 6 Then
                seriesplace = seriesplace
            ElseIf settings.layxyzwin = 7 Then
                seriesplace = 0
            End If

        Else

            If settings.layxyzlose = 0 Then
                seriesplace = seriesplace + 1
            ElseIf settings.layxyzlose = 1 Then
                seriesplace = seriesplace + 2
            ElseIf settings.layxyzlose = 2 Then
                seriesplace = seriesplace + 3
            ElseIf settings.layxyzlose = 3 Then
                seriesplace = seriesplace - 1
            ElseIf settings.layxyzlose = 4 Then
                seriesplace = seriesplace - 2
            ElseIf settings.layxyzlose = 5 Then
                seriesplace = seriesplace - 3
            ElseIf settings.layxyzlose = 6 Then
                seriesplace = seriesplace
            ElseIf settings.layxyzlose = 7 Then
                seriesplace = 0
            End If

        End If

        Return seriesplace

    End Function

    Public Sub buildlayxyzarray(ByVal settings As stakingvar)

        ' CInt rounds layxyzseq to the nearest integer, with halves going to even, before it
        ' becomes a last index, e.g. 5 gives indices 0 to 4; a count of 0 gives an empty array.
        Dim arrayno As Integer = CInt(settings.layxyzseq) - 1
        ReDim layxyzseries(arrayno)

        ' Entries are filled in order from the numbered settings; any position beyond twenty keeps
        ' the default of 0.
        If arrayno >= 0 Then layxyzseries(0) = settings.layxyz1
        If arrayno >= 1 Then layxyzseries(1) = settings.layxyz2
        If arrayno >= 2 Then layxyzseries(2) = settings.layxyz3
        If arrayno >= 3 Then layxyzseries(3) = settings.layxyz4
        If arrayno >= 4 Then layxyzseries(4) = settings.layxyz5
        If arrayno >= 5 Then layxyzseries(5) = settings.layxyz6
        If arrayno >= 6 Then layxyzseries(6) = settings.layxyz7
        If arrayno >= 7 Then layxyzseries(7) = settings.layxyz8
        If arrayno >= 8 Then layxyzseries(8) = settings.layxyz9
        If arrayno >= 9 Then layxyzseries(9) = settings.layxyz10
        If arrayno >= 10 Then layxyzseries(10) = settings.layxyz11
        If arrayno >= 11 Then layxyzseries(11) = settings.layxyz12
        If arrayno >= 12 Then layxyzseries(12) = settings.layxyz13
        If arrayno >= 13 Then layxyzseries(13) = settings.layxyz14
        If arrayno >= 14 Then layxyzseries(14) = settings.layxyz15
        If arrayno >= 15 Then layxyzseries(15) = settings.layxyz16
        If arrayno >= 16 Then layxyzseries(16) = settings.layxyz17
        If arrayno >= 17 Then layxyzseries(17) = settings.layxyz18
        If arrayno >= 18 Then layxyzseries(18) = settings.layxyz19
        If arrayno >= 19 Then layxyzseries(19) = settings.layxyz20

    End Sub

End Module
