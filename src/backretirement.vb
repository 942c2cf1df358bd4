''' <summary>
''' Replays bets under a staking plan that works toward a cycle profit target. The stake is the
''' current target divided by a divisor. Losses raise the target by their amount, and a win that
''' clears the cycle's losses restores the base target and divisor. After a part win the divisor can
''' be looked up again or cut by the odds; once a losing run reaches the starting divisor, further
''' losses raise it; it never drops below a set minimum. Bank growth in steps of 200 lifts the
''' target. Results go into a new table with summary figures in ExtendedProperties, and live runs
''' also total the session from the start bet number held in sessionresets for the system.
''' </summary>
Module backretirement
    ''' <summary>
    ''' Rows must be in bet order with Date, RaceDets, BetRef, MarketID, Selection, Odds and Result
    ''' columns. The next stake comes straight from the closing target and divisor, with no
    ''' next-odds input.
    ''' </summary>
    Function runbackretirement(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable
        If live Then sessionresets.resetsessionstats(system)

        Dim staketable As New DataTable

        staketable.Columns.Clear()
        staketable.Rows.Clear()
        staketable.Columns.Add("No.", GetType(Integer))
        staketable.Columns.Add("Date", GetType(Date))
        staketable.Columns.Add("System", GetType(String))
        staketable.Columns.Add("Race Dets", GetType(String))
        staketable.Columns.Add("Selection", GetType(String))
        staketable.Columns.Add("Bet Ref", GetType(String))
        staketable.Columns.Add("MarketID", GetType(String))
        staketable.Columns.Add("Odds", GetType(Double))
        staketable.Columns.Add("Stake", GetType(Double))
        ' Target receives the cycle target in force for each bet, and Divisor receives that bet's
        ' divisor rounded to a whole number.
        staketable.Columns.Add("Target", GetType(Double))
        staketable.Columns.Add("Divisor", GetType(Double))
        staketable.Columns.Add("Result", GetType(String))
        staketable.Columns.Add("Profit", GetType(Double))
        staketable.Columns.Add("C.Profit", GetType(Double))
        staketable.Columns.Add("Flag", GetType(String))

        Dim basestake As Double = 0
        Dim nextstake As Double = 0
        Dim startbank As Double = Math.Round(settings.retirestartbank, 2)
        ' startbank2 keeps the opening bank for the session start figure.
        Dim startbank2 As Single = startbank

        Dim bankbetcount As Integer = 0
        Dim winners As Integer = 0
        Dim strikerate As Double = 0
        ' flater2 sums the profit of the current cycle's bets that missed the target, so it is
        ' negative while a cycle is behind.
        Dim flater2 As Single
        Dim profit As Double

        Dim baseamount As Single = settings.retirestartbank
        Dim multiodds As Single = settings.retireodds
        Dim bankcyclepercent As Single = settings.retirebankpercent
        ' cyclebank is the live target, and cyclebank2 is the base target it returns to after a
        ' hit.
        Dim cyclebank As Single
        Dim cyclebank2 As Single
        Dim roller2 As Single = 0
        Dim diff2 As Single
        Dim divisorvalue As Single
        Dim divresult As Single
        Dim divisorround As Integer
        Dim targethit As Boolean = False
        Dim trail As Integer = 0
        Dim amount As Single = 0
        Dim lastamount As Single
        Dim difference As Single
        Dim smallestdiff As Single
        Dim smallestindex As Integer
        Dim targetbump As Single

        ' The starting divisor is twice the retirement odds, so odds of 3 give 6. divresult is the
        ' divisor in force.
        divisorvalue = multiodds * 2
        divresult = divisorvalue
        ' This stake is rounded to whole units and is only reported for empty data. For example,
        ' 150 at 1.5 percent gives 2.
        basestake = Math.Round(settings.retirestartbank / 100 * settings.retirebankpercent)

        Dim lastrow As Integer = data.Rows.Count - 1
        If lastrow = -1 Then
            staketable.ExtendedProperties.Add("nextstake", basestake)
            staketable.ExtendedProperties.Add("totalbets", 0)
            staketable.ExtendedProperties.Add("strikerate", 0)
            staketable.ExtendedProperties.Add("cprofit", startbank)

            Return staketable
        End If

        Dim datearray(lastrow) As Date
        Dim betrefarray(lastrow) As String
        Dim raceinfoarray(lastrow) As String
        Dim betinfoarray(lastrow) As String
        Dim marketidarray(lastrow) As String
        Dim oddsarray(lastrow) As Double
        Dim stakearray(lastrow) As Double
        Dim targetarray(lastrow) As Double
        Dim divisorarray(lastrow) As Double
        Dim resultarray(lastrow) As String
        Dim profitarray(lastrow) As Double
        Dim cumarray(lastrow) As Double
        Dim flagarray(lastrow) As String
        ' targetparray and divisorparray keep the unrounded target and divisor of every bet for
        ' the divisor lookup below.
        Dim targetparray(lastrow) As Single
        Dim divisorparray(lastrow) As Single

        Dim index As Integer = 0

        For Each row As DataRow In data.Rows
            datearray(index) = row.Item("Date")
            raceinfoarray(index) = row.Item("RaceDets")
            betrefarray(index) = row.Item("BetRef")
            marketidarray(index) = row.Item("MarketID")
            betinfoarray(index) = row.Item("Selection")
            oddsarray(index) = row.Item("Odds")
            resultarray(index) = row.Item("Result")
            profitarray(index) = 0

            If index = 0 Then
                flater2 = 0
            Else
                ' A target hit on the previous bet starts a new cycle with no carried profit.
                If targethit Then
                    flater2 = 0
                    targethit = False
                End If
            End If

            If index = 0 Then
                basestake = baseamount / 100 * settings.retirebankpercent
            End If

            ' The base target is divisor times first stake: 1000 at 1 percent with divisor 6 gives
            ' a stake of 10 and a target of 60. Later stakes are target over divisor, 60 / 6 =
            ' 10.00.
            If index = 0 Then
                cyclebank = divisorvalue * basestake
                cyclebank2 = cyclebank
            End If

            cyclebank = Math.Round(cyclebank, 2)
            targetparray(index) = cyclebank
            targetarray(index) = Math.Round(targetparray(index), 2)

            If index = 0 Then
                basestake = baseamount / 100 * settings.retirebankpercent
            Else
                basestake = cyclebank / divresult
            End If

            basestake = Math.Round(basestake, 2)
            divisorparray(index) = divresult
            ' CInt rounds halves to even, so a divisor of 6.5 is shown as 6.
            divisorround = CInt(divresult)
            divisorarray(index) = divisorround
            stakearray(index) = basestake

            ' update totals
            If resultarray(index) = "Won" Or resultarray(index) = "Assume Won" Then
                ' Only Won and Assume Won are wins. Any other result, pending ones included, is
                ' booked as a loss of the stake.
                profit = Math.Round(basestake * oddsarray(index) - basestake, 2)

                If settings.comswitchsystem Then
                    profit = Math.Round(profit - profit / 100 * settings.comsystem, 2)
                End If

                profitarray(index) = profit
                winners = winners + 1
            Else
                profitarray(index) = -basestake
            End If

            bankbetcount = bankbetcount + 1
            startbank = Math.Round(startbank + profitarray(index), 2)
            cumarray(index) = Math.Round(startbank, 2)

            ' The target is hit when a win more than covers the cycle's earlier losses. With
            ' flater2 at -10, a profit of 11.67 leaves 1.67 above zero, so the target and divisor
            ' return to base.
            If profitarray(index) > 0 And profitarray(index) > flater2 And profitarray(index) + flater2 > 0 Then
                cyclebank = cyclebank2
                targethit = True
                divresult = divisorvalue
            Else

                ' A bet that would take the target below its base also counts as a hit.
                If cyclebank - profitarray(index) < cyclebank2 Then
                    cyclebank = cyclebank2
                    targethit = True
                    divresult = divisorvalue
                Else
                    ' Otherwise the bet joins the cycle total, and both branches take its profit
                    ' off the target. A 10 loss lifts 60 to 70, making the next stake 70 / 6 =
                    ' 11.67, while a 15 part win lowers 90 to 75.
                    flater2 = flater2 + profitarray(index)

                    If profitarray(index) < 0 Then
                        targetbump = (-1 * profitarray(index))
                        cyclebank = cyclebank + targetbump
                    Else
                        cyclebank = cyclebank - profitarray(index)
                    End If

                End If

            End If


            ' A hit has already restored divresult to base, so this lookup only acts on part wins
            ' while the divisor is raised. It takes the divisor used at the bet whose recorded
            ' target is nearest the current one, choosing the later bet on a tie. It scans every
            ' slot to lastrow, and slots for bets not yet reached still hold 0.
            If settings.retirenormalv Then
                If profitarray(index) > 0 And divresult > divisorvalue Then
                    lastamount = cyclebank
                    smallestdiff = 1000000
                    Try
                        For x As Integer = 0 To lastrow
                            difference = targetparray(x) - lastamount
                            If difference < 0 Then
                                difference = difference * -1
                            End If

                            If difference <= smallestdiff Then
                                smallestdiff = difference
                                smallestindex = x
                            End If
                        Next
                    Catch ex As Exception
                    End Try
                    divresult = divisorparray(smallestindex)
                    trail = CInt(divresult)
                End If

            Else
                ' Without that option, a part win cuts the divisor by the odds rounded to whole
                ' units. Divisor 6 at odds 2.6 gives 6 - 3 = 3.
                If profitarray(index) > 0 And Not targethit Then
                    Dim tempodds As Integer = Math.Round(oddsarray(index))
                    divresult = divisorvalue - tempodds
                End If
            End If

            ' The minimum divisor is applied after both adjustments above.
            If divresult < settings.retireminv Then
                divresult = settings.retireminv
            End If

            ' Each full 200 of bank above the base amount raises the base by 200 and both targets
            ' by 10. Base 1000 with bank 1450 gives 2 steps, so the base becomes 1400 and both
            ' targets rise by 20. A bank of exactly 1200 does not trigger a step.
            If cumarray(index) > baseamount + 200 Then
                diff2 = cumarray(index) - baseamount
                amount = diff2
                roller2 = amount / 200
                roller2 = Int(roller2)
                cyclebank2 = cyclebank2 + (10 * roller2)
                baseamount = baseamount + (200 * roller2)
                cyclebank = cyclebank + (10 * roller2)
            End If

            ' trail counts bets since the last target hit, and only a win that hits the target
            ' resets it.
            If resultarray(index) <> "Won" And resultarray(index) <> "Assume Won" Then
                trail = trail + 1
            Else
                If targethit Then
                    trail = 0
                Else
                    trail = trail + 1
                End If
            End If

            ' Once the run reaches the starting divisor, each further loss adds 1 to the divisor
            ' and lowers the stake. With divisor 6, losing the sixth bet since a hit raises
            ' divresult by 1.
            If trail >= divisorvalue And profitarray(index) < 0 Then
                divresult = divresult + 1
            End If

            ' Only hits are flagged, and other rows keep an unset flag.
            If targethit Then
                flagarray(index) = "Target"
            End If


            ' The next stake uses the closing target and divisor. The loop recomputes it from the
            ' same values at the start of the next bet.
            nextstake = Math.Round(cyclebank / divresult, 2)

            basestake = nextstake

            Dim newrow As DataRow = staketable.NewRow
            newrow.Item("No.") = index + 1
            newrow.Item("Date") = datearray(index)
            newrow.Item("System") = system
            newrow.Item("Race Dets") = raceinfoarray(index)
            newrow.Item("Selection") = betinfoarray(index)
            newrow.Item("Bet Ref") = betrefarray(index)
            newrow.Item("MarketID") = marketidarray(index)
            newrow.Item("Odds") = oddsarray(index)
            newrow.Item("Stake") = stakearray(index)
            newrow.Item("Target") = targetarray(index)
            newrow.Item("Divisor") = divisorarray(index)
            newrow.Item("Result") = resultarray(index)
            newrow.Item("Profit") = profitarray(index)
            newrow.Item("C.Profit") = cumarray(index)
            newrow.Item("Flag") = flagarray(index)

            staketable.Rows.Add(newrow)

            index = index + 1
        Next

        ' last row array(index -1)

        If resultarray(index - 1) = "Awaits" Then
            ' A pending last bet reports a next stake of 0.
            staketable.ExtendedProperties.Add("nextstake", 0)
        Else
            staketable.ExtendedProperties.Add("nextstake", nextstake)
        End If

        ' Strike rate covers every row, pending ones included. bankbetcount is at least 1 here
        ' because empty data returned earlier.
        strikerate = Math.Round(100 / bankbetcount * winners, 2)

        staketable.ExtendedProperties.Add("totalbets", bankbetcount)
        staketable.ExtendedProperties.Add("strikerate", strikerate)
        staketable.ExtendedProperties.Add("cprofit", startbank)

        ' system settings
        Dim systemsessionbets As Integer = 0
        ' Session figures stay zero unless the run is live, but the keys are added either way.
        Dim systemsessionstrike As Double = 0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemsessionprofit As Double = 0
        Dim systemsessionprofitatstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0

        If live = True Then
            Dim startbetno As Integer = 0

            ' System names outside System1 to System8 leave the 1-based start at 0.
            If system = "System1" Then
                startbetno = sessionresets.system1start
            End If

            If system = "System2" Then
                startbetno = sessionresets.system2start
            End If

            If system = "System3" Then
                startbetno = sessionresets.system3start
            End If

            If system = "System4" Then
                startbetno = sessionresets.system4start
            End If

            If system = "System5" Then
                startbetno = sessionresets.system5start
            End If

            If system = "System6" Then
                startbetno = sessionresets.system6start
            End If

            If system = "System7" Then
                startbetno = sessionresets.system7start
            End If

            If system = "System8" Then
                startbetno = sessionresets.system8start
            End If

            ' A stored start more than one past the last bet is pulled back to one past the last
            ' bet and saved for this system.
            If cumarray.Length < startbetno - 1 Then
                startbetno = cumarray.Length + 1

                If system = "System1" Then
                    sessionresets.system1start = startbetno
                End If

                If system = "System2" Then
                    sessionresets.system2start = startbetno
                End If

                If system = "System3" Then
                    sessionresets.system3start = startbetno
                End If

                If system = "System4" Then
                    sessionresets.system4start = startbetno
                End If

                If system = "System5" Then
                    sessionresets.system5start = startbetno
                End If

                If system = "System6" Then
                    sessionresets.system6start = startbetno
                End If

                If system = "System7" Then
                    sessionresets.system7start = startbetno
                End If

                If system = "System8" Then
                    sessionresets.system8start = startbetno
                End If

            End If

            ' The session range runs from the stored start to the last bet. A start one past the
            ' end leaves it empty.
            For x As Integer = startbetno - 1 To index - 1

                If resultarray(x) = "Awaits" Then
                Else
                    If flagarray(x) = "Stop Loss" Then
                        systemsessionstop = systemsessionstop + 1
                    End If

                    ' systemsessioncount ends as the number of target hits in the session. This
                    ' plan never sets a Stop Loss flag.
                    If flagarray(x) = "Target" Then
                        systemsessioncount = systemsessioncount + 1
                    End If

                End If

                ' Pending bets add to session bets, but not to profit or streaks.
                systemsessionbets = systemsessionbets + 1

                If resultarray(x) = "Won" Or resultarray(x) = "Assume Won" Then
                    systemsessionwinners = systemsessionwinners + 1

                End If

                ' The streak counters end as the length of the current run of wins or losses.
                If resultarray(x) = "Won" Or resultarray(x) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1
                    systemsessionloserow = 0
                ElseIf resultarray(x) = "Lost" Or resultarray(x) = "Assume Lost" Then
                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0
                End If

                If resultarray(x) <> "Awaits" Then
                    systemsessionprofit = Math.Round(systemsessionprofit + profitarray(x), 2)
                End If

            Next

            ' For bet 1 the bank at session start is the opening bank. Otherwise it is the bank
            ' after the previous bet, read from cumarray(startbetno - 2).
            If startbetno = 1 Then
                systemsessionprofitatstart = Math.Round(startbank2, 2)
            Else
                systemsessionprofitatstart = Math.Round(cumarray(startbetno - 2), 2)
            End If

            ' Zero winners skips the division, which also covers an empty range.
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                systemsessionstrike = Math.Round(100 / systemsessionbets * systemsessionwinners, 2)
            End If

        Else

        End If

        staketable.ExtendedProperties.Add("systembets", systemsessionbets)
        staketable.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        staketable.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        staketable.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        staketable.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        staketable.ExtendedProperties.Add("systemprofit", systemsessionprofit)
        staketable.ExtendedProperties.Add("systemprofitatstart", systemsessionprofitatstart)
        staketable.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        staketable.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return staketable
    End Function

End Module
