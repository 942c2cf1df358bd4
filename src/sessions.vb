''' <summary>
''' Two staking simulations replay a table of bets row by row, work out each bet's stake and profit
''' under a progression, and return a results DataTable whose ExtendedProperties hold summary
''' figures such as the next stake, total bets, strike rate and cumulative profit.
''' runlayperrecoveryliab sizes lay liability as a percentage of a bank and, after losses, spreads
''' the accumulated deficit over a set number of recovery bets. runlayupdown moves the stake by
''' percentages of its first stake after each win or loss. Both read their parameters from a
''' stakingvar settings object. When live is true, both call resetsessionstats first, then compute
''' session statistics from a per-system start row held in the shared system1start to system8start
''' variables, writing that start back when it lies past the data.
''' </summary>
Module layperrecoveryliab

    ''' <summary>
    ''' Input rows need Date, RaceDets, BetRef, MarketID, Selection, Odds and Result columns.
    ''' newodds is used only to size the stake reported for the bet after the last row; when it is
    ''' 0, the reported next stake is -10.
    ''' </summary>
    Public Function runlayperrecoveryliab(ByVal system As String, ByVal data As DataTable, settings As stakingvar, live As Boolean, newodds As Double) As DataTable
        Dim result As New DataTable

        Dim nextstake As Double = 0
        Dim nextliab As Double = 0
        Dim currentstake As Double = 0
        ' The running total starts from the starting liability bank, so C.Profit is a running bank
        ' rather than profit from zero. For example, a start of 100 and a first loss of 5 give 95.
        Dim cumprofit As Double = Math.Round((settings.layperrecstartliab), 2)
        ' Reported as systemprofitatstart when the live session begins at the first row.
        Dim startprofit As Single = CType(cumprofit, Single)
        Dim s As Integer = 0
        Dim winners As Integer = 0
        ' Number of recovery bets the deficit is split across; the run of wins in recovery is also
        ' compared against the same setting.
        Dim betsliab As Integer = settings.layperrecbetsliab
        ' Base for the percentage liability of each non-recovery bet; it changes only when a cycle
        ' is clear and layperreclinkliab is set.
        Dim bank As Single = settings.layperrecstartliab
        Dim percentliab As Single = settings.layperrecpercentliab
        ' Count of losses in the current recovery cycle; 0 means the next bet is a base bet sized
        ' from the bank.
        Dim bt As Integer = 0
        Dim amountliab As Single = settings.layperrecamountliab
        ' Running deficit of the current cycle. Losses add their negative profit, and recovery
        ' wins add back their stake.
        Dim nextliabdiff As Single = 0
        Dim nextstakediff As Single = 0
        ' Consecutive wins inside a recovery cycle. The recovery liability is recomputed only
        ' while this is 0, so after a win the same liab carries into the next recovery bet.
        Dim win As Integer = 0
        Dim comliab As Boolean = settings.layperreccomliab
        Dim initialstakeliab As Boolean = settings.layperrecinitialstakeliab
        ' Liability of the base bet that opened the cycle, added back into recovery stakes when
        ' initialstakeliab is set.
        Dim saferbalance As Single = 0
        Dim lastliab As Single = 0
        Dim liab As Double = 0
        If live = True Then resetsessionstats(system)

        result.Columns.Clear()
        result.Rows.Clear()
        result.Columns.Add("No.", GetType(Integer))
        result.Columns.Add("Date", GetType(DateTime))
        result.Columns.Add("System", GetType(String))
        result.Columns.Add("Race Dets", GetType(String))
        result.Columns.Add("Selection", GetType(String))
        result.Columns.Add("Bet Ref", GetType(String))
        result.Columns.Add("MarketID", GetType(String))
        result.Columns.Add("Odds", GetType(Double))
        result.Columns.Add("Stake", GetType(Double))
        result.Columns.Add("Result", GetType(String))
        result.Columns.Add("Profit", GetType(Double))
        result.Columns.Add("S.Deficit", GetType(Double))
        result.Columns.Add("B.Liab", GetType(Double))
        result.Columns.Add("C.Profit", GetType(Double))
        result.Columns.Add("Flag", GetType(String))

        ' Base liability is a percentage of the starting bank, for example 100 at 5 percent gives
        ' 5.
        Dim startbank As Double = (settings.layperrecstartliab / 100 * settings.layperrecpercentliab)
        nextliab = startbank
        If newodds <> 0 Then
            ' A lay stake is the liability divided by odds minus one, for example 5 / (3 - 1) =
            ' 2.5.
            nextstake = Math.Round((startbank / (newodds - 1)), 2)
        Else
            nextstake = -10
        End If

        ' a is the last index, and VB arrays declared with (a) hold a + 1 elements. With no rows a
        ' is -1, and the early return below handles that case.
        Dim a As Integer = data.Rows.Count - 1
        Dim date1(a) As DateTime
        Dim betref(a) As String
        Dim racedets(a) As String
        Dim selection(a) As String
        Dim marketid(a) As String
        Dim odds(a) As Double
        Dim stake(a) As Double
        Dim result1(a) As String
        Dim profits(a) As Double
        Dim saferbal(a) As Double
        Dim backliab(a) As Double
        Dim cumprofits(a) As Double
        Dim flag(a) As String
        Dim x As Integer = 0
        If a = -1 Then
            ' With an empty input, only the four basic summary properties are added; the session
            ' properties are not.
            result.ExtendedProperties.Add("nextstake", nextstake)
            result.ExtendedProperties.Add("totalbets", 0)
            result.ExtendedProperties.Add("strikerate", 0)
            result.ExtendedProperties.Add("cprofit", cumprofit)
            Return result
        End If

        ' Each pass copies a row into the arrays, sizes the stake from the current cycle state,
        ' settles the profit, updates the cycle state, and appends an output row, in that order.
        For Each r As DataRow In data.Rows
            date1(x) = r("Date")
            racedets(x) = r("RaceDets")
            betref(x) = r("BetRef")
            marketid(x) = r("MarketID")
            selection(x) = r("Selection")
            odds(x) = r("Odds")
            result1(x) = r("Result")
            profits(x) = 0
            If x = 0 Then
                ' The first row always takes the base liability at its own odds and opens
                ' saferbalance, whatever the settings.
                nextstake = Math.Round((startbank / (odds(x) - 1)), 2)
                saferbalance = startbank

                'com system
                If comliab = True And x <> 0 And settings.comswitchsystem = True Then

                    Dim comcalc As Single = nextstake / 100 * settings.comsystem
                    comcalc = comcalc + comcalc / 100 * settings.comsystem
                    nextstake = nextstake + comcalc
                    nextstake = Math.Round(nextstake, 2)

                End If

            Else
                If bt = 0 Then
                    ' Base bet: liability is a percentage of the bank, for example bank 200 at 5
                    ' percent gives 10, which at odds 3 is a stake of 5.
                    liab = Math.Round((bank / 100) * percentliab, 2)

                    saferbalance = liab

                    nextstake = Math.Round((liab / (odds(x) - 1)), 2)
                Else

                    If win = 0 Then
                        ' Recovery liability is the deficit negated, scaled by amountliab percent
                        ' and split over betsliab bets. For example, a deficit of -30 with
                        ' amountliab 100 and betsliab 3 gives 10.
                        liab = Math.Round(nextliabdiff * -1 / 100 * amountliab / betsliab, 2)
                    End If

                    ' When layperrectype is False, the computed liability is used directly as the
                    ' stake; when True, it is turned into a lay stake through odds minus one.
                    If settings.layperrectype = False Then
                        nextstake = liab
                    Else
                        nextstake = Math.Round(liab / (odds(x) - 1), 2)
                    End If

                    'initialstake layperrecinitialstakeliab
                    If initialstakeliab = True Then
                        ' Adds the opening base liability into the stake. With liab 10,
                        ' saferbalance 10 and odds 3, type True gives 20 / 2 = 10, and type False
                        ' gives 10 + 5 = 15.
                        If settings.layperrectype = True Then
                            Dim stakediff As Double = (liab + saferbalance)
                            nextstake = Math.Round(stakediff / (odds(x) - 1), 2)
                        Else
                            nextstake = Math.Round((liab) + Math.Round(saferbalance / (odds(x) - 1), 2), 2)
                        End If


                    End If

                    'com system
                    If comliab = True And settings.comswitchsystem = True Then

                        ' The stake is raised by the commission percent plus that percent again of
                        ' the uplift. For example, stake 20 at 5 percent gives an uplift of 1 +
                        ' 0.05, so the stake becomes 21.05.
                        Dim comcalc As Single = nextstake / 100 * settings.comsystem
                        comcalc = comcalc + comcalc / 100 * settings.comsystem
                        nextstake = nextstake + comcalc
                        nextstake = Math.Round(nextstake, 2)

                    End If


                End If

            End If

            ' A negative deficit or odds below 1 can yield a negative stake, so only its magnitude
            ' is used.
            If nextstake < 0 Then nextstake = nextstake * -1

            stake(x) = nextstake

            ' B.Liab is the lay liability shown as a negative value, for example stake 5 at odds 3
            ' gives -10.
            backliab(x) = -Math.Round((odds(x) * nextstake) - nextstake, 2)

            ' Only "Won" and "Assume Won" take this branch; every other result text, "Awaits"
            ' included, is settled as a loss below.
            If result1(x) = "Won" Or result1(x) = "Assume Won" Then


                Dim pr As Double = 0
                ' Selections containing any of the four markers win stake times odds minus one;
                ' all others win the stake itself. At stake 5 and odds 3, that is 10 versus 5.
                If InStr(selection(x), "#SBP") > 0 Then
                    pr = Math.Round((nextstake * odds(x)) - nextstake, 2)
                ElseIf InStr(selection(x), "#SBE") > 0 Then
                    pr = Math.Round((nextstake * odds(x)) - nextstake, 2)
                ElseIf InStr(selection(x), "#DP") > 0 Then
                    pr = Math.Round((nextstake * odds(x)) - nextstake, 2)
                ElseIf InStr(selection(x), "#DS") > 0 Then
                    pr = Math.Round((nextstake * odds(x)) - nextstake, 2)
                Else
                    pr = Math.Round(nextstake, 2)
                End If

                If settings.comswitchsystem = True Then
                    ' Commission is taken off winning profit only, for example 10 at 5 percent
                    ' becomes 9.5.
                    pr = Math.Round(pr - ((pr / 100) * settings.comsystem), 2)
                End If

                profits(x) = pr

                winners += 1
                ' A win on the first row leaves the cycle state clear.
                If x = 0 Then
                    bt = 0
                    win = 0
                    nextliabdiff = 0
                    nextstakediff = 0
                Else
                    ' A recovery win adds its stake, not its commission-reduced profit, back
                    ' against the deficit.
                    nextliabdiff += nextstake
                    If bt <> 0 Then
                        ' With betsliab 3, win goes 0 to 1 to 2, and the third win without an
                        ' intervening loss clears the cycle.
                        If win + 1 < settings.layperrecbetsliab Then
                            win += 1
                            bt = bt

                        Else
                            nextliabdiff = 0
                            nextstakediff = 0
                            win = 0
                            bt = 0
                        End If
                    Else
                        ' A win on a base bet keeps everything clear, so the next bet is again
                        ' sized from the bank.
                        nextstakediff = 0
                        nextliabdiff = 0
                        win = 0
                        bt = 0

                    End If
                End If

            Else
                Dim pr As Double = 0
                If InStr(selection(x), "#SBP") > 0 Then
                    pr = Math.Round((odds(x) * nextstake) - nextstake, 2)
                ElseIf InStr(selection(x), "#SBE") > 0 Then
                    pr = Math.Round((odds(x) * nextstake) - nextstake, 2)
                ElseIf InStr(selection(x), "#DP") > 0 Then
                    pr = Math.Round((odds(x) * nextstake) - nextstake, 2)
                ElseIf InStr(selection(x), "#DS") > 0 Then
                    pr = Math.Round((odds(x) * nextstake) - nextstake, 2)
                Else
                    ' A plain selection loses its liability, stake times odds minus one; marker
                    ' selections compute the same amount positive and have it negated below.
                    pr = -Math.Round((nextstake * odds(x)) - nextstake, 2)
                End If


                ' Forces every losing profit to be negative whichever formula produced it.
                If pr > 0 Then pr = pr * -1
                profits(x) = pr

                lastliab = CType(profits(x) * -1, Single)

                ' The loss deepens the cycle deficit that the next recovery liability is computed
                ' from.
                nextliabdiff += profits(x)
                nextstakediff = nextliabdiff + profits(x)
                ' Each loss extends the cycle, and clearing win makes the next recovery bet
                ' recompute its liability from the new deficit.
                bt += 1
                win = 0

                ' When losses exceed layperreccycleliab, the cycle is abandoned and the deficit
                ' dropped. For example, with a limit of 3, the fourth loss makes bt 4, and 4 - 1 =
                ' 3 triggers the reset.
                If bt - 1 = settings.layperreccycleliab Then
                    bt = 0
                    win = 0
                    nextliabdiff = 0

                End If

            End If


            s += 1

            Dim pro As Double = profits(x)

            cumprofit = Math.Round(cumprofit + pro, 2)

            cumprofits(x) = Math.Round(cumprofit, 2)

            ' S.Deficit records the cycle deficit after this bet has settled, rounded through a
            ' Single.
            Dim fr As Single = nextliabdiff
            fr = Math.Round(fr, 2)

            saferbal(x) = Math.Round(fr, 2)

            ' Only when the cycle is clear and linking is on does the bank follow the running
            ' C.Profit, so base liabilities compound with results; otherwise the bank stays at its
            ' starting value.
            If win = 0 And bt = 0 Then
                If settings.layperreclinkliab = True Then
                    bank = cumprofits(x)
                Else
                    bank = bank
                End If
            End If

            flag(x) = "0"

            Dim drow As DataRow = result.NewRow
            drow("No.") = x + 1
            drow("Date") = date1(x)

            drow("System") = system
            drow("Race Dets") = racedets(x)
            drow("Selection") = selection(x)
            drow("Bet Ref") = betref(x)
            drow("MarketID") = marketid(x)
            drow("Odds") = odds(x)
            drow("Stake") = stake(x)
            drow("Result") = result1(x)
            drow("Profit") = profits(x)
            drow("S.Deficit") = saferbal(x)
            drow("B.Liab") = backliab(x)
            drow("C.Profit") = cumprofits(x)
            drow("Flag") = flag(x)
            result.Rows.Add(drow)

            x = x + 1
        Next

        'nextstake from bank
        If newodds <> 0 Then
            ' Repeats the per-row stake rules with newodds, using the cycle state left by the last
            ' row, to give the stake for the next bet. As in the loop, the commission uplift
            ' applies only to recovery stakes.
            If bt = 0 Then
                liab = Math.Round((bank / 100) * percentliab, 2)
                saferbalance = liab

                currentstake = Math.Round((liab / (newodds - 1)), 2)

            Else

                If win = 0 Then
                    liab = Math.Round(nextliabdiff * -1 / 100 * amountliab / betsliab, 2)
                End If

                If settings.layperrectype = False Then
                    currentstake = liab
                Else
                    currentstake = Math.Round(liab / (newodds - 1), 2)
                End If

                If initialstakeliab = True Then
                    If settings.layperrectype = True Then
                        Dim stakediff As Double = (liab + saferbalance)
                        currentstake = Math.Round(stakediff / (newodds - 1), 2)
                    Else
                        currentstake = liab + Math.Round(saferbalance / (newodds - 1), 2)
                    End If

                End If

                'com system
                If comliab = True And settings.comswitchsystem = True Then

                    Dim comcalc As Single = currentstake / 100 * settings.comsystem
                    comcalc = comcalc + comcalc / 100 * settings.comsystem
                    currentstake = currentstake + comcalc
                    currentstake = Math.Round(currentstake, 2)

                End If

            End If
        Else
            currentstake = -10
        End If

        ' x equals the row count here, so x - 1 is the last row; a pending last bet makes the
        ' reported next stake 0.
        If result1(x - 1) = "Awaits" Then
            result.ExtendedProperties.Add("nextstake", 0)
        Else
            result.ExtendedProperties.Add("nextstake", currentstake)
        End If


        ' Strike rate is winners as a percentage of all rows, for example 3 of 8 gives 37.5. s is
        ' at least 1 on this path.
        Dim strike As Double = Math.Round((100 / s) * winners, 2)
        result.ExtendedProperties.Add("totalbets", s)
        result.ExtendedProperties.Add("strikerate", strike)
        result.ExtendedProperties.Add("cprofit", cumprofit)


        'storage of information
        Dim systembets As Integer = 0
        ' Session figures default to zero and are added to the properties even when live is false.
        Dim systemsessionstrike As Double = 0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0
        If live = True Then
            ' z is the 1-based row where this system's session starts; a system name outside
            ' System1 to System8 leaves it at 0.
            Dim z As Integer = 0
            If system = "System1" Then z = system1start
            If system = "System2" Then z = system2start
            If system = "System3" Then z = system3start
            If system = "System4" Then z = system4start
            If system = "System5" Then z = system5start
            If system = "System6" Then z = system6start
            If system = "System7" Then z = system7start
            If system = "System8" Then z = system8start

            ' If the stored start lies beyond the rows available, it is moved back to one past the
            ' last row and saved.
            If cumprofits.Length < z - 1 Then
                z = cumprofits.Length + 1
                If system = "System1" Then system1start = z
                If system = "System2" Then system2start = z
                If system = "System3" Then system3start = z
                If system = "System4" Then system4start = z
                If system = "System5" Then system5start = z
                If system = "System6" Then system6start = z
                If system = "System7" Then system7start = z
                If system = "System8" Then system8start = z
            End If

            Dim k As Integer
            ' Walks the session rows from index z - 1 to the last row. After the clamp above, z -
            ' 1 equals the row count and the loop does not run.
            For k = z - 1 To x - 1


                ' Pending bets are left out of the flag counts and of the session profit, but
                ' still count toward systembets.
                If result1(k) = "Awaits" Then
                Else
                    If flag(k) = "Stop Loss" Then systemsessionstop += 1
                    If flag(k) = "Target" Then systemsessioncount += 1
                End If
                systembets += 1

                If result1(k) = "Won" Or result1(k) = "Assume Won" Then
                    systemsessionwinners += 1
                End If

                ' The streak counters end up holding the run of wins or losses at the end of the
                ' session; results other than won or lost leave both unchanged.
                If result1(k) = "Won" Or result1(k) = "Assume Won" Then
                    systemsessionwinrow += 1
                    systemsessionloserow = 0
                ElseIf result1(k) = "Lost" Or result1(k) = "Assume Lost" Then
                    systemsessionloserow += 1
                    systemsessionwinrow = 0
                End If

                If result1(k) <> "Awaits" Then systemprofit = Math.Round(systemprofit + profits(k), 2)

            Next

            ' Profit at the session start is the start bank when the session begins at row 1;
            ' otherwise it is the C.Profit of the row just before, for example cumprofits(3) when
            ' z is 5.
            If z = 1 Then
                systemprofitatstart = Math.Round(startprofit, 2)
            Else
                systemprofitatstart = Math.Round(cumprofits(z - 2), 2)
            End If

            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                ' The session strike rate divides by systembets, which includes pending rows.
                systemsessionstrike = Math.Round((100 / (systembets)) * systemsessionwinners, 2)
            End If
        Else

        End If
        result.ExtendedProperties.Add("systembets", systembets)
        result.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        result.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        result.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        result.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        result.ExtendedProperties.Add("systemprofit", systemprofit)
        result.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        result.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        result.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return result

    End Function

End Module

''' <summary>
''' Flat progression: the stake begins as a percentage of the start bank and moves by fixed
''' percentages of that first stake after each result.
''' </summary>
Module layupdown

    ''' <summary>
    ''' Unlike the recovery version, this takes no odds for the next bet, because the stake does not
    ''' depend on odds.
    ''' </summary>
    Public Function runlayupdown(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable

        Dim result As New DataTable

        Dim nextstake As Double = 0
        Dim lastworth As Double = 0
        Dim nextworth As Double = 0

        ' As in the recovery version, C.Profit runs on from the starting bank rather than from
        ' zero.
        Dim cumprofit As Double = Math.Round((settings.layupdownstart), 2)
        Dim startbank As Single = CType(cumprofit, Single)
        Dim bets As Double = cumprofit
        Dim s As Integer = 0
        Dim win As Integer = 0
        If live = True Then resetsessionstats(system)

        result.Columns.Clear()
        result.Rows.Clear()
        result.Columns.Add("No.", GetType(Integer))
        result.Columns.Add("Date", GetType(DateTime))
        result.Columns.Add("System", GetType(String))
        result.Columns.Add("Race Dets", GetType(String))
        result.Columns.Add("Selection", GetType(String))
        result.Columns.Add("Bet Ref", GetType(String))
        result.Columns.Add("MarketID", GetType(String))
        result.Columns.Add("Odds", GetType(Double))
        result.Columns.Add("Stake", GetType(Double))
        result.Columns.Add("Result", GetType(String))
        result.Columns.Add("Profit", GetType(Double))
        result.Columns.Add("C.Profit", GetType(Double))
        result.Columns.Add("Flag", GetType(String))

        ' First stake is a percentage of the start bank, for example 200 at 5 percent gives 10.
        ' lastworth keeps this value and is not reassigned afterwards.
        nextstake = Math.Round(settings.layupdownstart / 100 * settings.layupdownper, 2)
        lastworth = nextstake

        Dim a As Integer = data.Rows.Count - 1
        If a = -1 Then
            result.ExtendedProperties.Add("nextstake", nextstake)
            result.ExtendedProperties.Add("totalbets", 0)
            result.ExtendedProperties.Add("strikerate", 0)
            result.ExtendedProperties.Add("cprofit", cumprofit)
            Return result
        End If
        Dim strdate As DateTime = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")
        Dim date1(a) As DateTime
        Dim betref(a) As String
        Dim racedets(a) As String
        Dim selection(a) As String
        Dim marketid(a) As String
        Dim odds(a) As Double
        Dim stake(a) As Double
        Dim result1(a) As String
        Dim profits(a) As Double
        Dim cumprofits(a) As Double
        Dim flag(a) As String
        Dim x As Integer = 0


        For Each r As DataRow In data.Rows
            date1(x) = r("Date")
            racedets(x) = r("RaceDets")
            betref(x) = r("BetRef")
            marketid(x) = r("MarketID")
            selection(x) = r("Selection")
            odds(x) = r("Odds")
            result1(x) = r("Result")
            profits(x) = 0
            ' The stake shown for a row is the one carried forward from the previous row's result.
            stake(x) = nextstake

            If result1(x) = "Won" Or result1(x) = "Assume Won" Then


                Dim pr As Double = 0
                ' The settlement rules are the same as in runlayperrecoveryliab: marker selections
                ' win stake times odds minus one and plain selections win the stake, with
                ' commission taken off wins only.
                If InStr(selection(x), "#SBP") > 0 Then
                    pr = Math.Round((nextstake * odds(x)) - nextstake, 2)
                ElseIf InStr(selection(x), "#SBE") > 0 Then
                    pr = Math.Round((nextstake * odds(x)) - nextstake, 2)
                ElseIf InStr(selection(x), "#DP") > 0 Then
                    pr = Math.Round((nextstake * odds(x)) - nextstake, 2)
                ElseIf InStr(selection(x), "#DS") > 0 Then
                    pr = Math.Round((nextstake * odds(x)) - nextstake, 2)
                Else
                    pr = Math.Round(nextstake, 2)
                End If

                If settings.comswitchsystem = True Then
                    pr = Math.Round(pr - ((pr / 100) * settings.comsystem), 2)
                End If

                profits(x) = pr
                win += 1
            Else

                Dim pr As Double = 0
                If InStr(selection(x), "#SBP") > 0 Then
                    pr = Math.Round((odds(x) * nextstake) - nextstake, 2)
                ElseIf InStr(selection(x), "#SBE") > 0 Then
                    pr = Math.Round((odds(x) * nextstake) - nextstake, 2)
                ElseIf InStr(selection(x), "#DP") > 0 Then
                    pr = Math.Round((odds(x) * nextstake) - nextstake, 2)
                ElseIf InStr(selection(x), "#DS") > 0 Then
                    pr = Math.Round((odds(x) * nextstake) - nextstake, 2)
                Else
                    pr = -Math.Round((nextstake * odds(x)) - nextstake, 2)
                End If


                If pr > 0 Then pr = pr * -1
                profits(x) = pr

            End If


            s += 1


            Dim pro As Double = profits(x)

            cumprofit = Math.Round(cumprofit + pro, 2)

            cumprofits(x) = Math.Round(cumprofit, 2)

            If result1(x) = "Won" Or result1(x) = "Assume Won" Then
                ' Each result moves the stake by a fixed percentage of the first stake. With a
                ' first stake of 10 and win set to -20, a stake of 14 becomes 12.
                nextworth = Math.Round(nextstake + ((lastworth / 100) * settings.layupdownwin), 2)
                ' The stake is floored at the first stake. For example, at a stake of 10 a -20
                ' percent step would give 8, which is lifted back to 10.
                If nextworth < lastworth Then nextworth = lastworth
            Else

                ' With a first stake of 10 and lose set to 50, each loss adds 5, so 10 becomes 15,
                ' then 20.
                nextworth = Math.Round(nextstake + ((lastworth / 100) * settings.layupdownlose), 2)
                If nextworth < lastworth Then nextworth = lastworth
            End If

            nextstake = nextworth

            Dim drow As DataRow = result.NewRow
            drow("No.") = x + 1
            drow("Date") = date1(x)

            drow("System") = system
            drow("Race Dets") = racedets(x)
            drow("Selection") = selection(x)
            drow("Bet Ref") = betref(x)
            drow("MarketID") = marketid(x)
            drow("Odds") = odds(x)
            drow("Stake") = stake(x)
            drow("Result") = result1(x)
            drow("Profit") = profits(x)
            drow("C.Profit") = cumprofits(x)
            drow("Flag") = flag(x)
            result.Rows.Add(drow)

            x = x + 1

        Next
        ' A pending last row makes the reported next stake 0; otherwise the stake computed after
        ' the last row is reported.
        If result1(x - 1) = "Awaits" Then
            result.ExtendedProperties.Add("nextstake", 0)
        Else
            result.ExtendedProperties.Add("nextstake", nextworth)
        End If
        ' Strike rate is winning rows as a percentage of all rows, for example 2 of 5 gives 40.
        Dim strike As Double = Math.Round((100 / s) * win, 2)
        result.ExtendedProperties.Add("totalbets", s)
        result.ExtendedProperties.Add("strikerate", strike)
        result.ExtendedProperties.Add("cprofit", cumprofit)


        'storage of information
        Dim systembets As Integer = 0
        Dim systemsessionstrike As Double = 0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0
        If live = True Then
            Dim z As Integer = 0
            If system = "System1" Then z = system1start
            If system = "System2" Then z = system2start
            If system = "System3" Then z = system3start
            If system = "System4" Then z = system4start
            If system = "System5" Then z = system5start
            If system = "System6" Then z = system6start
            If system = "System7" Then z = system7start
            If system = "System8" Then z = system8start

            ' The same clamp as in runlayperrecoveryliab: a stored start past the data is moved to
            ' one past the last row and saved for this system.
            If cumprofits.Length < z - 1 Then
                z = cumprofits.Length + 1
                If system = "System1" Then system1start = z
                If system = "System2" Then system2start = z
                If system = "System3" Then system3start = z
                If system = "System4" Then system4start = z
                If system = "System5" Then system5start = z
                If system = "System6" Then system6start = z
                If system = "System7" Then system7start = z
                If system = "System8" Then system8start = z
            End If

            Dim k As Integer
            ' Same session walk as the recovery version: pending rows count as bets but add
            ' nothing to profit or the flag counts.
            For k = z - 1 To x - 1


                If result1(k) = "Awaits" Then
                Else
                    If flag(k) = "Stop Loss" Then systemsessionstop += 1
                    If flag(k) = "Target" Then systemsessioncount += 1
                End If
                systembets += 1

                If result1(k) = "Won" Or result1(k) = "Assume Won" Then
                    systemsessionwinners += 1
                End If

                If result1(k) = "Won" Or result1(k) = "Assume Won" Then
                    systemsessionwinrow += 1
                    systemsessionloserow = 0
                ElseIf result1(k) = "Lost" Or result1(k) = "Assume Lost" Then
                    systemsessionloserow += 1
                    systemsessionwinrow = 0
                End If

                If result1(k) <> "Awaits" Then systemprofit = Math.Round(systemprofit + profits(k), 2)

            Next

            If z = 1 Then
                ' For a session starting at the first row, the start value is the start bank;
                ' otherwise it is C.Profit just before the start row.
                systemprofitatstart = Math.Round(startbank, 2)
            Else
                systemprofitatstart = Math.Round(cumprofits(z - 2), 2)
            End If

            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                systemsessionstrike = Math.Round((100 / (systembets)) * systemsessionwinners, 2)
            End If
        Else

        End If
        result.ExtendedProperties.Add("systembets", systembets)
        result.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        result.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        result.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        result.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        result.ExtendedProperties.Add("systemprofit", systemprofit)
        result.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        result.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        result.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return result

    End Function

End Module
