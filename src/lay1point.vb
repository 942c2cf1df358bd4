''' <summary>
''' Replays lay bets under a points-recovery plan and returns them as a ledger table with running
''' bank and debit columns. Each row is costed at the current stake and its shortfall against one
''' unit is added to a point deficit. The next stake grows by one unit per bet, up to the deficit
''' plus a unit, so row order matters. When the deficit is cleared the stake drops back to the unit,
''' which may be resized from the bank. Summary figures and, when live, session statistics from a
''' per-system start in sessionresets are attached as extended properties.
''' </summary>
Module lay1point
    Public Function runlay1point(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable

        ' In live mode this system's session state goes to resetsessionstats before replaying,
        ' ahead of reading the session start below.
        If live = True Then sessionresets.resetsessionstats(system)

        Dim e, nextstake As Double
        e = 0
        nextstake = 0

        Dim result As New DataTable
        result.Columns.Clear()
        result.Rows.Clear()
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
        ' C.Profit holds the running bank and Debit the point deficit after each bet.
        result.Columns.Add("C.Profit", GetType(Double))
        result.Columns.Add("Debit", GetType(Double))
        result.Columns.Add("Flag", GetType(String))

        Dim startingbank As Double
        startingbank = Math.Round(settings.layonepointstartbank, 2)
        ' Opening bank kept aside for the session figures, since startingbank becomes the running
        ' bank.
        Dim startingbankpoint1 As Single = startingbank

        Dim totalbets, winners As Integer
        totalbets = 0
        winners = 0

        ' pointdeficit is the amount still to be recovered; it grows by the unit, or by 1 in old
        ' mode, minus each bet's profit.
        Dim pointlossvalue, pointdeficit As Single
        pointlossvalue = 0
        pointdeficit = 0

        ' Linking resizes the unit from the bank at each recovery; a fixed stake turns it off.
        Dim link As Boolean
        link = settings.layonepointlinked

        ' The unit stake is either the fixed amount or layonepointpercent of the opening bank,
        ' e.g. 200 at 0.5 percent gives 1.00.
        If settings.layonepointfixedlink = True Then
            e = Math.Round(settings.layonepointfixed, 2)
            link = False
        Else
            e = Math.Round(settings.layonepointstartbank / 100 * settings.layonepointpercent, 2)
        End If

        ' estartingsize is the unit and estarting the next stake; both start equal, so the first
        ' bet uses one unit.
        Dim estartingsize As Single
        estartingsize = e
        Dim estarting As Double
        estarting = e

        Dim size As Integer = data.Rows.Count - 1
        ' Empty input returns only these four properties; the session keys are not added in that
        ' case.
        If size = -1 Then
            result.ExtendedProperties.Add("nextstake", e)
            result.ExtendedProperties.Add("totalbets", 0)
            result.ExtendedProperties.Add("strikerate", 0)
            result.ExtendedProperties.Add("cprofit", startingbank)
            Return result
        End If

        Dim datdate(size) As Date
        Dim datbetref(size), datracedets(size), datselection(size), datmarket(size) As String
        Dim datodds(size), datstake(size) As Double
        Dim datresult(size) As String

        Dim proprofit(size), procumulativeprofit(size) As Double

        Dim debit(size) As Double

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
            ' The stake for this row is recorded before e takes the next stake.
            datstake(cy) = e
            ' A win pays the stake, or stake times odds minus stake for selections tagged #SBP,
            ' #SBE, #DP or #DS; e.g. stake 2 at odds 4 gives 2.00 or 6.00.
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
                    ' Commission comes off winnings only, as a percentage, e.g. 3.00 at 5 percent
                    ' leaves 2.85.
                    x = Math.Round(x - ((x / 100) * settings.comsystem), 2)
                End If
                proprofit(cy) = x

                ' With lay1pointtreatloss a win at odds below 1 becomes Neg. Won and is left out
                ' of winners; its profit still counts and updates the deficit as usual.
                If settings.lay1pointtreatloss = True And datodds(cy) < 1 Then
                    datresult(cy) = "Neg. Won"
                Else
                    winners = winners + 1
                End If
            Else
                ' Every other result is costed as a loss; both branches end as minus the absolute
                ' value of stake times odds minus stake, e.g. stake 1 at odds 3 loses 2.00.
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
                ' Makes the loss negative whatever the formula's sign, as happens with odds below
                ' 1.
                If x > 0 Then x = x * -1
                proprofit(cy) = x

            End If

            totalbets = totalbets + 1
            ' startingbank is the running bank from here; linking resizes the unit from it.
            startingbank = Math.Round(startingbank + proprofit(cy), 2)
            procumulativeprofit(cy) = Math.Round(startingbank, 2)


            ' Each bet adds one unit to the target and removes its profit. E.g. with unit 1, a
            ' lost bet of 1 at odds 3 (profit -2) adds 3 and a won bet of 1 adds 0. Old mode adds
            ' 1 whatever the unit.
            If settings.layonepointold = False Then
                pointdeficit = Math.Round(pointdeficit + estartingsize - proprofit(cy), 2)
            Else
                pointdeficit = Math.Round(pointdeficit + 1 - proprofit(cy), 2)
            End If


            ' The next stake grows by one unit per bet but never above the deficit plus a unit,
            ' enough to clear the deficit and gain a unit. E.g. with deficit 0.5 and unit 1, a
            ' stake rising to 3 is cut to 1.5.
            estarting = Math.Round(estarting + estartingsize, 2)
            If estarting > pointdeficit + estartingsize Then
                estarting = Math.Round(pointdeficit + estartingsize, 2)
            End If

            ' A deficit at or below zero ends the recovery and the stake returns to the unit. With
            ' unit 1: a loss at odds 3 gives deficit 3 and stake 2; a win of 2 gives deficit 2 and
            ' stake 3; a win of 3 gives deficit 0 and stake 1.
            If pointdeficit <= 0 Then
                ' With layonepointneg a surplus is dropped; without it a negative deficit carries
                ' forward as credit against later losses.
                If settings.layonepointneg = True Then
                    pointdeficit = 0
                End If
                If settings.layonepointfixedlink Then
                    estarting = Math.Round(estartingsize, 2)
                ElseIf link = True Then
                    estartingsize = Math.Round(startingbank / 100 * settings.layonepointpercent, 2)
                    estarting = Math.Round(estartingsize, 2)
                Else
                    estarting = Math.Round(estartingsize, 2)
                End If
            End If

            ' Debit shows the deficit after any reset for this bet.
            debit(cy) = Math.Round(pointdeficit, 2)
            e = estarting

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
            addrow("C.Profit") = procumulativeprofit(cy)
            addrow("Debit") = debit(cy)
            addrow("Flag") = flag(cy)
            result.Rows.Add(addrow)

            cy = cy + 1

        Next

        ' When the last bet is still Awaits the reported next stake is 0; otherwise it is the
        ' stake chosen after that bet.
        If datresult(cy - 1) = "Awaits" Then
            result.ExtendedProperties.Add("nextstake", 0)
        Else
            result.ExtendedProperties.Add("nextstake", estarting)
        End If

        Dim strike As Double
        ' Strike rate over all bets, e.g. 7 winners of 10 gives 70; totalbets is at least 1 since
        ' empty input returned earlier.
        strike = Math.Round((100 / totalbets) * winners, 2)

        result.ExtendedProperties.Add("totalbets", totalbets)
        result.ExtendedProperties.Add("strikerate", strike)
        ' cprofit is the final running bank.
        result.ExtendedProperties.Add("cprofit", startingbank)

        ' These stay zero when not live but are still written to the table.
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
            ' Only System1 to System8 have a stored start; other names leave sessionstart at 0.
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

            ' p runs over zero-based indices from the session's first bet, and a start one past
            ' the last bet gives no iterations. E.g. 10 bets and a stored start of 20 clamp to 11,
            ' so the loop is empty and the session start bank is the final bank.
            For p = sessionstart - 1 To cy - 1 Step +1
                ' Awaiting bets skip the Target and Stop Loss counts and the profit sum, yet still
                ' count in systembets.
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
                ' Win and loss streaks reset each other; Neg. Won and Awaits leave both, so these
                ' give the streak at the session's end.
                If datresult(p) = "Won" Or datresult(p) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1
                    systemsessionloserow = 0
                ElseIf datresult(p) = "Lost" Or datresult(p) = "Assume Lost" Then
                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0
                End If
                If datresult(p) <> "Awaits" Then systemprofit = Math.Round(systemprofit + proprofit(p), 2)

            Next
            ' Bank before the session: the opening bank if it starts at bet 1, else the running
            ' bank after bet sessionstart - 1, stored at index sessionstart - 2.
            If sessionstart = 1 Then
                systemprofitatstart = Math.Round(startingbankpoint1, 2)
            Else
                systemprofitatstart = Math.Round(procumulativeprofit(sessionstart - 2), 2)
            End If

            Dim systemstrike As Double
            ' Session strike counts winners against all session bets, pending ones included; no
            ' winners gives 0.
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
