''' <summary>
''' Replays a list of bets under a progressive staking series and returns a table of per-bet stakes,
''' profits and flags, with summary figures in its ExtendedProperties. runbackxyz first calls
''' buildxyzarray to fill the shared xyzseries array from the settings. For each bet it takes the
''' stake as a percentage of the bank times the series multiplier at the current position, then asks
''' returnxyz how far that position moves after the result. Positions that fall below zero, run past
''' the series end, or (optionally) reach the profit target restart the series at zero. In live mode
''' it also reads, and may rewrite, a per-system start row to compute session statistics.
''' </summary>
Module backxyz

    ''' <summary>
    ''' Multipliers for each step of the series, shared module-wide; buildxyzarray rebuilds it on
    ''' every runbackxyz call, so its length is the settings' xyzseq.
    ''' </summary>
    Public xyzseries() As Single

    ''' <summary>
    ''' Returns one output row per input row, in input order; the input must supply Date, RaceDets,
    ''' BetRef, MarketID, Selection, Odds and Result columns. When live is True, session figures are
    ''' computed from the system's stored start row; otherwise those figures stay zero.
    ''' </summary>
    Public Function runbackxyz(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean) As DataTable

        If live = True Then resetsessionstats(system)

        Dim outputdt As New DataTable

        outputdt.Columns.Clear()
        outputdt.Rows.Clear()

        outputdt.Columns.Add("No.", GetType(Integer))
        outputdt.Columns.Add("Date", GetType(Date))
        outputdt.Columns.Add("System", GetType(String))
        outputdt.Columns.Add("Race Dets", GetType(String))
        outputdt.Columns.Add("Selection", GetType(String))
        outputdt.Columns.Add("Bet Ref", GetType(String))
        outputdt.Columns.Add("MarketID", GetType(String))
        outputdt.Columns.Add("Odds", GetType(Double))
        outputdt.Columns.Add("Stake", GetType(Double))
        outputdt.Columns.Add("Multiple", GetType(Double))
        outputdt.Columns.Add("Result", GetType(String))
        outputdt.Columns.Add("Profit", GetType(Double))
        outputdt.Columns.Add("S.Profit", GetType(Double))
        outputdt.Columns.Add("C.Profit", GetType(Double))
        outputdt.Columns.Add("Flag", GetType(String))

        Dim nextstake As Double = 0

        Dim thestakexx As Double = 0

        ' cumprofit starts from the bank (xyzstart), so C.Profit is a running balance rather than
        ' profit from zero; cumprofitstart keeps that opening value for the session baseline.
        Dim cumprofit As Double = Math.Round(settings.xyzstart, 2)
        Dim cumprofitstart As Single = cumprofit
        Dim betnumber As Integer = 0
        Dim wins As Integer = 0

        buildxyzarray(settings)

        ' Any position at or beyond this count ends the series as a stop loss.
        Dim seriesendplace As Integer = xyzseries.Length

        Dim seriesplace As Integer = 0

        Dim stake As Double

        Dim thebank As Double = settings.xyzstart

        ' Target and base stake are percentages of the bank: with a bank of 1000, xyztargetv 10
        ' and xyzper 2, the target is 100 and the base stake 20, and a series value of 1.5 at
        ' position 0 makes the first stake 30.
        Dim totaltarget As Double = Math.Round(thebank / 100 * settings.xyztargetv, 2)
        Dim returnsum As Double = 0

        stake = thebank / 100 * settings.xyzper
        nextstake = Math.Round(xyzseries(seriesplace) * stake, 2)

        ' With no input rows only these five properties are added, and the session keys are absent
        ' from the result.
        If data.Rows.Count - 1 = -1 Then
            outputdt.ExtendedProperties.Add("nextstake", nextstake)
            outputdt.ExtendedProperties.Add("totalbets", 0)
            outputdt.ExtendedProperties.Add("strikerate", 0)
            outputdt.ExtendedProperties.Add("cprofit", cumprofit)
            outputdt.ExtendedProperties.Add("xyzstart", seriesplace)
            Return outputdt
        End If

        ' Per-row arrays keep each bet's values so the session pass after the main loop can
        ' revisit them by index.
        Dim betdate(data.Rows.Count - 1) As Date
        Dim selection(data.Rows.Count - 1) As String
        Dim racedetail(data.Rows.Count - 1) As String
        Dim marketid(data.Rows.Count - 1) As String
        Dim betref(data.Rows.Count - 1) As String
        Dim odds(data.Rows.Count - 1) As Double
        Dim lstake(data.Rows.Count - 1) As Double
        Dim multiple(data.Rows.Count - 1) As Double
        Dim ourresult(data.Rows.Count - 1) As String
        Dim lprofit(data.Rows.Count - 1) As Double
        Dim profitrunning(data.Rows.Count - 1) As Double
        Dim cprofit(data.Rows.Count - 1) As Double
        Dim flag(data.Rows.Count - 1) As String

        Dim counter As Integer = 0

        For Each r As DataRow In data.Rows

            ' Columns are read by name and converted on assignment, so each must exist and hold a
            ' value convertible to the array's type.
            betdate(counter) = r("Date")
            racedetail(counter) = r("RaceDets")
            betref(counter) = r("BetRef")
            marketid(counter) = r("MarketID")
            selection(counter) = r("Selection")
            odds(counter) = r("Odds")
            ourresult(counter) = r("Result")

            lprofit(counter) = 0
            ' Stake and Multiple record the position before this bet's result moves it; Multiple
            ' is the 1-based series step.
            lstake(counter) = nextstake
            multiple(counter) = seriesplace + 1


            ' Only these two results count as wins; every other result, including Awaits, takes
            ' the losing branch.
            If ourresult(counter) = "Won" Or ourresult(counter) = "Assume Won" Then

                Dim profit As Double

                ' Winning profit is net of stake, less commission when enabled: a stake of 30 at
                ' odds 3.0 gives 60, and comsystem 5 takes 3 off to leave 57.
                profit = Math.Round(nextstake * odds(counter) - nextstake, 2)

                If settings.comswitchsystem = True Then profit = Math.Round(profit - profit / 100 * settings.comsystem, 2)

                lprofit(counter) = profit
                wins = wins + 1
                ' returnsum is the profit of the current pass through the series; S.Profit shows
                ' it, and it is cleared whenever the series restarts.
                returnsum = Math.Round(returnsum + lprofit(counter), 2)
                seriesplace = returnxyz(seriesplace, settings.xyznormalv, True, odds(counter), settings)
                ' The target test comes first, so a win that reaches the target is flagged Target
                ' even if the new position is also out of range.
                If settings.xyzresettargetv = True And returnsum >= totaltarget Then
                    seriesplace = 0
                    flag(counter) = "Target"
                    profitrunning(counter) = returnsum
                    returnsum = 0
                ElseIf seriesplace < 0 Then
                    seriesplace = 0
                    profitrunning(counter) = returnsum
                    returnsum = 0
                ElseIf seriesplace >= seriesendplace Then
                    seriesplace = 0
                    flag(counter) = "Stop Loss"
                    profitrunning(counter) = returnsum
                    returnsum = 0
                Else


                    flag(counter) = ""
                    profitrunning(counter) = returnsum
                End If

            Else

                ' A loss costs the whole stake; commission applies only to wins.
                lprofit(counter) = -nextstake
                returnsum = Math.Round(returnsum + lprofit(counter), 2)
                seriesplace = returnxyz(seriesplace, settings.xyznormalv, False, odds(counter), settings)
                If seriesplace < 0 Then
                    seriesplace = 0
                    profitrunning(counter) = returnsum
                    returnsum = 0
                ElseIf seriesplace >= seriesendplace Then
                    seriesplace = 0
                    flag(counter) = "Stop Loss"
                    profitrunning(counter) = returnsum
                    returnsum = 0
                Else

                    flag(counter) = ""
                    profitrunning(counter) = returnsum
                End If

            End If

            betnumber = betnumber + 1
            cumprofit = Math.Round(cumprofit + lprofit(counter), 2)
            cprofit(counter) = Math.Round(cumprofit, 2)

            ' With xyzlink on, each restart at position 0 rebases the bank on the current balance
            ' so later stakes and the target scale with it; a balance of 1100 with xyztargetv 10
            ' gives a target of 110. When target resets are on, the rebase also needs returnsum to
            ' be 0, which holds right after any restart.
            If settings.xyzlink = True And seriesplace = 0 Then
                If settings.xyzresettargetv = True Then
                    If returnsum = 0 Then
                        thebank = cprofit(counter)
                        totaltarget = Math.Round(thebank / 100 * settings.xyztargetv, 2)
                    End If
                Else
                    thebank = cprofit(counter)
                    totaltarget = Math.Round(thebank / 100 * settings.xyztargetv, 2)
                End If
            End If

            ' If computing the stake throws, the next stake falls back to 0.
            Try

                Dim thestake As Double = thebank / 100 * settings.xyzper

                thestakexx = Math.Round(xyzseries(seriesplace) * thestake, 2)

            Catch

                thestakexx = 0

            End Try

            ' nextstake is the stake for the following row; after the last row it is the stake
            ' reported for the next bet.
            nextstake = thestakexx

            Dim rowouter As DataRow

            rowouter = outputdt.NewRow()

            ' No. is 1-based, matching the row numbering the stored session start uses below.
            rowouter("No.") = counter + 1
            rowouter("Date") = betdate(counter)
            rowouter("System") = system
            rowouter("Race Dets") = racedetail(counter)
            rowouter("Selection") = selection(counter)
            rowouter("Bet Ref") = betref(counter)
            rowouter("MarketID") = marketid(counter)
            rowouter("Odds") = odds(counter)
            rowouter("Stake") = lstake(counter)
            rowouter("Multiple") = multiple(counter)
            rowouter("Result") = ourresult(counter)
            rowouter("Profit") = lprofit(counter)
            rowouter("S.Profit") = profitrunning(counter)
            rowouter("C.Profit") = cprofit(counter)
            rowouter("Flag") = flag(counter)

            outputdt.Rows.Add(rowouter)

            counter = counter + 1

        Next

        ' A final row still awaiting its result reports a next stake of 0.
        If ourresult(counter - 1) = "Awaits" Then
            outputdt.ExtendedProperties.Add("nextstake", 0)
        Else
            outputdt.ExtendedProperties.Add("nextstake", thestakexx)
        End If


        ' betnumber is at least 1 here because empty input returned earlier; 3 wins in 8 bets
        ' gives 37.5.
        Dim strikerate As Double = Math.Round(100 / betnumber * wins, 2)

        outputdt.ExtendedProperties.Add("totalbets", betnumber)
        outputdt.ExtendedProperties.Add("strikerate", strikerate)
        outputdt.ExtendedProperties.Add("cprofit", cumprofit)
        ' The key xyzstart carries the series position reached after the last row.
        outputdt.ExtendedProperties.Add("xyzstart", seriesplace)

        Dim systembets As Integer = 0
        Dim systemsessionstrike As Double = 0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0

        ' Outside live mode the session properties below are still added, all as zero.
        If live = False Then

        Else

            Dim sessionstart As Integer

            sessionstart = 0

            ' The stored start is a 1-based row number per named system; a name not listed here
            ' leaves it 0.
            If system = "System1" Then sessionstart = system1start
            If system = "System2" Then sessionstart = system2start
            If system = "System3" Then sessionstart = system3start
            If system = "System4" Then sessionstart = system4start
            If system = "System5" Then sessionstart = system5start
            If system = "System6" Then sessionstart = system6start
            If system = "System7" Then sessionstart = system7start
            If system = "System8" Then sessionstart = system8start

            ' A stored start more than one row past the end is moved back to the row after the
            ' last bet and written back to the system's start.
            If cprofit.Length < sessionstart - 1 Then
                ' With 10 bets and a stored start of 13, the test 10 < 12 holds, the start becomes
                ' 11 and the loop below runs from index 10 to 9, so no row is counted.
                sessionstart = cprofit.Length + 1
                If system = "System1" Then system1start = sessionstart
                If system = "System2" Then system2start = sessionstart
                If system = "System3" Then system3start = sessionstart
                If system = "System4" Then system4start = sessionstart
                If system = "System5" Then system5start = sessionstart
                If system = "System6" Then system6start = sessionstart
                If system = "System7" Then system7start = sessionstart
                If system = "System8" Then system8start = sessionstart
            End If

            ' Rows from the session start to the last row are tallied; Awaits rows add to the bet
            ' count but not to the flag totals or profit.
            For i As Integer = sessionstart - 1 To counter - 1

                'count current live sessions

                If ourresult(i) = "Awaits" Then

                Else

                    ' Target and Stop Loss flags are counted only on settled rows, giving the
                    ' passes completed and stopped within the session.
                    If flag(i) = "Stop Loss" Then systemsessionstop = systemsessionstop + 1
                    If flag(i) = "Target" Then systemsessioncount = systemsessioncount + 1


                End If

                systembets = systembets + 1

                If ourresult(i) = "Won" Or ourresult(i) = "Assume Won" Then
                    systemsessionwinners = systemsessionwinners + 1
                End If

                ' Win and loss streaks reset each other, and results that are neither, such as
                ' Awaits, leave both unchanged, so the final values are the streaks ending at the
                ' last settled row.
                If ourresult(i) = "Won" Or ourresult(i) = "Assume Won" Then
                    systemsessionwinrow = systemsessionwinrow + 1
                    systemsessionloserow = 0
                ElseIf ourresult(i) = "Lost" Or ourresult(i) = "Assume Lost" Then
                    systemsessionloserow = systemsessionloserow + 1
                    systemsessionwinrow = 0
                End If

                If ourresult(i) = "Awaits" Then

                Else
                    systemprofit = Math.Round(systemprofit + lprofit(i), 2)
                End If

            Next

            ' Profit at session start is the balance just before the session's first row: for a
            ' start of 5 that is cprofit(3), the fourth row's balance, and for a start of 1 it is
            ' the opening bank.
            If sessionstart = 1 Then systemprofitatstart = Math.Round(cumprofitstart, 2) Else systemprofitatstart = Math.Round(cprofit(sessionstart - 2), 2)

            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                ' The session strike rate divides by all session rows, including any still
                ' awaiting a result.
                systemsessionstrike = Math.Round(100 / systembets * systemsessionwinners, 2)
            End If

        End If

        outputdt.ExtendedProperties.Add("systembets", systembets)
        outputdt.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        outputdt.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        outputdt.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        outputdt.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        outputdt.ExtendedProperties.Add("systemprofit", systemprofit)
        outputdt.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        outputdt.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        outputdt.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return outputdt

    End Function

    ''' <summary>
    ''' Resizes xyzseries to settings.xyzseq entries and fills them in order from xyz1 upward, so
    ''' xyzseq 5 uses xyz1 to xyz5. Only twenty values exist, so entries past index 19 stay 0.
    ''' runbackxyz reads element 0 straight after this call, so xyzseq must be at least 1.
    ''' </summary>
    Public Sub buildxyzarray(ByVal settings As stakingvar)

        Dim arrayend As Integer = settings.xyzseq - 1

        ReDim xyzseries(arrayend)

        If 0 <= arrayend Then xyzseries(0) = settings.xyz1
        If 1 <= arrayend Then xyzseries(1) = settings.xyz2
        If 2 <= arrayend Then xyzseries(2) = settings.xyz3
        If 3 <= arrayend Then xyzseries(3) = settings.xyz4
        If 4 <= arrayend Then xyzseries(4) = settings.xyz5
        If 5 <= arrayend Then xyzseries(5) = settings.xyz6
        If 6 <= arrayend Then xyzseries(6) = settings.xyz7
        If 7 <= arrayend Then xyzseries(7) = settings.xyz8
        If 8 <= arrayend Then xyzseries(8) = settings.xyz9
        If 9 <= arrayend Then xyzseries(9) = settings.xyz10
        If 10 <= arrayend Then xyzseries(10) = settings.xyz11
        If 11 <= arrayend Then xyzseries(11) = settings.xyz12
        If 12 <= arrayend Then xyzseries(12) = settings.xyz13
        If 13 <= arrayend Then xyzseries(13) = settings.xyz14
        If 14 <= arrayend Then xyzseries(14) = settings.xyz15
        If 15 <= arrayend Then xyzseries(15) = settings.xyz16
        If 16 <= arrayend Then xyzseries(16) = settings.xyz17
        If 17 <= arrayend Then xyzseries(17) = settings.xyz18
        If 18 <= arrayend Then xyzseries(18) = settings.xyz19
        If 19 <= arrayend Then xyzseries(19) = settings.xyz20

    End Sub

    ''' <summary>
    ''' Returns the series position after a bet. Every move code maps the same way: 0, 1 and 2 step
    ''' forward one, two or three places; 3, 4 and 5 step back one, two or three; 6 stays; 7 returns
    ''' to 0; any other code leaves the position as it was. The result is not clamped, so it may be
    ''' negative or past the series end, and runbackxyz handles both cases.
    ''' </summary>
    Public Function returnxyz(ByVal seriesplace As Integer, ByVal normal As Boolean, ByVal win As Boolean, ByVal odds As Double, ByVal settings As stakingvar) As Integer

        If win = True Then

            ' In normal mode a win uses xyzwin, whatever the odds.
            If settings.xyznormalv Then

                If settings.xyzwin = 0 Then


                    seriesplace = seriesplace + 1

                ElseIf settings.xyzwin = 1 Then

                    seriesplace = seriesplace + 2

                ElseIf settings.xyzwin = 2 Then

                    seriesplace = seriesplace + 3

                ElseIf settings.xyzwin = 3 Then

                    seriesplace = seriesplace - 1

                ElseIf settings.xyzwin = 4 Then

                    seriesplace = seriesplace - 2

                ElseIf settings.xyzwin = 5 Then

                    seriesplace = seriesplace - 3

                ElseIf settings.xyzwin = 6 Then

                    seriesplace = seriesplace

                ElseIf settings.xyzwin = 7 Then

                    seriesplace = 0

                End If

            Else

                ' Otherwise a win picks its move code by odds band: below xyzodds1v, below
                ' xyzodds2v, or anything higher. With bands of 2.0 and 4.0, odds of 3.5 use
                ' xyzoddsdo2v. If xyzodds1v is not below xyzodds2v, the middle band is never
                ' reached.
                If odds < settings.xyzodds1v Then

                    If settings.xyzoddsdo1v = 0 Then

                        seriesplace = seriesplace + 1

                    ElseIf settings.xyzoddsdo1v = 1 Then

                        seriesplace = seriesplace + 2

                    ElseIf settings.xyzoddsdo1v = 2 Then

                        seriesplace = seriesplace + 3

                    ElseIf settings.xyzoddsdo1v = 3 Then

                        seriesplace = seriesplace - 1

                    ElseIf settings.xyzoddsdo1v = 4 Then

                        seriesplace = seriesplace - 2

                    ElseIf settings.xyzoddsdo1v = 5 Then

                        seriesplace = seriesplace - 3

                    ElseIf settings.xyzoddsdo1v = 6 Then

                        seriesplace = seriesplace

                    ElseIf settings.xyzoddsdo1v = 7 Then

                        seriesplace = 0

                    End If

                ElseIf odds < settings.xyzodds2v Then

                    If settings.xyzoddsdo2v = 0 Then

                        seriesplace = seriesplace + 1

                    ElseIf settings.xyzoddsdo2v = 1 Then

                        seriesplace = seriesplace + 2

                    ElseIf settings.xyzoddsdo2v = 2 Then

                        seriesplace = seriesplace + 3

                    ElseIf settings.xyzoddsdo2v = 3 Then

                        seriesplace = seriesplace - 1

                    ElseIf settings.xyzoddsdo2v = 4 Then

                        seriesplace = seriesplace - 2

                    ElseIf settings.xyzoddsdo2v = 5 Then

                        seriesplace = seriesplace - 3

                    ElseIf settings.xyzoddsdo2v = 6 Then

                        seriesplace = seriesplace

                    ElseIf settings.xyzoddsdo2v = 7 Then

                        seriesplace = 0

                    End If

                Else

                    If settings.xyzoddsdo3v = 0 Then

                        seriesplace = seriesplace + 1

                    ElseIf settings.xyzoddsdo3v = 1 Then

                        seriesplace = seriesplace + 2

                    ElseIf settings.xyzoddsdo3v = 2 Then

                        seriesplace = seriesplace + 3

                    ElseIf settings.xyzoddsdo3v = 3 Then

                        seriesplace = seriesplace - 1

                    ElseIf settings.xyzoddsdo3v = 4 Then

                        seriesplace = seriesplace - 2

                    ElseIf settings.xyzoddsdo3v = 5 Then

                        seriesplace = seriesplace - 3

                    ElseIf settings.xyzoddsdo3v = 6 Then

                        seriesplace = seriesplace

                    ElseIf settings.xyzoddsdo3v = 7 Then

                        seriesplace = 0

                    End If

                End If

            End If

        Else


            ' In normal mode a loss uses xyzlose.
            If settings.xyznormalv Then

                If settings.xyzlose = 0 Then

                    seriesplace = seriesplace + 1


                ElseIf settings.xyzlose = 1 Then

                    seriesplace = seriesplace + 2

                ElseIf settings.xyzlose = 2 Then

                    seriesplace = seriesplace + 3

                ElseIf settings.xyzlose = 3 Then

                    seriesplace = seriesplace - 1

                ElseIf settings.xyzlose = 4 Then

                    seriesplace = seriesplace - 2

                ElseIf settings.xyzlose = 5 Then

                    seriesplace = seriesplace - 3

                ElseIf settings.xyzlose = 6 Then

                    seriesplace = seriesplace

                ElseIf settings.xyzlose = 7 Then

                    seriesplace = 0

                End If

            Else

                ' In odds mode a loss uses the single code xyzoddsdolosev regardless of the odds.
                If settings.xyzoddsdolosev = 0 Then

                    seriesplace = seriesplace + 1

                ElseIf settings.xyzoddsdolosev = 1 Then

                    seriesplace = seriesplace + 2

                ElseIf settings.xyzoddsdolosev = 2 Then

                    seriesplace = seriesplace + 3

                ElseIf settings.xyzoddsdolosev = 3 Then

                    seriesplace = seriesplace - 1

                ElseIf settings.xyzoddsdolosev = 4 Then

                    seriesplace = seriesplace - 2

                ElseIf settings.xyzoddsdolosev = 5 Then

                    seriesplace = seriesplace - 3

                ElseIf settings.xyzoddsdolosev = 6 Then

                    seriesplace = seriesplace

                ElseIf settings.xyzoddsdolosev = 7 Then

                    seriesplace = 0

                End If

            End If

        End If

        Return seriesplace

    End Function

End Module
