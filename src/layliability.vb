''' <summary>
''' Replays a list of lay bets with each stake sized so that a loss costs a fixed percentage of a
''' running bank (the liability), and builds a results table with stakes, profits and the cumulative
''' bank. The liability is recalculated from the bank, or from the peak bank when ratchet is on,
''' either after every row or only at day ends or every N bets. The stake for each row is that
''' liability divided by (odds minus one) for that row's odds. A next stake for the caller-supplied
''' odds is published with the summary figures in ExtendedProperties. When live is set, session
''' statistics are gathered from the shared per-system start index onward.
''' </summary>
Module layliability
    ''' <summary>
    ''' newodds gives the odds at which the next bet will be placed. It affects only the published
    ''' next stake and never the stakes of existing rows.
    ''' </summary>
    Public Function runlayliability(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean, ByVal newodds As Double) As DataTable
        Dim newstake As Double = 0
        Dim liability As Double = 0
        Dim nextstake As Double = 0
        Dim cprofit As Double = 0
        Dim cprofitstart As Single
        Dim peakprofit As Double = 0
        Dim totalbets As Integer = 0
        Dim winners As Integer = 0
        Dim strikerate As Double = 0
        ' The session reset happens before any rows are read, so a live call always begins its
        ' session figures from the reset state.
        If live = True Then
            Call resetsessionstats(system)
        End If
        Dim dt1 As New DataTable
        dt1.Columns.Clear()
        dt1.Rows.Clear()
        dt1.Columns.Add("No.", GetType(Integer))
        dt1.Columns.Add("Date", GetType(DateTime))
        dt1.Columns.Add("System", GetType(String))
        dt1.Columns.Add("Race Dets", GetType(String))
        dt1.Columns.Add("Selection", GetType(String))
        dt1.Columns.Add("Bet Ref", GetType(String))
        dt1.Columns.Add("MarketID", GetType(String))
        dt1.Columns.Add("Odds", GetType(Double))
        dt1.Columns.Add("Stake", GetType(Double))
        dt1.Columns.Add("Result", GetType(String))
        dt1.Columns.Add("Profit", GetType(Double))
        dt1.Columns.Add("C.Profit", GetType(Double))
        dt1.Columns.Add("Flag", GetType(String))

        cprofit = 0
        ' The bank starts at layperliabilitybank. The peak and the session's opening value start
        ' from the same figure.
        cprofit = Math.Round(settings.layperliabilitybank, 2)
        cprofitstart = cprofit
        winners = 0
        peakprofit = cprofit
        ' The liability is a percentage of the bank, e.g. a bank of 1000 with
        ' layperliabilitypercent 5 gives 50.00 at risk per bet.
        liability = Math.Round((settings.layperliabilitybank / 100) * settings.layperliabilitypercent, 2)

        ' The stake is set so that losing costs exactly the liability. At odds 3, 50 / 2 gives a
        ' stake of 25.00. When newodds is 0, the stake is set to -10 to show that no odds were
        ' given.
        If newodds <> 0 Then
            newstake = Math.Round(liability / (newodds - 1), 2)
        Else
            newstake = (-10)
        End If
        Dim countrows As Integer = data.Rows.Count - 1
        ' With no rows, only the four basic properties are set and the session properties are
        ' absent. In this case "nextstake" is the value worked out from newodds above.
        If countrows = -1 Then
            dt1.ExtendedProperties.Add("nextstake", newstake)
            dt1.ExtendedProperties.Add("totalbets", 0)
            dt1.ExtendedProperties.Add("strikerate", 0)
            dt1.ExtendedProperties.Add("cprofit", cprofit)
            Return dt1
        End If
        ' Current time moved by the profile's hour offset; used only to decide whether the final
        ' row ends a day.
        Dim lDate As DateTime = DateTime.Now
        lDate = lDate.AddHours(profilesettings1.grussgmt)
        ' The per-row arrays are sized to the row count and indexed by row position from zero. The
        ' session pass after the main loop reads them back.
        Dim rDate(countrows) As DateTime
        Dim rBetref(countrows) As String
        Dim rMarketid(countrows) As String
        Dim rRacedets(countrows) As String
        Dim rSelection(countrows) As String
        Dim rOdds(countrows) As Double
        Dim rStake(countrows) As Double
        Dim rResult(countrows) As String
        Dim rProfit(countrows) As Double
        Dim rRunningprofit(countrows) As Double
        Dim rFlag(countrows) As String

        Dim counter As Integer = 0
        For Each drow As DataRow In data.Rows
            rDate(counter) = CDate(drow.Item("Date"))
            rRacedets(counter) = CStr(drow.Item("RaceDets"))
            rBetref(counter) = CStr(drow.Item("BetRef"))
            rMarketid(counter) = CStr(drow.Item("MarketID"))
            rSelection(counter) = CStr(drow.Item("Selection"))
            rOdds(counter) = CDbl(drow.Item("Odds"))
            rResult(counter) = CStr(drow.Item("Result"))
            rProfit(counter) = 0
            ' Each row's stake is worked out again from its own odds using the liability in force
            ' before the row. This replaces the newodds-based value, which matters only for the
            ' empty case and for the next stake.
            newstake = Math.Round(liability / (rOdds(counter) - 1), 2)
            ' Odds below 1 make the divisor negative, so the sign is flipped to keep a positive
            ' stake. For example, a liability of 50 at odds 0.5 gives -100, which is booked as
            ' 100.00.
            If newstake < 0 Then
                newstake = newstake * -1
            End If
            rStake(counter) = newstake

            ' For a win, selections tagged #SBP, #SBE, #DP or #DS earn stake times (odds minus
            ' one), and an untagged lay win earns the stake itself. With stake 25 at odds 3, a
            ' tagged win gives 50.00 and an untagged one gives 25.00.
            If rResult(counter) = "Won" Or rResult(counter) = "Assume Won" Then
                Dim prof As Double = 0
                If InStr(rSelection(counter), "#SBP") > 0 Then
                    prof = Math.Round(newstake * rOdds(counter) - newstake, 2)
                ElseIf InStr(rSelection(counter), "#SBE") > 0 Then
                    prof = Math.Round(newstake * rOdds(counter) - newstake, 2)
                ElseIf InStr(rSelection(counter), "#DP") > 0 Then
                    prof = Math.Round(newstake * rOdds(counter) - newstake, 2)
                ElseIf InStr(rSelection(counter), "#DS") > 0 Then
                    prof = Math.Round(newstake * rOdds(counter) - newstake, 2)
                Else
                    prof = Math.Round(newstake, 2)
                End If
                ' Commission is taken as a percentage of the winning profit only, e.g. 25.00 at
                ' comsystem 5 becomes 23.75.
                If settings.comswitchsystem = True Then
                    prof = Math.Round(prof - ((prof / 100) * settings.comsystem), 2)
                End If
                rProfit(counter) = prof
                winners += 1
            Else
                ' Every non-win result, including "Awaits", is booked as a loss. An untagged loss
                ' is -(stake times (odds minus one)), which equals about minus the liability, e.g.
                ' 25.00 at odds 3 gives -50.00.
                Dim prof As Double = 0
                If InStr(rSelection(counter), "#SBP") > 0 Then
                    prof = Math.Round((rOdds(counter) * newstake) - newstake, 2)
                ElseIf InStr(rSelection(counter), "#SBE") > 0 Then
                    prof = Math.Round((rOdds(counter) * newstake) - newstake, 2)
                ElseIf InStr(rSelection(counter), "#DP") > 0 Then
                    prof = Math.Round((rOdds(counter) * newstake) - newstake, 2)
                ElseIf InStr(rSelection(counter), "#DS") > 0 Then
                    prof = Math.Round((rOdds(counter) * newstake) - newstake, 2)
                Else
                    prof = -(Math.Round(newstake * rOdds(counter) - newstake, 2))
                End If
                ' Forces the loss to be negative whatever the odds, so a tagged loss of +50.00 is
                ' booked as -50.00.
                If prof > 0 Then
                    prof = prof * -1
                End If
                rProfit(counter) = prof
            End If
            totalbets += 1
            ' The bank is rounded to pence after each row; the next liability is then taken from
            ' this figure.
            cprofit = Math.Round(cprofit + rProfit(counter), 2)
            rRunningprofit(counter) = Math.Round(cprofit, 2)

            ' A row is flagged "New Day" when the next row's calendar date is later than its own,
            ' which marks the last bet of each day.
            Dim dcurrent As DateTime = rDate(counter)
            If counter < countrows Then
                Dim dnext As DateTime = CDate(data.Rows(counter + 1)("Date"))
                If dnext.Date > dcurrent.Date Then
                    rFlag(counter) = "New Day"
                End If
            Else
                ' The last row is compared with the offset current date, so a final row dated
                ' before today also ends its day.
                If lDate.Date > dcurrent.Date Then
                    rFlag(counter) = "New Day"
                End If
            End If
            ' If a day-based or count-based mode is on, the liability changes only at those points
            ' and is otherwise kept. If neither is on, it is recalculated after every row.
            If settings.layperliabrecalc = True Or settings.layperliabusenumberbets = True Then
                ' And binds tighter than Or, so this reads as (New Day with recalc on) or (count
                ' mode on and row number divisible by layperliabnumberbets). With 4, recalculation
                ' falls after rows 4, 8 and so on.
                If rFlag(counter) = "New Day" And settings.layperliabrecalc = True Or settings.layperliabusenumberbets = True And (counter + 1) Mod settings.layperliabnumberbets = 0 Then
                    ' Ratchet ties the liability to the highest bank reached. With peak 1200, bank
                    ' 1100 and 5 percent, the liability is 60.00 rather than 55.00.
                    If settings.layperliabratchet = True Then
                        If cprofit > peakprofit Then
                            peakprofit = cprofit
                            liability = Math.Round((cprofit / 100) * settings.layperliabilitypercent, 2)
                        Else
                            liability = Math.Round((peakprofit / 100) * settings.layperliabilitypercent, 2)
                        End If
                    Else
                        liability = Math.Round((cprofit / 100) * settings.layperliabilitypercent, 2)
                    End If
                Else
                    liability = Math.Round(liability, 2)
                End If
            Else
                ' Without a recalc mode the same ratchet rule runs after every row.
                If settings.layperliabratchet = True Then
                    If cprofit > peakprofit Then
                        peakprofit = cprofit
                        liability = Math.Round((cprofit / 100) * settings.layperliabilitypercent, 2)
                    Else
                        liability = Math.Round((peakprofit / 100) * settings.layperliabilitypercent, 2)
                    End If
                Else
                    liability = Math.Round((cprofit / 100) * settings.layperliabilitypercent, 2)
                End If
            End If
            Dim drow1 As DataRow = dt1.NewRow
            drow1.Item("No.") = counter + 1
            drow1.Item("Date") = rDate(counter)
            drow1.Item("System") = system
            drow1.Item("Race Dets") = rRacedets(counter)
            drow1.Item("Selection") = rSelection(counter)
            drow1.Item("Bet Ref") = rBetref(counter)
            drow1.Item("MarketID") = rMarketid(counter)
            drow1.Item("Odds") = rOdds(counter)
            drow1.Item("Stake") = rStake(counter)
            drow1.Item("Result") = rResult(counter)
            drow1.Item("Profit") = rProfit(counter)
            drow1.Item("C.Profit") = rRunningprofit(counter)
            drow1.Item("Flag") = rFlag(counter)
            dt1.Rows.Add(drow1)
            counter += 1
        Next
        ' The next stake uses the liability left after the final row together with the caller's
        ' odds. For example, a liability of 60 at odds 4 gives 20.00; as above, odds of 0 give the
        ' -10 marker.
        If newodds <> 0 Then
            nextstake = Math.Round(liability / (newodds - 1), 2)
        Else
            nextstake = (-10)
        End If

        ' If the latest bet is still pending, "nextstake" is published as 0 in place of the
        ' computed value.
        If rResult(counter - 1) = "Awaits" Then
            dt1.ExtendedProperties.Add("nextstake", 0)
        Else
            dt1.ExtendedProperties.Add("nextstake", nextstake)
        End If

        ' At least one row exists here, so totalbets is never zero; pending rows count as bets,
        ' which lowers the rate.
        strikerate = Math.Round(100 / totalbets * winners, 2)
        dt1.ExtendedProperties.Add("totalbets", totalbets)
        dt1.ExtendedProperties.Add("strikerate", strikerate)
        dt1.ExtendedProperties.Add("cprofit", cprofit)

        Dim lstartindex As Integer = 0
        Dim lstrikerate As Double = 0
        Dim lsessbetcount As Integer = 0
        Dim lsesstargetcount As Integer = 0
        Dim lsessstopcount As Integer = 0
        Dim lsesswinners As Integer = 0
        Dim lsessprofit As Double = 0
        Dim lsessprofitatstart As Double = 0
        Dim lrowwins As Integer = 0
        Dim lrowloses As Integer = 0
        ' The session figures stay at zero unless live, yet their properties are still added
        ' below.
        If live = True Then

            ' The shared start value is a one-based row number marking the first session row for
            ' this system.
            If system = "System1" Then lstartindex = system1start
            If system = "System2" Then lstartindex = system2start
            If system = "System3" Then lstartindex = system3start
            If system = "System4" Then lstartindex = system4start
            If system = "System5" Then lstartindex = system5start
            If system = "System6" Then lstartindex = system6start
            If system = "System7" Then lstartindex = system7start
            If system = "System8" Then lstartindex = system8start

            ' A start that lies beyond the rows is pulled back to one past the last row, and the
            ' new value is written back for that system.
            If rRunningprofit.Length < (lstartindex - 1) Then
                ' For example, with 5 rows and a stored start of 9, the start becomes 6. The loop
                ' then covers no rows, and the opening value is the last row's bank.
                lstartindex = rRunningprofit.Length + 1
                If system = "System1" Then system1start = lstartindex
                If system = "System2" Then system2start = lstartindex
                If system = "System3" Then system3start = lstartindex
                If system = "System4" Then system4start = lstartindex
                If system = "System5" Then system5start = lstartindex
                If system = "System6" Then system6start = lstartindex
                If system = "System7" Then system7start = lstartindex
                If system = "System8" Then system8start = lstartindex
            End If
            ' Walks from the session's first row to the last row, converting the one-based start
            ' to an array index.
            For i = lstartindex - 1 To counter - 1

                ' Pending rows are kept out of the Target and Stop Loss counts and out of session
                ' profit, but still count toward session bets.
                If rResult(i) <> "Awaits" Then
                    If rFlag(i) = "Stop Loss" Then lsessstopcount += 1
                    If rFlag(i) = "Target" Then lsesstargetcount += 1
                End If

                lsessbetcount += 1
                If rResult(i) = "Won" Or rResult(i) = "Assume Won" Then lsesswinners += 1

                ' The streak counters give the run in progress at the session end. A win clears
                ' the losing run and a loss clears the winning run, while "Awaits" and other
                ' results leave both unchanged.
                If rResult(i) = "Won" Or rResult(i) = "Assume Won" Then
                    lrowwins += 1
                    lrowloses = 0
                ElseIf rResult(i) = "Lost" Or rResult(i) = "Assume Lost" Then
                    lrowloses += 1
                    lrowwins = 0
                End If
                If rResult(i) <> "Awaits" Then
                    lsessprofit = Math.Round(lsessprofit + rProfit(i), 2)
                End If

            Next
            ' The opening value is the starting bank when the session begins at row 1. Otherwise
            ' it is the cumulative bank of the row just before the session's first row.
            If lstartindex = 1 Then
                lsessprofitatstart = Math.Round(cprofitstart, 2)
            Else
                lsessprofitatstart = Math.Round(rRunningprofit(lstartindex - 2), 2)
            End If
            ' With no winners the strike rate is zero without dividing; otherwise, e.g. 2 winners
            ' in 5 session bets gives 40.00.
            If lsesswinners = 0 Then
                lstrikerate = 0
            Else
                lstrikerate = Math.Round(100 / lsessbetcount * lsesswinners, 2)
            End If
        End If
        ' The session properties are added in both modes, so non-live callers always receive
        ' zeros.
        dt1.ExtendedProperties.Add("systembets", lsessbetcount)
        dt1.ExtendedProperties.Add("systemsessionstrike", lstrikerate)
        dt1.ExtendedProperties.Add("systemsessioncount", lsesstargetcount)
        dt1.ExtendedProperties.Add("systemsessionstop", lsessstopcount)
        dt1.ExtendedProperties.Add("systemsessionwinners", lsesswinners)
        dt1.ExtendedProperties.Add("systemprofit", lsessprofit)
        dt1.ExtendedProperties.Add("systemprofitatstart", lsessprofitatstart)
        dt1.ExtendedProperties.Add("systemsessionwinrow", lrowwins)
        dt1.ExtendedProperties.Add("systemsessionloserow", lrowloses)

        Return dt1
    End Function
End Module
