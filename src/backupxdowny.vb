''' <summary>
''' Replays a list of bets for one named system under a progressive staking plan and returns them as
''' a result table with stake, profit and running bank on each row. Each row's stake is computed at
''' the end of the previous iteration. A multiplier is stepped up or down after a win or a loss,
''' judged per bet or per day, and reset to 1 whenever it leaves the range 1 to infmax. The
''' multiplier is then applied to a percentage of either the starting bank or the running bank.
''' Summary figures are attached as extended properties of the returned table. In live mode it
''' reads, and may rewrite, the shared session start variables system1start to system8start, and
''' derives session totals from the rows from that start onward.
''' </summary>
Module backupxdowny
    ''' <summary>
    ''' The input table needs Date, RaceDets, BetRef, MarketID, Selection, Odds and Result columns
    ''' with non-null values. "Won" and "Assume Won" count as winners; every other result, "Awaits"
    ''' included, is booked as a loss of the stake in the running figures.
    ''' </summary>
    Public Function runbackupxdowny(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean) As DataTable
        If live = True Then
            Call resetsessionstats(system)
        End If

        ' One output row per input bet, in input order, with the running bank in C.Profit and the
        ' day marker in Flag; summary figures go into ExtendedProperties, not rows.
        Dim setqtable As New DataTable
        setqtable.Columns.Clear()
        setqtable.Rows.Clear()
        setqtable.Columns.Add("No.", GetType(Integer))
        setqtable.Columns.Add("Date", GetType(DateTime))
        setqtable.Columns.Add("System", GetType(String))
        setqtable.Columns.Add("Race Dets", GetType(String))
        setqtable.Columns.Add("Selection", GetType(String))
        setqtable.Columns.Add("Bet Ref", GetType(String))
        setqtable.Columns.Add("MarketID", GetType(String))
        setqtable.Columns.Add("Odds", GetType(Double))
        setqtable.Columns.Add("Stake", GetType(Double))
        setqtable.Columns.Add("Multiple", GetType(Double))
        setqtable.Columns.Add("Result", GetType(String))
        setqtable.Columns.Add("Profit", GetType(Double))
        setqtable.Columns.Add("C.Profit", GetType(Double))
        setqtable.Columns.Add("Flag", GetType(String))

        Dim Newstake As Double = 0
        Dim Nextstake As Double = 0
        ' Currprofit starts at the starting bank rather than zero, so C.Profit holds a running
        ' balance; e.g. a bank of 100 after a loss of 5 shows 95.
        Dim Currprofit As Double = Math.Round(settings.infinitestartbank, 2)
        Dim profitatstart As Single = Currprofit
        Dim systembets As Integer = 0
        Dim systemwinners As Integer = 0
        ' systemprofit accumulates profit since the last multiplier step and is zeroed at each
        ' step, so in daily mode it holds the day's profit that decides winflag.
        Dim systemprofit As Double = 0
        Dim Currmulti As Single = 1
        ' This is the bank the next stake is a percentage of. It changes only at a step, to the
        ' running bank or back to the starting bank depending on inflinkswitch.
        Dim currentbank As Single = settings.infinitestartbank

        If settings.upxinteger = False Then
            ' Int is applied after the percentage here, as in the later stake formula.
            ' For example, a bank of 250 at 2 gives Int(5) = 5 here, and the later formula
            ' gives Int(5) = 5 times the multiplier.
            Newstake = Math.Round(Int(settings.infinitestartbank / 100 * settings.infinitepercent), 2)
            If Newstake < 1 Then Newstake = 1
        Else
            ' Without truncation the stake is only rounded to two places, with no minimum of 1, so
            ' a bank of 30 at 2 percent gives 0.6.
            Newstake = Math.Round(settings.infinitestartbank / 100 * settings.infinitepercent, 2)
        End If

        ' Lastelement is -1 for an empty input, which takes the short branch at the end with only
        ' the opening stake and zero totals.
        Dim Lastelement As Integer = data.Rows.Count - 1

        If Lastelement <> -1 Then

            ' The last row is tested for a day end against this time: the current clock shifted by
            ' profilesettings1.grussgmt hours.
            Dim rundate As DateTime = Date.Now
            rundate = rundate.AddHours(profilesettings1.grussgmt)

            Dim Betdate(Lastelement) As DateTime
            Dim BetRef(Lastelement) As String
            Dim Racedets(Lastelement) As String
            Dim Selection(Lastelement) As String
            Dim marketid(Lastelement) As String
            Dim odds(Lastelement) As Double
            Dim stake(Lastelement) As Double
            Dim multiple(Lastelement) As Double
            Dim Result(Lastelement) As String

            Dim Profit(Lastelement) As Double
            Dim Cumprofit(Lastelement) As Double
            Dim datel(Lastelement) As String
            ' pprofit is a String array, so the rounded accumulated profit is stored as text and
            ' converted back to a number in the comparisons with zero below.
            Dim pprofit(Lastelement) As String

            Dim AA As Integer = 0
            For Each dataRow As DataRow In data.Rows
                Betdate(AA) = dataRow("Date")
                Racedets(AA) = dataRow("RaceDets")
                BetRef(AA) = dataRow("BetRef")
                marketid(AA) = dataRow("MarketID")
                Selection(AA) = dataRow("Selection")
                odds(AA) = dataRow("Odds")
                Result(AA) = dataRow("Result")

                Profit(AA) = 0
                ' The stake recorded and settled for this row was computed at the end of the
                ' previous iteration, or is the opening stake for the first row.
                stake(AA) = Math.Round(Newstake, 2)
                multiple(AA) = Math.Round(Currmulti, 2)

                If Result(AA) = "Won" Or Result(AA) = "Assume Won" Then
                    ' Winning profit is stake times odds less stake, then reduced by the
                    ' commission percentage; e.g. a stake of 5 at odds 3.2 gives 11, and 5 percent
                    ' commission leaves 10.45.
                    Dim xx As Double = Math.Round((Newstake * odds(AA)) - Newstake, 2)
                    If settings.comswitchsystem = True Then
                        xx = Math.Round(xx - ((xx / 100) * settings.comsystem), 2)
                    End If
                    Profit(AA) = xx

                    systemwinners = systemwinners + 1
                    systemprofit = systemprofit + xx
                Else
                    Profit(AA) = -Newstake
                    systemprofit = systemprofit - Newstake
                End If
                systembets = systembets + 1
                ' The running bank is kept per row so the step logic and the session start figure
                ' can read it back by index.
                Currprofit = Math.Round(Currprofit + Profit(AA), 2)
                Cumprofit(AA) = Math.Round(Currprofit, 2)
                pprofit(AA) = Math.Round(systemprofit, 2)

                Dim rdate As Date
                Dim rundate2 As Date
                rdate = Betdate(AA)
                ' A row ends a day when the next row falls on a later calendar date, compared by
                ' date only; e.g. Monday 23:50 followed by Tuesday 00:10 marks the Monday row "New
                ' Day".
                If AA < Lastelement Then
                    rundate2 = data.Rows(AA + 1)("Date")
                    If rundate2.Date > rdate.Date Then
                        datel(AA) = "New Day"
                    End If
                Else
                    If rundate.Date > rdate.Date Then
                        datel(AA) = "New Day"
                    End If
                End If

                Dim newdayflag As Boolean = False
                ' With infday set, the multiplier moves only on the last row of each day;
                ' otherwise every row is a step point.
                If settings.infday = True Then
                    If datel(AA) = "New Day" Then
                        newdayflag = True
                    Else
                        newdayflag = False
                    End If
                Else
                    newdayflag = True
                End If

                Dim winflag As Boolean = False

                ' In daily mode, win or loss is judged on the accumulated profit being above zero;
                ' otherwise it is judged on this row's own result.
                If settings.infday = True And pprofit(AA) > 0 Then
                    winflag = True
                ElseIf settings.infday = True And pprofit(AA) <= 0 Then
                    winflag = False
                ElseIf Result(AA) = "Won" Or Result(AA) = "Assume Won" Then
                    winflag = True
                Else
                    winflag = False
                End If

                ' At a win step, infwindo of 1 adds the points and any other value subtracts them;
                ' e.g. from 1 with 0.5 points and infmax 3 the multiplier goes 1.5, 2, 2.5, 3,
                ' then 3.5 exceeds the cap and drops back to 1.
                If newdayflag = True And winflag = True Then
                    If settings.infwindo = 1 Then
                        Currmulti = Math.Round(Currmulti + settings.infwindopoints, 2)
                    Else
                        Currmulti = Math.Round(Currmulti - settings.infwindopoints, 2)
                        If Currmulti <= 0 Then
                            Currmulti = 1
                        End If
                    End If

                    ' Lowering from 1 by 0.5 gives 0.5, which the zero check above leaves alone,
                    ' so this range check resets it to 1.
                    If Currmulti > settings.infmax Or Currmulti < 1 Then
                        Currmulti = 1
                    End If

                    ' Zeroing starts a new accumulation period. The bank is rebased to this row's
                    ' running bank when inflinkswitch is on, or to the starting bank when it is
                    ' off.
                    systemprofit = 0
                    If settings.inflinkswitch = True Then
                        currentbank = Cumprofit(AA)
                    Else
                        currentbank = settings.infinitestartbank
                    End If

                ElseIf newdayflag = True And winflag = False Then
                    ' Loss steps mirror win steps, using inflosedo and inflosedopoints, with the
                    ' same resets to 1.
                    If settings.inflosedo = 1 Then
                        Currmulti = Math.Round(Currmulti + settings.inflosedopoints, 2)
                    Else
                        Currmulti = Math.Round(Currmulti - settings.inflosedopoints, 2)
                        If Currmulti <= 0 Then
                            Currmulti = 1
                        End If
                    End If

                    If Currmulti > settings.infmax Or Currmulti < 1 Then
                        Currmulti = 1
                    End If

                    systemprofit = 0
                    If settings.inflinkswitch = True Then
                        currentbank = Cumprofit(AA)
                    Else
                        currentbank = settings.infinitestartbank
                    End If
                Else
                    ' Between daily steps the multiplier and bank stay unchanged, so every bet
                    ' within a day gets the same stake.
                    Currmulti = Currmulti
                End If

                Try
                    ' In integer mode only the bank percentage is truncated, not the product with
                    ' the multiplier. At 2 percent and multiplier 1.5, a bank of 260 gives
                    ' Int(5.2) times 1.5, which is 7.5, while rounding mode gives 7.8.
                    If settings.inflinkswitch = True Then
                        If settings.upxinteger = False Then
                            Nextstake = (Int(currentbank / 100 * settings.infinitepercent) * Currmulti)
                            If Nextstake < 1 Then Nextstake = 1
                        Else
                            Nextstake = Math.Round(currentbank / 100 * settings.infinitepercent * Currmulti, 2)
                        End If
                    Else
                        If settings.upxinteger = False Then
                            Nextstake = (Int(settings.infinitestartbank / 100 * settings.infinitepercent) * Currmulti)
                            If Nextstake < 1 Then Nextstake = 1
                        Else
                            Nextstake = Math.Round(settings.infinitestartbank / 100 * settings.infinitepercent * Currmulti, 2)
                        End If
                    End If
                Catch
                    ' Any exception in the stake calculation leaves a next stake of 0.
                    Nextstake = 0
                End Try

                Newstake = Nextstake

                Dim newRow As DataRow = setqtable.NewRow()
                newRow("No.") = AA + 1
                newRow("Date") = Betdate(AA)
                newRow("System") = system
                newRow("Race Dets") = Racedets(AA)
                newRow("Selection") = Selection(AA)
                newRow("Bet Ref") = BetRef(AA)
                newRow("MarketID") = marketid(AA)
                newRow("Odds") = odds(AA)
                newRow("Stake") = stake(AA)
                newRow("Multiple") = multiple(AA)
                newRow("Result") = Result(AA)
                newRow("Profit") = Profit(AA)
                newRow("C.Profit") = Cumprofit(AA)
                newRow("Flag") = datel(AA)
                setqtable.Rows.Add(newRow)
                AA = AA + 1
            Next

            ' AA now equals the row count, so AA - 1 is the last row; if that bet is pending,
            ' nextstake is reported as 0 instead of the computed value.
            If Result(AA - 1) = "Awaits" Then
                setqtable.ExtendedProperties.Add("nextstake", 0)
            Else
                setqtable.ExtendedProperties.Add("nextstake", Nextstake)
            End If

            ' The strike rate counts winners as a percentage of all rows, pending ones included;
            ' e.g. 3 winners in 12 rows gives 25. systembets is at least 1 in this branch.
            Dim strikerate As Double = Math.Round(100 / systembets * systemwinners, 2)

            setqtable.ExtendedProperties.Add("totalbets", systembets)
            setqtable.ExtendedProperties.Add("strikerate", strikerate)
            setqtable.ExtendedProperties.Add("cprofit", Currprofit)

            ' Session figures stay at zero unless live is set, but the same properties are added
            ' either way.
            Dim systembets2 As Integer = 0
            Dim systemsessionstrike As Double = 0
            Dim systemsessioncount As Integer = 0
            Dim systemsessionstop As Integer = 0
            Dim systemsessionwinners As Integer = 0
            Dim systemprofit2 As Double = 0
            Dim systemprofitatstart As Double = 0
            Dim systemsessionwinrow As Integer = 0
            Dim systemsessionloserow As Integer = 0

            If live = True Then

                Dim tststart As Integer = 0
                ' The stored start is a 1-based row number per system name; a name outside System1
                ' to System8 leaves it at 0.
                If system = "System1" Then
                    tststart = system1start
                End If
                If system = "System2" Then
                    tststart = system2start
                End If
                If system = "System3" Then
                    tststart = system3start
                End If
                If system = "System4" Then
                    tststart = system4start
                End If
                If system = "System5" Then
                    tststart = system5start
                End If
                If system = "System6" Then
                    tststart = system6start
                End If
                If system = "System7" Then
                    tststart = system7start
                End If
                If system = "System8" Then
                    tststart = system8start
                End If

                ' If the table has shrunk below the stored session start, the start moves back to
                ' just past the last row and is saved for this system.
                If Cumprofit.Length < tststart - 1 Then
                    ' For example, with 10 rows and a stored start of 15 the start becomes 11, so
                    ' the session loop below covers no rows.
                    tststart = Cumprofit.Length + 1
                    If system = "System1" Then
                        system1start = tststart
                    End If
                    If system = "System2" Then
                        system2start = tststart
                    End If
                    If system = "System3" Then
                        system3start = tststart
                    End If
                    If system = "System4" Then
                        system4start = tststart
                    End If
                    If system = "System5" Then
                        system5start = tststart
                    End If
                    If system = "System6" Then
                        system6start = tststart
                    End If
                    If system = "System7" Then
                        system7start = tststart
                    End If
                    If system = "System8" Then
                        system8start = tststart
                    End If
                End If

                For x = tststart - 1 To AA - 1

                    If Result(x) = "Awaits" Then
                    Else
                        If datel(x) = "Stop Loss" Then
                            systemsessionstop = systemsessionstop + 1
                        End If

                        If datel(x) = "Target" Then
                            systemsessioncount = systemsessioncount + 1
                        End If
                    End If

                    ' Every session row counts as a bet, pending ones included, while the profit
                    ' total below sums only settled rows.
                    systembets2 = systembets2 + 1

                    If Result(x) = "Won" Or Result(x) = "Assume Won" Then
                        systemsessionwinners = systemsessionwinners + 1
                    End If

                    ' The streaks describe the run at the end of the session: a win clears the
                    ' losing run, a loss clears the winning run, and any other result such as
                    ' "Awaits" leaves both unchanged.
                    If Result(x) = "Won" Or Result(x) = "Assume Won" Then
                        systemsessionwinrow = systemsessionwinrow + 1
                        systemsessionloserow = 0
                    ElseIf Result(x) = "Lost" Or Result(x) = "Assume Lost" Then
                        systemsessionloserow = systemsessionloserow + 1
                        systemsessionwinrow = 0
                    End If

                    If Result(x) <> "Awaits" Then
                        systemprofit2 = Math.Round(systemprofit2 + Profit(x), 2)
                    End If
                Next

                ' The bank before the session's first row is the starting bank when the session
                ' starts at row 1. Otherwise it is the running bank after the preceding row; e.g.
                ' a start of 4 reads Cumprofit(2), the third row.
                If tststart = 1 Then
                    systemprofitatstart = Math.Round(profitatstart, 2)
                Else
                    systemprofitatstart = Math.Round(Cumprofit(tststart - 2), 2)
                End If

                ' Testing winners first also avoids dividing by an empty session count, since an
                ' empty session has no winners.
                If systemsessionwinners = 0 Then
                    systemsessionstrike = 0
                Else
                    systemsessionstrike = Math.Round(100 / systembets2 * systemsessionwinners, 2)
                End If
            Else
            End If

            setqtable.ExtendedProperties.Add("systembets", systembets2)
            setqtable.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
            setqtable.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
            setqtable.ExtendedProperties.Add("systemsessionstop", systemsessionstop)

            setqtable.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
            setqtable.ExtendedProperties.Add("systemprofit", systemprofit2)
            setqtable.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)

            setqtable.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
            setqtable.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

            Return setqtable
        Else
            ' With no input rows only four properties are added, and none of the session
            ' properties; nextstake is the opening stake from the bank percentage.
            setqtable.ExtendedProperties.Add("nextstake", Newstake)
            setqtable.ExtendedProperties.Add("totalbets", 0)
            setqtable.ExtendedProperties.Add("strikerate", 0)
            setqtable.ExtendedProperties.Add("cprofit", Currprofit)
            Return setqtable
        End If

    End Function

End Module
