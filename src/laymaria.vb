''' <summary>
''' Replays a list of settled and pending bets through a percentage-of-bank staking plan and returns
''' them as a result table. Each bet's stake comes from an odds band and a share of a reference
''' bank. Its profit or loss follows from the result and from tags in the selection text, and the
''' running balance is carried forward. The reference bank is raised at day or bet-count boundaries
''' and cut after a deep drawdown. After the replay, the stake for a next bet at the supplied odds
''' is sized from the final reference bank. Totals, strike rate and, in live mode, session figures
''' are attached as extended properties, with the session beginning at a per-system start position
''' kept in the shared sessionresets state.
''' </summary>
Module laymaria
    ''' <summary>
    ''' Returns a 13-column table of the replayed bets. A newodds of zero means no upcoming bet and
    ''' yields a next stake of -10. When live, resetsessionstats is called for the system first and
    ''' the session properties are filled in; otherwise they are reported as zero.
    ''' </summary>
    Function runlaymaria(system As String, data As DataTable, settings As stakingvar, live As Boolean, newodds As Double) As DataTable
        If live = True Then
            resetsessionstats(system)
        End If
        Dim dt As New DataTable
        dt.Columns.Clear()
        dt.Rows.Clear()
        dt.Columns.Add("No.", GetType(Integer)) '=1
        dt.Columns.Add("Date", GetType(Date)) '=2
        dt.Columns.Add("System", GetType(String)) '=3
        dt.Columns.Add("Race Dets", GetType(String)) '=4
        dt.Columns.Add("Selection", GetType(String)) '=5
        dt.Columns.Add("Bet Ref", GetType(String)) '=6
        dt.Columns.Add("MarketID", GetType(String)) '=7
        dt.Columns.Add("Odds", GetType(Double)) '=8
        dt.Columns.Add("Stake", GetType(Double)) '=9
        dt.Columns.Add("Result", GetType(String)) '=10
        dt.Columns.Add("Profit", GetType(Double)) '=11
        dt.Columns.Add("C.Profit", GetType(Double)) '=12
        dt.Columns.Add("Flag", GetType(String)) '=13
        Dim nextstake As Double = 0
        Dim thisstake As Double = 0
        ' The starting bank, rounded to two decimals; cbank then tracks the actual balance bet by
        ' bet.
        Dim cbank As Double = Math.Round(settings.laymariabank, 2)
        'bank at start of system first bet / session
        Dim sc As Single = cbank
        Dim betcount As Integer = 0
        Dim wincount As Integer = 0
        'running bank incase of enhanced approach
        Dim rbank As Double = cbank
        ' The money put at risk, as a percentage of rbank chosen by odds band.
        Dim pstake As Double = 0
        ' Next-stake preview for the empty-data return only, since the value is recomputed after
        ' the replay loop.
        If newodds <> 0 Then
            ' Bands are checked lowest first, so laymarial1 to laymarial3 must ascend, and odds at
            ' or below a limit take that band's percentage of rbank. Odds above laymarial3 use
            ' bands 4 to 6 only when laymariabands is on, and odds above the last active band get
            ' a stake of zero. Example: rbank 1000 and odds 3.0 within band 1 with laymariap1 2
            ' gives pstake 20.
            If newodds <= settings.laymarial1 Then
                pstake = Math.Round(rbank / 100 * settings.laymariap1, 2)
            ElseIf newodds <= settings.laymarial2 Then
                pstake = Math.Round(rbank / 100 * settings.laymariap2, 2)
            ElseIf newodds <= settings.laymarial3 Then
                pstake = Math.Round(rbank / 100 * settings.laymariap3, 2)
            Else
                If settings.laymariabands = True Then
                    If newodds <= settings.laymarial4 Then
                        pstake = Math.Round(rbank / 100 * settings.laymariap4, 2)
                    ElseIf newodds <= settings.laymarial5 Then
                        pstake = Math.Round(rbank / 100 * settings.laymariap5, 2)
                    ElseIf newodds <= settings.laymarial6 Then
                        pstake = Math.Round(rbank / 100 * settings.laymariap6, 2)
                    ElseIf newodds > settings.laymarial6 Then
                        pstake = 0
                    End If
                Else
                    If newodds > settings.laymarial3 Then
                        pstake = 0
                    End If
                End If
            End If
            ' With laymarialiab on, pstake is the lay liability, so the stake is the liability
            ' divided by (odds - 1). From the example, 20 / (3.0 - 1) = 10, and a stake of 10 at
            ' 3.0 again risks 20.
            If settings.laymarialiab = True Then
                nextstake = Math.Round(pstake / (newodds - 1), 2)
            Else
                nextstake = Math.Round(pstake, 2)
            End If
        Else
            ' -10 marks that no odds were supplied.
            nextstake = -10
        End If
        ' With no bets, only these four properties are set; the session properties added further
        ' down are absent from this return.
        If data.Rows.Count - 1 = -1 Then
            dt.ExtendedProperties.Add("nextstake", nextstake)
            dt.ExtendedProperties.Add("totalbets", 0)
            dt.ExtendedProperties.Add("strikerate", 0)
            dt.ExtendedProperties.Add("cprofit", cbank)
            Return dt
        End If
        Dim counter As Integer

        ' Current time shifted by the profile's grussgmt hour offset, used to decide whether the
        ' last bet belongs to an earlier day.
        Dim ngmt As Date = DateTime.Now
        ngmt = ngmt.AddHours(profilesettings1.grussgmt)
        ' Parallel arrays indexed by row position, one slot per input row, kept so the session
        ' pass after the loop can reread each bet.
        Dim tdate(data.Rows.Count - 1) As Date
        Dim tbetref(data.Rows.Count - 1) As String
        Dim traceds(data.Rows.Count - 1) As String
        Dim tsel(data.Rows.Count - 1) As String
        Dim tmarket(data.Rows.Count - 1) As String
        Dim todds(data.Rows.Count - 1) As Double
        Dim tstake(data.Rows.Count - 1) As Double
        Dim tres(data.Rows.Count - 1) As String
        Dim tcashmade(data.Rows.Count - 1) As Double
        Dim trunbank(data.Rows.Count - 1) As Double
        Dim tflag(data.Rows.Count - 1) As String
        counter = 0
        ' Rows are replayed in table order, and each stake depends on rbank as the previous rows
        ' left it, so reordering the input changes every later stake.
        For Each row As DataRow In data.Rows
            'record data
            tdate(counter) = row("Date")
            traceds(counter) = row("RaceDets")
            tbetref(counter) = row("BetRef")
            tmarket(counter) = row("MarketID")
            tsel(counter) = row("Selection")
            todds(counter) = row("Odds")
            tres(counter) = row("Result")
            tcashmade(counter) = 0
            'get the next stake
            If todds(counter) <= settings.laymarial1 Then
                pstake = Math.Round(rbank / 100 * settings.laymariap1, 2)
            ElseIf todds(counter) <= settings.laymarial2 Then
                pstake = Math.Round(rbank / 100 * settings.laymariap2, 2)
            ElseIf todds(counter) <= settings.laymarial3 Then
                pstake = Math.Round(rbank / 100 * settings.laymariap3, 2)
            Else
                If settings.laymariabands = True Then
                    If todds(counter) <= settings.laymarial4 Then
                        pstake = Math.Round(rbank / 100 * settings.laymariap4, 2)
                    ElseIf todds(counter) <= settings.laymarial5 Then
                        pstake = Math.Round(rbank / 100 * settings.laymariap5, 2)
                    ElseIf todds(counter) <= settings.laymarial6 Then
                        pstake = Math.Round(rbank / 100 * settings.laymariap6, 2)
                    ElseIf todds(counter) > settings.laymarial6 Then
                        pstake = 0
                    End If
                Else
                    If todds(counter) > settings.laymarial3 Then
                        pstake = 0
                    End If
                End If
            End If
            If settings.laymarialiab = True Then
                nextstake = Math.Round(pstake / (todds(counter) - 1), 2)
            Else
                nextstake = Math.Round(pstake, 2)
            End If
            tstake(counter) = nextstake
            'get winnings
            If tres(counter) = "Won" Or tres(counter) = "Assume Won" Then
                Dim wamount As Double = 0
                ' Selections tagged #SBP, #SBE, #DP or #DS win stake × (odds - 1), as a back bet
                ' does; untagged selections are lays and win the stake itself. Example: a stake of
                ' 10 at 3.0 wins 20 when tagged and 10 when untagged.
                If InStr(tsel(counter), "#SBP") > 0 Then
                    wamount = Math.Round(((nextstake * todds(counter)) - nextstake), 2)
                ElseIf InStr(tsel(counter), "#SBE") > 0 Then
                    wamount = Math.Round(((nextstake * todds(counter)) - nextstake), 2)
                ElseIf InStr(tsel(counter), "#DP") > 0 Then
                    wamount = Math.Round(((nextstake * todds(counter)) - nextstake), 2)
                ElseIf InStr(tsel(counter), "#DS") > 0 Then
                    wamount = Math.Round(((nextstake * todds(counter)) - nextstake), 2)
                Else
                    wamount = Math.Round(nextstake, 2)
                End If
                ' Commission is taken from winnings only, as a percentage: 10 won with comsystem 5
                ' nets 9.5.
                If settings.comswitchsystem = True Then
                    wamount = Math.Round(wamount - ((wamount / 100) * settings.comsystem), 2)
                End If
                tcashmade(counter) = wamount
                wincount = wincount + 1
                'get loss
            Else
                Dim lamount As Double = 0
                ' Tagged and untagged losses both come to stake × (odds - 1). The lamount > 0
                ' check below flips the tagged, positive case, so every booked loss is zero or
                ' negative; 10 lost at 3.0 books -20.
                If InStr(tsel(counter), "#SBP") > 0 Then
                    lamount = Math.Round(((todds(counter) * nextstake) - nextstake), 2)
                ElseIf InStr(tsel(counter), "#SBE") > 0 Then
                    lamount = Math.Round(((todds(counter) * nextstake) - nextstake), 2)
                ElseIf InStr(tsel(counter), "#DP") > 0 Then
                    lamount = Math.Round(((todds(counter) * nextstake) - nextstake), 2)
                ElseIf InStr(tsel(counter), "#DS") > 0 Then
                    lamount = Math.Round(((todds(counter) * nextstake) - nextstake), 2)
                Else
                    lamount = -(Math.Round(((nextstake * todds(counter)) - nextstake), 2))
                End If
                If lamount > 0 Then
                    lamount = lamount * -1
                End If
                tcashmade(counter) = lamount
            End If
            betcount = betcount + 1
            ' cbank is the balance after this bet and is also stored per row as C.Profit.
            cbank = Math.Round(cbank + tcashmade(counter), 2)
            trunbank(counter) = Math.Round(cbank, 2)

            'new day for enhanced / existing
            Dim ds1 As Date = tdate(counter)
            ' A bet is flagged New Day when the next row's date is later, or, for the last row,
            ' when the offset current date is later. Only neighbouring rows are compared, so this
            ' relies on rows being sorted by date.
            If counter < data.Rows.Count - 1 Then
                Dim ds2 As Date = data.Rows(counter + 1)("Date")
                If ds2.Date > ds1.Date Then
                    tflag(counter) = "New Day"
                End If
            Else
                If ngmt.Date > ds1.Date Then
                    tflag(counter) = "New Day"
                End If
            End If
            ' In VB, And binds tighter than Or, so this reads as (New Day and laymarianewday) or
            ' every laymariadaysbets-th bet. At those points rbank can only rise to cbank, locking
            ' profit into later stakes.
            If tflag(counter) = "New Day" And settings.laymarianewday = True Or (counter + 1) Mod settings.laymariadaysbets = 0 Then
                If cbank > rbank Then
                    rbank = cbank
                End If
            End If
            ' Drawdown guard: once the balance falls below 65% of rbank, rbank drops to the
            ' balance. Example: rbank 1000 and cbank 640 gives rbank 640, so band percentages then
            ' apply to 640.
            If cbank < rbank / 100 * 65 Then
                rbank = cbank
            End If
            Dim newRow As DataRow = dt.NewRow
            newRow("No.") = counter + 1
            newRow("Date") = tdate(counter)
            newRow("System") = system
            newRow("Race Dets") = traceds(counter)
            newRow("Selection") = tsel(counter)
            newRow("Bet Ref") = tbetref(counter)
            newRow("MarketID") = tmarket(counter)
            newRow("Odds") = todds(counter)
            newRow("Stake") = tstake(counter)
            newRow("Result") = tres(counter)
            newRow("Profit") = tcashmade(counter)
            newRow("C.Profit") = trunbank(counter)
            newRow("Flag") = tflag(counter)
            dt.Rows.Add(newRow)
            counter = counter + 1
        Next
        ''''laymariabetsize get the next stake
        If newodds <> 0 Then
            If newodds <= settings.laymarial1 Then
                pstake = Math.Round(rbank / 100 * settings.laymariap1, 2)
            ElseIf newodds <= settings.laymarial2 Then
                pstake = Math.Round(rbank / 100 * settings.laymariap2, 2)
            ElseIf newodds <= settings.laymarial3 Then
                pstake = Math.Round(rbank / 100 * settings.laymariap3, 2)
            Else
                If settings.laymariabands = True Then
                    If newodds <= settings.laymarial4 Then
                        pstake = Math.Round(rbank / 100 * settings.laymariap4, 2)
                    ElseIf newodds <= settings.laymarial5 Then
                        pstake = Math.Round(rbank / 100 * settings.laymariap5, 2)
                    ElseIf newodds <= settings.laymarial6 Then
                        pstake = Math.Round(rbank / 100 * settings.laymariap6, 2)
                    ElseIf newodds > settings.laymarial6 Then
                        pstake = 0
                    End If
                Else
                    If newodds > settings.laymarial3 Then
                        pstake = 0
                    End If
                End If
            End If
            If settings.laymarialiab = True Then
                nextstake = Math.Round(pstake / (newodds - 1), 2)
            Else
                nextstake = Math.Round(pstake, 2)
            End If
        Else
            nextstake = -10
        End If
        thisstake = nextstake
        ' counter equals the row count here, so this tests the last bet; while it is still Awaits,
        ' the next stake is reported as 0.
        If tres(counter - 1) = "Awaits" Then
            dt.ExtendedProperties.Add("nextstake", 0)
        Else
            dt.ExtendedProperties.Add("nextstake", thisstake)
        End If
        ''total bets
        Dim strikerate As Double = Math.Round(100 / betcount * wincount, 2)
        dt.ExtendedProperties.Add("totalbets", betcount)
        dt.ExtendedProperties.Add("strikerate", strikerate)
        dt.ExtendedProperties.Add("cprofit", cbank)

        Dim nptcount As Integer = 0
        Dim npstrike1 As Double = 0
        Dim nptarget As Integer = 0
        Dim npstop As Integer = 0
        Dim npwin As Integer = 0
        Dim npprofit As Double = 0
        Dim npprofitst As Double = 0
        Dim npwins As Integer = 0
        Dim nplosses As Integer = 0
        ' Session figures cover bets from the stored 1-based start position for this system
        ' through the last bet.
        If live = True Then
            Dim place1 As Integer = 0
            ' A system name outside System1 to System8 leaves place1 at 0.
            If system = "System1" Then place1 = sessionresets.system1start
            If system = "System2" Then place1 = sessionresets.system2start
            If system = "System3" Then place1 = sessionresets.system3start
            If system = "System4" Then place1 = sessionresets.system4start
            If system = "System5" Then place1 = sessionresets.system5start
            If system = "System6" Then place1 = sessionresets.system6start
            If system = "System7" Then place1 = sessionresets.system7start
            If system = "System8" Then place1 = sessionresets.system8start
            ' A stored start more than one past the last bet is moved back to one past the last
            ' bet and saved back.
            If trunbank.Length < place1 - 1 Then
                ' Example: with 10 bets, a stored start of 15 becomes 11, which gives an empty
                ' session.
                place1 = trunbank.Length + 1
                If system = "System1" Then sessionresets.system1start = place1
                If system = "System2" Then sessionresets.system2start = place1
                If system = "System3" Then sessionresets.system3start = place1
                If system = "System4" Then sessionresets.system4start = place1
                If system = "System5" Then sessionresets.system5start = place1
                If system = "System6" Then sessionresets.system6start = place1
                If system = "System7" Then sessionresets.system7start = place1
                If system = "System8" Then sessionresets.system8start = place1
            End If
            'count data for session
            Dim count As Integer
            ' place1 is 1-based, so place1 - 1 is the index of the first session bet; a start of
            ' one past the last bet makes the loop run zero times.
            For count = place1 - 1 To counter - 1
                If tres(count) = "Awaits" Then
                    'nothing
                Else
                    ' Stop Loss and Target flags are tallied only for bets that are not pending.
                    If tflag(count) = "Stop Loss" Then
                        npstop = npstop + 1
                    End If
                    If tflag(count) = "Target" Then
                        nptarget = nptarget + 1
                    End If
                End If
                ' nptcount includes pending bets, so they lower the session strike rate, while
                ' npprofit below leaves them out.
                nptcount += 1
                If tres(count) = "Won" Or tres(count) = "Assume Won" Then npwin = npwin + 1
                ' npwins and nplosses hold the current streak lengths; each win or loss resets the
                ' other, and Awaits leaves both unchanged.
                If tres(count) = "Won" Or tres(count) = "Assume Won" Then
                    npwins = npwins + 1
                    nplosses = 0
                ElseIf tres(count) = "Lost" Or tres(count) = "Assume Lost" Then
                    nplosses = nplosses + 1
                    npwins = 0
                End If
                If tres(count) <> "Awaits" Then npprofit = Math.Round(npprofit + tcashmade(count), 2)
            Next
            ' Bank before the session: sc when it starts at the first bet, otherwise the balance
            ' after the bet just before it. For example, place1 4 reads trunbank(2), the balance
            ' after bet 3.
            If place1 = 1 Then
                npprofitst = Math.Round(sc, 2)
            Else
                npprofitst = Math.Round(trunbank(place1 - 2), 2)
            End If
            ' Zero wins gives 0 directly, which also covers an empty session where nptcount is 0.
            If npwin = 0 Then
                npstrike1 = 0
            Else
                npstrike1 = Math.Round(100 / nptcount * npwin, 2)
            End If
            'if not live
        Else

        End If

        ' When not live, every session property keeps its zero starting value; systemsessioncount
        ' carries the Target tally.
        dt.ExtendedProperties.Add("systembets", nptcount)
        dt.ExtendedProperties.Add("systemsessionstrike", npstrike1)
        dt.ExtendedProperties.Add("systemsessioncount", nptarget)
        dt.ExtendedProperties.Add("systemsessionstop", npstop)
        dt.ExtendedProperties.Add("systemsessionwinners", npwin)
        dt.ExtendedProperties.Add("systemprofit", npprofit)
        dt.ExtendedProperties.Add("systemprofitatstart", npprofitst)
        Return dt
    End Function

End Module
