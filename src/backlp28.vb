''' <summary>
''' Replays a list of back bets under a 28-step loss-recovery stake ladder and returns them as a
''' results table, with summary figures stored in its ExtendedProperties. Each input row uses the
''' stake worked out after the previous row. Its profit is booked, and the next stake is then set as
''' a percentage of either the start bank or the running bank, times the ladder multiplier. When
''' live, it first resets the system's session stats through sessionresets, then reads that system's
''' stored session start row and totals the bets from there to the last row. Callers get the per-bet
''' table plus the next stake, strike rate, running bank and session figures.
''' </summary>
Module backlp28
    Public Function runbacklp28(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable

        If live = True Then
            sessionresets.resetsessionstats(system)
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
        dt.Columns.Add("Multiple", GetType(Double))
        dt.Columns.Add("Result", GetType(String))
        dt.Columns.Add("Profit", GetType(Double))
        dt.Columns.Add("C.Profit", GetType(Double))
        dt.Columns.Add("Flag", GetType(String))

        Dim nextstake As Double = 0
        Dim poststake As Double = 0

        ' cprofit is a running bank that starts at the start bank, not at zero, so C.Profit and
        ' the cprofit property are balances; cprofitf keeps the start value for the session
        ' baseline.
        Dim cprofit As Double = Math.Round(settings.lp28startbank, 2)
        Dim cprofitf As Single = cprofit
        Dim betcount As Integer = 0
        Dim wincount As Integer = 0

        Dim linkedstake As Single = settings.lp28startbank

        ' Stake multipliers indexed by x, the number of losses since the last win: indexes 0-9
        ' give 1, 10-15 give 2, 16-19 give 3, 20-22 give 4, 23-24 give 5, 25-26 give 6 and 27
        ' gives 7. The 28 entries match the wrap at x = 28 in the loop.
        Dim multiplicationstring() As Integer = {1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 2, 2, 2, 2, 2, 2, 3, 3, 3, 3, 4, 4, 4, 5, 5, 6, 6, 7}

        Dim x As Integer = 0

        'first bet reffer
        nextstake = Math.Round(settings.lp28startbank / 100 * settings.lp28percent, 2)

        'Race Dets (Track & Race Time)
        'bet ref
        'market id
        'selection
        'odds
        'stake
        'multiple
        'result
        'profit
        'c.profit
        'flag


        Dim len As Integer = data.Rows.Count - 1

        ' With no rows the table is returned empty, and the properties carry the first stake (bank
        ' 1000 at 2 percent gives 20) with the bank unchanged; no session properties are added on
        ' this path.
        If len = -1 Then
            dt.ExtendedProperties.Add("nextstake", nextstake)
            dt.ExtendedProperties.Add("totalbets", 0)
            dt.ExtendedProperties.Add("strikerate", 0)
            dt.ExtendedProperties.Add("cprofit", cprofit)
            Return dt
        End If

        ' Parallel arrays with one slot per input row keep each bet's values, so the session
        ' totals after the loop can walk them again by index.
        Dim dates(len) As Date
        Dim betrefs(len) As String
        Dim track(len) As String
        Dim selection(len) As String
        Dim mrefs(len) As String
        Dim odds(len) As Double
        Dim stake(len) As Double
        Dim multiple(len) As Double
        Dim result(len) As String
        Dim profit(len) As Double
        Dim cprofits(len) As Double
        Dim flags(len) As String

        Dim pos As Integer = 0

        For Each r As DataRow In data.Rows

            dates(pos) = CDate(r.Item("Date"))
            track(pos) = CStr(r.Item("RaceDets"))
            betrefs(pos) = CStr(r.Item("BetRef"))
            mrefs(pos) = CStr(r.Item("MarketID"))
            selection(pos) = CStr(r.Item("Selection"))
            odds(pos) = CDbl(r.Item("Odds"))
            result(pos) = CStr(r.Item("Result"))
            profit(pos) = 0
            ' The stake is the one set after the previous row, and Multiple records the ladder
            ' entry in force before this row's result; the first row uses multiplier 1.
            stake(pos) = nextstake
            multiple(pos) = multiplicationstring(x)


            ' Commission is taken as a percent of the winnings only: stake 10 at odds 3.0 wins 20,
            ' and with 5 percent commission 19 is booked. A win returns the ladder to its first
            ' step.
            If result(pos) = "Won" Or result(pos) = "Assume Won" Then
                Dim profitcalc As Double = Math.Round(nextstake * odds(pos) - nextstake, 2)



                If settings.comswitchsystem = True Then
                    profitcalc = Math.Round(profitcalc - (profitcalc / 100 * settings.comsystem), 2)
                End If

                profit(pos) = profitcalc

                wincount += 1

                x = 0
            Else
                ' Any other result, Awaits included, is booked as a loss of the whole stake and
                ' moves one step up the ladder; after 28 losses in a row x wraps to 0 and the
                ' multiplier falls back to 1.
                profit(pos) = -nextstake

                x += 1

                If x = 28 Then
                    x = 0
                End If

            End If


            betcount += 1

            cprofit = Math.Round(cprofit + profit(pos), 2)
            cprofits(pos) = Math.Round(cprofit, 2)

            ' With linking on, the next stake is a percent of the bank after this bet; otherwise
            ' it always comes from the start bank. Example: start bank 1000 at 1 percent, after
            ' ten losses in a row x is 10, so the next stake is 1000 / 100 * 1 * 2 = 20.
            If settings.lp28linkswitch = True Then
                linkedstake = cprofits(pos)
            Else
                linkedstake = settings.lp28startbank
            End If


            Try

                If settings.lp28linkswitch = True Then
                    poststake = Math.Round(linkedstake / 100 * settings.lp28percent * multiplicationstring(x), 2)
                Else
                    poststake = Math.Round(settings.lp28startbank / 100 * settings.lp28percent * multiplicationstring(x), 2)
                End If


            Catch

                ' If the calculation throws, the next stake becomes 0.
                poststake = 0

            End Try


            nextstake = poststake


            ' Every row is flagged "0" here, so the Stop Loss and Target session counts below stay
            ' at zero for this staking plan.
            flags(pos) = "0"


            Dim netwrow As DataRow = dt.NewRow


            netwrow("No.") = pos + 1
            netwrow("Date") = dates(pos)
            netwrow("System") = system
            netwrow("Race Dets") = track(pos)
            netwrow("Selection") = selection(pos)
            netwrow("Bet Ref") = betrefs(pos)
            netwrow("MarketID") = mrefs(pos)
            netwrow("Odds") = odds(pos)
            netwrow("Stake") = stake(pos)
            netwrow("Multiple") = multiple(pos)
            netwrow("Result") = result(pos)
            netwrow("Profit") = profit(pos)
            netwrow("C.Profit") = cprofits(pos)
            netwrow("Flag") = flags(pos)

            dt.Rows.Add(netwrow)

            pos += 1

        Next

        'last check - if previous row has Awaits in result set next stake to zero as there is nothing to follow up on


        If result(pos - 1) = "Awaits" Then
            ' A last bet still awaiting its result reports a next stake of 0, since the following
            ' stake depends on that result.
            dt.ExtendedProperties.Add("nextstake", 0)
        Else
            dt.ExtendedProperties.Add("nextstake", poststake)
        End If


        'strike rate
        Dim strikerate As Double = Math.Round(100 / betcount * wincount, 2)

        ' The strike rate is wins as a percent of every row, Awaits rows included: 4 wins in 10
        ' rows gives 40.
        dt.ExtendedProperties.Add("totalbets", betcount)
        dt.ExtendedProperties.Add("strikerate", strikerate)
        dt.ExtendedProperties.Add("cprofit", cprofit)

        ' Session figures stay at zero unless live is set, and they are added to the properties
        ' either way.
        Dim sessionbets As Integer = 0
        Dim sessionstrike As Double = 0
        Dim sessioncount As Integer = 0
        Dim sessionstop As Integer = 0
        Dim sessionwinners As Integer = 0
        Dim sessionprofit As Double = 0
        Dim sessionprofitstart As Double = 0
        Dim sessionwinrow As Integer = 0
        Dim sessionloserow As Integer = 0


        If live = True Then

            Dim sessionstart As Integer = 0

            ' A system name outside System1 to System8 leaves the start at 0.
            If system = "System1" Then sessionstart = sessionresets.system1start
            If system = "System2" Then sessionstart = sessionresets.system2start
            If system = "System3" Then sessionstart = sessionresets.system3start
            If system = "System4" Then sessionstart = sessionresets.system4start
            If system = "System5" Then sessionstart = sessionresets.system5start
            If system = "System6" Then sessionstart = sessionresets.system6start
            If system = "System7" Then sessionstart = sessionresets.system7start
            If system = "System8" Then sessionstart = sessionresets.system8start

            ' A stored start more than one row past the history is pulled back to one row past it
            ' and saved for this system.
            If cprofits.Length < sessionstart - 1 Then

                ' With 5 rows, a stored start of 8 becomes 6, which makes the loop below run no
                ' times; a start of 6 is already left as it is.
                sessionstart = cprofits.Length + 1

                If system = "System1" Then sessionresets.system1start = sessionstart
                If system = "System2" Then sessionresets.system2start = sessionstart
                If system = "System3" Then sessionresets.system3start = sessionstart
                If system = "System4" Then sessionresets.system4start = sessionstart
                If system = "System5" Then sessionresets.system5start = sessionstart
                If system = "System6" Then sessionresets.system6start = sessionstart
                If system = "System7" Then sessionresets.system7start = sessionstart
                If system = "System8" Then sessionresets.system8start = sessionstart

            End If


            ' sessionstart is one-based, so the loop covers rows from the session start to the
            ' last row. Awaits rows count as session bets but add no profit and no flag counts.
            For i = sessionstart - 1 To pos - 1

                If result(i) = "Awaits" Then
                Else
                    If flags(i) = "Stop Loss" Then sessionstop += 1
                    If flags(i) = "Target" Then sessioncount += 1
                End If

                sessionbets += 1

                If result(i) = "Won" Or result(i) = "Assume Won" Then sessionwinners += 1

                ' The win and loss runs end at the last row: a win clears the losing run and a
                ' loss clears the winning run, while any other result, Awaits included, leaves
                ' both as they were.
                If result(i) = "Won" Or result(i) = "Assume Won" Then
                    sessionwinrow += 1
                    sessionloserow = 0
                ElseIf result(i) = "Lost" Or result(i) = "Assume Lost" Then
                    sessionloserow += 1
                    sessionwinrow = 0
                End If


                If result(i) <> "Awaits" Then sessionprofit = Math.Round(sessionprofit + profit(i), 2)

            Next

            ' The session's opening bank is the start bank when the session began at row 1;
            ' otherwise it is the running bank after the row just before the session start.
            If sessionstart = 1 Then
                sessionprofitstart = Math.Round(cprofitf, 2)

            Else
                sessionprofitstart = Math.Round(cprofits(sessionstart - 2), 2)
            End If

            ' The session strike rate is winners as a percent of session bets; with no winners it
            ' is 0.
            If sessionwinners = 0 Then
                sessionstrike = 0
            Else
                sessionstrike = Math.Round(100 / sessionbets * sessionwinners, 2)
            End If

        Else

        End If

        dt.ExtendedProperties.Add("systembets", sessionbets)
        dt.ExtendedProperties.Add("systemsessionstrike", sessionstrike)
        dt.ExtendedProperties.Add("systemsessioncount", sessioncount)
        dt.ExtendedProperties.Add("systemsessionstop", sessionstop)
        dt.ExtendedProperties.Add("systemsessionwinners", sessionwinners)
        dt.ExtendedProperties.Add("systemprofit", sessionprofit)
        dt.ExtendedProperties.Add("systemprofitatstart", sessionprofitstart)
        dt.ExtendedProperties.Add("systemsessionwinrow", sessionwinrow)
        dt.ExtendedProperties.Add("systemsessionloserow", sessionloserow)


        Return dt

    End Function
End Module
