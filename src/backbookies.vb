''' <summary>
''' Replays a list of bets through a loss-recovery plan that stakes a percent of a base bank plus
''' the unrecovered loss of the current losing run. It returns a new table with stake, profit,
''' running bank and that outstanding loss for each bet. runbackbookies copies each input row into
''' per-field arrays, sizes the stake from the deficit before the bet, settles the bet, then works
''' out the next stake from the updated deficit. Summary figures go into ExtendedProperties. When
''' live is set, session figures for the named system start at the row held in that system's shared
''' start variable, which may be lowered here.
''' </summary>
Module backbookies
    Public Function runbackbookies(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable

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
        tbl.Columns.Add("Bookies P.", GetType(Double))
        tbl.Columns.Add("Flag", GetType(String))

        Dim nextstake As Double = 0
        Dim Nstake As Double = 0

        ' C.Profit starts from the bank, so it is a running balance. oldbookies follows it and
        ' serves as the base for linked stakes.
        Dim Cprofit As Double = Math.Round(CDbl(settings.bookiebank), 2)

        Dim Totbets As Integer = 0
        Dim Totwins As Integer = 0

        Dim startbank As Single = settings.bookiebank
        Dim oldbank As Single = startbank

        Dim currentstaking As Single = settings.bookiebet

        ' currentbank is the result of the current losing run: negative while losses are
        ' unrecovered, and set back to 0 once it is no longer negative. BS holds the bank the run
        ' started from in linked mode.
        Dim currentbank As Single = 0
        Dim oldbookies As Single = settings.bookiebank

        Dim BS As Single = 0

        nextstake = Math.Round((settings.bookiebank / 100) * settings.bookiebet, 2)

        Dim rc As Integer = data.Rows.Count - 1

        ' With no input rows only these four properties are added. The session properties are
        ' absent on this path, so callers must allow for that.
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
        Dim DBookies As Double() = New Double(rc) {}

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

            ' While a deficit is open, the stake is a percent of base plus deficit, so a 100 bank
            ' at 5 percent with a deficit of 5 stakes 5.25. Otherwise the stake is a percent of
            ' the base alone, and setting currentbank to 0 discards any surplus from the last win.
            ' In linked mode the base is the latest bank, which is recorded in BS for the next
            ' run.
            If currentbank < 0 Then
                If settings.bookielinked = True Then
                    nextstake = Math.Round((((BS + (currentbank * -1)) / 100) * currentstaking), 2)
                Else
                    nextstake = Math.Round((((startbank + (currentbank * -1)) / 100) * currentstaking), 2)
                End If
            Else
                If settings.bookielinked = True Then
                    nextstake = Math.Round((oldbookies / 100) * currentstaking, 2)
                    BS = oldbookies
                    currentbank = 0
                Else
                    nextstake = Math.Round((startbank / 100) * currentstaking, 2)
                    currentbank = 0
                End If
            End If
            DStake(r) = nextstake

            If DResult(r) = "Won" Or DResult(r) = "Assume Won" Then
                ' Profit is stake times decimal odds less the stake, so 5.25 at odds 3 gives 10.5,
                ' minus the commission percent if it is on. Awaits and any other non-win result
                ' count as a loss of the whole stake.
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
            ' The bet result is added to the deficit, so a win larger than the deficit leaves it
            ' positive: a deficit of -5 and a win of 10.5 gives 5.5.
            If currentbank <= 0 Then
                currentbank = currentbank + DProfit(r)
            End If
            ' Bookies P. is the deficit with its sign flipped: positive while behind, negative
            ' after a win that more than recovers it.
            Dim Bookiesprofit As Single = currentbank * -1
            Bookiesprofit = Math.Round(Bookiesprofit, 2)

            DBookies(r) = Math.Round(Bookiesprofit, 2)

            Cprofit = Math.Round(Cprofit + DProfit(r), 2)
            DCprofit(r) = Math.Round(Cprofit, 2)
            oldbookies = DCprofit(r)

            ' The next stake follows the same rules as the top of the loop, applied to the state
            ' after this bet, so it matches what the next row will stake. Target marks a bet that
            ' clears the deficit. Continuing the example, 5.5 is not negative, so the next stake
            ' drops back to 5.
            If currentbank < 0 Then
                If settings.bookielinked = True Then
                    Nstake = Math.Round((((BS + (currentbank * -1)) / 100) * currentstaking), 2)
                Else
                    Nstake = Math.Round((((startbank + (currentbank * -1)) / 100) * currentstaking), 2)
                End If
            Else
                If settings.bookielinked = True Then
                    Nstake = Math.Round((oldbookies / 100) * currentstaking, 2)
                Else
                    Nstake = Math.Round((startbank / 100) * currentstaking, 2)
                End If
                DFlag(r) = "Target"
            End If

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
            objdr("Bookies P.") = DBookies(r)
            objdr("Flag") = DFlag(r)
            tbl.Rows.Add(objdr)

            r = r + 1

        Next

        ' An unsettled last bet already holds its stake, so the next stake is reported as 0.
        If DResult(r - 1) = "Awaits" Then
            tbl.ExtendedProperties.Add("nextstake", 0)
        Else
            tbl.ExtendedProperties.Add("nextstake", Nstake)
        End If

        ' Totbets is at least 1 here because empty input returned earlier; 2 wins in 8 bets gives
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
        If live = True Then
            ' start is the 1-based row where the current session began, taken from the shared
            ' variable for the matching system name.
            Dim start As Integer = 0
            If system = "System1" Then start = system1start
            If system = "System2" Then start = system2start
            If system = "System3" Then start = system3start
            If system = "System4" Then start = system4start
            If system = "System5" Then start = system5start
            If system = "System6" Then start = system6start
            If system = "System7" Then start = system7start
            If system = "System8" Then start = system8start


            ' If fewer rows exist than the stored start, the start moves back to just after the
            ' last row and is saved for that system.
            If DCprofit.Length < start - 1 Then
                ' The session loop then runs zero times, and the profit at start is the final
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

            ' Only settled rows count towards flags and profit, but systembets includes Awaits
            ' rows.
            For f As Integer = start - 1 To r - 1

                If DResult(f) = "Awaits" Then
                    'Do nothing
                Else
                    If DFlag(f) = "Stop Loss" Then systemsessionstop = systemsessionstop + 1
                    If DFlag(f) = "Target" Then systemsessioncount = systemsessioncount + 1
                End If


                systembets = systembets + 1
                If DResult(f) = "Won" Or DResult(f) = "Assume Won" Then systemsessionwinners = systemsessionwinners + 1


                ' Each streak resets the other, so after the loop they give the streak ending at
                ' the last settled result. Awaits rows leave both unchanged.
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
            ' Otherwise it is the running bank after row start-1, stored at index start-2.
            If start = 1 Then
                systemprofitstart = Math.Round(oldbank, 2)
            Else
                systemprofitstart = Math.Round(DCprofit(start - 2), 2)
            End If
            ' Session strike rate is winners as a percent of all session rows, and 0 when there
            ' are no winners, so an empty session never divides by zero.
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
