''' <summary>
''' Replays a list of back bets under a parlay plan, rolling the winnings from each win into the
''' next stake. A chain ends when it reaches a target, hits a stop, or, with daily resets on, ends
''' on a new day. The bets are returned as a table, with summary figures in its ExtendedProperties.
''' cc counts the wins in the current chain and multistake holds the stake being built up;
''' parlaybank is the bank when the chain began and parlaybankdep is the highest bank seen. After
''' each bet, profit is booked, reset rules are checked in a fixed order, and the next stake is
''' either a fresh percent of the linked bank or the grown multistake. When live, session stats are
''' reset through sessionresets first, and totals are taken from that system's stored session start
''' row.
''' </summary>
Module backparlay
    Public Function runbackparlay(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable

        If live = True Then
            sessionresets.resetsessionstats(system)
        End If

        Dim dt As New DataTable
        dt.Columns.Clear()
        dt.Rows.Clear()

        dt.Columns.Add("No.", GetType(Integer))
        dt.Columns.Add("Date", GetType(Date))
        dt.Columns.Add("System", GetType(String))
        dt.Columns.Add("Race Dets", GetType(String))
        dt.Columns.Add("Selection", GetType(String))
        dt.Columns.Add("Bet Ref", GetType(String))
        dt.Columns.Add("MarketID", GetType(String))
        dt.Columns.Add("Odds", GetType(Double))
        dt.Columns.Add("Stake", GetType(Double))
        dt.Columns.Add("Parlay No.", GetType(Integer))
        dt.Columns.Add("Result", GetType(String))
        dt.Columns.Add("Profit", GetType(Double))
        dt.Columns.Add("C.Profit", GetType(Double))
        dt.Columns.Add("Flag", GetType(String))

        Dim cc As Integer = 0

        ' linkedstake is the bank that fresh chains are staked from; it stays at the start bank
        ' unless linking or ratchet is on.
        Dim linkedstake As Single = Math.Round(settings.parlaybank, 2)

        Dim systemstring As String = settings.parlaylistv

        ' stakelist holds the bespoke per-step retain percents from a comma-separated setting; for
        ' example, "50,25" retains 50 percent at the first win and 25 at the second. Its length
        ' also ends a bespoke chain.
        Dim stakelist() As String = systemstring.Split(",")

        Dim nextstake As Double = 0
        Dim multistake As Double = 0
        Dim poststake As Double = 0

        ' cprofit is a running bank starting from the start bank; parlaybankdep tracks its highest
        ' value and parlaybank its value at the start of the current chain.
        Dim cprofit As Double = settings.parlaybank
        Dim cprofitf As Single = cprofit

        Dim parlaybankdep As Single = cprofit
        Dim parlaybank As Double = cprofit

        Dim betcount As Integer = 0
        Dim wincount As Integer = 0

        'first bet reffer
        nextstake = Math.Round(linkedstake / 100 * settings.parlayper, 2)

        multistake = nextstake

        'Race Dets (Track & Race Time)
        'bet ref
        'market id
        'selection
        'odds
        'stake
        'multiple
        'result
        'profit
        'c.profit
        'flag
        Dim len As Integer = data.Rows.Count - 1

        ' With no rows the table is returned empty, with the first fresh stake as the next stake
        ' and no session properties.
        If len = -1 Then
            dt.ExtendedProperties.Add("nextstake", nextstake)
            dt.ExtendedProperties.Add("totalbets", 0)
            dt.ExtendedProperties.Add("strikerate", 0)
            dt.ExtendedProperties.Add("cprofit", cprofit)
            Return dt
        End If

        Dim timenow As DateTime = DateTime.Now

        ' Current time shifted by the profile's hour offset, used to decide whether the last row's
        ' day has ended.
        timenow = timenow.AddHours(profilesettings1.grussgmt)

        Dim dates(len) As Date
        Dim betrefs(len) As String
        Dim track(len) As String
        Dim selection(len) As String
        Dim mrefs(len) As String
        Dim odds(len) As Double
        Dim stake(len) As Double
        Dim parlayno(len) As Integer
        Dim result(len) As String
        Dim profit(len) As Double
        Dim cprofits(len) As Double
        Dim flags(len) As String

        Dim x As Integer = 0


        For Each r As DataRow In data.Rows

            dates(x) = CDate(r.Item("Date"))
            track(x) = CStr(r.Item("RaceDets"))
            betrefs(x) = CStr(r.Item("BetRef"))
            mrefs(x) = CStr(r.Item("MarketID"))
            selection(x) = CStr(r.Item("Selection"))
            odds(x) = CDbl(r.Item("Odds"))
            result(x) = CStr(r.Item("Result"))
            profit(x) = 0
            ' Each bet uses the stake set after the previous row. When no chain is running,
            ' multistake restarts from that stake so winnings are added to it.
            stake(x) = nextstake

            If cc = 0 Then
                multistake = nextstake
            End If

            ' Parlay No. is the chain step before this result: 0 for the opening bet, 1 after one
            ' win, and so on.
            parlayno(x) = cc

            ' profitcalc is the net win after commission and parlaycalc is the gross return
            ' including the stake; the retain options hold part of one of these back from the next
            ' stake.
            If result(x) = "Won" Or result(x) = "Assume Won" Then
                Dim profitcalc As Double = Math.Round(nextstake * odds(x) - nextstake, 2)
                Dim parlaycalc As Double = Math.Round(nextstake * odds(x), 2)

                If settings.comswitchsystem = True Then
                    profitcalc = Math.Round(profitcalc - (profitcalc / 100 * settings.comsystem), 2)
                End If

                profit(x) = profitcalc

                wincount += 1
                cc = cc + 1


                If settings.parlaybespokec = False Then

                    ' Example with stake 10 at odds 3.0, no commission and 10 percent retained:
                    ' retaining from the return keeps 3 of 30 and adds 17, for a next stake of 27;
                    ' retaining from profit keeps 2 of 20 and adds 18, for 28.
                    If settings.parlayretainstakec = True Then

                        Dim parlaynew As Double = profitcalc - (parlaycalc / 100 * settings.parlayretain)

                        multistake = multistake + Math.Round(parlaynew, 2)

                    Else

                        Dim parlaynew As Double = profitcalc - (profitcalc / 100 * settings.parlayretain)

                        multistake = multistake + Math.Round(parlaynew, 2)

                    End If


                Else

                    ' Once a chain has more wins than stakelist entries, the full profit is rolled
                    ' on.
                    If cc > stakelist.Length Then

                        multistake = multistake + Math.Round(profitcalc, 2)

                    Else
                        'bespoke linked staking

                        If settings.parlayretainstakec = True Then

                            ' The string entry is converted to a number by the arithmetic; if that
                            ' conversion fails, the Catch rolls on the full profit instead.
                            Try
                                Dim parlaynew As Double = profitcalc - ((parlaycalc / 100 * stakelist(cc - 1)))

                                multistake = multistake + Math.Round(parlaynew, 2)
                            Catch
                                multistake = multistake + Math.Round(profitcalc, 2)
                            End Try


                        Else

                            Try
                                Dim parlaynew As Double = profitcalc - (profitcalc / 100 * stakelist(cc - 1))

                                multistake = multistake + Math.Round(parlaynew, 2)
                            Catch
                                multistake = multistake + Math.Round(profitcalc, 2)
                            End Try

                        End If

                    End If

                End If


            Else

                ' Any result other than Won or Assume Won, Awaits included, loses the full stake.
                ' With parlayignore set, cc and multistake are kept, so the same stake is placed
                ' again unless a reset follows; otherwise the chain is broken.
                profit(x) = -nextstake

                If settings.parlayignore = True Then


                Else

                    cc = 0

                End If


            End If


            betcount += 1

            cprofit = Math.Round(cprofit + profit(x), 2)
            cprofits(x) = Math.Round(cprofit, 2)


            ' With daily resets on, a row is flagged New Day when the next row falls on a later
            ' date, or, for the last row, when the offset current date is later than the row's own
            ' date.
            If settings.parlaydaily = True Then

                Dim datecap As DateTime = dates(x)

                If x < len Then


                    Dim datenew As DateTime = CDate(data.Rows(x + 1).Item("Date")).Date

                    If datenew.Date > datecap.Date Then
                        flags(x) = "New Day"
                    End If

                Else

                    If timenow.Date > datecap.Date Then
                        flags(x) = "New Day"
                    End If

                End If

            End If


            ' parlaybankdep only rises, giving the bank's high-water mark for ratchet staking.
            If cprofit > parlaybankdep Then

                parlaybankdep = cprofit

            End If


            ' The reset checks run in this order and only the first match applies. Reaching
            ' parlayresetlevel wins marks Target. Target % fires when the bank has grown by
            ' parlaytargetv percent over the chain's opening bank, e.g. 1000 at 10 percent needs
            ' 1100. Stop Loss fires when it has fallen by parlaystopv percent, e.g. 5 percent of
            ' 1000 means 950 or below.
            If cc = settings.parlayresetlevel Then

                parlaybank = cprofit
                cc = 0
                flags(x) = "Target"

            ElseIf settings.parlaytargetc = True And cprofit - parlaybank >= (parlaybank / 100) * settings.parlaytargetv Then

                parlaybank = cprofit
                cc = 0
                flags(x) = "Target %"

            ElseIf settings.parlaystopc = True And parlaybank - cprofit >= (parlaybank / 100) * settings.parlaystopv Then

                parlaybank = cprofit
                cc = 0
                multistake = 0

                flags(x) = "Stop Loss"

            Else


                ' Otherwise, without parlayignore, cc at 0 here means this row was a loss that
                ' broke the chain, and it is flagged Stop Loss; a bespoke chain that has used
                ' every stakelist entry is flagged Target.
                If settings.parlayignore = True And cc = 0 Then


                ElseIf cc = 0 Then

                    parlaybank = cprofit
                    cc = 0
                    multistake = 0

                    flags(x) = "Stop Loss"

                ElseIf settings.parlaybespokec = True And cc = stakelist.Length Then

                    parlaybank = cprofit
                    cc = 0
                    multistake = 0

                    flags(x) = "Target"

                End If

            End If

            ' A New Day flag survives only if no reset above overwrote it, and it then ends the
            ' chain at the current bank.
            If flags(x) = "New Day" Then

                parlaybank = cprofit
                cc = 0
                multistake = 0

            End If


            ' Ratchet is applied after linking, so when both are on, fresh stakes come from the
            ' highest bank rather than the current one.
            If settings.parlaylinkswitch = True Then
                linkedstake = cprofit
            End If

            If settings.parlayratchet = True Then
                linkedstake = parlaybankdep
            End If

            Dim cont As Boolean = False

            If flags(x) = "Stop Loss" Or flags(x) = "Target" Or flags(x) = "Target %" Then cont = True

            Dim conte As Boolean = False

            If flags(x) = "New Day" And settings.parlaydaily = True Then conte = True

            ' A fresh stake, a percent of the linked bank, follows a reset or a new day (a linked
            ' bank of 1000 at 2 percent gives 20); in any other case the grown multistake is
            ' staked.
            If cc = 0 And cont = True Then

                poststake = Math.Round(linkedstake / 100 * settings.parlayper, 2)

            ElseIf cc = 0 And conte = True Then

                poststake = Math.Round(linkedstake / 100 * settings.parlayper, 2)

            Else

                poststake = Math.Round(multistake, 2)

            End If

            ' A zero or negative result, such as one from a linked bank at or below zero, becomes
            ' the 0.01 minimum.
            If poststake <= 0 Then
                poststake = 0.01
            End If

            nextstake = poststake


            Dim netwrow As DataRow = dt.NewRow


            netwrow("No.") = x + 1
            netwrow("Date") = dates(x)
            netwrow("System") = system
            netwrow("Race Dets") = track(x)
            netwrow("Selection") = selection(x)
            netwrow("Bet Ref") = betrefs(x)
            netwrow("MarketID") = mrefs(x)
            netwrow("Odds") = odds(x)
            netwrow("Stake") = stake(x)
            netwrow("Parlay No.") = parlayno(x)
            netwrow("Result") = result(x)
            netwrow("Profit") = profit(x)
            netwrow("C.Profit") = cprofits(x)
            netwrow("Flag") = flags(x)

            dt.Rows.Add(netwrow)

            x += 1

        Next

        'last check - if previous row has Awaits in result set next stake to zero as there is nothing to follow up on

        If result(x - 1) = "Awaits" Then
            ' A last bet still awaiting its result reports a next stake of 0.
            dt.ExtendedProperties.Add("nextstake", 0)
        Else
            dt.ExtendedProperties.Add("nextstake", poststake)
        End If


        'strike rate

        Dim strikerate As Double


        ' Wins as a percent of all rows, Awaits included: 3 wins in 12 rows gives 25.
        strikerate = Math.Round(100 / betcount * wincount, 2)


        dt.ExtendedProperties.Add("totalbets", betcount)
        dt.ExtendedProperties.Add("strikerate", strikerate)
        dt.ExtendedProperties.Add("cprofit", cprofit)


        Dim sessionbets As Integer = 0
        Dim sessionstrike As Double = 0
        Dim sessioncount As Integer = 0
        Dim sessionstop As Integer = 0
        Dim sessionwinners As Integer = 0
        Dim sessionprofit As Double = 0
        Dim sessionprofitstart As Double = 0
        Dim sessionwinrow As Integer = 0
        Dim sessionloserow As Integer = 0


        ' Session totals run only when live; otherwise the session properties are all zero.
        If live = True Then

            Dim sessionstart As Integer = 0

            If system = "System1" Then sessionstart = sessionresets.system1start
            If system = "System2" Then sessionstart = sessionresets.system2start
            If system = "System3" Then sessionstart = sessionresets.system3start
            If system = "System4" Then sessionstart = sessionresets.system4start
            If system = "System5" Then sessionstart = sessionresets.system5start
            If system = "System6" Then sessionstart = sessionresets.system6start
            If system = "System7" Then sessionstart = sessionresets.system7start
            If system = "System8" Then sessionstart = sessionresets.system8start

            ' A stored start more than one row past the history is pulled back to one row past it
            ' and saved for this system.
            If cprofits.Length < sessionstart - 1 Then

                ' With 5 rows, a stored start of 8 is pulled back to 6, which leaves the loop
                ' below empty.
                sessionstart = cprofits.Length + 1

                If system = "System1" Then sessionresets.system1start = sessionstart
                If system = "System2" Then sessionresets.system2start = sessionstart
                If system = "System3" Then sessionresets.system3start = sessionstart
                If system = "System4" Then sessionresets.system4start = sessionstart
                If system = "System5" Then sessionresets.system5start = sessionstart
                If system = "System6" Then sessionresets.system6start = sessionstart
                If system = "System7" Then sessionresets.system7start = sessionstart
                If system = "System8" Then sessionresets.system8start = sessionstart

            End If


            ' The session runs from the one-based session start to the last row. Stop Loss and
            ' Target flags are counted except on Awaits rows, with Target and Target % both
            ' counting as targets; Awaits rows still count as session bets.
            For i = sessionstart - 1 To x - 1

                If result(i) = "Awaits" Then

                Else

                    If flags(i) = "Stop Loss" Then sessionstop += 1

                    If flags(i) = "Target" Then sessioncount += 1
                    If flags(i) = "Target %" Then sessioncount += 1

                End If


                sessionbets += 1

                If result(i) = "Won" Or result(i) = "Assume Won" Then sessionwinners += 1

                ' The win and loss runs end at the last row; results other than won or lost,
                ' Awaits included, leave both unchanged.
                If result(i) = "Won" Or result(i) = "Assume Won" Then
                    sessionwinrow += 1
                    sessionloserow = 0
                ElseIf result(i) = "Lost" Or result(i) = "Assume Lost" Then
                    sessionloserow += 1
                    sessionwinrow = 0
                End If


                If result(i) <> "Awaits" Then sessionprofit = Math.Round(sessionprofit + profit(i), 2)

            Next

            ' The session's opening bank is the start bank for a session from row 1; otherwise it
            ' is the running bank after the row before the session start.
            If sessionstart = 1 Then
                sessionprofitstart = Math.Round(cprofitf, 2)

            Else
                sessionprofitstart = Math.Round(cprofits(sessionstart - 2), 2)
            End If


            ' The session strike rate is winners as a percent of session bets, or 0 when there are
            ' no winners.
            If sessionwinners = 0 Then
                sessionstrike = 0
            Else
                sessionstrike = Math.Round(100 / sessionbets * sessionwinners, 2)
            End If


        Else

        End If

        dt.ExtendedProperties.Add("systembets", sessionbets)
        dt.ExtendedProperties.Add("systemsessionstrike", sessionstrike)
        dt.ExtendedProperties.Add("systemsessioncount", sessioncount)
        dt.ExtendedProperties.Add("systemsessionstop", sessionstop)
        dt.ExtendedProperties.Add("systemsessionwinners", sessionwinners)
        dt.ExtendedProperties.Add("systemprofit", sessionprofit)
        dt.ExtendedProperties.Add("systemprofitatstart", sessionprofitstart)
        dt.ExtendedProperties.Add("systemsessionwinrow", sessionwinrow)
        dt.ExtendedProperties.Add("systemsessionloserow", sessionloserow)

        Return dt

    End Function
End Module
