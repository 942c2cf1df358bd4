''' <summary>
''' Replays bets in order under a second recovery plan and returns the same fourteen columns and
''' ExtendedProperties keys as runbackrecovery. Here settings.rt21 is the opening bank and rt22
''' percent of it is the base stake. Each loss adds its stake to the deficit in backamount. A win
''' that leaves a deficit open makes the next stake the whole deficit. The counters backcount0,
''' difference2 and backamount2 decide when the deficit is added back, written off, or when the base
''' is moved onto the current bank. When live is True, resetsessionstats runs first, and session
''' totals come from the system's stored start in sessionresets.
''' </summary>
Module backrecovery2
    Public Function runbackrecovery2(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean) As DataTable

        'setup output
        If live = True Then
            resetsessionstats(system)
        End If
        ' These columns match runbackrecovery, and the empty-input return uses the same layout.
        Dim outputdata As New DataTable

        outputdata.Columns.Clear()
        outputdata.Rows.Clear()
        outputdata.Columns.Add("No.", GetType(Integer))
        outputdata.Columns.Add("Date", GetType(Date))
        outputdata.Columns.Add("System", GetType(String))
        outputdata.Columns.Add("Race Dets")
        outputdata.Columns.Add("Selection")
        outputdata.Columns.Add("Bet Ref")
        outputdata.Columns.Add("MarketID")
        outputdata.Columns.Add("Odds", GetType(Double))
        outputdata.Columns.Add("Stake", GetType(Double))
        outputdata.Columns.Add("Result")
        outputdata.Columns.Add("Profit", GetType(Double))
        outputdata.Columns.Add("S.Deficit", GetType(Double))
        outputdata.Columns.Add("C.Profit", GetType(Double))
        outputdata.Columns.Add("Flag")


        'set variables
        Dim c1stake As Double = 0
        Dim c1stake2 As Double = 0

        ' startbank accumulates each row's profit into the running bank, while recordstartbank
        ' keeps the opening value for a session that starts at row 1.
        Dim startbank As Double = Math.Round(settings.rt21, 2)
        Dim recordstartbank As Single = startbank
        Dim totalbets As Integer = 0
        Dim winners As Integer = 0
        ' backpc is the bank the base percentage is applied to. It starts at rt21 and only moves
        ' to the current bank when backamount2 reaches 2.
        Dim backpc As Single = 0
        ' backamount is the deficit, backcount0 counts wins since the last loss while the deficit
        ' is open, and backamount2 counts wins since the last loss.
        Dim backamount As Single = 0
        Dim backamount2 As Single = 0
        Dim backcount0 As Integer = 0

        backpc = settings.rt21

        ' difference2 becomes nonzero once a deficit stake has been set, and it decides whether a
        ' winning stake is added back into the deficit.
        Dim difference2 As Single

        ' Example: rt21 200 and rt22 1 give a first stake of 2.00.
        c1stake = Math.Round((settings.rt21 / 100 * settings.rt22), 2)

        Dim datalength As Integer = data.Rows.Count - 1

        'check that data rows exist
        If datalength = -1 Then
            ' Empty input returns only these four keys, and none of the session keys.
            outputdata.ExtendedProperties.Add("nextstake", c1stake)
            outputdata.ExtendedProperties.Add("totalbets", 0)
            outputdata.ExtendedProperties.Add("strikerate", 0)
            outputdata.ExtendedProperties.Add("cprofit", startbank)
            Return outputdata
        End If


        Dim dates(datalength) As Date
        Dim betrefs(datalength) As String
        Dim racedets(datalength) As String
        Dim selections(datalength) As String
        Dim marketids(datalength) As String
        Dim odds(datalength) As Double
        Dim stakes(datalength) As Double
        Dim results(datalength) As String
        Dim cprofit(datalength) As Double
        Dim sdeficit(datalength) As Double
        Dim cpl(datalength) As Double
        Dim flag(datalength) As String

        'set data row
        Dim rowcount As Integer = 0
        For Each row As DataRow In data.Rows
            dates(rowcount) = row("Date")
            racedets(rowcount) = row("RaceDets")
            betrefs(rowcount) = row("BetRef")
            marketids(rowcount) = row("MarketID")
            selections(rowcount) = row("Selection")
            odds(rowcount) = row("Odds")
            results(rowcount) = row("Result")
            cprofit(rowcount) = 0
            ' The stake shown for a row was fixed after the previous row.
            stakes(rowcount) = c1stake


            'results and staking
            If results(rowcount) = "Won" Or results(rowcount) = "Assume Won" Then
                ' Example: stake 3 at odds 2 gives 3.00 profit, and with comsystem 5 it becomes
                ' 2.85.
                cprofit(rowcount) = Math.Round((c1stake * odds(rowcount)) - c1stake, 2)

                'if commission is true then remove commission from win
                If settings.comswitchsystem = True Then
                    cprofit(rowcount) = Math.Round(cprofit(rowcount) - (cprofit(rowcount) / 100 * settings.comsystem), 2)
                End If

                winners += 1

                'settle staking plan reset
                If rowcount = 0 Then
                    backcount0 = 0
                    backamount = 0
                    difference2 = 0
                    ' On the first row, a win sets backamount2 to 2 directly, so backpc is moved
                    ' onto the bank straight after this row.
                    backamount2 = 2
                Else

                    'underline controller
                    If difference2 = 0 Then
                        backamount = backamount
                    Else
                        'overline controller (added to cumulative)
                        backamount = Math.Round(backamount + c1stake, 2)

                    End If

                    'reset counter based on underline
                    If backamount = 0 Then
                        backcount0 = 0
                        difference2 = 0
                    Else
                        backcount0 = backcount0 + 1
                    End If

                    'reset counter based on controller
                    If backcount0 = settings.rt23 Then
                        backcount0 = 0
                        difference2 = 0
                        backamount = 0
                    Else

                    End If

                    'check counter for initial amount swtich
                    backamount2 = backamount2 + 1

                End If


            Else
                'lost bet
                cprofit(rowcount) = -c1stake
                'start count controller
                If rowcount = 0 Then
                    ' A loss on the first row only opens the deficit, with no counters to clear.
                    backamount = Math.Round(backamount - c1stake, 2)
                    backcount0 = 0
                    backamount2 = 0
                Else
                    backamount = Math.Round(backamount - c1stake, 2)

                    'underline controller
                    If backcount0 < 1 Then
                    Else
                        backcount0 = 0
                        difference2 = difference2 + 1
                    End If

                    ' Any loss restarts the count of consecutive wins used for moving the base.
                    backamount2 = 0
                End If

            End If

            ' S.Deficit shows backamount as it stands after this row's result.
            sdeficit(rowcount) = backamount

            totalbets += 1
            startbank = Math.Round(startbank + cprofit(rowcount), 2)
            cpl(rowcount) = Math.Round(startbank, 2)

            ' Example: two wins in a row after a loss bring backamount2 to 2, so backpc takes the
            ' current bank and the count starts again.
            If backamount2 = 2 Then
                backpc = cpl(rowcount)
                backamount2 = 0
            Else
                backpc = backpc
            End If


            Try
                If backcount0 >= 1 Then
                    ' The deficit stake covers the whole shortfall, so backamount −3.50 gives
                    ' 3.50. Raising difference2 makes a win at this stake count back into the
                    ' deficit.
                    c1stake2 = Math.Round(backamount * -1, 2)
                    difference2 = difference2 + 1
                Else
                    ' rt24 chooses whether the percentage is taken of backpc or of the fixed rt21.
                    If settings.rt24 = True Then
                        c1stake2 = Math.Round((backpc / 100 * settings.rt22), 2)
                    Else
                        c1stake2 = Math.Round((settings.rt21 / 100 * settings.rt22), 2)
                    End If
                End If
            Catch
                ' Any exception while setting the next stake makes that stake 0.
                c1stake2 = 0
            End Try


            c1stake = c1stake2

            ' Each row is flagged "0", so the Stop Loss and Target counts below stay at zero.
            flag(rowcount) = "0"

            'add toutputdata
            Dim newrow As DataRow = outputdata.NewRow

            newrow("No.") = rowcount + 1
            newrow("Date") = dates(rowcount)
            newrow("System") = system
            newrow("Race Dets") = racedets(rowcount)
            newrow("Selection") = selections(rowcount)
            newrow("Bet Ref") = betrefs(rowcount)
            newrow("MarketID") = marketids(rowcount)
            newrow("Odds") = odds(rowcount)
            newrow("Stake") = stakes(rowcount)
            newrow("Result") = results(rowcount)
            newrow("Profit") = cprofit(rowcount)
            newrow("S.Deficit") = sdeficit(rowcount)
            newrow("C.Profit") = cpl(rowcount)
            newrow("Flag") = flag(rowcount)

            outputdata.Rows.Add(newrow)

            rowcount = rowcount + 1
        Next

        'calc stats
        If results(rowcount - 1) = "Awaits" Then
            outputdata.ExtendedProperties.Add("nextstake", 0)
        Else
            outputdata.ExtendedProperties.Add("nextstake", c1stake)
        End If
        ' totalbets is the row count and above zero here. Example: 3 winners in 12 bets gives 25.
        Dim strikerate As Double = Math.Round(100 / (totalbets) * winners, 2)
        outputdata.ExtendedProperties.Add("totalbets", totalbets)
        outputdata.ExtendedProperties.Add("strikerate", strikerate)
        outputdata.ExtendedProperties.Add("cprofit", startbank)

        'LIVE OPERATIONS
        Dim sessionbets As Integer = 0
        ' The session keys are added even when live is False, holding these zero values.
        Dim sessionstrike As Double = 0
        Dim sessioncount As Integer = 0
        Dim sessionstop As Integer = 0
        Dim sessionwinners As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofit2 As Double = 0
        Dim sessionwinrow As Integer = 0
        Dim sessionlossrow As Integer = 0
        'get count of bets on the day

        If live = True Then
            Dim system1start As Integer = 0
            'get start position
            If system = "System1" Then system1start = sessionresets.system1start
            ' An unrecognised system name leaves the start at 0.
            If system = "System2" Then system1start = sessionresets.system2start
            If system = "System3" Then system1start = sessionresets.system3start
            If system = "System4" Then system1start = sessionresets.system4start
            If system = "System5" Then system1start = sessionresets.system5start
            If system = "System6" Then system1start = sessionresets.system6start
            If system = "System7" Then system1start = sessionresets.system7start
            If system = "System8" Then system1start = sessionresets.system8start

            ' A stored start more than one past the last row is moved back to one past the last row
            ' and saved for that system.
            If cpl.Length < system1start - 1 Then

                ' With the start one past the last row, the session loop runs no iterations and
                ' the totals stay zero.
                system1start = cpl.Length + 1
                If system = "System1" Then sessionresets.system1start = system1start
                If system = "System2" Then sessionresets.system2start = system1start
                If system = "System3" Then sessionresets.system3start = system1start
                If system = "System4" Then sessionresets.system4start = system1start
                If system = "System5" Then sessionresets.system5start = system1start
                If system = "System6" Then sessionresets.system6start = system1start
                If system = "System7" Then sessionresets.system7start = system1start
                If system = "System8" Then sessionresets.system8start = system1start
            End If

            ' The stored start counts from 1, so the session begins at index system1start − 1.
            For i As Integer = system1start - 1 To rowcount - 1
                If results(i) = "Awaits" Then
                Else
                    If flag(i) = "Stop Loss" Then sessionstop = sessionstop + 1
                    If flag(i) = "Target" Then sessioncount = sessioncount + 1
                End If
                ' sessionbets counts "Awaits" rows as well, but the profit sum below leaves them
                ' out.
                sessionbets = sessionbets + 1
                If results(i) = "Won" Or results(i) = "Assume Won" Then sessionwinners = sessionwinners + 1
                ' A win ends the loss streak and a loss ends the win streak, while other results
                ' leave both counts as they are.
                If results(i) = "Won" Or results(i) = "Assume Won" Then
                    sessionwinrow += 1
                    sessionlossrow = 0
                ElseIf results(i) = "Lost" Or results(i) = "Assume Lost" Then
                    sessionlossrow += 1
                    sessionwinrow = 0
                End If

                If (results(i) <> "Awaits") Then systemprofit = Math.Round(systemprofit + cprofit(i), 2)
            Next


            ' The bank at session start is the opening bank for a start of 1, otherwise the
            ' running bank of the row before.
            If system1start = 1 Then
                systemprofit2 = Math.Round(recordstartbank, 2)
            Else
                systemprofit2 = Math.Round(cpl(system1start - 2), 2)
            End If

            ' When there are no winners the strike rate is 0, which also covers a session with no
            ' bets.
            If sessionwinners = 0 Then
                sessionstrike = 0
            Else
                sessionstrike = Math.Round(100 / sessionbets * sessionwinners, 2)
            End If


        Else

        End If

        outputdata.ExtendedProperties.Add("systembets", sessionbets)
        outputdata.ExtendedProperties.Add("systemsessionstrike", sessionstrike)
        outputdata.ExtendedProperties.Add("systemsessioncount", sessioncount)
        outputdata.ExtendedProperties.Add("systemsessionstop", sessionstop)
        outputdata.ExtendedProperties.Add("systemsessionwinners", sessionwinners)
        outputdata.ExtendedProperties.Add("systemprofit", systemprofit)
        outputdata.ExtendedProperties.Add("systemprofitatstart", systemprofit2)
        outputdata.ExtendedProperties.Add("systemsessionwinrow", sessionwinrow)
        outputdata.ExtendedProperties.Add("systemsessionloserow", sessionlossrow)
        Return outputdata


    End Function
End Module
