''' <summary>
''' Replays a list of bets under a staking plan that switches to a fixed recovery stake for a few
''' bets after a loss, then returns to a percentage-of-bank stake. It returns a breakdown table of
''' stakes, profits and running balance. runlayhipro copies each input row into parallel arrays and
''' prices the bet. It then drives a small state machine of the stopearly and stoplate flags and the
''' giveback and given counters, which chooses the next stake. Totals go into the table's
''' ExtendedProperties, and live runs also tally figures for the current session from the stored
''' per-system start row.
''' </summary>
Module layhipro
    ''' <summary>
    ''' Takes the same input columns and builds the same output table shape as runlaygoff. Rows are
    ''' replayed in table order, and each stake depends on the outcomes before it.
    ''' </summary>
    Public Function runlayhipro(ByVal system As String, ByVal data As DataTable, ByVal settings As stakingvar, ByVal live As Boolean) As DataTable
        If live = True Then
            ' Only live runs call this, and they call it before the replay; the session block near
            ' the end is likewise live-only.
            Call resetsessionstats(system)
        End If
        Dim breakdown As New DataTable
        breakdown.Columns.Clear()
        breakdown.Rows.Clear()
        breakdown.Columns.Add("No.", GetType(Integer))
        breakdown.Columns.Add("Date", GetType(DateTime))
        breakdown.Columns.Add("System", GetType(String))
        breakdown.Columns.Add("Race Dets", GetType(String))
        breakdown.Columns.Add("Selection", GetType(String))
        breakdown.Columns.Add("Bet Ref", GetType(String))
        breakdown.Columns.Add("MarketID", GetType(String))
        breakdown.Columns.Add("Odds", GetType(Double))
        breakdown.Columns.Add("Stake", GetType(Double))
        breakdown.Columns.Add("Result", GetType(String))
        breakdown.Columns.Add("Profit", GetType(Double))
        breakdown.Columns.Add("C.Profit", GetType(Double))
        ' The column names must match the row.Item keys written at the end of each loop pass.
        breakdown.Columns.Add("Flag", GetType(String))

        Dim nextstake As Double = 0
        Dim grossstake As Double = 0
        ' The balance starts at the starting bank, so C.Profit is a bank level rather than a
        ' profit counted from zero.
        Dim cprofit As Double = Math.Round(settings.layhiprostartbank, 2)
        Dim banktoplayon As Single = cprofit '// for cprofit restart use.
        Dim betcount As Integer = 0
        Dim strike As Integer = 0
        Dim sbank As Double = cprofit
        Dim earlypower As Single = 0
        Dim latepower As Single = 0
        Dim givebackgp As Single = 0
        ' Both flags false means normal staking. stopearly marks the first recovery phase after a
        ' loss, counted by giveback; stoplate marks the second phase after a further loss, counted
        ' by given.
        Dim stopearly As Boolean = False
        Dim stoplate As Boolean = False
        Dim giveback As Integer = 0
        Dim given As Integer = 0

        ' The first stake is layhipropercent percent of the starting bank, so 100 at 2 percent
        ' gives 2.00.
        nextstake = Math.Round(settings.layhiprostartbank / 100 * settings.layhipropercent, 2)
        ' Empty input gives -1 and returns early with the base stake and zero totals; the session
        ' keys are not added on that path.
        Dim Max = data.Rows.Count - 1
        Select Case Max
            Case = -1
                breakdown.ExtendedProperties.Add("nextstake", nextstake)
                breakdown.ExtendedProperties.Add("totalbets", 0)
                breakdown.ExtendedProperties.Add("strikerate", 0)
                breakdown.ExtendedProperties.Add("cprofit", cprofit)
                Return breakdown
        End Select

        Dim currDate = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")

        ' Parallel arrays indexed by cnt keep every row for the session tally after the loop.
        Dim rDate(Max) As DateTime
        Dim rBetRef(Max) As String
        Dim rRaceDets(Max) As String
        Dim rSelection(Max) As String
        Dim rMarketID(Max) As String
        Dim rOdds(Max) As Double

        Dim rStake(Max) As Double
        Dim rResult(Max) As String
        Dim rProfit(Max) As Double
        Dim rCProfit(Max) As Double
        Dim rFlag(Max) As String

        Dim cnt As Integer = 0
        For Each rw As DataRow In data.Rows
            rDate(cnt) = rw.Item("Date")
            rRaceDets(cnt) = rw.Item("RaceDets")
            rBetRef(cnt) = rw.Item("BetRef")
            rMarketID(cnt) = rw.Item("MarketID")
            rSelection(cnt) = rw.Item("Selection")
            rOdds(cnt) = rw.Item("Odds")

            rResult(cnt) = rw.Item("Result")
            rProfit(cnt) = 0
            ' The stake for this row is the one chosen after the previous row, or the base stake
            ' for the first row.
            rStake(cnt) = nextstake

            ' Selections tagged #SBP, #SBE, #DP or #DS win stake times odds minus stake; any other
            ' selection wins just the stake. Stake 10 at odds 4 wins 30.00 tagged or 10.00
            ' untagged.
            If rResult(cnt) = "Won" Or rResult(cnt) = "Assume Won" Then
                Dim profit As Double = 0
                If InStr(rSelection(cnt), "#SBP") > 0 Then ' // BACK
                    profit = Math.Round(nextstake * rOdds(cnt) - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#SBE") > 0 Then ' // BACK
                    profit = Math.Round(nextstake * rOdds(cnt) - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#DP") > 0 Then ' // LAY
                    profit = Math.Round(nextstake * rOdds(cnt) - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#DS") > 0 Then ' // LAY
                    profit = Math.Round(nextstake * rOdds(cnt) - nextstake, 2)
                Else ' // lay stake = profit
                    profit = Math.Round(nextstake, 2)
                End If
                ' Commission comes off winnings only: 30.00 at 5 percent leaves 28.50.
                If settings.comswitchsystem = True Then
                    profit = Math.Round(profit - (profit / 100 * settings.comsystem), 2)
                End If
                rProfit(cnt) = profit
                ' With layhiprotreatloss on, a win at odds below 1 keeps its computed profit but
                ' steps the recovery state exactly as a loss does, and it is not counted in
                ' strike.
                If settings.layhiprotreatloss = True And rOdds(cnt) < 1 Then
                    If stopearly = True Then
                        stopearly = False
                        stoplate = True
                        If given > 0 Then
                            stopearly = False
                            stoplate = False
                        Else
                            earlypower = profit / 4
                        End If
                    End If
                    If stopearly = False And stoplate = False Then
                        stopearly = True
                        If giveback = 4 Then
                            stopearly = False
                            stoplate = False ' off altogether.
                        Else
                            earlypower = profit / 4
                            givebackgp = nextstake
                        End If
                    End If
                    If stoplate = True Then
                        If given > 0 Then
                            given = 0
                            stopearly = False
                            stoplate = False
                        End If
                    End If
                    ' This new label is what the output row and the session tally see, and it
                    ' matches neither the win strings nor the loss strings tested there.
                    rResult(cnt) = "Neg. Won"
                Else
                    strike += 1
                End If
            Else 'lost
                ' Every other result string, Awaits included, is priced here as a loss and steps
                ' the recovery state.
                Dim profit As Double = 0
                If InStr(rSelection(cnt), "#SBP") > 0 Then ' // BACK
                    profit = Math.Round(rOdds(cnt) * nextstake - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#SBE") > 0 Then ' // BACK
                    profit = Math.Round(rOdds(cnt) * nextstake - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#DP") > 0 Then ' // LAY
                    profit = Math.Round(rOdds(cnt) * nextstake - nextstake, 2)
                ElseIf InStr(rSelection(cnt), "#DS") > 0 Then ' // LAY
                    profit = Math.Round(rOdds(cnt) * nextstake - nextstake, 2)
                Else ' // lay stake + liability
                    profit = -Math.Round(nextstake * rOdds(cnt) - nextstake, 2)
                End If
                ' Any positive figure is made negative, so a loss never adds to the balance.
                If profit > 0 Then
                    profit = profit * -1
                End If
                rProfit(cnt) = profit
                ' A loss during the first phase moves the state to the second. earlypower is
                ' recomputed from this loss, while givebackgp keeps the stake from the first loss.
                If stopearly = True Then
                    stopearly = False
                    stoplate = True
                    If given > 0 Then
                        stopearly = False
                        stoplate = False
                    Else
                        earlypower = profit / 4
                    End If
                End If
                ' A loss in normal staking starts the first phase, storing a quarter of the
                ' (negative) loss in earlypower and the current stake in givebackgp. giveback is 0
                ' here because normal staking resets it after every bet.
                If stopearly = False And stoplate = False Then
                    stopearly = True
                    If giveback = 4 Then
                        stopearly = False
                        stoplate = False ' off altogether.
                    Else
                        earlypower = profit / 4
                        givebackgp = nextstake
                    End If
                End If
                ' A loss in the second phase, once given has counted at least one bet, ends
                ' recovery, and the code below returns to the base stake.
                If stoplate = True Then
                    If given > 0 Then
                        given = 0
                        stopearly = False
                        stoplate = False
                    End If
                End If
            End If
            betcount += 1
            cprofit = Math.Round(cprofit + rProfit(cnt), 2)
            rCProfit(cnt) = Math.Round(cprofit, 2)
            ' In normal staking the counters are cleared, and the stake is layhipropercent of the
            ' starting bank or, with layhiprolink on, of the current balance. A linked balance of
            ' 150 at 2 percent gives 3.00.
            If stopearly = False And stoplate = False Then
                giveback = 0
                given = 0
                If settings.layhiprolink = False Then
                    grossstake = settings.layhiprostartbank / 100 * settings.layhipropercent
                Else
                    grossstake = cprofit / 100 * settings.layhipropercent
                End If
            End If
            ' The recovery stake is the stake at the first loss plus a quarter of that loss: stake
            ' 10 losing 30 gives 10 + 7.50 = 17.50. giveback rises by one per pass, and the pass
            ' that finds it at 4 restores the base stake, so four bets after the losing one use
            ' the recovery stake.
            If stopearly = True Then
                If giveback = 4 Then
                    If settings.layhiprolink = False Then
                        grossstake = settings.layhiprostartbank / 100 * settings.layhipropercent
                    Else
                        grossstake = cprofit / 100 * settings.layhipropercent
                    End If
                    stopearly = False
                    stoplate = False
                    giveback = 0
                Else
                    giveback += 1
                    grossstake = -1 * earlypower + givebackgp
                End If
            End If
            ' The second phase uses the same formula with earlypower from the later loss, and
            ' given counts the bets placed at it. The phase ends when given reaches 4, or straight
            ' away if giveback already stood at 4 when the later loss came.
            If stoplate = True Then
                If giveback = 4 Or given = 4 Then
                    giveback = 0
                    given = 0
                    If settings.layhiprolink = False Then
                        grossstake = settings.layhiprostartbank / 100 * settings.layhipropercent
                    Else
                        grossstake = cprofit / 100 * settings.layhipropercent
                    End If
                    stopearly = False
                    stoplate = False
                Else
                    given += 1
                    grossstake = -1 * earlypower + givebackgp
                End If
            End If
            ' The stake is rounded once here, so Stake and the reported nextstake both show 2
            ' places.
            grossstake = Math.Round(grossstake, 2)
            nextstake = grossstake

            Dim row As DataRow = breakdown.NewRow
            row.Item("No.") = cnt + 1
            row.Item("Date") = rDate(cnt)
            row.Item("System") = system
            row.Item("Race Dets") = rRaceDets(cnt)
            row.Item("Selection") = rSelection(cnt)
            row.Item("Bet Ref") = rBetRef(cnt)
            row.Item("MarketID") = rMarketID(cnt)
            row.Item("Odds") = rOdds(cnt)

            row.Item("Stake") = rStake(cnt)
            row.Item("Result") = rResult(cnt)
            row.Item("Profit") = rProfit(cnt)
            row.Item("C.Profit") = rCProfit(cnt)
            row.Item("Flag") = rFlag(cnt)
            breakdown.Rows.Add(row)

            ' After the loop cnt equals the row count, so cnt - 1 below is the last row.
            cnt += 1
        Next
        If rResult(cnt - 1) = "Awaits" Then '// as their are no more bets so it sets nextstake to zero but on refresh it would try again to place the bet...
            breakdown.ExtendedProperties.Add("nextstake", 0)
        Else
            ' This reports the stake the state machine chose after the last row, whether base or
            ' recovery.
            breakdown.ExtendedProperties.Add("nextstake", grossstake)
        End If

        ' Neg. Won rows count in betcount but not in strike, so they lower the rate; betcount is
        ' at least 1 because empty input returned earlier.
        Dim strikerate As Double = Math.Round(100 / betcount * strike, 2)
        breakdown.ExtendedProperties.Add("totalbets", betcount)
        breakdown.ExtendedProperties.Add("strikerate", strikerate)
        breakdown.ExtendedProperties.Add("cprofit", cprofit)

        ' The session figures default to zero and are added to the table whether or not live is
        ' true.
        Dim ysystembets As Integer = 0
        Dim ysystemsessionstrike As Double = 0
        Dim ysystemsessioncount As Integer = 0
        Dim ysystemsessionstop As Integer = 0
        Dim systemsessionwinners As Integer = 0
        Dim systemprofit As Double = 0
        Dim systemprofitatstart As Double = 0
        Dim systemsessionwinrow As Integer = 0
        Dim systemsessionloserow As Integer = 0

        If live = True Then

            '// new stuff for system session stuff.
            Dim sessionstart As Integer = 0
            ' sessionstart is the 1-based row where this system's session begins, read from the
            ' stored value for System1 to System8; any other name leaves it at 0.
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

            ' When the stored start has run past the rows, it moves back to the bet after the
            ' last row and is stored again. With 5 rows and a start of 7 it becomes 6.
            If rCProfit.Length < sessionstart - 1 Then
                '// then session has been reset or bets runnign out has been amended.
                sessionstart = rCProfit.Length + 1
                ' The adjusted start is stored back for the same system, so later live runs begin
                ' from it too.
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
            ' // loop to calculate last session..
            Dim sc As Integer
            ' With 5 rows and a start of 3, this visits indexes 2 to 4; with a start of 6 the body
            ' does not run and the session figures stay zero.
            For sc = sessionstart - 1 To cnt - 1 Step 1
                ' // in st eh main line hadd 1st session to be reset if option is off or on but if on we can have multiple sessions and restart..
                ' // session count
                If rResult(sc) = "Awaits" Then
                    ' do nothing
                Else
                    ' Flag counts skip pending rows, but the total bet count below includes them.
                    If rFlag(sc) = "Stop Loss" Then
                        ysystemsessionstop += 1
                    End If
                    If rFlag(sc) = "Target" Then
                        ysystemsessioncount += 1
                    End If
                End If

                ' // stotal bets
                ysystembets += 1
                ' // number of winners
                If rResult(sc) = "Won" Or rResult(sc) = "Assume Won" Then
                    systemsessionwinners += 1
                End If
                ' // system win row.
                If rResult(sc) = "Won" Or rResult(sc) = "Assume Won" Then
                    ' The counters keep the streak at the end of the session. Rows that are
                    ' neither a win nor Lost or Assume Lost, such as Neg. Won or Awaits, leave
                    ' both runs unchanged.
                    systemsessionwinrow += 1
                    systemsessionloserow = 0
                ElseIf rResult(sc) = "Lost" Or rResult(sc) = "Assume Lost" Then
                    systemsessionloserow += 1
                    systemsessionwinrow = 0
                End If
                ' // system profit..
                If rResult(sc) <> "Awaits" Then
                    ' Session profit leaves out pending rows, although their priced loss is still
                    ' in cprofit and C.Profit.
                    systemprofit = Math.Round(systemprofit + rProfit(sc), 2)
                End If
            Next
            ' system profit at start of selected session...
            If sessionstart = 1 Then
                ' The balance before the session is the starting bank when the session starts at
                ' the first bet; otherwise it is the C.Profit of the row before, so a start of 4
                ' reads rCProfit(2).
                systemprofitatstart = Math.Round(banktoplayon, 2)
            Else
                systemprofitatstart = Math.Round(rCProfit(sessionstart - 2), 2)
            End If
            ' system_strike_rate
            If systemsessionwinners = 0 Then
                ysystemsessionstrike = 0
            Else
                ' Winners are taken as a percentage of all session rows, pending and Neg. Won ones
                ' included.
                ysystemsessionstrike = Math.Round(100 / ysystembets * systemsessionwinners, 2)
            End If
        Else
        End If
        ' On every non-empty path these keys are added, so readers find them even after non-live
        ' runs.
        breakdown.ExtendedProperties.Add("systembets", ysystembets)
        breakdown.ExtendedProperties.Add("systemsessionstrike", ysystemsessionstrike)
        breakdown.ExtendedProperties.Add("systemsessioncount", ysystemsessioncount)
        breakdown.ExtendedProperties.Add("systemsessionstop", ysystemsessionstop)
        breakdown.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners)
        breakdown.ExtendedProperties.Add("systemprofit", systemprofit)
        breakdown.ExtendedProperties.Add("systemprofitatstart", systemprofitatstart)
        breakdown.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow)
        breakdown.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow)

        Return breakdown
    End Function
End Module
