''' <summary>
''' Replays a list of bets under a loss-recovery staking plan and returns them as a results table
''' with each bet's stake, profit, running series loss and running bank. runbackbookies2 copies each
''' input row into parallel arrays. It sizes each stake from a bank percentage plus whatever the
''' current losing series needs back at that bet's odds. It then folds the outcome into the bank and
''' series totals before building the output row. After the last row it prices a further stake at
''' newodds and stores it as an extended property on the table, along with the totals and, when
''' live, session figures read from the shared per-system start rows.
''' </summary>
Module backbookies2
    ''' <summary>
    ''' settings.ht1 is the starting bank and ht2 the stake percentage of a bank. ht3 is the number
    ''' of losses after which a series is abandoned, and ht4 stakes from the bank at the last reset
    ''' instead of ht1. bookiev2no and bookiev2odds book that many assumed losses at those odds at
    ''' the start of each new series after the first row.
    ''' </summary>
    Public Function runbackbookies2(system As String, data As DataTable, settings As stakingvar, live As Boolean, newodds As Double) As DataTable
        If live Then
            ' When live, the system's session stats are cleared through resetsessionstats before
            ' any row is replayed.
            resetsessionstats(system)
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
        dt.Columns.Add("Result", GetType(String))
        dt.Columns.Add("Profit", GetType(Double))
        dt.Columns.Add("Series Loss", GetType(Double))
        dt.Columns.Add("C.Profit", GetType(Double))
        dt.Columns.Add("Flag", GetType(String))
        Dim nextstake As Double = 0.0
        Dim calcstake As Double = 0.0
        ' bank is the running bank, rounded to cents after each bet; cbank keeps its starting
        ' value as the session baseline when the session begins at row 1.
        Dim bank As Double = Math.Round(settings.ht1, 2)
        Dim cbank As Single = bank
        Dim bets As Integer = 0
        Dim wins As Integer = 0
        Dim singlestake As Single = 0.0
        ' varprofit is the net of the current losing series, zero or negative between resets, and
        ' varbank is the bank at the last reset, used as the stake base when ht4 is set.
        Dim varprofit As Single = 0.0
        Dim varbank As Single = settings.ht1
        ' hlosses counts consecutive losses in the current series; zero before a bet means that
        ' bet opens a new series.
        Dim hlosses As Integer = 0
        ' The base stake is ht2 percent of ht1; for 1000 at 1 this is 10, and it is the reported
        ' nextstake when there are no rows.
        nextstake = Math.Round(settings.ht1 / 100 * settings.ht2, 2)
        Dim n As Integer = data.Rows.Count - 1
        ' With no input rows the table is returned with only the four summary properties and none
        ' of the system session properties.
        If n = -1 Then
            dt.ExtendedProperties.Add("nextstake", nextstake)
            dt.ExtendedProperties.Add("totalbets", 0)
            dt.ExtendedProperties.Add("strikerate", 0)
            dt.ExtendedProperties.Add("cprofit", bank)
            Return dt
        Else
            Dim ddate(n) As Date
            Dim dbetref(n) As String
            Dim draceDets(n) As String
            Dim dselection(n) As String
            Dim dmarketid(n) As String
            Dim dOdds(n) As Double
            Dim dStake(n) As Double
            Dim dresult(n) As String
            Dim dprofit(n) As Double
            Dim dseriesloss(n) As Double
            Dim dbank(n) As Double
            Dim dFlag(n) As String
            Dim c As Integer = 0

            ' Rows are read in table order, so every stake depends on that order; the Date,
            ' RaceDets, BetRef, MarketID, Selection, Odds and Result columns must exist for the
            ' assignments to succeed.
            For Each row As DataRow In data.Rows
                ddate(c) = row("Date")
                draceDets(c) = row("RaceDets")
                dbetref(c) = row("BetRef")
                dmarketid(c) = row("MarketID")
                dselection(c) = row("Selection")
                dOdds(c) = row("Odds")
                dresult(c) = row("Result")
                dprofit(c) = 0.0
                'calculate new stake
                If c = 0 Then
                    ' The first row always stakes the base amount, with no series deficit or
                    ' assumed losses.
                    singlestake = settings.ht1 / 100 * settings.ht2
                Else
                    ' At the start of a new series (after a win or a reset at ht3 losses),
                    ' bookiev2no assumed losses at bookiev2odds are booked into varprofit, each
                    ' staked as if recovering the ones before it. With base 10, two assumed losses
                    ' at odds 3 cost 10, then 10 + 10/2 = 15, leaving varprofit at -25.
                    If hlosses = 0 And settings.bookiev2no <> 0 Then
                        For k = 1 To settings.bookiev2no
                            If settings.ht4 = False And varprofit < 0 Then
                                singlestake = settings.ht1 / 100 * settings.ht2 + varprofit * -1 / (settings.bookiev2odds - 1)
                            ElseIf settings.ht4 = False And varprofit = 0 Then
                                singlestake = settings.ht1 / 100 * settings.ht2
                            ElseIf settings.ht4 = True And varprofit < 0 Then
                                singlestake = varbank / 100 * settings.ht2 + varprofit * -1 / (settings.bookiev2odds - 1)
                            Else
                                singlestake = varbank / 100 * settings.ht2
                            End If
                            varprofit += (-singlestake)
                        Next

                    End If
                    ' The real stake is the base plus the series deficit divided by this bet's
                    ' odds minus one, so a win recovers the deficit and gains the base. With base
                    ' 10, varprofit -25 and odds 6, the stake is 10 + 25/5 = 15.
                    If settings.ht4 = False And varprofit < 0 Then
                        singlestake = settings.ht1 / 100 * settings.ht2 + varprofit * -1 / (dOdds(c) - 1)
                    ElseIf settings.ht4 = False And varprofit = 0 Then
                        singlestake = settings.ht1 / 100 * settings.ht2
                    ElseIf settings.ht4 = True And varprofit < 0 Then
                        singlestake = varbank / 100 * settings.ht2 + varprofit * -1 / (dOdds(c) - 1)
                    Else
                        singlestake = varbank / 100 * settings.ht2
                    End If

                End If
                ' The stake is rounded to cents before it is recorded and settled.
                nextstake = Math.Round(singlestake, 2)
                dStake(c) = nextstake
                ' Only Won and Assume Won pay out; any other result, including Awaits, is settled
                ' as a loss of the stake and extends the losing run.
                If dresult(c) = "Won" Or dresult(c) = "Assume Won" Then
                    Dim varT As Double = Math.Round(nextstake * dOdds(c) - nextstake, 2)
                    ' Commission is taken as comsystem percent of the winnings, so 10 won at 5
                    ' percent leaves 9.5.
                    If settings.comswitchsystem = True Then varT = Math.Round(varT - ((varT / 100) * settings.comsystem), 2)
                    dprofit(c) = varT
                    wins += 1
                    hlosses = 0

                Else
                    dprofit(c) = -nextstake
                    hlosses += 1

                End If
                ' The bet's profit or loss joins the series total before the reset checks below
                ' read it.
                varprofit += dprofit(c)
                bets += 1
                bank = Math.Round(bank + dprofit(c), 2)
                dbank(c) = Math.Round(bank, 2)
                ' A win closes the series: the deficit is cleared and the stake base moves to the
                ' current bank.
                If hlosses = 0 Then
                    varprofit = 0.0
                    varbank = dbank(c)
                End If
                ' After ht3 losses in a row the series is abandoned in the same way, so the next
                ' stake starts again from the base; with ht3 at 0, every bet resets.
                If hlosses >= settings.ht3 Then
                    varprofit = 0.0
                    varbank = dbank(c)
                    hlosses = 0
                End If
                ' Series Loss shows the deficit left after this bet and any reset, so it reads 0
                ' on a win.
                dseriesloss(c) = Math.Round(varprofit, 2)
                ' calcstake is left at -10 here, and that value is reported as the next stake when
                ' newodds is 0 and the last row is not Awaits.
                calcstake = -10
                nextstake = calcstake
                ' Every row is flagged "0", so the Stop Loss and Target counts in the session
                ' figures stay zero for this function.
                dFlag(c) = "0"
                Dim dr As DataRow
                dr = dt.NewRow
                dr("No.") = c + 1
                dr("Date") = ddate(c)
                dr("System") = system
                dr("Race Dets") = draceDets(c)
                dr("Selection") = dselection(c)
                dr("Bet Ref") = dbetref(c)
                dr("MarketID") = dmarketid(c)
                dr("Odds") = dOdds(c)
                dr("Stake") = dStake(c)
                dr("Result") = dresult(c)
                dr("Profit") = dprofit(c)
                dr("Series Loss") = dseriesloss(c)
                dr("C.Profit") = dbank(c)
                dr("Flag") = dFlag(c)
                dt.Rows.Add(dr)
                c += 1
            Next

            ' A non-zero newodds prices the next bet with the same rules as a row, including the
            ' assumed losses when the series has just closed.
            If newodds = 0 Then

            Else
                If hlosses = 0 And settings.bookiev2no <> 0 Then
                    For k = 1 To settings.bookiev2no
                        If settings.ht4 = False And varprofit < 0 Then
                            singlestake = settings.ht1 / 100 * settings.ht2 + varprofit * -1 / (settings.bookiev2odds - 1)
                        ElseIf settings.ht4 = False And varprofit = 0 Then
                            singlestake = settings.ht1 / 100 * settings.ht2
                        ElseIf settings.ht4 = True And varprofit < 0 Then
                            singlestake = varbank / 100 * settings.ht2 + varprofit * -1 / (settings.bookiev2odds - 1)
                        Else
                            singlestake = varbank / 100 * settings.ht2
                        End If
                        varprofit += (-singlestake)
                    Next

                End If


                If settings.ht4 = False And varprofit < 0 Then
                    singlestake = settings.ht1 / 100 * settings.ht2 + varprofit * -1 / (newodds - 1)
                ElseIf settings.ht4 = False And varprofit = 0 Then
                    singlestake = settings.ht1 / 100 * settings.ht2
                ElseIf settings.ht4 = True And varprofit < 0 Then
                    singlestake = varbank / 100 * settings.ht2 + varprofit * -1 / (newodds - 1)
                Else
                    singlestake = varbank / 100 * settings.ht2
                End If
                calcstake = Math.Round(singlestake, 2)
            End If
            ' A pending last bet reports a next stake of 0 instead of the calculated one.
            If dresult(c - 1) = "Awaits" Then
                dt.ExtendedProperties.Add("nextstake", 0)
            Else
                dt.ExtendedProperties.Add("nextstake", calcstake)
            End If


            ' Strike rate is the percentage of winners over all rows, Awaits included, so 1 win in
            ' 4 rows gives 25; rows exist on this path, so bets is at least 1.
            Dim cProfit As Double = Math.Round((100 / bets) * wins, 2)
            dt.ExtendedProperties.Add("totalbets", bets)
            dt.ExtendedProperties.Add("strikerate", cProfit)
            dt.ExtendedProperties.Add("cprofit", bank)

            Dim systembets As Integer = 0
            Dim systemsessionstrike As Double = 0
            Dim systemsessioncount As Integer = 0
            Dim systemsessionstop As Integer = 0
            Dim systemsessionwinners As Integer = 0
            Dim systemprofit As Double = 0
            Dim systemprofitatstart As Double = 0
            Dim systemsessionwinrow As Integer = 0
            Dim systemsessionloserow As Integer = 0
            ' Session figures cover only rows from this system's start row onward; start comes
            ' from the shared system1start to system8start values, so the name must be one of
            ' System1 to System8.
            If live Then
                Dim start As Integer = 0
                If system = "System1" Then start = system1start
                If system = "System2" Then start = system2start
                If system = "System3" Then start = system3start
                If system = "System4" Then start = system4start
                If system = "System5" Then start = system5start
                If system = "System6" Then start = system6start
                If system = "System7" Then start = system7start
                If system = "System8" Then start = system8start

                ' start is the 1-based row where this system's session began. If the table has
                ' fewer than start - 1 rows, start moves back to one past the last row and is
                ' saved.
                If dbank.Length < start - 1 Then
                    start = dbank.Length + 1
                    If system = "System1" Then
                        system1start = start
                    End If
                    If system = "System2" Then
                        system2start = start
                    End If
                    If system = "System3" Then
                        system3start = start
                    End If
                    If system = "System4" Then
                        system4start = start
                    End If
                    If system = "System5" Then
                        system5start = start
                    End If
                    If system = "System6" Then
                        system6start = start
                    End If
                    If system = "System7" Then
                        system7start = start
                    End If
                    If system = "System8" Then
                        system8start = start
                    End If


                End If
                ' When start is one past the last row the loop does not run and every session
                ' count stays zero.
                For x As Integer = start - 1 To c - 1
                    If dresult(x) = "Awaits" Then

                    Else
                        If dFlag(x) = "Stop Loss" Then
                            systemsessionstop += 1
                        End If
                        If dFlag(x) = "Target" Then
                            systemsessioncount += 1
                        End If
                    End If
                    ' Awaits rows count as session bets but add no profit and leave both streak
                    ' counters unchanged.
                    systembets += 1
                    If dresult(x) = "Won" Or dresult(x) = "Assume Won" Then
                        systemsessionwinners += 1
                    End If
                    ' The streak counters end as the length of the run of results at the end of
                    ' the session; only Lost and Assume Lost extend the losing run.
                    If dresult(x) = "Won" Or dresult(x) = "Assume Won" Then
                        systemsessionwinrow += 1
                        systemsessionloserow = 0
                    ElseIf dresult(x) = "Lost" Or dresult(x) = "Assume Lost" Then
                        systemsessionloserow += 1
                        systemsessionwinrow = 0
                    End If


                    If dresult(x) <> "Awaits" Then
                        systemprofit = Math.Round(systemprofit + dprofit(x), 2)
                    End If
                Next
                ' The session's opening bank is the starting bank when the session begins at row
                ' 1, otherwise the bank after the row before it; with start 3, that is dbank(1).
                If start = 1 Then
                    systemprofitatstart = Math.Round(cbank, 2)
                Else
                    systemprofitatstart = Math.Round(dbank(start - 2), 2)
                End If
                If systemsessionwinners = 0 Then
                    systemsessionstrike = 0
                Else
                    systemsessionstrike = Math.Round((100 / systembets) * systemsessionwinners, 2)
                End If
            Else

            End If
            ' These properties are written even when not live, and then hold zeros.
            dt.ExtendedProperties.Add("systembets", systembets)
            dt.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
            dt.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
            dt.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
            dt.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
            dt.ExtendedProperties.Add("systemprofit", systemprofit)
            dt.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
            dt.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
            dt.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

            Return dt

        End If

    End Function

End Module
