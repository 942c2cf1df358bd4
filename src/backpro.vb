''' <summary>
''' Replays a list of bets under a target-chasing staking plan and writes one row per bet with its
''' stake, the amount the session still had to win, profit, running session and cumulative profit,
''' and a flag when a session ends. Each stake is the outstanding session target divided by a set
''' divisor. Wins shrink the target, and losses and each unfinished bet grow it. A session restarts
''' when the target is overshot, a stop loss is passed or a percentage profit goal is passed.
''' Totals, and when run live the statistics from the named system's stored session start row, are
''' returned in the table's extended properties.
''' </summary>
Module backpro

    ''' <summary>
    ''' Bets are taken in the row order of data, which must have Date, RaceDets, BetRef, MarketID,
    ''' Selection, Odds and Result columns. Each row is staked with the amount worked out after the
    ''' row before it, so the row order is the betting order. When live is True, the session
    ''' counters for system are reset first and the session figures are worked out at the end.
    ''' </summary>
    Public Function runbackpro(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable

        If live = True Then
            resetsessionstats(system)
        End If

        Dim dt As New DataTable

        'Clear any existing data to the table
        dt.Columns.Clear()
        dt.Rows.Clear()


        'Add the required columns to the data table
        dt.Columns.Add("No.", GetType(Integer))
        dt.Columns.Add("Date", GetType(DateTime))
        dt.Columns.Add("System", GetType(String))
        dt.Columns.Add("Race Dets", GetType(String))
        dt.Columns.Add("Selection", GetType(String))
        dt.Columns.Add("Bet Ref", GetType(String))
        dt.Columns.Add("MarketID", GetType(String))
        dt.Columns.Add("Odds", GetType(Double))
        dt.Columns.Add("Stake", GetType(Double))
        dt.Columns.Add("Target", GetType(Double))
        dt.Columns.Add("Next Target", GetType(Double))
        dt.Columns.Add("Result", GetType(String))
        dt.Columns.Add("Profit", GetType(Double))
        dt.Columns.Add("S.Profit", GetType(Double))
        dt.Columns.Add("C.Profit", GetType(Double))
        dt.Columns.Add("Flag", GetType(String))


        'Declare the novariables
        Dim stake As Double = 0
        Dim nextstake As Double = 0
        ' cprofit is the running bank. It starts at the configured bank rather than at zero, so
        ' C.Profit shows the balance after each bet.
        Dim cprofit As Double = Math.Round(settings.proadvancedbank, 2)
        Dim proadvancedbankstart As Single = cprofit

        Dim win As Integer = 0
        Dim wincount As Integer = 0
        ' backtarget is the bank at the start of the current session, and the Target % check
        ' measures session profit against a percentage of it.
        Dim backtarget As Single = settings.proadvancedbank
        ' One target unit is proadvancedper per cent of the bank. With a bank of 1000 and 5 per
        ' cent, the first outstanding target, backstoptarget, is 50.
        Dim backtargetnumber As Single = settings.proadvancedbank / 100 * settings.proadvancedper

        Dim backstoptarget As Single = backtargetnumber
        Dim sessionprofitcredit As Single = 0
        Dim startabove As Boolean = False
        Dim targethit As Boolean = False
        Dim stoploss As Boolean = False

        ' backstoploss also holds the bank at the start of the session. It sizes target growth in
        ' ratchet mode and sets the dynamic stop loss.
        Dim backstoploss As Double = settings.proadvancedbank

        ' The stake spreads the target over prodivisor bets, so a target of 50 with a divisor of
        ' 10 gives 5. In whole-number mode CInt rounds halves to even, so 2.5 becomes 2, and a
        ' result of 0 is raised to 1.
        If settings.proint = False Then
            'Work out the new stake
            stake = Math.Round(backtargetnumber / settings.prodivisor, 2)
        Else
            stake = CInt(backtargetnumber / settings.prodivisor)
            If stake = 0 Then
                stake = 1
            End If
        End If

        Dim lastrow As Integer = data.Rows.Count - 1

        ' With no bets, only the opening stake and zero totals are returned. The session keys
        ' added at the end are not added on this path.
        If lastrow = -1 Then
            dt.ExtendedProperties.Add("nextstake", stake)
            dt.ExtendedProperties.Add("totalbets", 0)
            dt.ExtendedProperties.Add("strikerate", 0)
            dt.ExtendedProperties.Add("cprofit", cprofit)
            Return dt
        End If

        ' Per-bet arrays sized to the row count hold each value until its row is written, and the
        ' session pass after the loop reads them again.
        Dim dates(lastrow) As Date
        Dim betrefs(lastrow) As String
        Dim racedets(lastrow) As String
        Dim selections(lastrow) As String
        Dim marketids(lastrow) As String
        Dim odds(lastrow) As Double
        Dim stakes(lastrow) As Double
        Dim targets(lastrow) As Double
        Dim dataresult(lastrow) As String
        Dim profits(lastrow) As Double
        Dim sessionprofits(lastrow) As Double
        Dim cprofits(lastrow) As Double
        Dim nexttargets(lastrow) As Double
        Dim flags(lastrow) As String

        Dim x As Integer = 0

        'Loop through the data and calculate the stake and profit 
        For Each row As DataRow In data.Rows

            'Extract the Bet results from the data table
            dates(x) = row("Date")
            racedets(x) = row("RaceDets")
            betrefs(x) = row("BetRef")
            marketids(x) = row("MarketID")
            selections(x) = row("Selection")
            odds(x) = row("Odds")
            dataresult(x) = row("Result")

            'Reset the variables
            profits(x) = 0
            stakes(x) = stake
            ' Target records what the session still needed before this bet. The three event flags
            ' are cleared because each one describes only this bet.
            targets(x) = Math.Round(backstoptarget, 2)
            startabove = False
            stoploss = False
            targethit = False

            'Work out profit and Close Profit
            If dataresult(x) = "Won" Or dataresult(x) = "Assume Won" Then

                'Calculate what would be won if the bet won
                Dim rp As Double = Math.Round(stake * odds(x) - stake, 2)

                'Check for the commission settings
                If settings.comswitchsystem = True Then
                    'calculate the loss of profit only
                    Dim comcal As Double = rp / 100 * settings.comsystem
                    ' Commission comes off winnings only: a 20.00 win with comsystem 5 loses 1.00
                    ' and books 19.00.
                    rp = Math.Round(rp - comcal, 2)
                End If
                profits(x) = rp
                'The Bet is a Winner
                wincount += 1
            Else
                ' Any result other than Won or Assume Won, Awaits included, is booked as a loss of
                ' the full stake.
                profits(x) = -stake
                ' The Bet is a Lost
            End If

            ' S.Profit runs from the last session restart. win counts every row, settled or not,
            ' and becomes totalbets.
            sessionprofitcredit = Math.Round(sessionprofitcredit + profits(x), 2)
            sessionprofits(x) = Math.Round(sessionprofitcredit, 2)
            win += 1

            cprofit = Math.Round(cprofit + profits(x), 2)
            cprofits(x) = Math.Round(cprofit, 2)


            'Work out the next bet stake
            backstoptarget = Math.Round(backstoptarget - profits(x), 2)

            ' The line above cuts the target by any winnings and adds any lost stake, so a target
            ' of 50 after a 5 loss becomes 55. Only a win that overshoots below zero ends the
            ' session here; a target landing on exactly 0 goes to the Else branch.
            If backstoptarget < 0 Then
                If settings.proratchetmode = True Then
                    ' In ratchet mode the fresh target is a percentage of the current bank, so it
                    ' grows with the bank; otherwise it always comes from the configured bank.
                    backstoptarget = Math.Round(((cprofit / 100 * settings.proadvancedper)), 2)
                Else
                    backstoptarget = Math.Round(((settings.proadvancedbank / 100 * settings.proadvancedper)), 2)
                End If

                'Target has been hit
                startabove = True

            Else
                ' While the session runs, each bet adds one more target unit. With a bank of 1000
                ' and 5 per cent, a target left at 55 becomes 105. In ratchet mode the unit comes
                ' from the bank at the start of the session.
                If settings.proratchetmode = True Then
                    backstoptarget = Math.Round(backstoptarget + ((backstoploss / 100 * settings.proadvancedper)), 2)
                Else
                    backstoptarget = Math.Round(backstoptarget + ((settings.proadvancedbank / 100 * settings.proadvancedper)), 2)
                End If

            End If

            ' Next Target is saved before any stop-loss or Target % reset below, so it shows the
            ' grown target rather than the restarted one.
            nexttargets(x) = Math.Round(backstoptarget, 2)

            'Deal with the stop loss
            If settings.prostopfixed = True Then
                'Stop Loss Hit Fixed
                If backstoptarget > settings.prostoploss Then
                    'Therer has been a stoploss
                    If settings.proratchetmode = True Then
                        ' A fixed stop loss fires once the outstanding target is greater than
                        ' prostoploss. The target then restarts the same way it does after a hit.
                        backstoptarget = Math.Round(((cprofit / 100 * settings.proadvancedper)), 2)
                    Else
                        backstoptarget = Math.Round(((settings.proadvancedbank / 100 * settings.proadvancedper)), 2)
                    End If

                    stoploss = True
                End If
            Else
                'Stop Loss Hit Dynamic
                Dim slhit As Double = Math.Round(backstoploss / 100 * settings.prostopdynamic, 2)


                ' The dynamic stop compares the target with a percentage of the bank at the start
                ' of the session. With 1000 and prostopdynamic 20, it fires once the target passes
                ' 200.
                If backstoptarget > slhit Then
                    'Therer has been a stoploss
                    If settings.proratchetmode = True Then
                        backstoptarget = Math.Round(((cprofit / 100 * settings.proadvancedper)), 2)
                    Else
                        backstoptarget = Math.Round(((settings.proadvancedbank / 100 * settings.proadvancedper)), 2)
                    End If

                    stoploss = True
                End If
            End If


            'Deal with the targethit if the target Y/N is set to Yes
            If settings.useprotarget = True Then
                ' Target % fires when session profit is strictly above protargetper per cent of
                ' the session-start bank, for example above 30 with a bank of 1000 and 3 per cent.
                Dim targetbank As Double = (backtarget / 100) * settings.protargetper
                If sessionprofitcredit > targetbank Then
                    targethit = True

                    If settings.proratchetmode = True Then
                        backstoptarget = Math.Round((cprofit / 100 * settings.proadvancedper), 2)
                    Else
                        backstoptarget = Math.Round(((settings.proadvancedbank / 100 * settings.proadvancedper)), 2)
                    End If

                End If
            End If


            ' Any of the three events starts a new session: session profit goes back to zero and
            ' both session-start banks move to the current balance. Flags are set in order, so
            ' when several fire the last one set is kept: Target % over Target over Stop Loss.
            If stoploss = True Or startabove = True Or targethit = True Then
                'This is the start of a new session with the BackTarget being reached
                sessionprofitcredit = 0   'Reset the session profit column
                backstoploss = cprofit  'Reset the session start profit for the new session
                backtarget = cprofits(x) 'what the bank will hav risen to

                If stoploss = True Then
                    flags(x) = "Stop Loss"
                End If

                If startabove = True Then
                    flags(x) = "Target"
                End If

                If targethit = True Then
                    flags(x) = "Target %"
                End If
            End If

            ' The next stake uses the target after any reset, with the same divisor and
            ' whole-number rules as the opening stake, and it applies to the following row.
            If settings.proint = False Then
                'Work out the new stake
                nextstake = Math.Round(backstoptarget / settings.prodivisor, 2)
            Else
                nextstake = CInt(backstoptarget / settings.prodivisor)
                If nextstake = 0 Then
                    nextstake = 1
                End If
            End If

            stake = nextstake


            'Add the row to the table
            Dim dr As DataRow = dt.NewRow

            dr("No.") = x + 1
            dr("Date") = dates(x)
            dr("System") = system
            dr("Race Dets") = racedets(x)
            dr("Selection") = selections(x)
            dr("Bet Ref") = betrefs(x)
            dr("MarketID") = marketids(x)
            dr("Odds") = odds(x)
            dr("Stake") = stakes(x)
            dr("Target") = targets(x)
            dr("Result") = dataresult(x)
            dr("Profit") = profits(x)
            dr("S.Profit") = sessionprofits(x)
            dr("C.Profit") = cprofits(x)
            dr("Flag") = flags(x)
            dr("Next Target") = nexttargets(x)

            dt.Rows.Add(dr)

            x += 1
        Next


        ' A last row that is still awaiting a result reports a next stake of 0.
        If dataresult(x - 1) = "Awaits" Then
            dt.ExtendedProperties.Add("nextstake", 0)
        Else
            dt.ExtendedProperties.Add("nextstake", nextstake)
        End If


        ' win is at least 1 here because empty input returned early; 5 winners in 20 bets gives
        ' 25.
        Dim strikerate As Double = Math.Round(100 / win * wincount, 2)


        dt.ExtendedProperties.Add("totalbets", win)
        dt.ExtendedProperties.Add("strikerate", strikerate)
        dt.ExtendedProperties.Add("cprofit", cprofit)


        'Work out the session details
        Dim systembets As Integer = 0
        Dim systemsessionstrike As Double = 0
        Dim systemsessioncount As Integer = 0
        Dim systemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0

        ' Session figures cover the rows from this system's stored start row, counted from 1, to
        ' the end. When the call is not live, every session key is added as 0.
        If live = True Then
            Dim sessionstart As Integer = 0
            If system = "System1" Then
                sessionstart = system1start
            End If
            If system = "System2" Then
                sessionstart = system2start
            End If
            If system = "System3" Then
                sessionstart = system3start
            End If
            If system = "System4" Then
                sessionstart = system4start
            End If
            If system = "System5" Then
                sessionstart = system5start
            End If
            If system = "System6" Then
                sessionstart = system6start
            End If
            If system = "System7" Then
                sessionstart = system7start
            End If
            If system = "System8" Then
                sessionstart = system8start
            End If

            ' A stored start more than one row past the end is moved back to one row past the end
            ' and saved for this system.
            If cprofits.Length < sessionstart - 1 Then
                ' With 5 rows, a stored start of 8 becomes 6, and the loop below then runs from
                ' index 5 to 4 and counts nothing.
                sessionstart = cprofits.Length + 1
                If system = "System1" Then
                    system1start = sessionstart
                End If
                If system = "System2" Then
                    system2start = sessionstart
                End If
                If system = "System3" Then
                    system3start = sessionstart
                End If
                If system = "System4" Then
                    system4start = sessionstart
                End If
                If system = "System5" Then
                    system5start = sessionstart
                End If
                If system = "System6" Then
                    system6start = sessionstart
                End If
                If system = "System7" Then
                    system7start = sessionstart
                End If
                If system = "System8" Then
                    system8start = sessionstart
                End If
            End If

            ' Awaits rows skip the flag tallies and the profit sum but still count in systembets.
            ' Target and Target % both add to systemsessioncount.
            For y As Integer = sessionstart - 1 To x - 1
                If dataresult(y) = "Awaits" Then
                    'Do not process following - work out the last live bet suggestions 
                ElseIf flags(y) = "Stop Loss" Then
                    systemsessionstop += 1
                ElseIf flags(y) = "Target" Then
                    systemsessioncount += 1
                ElseIf flags(y) = "Target %" Then
                    systemsessioncount += 1
                End If
                systembets += 1
                'Calculate the session strikerate
                If dataresult(y) = "Won" Or dataresult(y) = "Assume Won" Then
                    systemsessionwinners += 1
                End If


                'Work out the win or Loss row
                If dataresult(y) = "Won" Or dataresult(y) = "Assume Won" Then
                    ' Win and loss streaks reset each other, so only the streak running at the
                    ' last settled row remains. Awaits rows leave both streaks unchanged.
                    systemsessionwinrow += 1
                    systemsessionloserow = 0
                ElseIf dataresult(y) = "Lost" Or dataresult(y) = "Assume Lost" Then
                    systemsessionloserow += 1
                    systemsessionwinrow = 0
                End If

                If dataresult(y) <> "Awaits" Then
                    systemprofit = Math.Round(systemprofit + profits(y), 2)
                End If
            Next

            ' The session's opening balance is the configured bank when the session starts at row
            ' 1. Otherwise it is the cumulative balance after the row before the start, so a start
            ' of 4 reads cprofits(2).
            If sessionstart = 1 Then
                systemprofitatstart = Math.Round(proadvancedbankstart, 2)
            Else
                systemprofitatstart = Math.Round(cprofits(sessionstart - 2), 2)
            End If

            'Calculate the Session strikerate
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
                ' If there are winners, systembets is at least 1, so this division cannot be by
                ' zero; 2 winners in 8 bets gives 25.
                systemsessionstrike = Math.Round(100 / systembets * systemsessionwinners, 2)
            End If
        End If


        dt.ExtendedProperties.Add("systembets", systembets)
        dt.ExtendedProperties.Add("systemsessionstrike", systemsessionstrike)
        dt.ExtendedProperties.Add("systemsessioncount", systemsessioncount)
        dt.ExtendedProperties.Add("systemsessionstop", systemsessionstop)
        dt.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        dt.ExtendedProperties.Add("systemprofit", systemprofit)
        dt.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        dt.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        dt.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return dt

    End Function

End Module
