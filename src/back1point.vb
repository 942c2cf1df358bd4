''' <summary>
''' Replays a list of bets through a one-point recovery staking plan and returns a new table with
''' stake, profit, running bank and recovery debit for each bet. runback1point copies each input row
''' into per-field arrays and sets the stake from the debit left by earlier bets. It then settles
''' the bet and writes one output row. The same arrays are read again afterwards for session
''' figures, and all summary values go into the table's ExtendedProperties. When live is set, that
''' system's session stats are reset first, and the session begins at the row number held in the
''' system's shared start variable, which this code may lower.
''' </summary>
Module back1point
    Public Function runback1point(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable

        If live = True Then resetsessionstats(system)

        Dim tbl As DataTable = New DataTable
        tbl.Columns.Clear()
        tbl.Rows.Clear()
        tbl.Columns.Add("No.", GetType(Integer))
        tbl.Columns.Add("Date", GetType(DateTime))
        tbl.Columns.Add("System", GetType(String))
        tbl.Columns.Add("Race Dets", GetType(String))
        tbl.Columns.Add("Selection", GetType(String))
        tbl.Columns.Add("Bet Ref", GetType(String))
        tbl.Columns.Add("MarketID", GetType(String))
        tbl.Columns.Add("Odds", GetType(Double))
        tbl.Columns.Add("Stake", GetType(Double))
        tbl.Columns.Add("Result", GetType(String))
        tbl.Columns.Add("Profit", GetType(Double))
        tbl.Columns.Add("C.Profit", GetType(Double))
        tbl.Columns.Add("Debit", GetType(Double))
        tbl.Columns.Add("Flag", GetType(String))

        Dim nextstake As Double = 0
        Dim Nstake As Double = 0

        ' C.Profit starts from the bank, not zero, so the column is a running bank balance: a 100
        ' bank followed by a loss of 10 shows 90.
        Dim Cprofit As Double = Math.Round(CDbl(settings.onepointstartbank), 2)

        Dim Totbets As Integer = 0
        Dim Totwins As Integer = 0
        Dim startbank As Single = settings.onepointstartbank
        Dim oldbank As Single = startbank

        Dim currentstaking As Single = settings.onepointpercent

        Dim backtogame As Boolean = Nothing

        Dim targetperc As Single = 0
        Dim oldtarget As Single = 0
        Dim currenttarget As Single = 0
        Dim fixedlink As Boolean = settings.onepointfixedlink
        Dim fixedamount As Single = settings.onepointfixed
        ' The base unit is either the fixed amount or a percent of the starting bank, so a 200
        ' bank at 5 percent gives 10. origtargetperc keeps this unit while targetperc grows during
        ' a losing run.
        If fixedlink = True Then
            targetperc = fixedamount
            If backtogame = True Then backtogame = False
        Else
            targetperc = (startbank / 100) * currentstaking
        End If
        Dim origtargetperc As Single = targetperc

        If settings.onepointfixedlink = True Then
            nextstake = Math.Round(settings.onepointfixed, 2)
        Else
            nextstake = Math.Round((settings.onepointstartbank / 100) * settings.onepointpercent, 2)
        End If

        Dim rc As Integer = data.Rows.Count - 1

        ' With no input rows the table has columns but no rows and only these four properties. The
        ' session properties are not added on this path, so callers must allow for their absence.
        If rc = -1 Then
            tbl.ExtendedProperties.Add("nextstake", nextstake)
            tbl.ExtendedProperties.Add("totalbets", 0)
            tbl.ExtendedProperties.Add("strikerate", 0)
            tbl.ExtendedProperties.Add("cprofit", Cprofit)

            Return tbl
        End If

        Dim DBetdate As DateTime() = New DateTime((rc)) {}
        Dim DBetRef As String() = New String(rc) {}
        Dim Drace As String() = New String(rc) {}
        Dim DMarketId As String() = New String(rc) {}
        Dim DSelection As String() = New String(rc) {}
        Dim DOdds As Double() = New Double(rc) {}
        Dim DStake As Double() = New Double(rc) {}
        Dim DResult As String() = New String(rc) {}
        Dim DProfit As Double() = New Double(rc) {}
        Dim DCprofit As Double() = New Double((rc)) {}
        Dim DFlag As String() = New String(rc) {}
        Dim Dbank As Double() = New Double(rc) {}

        Dim r As Integer = 0
        For Each rows As DataRow In data.Rows
            DBetdate(r) = rows("Date")
            Drace(r) = rows("RaceDets")
            DBetRef(r) = rows("BetRef")
            DMarketId(r) = rows("MarketID")
            DSelection(r) = rows("Selection")
            DOdds(r) = rows("Odds")
            DResult(r) = rows("Result")

            DProfit(r) = 0
            DStake(r) = nextstake

            If DResult(r) = "Won" Or DResult(r) = "Assume Won" Then
                ' Winning profit is stake times decimal odds less the stake, so a stake of 10 at
                ' odds 3 gives 20. With commission on, that percent comes off the winnings, and 5
                ' percent leaves 19. Any other result, Awaits included, is booked as a loss of the
                ' whole stake.
                Dim Wprofit As Double = Math.Round(((nextstake * DOdds(r)) - nextstake), 2)
                If settings.comswitchsystem = True Then
                    Dim comm As Double = settings.comsystem
                    Wprofit = Math.Round(Wprofit - ((Wprofit / 100) * comm), 2)

                End If

                DProfit(r) = Wprofit

                Totwins = Totwins + 1
            Else
                DProfit(r) = -nextstake

            End If
            Totbets = Totbets + 1


            Cprofit = Math.Round(Cprofit + DProfit(r), 2)
            DCprofit(r) = Math.Round(Cprofit, 2)

            ' currenttarget is the debit still to recover. Each bet adds one unit, or a flat 1 in
            ' the old mode, and then subtracts its profit, so a losing stake of 10 with a unit of
            ' 10 moves it from 0 to 20.
            If settings.onepointold = False Then
                currenttarget = Math.Round(currenttarget + origtargetperc - DProfit(r), 2)
            Else
                currenttarget = Math.Round(currenttarget + 1 - DProfit(r), 2)
            End If

            ' The stake grows by one unit per bet but is capped at debit plus one unit. After that
            ' loss targetperc is 20 against a cap of 30, so the next stake is 20. A win of 20 from
            ' zero debit gives a debit of -10 and a cap of 0.
            targetperc = targetperc + origtargetperc
            If targetperc > (currenttarget + origtargetperc) Then targetperc = (currenttarget + origtargetperc)

            ' A debit at or below zero means the target is reached, and the stake drops back to
            ' one unit; onepointneg also discards any surplus. In linked percent mode the unit is
            ' recalculated from the current bank and rounded to one decimal, so 5 percent of 230
            ' gives 11.5.
            If currenttarget <= 0 Then
                If settings.onepointneg = True Then currenttarget = 0
                If settings.onepointfixedlink = True Then
                    targetperc = origtargetperc
                Else
                    If settings.onepointlinked = False Then
                        targetperc = origtargetperc
                    Else


                        origtargetperc = Math.Round((DCprofit(r) / 100) * settings.onepointpercent, 1)
                        targetperc = origtargetperc
                    End If
                End If

                DFlag(r) = "Target"
            End If

            Dbank(r) = Math.Round(currenttarget, 2)

            Try
                Nstake = Math.Round(targetperc, 2)
            Catch
                Nstake = 0
            End Try

            nextstake = Nstake

            Dim objdr As DataRow = tbl.NewRow()
            objdr("No.") = r + 1
            objdr("Date") = DBetdate(r)
            objdr("System") = system
            objdr("Race Dets") = Drace(r)
            objdr("Selection") = DSelection(r)
            objdr("Bet Ref") = DBetRef(r)
            objdr("MarketID") = DMarketId(r)
            objdr("Odds") = DOdds(r)

            objdr("Stake") = DStake(r)
            objdr("Result") = DResult(r)
            objdr("Profit") = DProfit(r)
            objdr("C.Profit") = DCprofit(r)
            objdr("Flag") = DFlag(r)
            objdr("Debit") = Dbank(r)
            tbl.Rows.Add(objdr)

            r = r + 1

        Next

        ' An unsettled last bet already has its stake placed, so the reported next stake is 0.
        If DResult(r - 1) = "Awaits" Then
            tbl.ExtendedProperties.Add("nextstake", 0)
        Else
            tbl.ExtendedProperties.Add("nextstake", Nstake)
        End If

        ' Totbets is at least 1 here because empty input returned earlier; 1 win in 4 bets gives
        ' 25.
        Dim sr As Double = Math.Round((100 / Totbets) * Totwins, 2)

        tbl.ExtendedProperties.Add("totalbets", Totbets)
        tbl.ExtendedProperties.Add("strikerate", sr)
        tbl.ExtendedProperties.Add("cprofit", Cprofit)


        Dim systembets As Integer = 0
        Dim systemsessionstrike As Double = 0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0
        ' start is a 1-based row number where the current session began, read from the shared
        ' variable for the matching system name.
        If live = True Then
            Dim start As Integer = 0
            If system = "System1" Then start = system1start
            If system = "System2" Then start = system2start
            If system = "System3" Then start = system3start
            If system = "System4" Then start = system4start
            If system = "System5" Then start = system5start
            If system = "System6" Then start = system6start
            If system = "System7" Then start = system7start
            If system = "System8" Then start = system8start

            ' If fewer rows exist than the stored start, the start moves back to just after the last
            ' row and is saved for that system.
            If DCprofit.Length < start - 1 Then
                ' The session loop then runs zero times, and the profit at start becomes the final
                ' running bank.
                start = DCprofit.Length + 1

                If system = "System1" Then system1start = start
                If system = "System2" Then system2start = start
                If system = "System3" Then system3start = start
                If system = "System4" Then system4start = start
                If system = "System5" Then system5start = start
                If system = "System6" Then system6start = start
                If system = "System7" Then system7start = start
                If system = "System8" Then system8start = start
            End If
            ' Target and Stop Loss flags are counted only on settled rows, while systembets counts
            ' every row, Awaits included.
            For f As Integer = start - 1 To r - 1

                If DResult(f) = "Awaits" Then
                    'Do nothing
                Else
                    If DFlag(f) = "Stop Loss" Then systemsessionstop = systemsessionstop + 1
                    If DFlag(f) = "Target" Then systemsessioncount = systemsessioncount + 1
                End If


                systembets = systembets + 1
                If DResult(f) = "Won" Or DResult(f) = "Assume Won" Then systemsessionwinners = systemsessionwinners + 1


                ' The win and lose streaks reset each other, so after the loop they hold the
                ' streak ending at the last settled result. An Awaits row changes neither.
                If DResult(f) = "Won" Or DResult(f) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1

                    systemsessionloserow = 0
                ElseIf DResult(f) = "Lost" Or DResult(f) = "Assume Lost" Then

                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0
                End If

                If DResult(f) = "Awaits" Then
                    'Do nothing
                Else

                    systemprofit = Math.Round(systemprofit + DProfit(f), 2)

                End If
            Next
            ' The bank before the session is the starting bank when the session begins at row 1.
            ' Otherwise it is the running bank after the row just before start, so start 5 reads
            ' index 3.
            If start = 1 Then
                systemprofitstart = Math.Round(oldbank, 2)
            Else
                systemprofitstart = Math.Round(DCprofit(start - 2), 2)
            End If
            ' The session strike rate divides by all session rows, Awaits included. With no
            ' winners it is 0, which also avoids dividing by zero on an empty session.
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                systemsessionstrike = Math.Round((100 / systembets) * systemsessionwinners, 2)
            End If
        Else
            'Nothing
        End If

        tbl.ExtendedProperties.Add("systembets", systembets)
        tbl.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        tbl.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        tbl.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        tbl.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        tbl.ExtendedProperties.Add("systemprofit", systemprofit)
        tbl.ExtendedProperties.Add("systemprofitatstart", systemprofitstart)
        tbl.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        tbl.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)


        Return tbl


    End Function
End Module
