''' <summary>
''' Replays a sequence of bet results under a recovery plan, sizing each stake so that a win covers
''' the accumulated deficit plus a target amount, and returns a per-bet ledger with summary figures
''' in extended properties. The target is sawtarget percent of the starting bank, or of the running
''' bank when sawlink is set. Each losing stake is added to a deficit, which is cleared by a win, by
''' a stop-loss count or by a stop-loss percentage. After the replay, a stake for a further
''' selection at newodds is sized from the final deficit state. Live runs reset session statistics
''' and summarise the rows from the system's stored session start in sessionresets.
''' </summary>
Module backsaw

    ''' <summary>
    ''' newodds is the price of the next selection. When it is zero, the reported nextstake is -10,
    ''' or 0 if the last row is Awaits. "Won" and "Assume Won" count as wins; every other result,
    ''' Awaits included, is a loss that grows the deficit.
    ''' </summary>
    Public Function runbacksaw(system As String, data As DataTable, settings As stakingvar, live As Boolean, newodds As Double) As DataTable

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
        fullanalysis.Columns.Add("Profit", GetType(Double))
        fullanalysis.Columns.Add("S.Deficit", GetType(Double))
        fullanalysis.Columns.Add("C.Profit", GetType(Double))
        fullanalysis.Columns.Add("Flag", GetType(String))


        Dim nextstake As Double = 0
        Dim nextstake2 As Double = 0
        Dim output As DataRow

        ' cprofit is a running balance starting at sawstart; cproft keeps the opening value for
        ' systemprofitatstart.
        Dim cprofit As Double = Math.Round(settings.sawstart, 2)
        Dim cproft As Single = cprofit

        Dim totalbets As Integer = 0
        Dim winners As Integer = 0

        ' tempdef is the total of stakes lost since the last win or reset, tempstk is the current
        ' target amount, and deficitcounter counts the losses in that run.
        Dim tempdef As Single = 0
        Dim defcover As Single = 0
        Dim tempstk As Single
        Dim deficitcounter As Integer = 0

        ' -10 is the value reported when newodds is zero and no stake can be sized.
        nextstake = -10

        If newodds <> 0 Then
            ' This result is only reported when data is empty: 5 percent of a 100 bank is 5.00,
            ' and at newodds 3.0 the stake is 2.50, whose win of 2.50 × 2 equals the target.
            tempstk = Math.Round(settings.sawstart / 100 * settings.sawtarget, 2)
            defcover = tempstk
            nextstake = Math.Round(defcover / (newodds - 1), 2)
        Else
            nextstake = -10
        End If

        nextstake2 = nextstake

        'Create Array for the tips

        Dim sydate(0 To data.Rows.Count - 1) As Date
        ' These arrays run parallel to the input rows and keep per-row results for the session
        ' pass; sydef holds the deficit after each row.
        Dim sybetref(0 To data.Rows.Count - 1) As String
        Dim syracedets(0 To data.Rows.Count - 1) As String
        Dim symarketid(0 To data.Rows.Count - 1) As String
        Dim syselection(0 To data.Rows.Count - 1) As String
        Dim syodds(0 To data.Rows.Count - 1) As Double
        Dim syeffodds(0 To data.Rows.Count - 1) As Double
        Dim syresult(0 To data.Rows.Count - 1) As String
        Dim syprofit(0 To data.Rows.Count - 1) As Double
        Dim sydef(0 To data.Rows.Count - 1) As Double
        Dim sycprofit(0 To data.Rows.Count - 1) As Double
        Dim syflag(0 To data.Rows.Count - 1) As String

        Dim iz As Integer

        Dim strikerate As Double

        ' With no rows, only the stake sized for newodds, zero counts and the starting bank are
        ' reported, and no session properties are added.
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
            Try
                ' Odds at or below 1 are raised to 1.01 before the stake divides by odds − 1.
                If syodds(iz) <= 1 Then
                    syodds(iz) = 1.01
                End If
            Catch
                syodds(iz) = 1.01
            End Try

            syresult(iz) = row("Result")
            syprofit(iz) = 0

            ' The first row always stakes for the base target at its own odds, e.g. a target of
            ' 5.00 at odds 3.0 gives 2.50.
            If iz = 0 Then
                tempstk = Math.Round(settings.sawstart / 100 * settings.sawtarget, 2)
                defcover = tempstk

                nextstake = Math.Round((defcover / (syodds(iz) - 1)), 2)
            Else
                ' With sawlink and no open deficit, the target is rebased on the previous row's
                ' cumulative bank and becomes the new unit tempstk; e.g. a bank of 120 at 5
                ' percent gives 6.00.
                If settings.sawlink = True Then
                    If deficitcounter = 0 Then
                        defcover = Math.Round(sycprofit(iz - 1) / 100 * settings.sawtarget, 2)
                        nextstake = Math.Round((defcover / (syodds(iz) - 1)), 2)
                        tempstk = defcover
                    Else
                        ' While in deficit, the stake must cover the lost stakes plus the target.
                        ' Here sawrec adds exactly one extra unit, e.g. a deficit of 2.50 with a
                        ' unit of 5.00 gives 12.50 instead of 7.50.
                        If settings.sawrec = True Then
                            defcover = tempdef + tempstk + tempstk
                            nextstake = Math.Round((defcover / (syodds(iz) - 1)), 2)
                        Else
                            defcover = tempdef + tempstk
                            nextstake = Math.Round((defcover / (syodds(iz) - 1)), 2)
                        End If
                    End If
                Else
                    ' Without sawlink the target always comes from sawstart, so a win never
                    ' changes the unit size.
                    If deficitcounter = 0 Then
                        defcover = Math.Round(settings.sawstart / 100 * settings.sawtarget, 2)
                        nextstake = Math.Round((defcover / (syodds(iz) - 1)), 2)
                        tempstk = defcover
                    Else
                        ' Here sawrec adds one unit per loss in the run: a deficit of 2.50, a unit
                        ' of 5.00 and one loss give 12.50; two losses with a deficit of 7.50 give
                        ' 22.50.
                        If settings.sawrec = True Then
                            defcover = tempdef + tempstk + (tempstk * deficitcounter)
                            nextstake = Math.Round((defcover / (syodds(iz) - 1)), 2)
                        Else
                            ' Without sawrec, only the deficit and one target are covered: 2.50 +
                            ' 5.00 = 7.50, staked as 3.75 at odds 3.0, whose win nets 7.50.
                            defcover = tempdef + tempstk
                            nextstake = Math.Round((defcover / (syodds(iz) - 1)), 2)
                        End If
                    End If
                End If
            End If

            ' With both switches on, the stake is grossed up by commission and by commission on
            ' that commission: 20.00 at 5 percent adds 1.00 + 0.05, giving 21.05.
            If settings.sawreccom = True Then
                If settings.comswitchsystem = True Then
                    Dim amt As Single = nextstake / 100 * settings.comsystem
                    Dim amt2 As Single = amt / 100 * settings.comsystem
                    Dim result As Single = amt + amt2
                    nextstake = nextstake + result
                    nextstake = Math.Round(nextstake, 2)
                End If
            End If

            ' syeffodds holds the stake actually placed on this row.
            syeffodds(iz) = nextstake

            If syresult(iz) = "Won" Or syresult(iz) = "Assume Won" Then
                ' Net win is stake × (odds − 1), less commission when it is enabled; a win clears
                ' the deficit and its counter and marks the row Target.
                Dim pft As Double = (syeffodds(iz) * syodds(iz)) - syeffodds(iz)
                pft = Math.Round(pft, 2)

                If settings.comswitchsystem = True Then
                    pft = pft - (pft / 100 * settings.comsystem)
                    pft = Math.Round(pft, 2)
                End If

                syprofit(iz) = pft
                winners = winners + 1

                tempdef = 0

                deficitcounter = 0
                sydef(iz) = Math.Round(tempdef, 2)
                syflag(iz) = "Target"

            Else

                ' A loss books the full stake against the bank and adds it to tempdef, e.g. losing
                ' 2.50 leaves a deficit of 2.50 and a counter of 1.
                syprofit(iz) = -syeffodds(iz)
                deficitcounter = deficitcounter + 1
                tempdef = tempdef - syprofit(iz)
                sydef(iz) = Math.Round(tempdef, 2)

            End If

            totalbets = totalbets + 1

            cprofit = Math.Round(cprofit + syprofit(iz), 2)
            sycprofit(iz) = Math.Round(cprofit, 2)

            ' After sawstoploss losses in a row, the deficit is dropped and the next stake falls
            ' back to the base target; with sawstoploss 3, the third loss triggers this. A value
            ' of zero or less also flags winning rows, replacing Target.
            If deficitcounter >= settings.sawstoploss Then
                deficitcounter = 0
                tempdef = 0
                syflag(iz) = "Stop Loss"
            End If

            ' The percentage stop compares the deficit with sawstoppervalue percent of bank plus
            ' deficit. For example, a bank of 90 with a deficit of 10 and a value of 8 gives 10 >
            ' 8.00, so the deficit is dropped.
            If settings.sawstoppercheck = True Then
                Dim total As Double = Math.Round(tempdef + cprofit, 2)
                Dim perc As Double = Math.Round(tempdef, 2)
                If perc > Math.Round(total / 100 * settings.sawstoppervalue, 2) Then
                    deficitcounter = 0
                    tempdef = 0
                    syflag(iz) = "Stop Loss %"
                End If
            End If

            ' Resetting both values to -10 here means the value left after the loop is -10 unless
            ' the newodds block below replaces it.
            nextstake = -10

            nextstake2 = nextstake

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
            output("S.Deficit") = sydef(iz)
            output("C.Profit") = sycprofit(iz)
            output("Flag") = syflag(iz)

            fullanalysis.Rows.Add(output)
            iz += 1


        Next

        ' Sizes the stake for a further selection at newodds from the deficit state left by the
        ' last row, using the same rules as inside the loop, with the final bank as the base when
        ' sawlink is set.
        If newodds <> 0 Then
            If settings.sawlink = True Then
                If deficitcounter = 0 Then
                    defcover = Math.Round(cprofit / 100 * settings.sawtarget, 2)
                    nextstake2 = Math.Round((defcover / (newodds - 1)), 2)
                    tempstk = defcover
                Else
                    If settings.sawrec = True Then
                        defcover = tempdef + tempstk + tempstk
                        nextstake2 = Math.Round((defcover / (newodds - 1)), 2)
                    Else
                        defcover = tempdef + tempstk
                        nextstake2 = Math.Round((defcover / (newodds - 1)), 2)
                    End If
                End If
            Else
                If deficitcounter = 0 Then
                    defcover = Math.Round(settings.sawstart / 100 * settings.sawtarget, 2)
                    nextstake2 = Math.Round((defcover / (newodds - 1)), 2)
                    tempstk = defcover
                Else
                    If settings.sawrec = True Then
                        defcover = tempdef + tempstk + (tempstk * deficitcounter)
                        nextstake2 = Math.Round((defcover / (newodds - 1)), 2)
                    Else
                        defcover = tempdef + tempstk
                        nextstake2 = Math.Round((defcover / (newodds - 1)), 2)
                    End If
                End If
            End If
        End If

        ' A pending last bet reports zero, overriding any stake sized for newodds.
        If syresult(iz - 1) = "Awaits" Then
            fullanalysis.ExtendedProperties.Add("nextstake", 0)
        Else
            fullanalysis.ExtendedProperties.Add("nextstake", nextstake2)
        End If

        ' totalbets is at least one here because the empty case returned earlier; e.g. 3 winners
        ' in 12 bets gives 25.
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

            ' Each known system name selects its stored 1-based session start row; any other name
            ' leaves it at zero.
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
            ' back to one row past the end and saved.
            If (sycprofit.Length) < (systemstart - 1) Then
                ' Clamping to one past the end gives an empty session loop, and
                ' systemprofitatstart then comes from the final cumulative bank.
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

            ' Awaits rows count toward systembets but are skipped for the stop, target and profit
            ' tallies; both stop-loss flags count as stops.
            For itt = systemstart - 1 To iz - 1 Step +1

                If syresult(itt) = "Awaits" Then
                Else
                    If syflag(itt) = "Stop Loss" Or syflag(itt) = "Stop Loss %" Then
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

                ' Win and loss streaks reset each other, and other results such as Awaits leave
                ' both unchanged, so the final values are the current streaks.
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

            ' Profit at session start is the opening bank for a session beginning at row 1,
            ' otherwise the cumulative bank of the row just before the session.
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
