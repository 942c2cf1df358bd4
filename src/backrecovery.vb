''' <summary>
''' Replays a table of bets in order under a recovery staking plan and returns a new table with each
''' bet's stake, profit, deficit and running bank, plus summary figures in its ExtendedProperties.
''' The first stake is a percentage of settings.recstart. Each later stake is chosen from the
''' deficit and counters left by the bets before it, so rows must arrive in betting order. When live
''' is True, resetsessionstats is called first. A second pass then runs over the rows from the
''' system's stored start position in sessionresets to give session totals, and that start may be
''' written back to sessionresets.
''' </summary>
Module backrecovery
    Public Function runbackrecovery(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean) As DataTable

        'setup output
        If live = True Then
            resetsessionstats(system)
        End If

        ' The empty-input return and the normal return both use the fourteen columns added below,
        ' and "No." counts from 1.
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
        ' c1stake is the stake for the current row and c1stake2 the stake worked out for the next
        ' one; at the end of each row c1stake2 is copied into c1stake.
        Dim c1stake2 As Double = 0

        ' startbank becomes the running bank as each row's profit is added, while recordstartbank
        ' keeps the opening value for a session that starts at row 1.
        Dim startbank As Double = Math.Round(settings.recstart, 2)
        Dim recordstartbank As Single = startbank
        Dim totalbets As Integer = 0
        Dim winners As Integer = 0
        Dim backbets As Integer = settings.recbets
        Dim backpc As Single = settings.recstart
        Dim backpc2 As Single = settings.recpercent
        ' backcount counts losses in the open recovery run, backcount0 counts wins since the last
        ' loss while a run is open, and backamount holds the run's deficit as a negative number.
        Dim backcount As Integer = 0
        Dim backsum As Single = settings.recamount
        Dim backamount As Single = 0
        Dim backamount2 As Single = 0
        Dim backcount0 As Integer = 0
        Dim comflag As Boolean = settings.reccom
        Dim backinitialstake As Boolean = settings.recinitialstake

        ' difference holds the base stake from when the current run began; it is only used when
        ' settings.recinitialstake is True.
        Dim difference As Single = 0
        Dim difference2 As Single

        ' Example: recstart 100 and recpercent 2 give a first stake of 2.00.
        c1stake = Math.Round((settings.recstart / 100 * settings.recpercent), 2)


        Dim datalength As Integer = data.Rows.Count - 1

        'check that data rows exist
        If datalength = -1 Then
            ' Empty input returns only these four properties, so the session keys added at the end
            ' are absent from this table.
            outputdata.ExtendedProperties.Add("nextstake", c1stake)
            outputdata.ExtendedProperties.Add("totalbets", 0)
            outputdata.ExtendedProperties.Add("strikerate", 0)
            outputdata.ExtendedProperties.Add("cprofit", startbank)
            Return outputdata
        End If

        ' Each array has one slot per input row, and index i matches row i of both data and
        ' outputdata.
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
            ' Columns are read by name, so data must have Date, RaceDets, BetRef, MarketID,
            ' Selection, Odds and Result with values convertible to these types.
            dates(rowcount) = row("Date")
            racedets(rowcount) = row("RaceDets")
            betrefs(rowcount) = row("BetRef")
            marketids(rowcount) = row("MarketID")
            selections(rowcount) = row("Selection")
            odds(rowcount) = row("Odds")
            results(rowcount) = row("Result")
            cprofit(rowcount) = 0
            ' The stake shown for a row is the one decided after the previous row, not anything
            ' computed in this pass.
            stakes(rowcount) = c1stake

            'check whether to revert to original % staking plan
            If rowcount = 0 Then
                ' difference is only refreshed while no run is open, so during a run it keeps the
                ' stake of the bet that opened it.
                difference = c1stake
            Else
                If backcount = 0 Then
                    difference = c1stake
                End If
            End If


            'results and staking
            If results(rowcount) = "Won" Or results(rowcount) = "Assume Won" Then
                ' Example: stake 2 at odds 3.5 gives 2 × 3.5 − 2 = 5.00, and with comsystem 5 the
                ' commission step leaves 4.75.
                cprofit(rowcount) = Math.Round((c1stake * odds(rowcount)) - c1stake, 2)

                'if commission is true then remove commission from win
                If settings.comswitchsystem = True Then
                    cprofit(rowcount) = Math.Round(cprofit(rowcount) - (cprofit(rowcount) / 100 * settings.comsystem), 2)
                End If
                winners += 1

                'settle staking plan reset
                If rowcount = 0 Then
                    backcount = 0
                    backcount0 = 0
                    backamount = 0
                    backamount2 = 0
                Else
                    'sort out the stake amount if the backinitialstake setting is true
                    If backinitialstake = True And backcount <> 0 Then
                        ' With recinitialstake on, the base stake that was added into this stake
                        ' is taken back out, so the deficit is reduced by the stake minus
                        ' difference.
                        backamount = backamount + (c1stake - difference)
                    Else
                        backamount = backamount + c1stake
                    End If

                    If backcount <> 0 Then
                        'reset controller
                        If backcount0 + 1 < settings.recbets Then
                            backcount0 = backcount0 + 1
                            backcount = backcount 'keep controller for plan
                        Else
                            backamount = 0
                            backamount2 = 0
                            backcount0 = 0
                            backcount = 0 'reset controller
                        End If
                    Else
                        'reset the controller
                        backamount2 = 0
                        backamount = 0
                        backcount0 = 0
                        backcount = 0
                    End If

                End If


            Else
                'lost bet
                cprofit(rowcount) = -c1stake
                difference2 = cprofit(rowcount) * -1

                ' A loss deepens the deficit and sets backcount0 back to 0, so the win count
                ' toward clearing the run starts again.
                backamount = backamount + cprofit(rowcount)
                backamount2 = backamount + cprofit(rowcount)
                backcount += 1
                backcount0 = 0

                'reset counter for new plan if target bet is reached
                If backcount - 1 = settings.reccycle Then
                    backcount = 0
                    backcount0 = 0
                    backamount = 0
                End If

            End If

            totalbets += 1
            startbank = Math.Round(startbank + cprofit(rowcount), 2)
            cpl(rowcount) = Math.Round(startbank, 2)

            'calculate stake based on premise
            Dim tt As Single = backamount

            tt = Math.Round(tt, 2)
            ' S.Deficit records the deficit after this row's result, rounded to two decimals.
            sdeficit(rowcount) = tt

            'reset controller
            If backcount0 = 0 And backcount = 0 Then
                If settings.reclink = True Then
                    backpc = cpl(rowcount)
                Else
                    backpc = backpc
                End If
            End If

            ' There are three cases. With no open run, the stake is the base percentage. With wins
            ' since the last loss, the previous stake is kept. Straight after a loss, the deficit
            ' is spread out.
            If backcount = 0 Then
                c1stake2 = Math.Round((backpc / 100 * backpc2), 2)
            Else
                If backcount0 <> 0 Then
                    c1stake2 = c1stake2
                Else
                    ' The deficit is scaled by recamount percent and split over recbets stakes.
                    ' Example: deficit −10, recamount 100 and recbets 5 give 10 / 100 × 100 / 5 =
                    ' 2.00.
                    c1stake2 = Math.Round(((backamount * -1) / 100 * backsum / (backbets)), 2)



                    If backinitialstake = True Then
                        c1stake2 = Math.Round(c1stake2 + difference, 2)
                    End If

                    'sort out commission
                    If comflag = True Then
                        If settings.comswitchsystem = True Then
                            ' Commission is added on top, including commission on that commission.
                            ' Example: stake 4 with comsystem 5 gives 0.20 plus 5% of that, so
                            ' 0.21 and a stake of 4.21.
                            Dim cosr As Single = c1stake2 / 100 * settings.comsystem
                            cosr = cosr + (cosr / 100 * settings.comsystem)
                            c1stake2 = Math.Round(c1stake2 + cosr, 2)
                        Else
                        End If
                    Else
                    End If
                End If
            End If

            c1stake = c1stake2

            ' Every row here is flagged "0", so the Stop Loss and Target tallies in the live pass
            ' stay at zero for this table.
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
        ' totalbets equals the number of rows and is above zero here. Example: 4 winners in 10
        ' bets gives 40.
        Dim strikerate As Double = Math.Round(100 / (totalbets) * winners, 2)
        outputdata.ExtendedProperties.Add("totalbets", totalbets)
        outputdata.ExtendedProperties.Add("strikerate", strikerate)
        outputdata.ExtendedProperties.Add("cprofit", startbank)

        'LIVE OPERATIONS
        Dim sessionbets As Integer = 0
        ' These keep their zero values when live is False but are still added as properties, so
        ' the session keys are present whenever rows exist.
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
            'reset start position
            If system = "System1" Then system1start = sessionresets.system1start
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

                ' After this clamp the loop below runs no iterations, so the session counts and
                ' profit stay at zero.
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

            ' The stored start counts from 1, so index system1start − 1 is the session's first
            ' row.
            For i As Integer = system1start - 1 To rowcount - 1
                If results(i) = "Awaits" Then
                Else
                    If flag(i) = "Stop Loss" Then sessionstop = sessionstop + 1
                    If flag(i) = "Target" Then sessioncount = sessioncount + 1
                End If
                ' sessionbets includes "Awaits" rows, while the profit sum below skips them.
                sessionbets = sessionbets + 1
                If results(i) = "Won" Or results(i) = "Assume Won" Then sessionwinners = sessionwinners + 1
                ' The streaks describe the last settled rows. Any other result, such as "Awaits",
                ' leaves both counts unchanged.
                If results(i) = "Won" Or results(i) = "Assume Won" Then
                    sessionwinrow += 1
                    sessionlossrow = 0
                ElseIf results(i) = "Lost" Or results(i) = "Assume Lost" Then
                    sessionlossrow += 1
                    sessionwinrow = 0
                End If

                If (results(i) <> "Awaits") Then systemprofit = Math.Round(systemprofit + cprofit(i), 2)
            Next


            ' systemprofitatstart is the bank just before the session's first row: the opening
            ' bank when the start is 1, otherwise the previous row's running bank.
            If system1start = 1 Then
                systemprofit2 = Math.Round(recordstartbank, 2)
            Else
                systemprofit2 = Math.Round(cpl(system1start - 2), 2)
            End If

            ' Testing winners rather than bets also keeps an empty session from dividing by zero.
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
