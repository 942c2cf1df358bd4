''' <summary>
''' Replays a list of lay bets through a progressive staking plan and returns them as a ledger table
''' with running bank and deficit columns. Each input row is costed at the current stake and added
''' to a cycle deficit, and that deficit chooses the stake for the next row, so row order matters.
''' Summary figures such as the next stake, bet count, strike rate and final bank are attached to
''' the returned table as extended properties. When live, it also reads, and may store, a per-system
''' session start in sessionresets and adds session statistics from that bet onward.
''' </summary>
Module lay14
    Public Function runlay14(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable
        ' In live mode this system's session state goes to resetsessionstats before any bet is
        ' replayed, ahead of reading the session start from the same module below.
        If live = True Then sessionresets.resetsessionstats(system)
        ' e is the stake for the row being costed; nextstake is the stake chosen after it and
        ' becomes e for the following row.
        Dim e, nextstake As Double
        e = 0
        nextstake = 0

        Dim result As New DataTable
        result.Columns.Clear()
        result.Rows.Clear()
        ' Rows added below fill these columns by name; S.Deficit holds the cycle deficit and
        ' C.Profit the running bank, not profit alone.
        result.Columns.Add("No.", GetType(System.Int32))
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
        result.Columns.Add("C.Profit", GetType(Double))
        result.Columns.Add("Flag", GetType(String))

        Dim startingbank As Double
        startingbank = Math.Round(settings.lay14start, 2)
        ' Opening bank kept apart from startingbank, which becomes the running bank; the session
        ' figures use it when the session starts at the first bet.
        Dim startingbankpoint1 As Single = startingbank

        Dim totalbets, winners As Integer
        totalbets = 0
        winners = 0

        ' Counts losing bets, and negative-odds wins when treated as losses, since the last
        ' target; it sets the stake multiplier and is capped below.
        Dim negbetsconsecutive As Integer = 0

        ' Bank that stakes are sized from; it moves to the running bank on a target only when
        ' lay14link is on, otherwise it stays the opening bank.
        Dim startingbanklink As Double
        startingbanklink = startingbank

        ' Running deficit of the current cycle: the sum of bet profits since the last target,
        ' reset to zero once it turns positive.
        Dim profit As Double
        profit = 0

        ' Base stake is lay14per percent of the opening bank, e.g. a bank of 100 at 1 percent
        ' gives 1.00.
        e = Math.Round(settings.lay14start / 100 * settings.lay14per, 2)

        Dim size As Integer = data.Rows.Count - 1
        ' With no rows only these four properties are set and the session keys are absent, so
        ' readers of the table must allow for missing keys.
        If size = -1 Then
            result.ExtendedProperties.Add("nextstake", e)
            result.ExtendedProperties.Add("totalbets", 0)
            result.ExtendedProperties.Add("strikerate", 0)
            result.ExtendedProperties.Add("cprofit", startingbank)
            Return result
        End If

        Dim updated As DateTime = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")

        ' Arrays are sized to the row count and indexed by cy, which matches the row position
        ' because each row is handled once, in order.
        Dim datdate(size) As Date
        Dim datbetref(size), datracedets(size), datselection(size), datmarket(size) As String
        Dim datodds(size), datstake(size) As Double
        Dim datresult(size) As String

        Dim proprofit(size), prodeficit(size), procumulativeprofit(size) As Double

        Dim flag(size) As String

        Dim cy As Integer = 0

        For Each row As DataRow In data.Rows

            datdate(cy) = row.Item("Date")
            datracedets(cy) = row.Item("RaceDets")
            datbetref(cy) = row.Item("BetRef")
            datmarket(cy) = row.Item("MarketID")
            datselection(cy) = row.Item("Selection")
            datodds(cy) = row.Item("Odds")
            datresult(cy) = row.Item("Result")

            proprofit(cy) = 0
            ' The stake used for this row is recorded before e is replaced by the next stake.
            datstake(cy) = e
            ' A winning lay pays the stake; selections tagged #SBP, #SBE, #DP or #DS pay stake
            ' times odds minus stake instead. E.g. stake 2 at odds 3.5 gives 2.00 untagged or 5.00
            ' tagged.
            If datresult(cy) = "Won" Or datresult(cy) = "Assume Won" Then
                Dim x As Double = 0
                If InStr(datselection(cy), "#SBP") > 0 Then
                    x = Math.Round((e * datodds(cy)) - e, 2)
                ElseIf InStr(datselection(cy), "#SBE") > 0 Then
                    x = Math.Round((e * datodds(cy)) - e, 2)
                ElseIf InStr(datselection(cy), "#DP") > 0 Then
                    x = Math.Round((e * datodds(cy)) - e, 2)
                ElseIf InStr(datselection(cy), "#DS") > 0 Then
                    x = Math.Round((e * datodds(cy)) - e, 2)
                Else
                    x = Math.Round(e, 2)
                End If
                If (settings.comswitchsystem = True) Then
                    ' Commission comes off winnings only, as a percentage, e.g. 2.00 at 5 percent
                    ' becomes 1.90.
                    x = Math.Round(x - ((x / 100) * settings.comsystem), 2)
                End If
                proprofit(cy) = x
                profit = Math.Round(profit + (x), 2)
                ' With lay14treatloss a win at odds below 1 is relabelled Neg. Won and counts
                ' toward the loss multiplier rather than the winners, though its profit is still
                ' added.
                If settings.lay14treatloss = True And datodds(cy) < 1 Then
                    negbetsconsecutive = negbetsconsecutive + 1
                    datresult(cy) = "Neg. Won"
                Else
                    winners = winners + 1
                End If
            Else
                ' Every result other than Won or Assume Won is costed here. Once the sign is
                ' forced negative, tagged and untagged branches give the same loss, minus the
                ' absolute value of stake times odds minus stake; e.g. stake 2 at odds 3.5 loses
                ' 5.00.
                Dim x As Double = 0
                If InStr(datselection(cy), "#SBP") > 0 Then
                    x = Math.Round(datodds(cy) * e - e, 2)
                ElseIf InStr(datselection(cy), "#SBE") > 0 Then
                    x = Math.Round(datodds(cy) * e - e, 2)
                ElseIf InStr(datselection(cy), "#DP") > 0 Then
                    x = Math.Round(datodds(cy) * e - e, 2)
                ElseIf InStr(datselection(cy), "#DS") > 0 Then
                    x = Math.Round(datodds(cy) * e - e, 2)
                Else
                    x = -Math.Round(e * datodds(cy) - e, 2)
                End If
                ' Makes a loss negative whichever sign the formula gave, which differs for odds
                ' below 1.
                If x > 0 Then x = x * -1
                proprofit(cy) = x
                profit = Math.Round(profit + (x), 2)
                negbetsconsecutive = negbetsconsecutive + 1
            End If

            totalbets = totalbets + 1
            ' startingbank is the running bank from here on, and C.Profit stores it after each
            ' bet.
            startingbank = Math.Round(startingbank + proprofit(cy), 2)
            procumulativeprofit(cy) = Math.Round(startingbank, 2)


            ' A cycle ends only when the deficit rises above zero; exactly zero still counts as a
            ' loss run and keeps the multiplier.
            If profit > 0 Then
                profit = 0
                negbetsconsecutive = 0
                flag(cy) = "Target"
                ' With linking, the new base stake is sized from the bank after this target, e.g.
                ' a bank of 112 at 1 percent gives 1.12.
                If settings.lay14link = True Then
                    startingbanklink = startingbank
                    nextstake = Math.Round(startingbanklink / 100 * settings.lay14per, 2)
                Else
                    nextstake = Math.Round(startingbanklink / 100 * settings.lay14per, 2)
                End If

            Else
                ' The multiplier is capped at four times the base stake, and the counter is held
                ' at 3 so further losses keep that cap. E.g. base 1.00 after two counted losses
                ' gives 3.00, and after five gives 4.00.
                If negbetsconsecutive >= 4 Then
                    negbetsconsecutive = 3
                End If

                ' A win that does not clear the deficit leaves the counter unchanged, so the stake
                ' repeats; e.g. at counter 2 a small win keeps three times the base.
                nextstake = Math.Round(startingbanklink / 100 * settings.lay14per * (negbetsconsecutive + 1), 2)
            End If

            ' The deficit is recorded after any reset, so a Target row shows 0.
            prodeficit(cy) = profit
            e = nextstake


            Dim addrow As DataRow = result.NewRow
            addrow("No.") = cy + 1
            addrow("Date") = datdate(cy)
            addrow("System") = system
            addrow("Race Dets") = datracedets(cy)
            addrow("Selection") = datselection(cy)
            addrow("Bet Ref") = datbetref(cy)
            addrow("MarketID") = datmarket(cy)
            addrow("Odds") = datodds(cy)
            addrow("Stake") = datstake(cy)
            addrow("Result") = datresult(cy)
            addrow("Profit") = proprofit(cy)
            addrow("S.Deficit") = prodeficit(cy)
            addrow("C.Profit") = procumulativeprofit(cy)
            addrow("Flag") = flag(cy)
            result.Rows.Add(addrow)

            cy = cy + 1
        Next

        ' When the last bet is still Awaits the reported next stake is 0 rather than the stake
        ' chosen after it.
        If datresult(cy - 1) = "Awaits" Then
            result.ExtendedProperties.Add("nextstake", 0)
        Else
            result.ExtendedProperties.Add("nextstake", nextstake)
        End If

        Dim strike As Double
        ' Strike rate as a percentage of all bets, e.g. 8 winners in 10 bets gives 80; Neg. Won
        ' rows are in the total but not the winners. totalbets is at least 1 here because empty
        ' input returned earlier.
        strike = Math.Round((100 / totalbets) * winners, 2)

        result.ExtendedProperties.Add("totalbets", totalbets)
        result.ExtendedProperties.Add("strikerate", strike)
        ' cprofit holds the final running bank, not the profit alone.
        result.ExtendedProperties.Add("cprofit", startingbank)

        ' Session figures stay zero unless live, and they are added to the table either way.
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

            Dim sessionstart As Integer
            sessionstart = 0
            ' Only System1 to System8 have a stored start; any other name leaves sessionstart at
            ' 0.
            If system = "System1" Then sessionstart = sessionresets.system1start
            If system = "System2" Then sessionstart = sessionresets.system2start
            If system = "System3" Then sessionstart = sessionresets.system3start
            If system = "System4" Then sessionstart = sessionresets.system4start
            If system = "System5" Then sessionstart = sessionresets.system5start
            If system = "System6" Then sessionstart = sessionresets.system6start
            If system = "System7" Then sessionstart = sessionresets.system7start
            If system = "System8" Then sessionstart = sessionresets.system8start

            ' sessionstart is a one-based bet number. If there are fewer bets than sessionstart -
            ' 1, it moves back to one past the last bet and is stored for this system.
            If procumulativeprofit.Length < sessionstart - 1 Then
                sessionstart = procumulativeprofit.Length + 1
                If system = "System1" Then sessionresets.system1start = sessionstart
                If system = "System2" Then sessionresets.system2start = sessionstart
                If system = "System3" Then sessionresets.system3start = sessionstart
                If system = "System4" Then sessionresets.system4start = sessionstart
                If system = "System5" Then sessionresets.system5start = sessionstart
                If system = "System6" Then sessionresets.system6start = sessionstart
                If system = "System7" Then sessionresets.system7start = sessionstart
                If system = "System8" Then sessionresets.system8start = sessionstart
            End If

            ' p is the zero-based index of the session's first bet; when sessionstart is one past
            ' the last bet the loop runs no times and the counts stay zero.
            For p = sessionstart - 1 To cy - 1 Step +1
                ' Pending bets are left out of the Target and Stop Loss counts and the profit, but
                ' still add to systembets.
                If datresult(p) = "Awaits" Then

                Else
                    If flag(p) = "Stop Loss" Then
                        systemsessionstop = systemsessionstop + 1
                    End If
                    If flag(p) = "Target" Then
                        systemsessioncount = systemsessioncount + 1
                    End If
                End If

                systembets = systembets + 1
                If datresult(p) = "Won" Or datresult(p) = "Assume Won" Then
                    systemsessionwinners = systemsessionwinners + 1
                End If
                ' A win resets the losing streak and a loss the winning one; other results such as
                ' Awaits or Neg. Won leave both, so the values describe the run at the session's
                ' end.
                If datresult(p) = "Won" Or datresult(p) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1
                    systemsessionloserow = 0
                ElseIf datresult(p) = "Lost" Or datresult(p) = "Assume Lost" Then
                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0
                End If
                If datresult(p) <> "Awaits" Then systemprofit = Math.Round(systemprofit + proprofit(p), 2)
            Next
            ' Bank before the session: the opening bank when it starts at bet 1, else the running
            ' bank after the bet just before it; e.g. a start of 5 reads index 3, the bank after
            ' bet 4.
            If sessionstart = 1 Then
                systemprofitatstart = Math.Round(startingbankpoint1, 2)
            Else
                systemprofitatstart = Math.Round(procumulativeprofit(sessionstart - 2), 2)
            End If

            Dim systemstrike As Double
            ' Session strike is taken over all session bets, pending ones included, e.g. 3 winners
            ' in 6 bets gives 50.
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                systemsessionstrike = Math.Round((100 / systembets) * systemsessionwinners, 2)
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
