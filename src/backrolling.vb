''' <summary>
''' Replays a sequence of bet results under a rolling stake plan and returns a ledger table with one
''' row per bet, with summary figures attached as extended properties. Each row's stake is worked
''' out after the previous row: a percentage of the bank split into two halves, plus, after a win,
''' half the opening stake times the winning odds. The running bank starts at rollbank and each
''' row's profit is added to it. On live runs, resetsessionstats is called first, and the rows from
''' the system's stored session start in sessionresets are summarised; that start may be clamped and
''' written back.
''' </summary>
Module backrolling
    ''' <summary>
    ''' data must supply Date, RaceDets, BetRef, MarketID, Selection, Odds and Result columns. "Won"
    ''' and "Assume Won" count as wins; every other result, Awaits included, loses the full stake.
    ''' The returned table always carries nextstake, totalbets, strikerate and cprofit, and
    ''' non-empty runs also carry nine session figures that stay zero unless live is true.
    ''' </summary>
    Public Function runbackrolling(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable

        If live Then
            resetsessionstats(system)
        End If

        Dim fullanalysis As New DataTable
        fullanalysis.Columns.Clear()
        fullanalysis.Rows.Clear()
        fullanalysis.Columns.Add("No.", GetType(Integer))
        fullanalysis.Columns.Add("Date", GetType(Date))
        fullanalysis.Columns.Add("System", GetType(String))
        fullanalysis.Columns.Add("Race Dets", GetType(String))
        fullanalysis.Columns.Add("Selection", GetType(String))
        fullanalysis.Columns.Add("Bet Ref", GetType(String))
        fullanalysis.Columns.Add("MarketID", GetType(String))
        fullanalysis.Columns.Add("Odds", GetType(Double))
        fullanalysis.Columns.Add("Stake", GetType(Double))
        fullanalysis.Columns.Add("Result", GetType(String))
        fullanalysis.Columns.Add("1st Leg Ret.", GetType(Double))
        fullanalysis.Columns.Add("Profit", GetType(Double))
        fullanalysis.Columns.Add("C.Profit", GetType(Double))
        fullanalysis.Columns.Add("Flag", GetType(String))


        Dim nextstake As Double = 0
        Dim output As DataRow

        ' cprofit is a running balance that starts at the bank, not a net gain; cproft keeps the
        ' opening value for systemprofitatstart.
        Dim cprofit As Double = Math.Round(settings.rollbank, 2)
        Dim cproft As Single = cprofit

        Dim totalbets As Integer = 0
        Dim stake As Double = 0
        Dim winners As Integer = 0

        Dim ret1 As Single
        Dim ret2 As Single
        Dim ret3 As Single

        ' The opening stake is rollper percent of rollbank, e.g. a bank of 100 at 10 percent gives
        ' 10.00.
        nextstake = Math.Round(settings.rollbank / 100 * settings.rollper, 2)

        Dim dets As Single
        Dim c1 As Single
        Dim c2 As Single
        Dim c3 As Single
        Dim res As Single
        Dim legwon As Boolean

        ' Parallel arrays indexed by row position keep each row's inputs and results so the
        ' session pass below can revisit them; a zero-row table gives empty arrays.
        Dim sydate(0 To data.Rows.Count - 1) As Date
        Dim sybetref(0 To data.Rows.Count - 1) As String
        Dim syracedets(0 To data.Rows.Count - 1) As String
        Dim symarketid(0 To data.Rows.Count - 1) As String
        Dim syselection(0 To data.Rows.Count - 1) As String
        Dim syodds(0 To data.Rows.Count - 1) As Double
        Dim syresult(0 To data.Rows.Count - 1) As String
        Dim syeffodds(0 To data.Rows.Count - 1) As Double
        Dim syprofit(0 To data.Rows.Count - 1) As Double
        Dim sycprofit(0 To data.Rows.Count - 1) As Double
        Dim syflag(0 To data.Rows.Count - 1) As String
        Dim syresult2(0 To data.Rows.Count - 1) As Double
        Dim syleg1ret(0 To data.Rows.Count - 1) As Double


        Dim iz As Integer

        Dim strikerate As Double

        ' With no rows, the loop and the strike-rate division are skipped and no session
        ' properties are added.
        If data.Rows.Count - 1 = -1 Then
            fullanalysis.ExtendedProperties.Add("nextstake", nextstake)
            fullanalysis.ExtendedProperties.Add("totalbets", 0)
            fullanalysis.ExtendedProperties.Add("strikerate", 0)
            fullanalysis.ExtendedProperties.Add("cprofit", cprofit)
            Return fullanalysis
        End If

        iz = 0
        For Each row As DataRow In data.Rows
            sydate(iz) = row("Date")
            syracedets(iz) = row("RaceDets")
            sybetref(iz) = row("BetRef")
            symarketid(iz) = row("MarketID")
            syselection(iz) = row("Selection")
            syodds(iz) = row("Odds")
            syresult(iz) = row("Result")
            syprofit(iz) = 0
            ' syeffodds holds this row's stake: the value carried from the previous iteration, or
            ' the opening stake on the first row.
            syeffodds(iz) = nextstake


            ' dets and c2 (half the opening stake) are set only on the first row; c2 never changes
            ' afterwards, so every first-leg return uses that same half.
            If iz = 0 Then
                dets = settings.rollbank / 100 * settings.rollper
                c1 = Math.Round(dets / 2, 2)
                c2 = Math.Round(dets / 2, 2)
                c3 = 0
            End If

            If syresult(iz) = "Won" Or syresult(iz) = "Assume Won" Then
                ' Net win is stake times odds minus stake, e.g. 10 at odds 3.0 gives 20.00; with
                ' commission on at 5 percent it becomes 19.00.
                Dim pft As Double = syeffodds(iz) * syodds(iz) - syeffodds(iz)
                pft = Math.Round(pft, 2)
                If settings.comswitchsystem = True Then
                    pft = pft - (pft / 100 * settings.comsystem)
                    pft = Math.Round(pft, 2)
                End If
                syprofit(iz) = pft
                winners = winners + 1
                syresult2(iz) = c2
                ' The first-leg return is c2 times the odds: c2 of 5.00 at odds 3.0 gives 15.00,
                ' which is added to the next stake below.
                res = c2 * syodds(iz)
                legwon = True
            Else
                syprofit(iz) = -syeffodds(iz)
                syresult2(iz) = c2
                res = 0
                legwon = False
            End If

            totalbets = totalbets + 1

            syleg1ret(iz) = Math.Round(res, 2)

            ' The row's cumulative figure and the running total are rounded the same way, so they
            ' stay equal.
            sycprofit(iz) = Math.Round((cprofit + syprofit(iz)), 2)
            cprofit = Math.Round((cprofit + syprofit(iz)), 2)


            ' With rolllink set, a loss rebases dets on the current running bank (a bank of 90 at
            ' 10 percent gives 9); a win, or rolllink off, keeps dets unchanged.
            If settings.rolllink = True Then
                If legwon = True Then
                    dets = dets
                Else
                    dets = cprofit / 100 * settings.rollper

                End If
            Else
                dets = dets
            End If

            Try

                ' The next stake is both halves of dets plus the first-leg return after a win:
                ' dets 10 with a 15.00 return gives 25.00, while a loss gives 10.00.
                If legwon = True Then
                    ret1 = dets / 2
                    ret2 = dets / 2
                    ret3 = res
                    stake = Math.Round(ret1 + ret2 + ret3, 2)
                Else
                    ret1 = dets / 2
                    ret2 = dets / 2
                    ret3 = 0
                    stake = Math.Round(ret1 + ret2 + ret3, 2)
                End If

            Catch ex As Exception
                stake = 0
            End Try


            ' nextstake becomes the next row's syeffodds, which is how each stake depends on the
            ' previous result.
            nextstake = stake

            ' Every row gets flag "0", so the Stop Loss and Target tallies in the session pass
            ' stay zero for this plan.
            syflag(iz) = "0"

            output = fullanalysis.NewRow()
            output("No.") = iz + 1

            output("Date") = sydate(iz)
            output("System") = system

            output("Race Dets") = syracedets(iz)
            output("Selection") = syselection(iz)
            output("Bet Ref") = sybetref(iz)
            output("MarketID") = symarketid(iz)

            output("Odds") = syodds(iz)
            output("Stake") = syeffodds(iz)
            output("Result") = syresult(iz)

            output("Profit") = syprofit(iz)
            output("1st Leg Ret.") = syleg1ret(iz)
            output("C.Profit") = sycprofit(iz)
            output("Flag") = syflag(iz)

            fullanalysis.Rows.Add(output)
            iz += 1
        Next

        ' iz now equals the row count, so this reads the last row; a pending last bet reports a
        ' next stake of zero.
        If syresult(iz - 1) = "Awaits" Then
            fullanalysis.ExtendedProperties.Add("nextstake", 0)
        Else
            fullanalysis.ExtendedProperties.Add("nextstake", stake)
        End If

        ' totalbets is at least one here because the empty case returned earlier; e.g. 1 winner in
        ' 4 bets gives 25.
        strikerate = Math.Round((100 / totalbets * winners), 2)

        fullanalysis.ExtendedProperties.Add("totalbets", totalbets)
        fullanalysis.ExtendedProperties.Add("strikerate", strikerate)
        fullanalysis.ExtendedProperties.Add("cprofit", cprofit)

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

            Dim systemstart As Integer = 0

            ' Each known system name maps to its own stored session start, a 1-based row number;
            ' any other name leaves systemstart at zero.
            If system = "System1" Then
                systemstart = sessionresets.system1start
            End If
            If system = "System2" Then
                systemstart = sessionresets.system2start
            End If
            If system = "System3" Then
                systemstart = sessionresets.system3start
            End If
            If system = "System4" Then
                systemstart = sessionresets.system4start
            End If
            If system = "System5" Then
                systemstart = sessionresets.system5start
            End If
            If system = "System6" Then
                systemstart = sessionresets.system6start
            End If
            If system = "System7" Then
                systemstart = sessionresets.system7start
            End If
            If system = "System8" Then
                systemstart = sessionresets.system8start
            End If


            ' When the stored start lies more than one row past the end of the data, it is pulled
            ' back to one row past the end and written back to sessionresets.
            If (sycprofit.Length) < (systemstart - 1) Then
                ' Clamping to one past the end makes the loop below run zero times, and
                ' systemprofitatstart then comes from the last row's cumulative figure; e.g. 5
                ' rows and a stored start of 9 gives 6.
                systemstart = sycprofit.Length + 1
                If system = "System1" Then
                    sessionresets.system1start = systemstart
                End If
                If system = "System2" Then
                    sessionresets.system2start = systemstart
                End If
                If system = "System3" Then
                    sessionresets.system3start = systemstart
                End If
                If system = "System4" Then
                    sessionresets.system4start = systemstart
                End If
                If system = "System5" Then
                    sessionresets.system5start = systemstart
                End If
                If system = "System6" Then
                    sessionresets.system6start = systemstart
                End If
                If system = "System7" Then
                    sessionresets.system7start = systemstart
                End If
                If system = "System8" Then
                    sessionresets.system8start = systemstart
                End If
            End If

            Dim itt As Integer

            ' Walks from the session's first row to the last. Awaits rows count toward systembets
            ' but are left out of the stop and target tallies and, through the jump below, out of
            ' systemprofit.
            For itt = systemstart - 1 To iz - 1 Step +1

                If syresult(itt) = "Awaits" Then
                Else
                    If syflag(itt) = "Stop Loss" Then
                        systemsessionstop = systemsessionstop + 1
                    End If

                    If syflag(itt) = "Target" Then
                        systemsessioncount = systemsessioncount + 1
                    End If

                End If

                systembets = systembets + 1

                If syresult(itt) = "Won" Or syresult(itt) = "Assume Won" Then
                    systemsessionwinners = systemsessionwinners + 1
                End If

                ' Win and loss streaks reset each other. A result that is neither, such as Awaits,
                ' leaves both unchanged, so the values at the end are the current streaks.
                If syresult(itt) = "Won" Or syresult(itt) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1
                    systemsessionloserow = 0
                ElseIf syresult(itt) = "Lost" Or syresult(itt) = "Assume Lost" Then
                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0

                End If

                If syresult(itt) = "Awaits" Then
                    GoTo tempyy
                End If

                systemprofit = Math.Round(systemprofit + syprofit(itt), 2)

tempyy:

            Next

            ' Profit at session start is the balance before the first session row: the opening
            ' bank when the session starts at row 1, otherwise the cumulative figure of the
            ' preceding row, at index systemstart - 2.
            If systemstart = 1 Then
                systemprofitatstart = Math.Round(cproft, 2)
            Else
                systemprofitatstart = Math.Round(sycprofit(systemstart - 2), 2)
            End If

            ' Checking winners first avoids dividing by a zero systembets, because any winner
            ' means at least one bet was counted.
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                systemsessionstrike = Math.Round((100 / systembets * systemsessionwinners), 2)
            End If

        End If

        ' These are added on every non-empty run and hold zeros when live is false.
        fullanalysis.ExtendedProperties.Add("systembets", systembets)
        fullanalysis.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        fullanalysis.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        fullanalysis.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        fullanalysis.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        fullanalysis.ExtendedProperties.Add("systemprofit", systemprofit)
        fullanalysis.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        fullanalysis.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        fullanalysis.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return fullanalysis

    End Function
End Module
