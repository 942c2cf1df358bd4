''' <summary>
''' Replays a list of bets under a d'Alembert progression. Each stake is a percentage of a base bank
''' multiplied by a level. The level rises by one after each bet that is not a win and falls by one
''' after each win, never going below 1. Each input row produces one output row with its stake,
''' level, profit, running balance and a Target or Stop Loss flag, and the run totals and the stake
''' for the next bet are stored in the returned table's ExtendedProperties. When live is True,
''' session stats are first reset through sessionresets, and the rows from the system's stored
''' session start onward are summarised into further ExtendedProperties. That start is read from
''' sessionresets for System1 to System8 and may be written back to it.
''' </summary>
Module backdalembert
    ''' <summary>
    ''' Reads Date, RaceDets, BetRef, MarketID, Selection, Odds and Result from each row of data in
    ''' table order. Won and Assume Won count as wins, Awaits marks a pending bet, and every other
    ''' Result value is settled as a loss of the stake.
    ''' </summary>
    Public Function runbackdalembert(system As String,
                                 data As DataTable,
                                 settings As stakingvar,
                                 live As Boolean) As DataTable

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
        datatable1.Columns.Add("D alem. No.", GetType(Integer))
        datatable1.Columns.Add("Result", GetType(String))
        datatable1.Columns.Add("Profit", GetType(Double))
        datatable1.Columns.Add("C.Profit", GetType(Double))
        datatable1.Columns.Add("Flag", GetType(String))
        ' The level is the multiplier in every stake calculation and is carried from row to row,
        ' so each row's stake depends on every earlier result.
        Dim dalembertlevel As Integer = 1
        ' cprofit1 keeps the starting bank as a Single for the session-at-start figure when the
        ' session begins at row 1; the running balance cprofit also starts from the bank rather
        ' than from zero.
        Dim cprofit1 As Single = (settings.dalembertbank)
        ' stakeinrace is the base that the percentage is applied to; it changes only when
        ' dalembertswitch rebases it inside the loop.
        Dim stakeinrace As Single = Math.Round(settings.dalembertbank, 2)
        Dim origstake As Double

        Dim nextstake As Double = 0
        Dim cprofit As Double = settings.dalembertbank
        Dim totalbets As Integer = 0
        Dim winners As Integer = 0
        Dim strikerate As Double

        ' Example: a bank of 1000 and dalembertper 1 give 1000 / 100 * 1 * 1 = 10 for the first
        ' bet; at level 3 the same base gives 30.
        origstake = Math.Round(stakeinrace / 100 * settings.dalembertper * dalembertlevel, 2)


        Dim rows As Integer = data.Rows.Count - 1

        ' With no input rows, only the four run-total properties are added, and nextstake is the
        ' first-bet stake; the nine session keys added at the end are absent on this path.
        If rows = -1 Then
            datatable1.ExtendedProperties.Add("nextstake", origstake)
            datatable1.ExtendedProperties.Add("totalbets", 0)
            datatable1.ExtendedProperties.Add("strikerate", 0)
            datatable1.ExtendedProperties.Add("cprofit", cprofit)
            Return datatable1
        End If

        Dim datearray(rows) As Date
        Dim betref(rows) As String
        Dim racedetails(rows) As String
        Dim market(rows) As String
        Dim selection(rows) As String
        Dim betod(rows) As Double
        Dim stake(rows) As Double
        Dim dalem(rows) As Integer
        Dim result(rows) As String
        Dim profit(rows) As Double
        Dim cp(rows) As Double
        Dim newday(rows) As String

        Dim counter As Integer

        counter = 0

        For Each row1 As DataRow In data.Rows
            datearray(counter) = row1("Date")
            racedetails(counter) = row1("RaceDets")
            betref(counter) = row1("BetRef")
            market(counter) = row1("MarketID")
            selection(counter) = row1("Selection")
            betod(counter) = row1("Odds")
            result(counter) = row1("Result")

            profit(counter) = 0
            ' The stake and level recorded for this row are the ones computed after the previous
            ' row, before this row's result moves the level.
            stake(counter) = origstake
            dalem(counter) = dalembertlevel

            If result(counter) = "Won" Or result(counter) = "Assume Won" Then
                ' Example: a stake of 10 at odds 3 gives 30 - 10 = 20, and with comsystem 5 the
                ' commission step leaves 20 - 1 = 19.
                Dim profit1 As Double = Math.Round(origstake * betod(counter) - origstake, 2)
                If settings.comswitchsystem = True Then
                    profit1 = Math.Round(profit1 - ((profit1 / 100) * settings.comsystem), 2)

                End If
                profit(counter) = profit1
                winners = winners + 1
                ' A win at level 1 or 2 is flagged Target because the level ends at 1 after it; at
                ' level 1 the decrement to 0 is floored back to 1.
                If dalembertlevel = 1 Or dalembertlevel = 2 Then
                    newday(counter) = "Target"
                End If
                dalembertlevel = dalembertlevel - 1
                If dalembertlevel = 0 Then
                    dalembertlevel = 1
                End If
            Else
                ' Every result other than Won or Assume Won, including Awaits, loses the stake
                ' here and pushes the level up by one.
                profit(counter) = -origstake
                dalembertlevel = dalembertlevel + 1

                ' The test is for equality, so the flag and reset happen only when the level lands
                ' exactly on dalembertresetlevel. For example, with reset level 4, three losses
                ' from level 1 give levels 2, 3 and 4, which flags Stop Loss, and the next stake
                ' returns to the level-1 size.
                If dalembertlevel = settings.dalembertresetlevel Then
                    newday(counter) = "Stop Loss"
                End If

                If dalembertlevel = settings.dalembertresetlevel Then
                    dalembertlevel = 1
                End If

            End If

            totalbets = totalbets + 1
            ' The running balance includes the starting bank, so cp holds balances, not profit
            ' since the first bet.
            cprofit = Math.Round(cprofit + profit(counter), 2)
            cp(counter) = Math.Round(cprofit, 2)

            ' The base is rebased to the current balance only when the level is back at 1, so a
            ' progression in progress keeps the base it started with. For example, a balance of
            ' 1040 at 1 percent makes the next level-1 stake 10.4.
            If settings.dalembertswitch = True Then
                If dalembertlevel = 1 Then

                    stakeinrace = cprofit

                Else

                End If
            End If


            ' This is the stake for the following row, using the level after this row's result;
            ' after the last row it becomes the reported nextstake.
            origstake = Math.Round(stakeinrace / 100 * settings.dalembertper * dalembertlevel, 2)
            nextstake = origstake

            Dim datarow As DataRow = datatable1.NewRow

            datarow("No.") = counter + 1
            datarow("Date") = datearray(counter)
            datarow("System") = system
            datarow("Race Dets") = racedetails(counter)
            datarow("Selection") = selection(counter)
            datarow("Bet Ref") = betref(counter)
            datarow("MarketID") = market(counter)
            datarow("Odds") = betod(counter)
            datarow("Stake") = stake(counter)
            datarow("D alem. No.") = dalem(counter)
            datarow("Result") = result(counter)
            datarow("Profit") = profit(counter)
            datarow("C.Profit") = cp(counter)
            datarow("Flag") = newday(counter)
            datatable1.Rows.Add(datarow)

            counter = counter + 1

        Next


        ' counter now equals the row count, so counter - 1 is the last row; when the last bet is
        ' still pending, the next stake is reported as 0.
        If result(counter - 1) = "Awaits" Then
            datatable1.ExtendedProperties.Add("nextstake", 0)
        Else
            datatable1.ExtendedProperties.Add("nextstake", nextstake)
        End If

        ' totalbets is at least 1 here because the empty case returned earlier; for example, 3
        ' wins in 12 bets give 100 / 12 * 3 = 25.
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


            ' Walks zero-based indexes from the session's first row to the last row; if
            ' sessionstart was moved to one past the last row, the loop runs zero times.
            For n As Integer = sessionstart - 1 To counter - 1
                If result(n) = "Awaits" Then
                Else
                    ' Flags are counted only on settled rows, while systembets below also counts
                    ' pending rows.
                    If newday(n) = "Stop Loss" Then
                        systemsessionstop = systemsessionstop + 1
                    End If
                    If newday(n) = "Target" Then
                        systemsessioncount = systemsessioncount + 1
                    End If
                End If

                systembets = systembets + 1
                ' The win and loss streaks below describe the run that ends at the last row: a win
                ' clears the losing run, Lost or Assume Lost clears the winning run, and any other
                ' result leaves both unchanged.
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
                    ' Session profit skips pending rows, although their stake was booked as a loss
                    ' in the running balance.
                    systemsessionprofit = Math.Round(systemsessionprofit + profit(n), 2)
                End If
            Next

            ' The balance before the session is the starting bank when the session starts at row
            ' 1, and otherwise the balance after the preceding row; for example, sessionstart 5
            ' reads cp(3), the balance after the fourth row.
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
