Imports BettingAssistantCom
''' <summary>
''' The Betfair twin of displaymarketdatabetdaq: reads the win, place and extra-place tabs of the
''' Betfair host (BettingAssistantCom.Application.Price) into grussconnection's three sets of
''' arrays, and refreshes the market labels, flags, matched total and countdown on the main screen.
''' The place and extra-place arrays follow their own tab's order, as the Betdaq readers do.
''' </summary>
Module displaymarketdatabetfair

    ''' <summary>
    ''' Reads the win tab into selectarray, backoddsarray and layoddsarray (see getwindatabetdaq).
    ''' </summary>
    Public Sub getwindatabetfair()
        ' Without a live connection nothing is read, and the win arrays keep whatever the last
        ' successful read left in them.
        If con = False Then Exit Sub
        ' The host serves one tab at a time, so the tab is selected first; marketId, marketName,
        ' starttime and getPrices below all read from whichever tab was set last.
        ba.tabIndex = tab1
        Dim winmarkettext As String = Nothing
        Dim dist As String() = {""}
        Dim marketstart As Date
        ' A failed read only flags the connection and execution carries on, so dist can stay {""}
        ' and marketstart its default Date when the failure comes before them.
        Try
            bamarketid = ba.marketId
            winmarkettext = ba.marketName
            racedets = winmarkettext
            My.Forms.mainscreen.betlabel.Text = "Connection - OK"
            ' dist(0), the first space-separated word of the market name, is what runnerkey
            ' receives as firstword.
            dist = winmarkettext.Split(" "c)
            marketstart = ba.starttime
        Catch
            connectionerror()
        End Try

        ' Comparing CInt of the expected id with Nothing is a test for zero, so an expected id of
        ' 0 leaves each win array with one default slot and stops.
        If CInt(tsmmarketid) = Nothing Then
            ReDim selectarray(0)
            ReDim backoddsarray(0)
            ReDim layoddsarray(0)
            Exit Sub
        End If
        ' The ERROR path leaves the arrays from the previous read in place and clears the race
        ' list selection; And evaluates both sides here, unlike the OrElse tests before it.
        If IsDBNull(bamarketid) OrElse IsDBNull(tsmmarketid) OrElse (tsmmarketid <> Nothing And tsmmarketid <> bamarketid) Then
            My.Forms.mainscreen.winlabel.Text = "Win Market - ERROR"
            My.Forms.mainscreen.racelist.CurrentCell = Nothing
            My.Forms.mainscreen.quickracelistreset()
            Exit Sub
        End If
        My.Forms.mainscreen.winlabel.Text = "Win Market - OK"
        ' markettext is a module value separate from winmarkettext; when it is empty the sub stops
        ' before reading prices, with the label already showing OK.
        If markettext = Nothing Then Exit Sub

        Dim wins As Object() = ba.getPrices
        Try
            ' An empty price array makes wins(0) throw, which lands in the Catch below and is
            ' shown as a win market error.
            Dim win As BettingAssistantCom.Application.Price = CType(wins(0), BettingAssistantCom.Application.Price)
            If win.marketId <> tsmmarketid Then
                My.Forms.mainscreen.winlabel.Text = "Win Market - ERROR"
                My.Forms.mainscreen.racelist.CurrentCell = Nothing
                ' This mismatch path calls checkquick1 only when the main screen is not paused,
                ' while the Catch path below calls it whatever the paused state.
                If My.Forms.mainscreen.paused = False Then racelistmanagement.checkquick1()
                Exit Sub
            End If
        Catch
            My.Forms.mainscreen.winlabel.Text = "Win Market - ERROR"
            My.Forms.mainscreen.racelist.CurrentCell = Nothing
            racelistmanagement.checkquick1()
            Exit Sub
        End Try

        Try
            ' The arrays are sized to every price the host returned; the loop stops at the first
            ' Nothing, so any slots after it keep their default values.
            ReDim selectarray(wins.Length - 1)
            ReDim backoddsarray(wins.Length - 1)
            ReDim layoddsarray(wins.Length - 1)
            Dim winners As Integer = 0
            For Each win1 As BettingAssistantCom.Application.Price In wins
                If win1 Is Nothing Then Exit For
                selectarray(winners) = runnerkey(win1.selection, racedets, dist(0), marketstart)
                If selectarray(winners).Contains("Draw") And racedets.Contains("Match Odds") Then
                    ' For Match Odds, runnerkey leaves keys as raw selections, so a draw row gets
                    ' the first row's key appended: with row 0 "Home Side", "The Draw" becomes
                    ' "The Draw/ID=Home Side".
                    selectarray(winners) = selectarray(winners) & "/ID=" & selectarray(0)
                End If
                backoddsarray(winners) = win1.backOdds1
                layoddsarray(winners) = win1.layOdds1
                ' "(NR)" survives plainname, which removes only digits and full stops, so a
                ' non-runner is still caught here and gets back 1000 and lay 0.
                If selectarray(winners).Contains("(NR)") Then
                    backoddsarray(winners) = 1000
                    layoddsarray(winners) = 0
                End If
                winners += 1
            Next

            Dim widget As BettingAssistantCom.Application.Price = CType(wins(0), BettingAssistantCom.Application.Price)
            If widget Is Nothing Then Exit Sub
            ' In-play state and the suspended or closed flag come from the first price; while in
            ' play, timeoff shows white text on green.
            marketinplay = widget.inPlay
            My.Forms.mainscreen.timeoff.BackColor = If(marketinplay, Color.Green, Color.White)
            My.Forms.mainscreen.timeoff.ForeColor = If(marketinplay, Color.White, Color.Black)
            marketsuspended = widget.suspended Or widget.closed
            amountmatched = 0
            For Each widget In wins
                ' CInt rounds the running sum at every step: matched totals of 10.4 and 20.4 give
                ' 10, then 30.4 rounded to 30.
                amountmatched = CInt(amountmatched + widget.totalMatched)
            Next
            ' The For Each reuses widget and leaves it on the last price, so noofwinners comes
            ' from that one; if anything in this block throws, the empty Catch keeps earlier
            ' values.
            noofwinners = widget.numberOfWinners
        Catch
        End Try

        ' Later checks override earlier ones, so a name holding both "Match Odds" and "Forecast"
        ' shows the F/C headers, and any of the BTTS spellings beats both.
        Dim headers As String() = {"Win", "Place", "Extra Place"}
        If winmarkettext <> "" Then
            ' Font size falls as the name grows: over 60 characters gives 8, 46 to 60 gives 10,
            ' and anything shorter gives 11.
            My.Forms.mainscreen.dets.Font = New Font("Arial", If(winmarkettext.Length > 60, 8, If(winmarkettext.Length > 45, 10, 11)))
            My.Forms.mainscreen.dets.Text = winmarkettext
            If winmarkettext.Contains("Match Odds") Then headers = {"Match", "None", "None"}
            If winmarkettext.Contains("Forecast") Then headers = {"F/C", "None", "None"}
            If winmarkettext.Contains("Both Teams To Score") Or winmarkettext.Contains("Both teams to Score?") Or winmarkettext.Contains("Both Teams to Score") Then headers = {"BTTS", "None", "None"}
        Else
            My.Forms.mainscreen.dets.Font = New Font("Arial", 11)
            My.Forms.mainscreen.dets.Text = "Market = "
        End If
        ' Columns are looked up by name; a missing column throws into the empty Catch, leaving
        ' that header and any after it unchanged.
        Try
            My.Forms.mainscreen.marketdata.Columns("Win").HeaderText = headers(0)
            My.Forms.mainscreen.marketdata.Columns("Place").HeaderText = headers(1)
            My.Forms.mainscreen.marketdata.Columns("Extra Place").HeaderText = headers(2)
        Catch
        End Try

        Try
            ' The countdown uses markettimeoff, not the marketstart read above; CInt rounds, so
            ' 90.6 seconds shows 91, and the value turns negative once that time has passed.
            secondstilloff = CInt((markettimeoff - Date.Now).TotalSeconds)
        Catch
            secondstilloff = 0
        End Try
        My.Forms.mainscreen.timeoff.Text = CStr(markettimeoff)
        My.Forms.mainscreen.Seconds.Text = CStr(secondstilloff)
    End Sub

    ''' <summary>
    ''' Reads the place tab into selectarray2, backoddsarray2 and layoddsarray2 (odds as strings).
    ''' </summary>
    Public Sub getplacedatabetfair()
        readplacetab(tab2, bamarketid2, racedets2, tsmmarketid2, My.Forms.mainscreen.placelabel, "Place Market", selectarray2, backoddsarray2, layoddsarray2, noofwinners2)
    End Sub

    ''' <summary>
    ''' Reads the extra-place tab into selectarray3, backoddsarray3 and layoddsarray3.
    ''' </summary>
    Public Sub getextraplacedatabetfair()
        readplacetab(tab3, bamarketid3, racedets3, tsmmarketid3, My.Forms.mainscreen.extraplacelabel, "Extra Market", selectarray3, backoddsarray3, layoddsarray3, noofwinners3)
    End Sub

    ''' <summary>
    ''' One place-type tab, as getplacedatabetdaq and getextraplacedatabetdaq read theirs. With no
    ''' market expected the arrays are sized to the win count and blank, so indexes line up.
    ''' </summary>
    Private Sub readplacetab(tab As Integer, ByRef bamarket As String, ByRef details As String, tsmmarket As String, label As DevComponents.DotNetBar.LabelX, title As String,
                             ByRef selects As String(), ByRef backs As String(), ByRef lays As String(), ByRef winners As Integer)
        ' The ByRef parameters write straight back into the caller's module arrays, id, details
        ' and winner count, so each place-type tab keeps its own set.
        If con = False Then Exit Sub
        ' As in the win reader, the tab must be selected before any host property is read.
        ba.tabIndex = tab
        Dim text As String = Nothing
        Try
            bamarket = ba.marketId
            text = ba.marketName
            details = text
            My.Forms.mainscreen.betlabel.Text = "Connection - OK"
        Catch
            connectionerror()
        End Try

        ' A zero expected id means no market, and the arrays take selectarray's length, so
        ' getwindatabetfair must have sized it first; five win rows give five "" names and five
        ' "0" odds.
        If CInt(tsmmarket) = Nothing Then
            ReDim selects(selectarray.Length - 1)
            ReDim backs(selectarray.Length - 1)
            ReDim lays(selectarray.Length - 1)
            For i As Integer = 0 To selectarray.Length - 1
                selects(i) = ""
                backs(i) = "0"
                lays(i) = "0"
            Next
            Exit Sub
        End If
        ' On a mismatch these arrays keep the previous read's content, as the win arrays do.
        If IsDBNull(bamarket) OrElse IsDBNull(tsmmarket) OrElse (tsmmarket <> Nothing And tsmmarket <> bamarket) Then
            label.Text = title & " - ERROR"
            My.Forms.mainscreen.racelist.CurrentCell = Nothing
            My.Forms.mainscreen.quickracelistreset()
            Exit Sub
        End If
        label.Text = title & " - OK"
        ' An empty or Nothing market name stops after the OK label, leaving the arrays untouched.
        If text = Nothing Then Exit Sub

        Dim places As Object() = ba.getPrices
        Try
            ReDim selects(places.Length - 1)
            ReDim backs(places.Length - 1)
            ReDim lays(places.Length - 1)
            Dim n As Integer = 0
            For Each place1 As BettingAssistantCom.Application.Price In places
                If place1 Is Nothing Then Exit For
                ' Place rows hold only the plain name, never runnerkey's keys, and follow this
                ' tab's own order rather than the win rows'.
                selects(n) = plainname(place1.selection)
                backs(n) = CStr(place1.backOdds1)
                lays(n) = CStr(place1.layOdds1)
                n += 1
            Next
            ' The winner count comes from the first price; when the tab returns no prices, the
            ' arrays end up empty and this index throws into the Catch.
            winners = CType(places(0), BettingAssistantCom.Application.Price).numberOfWinners
        Catch
            ' A failure inside the loop leaves the arrays filled only up to the row that threw.
            label.Text = title & " - ERROR"
        End Try
    End Sub

    ''' <summary>
    ''' The runner's key in selectarray, as getwindatabetdaq builds it: forecast runners carry the
    ''' off time and venue, football runners their market tag and match, others their name.
    ''' </summary>
    Private Function runnerkey(selection As String, details As String, firstword As String, marketstart As Date) As String
        ' Forecast keys join the selection, the start time as year-month-day hour:minute, and the
        ' converted first word with "/".
        If details.Contains("Forecast") Then
            Try
                ' If the conversion throws, the unconverted first word is used.
                firstword = convertukdogsracecoursetobetfair(firstword)
            Catch
            End Try
            Return selection & "/" & marketstart.ToString("yyyy-MM-dd HH:mm") & "/" & firstword
        End If
        ' The tags are tried in order and the first one found in details decides; three spellings
        ' all map to BTTS.
        For Each tag As String() In {({"Both Teams To Score", "BTTS"}), ({"Both teams to Score?", "BTTS"}), ({"Both Teams to Score", "BTTS"}),
                                      ({"Over/Under 1.5 Goals", "OU1.5"}), ({"Over/Under 2.5 Goals", "OU2.5"})}
            If details.Contains(tag(0)) Then
                Dim market As String = details
                ' Day and in-play prefixes are taken out, so they never reach the ID text.
                For Each prefix As String In {"(Live) ", "(I/R) ", "(Mon) ", "(Tue) ", "(Wed) ", "(Thu) ", "(Fri) ", "(Sat) ", "(Sun) "}
                    market = market.Replace(prefix, "")
                Next
                ' A numeric first word is removed wherever it appears in the name.
                If IsNumeric(firstword) Then market = market.Replace(firstword, "")
                ' The ID is the text before the tag, less its last nine characters, trimmed: with
                ' the tag at index 20, the first 11 characters are kept.
                If market.IndexOf(tag(0)) >= 0 Then Return selection & "/" & tag(1) & "/ID=" & market.Substring(0, market.IndexOf(tag(0)) - 9).Trim
                ' Reached when the removals above leave the tag no longer in the text.
                Return selection & "/" & tag(1) & "/ID=Unknown"
            End If
        Next
        ' Match Odds keys stay as the raw selection, which getwindatabetfair relies on when it
        ' appends the first row's key to the draw.
        If details.Contains("Match Odds") Then Return selection
        Return plainname(selection)
    End Function

    ''' <summary>
    ''' With the profile's remrunner set, the digits and full stops of trap numbers are taken out.
    ''' </summary>
    Private Function plainname(selection As String) As String
        ' With the setting off, the name comes back as given and untrimmed.
        If databasecreates.profilesettings1.remrunner = False Then Return selection
        ' Every digit and full stop goes, wherever it sits: "3. Fast Dog" becomes "Fast Dog" after
        ' the trim, and "Dog 2" becomes "Dog".
        For Each c As String In {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "."}
            selection = selection.Replace(c, "")
        Next
        Return selection.Trim()
    End Function

    ''' <summary>
    ''' A failed read from the host turns the connection switch off, as the Betdaq readers do.
    ''' </summary>
    Private Sub connectionerror()
        My.Forms.mainscreen.betlabel.Text = "Connection - ERROR"
        ' Callers carry on after this returns; it changes only the main screen's connection
        ' controls.
        My.Forms.mainscreen.connection.Value = False
        My.Forms.mainscreen.connectiontext.BackColor = Color.Red
        My.Forms.mainscreen.connectiontext.ForeColor = Color.Black
    End Sub

End Module
