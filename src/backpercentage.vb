Module backpercentage

    ''' <summary>
    ''' Recalculates every bet under the percentage-of-bank plan and returns a new table with one
    ''' row per input row, in the same order. Input rows need Date, RaceDets, BetRef, MarketID,
    ''' Selection, Odds and Result, and must be sorted by date for the New Day flags to fall where
    ''' days change.
    ''' </summary>
    Public Function runbackpercentage(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable

        ' Only a live run touches the per-system session state. With live False the session
        ' properties are still added but stay 0.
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
        dt.Columns.Add("Result", GetType(String))
        dt.Columns.Add("Profit", GetType(Double))
        dt.Columns.Add("C.Profit", GetType(Double))
        dt.Columns.Add("Flag", GetType(String))

        'Declare the novariables
        Dim stake As Double = 0
        Dim nextstake As Double = 0
        ' C.Profit is a running bank that starts at the starting bank, not at zero. For example,
        ' bank 200 and a first win of 5 gives 205.
        Dim cprofit As Double = Math.Round(settings.percentagestart, 2)
        Dim percentagestart As Single = cprofit

        Dim win As Integer = 0
        Dim wincount As Integer = 0

        ' This is the highest bank reached so far. It starts at the starting bank and only rises,
        ' so ratchet stakes never fall after losses.
        Dim highestbank As Double = cprofit


        'Work out the new stake
        stake = Math.Round((settings.percentagestart / 100) * settings.percentagestakepercent, 2)

        Dim lastrow As Integer = data.Rows.Count - 1

        ' An empty input returns only the opening stake and the three totals, and the session keys
        ' are not added. For example, an opening bank of 200 at 5 percent gives a stake of 10.00.
        If lastrow = -1 Then
            dt.ExtendedProperties.Add("nextstake", stake)
            dt.ExtendedProperties.Add("totalbets", 0)
            dt.ExtendedProperties.Add("strikerate", 0)
            dt.ExtendedProperties.Add("cprofit", cprofit)
            Return dt
        End If

        Dim AdjustedDate As Date = DateTime.Now
        ' The clock is shifted by profilesettings1.grussgmt hours before it decides whether the
        ' last bet's day is over.
        AdjustedDate = AdjustedDate.AddHours(profilesettings1.grussgmt)

        Dim dates(lastrow) As Date
        Dim betrefs(lastrow) As String
        Dim racedets(lastrow) As String
        Dim selections(lastrow) As String
        Dim marketids(lastrow) As String
        Dim odds(lastrow) As Double
        Dim stakes(lastrow) As Double
        Dim dataresult(lastrow) As String
        Dim profits(lastrow) As Double
        Dim cprofits(lastrow) As Double
        Dim flags(lastrow) As String

        Dim x As Integer = 0

        'Loop through the data and calculate the stake and profit 
        For Each row As DataRow In data.Rows

            'Extract the Bet results from the data table
            dates(x) = row("Date")
            ' Input column names differ from the output ones, such as RaceDets here and "Race
            ' Dets" below.
            racedets(x) = row("RaceDets")
            betrefs(x) = row("BetRef")
            marketids(x) = row("MarketID")
            selections(x) = row("Selection")
            odds(x) = row("Odds")
            dataresult(x) = row("Result")

            'Reset the variables
            profits(x) = 0
            ' This row's stake was fixed by the previous row's calculation, or is the opening
            ' stake on the first row.
            stakes(x) = stake


            'Work out profit and Close Profit
            If dataresult(x) = "Won" Or dataresult(x) = "Assume Won" Then

                'Calculate what would be won if the bet won
                Dim rp As Double = Math.Round(stake * odds(x) - stake, 2)

                'Check for the commission settings
                If settings.comswitchsystem = True Then
                    'calculate the loss of profit only
                    Dim comcal As Double = rp / 100 * settings.comsystem
                    ' Commission comes off the winnings only. For example, stake 10 at odds 3.0
                    ' wins 20, and 5 percent commission leaves 19.00.
                    rp = Math.Round(rp - comcal, 2)
                End If
                profits(x) = rp
                'The Bet is a Winner
                wincount += 1
            Else
                ' Every other result, including "Awaits", books a loss of the full stake into the
                ' running bank.
                profits(x) = -stake
                ' The Bet is a Lost
            End If

            ' win counts every row, not only winners. It is both the bet total and the strike-rate
            ' divisor.
            win += 1
            ' Rounding at each step keeps the running bank equal to the sum of the rounded row
            ' profits.
            cprofit = Math.Round(cprofit + profits(x), 2)
            cprofits(x) = Math.Round(cprofit, 2)

            'determine if the next day has started

            Dim currentdate As Date = dates(x)

            ' A row is flagged New Day when the next row falls on a later calendar date.
            ' data.Rows(x + 1) assumes the same order as the For Each.
            If x < lastrow Then
                Dim nextdate As Date = data.Rows(x + 1)("Date")
                If nextdate.Date > currentdate.Date Then
                    flags(x) = "New Day"
                End If
            Else
                ' The last row has no successor, so it is flagged once the adjusted clock has
                ' moved past its date.
                If AdjustedDate.Date > currentdate.Date Then
                    flags(x) = "New Day"
                End If
            End If

            'Work out the stake
            If settings.perprofitcheck = False Then
                If settings.percentman = True Or settings.percentusenumberbets = True Then
                    ' And binds tighter than Or, so this reads (New Day And percentman) Or
                    ' (percentusenumberbets And (x + 1) Mod percentnumberbets = 0). Neither
                    ' operator short-circuits, so the Mod always runs. With percentnumberbets 5
                    ' the stake is recalculated after rows 5, 10 and 15.
                    If flags(x) = "New Day" And settings.percentman = True Or settings.percentusenumberbets = True And (x + 1) Mod settings.percentnumberbets = 0 Then
                        'This is the point to increase the stake
                        If settings.percentratchet = True Then
                            'Ratchet The stake up or keep the highest stake
                            If cprofit > highestbank Then
                                ' In ratchet mode the stake is a percentage of the highest bank.
                                ' For example, a peak of 250 at 4 percent keeps the stake at 10.00
                                ' even after the bank drops to 200.
                                highestbank = cprofit

                                nextstake = Math.Round(cprofit / 100 * settings.percentagestakepercent, 2)
                            Else
                                nextstake = Math.Round(highestbank / 100 * settings.percentagestakepercent, 2)
                            End If
                        Else
                            'Determine if the bank has gone below the threshold

                            If cprofit < settings.percentagestart And settings.permincheck = True Then
                                ' With permincheck on, a bank below the start still stakes the
                                ' starting percentage. For example, start 200 at 5 percent gives
                                ' 10.00 while the bank is 150.
                                nextstake = Math.Round(((settings.percentagestart / 100) * settings.percentagestakepercent), 2)
                            Else
                                nextstake = Math.Round(cprofit / 100 * settings.percentagestakepercent, 2)
                            End If
                        End If
                    Else
                        ' Between recalculation points the stake is carried forward unchanged.
                        nextstake = Math.Round((stake), 2)
                    End If
                Else
                    'Work out the Percent staking

                    'Work out the stake
                    If settings.percentratchet = True Then
                        'Ratchet The stake up or keep the highest stake
                        If cprofit > highestbank Then
                            ' Without day or bet-count recalculation, the stake is recalculated
                            ' after every bet.
                            highestbank = cprofit

                            nextstake = Math.Round(cprofit / 100 * settings.percentagestakepercent, 2)
                        Else
                            nextstake = Math.Round(highestbank / 100 * settings.percentagestakepercent, 2)
                        End If
                    Else
                        'Determine if the bank has gone below the threshold

                        If cprofit < settings.percentagestart And settings.permincheck = True Then
                            nextstake = Math.Round(((settings.percentagestart / 100) * settings.percentagestakepercent), 2)
                        Else
                            nextstake = Math.Round(cprofit / 100 * settings.percentagestakepercent, 2)
                        End If
                    End If

                End If
            Else
                ' In profit mode the stake is a base part bc plus bp, which is perprofitvalue
                ' percent of the bank above the start. For example, with start 200, a 5 percent
                ' stake, perprofitvalue 10 and bank 260, bc is 10.00, bp is 6.00 and the stake is
                ' 16.00.
                If settings.percentman = True Or settings.percentusenumberbets = True Then
                    ' This is the same condition as above, so the profit-mode stake changes only
                    ' at the same recalculation points.
                    If flags(x) = "New Day" And settings.percentman = True Or settings.percentusenumberbets = True And (x + 1) Mod settings.percentnumberbets = 0 Then
                        'This is the point to increase the stake

                        If settings.percentratchet = True Then 'If the Ratchet mode is on
                            'Ratchet The stake up or keep the highest stake
                            If cprofit > highestbank Then 'If the profit is greater than the last reached highest point
                                highestbank = cprofit 'Set the new higehst point

                                Dim cpbankstart As Double = settings.percentagestart
                                If cprofit < settings.percentagestart And settings.permincheck = False Then
                                    cpbankstart = cprofit
                                End If

                                'Work out what percentage the last win is to the original bank
                                Dim bc As Single = Math.Round(((cpbankstart / 100) * settings.percentagestakepercent), 2)

                                'Work out what percentage the last win is to the original bank
                                Dim bp As Single = Math.Round((cprofit - settings.percentagestart), 2)

                                'Now set the next stake
                                If bp > 0 Then
                                    ' Only profit above the starting bank adds to the stake, so bp
                                    ' is never negative.
                                    bp = Math.Round(((bp / 100) * settings.perprofitvalue), 2)
                                Else
                                    bp = 0
                                End If

                                nextstake = Math.Round(bc + bp, 2)
                            Else
                                'get the percentage of the bank

                                Dim cpbankstart As Double = settings.percentagestart
                                If highestbank < settings.percentagestart And settings.permincheck = False Then
                                    cpbankstart = highestbank
                                End If

                                'Work out what percentage the last win is to the original bank
                                Dim bc As Single = Math.Round(((cpbankstart / 100) * settings.percentagestakepercent), 2)

                                'Work out what percentage the last win is to the original bank
                                Dim bp As Single = Math.Round((highestbank - settings.percentagestart), 2)

                                'Now set the next stake
                                If bp > 0 Then
                                    bp = Math.Round(((bp / 100) * settings.perprofitvalue), 2)
                                Else
                                    bp = 0
                                End If

                                ' Below the peak, bp comes from highestbank, so the stake holds
                                ' at the level set at the peak.
                                nextstake = Math.Round(bc + bp, 2)
                            End If
                        Else
                            Dim cpbankstart As Double = settings.percentagestart
                            ' With permincheck off, a bank below the start shrinks the base part.
                            ' For example, bank 150 at 5 percent gives 7.50, and bp is then 0.
                            If cprofit < settings.percentagestart And settings.permincheck = False Then
                                cpbankstart = cprofit
                            End If

                            'Work out what percentage the last win is to the original bank
                            Dim bc As Single = Math.Round(((cpbankstart / 100) * settings.percentagestakepercent), 2)

                            'Work out what percentage the last win is to the original bank
                            Dim bp As Single = Math.Round((cprofit - settings.percentagestart), 2)

                            'Now set the next stake
                            If bp > 0 Then
                                bp = Math.Round(((bp / 100) * settings.perprofitvalue), 2)
                            Else
                                bp = 0
                            End If

                            nextstake = Math.Round(bc + bp, 2)
                        End If
                    Else
                        nextstake = Math.Round((stake), 2)
                    End If
                Else
                    'Work out the stake
                    If settings.percentratchet = True Then
                        'Ratchet The stake up or keep the highest stake
                        If cprofit > highestbank Then
                            highestbank = cprofit
                            Dim cpbankstart As Double = settings.percentagestart
                            If cprofit < settings.percentagestart And settings.permincheck = False Then
                                cpbankstart = cprofit
                            End If

                            'Work out what percentage the last win is to the original bank
                            Dim bc As Single = Math.Round(((cpbankstart / 100) * settings.percentagestakepercent), 2)


                            'Work out what percentage the last win is to the original bank
                            Dim bp As Single = Math.Round((cprofit - settings.percentagestart), 2)

                            'Now set the next stake
                            If bp > 0 Then
                                bp = Math.Round(((bp / 100) * settings.perprofitvalue), 2)
                            Else
                                bp = 0
                            End If

                            nextstake = Math.Round(bc + bp, 2)
                        Else
                            'get the percentage of the bank
                            Dim cpbankstart As Double = settings.percentagestart
                            If highestbank < settings.percentagestart And settings.permincheck = False Then
                                cpbankstart = highestbank
                            End If

                            'Work out what percentage the last win is to the original bank
                            Dim bc As Single = Math.Round(((cpbankstart / 100) * settings.percentagestakepercent), 2)

                            'Work out what percentage the last win is to the original bank
                            Dim bp As Single = Math.Round((highestbank - settings.percentagestart), 2)

                            'Now set the next stake
                            If bp > 0 Then
                                bp = Math.Round(((bp / 100) * settings.perprofitvalue), 2)
                            Else
                                bp = 0
                            End If

                            nextstake = Math.Round(bc + bp, 2)
                        End If
                    Else
                        Dim cpbankstart As Double = settings.percentagestart
                        If cprofit < settings.percentagestart And settings.permincheck = False Then
                            cpbankstart = cprofit
                        End If

                        'Work out what percentage the last win is to the original bank
                        Dim bc As Single = Math.Round(((cpbankstart / 100) * settings.percentagestakepercent), 2)


                        'Work out what percentage the last win is to the original bank
                        Dim bp As Single = Math.Round((cprofit - settings.percentagestart), 2)

                        'Now set the next stake
                        If bp > 0 Then
                            bp = Math.Round(((bp / 100) * settings.perprofitvalue), 2)
                        Else
                            bp = 0
                        End If

                        nextstake = Math.Round(bc + bp, 2)
                    End If
                End If
            End If


            ' The stake is replaced only after this row's profit has used the old value.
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
            dr("Result") = dataresult(x)
            dr("Profit") = profits(x)
            dr("C.Profit") = cprofits(x)
            dr("Flag") = flags(x)

            dt.Rows.Add(dr)

            x += 1
        Next

        ' A pending last bet reports a next stake of 0 rather than a suggestion.
        If dataresult(x - 1) = "Awaits" Then
            dt.ExtendedProperties.Add("nextstake", 0)
        Else
            dt.ExtendedProperties.Add("nextstake", nextstake)
        End If


        ' This is the strike rate over all rows, so 3 winners in 8 rows gives 37.5. win is at
        ' least 1 here because empty input returned earlier, and pending rows count in the
        ' divisor.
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

        If live = True Then
            Dim sessionstart As Integer = 0
            ' sessionstart is the 1-based row where the current session began, read from the
            ' global for this system. Any name other than System1 to System8 leaves it at 0.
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
            ' and saved for this system. For example, with 5 rows a start of 8 becomes 6.
            If cprofits.Length < sessionstart - 1 Then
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

            ' Pending rows still count in systembets but skip the flag counts and the session
            ' profit.
            For y As Integer = sessionstart - 1 To x - 1
                If dataresult(y) = "Awaits" Then
                    'Do not process following - work out the last live bet suggestions 
                ElseIf flags(y) = "Stop Loss" Then
                    systemsessionstop += 1
                ElseIf flags(y) = "Target" Then
                    systemsessioncount += 1
                End If
                systembets += 1
                'Calculate the session strikerate
                If dataresult(y) = "Won" Or dataresult(y) = "Assume Won" Then
                    systemsessionwinners += 1
                End If


                'Work out the win or Loss row
                If dataresult(y) = "Won" Or dataresult(y) = "Assume Won" Then
                    ' The runs hold the current streak at the end of the session. A win clears the
                    ' losing run and a loss clears the winning run, so W W L leaves winrow 0 and
                    ' loserow 1. Other results leave both runs unchanged.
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

            ' This is the bank before the session's first bet: the starting bank for row 1,
            ' otherwise the C.Profit of row sessionstart - 1. For example, sessionstart 4 reads
            ' cprofits(2).
            If sessionstart = 1 Then
                systemprofitatstart = Math.Round(percentagestart, 2)
            Else
                systemprofitatstart = Math.Round(cprofits(sessionstart - 2), 2)
            End If

            'Calculate the Session strikerate
            If systemsessionwinners = 0 Then
                systemsessionstrike = 0
            Else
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
