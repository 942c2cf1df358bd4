''' <summary>
''' Replays a list of lay bets in order to rebuild a staking ledger. Each input row gets a stake
''' sized from the current bank, a profit or loss, a running bank and a day-change flag, all written
''' to a new DataTable. The single function runlaymixed walks the rows in sequence, so each stake
''' depends on the bank after every earlier bet and on when the staking options allow the sizes to
''' be recalculated. After the walk it prices a next bet at newodds from the final sizes and reports
''' totals as ExtendedProperties on the returned table. In live mode it also reads, and may rewrite,
''' the shared per-system session start rows and summarizes the bets from that row on.
''' </summary>
Module laymixed

    ''' <summary>
    ''' Expects data rows with Date, RaceDets, BetRef, MarketID, Selection, Odds and Result columns;
    ''' the New Day flag only makes sense when the rows are in date order. Pass newodds = 0 to mean
    ''' there is no upcoming bet; nextstake is then reported as -10.
    ''' </summary>
    Public Function runlaymixed(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean, ByVal newodds As Double) As DataTable
        'New output datatable
        If live = True Then
            ' Only in live mode, which is also the only mode in which the session summary near the
            ' end is built.
            resetsessionstats(system)
        End If

        Dim outputdatatable As New DataTable

        outputdatatable.Columns.Clear()
        outputdatatable.Rows.Clear()
        outputdatatable.Columns.Add("No.", GetType(Integer))
        outputdatatable.Columns.Add("Date", GetType(DateTime))
        outputdatatable.Columns.Add("System", GetType(String))
        outputdatatable.Columns.Add("Race Dets", GetType(String))
        outputdatatable.Columns.Add("Selection", GetType(String))
        outputdatatable.Columns.Add("Bet Ref", GetType(String))
        outputdatatable.Columns.Add("MarketID", GetType(String))
        outputdatatable.Columns.Add("Odds", GetType(Double))
        outputdatatable.Columns.Add("Stake", GetType(Double))
        outputdatatable.Columns.Add("Result", GetType(String))
        outputdatatable.Columns.Add("Profit", GetType(Double))
        outputdatatable.Columns.Add("C.Profit", GetType(Double))
        outputdatatable.Columns.Add("Flag", GetType(String))

        'final variables

        Dim stake As Double = 0
        Dim liability As Double = 0
        Dim nextstake As Double = 0
        Dim nextliability As Double = 0
        ' cprofit is the running bank. It starts at laymixstart and every bet's profit or loss is
        ' added to it, so stake sizing follows it.
        Dim cprofit As Double = Math.Round(CDbl(settings.laymixstart), 2)
        Dim cprofitatstart As Double = Math.Round(CDbl(settings.laymixstart), 2)
        ' Single copy of the start bank, used only for systemprofitatstart when the session begins
        ' at row 1.
        Dim cprofitatstartStaking As Single = CType(cprofitatstart, Single)
        Dim totalbets As Integer = 0
        Dim runnumber As Integer = 0
        Dim strikeratecount As Integer = 0
        ' High-water mark of the bank for ratchet mode; it starts at the start bank and is only
        ' ever raised.
        Dim cprofitratchet As Double = cprofitatstart

        ' Liability and flat stake are percentages of the bank. With laymixstart 1000,
        ' laymixedliabvalue 5 and laymixedstakevalue 2, liability is 50 and stake is 20.
        liability = Math.Round((settings.laymixstart / 100) * settings.laymixedliabvalue, 2)
        stake = Math.Round((settings.laymixstart / 100) * settings.laymixedstakevalue, 2)


        ' Provisional next stake priced on the start bank; when there is data it is overwritten in
        ' the loop and priced again afterwards. By default, odds below the cutoff get a
        ' fixed-liability lay stake and other odds get the flat stake; laymixedreverse applies the
        ' liability stake to odds above the cutoff instead. With liability 50, cutoff 4 and
        ' newodds 3, the stake is 50 / (3 - 1) = 25, so a loss costs 50.
        If Not newodds = 0 Then
            If settings.laymixedreverse = True Then
                If newodds > settings.laymixedcutoffvalue Then
                    nextstake = Math.Round(liability / (newodds - 1), 2)
                Else
                    nextstake = stake
                End If
            Else
                If newodds < settings.laymixedcutoffvalue Then
                    nextstake = Math.Round(liability / (newodds - 1), 2)
                Else
                    nextstake = stake
                End If
            End If

        Else
            ' -10 marks that no odds were given; callers see it in the nextstake property.
            nextstake = -10
        End If


        ' Row count minus one is -1 only for an empty table; every other count goes through the
        ' replay below.
        Select Case data.Rows.Count - 1
            Case -1 'No data in csv file

                ' The empty path adds just these four properties; the system* properties exist
                ' only on tables returned from the branch below.
                outputdatatable.ExtendedProperties.Add("nextstake", nextstake)
                outputdatatable.ExtendedProperties.Add("totalbets", 0)
                outputdatatable.ExtendedProperties.Add("strikerate", 0)
                outputdatatable.ExtendedProperties.Add("cprofit", cprofitatstart)
                Return outputdatatable

            Case Else

                Dim fulldate1 As DateTime = DateTime.Now
                ' Current time shifted by profilesettings1.grussgmt hours; it is only used to
                ' decide whether the last row is from an earlier day than now.
                fulldate1 = fulldate1.AddHours(profilesettings1.grussgmt)
                ' Parallel arrays indexed by row position, each sized to the row count so index x
                ' maps to data.Rows(x).
                Dim outputdate(data.Rows.Count - 1) As DateTime
                Dim marketid(data.Rows.Count - 1) As String
                Dim betreference(data.Rows.Count - 1) As String
                Dim event_name(data.Rows.Count - 1) As String
                Dim selection(data.Rows.Count - 1) As String
                Dim custom_bet(data.Rows.Count - 1) As Double
                Dim mystake(data.Rows.Count - 1) As Double
                Dim outputgrade1(data.Rows.Count - 1) As String
                Dim myprofit(data.Rows.Count - 1) As Double
                Dim cprofit1(data.Rows.Count - 1) As Double
                Dim newday(data.Rows.Count - 1) As String

                ' Row index shared by all the arrays; after the loop it equals the row count,
                ' which the pending check and session loop rely on.
                Dim x As Integer = 0
                Dim runninglosses As Integer = 0
                Dim systemsessioncount As Integer = 0
                Dim systemsessionstop As Integer = 0
                Dim systemsessionwinners As Integer = 0
                Dim systembets As Integer = 0
                Dim systemsessionstrike As Double = 0
                Dim systemprofit As Double = 0
                Dim systemprofitatstart As Double = 0
                Dim profitatstartcount As Integer = 0
                Dim currentwinsession As Integer = 0
                Dim currentlosersession As Integer = 0


                ' Rows are processed in table order; each row's stake uses liability and stake as
                ' left by the previous row's recalculation.
                For Each dr1 As DataRow In data.Rows 'put data into arrays
                    outputdate(x) = CDate(dr1("Date"))
                    event_name(x) = CStr(dr1("RaceDets"))
                    betreference(x) = CStr(dr1("BetRef"))
                    marketid(x) = CStr(dr1("MarketID"))
                    selection(x) = CStr(dr1("Selection"))
                    custom_bet(x) = CDbl(dr1("Odds"))
                    outputgrade1(x) = CStr(dr1("Result"))
                    myprofit(x) = 0

                    ' Same cutoff rule as for newodds, applied to this row's odds.
                    If settings.laymixedreverse = True Then
                        If custom_bet(x) > settings.laymixedcutoffvalue Then
                            nextstake = Math.Round(liability / (custom_bet(x) - 1), 2)
                        Else
                            nextstake = stake
                        End If
                    Else
                        If custom_bet(x) < settings.laymixedcutoffvalue Then
                            nextstake = Math.Round(liability / (custom_bet(x) - 1), 2)
                        Else
                            nextstake = stake
                        End If
                    End If

                    mystake(x) = nextstake

                    ' Only Won and Assume Won count as wins. Every other result, including Awaits,
                    ' goes to the loss branch and moves the bank.
                    If outputgrade1(x) = "Won" Or outputgrade1(x) = "Assume Won" Then

                        Dim fin As Double = 0

                        ' Selections tagged #SBP, #SBE, #DP or #DS win stake × (odds − 1);
                        ' untagged selections are lays and win the stake. With stake 25 at odds 3,
                        ' a tagged win is 50 and a lay win is 25.
                        If InStr(selection(x), "#SBP") > 0 Then
                            fin = Math.Round((nextstake * custom_bet(x)) - nextstake, 2)
                        ElseIf InStr(selection(x), "#SBE") > 0 Then
                            fin = Math.Round((nextstake * custom_bet(x)) - nextstake, 2)
                        ElseIf InStr(selection(x), "#DP") > 0 Then
                            fin = Math.Round((nextstake * custom_bet(x)) - nextstake, 2)
                        ElseIf InStr(selection(x), "#DS") > 0 Then
                            ' For #DS wins the odds are capped at 2 before pricing, and the capped
                            ' value is what the Odds column shows.
                            If custom_bet(x) > 2 Then
                                custom_bet(x) = 2
                            End If

                            fin = Math.Round((nextstake * custom_bet(x)) - nextstake, 2)
                        Else
                            fin = Math.Round(nextstake, 2)

                        End If

                        ' Commission is taken as a percentage of winnings only: a 25 win with
                        ' comsystem 5 becomes 23.75.
                        If settings.comswitchsystem = True Then
                            fin = Math.Round(fin - ((fin / 100) * settings.comsystem), 2)
                        End If

                        myprofit(x) = fin
                        strikeratecount = strikeratecount + 1


                    Else


                        Dim fin As Double = 0

                        ' Tagged losses use the same stake × (odds − 1) amount; the sign is forced
                        ' negative below.
                        If InStr(selection(x), "#SBP") > 0 Then
                            fin = Math.Round((custom_bet(x) * nextstake) - nextstake, 2)
                        ElseIf InStr(selection(x), "#SBE") > 0 Then
                            fin = Math.Round((custom_bet(x) * nextstake) - nextstake, 2)
                        ElseIf InStr(selection(x), "#DP") > 0 Then
                            fin = Math.Round((custom_bet(x) * nextstake) - nextstake, 2)
                        ElseIf InStr(selection(x), "#DS") > 0 Then
                            fin = Math.Round((custom_bet(x) * nextstake) - nextstake, 2)
                        Else

                            ' An untagged lay loses its liability: stake 25 at odds 3 loses 50.
                            fin = -Math.Round(((nextstake * custom_bet(x)) - nextstake), 2)

                        End If

                        ' Ensures every non-winning row books a loss or zero, never a gain.
                        If fin > 0 Then
                            fin = fin * -1
                        End If
                        myprofit(x) = fin

                    End If


                    runnumber = runnumber + 1
                    ' The bank is rounded to 2 places after each bet, so later stake percentages
                    ' use the rounded value.
                    cprofit = Math.Round(cprofit + myprofit(x), 2)
                    cprofit1(x) = Math.Round(cprofit, 2)
                    Dim dateoutputnow As Date = outputdate(x)

                    ' Marks the last bet of a calendar day. A row gets New Day when the next row's
                    ' date is later, and the final row gets it when its date is before the shifted
                    ' current time.
                    If x < data.Rows.Count - 1 Then
                        Dim nextdate As DateTime = CDate(data.Rows(x + 1).Item("Date"))


                        If nextdate.Date > dateoutputnow.Date Then
                            newday(x) = "New Day"
                        End If
                    Else
                        If fulldate1.Date > dateoutputnow.Date Then
                            newday(x) = "New Day"
                        End If
                    End If


                    ' With laymixedrecalc or laymixedusenumberbets on, liability and stake are
                    ' reset only at a trigger; with both off they follow the bank after every bet.
                    If settings.laymixedrecalc = True Or settings.laymixedusenumberbets = True Then

                        ' And binds tighter than Or, so this reads (New Day and laymixedrecalc) or
                        ' (laymixedusenumberbets and x + 1 a multiple of laymixednumberbets). For
                        ' example, with laymixednumberbets 10 the sizes are re-based after the
                        ' 10th, 20th and later bets.
                        If newday(x) = "New Day" And settings.laymixedrecalc = True Or settings.laymixedusenumberbets = True And (x + 1) Mod settings.laymixednumberbets = 0 Then
                            ' Ratchet sizes from the highest bank seen. If the start is 1000 and
                            ' the bank rises to 1100, liability at 5% becomes 55; a fall to 1050
                            ' keeps it at 55.
                            If settings.laymixedratchet = True Then
                                If cprofit > cprofitratchet Then
                                    cprofitratchet = cprofit
                                    liability = Math.Round((cprofit / 100) * settings.laymixedliabvalue, 2)
                                    stake = Math.Round((cprofit / 100) * settings.laymixedstakevalue, 2)
                                Else
                                    liability = Math.Round((cprofitratchet / 100) * settings.laymixedliabvalue, 2)
                                    stake = Math.Round((cprofitratchet / 100) * settings.laymixedstakevalue, 2)
                                End If
                            Else
                                liability = Math.Round((cprofit / 100) * settings.laymixedliabvalue, 2)
                                stake = Math.Round((cprofit / 100) * settings.laymixedstakevalue, 2)
                            End If
                        Else
                            ' No trigger, so the sizes carry over unchanged to the next row.
                            liability = Math.Round(liability, 2)
                            stake = Math.Round(stake, 2)
                        End If
                    Else
                        If settings.laymixedratchet = True Then
                            If cprofit > cprofitratchet Then
                                cprofitratchet = cprofit
                                liability = Math.Round((cprofit / 100) * settings.laymixedliabvalue, 2)
                                stake = Math.Round((cprofit / 100) * settings.laymixedstakevalue, 2)
                            Else
                                liability = Math.Round((cprofitratchet / 100) * settings.laymixedliabvalue, 2)
                                stake = Math.Round((cprofitratchet / 100) * settings.laymixedstakevalue, 2)
                            End If
                        Else
                            liability = Math.Round((cprofit / 100) * settings.laymixedliabvalue, 2)
                            stake = Math.Round((cprofit / 100) * settings.laymixedstakevalue, 2)
                        End If

                    End If


                    ' One output row per input row, with No. as the 1-based position.
                    Dim tradeblotter As DataRow = outputdatatable.NewRow


                    tradeblotter("No.") = x + 1
                    tradeblotter("Date") = outputdate(x)
                    tradeblotter("System") = system
                    tradeblotter("Race Dets") = event_name(x)
                    tradeblotter("Selection") = selection(x)
                    tradeblotter("Bet Ref") = betreference(x)
                    tradeblotter("MarketID") = marketid(x)
                    tradeblotter("Odds") = custom_bet(x)
                    tradeblotter("Stake") = mystake(x)
                    tradeblotter("Result") = outputgrade1(x)
                    tradeblotter("Profit") = myprofit(x)
                    tradeblotter("C.Profit") = cprofit1(x)
                    tradeblotter("Flag") = newday(x)
                    outputdatatable.Rows.Add(tradeblotter)
                    x = x + 1
                Next dr1

                ' The next stake is priced on the sizes left after the last row, so it reflects
                ' every recalculation above.
                If Not newodds = 0 Then
                    If settings.laymixedreverse = True Then
                        If newodds > settings.laymixedcutoffvalue Then
                            nextstake = Math.Round(liability / (newodds - 1), 2)
                        Else
                            nextstake = stake
                        End If
                    Else
                        If newodds < settings.laymixedcutoffvalue Then
                            nextstake = Math.Round(liability / (newodds - 1), 2)
                        Else
                            nextstake = stake
                        End If
                    End If


                Else
                    nextstake = -10
                End If


                ' If the last row is still pending, nextstake is reported as 0 instead of a price.
                If outputgrade1(x - 1) = "Awaits" Then
                    outputdatatable.ExtendedProperties.Add("nextstake", 0)
                Else
                    outputdatatable.ExtendedProperties.Add("nextstake", nextstake)
                End If

                ' runnumber equals the row count here and is never zero; 4 wins in 10 bets gives
                ' 40.
                Dim strikerate As Double = Math.Round((100 / runnumber) * strikeratecount, 2)

                outputdatatable.ExtendedProperties.Add("totalbets", runnumber)
                outputdatatable.ExtendedProperties.Add("strikerate", strikerate)
                outputdatatable.ExtendedProperties.Add("cprofit", cprofit)

                ' The system totals stay zero unless live is True.
                systembets = 0
                systemsessionstrike = 0
                systemsessioncount = 0
                systemsessionstop = 0
                systemsessionwinners = 0
                systemprofit = 0
                systemprofitatstart = 0
                currentwinsession = 0
                currentlosersession = 0


                If live = True Then
                    Dim systemsessionend As Integer = 0
                    ' The session start is a 1-based row number kept per system in shared fields;
                    ' only the names System1 to System8 are matched.
                    If system = "System1" Then
                        systemsessionend = system1start
                    End If
                    If system = "System2" Then
                        systemsessionend = system2start
                    End If
                    If system = "System3" Then
                        systemsessionend = system3start
                    End If
                    If system = "System4" Then
                        systemsessionend = system4start
                    End If
                    If system = "System5" Then
                        systemsessionend = system5start
                    End If
                    If system = "System6" Then
                        systemsessionend = system6start
                    End If
                    If system = "System7" Then
                        systemsessionend = system7start
                    End If
                    If system = "System8" Then
                        systemsessionend = system8start
                    End If

                    ' When the table is shorter than the stored start, the start is moved back to
                    ' the row after the last row and stored again.
                    If cprofit1.Length < systemsessionend - 1 Then
                        systemsessionend = cprofit1.Length + 1
                        If system = "System1" Then
                            system1start = systemsessionend

                        End If
                        If system = "System2" Then
                            system2start = systemsessionend
                        End If
                        If system = "System3" Then
                            system3start = systemsessionend
                        End If
                        If system = "System4" Then
                            system4start = systemsessionend
                        End If
                        If system = "System5" Then
                            system5start = systemsessionend
                        End If
                        If system = "System6" Then
                            system6start = systemsessionend
                        End If
                        If system = "System7" Then
                            system7start = systemsessionend
                        End If
                        If system = "System8" Then
                            system8start = systemsessionend
                        End If
                    End If

                    ' w runs over zero-based indexes from the session start row to the last row.
                    ' With systemsessionend 5 it covers index 4 to x − 1.
                    For w As Integer = systemsessionend - 1 To x - 1

                        If outputgrade1(w) = "Awaits" Then
                        Else
                            ' Pending rows are left out of the flag counts.
                            If newday(w) = "Stop Loss" Then
                                systemsessionstop = systemsessionstop + 1
                            End If
                            If newday(w) = "Target" Then
                                systemsessioncount = systemsessioncount + 1
                            End If
                        End If

                        ' Every row in the session counts as a bet, pending ones included, and
                        ' this count is the divisor for the session strike rate.
                        systembets = systembets + 1

                        If outputgrade1(w) = "Won" Or outputgrade1(w) = "Assume Won" Then
                            systemsessionwinners = systemsessionwinners + 1
                        End If

                        ' The streak counters end as the current run at the last settled row. A
                        ' win resets the losing run and a loss resets the winning run; other
                        ' results such as Awaits leave both unchanged.
                        If outputgrade1(w) = "Won" Or outputgrade1(w) = "Assume Won" Then
                            currentwinsession = currentwinsession + 1
                            currentlosersession = 0
                        ElseIf outputgrade1(w) = "Lost" Or outputgrade1(w) = "Assume Lost" Then
                            currentlosersession = currentlosersession + 1
                            currentwinsession = 0
                        End If

                        ' Pending rows are left out of session profit, though their booked loss is
                        ' still in cprofit1.
                        If outputgrade1(w) = "Awaits" Then
                        Else
                            systemprofit = Math.Round(systemprofit + myprofit(w), 2)
                        End If

                    Next w

                    ' Bank at session start: the start bank when the session begins at row 1,
                    ' otherwise the running bank after the row before it, at index
                    ' systemsessionend − 2. For a session starting at row 5, that is the bank
                    ' after the 4th bet.
                    If systemsessionend = 1 Then
                        systemprofitatstart = Math.Round(cprofitatstartStaking, 2)
                    Else
                        systemprofitatstart = Math.Round(cprofit1(systemsessionend - 2), 2)
                    End If


                    ' The check on winners also prevents division when systembets is zero; 3
                    ' winners in 12 bets gives 25.
                    If systemsessionwinners = 0 Then
                        systemsessionstrike = 0
                    Else
                        systemsessionstrike = Math.Round(100 / systembets * systemsessionwinners, 2)
                    End If

                Else

                End If

                ' These properties are added to every non-empty result, whether live or not.
                outputdatatable.ExtendedProperties.Add("systembets", systembets)
                outputdatatable.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
                outputdatatable.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
                outputdatatable.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
                outputdatatable.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
                outputdatatable.ExtendedProperties.Add("systemprofit", systemprofit)
                outputdatatable.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
                outputdatatable.ExtendedProperties.Add("systemsessionwinrow", currentwinsession)
                outputdatatable.ExtendedProperties.Add("systemsessionloserow", currentlosersession)

                Return outputdatatable

        End Select

        Return outputdatatable

    End Function

End Module
