''' <summary>
''' Replays a list of bets under a staking plan that queues each loss and raises later stakes to win
''' the queue back, and returns a breakdown table of per-bet stake, profit and running balance.
''' runlaygoff copies each input row into parallel arrays and prices the bet from its result, odds
''' and selection tags. A loss is then pushed onto the cswitch array and a win pops its newest
''' entry, and the top entry sets the next stake. Totals go into the table's ExtendedProperties.
''' Live runs also tally figures for the current session, starting from the stored start row of the
''' named system.
''' </summary>
Module laygoff
    ''' <summary>
    ''' Rows of data are replayed in table order, and each stake depends on every earlier result, so
    ''' reordering or filtering the input changes all later stakes. The input needs the columns
    ''' Date, RaceDets, BetRef, MarketID, Selection, Odds and Result.
    ''' </summary>
    Public Function runlaygoff(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean) As DataTable
        If live = True Then
            ' Only live runs call this, and they call it before the replay; the session block near
            ' the end is likewise live-only.
            Call resetsessionstats(system)
        End If
        Dim breakdown As New DataTable
        breakdown.Columns.Clear()
        breakdown.Rows.Clear()
        ' Same columns in the same order as runlayhipro builds; the names must match the row.Item
        ' keys written at the end of each loop pass.
        breakdown.Columns.Add("No.", GetType(Integer))
        breakdown.Columns.Add("Date", GetType(DateTime))
        breakdown.Columns.Add("System", GetType(String))
        breakdown.Columns.Add("Race Dets", GetType(String))
        breakdown.Columns.Add("Selection", GetType(String))
        breakdown.Columns.Add("Bet Ref", GetType(String))
        breakdown.Columns.Add("MarketID", GetType(String))
        breakdown.Columns.Add("Odds", GetType(Double))
        breakdown.Columns.Add("Stake", GetType(Double))
        breakdown.Columns.Add("Result", GetType(String))
        breakdown.Columns.Add("Profit", GetType(Double))
        breakdown.Columns.Add("C.Profit", GetType(Double))
        breakdown.Columns.Add("Flag", GetType(String))

        Dim nextstake As Double = 0
        Dim grossstake As Double = 0
        Dim newstake As Double = 0
        ' The running balance starts from the starting bank, not zero, so C.Profit is a bank
        ' level: a start of 100 and a first win of 5 give a C.Profit of 105.
        Dim cprofit As Double = Math.Round(settings.laygoffstart, 2)
        ' This is the balance before any bet; the session block uses it when the session begins at
        ' the first row.
        Dim banktoplayon As Single = cprofit '// for cprofit restart use.
        Dim betcount As Integer = 0
        Dim strike As Integer = 0
        Dim cswitch As Single() = Nothing

        ' The base stake is laygoffpercent percent of laygoffstart, so 200 at 5 percent gives
        ' 10.00. grossstake keeps this base unchanged for the whole run and feeds the recovery
        ' stake formula below.
        nextstake = Math.Round(settings.laygoffstart / 100 * settings.laygoffpercent, 2)
        grossstake = nextstake

        ' Max is the last row index. An empty table gives -1 and returns early with the base stake
        ' as nextstake and zero totals; the session keys are not added on that path.
        Dim Max = data.Rows.Count - 1
        Select Case Max
            Case = -1
                breakdown.ExtendedProperties.Add("nextstake", nextstake)
                breakdown.ExtendedProperties.Add("totalbets", 0)
                breakdown.ExtendedProperties.Add("strikerate", 0)
                breakdown.ExtendedProperties.Add("cprofit", cprofit)
                Return breakdown
        End Select

        ' Parallel arrays indexed by cnt keep every row, so the session tally after the loop can
        ' walk back over earlier bets.
        Dim rDate(Max) As DateTime
        Dim rBetRef(Max) As String
        Dim rRaceDets(Max) As String
        Dim rSelection(Max) As String
        Dim rMarketID(Max) As String
        Dim rOdds(Max) As Double

        Dim rStake(Max) As Double
        Dim rResult(Max) As String
        Dim rProfit(Max) As Double
        Dim rCProfit(Max) As Double
        Dim rFlag(Max) As String

        Dim cnt As Integer = 0
        For Each rw As DataRow In data.Rows
            rDate(cnt) = rw.Item("Date")
            rRaceDets(cnt) = rw.Item("RaceDets")
            rBetRef(cnt) = rw.Item("BetRef")
            rMarketID(cnt) = rw.Item("MarketID")
            rSelection(cnt) = rw.Item("Selection")
            rOdds(cnt) = rw.Item("Odds")

            rResult(cnt) = rw.Item("Result")
            rProfit(cnt) = 0
            ' The stake for this row is the value set after the previous row, or the base stake
            ' for the first row.
            rStake(cnt) = nextstake

            ' Both win strings count as a win. Selections tagged #SBP, #SBE, #DP or #DS win stake
            ' times odds minus stake; any other selection wins just the stake. With stake 10 at
            ' odds 4, a tagged win is 30.00 and an untagged win is 10.00.
            If rResult(cnt) = "Won" Or rResult(cnt) = "Assume Won" Then
                Dim profit As Double = 0
                If InStr(rSelection(cnt), "#SBP") > 0 Then ' // BACK
                    profit = Math.Round(nextstake * rOdds(cnt) - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#SBE") > 0 Then ' // BACK
                    profit = Math.Round(nextstake * rOdds(cnt) - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#DP") > 0 Then ' // LAY
                    profit = Math.Round(nextstake * rOdds(cnt) - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#DS") > 0 Then ' // LAY
                    profit = Math.Round(nextstake * rOdds(cnt) - nextstake, 2)
                Else ' // lay stake = profit
                    profit = Math.Round(nextstake, 2)
                End If
                ' Commission comes off winnings only, as comsystem percent: 30.00 at 5 percent
                ' leaves 28.50.
                If settings.comswitchsystem = True Then
                    profit = Math.Round(profit - (profit / 100 * settings.comsystem), 2)
                End If
                rProfit(cnt) = profit
                strike += 1
            Else 'lost
                ' Every other result string, Awaits included, is priced here as a loss.
                Dim profit As Double = 0
                If InStr(rSelection(cnt), "#SBP") > 0 Then ' // BACK
                    ' Tagged selections compute stake times odds minus stake and then take the
                    ' sign flip below. Stake 10 at odds 4 loses 30.00, the same figure the
                    ' untagged liability line gives.
                    profit = Math.Round(rOdds(cnt) * nextstake - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#SBE") > 0 Then ' // BACK
                    profit = Math.Round(rOdds(cnt) * nextstake - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#DP") > 0 Then ' // LAY
                    profit = Math.Round(rOdds(cnt) * nextstake - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#DS") > 0 Then ' // LAY
                    profit = Math.Round(rOdds(cnt) * nextstake - nextstake, 2)
                Else ' // lay stake + liability
                    profit = -Math.Round(nextstake * rOdds(cnt) - nextstake, 2)
                End If
                ' Any positive figure is made negative, so a loss never adds to the balance.
                If profit > 0 Then
                    profit = profit * -1
                End If
                rProfit(cnt) = profit
            End If
            betcount += 1
            ' cprofit is rounded to 2 places at every step, so rounding error does not build up
            ' across rows.
            cprofit = Math.Round(cprofit + rProfit(cnt), 2)
            rCProfit(cnt) = Math.Round(cprofit, 2)
            '// check to see if the last loss was greater rthatn the limit if so we start the switch over.
            If rResult(cnt) = "Won" Or rResult(cnt) = "Assume Won" Then
                '// w mean any previouly expanded array needs to be reduced.
                If cswitch Is Nothing Then
                    ' // Do Nothing..
                Else ' // switch is not nothing which means it has been expanded, then reduce it..
                    ' A win pops the newest entry off cswitch, so wins pay back queued losses
                    ' latest first, one entry per win. When only one entry is left the array goes
                    ' back to Nothing and the stake drops to base.
                    Dim recvarupperbound As Integer = UBound(cswitch)
                    If recvarupperbound = 0 Then
                        cswitch = Nothing
                    Else
                        ' This keeps all but the last slot: entries 12 and 8 become just 12.
                        ReDim Preserve cswitch(recvarupperbound - 1)
                    End If
                End If
                '// end of win loop.
            Else
                ' With laygoffswitch on, a loss over laygofflarge is split into laygoffrecover
                ' equal entries and won back over that many wins. A loss of 60 with laygoffrecover
                ' 3 pushes three entries of 20.
                If settings.laygoffswitch = True Then ' // only action if its been enabled.
                    If rProfit(cnt) * -1 > settings.laygofflarge Then
                        '// do the math so we can plot the values into the array.
                        Dim recarrayavg As Single = rProfit(cnt) * -1 / settings.laygoffrecover
                        '// does the switch already exist
                        If cswitch Is Nothing Then
                            '// it doesnt exist so we use the laygoffrecover to set the new array size.
                            ReDim cswitch(settings.laygoffrecover - 1)
                            Dim i As Integer = 0
                            For i = 0 To settings.laygoffrecover - 1 Step 1
                                cswitch(i) = recarrayavg
                            Next
                        Else
                            '// it esists so we add the laygoffrecover to the array size and fill the new slots.
                            Dim recvarupperbound As Integer = (cswitch.Length - 1)
                            ' The array grows by laygoffrecover slots and only the new ones are
                            ' filled, with older entries left below them; a length of 2 with
                            ' laygoffrecover 3 becomes length 5 with slots 2 to 4 filled.
                            ReDim Preserve cswitch(recvarupperbound + settings.laygoffrecover)
                            Dim i As Integer = recvarupperbound
                            For i = recvarupperbound + 1 To recvarupperbound + settings.laygoffrecover Step 1
                                cswitch(i) = recarrayavg
                            Next
                        End If
                    Else
                        ' A loss at or under laygofflarge is pushed whole, as one new top entry.
                        If cswitch Is Nothing Then
                            ReDim cswitch(0)
                            cswitch(0) = rProfit(cnt) * -1
                        Else
                            Dim y As Integer = cswitch.Length
                            ' Redimensioning to upper bound y adds exactly one slot, at index y.
                            ReDim Preserve cswitch(y) ' // reduce on win, increase on loss.
                            cswitch(y) = rProfit(cnt) * -1
                        End If
                    End If
                Else ' // switch is off so keep expanding the array
                    ' With the switch off, every loss is pushed whole, one entry per loss,
                    ' whatever its size.
                    If cswitch Is Nothing Then
                        ReDim cswitch(0)
                        cswitch(0) = rProfit(cnt) * -1
                    Else
                        Dim y As Integer = cswitch.Length
                        ReDim Preserve cswitch(y) ' // reduce on win, increase on loss.
                        cswitch(y) = rProfit(cnt) * -1
                    End If
                End If
                '// end of loss loop.
            End If

            ' The next stake is the base when no losses are queued; otherwise it is the top entry
            ' plus twice the base stake. A top entry of 20 and a base of 10 give 40.00.
            If cswitch Is Nothing Then
                newstake = Math.Round(settings.laygoffstart / 100 * settings.laygoffpercent, 2)
            Else
                Dim ls = cswitch.Length - 1
                newstake = cswitch(ls) ' // gets latest value in array.
                newstake = Math.Round(newstake + grossstake * 2, 2)
            End If
            ' When both commission switches are on, the stake is raised by comsystem percent, plus
            ' that percent again of the added amount: 40 at 5 percent adds 2.00 and 0.10, giving
            ' 42.10.
            If settings.laygoffcom = True And settings.comswitchsystem = True Then
                Dim nsprofitcom = newstake / 100 * settings.comsystem
                Dim nextstakereduce As Double = nsprofitcom / 100 * settings.comsystem
                newstake = Math.Round(newstake + nsprofitcom + nextstakereduce, 2)
            Else

            End If

            ' This value becomes the next row's Stake; after the last row it becomes the reported
            ' nextstake.
            nextstake = newstake

            Dim row As DataRow = breakdown.NewRow
            row.Item("No.") = cnt + 1
            row.Item("Date") = rDate(cnt)
            row.Item("System") = system
            row.Item("Race Dets") = rRaceDets(cnt)
            row.Item("Selection") = rSelection(cnt)
            row.Item("Bet Ref") = rBetRef(cnt)
            row.Item("MarketID") = rMarketID(cnt)
            row.Item("Odds") = rOdds(cnt)

            row.Item("Stake") = rStake(cnt)
            row.Item("Result") = rResult(cnt)
            row.Item("Profit") = rProfit(cnt)
            row.Item("C.Profit") = rCProfit(cnt)
            row.Item("Flag") = rFlag(cnt)
            breakdown.Rows.Add(row)

            cnt += 1
        Next

        ' After the loop cnt equals the row count, so cnt - 1 is the last row. A pending last bet
        ' reports a next stake of 0 rather than the stake computed after it.
        If rResult(cnt - 1) = "Awaits" Then
            breakdown.ExtendedProperties.Add("nextstake", 0)
        Else
            breakdown.ExtendedProperties.Add("nextstake", newstake)
        End If

        ' The strike rate is taken over every row, pending ones included, so 3 wins in 8 rows
        ' gives 37.5. betcount is at least 1 here because empty input returned earlier.
        Dim strikerate As Double = Math.Round(100 / betcount * strike, 2)
        breakdown.ExtendedProperties.Add("totalbets", betcount)
        breakdown.ExtendedProperties.Add("strikerate", strikerate)
        breakdown.ExtendedProperties.Add("cprofit", cprofit)

        ' The session figures default to zero and are added to the table whether or not live is
        ' true.
        Dim ysystembets As Integer = 0
        Dim ysystemsessionstrike As Double = 0
        Dim ysystemsessioncount As Integer = 0
        Dim ysystemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0

        If live = True Then

            '// new stuff for system session stuff.
            Dim sessionstart As Integer = 0
            ' sessionstart is the 1-based row where this system's current session begins, read
            ' from the stored value for System1 to System8; any other name leaves it at 0.
            If system = "System1" Then
                sessionstart = system1start
            End If
            If system = "System2" Then
                sessionstart = system2start
            End If
            If system = "System3" Then
                sessionstart = system3start
            End If
            If system = "System4" Then
                sessionstart = system4start
            End If
            If system = "System5" Then
                sessionstart = system5start
            End If
            If system = "System6" Then
                sessionstart = system6start
            End If
            If system = "System7" Then
                sessionstart = system7start
            End If
            If system = "System8" Then
                sessionstart = system8start
            End If

            ' When the stored start has run past the rows, it moves back to one past the last row
            ' and is stored again. With 5 rows and a start of 7 or more it becomes 6.
            If rCProfit.Length < sessionstart - 1 Then
                '// then session has been reset or bets runnign out has been amended.
                sessionstart = rCProfit.Length + 1
                ' The adjusted start is written back to the same system's stored value, so later
                ' live runs begin from it too.
                If system = "System1" Then
                    system1start = sessionstart
                End If
                If system = "System2" Then
                    system2start = sessionstart
                End If
                If system = "System3" Then
                    system3start = sessionstart
                End If
                If system = "System4" Then
                    system4start = sessionstart
                End If
                If system = "System5" Then
                    system5start = sessionstart
                End If
                If system = "System6" Then
                    system6start = sessionstart
                End If
                If system = "System7" Then
                    system7start = sessionstart
                End If
                If system = "System8" Then
                    system8start = sessionstart
                End If
            End If
            ' // loop to calculate last session..
            Dim sc As Integer
            ' The loop walks the session rows after converting the 1-based sessionstart to a
            ' 0-based index. With 5 rows and a start of 3 it visits indexes 2 to 4; with a start
            ' of 6 the body does not run and the session figures stay zero.
            For sc = sessionstart - 1 To cnt - 1 Step 1
                ' // in st eh main line hadd 1st session to be reset if option is off or on but if on we can have multiple sessions and restart..
                ' // session count
                If rResult(sc) = "Awaits" Then
                    ' do nothing
                Else
                    ' Flag counts skip pending rows, but the total bet count below includes them.
                    If rFlag(sc) = "Stop Loss" Then
                        ysystemsessionstop += 1
                    End If
                    If rFlag(sc) = "Target" Then
                        ysystemsessioncount += 1
                    End If
                End If

                ' // stotal bets
                ysystembets += 1
                ' // number of winners
                If rResult(sc) = "Won" Or rResult(sc) = "Assume Won" Then
                    systemsessionwinners += 1
                End If
                ' // system win row.
                If rResult(sc) = "Won" Or rResult(sc) = "Assume Won" Then
                    ' The streak counters end up holding the run at the end of the session,
                    ' because each win clears the losing run and each loss clears the winning run.
                    ' Only Lost and Assume Lost count as losses, so other results leave both runs
                    ' unchanged.
                    systemsessionwinrow += 1
                    systemsessionloserow = 0
                ElseIf rResult(sc) = "Lost" Or rResult(sc) = "Assume Lost" Then
                    systemsessionloserow += 1
                    systemsessionwinrow = 0
                End If
                ' // system profit..
                If rResult(sc) <> "Awaits" Then
                    ' Session profit leaves out pending rows, although the loss priced for them is
                    ' still in cprofit and C.Profit.
                    systemprofit = Math.Round(systemprofit + rProfit(sc), 2)
                End If
            Next
            ' system profit at start of selected session...
            If sessionstart = 1 Then
                ' The balance before the session is the starting bank when the session starts at
                ' the first bet; otherwise it is the C.Profit of the row just before it, so a
                ' start of 4 reads rCProfit(2), the third bet.
                systemprofitatstart = Math.Round(banktoplayon, 2)
            Else
                systemprofitatstart = Math.Round(rCProfit(sessionstart - 2), 2)
            End If
            ' system_strike_rate
            If systemsessionwinners = 0 Then
                ' Zero winners gives a zero rate directly; otherwise the rate is winners as a
                ' percentage of all session rows, pending ones included.
                ysystemsessionstrike = 0
            Else
                ysystemsessionstrike = Math.Round(100 / ysystembets * systemsessionwinners, 2)
            End If
        Else
        End If
        ' On every non-empty path these keys are added, so readers find them even after non-live
        ' runs.
        breakdown.ExtendedProperties.Add("systembets", ysystembets)
        breakdown.ExtendedProperties.Add("systemsessionstrike", ysystemsessionstrike)
        breakdown.ExtendedProperties.Add("systemsessioncount", ysystemsessioncount)
        breakdown.ExtendedProperties.Add("systemsessionstop", ysystemsessionstop)
        breakdown.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        breakdown.ExtendedProperties.Add("systemprofit", systemprofit)
        breakdown.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        breakdown.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        breakdown.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return breakdown
    End Function
End Module
