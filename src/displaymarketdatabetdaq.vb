' Reads runner prices for up to three markets (win, place and extra place) through `ba` and copies
' them into module-level arrays and status fields that the main screen displays. Each fetch
' routine first sets `ba.tabIndex` to its own tab, so every later `ba` read in that call comes
' from that tab. It then compares the market id read there with the expected id held in
' `tsmmarketid`, `tsmmarketid2` or `tsmmarketid3`. On a mismatch it marks an error and resets the
' race list; otherwise it rebuilds the selection, back and lay arrays from `ba.getPrices`. Several
' place and extra-place paths size their arrays from `selectarray`, so the win routine should run
' first in each refresh.
Imports BettingAssistantBetdaqCom
Module displaymarketdatabetdaq

    ''' <summary>
    ''' Returns True only when the first price on tab1 carries the expected win market id; it does
    ''' not touch any arrays or labels.
    ''' </summary>
    Public Function checkmatchbetdaq() As Boolean

        Try
            ' Prices are read from whichever tab is current, so tab1 must be selected before
            ' `getPrices`.
            ba.tabIndex = tab1
            Dim wins As Object() = ba.getPrices
            ' An empty result throws on index 0, and a non-Price element fails the cast; the Catch
            ' below turns either case into False.
            Dim winprice As BettingAssistantBetdaqCom.Application.Price = CType(wins(0), BettingAssistantBetdaqCom.Application.Price)

            ' The first entry stands for the whole tab, because all entries of one `getPrices`
            ' call are treated as one market.
            If winprice.marketId <> tsmmarketid Then
                Return False
            Else
                Return True
            End If
        Catch
            ' Any failure, including a broken connection, is reported as "no match" rather than
            ' raised to the caller.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Refreshes the win market: it checks the connection and ids, fills `selectarray`,
    ''' `backoddsarray` and `layoddsarray`, sets the in-play, suspended, matched-amount and
    ''' winner-count fields, then updates the heading font, column headers and countdown. Each
    ''' failed check ends the call early, leaving the arrays in their previous state unless stated
    ''' otherwise.
    ''' </summary>
    Public Sub getwindatabetdaq()

        ' With no connection, nothing is read and all shared arrays keep their last values.
        If con = False Then
            Exit Sub
        Else

            ' Tab selection comes first so that the id, name, start time and prices below all come
            ' from the win tab.
            ba.tabIndex = tab1

            Dim winmarkettext As String = Nothing
            Dim dist As String()
            Dim marketstart As Date
            Try
                ' `bamarketid` and `racedets` are module-level, so other code sees the values from
                ' the latest win refresh even if later checks fail.
                bamarketid = ba.marketId
                winmarkettext = ba.marketName
                racedets = winmarkettext

                My.Forms.mainscreen.betlabel.Text = "Connection - OK"
                ' Splitting on a single space makes `dist(0)` the first word of the market name,
                ' for example "Romford 18:00 A5" gives "Romford"; the forecast and football
                ' branches below use it.
                dist = ba.marketname.Split(CType(" ", Char()))

                ' The start time is only used to build forecast selection keys.
                marketstart = ba.starttime
            Catch

                ' A failed read leaves `dist` unassigned and `winmarkettext` Nothing; later steps
                ' then either exit early or fail inside the price Try.
                My.Forms.mainscreen.betlabel.Text = "Connection - ERROR"
                My.Forms.mainscreen.connection.Value = False
                If My.Forms.mainscreen.connection.Value = True Then
                    My.Forms.mainscreen.connectiontext.BackColor = Color.Green
                    My.Forms.mainscreen.connectiontext.ForeColor = Color.White
                Else
                    My.Forms.mainscreen.connectiontext.BackColor = Color.Red
                    My.Forms.mainscreen.connectiontext.ForeColor = Color.Black
                End If

            End Try

            ' Comparing an Integer with Nothing tests for zero, so an expected id of 0 empties all
            ' three win arrays to one slot each and stops.
            If CInt(tsmmarketid) = Nothing Then
                ReDim selectarray(0)
                ReDim backoddsarray(0)
                ReDim layoddsarray(0)
                Exit Sub
            Else


                ' A database null in the id read from the tab counts as a wrong market: the label
                ' shows the error, the grid selection is cleared and the race list is reset.
                If IsDBNull(bamarketid) Then
                    My.Forms.mainscreen.winlabel.Text = "Win Market - ERROR"

                    My.Forms.mainscreen.racelist.CurrentCell = Nothing

                    My.Forms.mainscreen.quickracelistreset()

                    Exit Sub

                Else
                    If IsDBNull(tsmmarketid) Then

                        My.Forms.mainscreen.winlabel.Text = "Win Market - ERROR"

                        My.Forms.mainscreen.racelist.CurrentCell = Nothing

                        My.Forms.mainscreen.quickracelistreset()
                        Exit Sub

                    Else

                        ' A non-empty expected id that differs from the tab's id means the tab is
                        ' on some other market, so nothing is loaded from it.
                        If tsmmarketid <> Nothing And tsmmarketid <> bamarketid Then

                            My.Forms.mainscreen.winlabel.Text = "Win Market - ERROR"
                            My.Forms.mainscreen.racelist.CurrentCell = Nothing

                            My.Forms.mainscreen.quickracelistreset()
                            Exit Sub
                        Else
                            My.Forms.mainscreen.winlabel.Text = "Win Market - OK"
                            ' For a String, `= Nothing` is true for both Nothing and an empty
                            ' string, so either value ends the refresh before prices are read.
                            If markettext = Nothing Then
                                Exit Sub
                            Else
                                ' The prices are fetched once and reused for the id check, the
                                ' array fill, the status flags and the matched total.
                                Dim wins As Object() = ba.getPrices

                                Try
                                    Dim win As BettingAssistantBetdaqCom.Application.Price = CType(wins(0), BettingAssistantBetdaqCom.Application.Price)
                                    ' This is a second guard that uses the prices' own market id,
                                    ' because the tab may have changed since `bamarketid` was
                                    ' read.
                                    If win.marketId <> tsmmarketid Then

                                        My.Forms.mainscreen.winlabel.Text = "Win Market - ERROR"

                                        My.Forms.mainscreen.racelist.CurrentCell = Nothing
                                        ' The follow-up race-list check runs only while the screen
                                        ' is not paused; the Catch path below runs it regardless.
                                        If My.Forms.mainscreen.paused = False Then
                                            racelistmanagement.checkquick1()
                                        Else
                                        End If

                                        Exit Sub

                                    End If
                                Catch
                                    ' An empty price list or a failed cast lands here and is
                                    ' treated like a market mismatch.
                                    My.Forms.mainscreen.winlabel.Text = "Win Market - ERROR"

                                    My.Forms.mainscreen.racelist.CurrentCell = Nothing
                                    racelistmanagement.checkquick1()

                                    Exit Sub
                                End Try
                                Try

                                    ' ReDim without Preserve discards the previous contents, so
                                    ' the arrays always match the current price count, even when
                                    ' the loop stops early.
                                    ReDim selectarray(wins.Length - 1)
                                    ReDim backoddsarray(wins.Length - 1)
                                    ReDim layoddsarray(wins.Length - 1)

                                    ' `winners` is the shared write index for all three arrays, so
                                    ' a selection and its back and lay odds sit at the same
                                    ' position.
                                    Dim winners As Integer = 0
                                    For Each win1 As BettingAssistantBetdaqCom.Application.Price In wins
                                        ' Reading stops at the first Nothing entry; slots after it
                                        ' keep their default values but still count toward the
                                        ' array length.
                                        If win1 Is Nothing Then
                                            Exit For
                                        End If

                                        ' Branch order matters because `Contains` is
                                        ' case-sensitive and the first matching phrase wins; a
                                        ' name that matches none falls through to the Match Odds
                                        ' and plain-runner handling.
                                        If racedets.Contains("Forecast") Then
                                            Try
                                                ' `dist(0)` is rewritten in place, so later
                                                ' iterations pass the already converted value to the
                                                ' helper again; any failure silently leaves it as it
                                                ' was.
                                                dist(0) = convertukdogsracecoursetobetfair(dist(0))
                                            Catch ex As Exception
                                            End Try
                                            ' Forecast keys have the form selection/"yyyy-MM-dd
                                            ' HH:mm" start/first word of the market name, which
                                            ' ties each runner to one meeting and race time.
                                            selectarray(winners) = win1.selection & "/" & marketstart.ToString("yyyy-MM-dd HH:mm") & "/" & dist(0)

                                        ElseIf racedets.Contains("Both Teams To Score") Then
                                            ' The market name is stripped of live, in-running and
                                            ' weekday tags before the event name is cut out, so
                                            ' the same event yields the same ID text whatever its
                                            ' status.
                                            Dim market As String = racedets
                                            market = market.Replace("(Live) ", "")
                                            market = market.Replace("(I/R) ", "")
                                            market = market.Replace("(Live) ", "")

                                            market = market.Replace("(Mon) ", "")
                                            market = market.Replace("(Tue) ", "")
                                            market = market.Replace("(Wed) ", "")
                                            market = market.Replace("(Thu) ", "")
                                            market = market.Replace("(Fri) ", "")
                                            market = market.Replace("(Sat) ", "")
                                            market = market.Replace("(Sun) ", "")

                                            ' When the name's first word is numeric, every
                                            ' occurrence of that text is removed from the name,
                                            ' not just the leading one.
                                            If IsNumeric(dist(0)) Then
                                                market = market.Replace(dist(0), "")
                                            End If

                                            If market.IndexOf("Both Teams To Score") >= 0 Then
                                                ' The ID is whatever comes before the phrase, minus
                                                ' the 9 characters directly in front of it, trimmed;
                                                ' for example a phrase found at index 30 keeps
                                                ' characters 0 to 20. A phrase found before index 9
                                                ' gives a negative length, which throws into the
                                                ' outer Catch and stops the fill.
                                                selectarray(winners) = win1.selection & "/BTTS/ID=" & market.Substring(0, market.IndexOf("Both Teams To Score") - 9).Trim
                                            Else
                                                selectarray(winners) = win1.selection & "/BTTS/ID=Unknown"
                                            End If
                                        ElseIf racedets.Contains("Both teams to Score?") Then
                                            ' This spelling, with a lower-case "teams", a
                                            ' lower-case "to" and a question mark, needs its own
                                            ' branch because the earlier `Contains` is
                                            ' case-sensitive; it builds the same "/BTTS/ID=" key.
                                            Dim market As String = racedets
                                            market = market.Replace("(Live) ", "")
                                            market = market.Replace("(I/R) ", "")

                                            market = market.Replace("(Mon) ", "")
                                            market = market.Replace("(Tue) ", "")
                                            market = market.Replace("(Wed) ", "")
                                            market = market.Replace("(Thu) ", "")
                                            market = market.Replace("(Fri) ", "")
                                            market = market.Replace("(Sat) ", "")
                                            market = market.Replace("(Sun) ", "")

                                            If IsNumeric(dist(0)) Then
                                                market = market.Replace(dist(0), "")
                                            End If

                                            If market.IndexOf("Both teams to Score?") >= 0 Then
                                                selectarray(winners) = win1.selection & "/BTTS/ID=" & market.Substring(0, market.IndexOf("Both teams to Score?") - 9).Trim
                                            Else
                                                selectarray(winners) = win1.selection & "/BTTS/ID=Unknown"
                                            End If


                                        ElseIf racedets.Contains("Both Teams to Score") Then
                                            ' This third spelling ("Teams to") is also handled
                                            ' separately and gives the same BTTS key format as the
                                            ' two branches above.
                                            Dim market As String = racedets
                                            market = market.Replace("(Live) ", "")
                                            market = market.Replace("(I/R) ", "")

                                            market = market.Replace("(Mon) ", "")
                                            market = market.Replace("(Tue) ", "")
                                            market = market.Replace("(Wed) ", "")
                                            market = market.Replace("(Thu) ", "")
                                            market = market.Replace("(Fri) ", "")
                                            market = market.Replace("(Sat) ", "")
                                            market = market.Replace("(Sun) ", "")

                                            If IsNumeric(dist(0)) Then
                                                market = market.Replace(dist(0), "")
                                            End If

                                            If market.IndexOf("Both Teams to Score") >= 0 Then
                                                selectarray(winners) = win1.selection & "/BTTS/ID=" & market.Substring(0, market.IndexOf("Both Teams to Score") - 9).Trim
                                            Else
                                                selectarray(winners) = win1.selection & "/BTTS/ID=Unknown"
                                            End If
                                        ElseIf racedets.Contains("Under/Over - Goals (1.5)") Then
                                            ' Over/under 1.5 markets are tagged "/OU1.5", and the
                                            ' event ID is cut out the same way as for BTTS.
                                            Dim market As String = racedets
                                            market = market.Replace("(Live) ", "")
                                            market = market.Replace("(I/R) ", "")

                                            market = market.Replace("(Mon) ", "")
                                            market = market.Replace("(Tue) ", "")
                                            market = market.Replace("(Wed) ", "")
                                            market = market.Replace("(Thu) ", "")
                                            market = market.Replace("(Fri) ", "")
                                            market = market.Replace("(Sat) ", "")
                                            market = market.Replace("(Sun) ", "")

                                            If IsNumeric(dist(0)) Then
                                                market = market.Replace(dist(0), "")
                                            End If

                                            If market.IndexOf("Under/Over - Goals (1.5)") >= 0 Then
                                                selectarray(winners) = win1.selection & "/OU1.5/ID=" & market.Substring(0, market.IndexOf("Under/Over - Goals (1.5)") - 9).Trim
                                            Else
                                                selectarray(winners) = win1.selection & "/OU1.5/ID=Unknown"
                                            End If

                                        ElseIf racedets.Contains("Total (1.5)") Then
                                            ' The "Total (1.5)" wording maps to the same "/OU1.5"
                                            ' tag, so both namings produce keys of one form.
                                            Dim market As String = racedets
                                            market = market.Replace("(Live) ", "")
                                            market = market.Replace("(I/R) ", "")

                                            market = market.Replace("(Mon) ", "")
                                            market = market.Replace("(Tue) ", "")
                                            market = market.Replace("(Wed) ", "")
                                            market = market.Replace("(Thu) ", "")
                                            market = market.Replace("(Fri) ", "")
                                            market = market.Replace("(Sat) ", "")
                                            market = market.Replace("(Sun) ", "")

                                            If IsNumeric(dist(0)) Then
                                                market = market.Replace(dist(0), "")
                                            End If

                                            If market.IndexOf("Total (1.5)") >= 0 Then
                                                selectarray(winners) = win1.selection & "/OU1.5/ID=" & market.Substring(0, market.IndexOf("Total (1.5)") - 9).Trim
                                            Else
                                                selectarray(winners) = win1.selection & "/OU1.5/ID=Unknown"
                                            End If

                                        ElseIf racedets.Contains("Under/Over - Goals (2.5)") Then
                                            ' Over/under 2.5 markets are tagged "/OU2.5", using
                                            ' the same clean-up and cut as above.
                                            Dim market As String = racedets
                                            market = market.Replace("(Live) ", "")
                                            market = market.Replace("(I/R) ", "")

                                            market = market.Replace("(Mon) ", "")
                                            market = market.Replace("(Tue) ", "")
                                            market = market.Replace("(Wed) ", "")
                                            market = market.Replace("(Thu) ", "")
                                            market = market.Replace("(Fri) ", "")
                                            market = market.Replace("(Sat) ", "")
                                            market = market.Replace("(Sun) ", "")

                                            If IsNumeric(dist(0)) Then
                                                market = market.Replace(dist(0), "")
                                            End If

                                            If market.IndexOf("Under/Over - Goals (2.5)") >= 0 Then
                                                selectarray(winners) = win1.selection & "/OU2.5/ID=" & market.Substring(0, market.IndexOf("Under/Over - Goals (2.5)") - 9).Trim
                                            Else
                                                selectarray(winners) = win1.selection & "/OU2.5/ID=Unknown"
                                            End If
                                        ElseIf racedets.Contains("Total (2.5)") Then
                                            ' The "Total (2.5)" wording shares the "/OU2.5" tag
                                            ' with the branch above.
                                            Dim market As String = racedets
                                            market = market.Replace("(Live) ", "")
                                            market = market.Replace("(I/R) ", "")

                                            market = market.Replace("(Mon) ", "")
                                            market = market.Replace("(Tue) ", "")
                                            market = market.Replace("(Wed) ", "")
                                            market = market.Replace("(Thu) ", "")
                                            market = market.Replace("(Fri) ", "")
                                            market = market.Replace("(Sat) ", "")
                                            market = market.Replace("(Sun) ", "")

                                            If IsNumeric(dist(0)) Then
                                                market = market.Replace(dist(0), "")
                                            End If

                                            If market.IndexOf("Total (2.5)") >= 0 Then
                                                selectarray(winners) = win1.selection & "/OU2.5/ID=" & market.Substring(0, market.IndexOf("Total (2.5)") - 9).Trim
                                            Else
                                                selectarray(winners) = win1.selection & "/OU2.5/ID=Unknown"
                                            End If

                                        Else
                                            ' Match Odds selections are kept exactly as given,
                                            ' with no digit stripping even when the profile asks
                                            ' for it.
                                            If racedets.Contains("Match Odds") Then
                                                selectarray(winners) = win1.selection

                                            Else

                                                ' With the profile's `remrunner` setting on, every
                                                ' digit and dot is removed and the result trimmed,
                                                ' for example "3. Fast Dog" becomes "Fast Dog";
                                                ' digits inside a name are removed too.
                                                If databasecreates.profilesettings1.remrunner = True Then
                                                    Dim s As String
                                                    s = win1.selection

                                                    s = s.Replace("0", "")
                                                    s = s.Replace("1", "")
                                                    s = s.Replace("2", "")
                                                    s = s.Replace("3", "")
                                                    s = s.Replace("4", "")
                                                    s = s.Replace("5", "")
                                                    s = s.Replace("6", "")
                                                    s = s.Replace("7", "")
                                                    s = s.Replace("8", "")
                                                    s = s.Replace("9", "")
                                                    s = s.Replace(".", "")
                                                    s = s.Trim()

                                                    selectarray(winners) = s
                                                Else
                                                    selectarray(winners) = win1.selection
                                                End If
                                            End If
                                        End If

                                        ' In Match Odds the draw is made unique per match by
                                        ' appending the first selection's key, for example "The
                                        ' Draw/ID=Team A"; entry 0 has already been filled by an
                                        ' earlier pass of this loop.
                                        If selectarray(winners).Contains("Draw") And racedets.Contains("Match Odds") Then
                                            selectarray(winners) = selectarray(winners) & "/ID=" & selectarray(0)
                                        End If

                                        ' The win arrays take `backOdds1` and `layOdds1` as given,
                                        ' while the place and extra-place arrays below store text
                                        ' through CStr.
                                        backoddsarray(winners) = win1.backOdds1
                                        layoddsarray(winners) = win1.layOdds1

                                        ' A selection marked "(NR)" gets back odds 1000 and lay
                                        ' odds 0, replacing its live prices.
                                        If selectarray(winners).Contains("(NR)") Then
                                            backoddsarray(winners) = 1000
                                        End If
                                        If selectarray(winners).Contains("(NR)") Then
                                            layoddsarray(winners) = 0
                                        End If

                                        winners += 1
                                    Next

                                    ' The in-play and suspended flags are taken from the first
                                    ' price only, after the arrays have been filled.
                                    Dim widget As BettingAssistantBetdaqCom.Application.Price = CType(wins(0), BettingAssistantBetdaqCom.Application.Price)
                                    If widget Is Nothing Then
                                        Exit Sub
                                    End If

                                    ' Besides colouring the time label, this sets `marketinplay`,
                                    ' which stays at its last value whenever the refresh exits
                                    ' earlier.
                                    If widget.inPlay = True Then
                                        My.Forms.mainscreen.timeoff.BackColor = Color.Green
                                        My.Forms.mainscreen.timeoff.ForeColor = Color.White
                                        marketinplay = True
                                    Else
                                        My.Forms.mainscreen.timeoff.BackColor = Color.White
                                        My.Forms.mainscreen.timeoff.ForeColor = Color.Black
                                        marketinplay = False
                                    End If
                                    ' A closed market is flagged as suspended as well, so one flag
                                    ' covers both states.
                                    If widget.suspended = True Or widget.closed = True Then
                                        marketsuspended = True
                                    Else
                                        marketsuspended = False
                                    End If

                                    ' The loop reuses `widget`, so after it `widget` holds the
                                    ' last price. CInt rounds the running total at each step, for
                                    ' example 0 + 10.6 gives 11, then 11 + 5.2 gives 16.
                                    amountmatched = 0
                                    For Each widget In wins
                                        amountmatched = CInt(amountmatched + widget.totalMatched)
                                    Next

                                    ' The winner count is read from the last price because the
                                    ' loop above reassigned `widget`.
                                    noofwinners = widget.numberOfWinners
                                Catch
                                End Try

                            End If
                            ' The heading comes from the name read at the start of this call, not
                            ' from the module-level `markettext` tested earlier.
                            If winmarkettext <> "" Then
                                ' Longer names get smaller type to fit: more than 60 characters
                                ' uses 8 pt, 46 to 60 uses 10 pt, and anything shorter uses 11 pt;
                                ' a 50-character name therefore gets 10 pt.
                                If winmarkettext.Length > 60 Then
                                    My.Forms.mainscreen.dets.Font = New Font("Arial", 8)
                                ElseIf winmarkettext.Length > 45 Then
                                    My.Forms.mainscreen.dets.Font = New Font("Arial", 10)
                                Else
                                    My.Forms.mainscreen.dets.Font = New Font("Arial", 11)
                                End If

                                My.Forms.mainscreen.dets.Text = winmarkettext
                                Try
                                    ' Header renaming follows the win market type; only the "Both
                                    ' Teams To Score" spelling renames the headers, so the other
                                    ' BTTS and over/under spellings keep the default
                                    ' Win/Place/Extra Place headers. The Try covers grids where
                                    ' these columns are missing.
                                    If winmarkettext.Contains("Match Odds") Then
                                        My.Forms.mainscreen.marketdata.Columns("Win").HeaderText = "Match"
                                        My.Forms.mainscreen.marketdata.Columns("Place").HeaderText = "None"
                                        My.Forms.mainscreen.marketdata.Columns("Extra Place").HeaderText = "None"
                                    ElseIf winmarkettext.Contains("Forecast") Then
                                        My.Forms.mainscreen.marketdata.Columns("Win").HeaderText = "F/C"
                                        My.Forms.mainscreen.marketdata.Columns("Place").HeaderText = "None"
                                        My.Forms.mainscreen.marketdata.Columns("Extra Place").HeaderText = "None"
                                    ElseIf winmarkettext.Contains("Both Teams To Score") Then
                                        My.Forms.mainscreen.marketdata.Columns("Win").HeaderText = "BTTS"
                                        My.Forms.mainscreen.marketdata.Columns("Place").HeaderText = "None"
                                        My.Forms.mainscreen.marketdata.Columns("Extra Place").HeaderText = "None"
                                    Else
                                        My.Forms.mainscreen.marketdata.Columns("Win").HeaderText = "Win"
                                        My.Forms.mainscreen.marketdata.Columns("Place").HeaderText = "Place"
                                        My.Forms.mainscreen.marketdata.Columns("Extra Place").HeaderText = "Extra Place"
                                    End If


                                Catch
                                End Try

                            Else
                                ' With no name, the heading shows a bare "Market = " label and the
                                ' headers return to their defaults.
                                My.Forms.mainscreen.dets.Font = New Font("Arial", 11)
                                My.Forms.mainscreen.dets.Text = "Market = "
                                Try
                                    My.Forms.mainscreen.marketdata.Columns("Win").HeaderText = "Win"
                                    My.Forms.mainscreen.marketdata.Columns("Place").HeaderText = "Place"
                                    My.Forms.mainscreen.marketdata.Columns("Extra Place").HeaderText = "Extra Place"
                                Catch
                                End Try
                            End If

                            ' The countdown is `markettimeoff` minus the current time, so a start
                            ' 90 seconds ahead shows 90 and a past start shows a negative number.
                            Dim marketstart3 As Date = Date.Now
                            Dim marketend3 As Date = markettimeoff


                            Dim elapsedSpan3 As TimeSpan = marketend3 - marketstart3

                            Try
                                ' An unset Date gives a difference far beyond the Integer range;
                                ' CInt then throws and the count shows 0.
                                secondstilloff = CInt(elapsedSpan3.TotalSeconds)
                            Catch
                                secondstilloff = 0
                            End Try
                            My.Forms.mainscreen.timeoff.Text = CStr(marketend3)
                            My.Forms.mainscreen.Seconds.Text = CStr(secondstilloff)

                        End If

                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the place market from tab2 into `selectarray2`, `backoddsarray2` and
    ''' `layoddsarray2`, storing odds as text. A zero expected id or a name without "Place Market"
    ''' leaves blank rows sized to the win selections instead.
    ''' </summary>
    Public Sub getplacedatabetdaq()


        If con = False Then
            Exit Sub
        Else

            ' Tab2 is selected before any read, so the id and name below belong to the place
            ' market.
            ba.tabIndex = tab2
            Dim markettext As String = Nothing
            Try
                bamarketid2 = ba.marketId

                markettext = ba.marketName

                racedets2 = markettext

                My.Forms.mainscreen.betlabel.Text = "Connection - OK"

            Catch
                My.Forms.mainscreen.betlabel.Text = "Connection - ERROR"
                My.Forms.mainscreen.connection.Value = False
                If My.Forms.mainscreen.connection.Value = True Then
                    My.Forms.mainscreen.connectiontext.BackColor = Color.Green
                    My.Forms.mainscreen.connectiontext.ForeColor = Color.White
                Else
                    My.Forms.mainscreen.connectiontext.BackColor = Color.Red
                    My.Forms.mainscreen.connectiontext.ForeColor = Color.Black
                End If


            End Try
            ' A zero expected place id means no place market; the blank rows keep the place
            ' columns the same length as the win rows.
            If CInt(tsmmarketid2) = Nothing Then

                Dim lsteps As Integer = 0
                ' The length is taken from `selectarray`, so the win refresh must already have
                ' run; "0" strings stand in for odds.
                ReDim selectarray2(selectarray.Length - 1)
                ReDim backoddsarray2(selectarray.Length - 1)
                ReDim layoddsarray2(selectarray.Length - 1)
                For lsteps = 0 To selectarray.Length - 1
                    selectarray2(lsteps) = ""
                    backoddsarray2(lsteps) = "0"
                    layoddsarray2(lsteps) = "0"
                Next

                Exit Sub
            Else
                If IsDBNull(bamarketid2) Then
                    My.Forms.mainscreen.placelabel.Text = "Place Market - ERROR"

                    My.Forms.mainscreen.racelist.CurrentCell = Nothing

                    My.Forms.mainscreen.quickracelistreset()

                    Exit Sub
                Else
                    If IsDBNull(tsmmarketid2) Then
                        My.Forms.mainscreen.placelabel.Text = "Place Market - ERROR"

                        My.Forms.mainscreen.racelist.CurrentCell = Nothing

                        My.Forms.mainscreen.quickracelistreset()
                        Exit Sub
                    Else

                        ' A non-empty expected place id that differs from the tab's id means the
                        ' tab shows another market, so the place arrays keep their previous
                        ' contents.
                        If tsmmarketid2 <> Nothing And tsmmarketid2 <> bamarketid2 Then
                            My.Forms.mainscreen.placelabel.Text = "Place Market - ERROR"
                            My.Forms.mainscreen.racelist.CurrentCell = Nothing

                            My.Forms.mainscreen.quickracelistreset()
                            Exit Sub
                        Else
                            My.Forms.mainscreen.placelabel.Text = "Place Market - OK"
                            If markettext = Nothing Then
                                Exit Sub
                            Else

                                ' Only a market whose name contains "Place Market" is loaded; any
                                ' other name produces blank rows sized to the win selections.
                                If markettext.Contains("Place Market") Then

                                Else
                                    Dim lsteps As Integer = 0
                                    ReDim selectarray2(selectarray.Length - 1)
                                    ReDim backoddsarray2(selectarray.Length - 1)
                                    ReDim layoddsarray2(selectarray.Length - 1)
                                    For lsteps = 0 To selectarray.Length - 1
                                        selectarray2(lsteps) = ""
                                        backoddsarray2(lsteps) = "0"
                                        layoddsarray2(lsteps) = "0"
                                    Next
                                    Exit Sub
                                End If

                                ' The arrays are resized to the place price count, which can
                                ' differ from the number of win runners.
                                Dim places As Object() = ba.getPrices
                                Try
                                    ' ReDim clears the old contents before refilling, and the loop
                                    ' stops at the first Nothing entry just as the win loop does.
                                    ReDim selectarray2(places.Length - 1)
                                    ReDim backoddsarray2(places.Length - 1)
                                    ReDim layoddsarray2(places.Length - 1)

                                    Dim winners As Integer = 0
                                    For Each place1 As BettingAssistantBetdaqCom.Application.Price In places
                                        If place1 Is Nothing Then
                                            Exit For
                                        End If
                                        If databasecreates.profilesettings1.remrunner = True Then
                                            Dim s As String
                                            s = place1.selection

                                            s = s.Replace("0", "")
                                            s = s.Replace("1", "")
                                            s = s.Replace("2", "")
                                            s = s.Replace("3", "")
                                            s = s.Replace("4", "")
                                            s = s.Replace("5", "")
                                            s = s.Replace("6", "")
                                            s = s.Replace("7", "")
                                            s = s.Replace("8", "")
                                            s = s.Replace("9", "")
                                            s = s.Replace(".", "")
                                            s = s.Trim()

                                            selectarray2(winners) = s
                                        Else
                                            selectarray2(winners) = place1.selection
                                        End If

                                        ' Odds are stored as text here, unlike the win arrays.
                                        backoddsarray2(winners) = CStr(place1.backOdds1)
                                        layoddsarray2(winners) = CStr(place1.layOdds1)


                                        winners += 1
                                    Next

                                    ' The first price decides whether the winner count is updated;
                                    ' an empty price list throws into the Catch below.
                                    Dim widget As BettingAssistantBetdaqCom.Application.Price = CType(places(0), BettingAssistantBetdaqCom.Application.Price)
                                    If widget Is Nothing Then
                                        If usedebug = True Then logging.savelog("Preparing to Get Place Market Data Part H - Exit")
                                        Exit Sub
                                    End If
                                    ' The number of places paid comes from the first place price.
                                    noofwinners2 = widget.numberOfWinners
                                Catch ex As Exception
                                    ' Errors during the fill only change the label, so the arrays
                                    ' may be left partly filled.
                                    My.Forms.mainscreen.placelabel.Text = "Place Market - ERROR"
                                End Try

                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the extra-place market from tab3 into `selectarray3`, `backoddsarray3` and
    ''' `layoddsarray3`, following the same steps as the place routine except for the market-name
    ''' test.
    ''' </summary>
    Public Sub getextraplacedatabetdaq()

        If con = False Then
            Exit Sub
        Else

            ' Tab3 is selected first so that every read below refers to the extra-place market.
            ba.tabIndex = tab3
            Dim markettext As String = Nothing
            Try
                bamarketid3 = ba.marketId

                markettext = ba.marketName

                racedets3 = markettext

                My.Forms.mainscreen.betlabel.Text = "Connection - OK"

            Catch
                My.Forms.mainscreen.betlabel.Text = "Connection - ERROR"
                My.Forms.mainscreen.connection.Value = False
                If My.Forms.mainscreen.connection.Value = True Then
                    My.Forms.mainscreen.connectiontext.BackColor = Color.Green
                    My.Forms.mainscreen.connectiontext.ForeColor = Color.White
                Else
                    My.Forms.mainscreen.connectiontext.BackColor = Color.Red
                    My.Forms.mainscreen.connectiontext.ForeColor = Color.Black
                End If

            End Try

            ' A zero expected id gives blank rows of the win length, with "0" odds and empty
            ' names.
            If CInt(tsmmarketid3) = Nothing Then
                Dim lsteps As Integer = 0
                ReDim selectarray3(selectarray.Length - 1)
                ReDim backoddsarray3(selectarray.Length - 1)
                ReDim layoddsarray3(selectarray.Length - 1)
                For lsteps = 0 To selectarray.Length - 1
                    selectarray3(lsteps) = ""
                    backoddsarray3(lsteps) = "0"
                    layoddsarray3(lsteps) = "0"
                Next
                Exit Sub
            Else

                If IsDBNull(bamarketid3) Then
                    My.Forms.mainscreen.extraplacelabel.Text = "Extra Market - ERROR"

                    My.Forms.mainscreen.racelist.CurrentCell = Nothing

                    My.Forms.mainscreen.quickracelistreset()

                    Exit Sub

                Else
                    If IsDBNull(tsmmarketid3) Then
                        My.Forms.mainscreen.extraplacelabel.Text = "Extra Market - ERROR"

                        My.Forms.mainscreen.racelist.CurrentCell = Nothing

                        My.Forms.mainscreen.quickracelistreset()
                        Exit Sub

                    Else

                        If tsmmarketid3 <> Nothing And tsmmarketid3 <> bamarketid3 Then

                            My.Forms.mainscreen.extraplacelabel.Text = "Extra Market - ERROR"
                            My.Forms.mainscreen.racelist.CurrentCell = Nothing

                            My.Forms.mainscreen.quickracelistreset()
                            Exit Sub
                        Else
                            My.Forms.mainscreen.extraplacelabel.Text = "Extra Market - OK"

                            ' An empty or missing name read from tab3 ends the call and leaves the
                            ' arrays as they were.
                            If markettext = Nothing Then
                                Exit Sub
                            Else

                                ' Unlike the place routine, no text is required in the market
                                ' name; any market on tab3 with a matching id is loaded.
                                Dim places As Object() = ba.getPrices

                                Try
                                    ReDim selectarray3(places.Length - 1)
                                    ReDim backoddsarray3(places.Length - 1)
                                    ReDim layoddsarray3(places.Length - 1)

                                    Dim winners As Integer = 0
                                    For Each place1 As BettingAssistantBetdaqCom.Application.Price In places
                                        If place1 Is Nothing Then
                                            Exit For
                                        End If
                                        If databasecreates.profilesettings1.remrunner = True Then
                                            Dim s As String
                                            s = place1.selection

                                            s = s.Replace("0", "")
                                            s = s.Replace("1", "")
                                            s = s.Replace("2", "")
                                            s = s.Replace("3", "")
                                            s = s.Replace("4", "")
                                            s = s.Replace("5", "")
                                            s = s.Replace("6", "")
                                            s = s.Replace("7", "")
                                            s = s.Replace("8", "")
                                            s = s.Replace("9", "")
                                            s = s.Replace(".", "")
                                            s = s.Trim()

                                            selectarray3(winners) = s
                                        Else
                                            selectarray3(winners) = place1.selection
                                        End If

                                        ' Odds are stored as text, as in the place arrays.
                                        backoddsarray3(winners) = CStr(place1.backOdds1)
                                        layoddsarray3(winners) = CStr(place1.layOdds1)

                                        winners += 1
                                    Next
                                    Dim widget As BettingAssistantBetdaqCom.Application.Price = CType(places(0), BettingAssistantBetdaqCom.Application.Price)
                                    If widget Is Nothing Then
                                        If usedebug = True Then logging.savelog("Preparing to Get Place Market Data Part H - Exit")
                                        Exit Sub
                                    End If
                                    ' The winner count for the extra-place market comes from its
                                    ' first price.
                                    noofwinners3 = widget.numberOfWinners
                                Catch ex As Exception
                                    My.Forms.mainscreen.extraplacelabel.Text = "Extra Market - ERROR"
                                End Try

                            End If
                        End If
                    End If
                End If
            End If
        End If


    End Sub


End Module
