' Fills the shared allraces DataTable with Betfair markets for New Zealand greyhounds, soccer and
' tennis, one row per race time or per match market. Each routine switches the culture with
' setculturevb.setoriginal, walks the event tree one ba.getEvents(id) call per level, and restores
' the culture with setculturevb.setdefault in its Finally block. Rows carry Course, Event, Date,
' EventID and EventID_BSP, and soccer and tennis rows also set Placed and 4 TBP to 0. The soccer
' and tennis loaders drive the loadingselections progress form and close it in Finally. A failure
' inside one meeting or tour is logged and the walk moves on, while a failure outside those inner
' blocks ends that loader, keeping the rows it has already added.
Imports BettingAssistantCom.Application

Partial Module loadmarketsbetfair


    ''' <summary>
    ''' Finds the child named "NZL" under event 4339, then the meetings below it that pass the track
    ''' list and "(NZL)" checks. It then groups each meeting's markets by start time into one
    ''' allraces row per distinct time.
    ''' </summary>
    Sub loadnzlgreyhoundbetfair()

        Try

            setculturevb.setoriginal()
            Dim racingcourse As Object() = Nothing
            Dim racingmeeting As Object() = Nothing
            Dim racingevent As Object() = Nothing

            ' If this returns Nothing, the For Each below throws, and the outer Catch logs the
            ' error and ends the load.
            racingcourse = ba.getEvents(4339)

            Dim coln As BfEvent
            Dim evtn As BfEvent

            ' Only the first child named exactly "NZL" is expanded. The match is case-sensitive
            ' and whole-name.
            For Each coln In racingcourse
                If coln.eventName = "NZL" Then
                    racingmeeting = ba.getEvents(coln.eventId)
                    Exit For
                End If
            Next

            ' When no "NZL" node exists there is nothing to load. The Finally block still runs on
            ' this exit.
            If racingmeeting Is Nothing Then
                setculturevb.setdefault()
                Exit Sub
            End If

            For Each coln In racingmeeting

                ' tempcourse becomes the first space-separated word of the meeting name, so
                ' "Course (NZL)" gives "Course". It is used as the Course column and in the error
                ' log.
                Dim tempcourse As String = Nothing

                Try
                    Dim tempcourse2() As String
                    tempcourse2 = coln.eventName.Split(" ")

                    ' Split always returns at least one element, so index 0 exists. A name that
                    ' starts with a space yields an empty first word and so an empty course. A
                    ' Nothing eventName throws on Split and falls to the Catch, which also gives
                    ' "".
                    If tempcourse2(0) = "" Or tempcourse2(0) Is Nothing Then
                        tempcourse = ""
                    Else
                        tempcourse = tempcourse2(0)
                    End If
                Catch

                    tempcourse = ""

                End Try

                ' Both tests are evaluated because VB's And does not short-circuit. The second
                ' test is case-insensitive, so "(nzl)" also passes.
                If checkarray(coln.eventName, globalloadmarkets.nzlgreyhoundtracks) And coln.eventName.ToUpper.Contains("(NZL)") = True Then

                    ' This call sits outside the inner Try. A Nothing result makes
                    ' racingevent.Length throw into the outer Catch, which stops all remaining
                    ' meetings, not just this one.
                    racingevent = ba.getEvents(coln.eventId)

                    ' The five arrays are parallel, and index ij ties each market's time, name, id
                    ' and BSP flag together. They hold every market, including ones that share a
                    ' start time.
                    Dim sucount As Integer = racingevent.Length - 1

                    Dim raceTimesForNowOrder As Date()
                    ReDim raceTimesForNowOrder(sucount)

                    Dim raceNameForNowOrder As String()
                    ReDim raceNameForNowOrder(sucount)

                    Dim eventNameForNowOrder As String()
                    ReDim eventNameForNowOrder(sucount)

                    Dim eventIDForNowOrder As String()
                    ReDim eventIDForNowOrder(sucount)

                    Dim eventBSPForNowOrder As String()
                    ReDim eventBSPForNowOrder(sucount)

                    ' dates keeps each distinct start time once, in first-seen order, and
                    ' ArrayList.Contains compares the boxed Date values by Equals. With markets at
                    ' 19:05, 19:05 and 19:30, dates ends up holding two entries, so at most two
                    ' rows come from this meeting.
                    Dim dates As New ArrayList

                    Dim ij As Integer = 0

                    For Each evtn In racingevent

                        If dates.Contains(evtn.startTime) Then

                        Else

                            dates.Add(evtn.startTime)

                        End If

                        raceTimesForNowOrder(ij) = evtn.startTime
                        raceNameForNowOrder(ij) = tempcourse

                        eventNameForNowOrder(ij) = evtn.eventName
                        eventIDForNowOrder(ij) = evtn.eventId
                        eventBSPForNowOrder(ij) = evtn.bspMarket

                        ij = ij + 1

                    Next

                    ' Errors while building rows are caught per meeting. Rows already added for
                    ' earlier times of this meeting stay in allraces.
                    Try

                        Dim ic As Integer = 0
                        Dim iii As Integer = 0

                        ' One candidate row per distinct time. Each time is matched against every
                        ' market, so the work grows as times × markets.
                        For iii = 0 To dates.Count - 1

                            Dim newrow As DataRow = allraces.NewRow

                            newrow.Item("Date") = dates(iii)
                            newrow.Item("Course") = tempcourse

                            Dim placedrowrefinal As String = "0"
                            Dim fourrowrefinal As String = "0"
                            Dim fivrowrefinal As String = "0"
                            Dim placedbsprowrefinal As String = ""
                            Dim fourtbprowrefinal As String = ""
                            Dim fivetbprowrefinal As String = ""

                            ' Several markets can share a start time, and each one that matches
                            ' writes into the same row.
                            For ic = 0 To raceTimesForNowOrder.Length - 1

                                ' CDate unboxes the ArrayList item so it can be compared with the
                                ' Date array entry.
                                If CDate(dates(iii)) = raceTimesForNowOrder(ic) Then

                                    ' Only names absent from othermarketlist supply Event, EventID
                                    ' and EventID_BSP. If several such markets share a time, the
                                    ' one latest in the array overwrites the earlier ones.
                                    If Not checkarray(eventNameForNowOrder(ic), othermarketlist) Then
                                        newrow.Item("Event") = eventNameForNowOrder(ic)
                                        newrow.Item("EventID") = eventIDForNowOrder(ic)
                                        newrow.Item("EventID_BSP") = eventBSPForNowOrder(ic)
                                    End If

                                    ' This is a substring test, so any market name containing "To
                                    ' Be Placed" at that time sets the Placed columns. The last
                                    ' such market wins.
                                    If eventNameForNowOrder(ic).Contains("To Be Placed") Then
                                        newrow.Item("Placed") = eventIDForNowOrder(ic)
                                        newrow.Item("Placed_BSP") = eventBSPForNowOrder(ic)
                                    End If

                                    ' A name containing "3 TBP" fills the "4 TBP" and "4 TBP_BSP"
                                    ' columns, again with the last match overwriting earlier ones.
                                    If eventNameForNowOrder(ic).Contains("3 TBP") Then
                                        newrow.Item("4 TBP") = eventIDForNowOrder(ic)
                                        newrow.Item("4 TBP_BSP") = eventBSPForNowOrder(ic)
                                    End If

                                End If
                            Next

                            ' Event stays DBNull when no market at this time passed the
                            ' othermarketlist check. The row is then never added, even if Placed
                            ' was set.
                            If IsDBNull(newrow.Item("Event")) Then
                            Else
                                allraces.Rows.Add(newrow)
                            End If

                        Next

                    Catch ex As Exception

                        ' The error is logged with the meeting's first word, and the loop
                        ' continues with the next meeting.
                        logging.savelog("There was an error fetching the " & tempcourse & " markets. The Error was - " & ex.Message)

                    End Try

                End If

            Next

        Catch ex As Exception

            ' This is reached by errors outside the per-meeting block, such as a Nothing result
            ' from getEvents. It ends the whole NZL load.
            logging.savelog("There was an error fetching the NZL greyhound markets. The Error was - " & ex.Message)

        Finally

            ' Restores the culture on every exit of the Try, including the early Exit Sub when no
            ' "NZL" node is found.
            setculturevb.setdefault()

        End Try

    End Sub

    ''' <summary>
    ''' Walks the soccer tree from event 1 through the allowed leagues, their children, and
    ''' "Fixtures" nodes for today or tomorrow, down to each match's markets. It adds one row per
    ''' selected market type found, with the league's first word as Course and the match name as
    ''' Event.
    ''' </summary>
    Sub loadsoccermarketsbetfair()

        Dim marketname As String = ""

        Try

            setculturevb.setoriginal()

            Dim racingcourse As Object() = Nothing
            Dim racingmeeting As Object() = Nothing
            Dim racingevent As Object() = Nothing
            Dim racingevent2 As Object() = Nothing
            Dim racingevent3 As Object() = Nothing

            Dim coln As BfEvent
            Dim mtn As BfEvent
            Dim evtn As BfEvent
            Dim event2 As BfEvent
            Dim event3 As BfEvent

            Dim dailyqplconly() As String

            ' The profile setting is split on commas, and Contains below needs an exact element
            ' match. An option stored with a space after its comma would not switch its market
            ' type on.
            dailyqplconly = Split(profilesettings1.dailyqplchecked, ",")

            Dim boall As Boolean = False

            Dim boall2 As Boolean = False
            Dim boall3 As Boolean = False
            Dim boall4 As Boolean = False

            ' Each flag enables one market type. Match Odds, Both Teams To Score, Over/Under 1.5
            ' and Over/Under 2.5 are recognised by exact market names further down.
            If dailyqplconly.Contains("All Soccer Matches (All Match Odds Only)") Then
                boall = True
            End If

            If dailyqplconly.Contains("All Soccer Matches (All Both Teams To Score)") Then
                boall2 = True
            End If

            If dailyqplconly.Contains("All Soccer Matches (All Over/Under 1.5 Goals)") Then
                boall3 = True
            End If

            If dailyqplconly.Contains("All Soccer Matches (All Over/Under 2.5 Goals)") Then
                boall4 = True
            End If

            ' count2 is the number of enabled market types, from 0 to 4. Once a match has produced
            ' that many types, its remaining markets are skipped. With count2 = 0, every match's
            ' market loop exits at once and no soccer rows are added, though the tree is still
            ' fetched.
            Dim count2 As Integer = 0

            If boall = True Then
                count2 = count2 + 1
            End If
            If boall2 = True Then
                count2 = count2 + 1
            End If
            If boall3 = True Then
                count2 = count2 + 1
            End If
            If boall4 = True Then
                count2 = count2 + 1
            End If

            Dim countmarket As Boolean = False

            ' If this returns Nothing, the sub exits before the form is shown. Finally still
            ' restores the culture and calls Close.
            racingcourse = ba.getEvents(1)

            If racingcourse Is Nothing Then
                Exit Sub
            End If

            Dim cn2 As Integer = 0

            ' The bar spans the number of leagues. It is incremented once before the loop and once
            ' per league, and ProgressBar.Increment clamps the value at Maximum.
            loadingselections.bar.Maximum = racingcourse.Length
            loadingselections.bar.Minimum = 0
            loadingselections.bar.Value = 0

            loadingselections.Text = "Soccer - Fetching Data from Available Leagues - " & cn2 & " / " & racingcourse.Length

            loadingselections.Show()
            loadingselections.BringToFront()

            loadingselections.bar.Increment(1)

            For Each coln In racingcourse

                cn2 = cn2 + 1

                loadingselections.Text = "Soccer - Fetching Data from Available Leagues - " & cn2 & " / " & racingcourse.Length

                loadingselections.Show()
                loadingselections.BringToFront()

                loadingselections.bar.Increment(1)

                ' A Nothing league entry ends the whole soccer load, not just this league.
                If coln Is Nothing Then
                    setculturevb.setdefault()
                    loadingselections.Close()
                    Exit Sub
                End If

                ' This runs outside the inner Try, so a Nothing league name throws into the outer
                ' Catch and ends the load.
                Dim namearray As String() = coln.eventName.Split(" ")
                Dim shortname As String

                shortname = namearray(0)

                ' A league is processed only when it matches soccercourselist and does not match
                ' soccercourselistx. Leagues failing either test are skipped before any further
                ' API call.
                If checksoccercoursedets(coln.eventName, profilesettings1.soccercourselist) = True Then

                    If checksoccercoursedets(coln.eventName, profilesettings1.soccercourselistx) = True Then

                        Continue For

                    End If

                Else

                    Continue For

                End If

                ' Leagues whose children come back as Nothing are skipped without logging.
                racingmeeting = ba.getEvents(coln.eventId)
                If racingmeeting Is Nothing Then Continue For

                For Each mtn In racingmeeting

                    Try

                        ' The Try wraps each child of the league. An exception anywhere below it,
                        ' such as a non-numeric fixture day or a Nothing market list, skips the
                        ' rest of that child's fixtures.
                        racingevent = ba.getEvents(mtn.eventId)

                        For Each evtn In racingevent

                            ' Only nodes whose name contains "Fixtures" are expanded. Other
                            ' children at this level are ignored.
                            If evtn.eventName.Contains("Fixtures") Then

                                Dim Tempstring As String

                                Tempstring = evtn.eventName
                                Dim Tempstringsplit As String()
                                Tempstringsplit = Tempstring.Split(" ")

                                ' The second space-separated word of the fixtures name must parse
                                ' as an integer day number. Only the day of the month is compared,
                                ' against today and tomorrow, not the month or year. A missing or
                                ' non-numeric word throws into the per-child Catch.
                                If CInt(Tempstringsplit(1)) = Date.Now.Day Or CInt(Tempstringsplit(1)) = Date.Now.AddDays(1).Day Then

                                    racingevent2 = ba.getEvents(evtn.eventId)
                                    For Each event2 In racingevent2
                                        ' racingevent3 holds one match's markets, and the four
                                        ' flags below are reset for every match.
                                        racingevent3 = ba.getEvents(event2.eventId)
                                        Dim booleanmo As Boolean = False
                                        Dim booleanbtts As Boolean = False
                                        Dim booleanoru15 As Boolean = False
                                        Dim booleanoru25 As Boolean = False
                                        For Each event3 In racingevent3

                                            ' The count is rebuilt from the flags at the top of
                                            ' each market iteration. For example, with Match Odds
                                            ' and BTTS enabled (count2 = 2), once both rows are
                                            ' added the next market sees 2 = 2 and the loop exits.
                                            ' The stop therefore happens on the market after the
                                            ' last one found.
                                            Dim countmarkets As Integer = 0

                                            If booleanmo Then
                                                countmarkets = countmarkets + 1
                                            End If
                                            If booleanbtts Then
                                                countmarkets = countmarkets + 1
                                            End If
                                            If booleanoru15 Then
                                                countmarkets = countmarkets + 1
                                            End If
                                            If booleanoru25 Then
                                                countmarkets = countmarkets + 1
                                            End If

                                            If countmarkets = count2 Then
                                                Exit For
                                            End If

                                            ' Each enabled type matches only its exact spellings
                                            ' listed here. The row gets Date, EventID and
                                            ' EventID_BSP from the market, and Course and Event
                                            ' from the league and match.
                                            If boall = True Then
                                                If event3.eventName = "Match Odds" Or event3.eventName = "Match Odds unmanaged" Or event3.eventName = "Match Odds Unmanaged" Then

                                                    Dim newrow As DataRow = allraces.NewRow
                                                    newrow.Item("Course") = shortname
                                                    newrow.Item("Event") = event2.eventName
                                                    newrow.Item("Date") = event3.startTime
                                                    newrow.Item("EventID") = event3.eventId
                                                    newrow.Item("EventID_BSP") = event3.bspMarket
                                                    newrow.Item("Placed") = 0
                                                    newrow.Item("4 TBP") = 0
                                                    allraces.Rows.Add(newrow)
                                                    booleanmo = True

                                                    ' Continue For skips the other type checks, since
                                                    ' one market name can satisfy only one of them. The
                                                    ' flag is set so the count above can end the scan.
                                                    Continue For

                                                End If
                                            End If


                                            If boall2 = True Then
                                                If event3.eventName = "Both teams to Score?" Or event3.eventName = "Both Teams to Score?" Then

                                                    Dim newrow As DataRow = allraces.NewRow
                                                    newrow.Item("Course") = shortname
                                                    newrow.Item("Event") = event2.eventName
                                                    newrow.Item("Date") = event3.startTime
                                                    newrow.Item("EventID") = event3.eventId
                                                    newrow.Item("EventID_BSP") = event3.bspMarket
                                                    newrow.Item("Placed") = 0
                                                    newrow.Item("4 TBP") = 0
                                                    allraces.Rows.Add(newrow)
                                                    booleanbtts = True

                                                    Continue For

                                                End If
                                            End If

                                            If boall3 = True Then
                                                If event3.eventName = "Over/Under 1.5 Goals" Then

                                                    Dim newrow As DataRow = allraces.NewRow
                                                    newrow.Item("Course") = shortname
                                                    newrow.Item("Event") = event2.eventName
                                                    newrow.Item("Date") = event3.startTime
                                                    newrow.Item("EventID") = event3.eventId
                                                    newrow.Item("EventID_BSP") = event3.bspMarket
                                                    newrow.Item("Placed") = 0
                                                    newrow.Item("4 TBP") = 0
                                                    allraces.Rows.Add(newrow)
                                                    booleanoru15 = True

                                                    Continue For

                                                End If
                                            End If

                                            If boall4 = True Then
                                                If event3.eventName = "Over/Under 2.5 Goals" Then

                                                    Dim newrow As DataRow = allraces.NewRow
                                                    newrow.Item("Course") = shortname
                                                    newrow.Item("Event") = event2.eventName
                                                    newrow.Item("Date") = event3.startTime
                                                    newrow.Item("EventID") = event3.eventId
                                                    newrow.Item("EventID_BSP") = event3.bspMarket
                                                    newrow.Item("Placed") = 0
                                                    newrow.Item("4 TBP") = 0
                                                    allraces.Rows.Add(newrow)
                                                    booleanoru25 = True

                                                    Continue For

                                                Else

                                                    Continue For

                                                End If

                                            End If
                                        Next

                                    Next

                                End If

                            End If

                        Next

                    Catch ex As Exception

                        ' The log names the league by its first word, and rows already added from
                        ' this child remain in allraces.
                        logging.savelog("There was an error fetching the " & shortname & " markets. The Error was - " & ex.Message)

                    End Try

                Next

            Next

        Catch ex As Exception
            ' Any other error stops the load and is logged. Rows already added remain in allraces.
            Dim test As String
            test = ex.Message
            logging.savelog("There was an error fetching the soccer markets. The Error was - " & ex.Message)
        Finally

            ' Runs on every exit of the Try, including the early Exit Sub paths. It restores the
            ' culture and closes the progress form.
            setculturevb.setdefault()
            loadingselections.Close()

        End Try

    End Sub


#Region "tennis"

    ''' <summary>
    ''' Walks the tennis tree from event 2 through the allowed competitions, looking up to four
    ''' levels down for nodes whose names contain "Matches" or "The Final". Each match under such a
    ''' node becomes one row, added only if a Match Odds market is found.
    ''' </summary>
    Sub loadtennismarketsbetfair()

        Try

            setculturevb.setoriginal()

            Dim racingtennis As Object() = Nothing
            Dim racingtennistour As Object() = Nothing
            Dim racingcompetition As Object() = Nothing
            Dim racingevent As Object() = Nothing
            Dim racingevent2 As Object() = Nothing
            Dim racingevent3 As Object() = Nothing
            Dim racingmatches As Object() = Nothing
            Dim racingmarkets As Object() = Nothing

            Dim coln As BfEvent
            Dim ts As BfEvent
            Dim evtn As BfEvent
            Dim event2 As BfEvent
            Dim subevent As BfEvent
            Dim event3 As BfEvent
            Dim marketevent As BfEvent

            Dim testopen As Boolean = False

            ' A Nothing root makes the sub exit, and Finally still restores the culture and closes
            ' the form.
            racingtennis = ba.getEvents(2)

            If racingtennis Is Nothing Then
                Exit Sub
            End If

            Dim cn2 As Integer = 0

            ' The progress bar works as in the soccer loader: one step per competition, with the
            ' extra initial Increment clamped at Maximum.
            loadingselections.bar.Maximum = racingtennis.Length
            loadingselections.bar.Minimum = 0
            loadingselections.bar.Value = 0

            loadingselections.Text = "Tennis - Fetching Data from Available Competitions - " & cn2 & " / " & racingtennis.Length

            loadingselections.Show()
            loadingselections.BringToFront()

            loadingselections.bar.Increment(1)

            For Each coln In racingtennis

                cn2 = cn2 + 1

                loadingselections.Text = "Tennis - Fetching Data from Available Competitions - " & cn2 & " / " & racingtennis.Length

                loadingselections.Show()
                loadingselections.BringToFront()

                loadingselections.bar.Increment(1)

                ' A Nothing competition ends the whole tennis load. The Finally block closes the
                ' form and restores the culture again.
                If coln Is Nothing Then
                    setculturevb.setdefault()
                    Exit Sub
                End If

                ' Unlike soccer, Course here is the full competition name, not its first word.
                Dim Courser As String = coln.eventName

                ' A competition is kept only if it matches tennislist and does not match
                ' tennislistx.
                If checktennisdets(coln.eventName, profilesettings1.tennislist) = True Then

                    If checktennisdets(coln.eventName, profilesettings1.tennislistx) = True Then

                        Continue For

                    End If

                Else

                    Continue For

                End If

                racingtennistour = ba.getEvents(coln.eventId)
                If racingtennistour Is Nothing Then Continue For

                For Each ts In racingtennistour

                    Try

                        ' First level: a node named with "Matches" or "The Final" lists matches
                        ' directly. Otherwise its children are searched one level deeper.
                        If ts.eventName.Contains("Matches") Or ts.eventName.Contains("The Final") Then

                            racingmatches = ba.getEvents(ts.eventId)

                            For Each event3 In racingmatches

                                ' A "/" in the match name is treated as doubles, and any other
                                ' name as singles. Either kind is skipped when tennislistx
                                ' contains "Doubles" or "Singles" respectively.
                                If event3.eventName.Contains("/") = True Then
                                    If profilesettings1.tennislistx.Contains("Doubles") Then
                                        Continue For
                                    End If
                                Else
                                    If profilesettings1.tennislistx.Contains("Singles") Then
                                        Continue For
                                    End If
                                End If

                                ' A Nothing market list makes the For Each throw into the per-tour
                                ' Catch. That skips the rest of this tour.
                                racingmarkets = ba.getEvents(event3.eventId)

                                ' The row is created before its market is known. If no Match Odds
                                ' market exists, it is never added and is simply discarded.
                                Dim newrow As DataRow = allraces.NewRow

                                newrow.Item("Course") = Courser
                                newrow.Item("Event") = event3.eventName

                                For Each marketevent In racingmarkets

                                    ' These three exact names are accepted. Exit For keeps it to
                                    ' one row per match, even if more than one variant is present.
                                    If marketevent.eventName = "Match Odds" Or marketevent.eventName = "Match Odds unmanaged" Or marketevent.eventName = "Match Odds Unmanaged" Then

                                        newrow.Item("Date") = marketevent.startTime
                                        newrow.Item("EventID") = marketevent.eventId
                                        newrow.Item("EventID_BSP") = marketevent.bspMarket
                                        newrow.Item("Placed") = 0
                                        newrow.Item("4 TBP") = 0

                                        allraces.Rows.Add(newrow)

                                        Exit For

                                    End If
                                Next
                            Next

                        Else

                            ' Second level: the same match handling is repeated for children of a
                            ' tour node that did not itself name matches.
                            racingevent = ba.getEvents(ts.eventId)

                            For Each evtn In racingevent

                                ' Names containing "Matches" or "The Final" are treated as match
                                ' lists. Any other name is expanded once more below.
                                If evtn.eventName.Contains("Matches") Or evtn.eventName.Contains("The Final") Then

                                    racingmatches = ba.getEvents(evtn.eventId)

                                    For Each event3 In racingmatches

                                        If event3.eventName.Contains("/") = True Then
                                            If profilesettings1.tennislistx.Contains("Doubles") Then
                                                Continue For
                                            End If
                                        Else
                                            If profilesettings1.tennislistx.Contains("Singles") Then
                                                Continue For
                                            End If
                                        End If

                                        racingmarkets = ba.getEvents(event3.eventId)

                                        Dim newrow As DataRow = allraces.NewRow

                                        newrow.Item("Course") = Courser
                                        newrow.Item("Event") = event3.eventName

                                        For Each marketevent In racingmarkets

                                            If marketevent.eventName = "Match Odds" Or marketevent.eventName = "Match Odds unmanaged" Or marketevent.eventName = "Match Odds Unmanaged" Then

                                                newrow.Item("Date") = marketevent.startTime
                                                newrow.Item("EventID") = marketevent.eventId
                                                newrow.Item("EventID_BSP") = marketevent.bspMarket
                                                newrow.Item("Placed") = 0
                                                newrow.Item("4 TBP") = 0

                                                allraces.Rows.Add(newrow)

                                                Exit For

                                            End If
                                        Next
                                    Next

                                Else

                                    ' Third level: only names containing "Matches" are match lists
                                    ' here. "The Final" on its own falls to the Else branch.
                                    racingevent2 = ba.getEvents(evtn.eventId)

                                    For Each event2 In racingevent2

                                        If event2.eventName.Contains("Matches") Then

                                            racingmatches = ba.getEvents(event2.eventId)

                                            For Each event3 In racingmatches

                                                If event3.eventName.Contains("/") = True Then
                                                    If profilesettings1.tennislistx.Contains("Doubles") Then
                                                        Continue For
                                                    End If
                                                Else
                                                    If profilesettings1.tennislistx.Contains("Singles") Then
                                                        Continue For
                                                    End If
                                                End If

                                                racingmarkets = ba.getEvents(event3.eventId)

                                                Dim newrow As DataRow = allraces.NewRow

                                                newrow.Item("Course") = Courser
                                                newrow.Item("Event") = event3.eventName

                                                For Each marketevent In racingmarkets

                                                    If marketevent.eventName = "Match Odds" Or marketevent.eventName = "Match Odds unmanaged" Or marketevent.eventName = "Match Odds Unmanaged" Then

                                                        newrow.Item("Date") = marketevent.startTime
                                                        newrow.Item("EventID") = marketevent.eventId
                                                        newrow.Item("EventID_BSP") = marketevent.bspMarket
                                                        newrow.Item("Placed") = 0
                                                        newrow.Item("4 TBP") = 0

                                                        allraces.Rows.Add(newrow)

                                                        Exit For

                                                    End If
                                                Next
                                            Next

                                        Else


                                            ' Fourth level: this branch is reached only when
                                            ' event2's name lacks "Matches". So the test below
                                            ' passes only when event2's name contains "The Final",
                                            ' and then every subevent's children are read as
                                            ' matches.
                                            racingevent3 = ba.getEvents(event2.eventId)

                                            For Each subevent In racingevent3

                                                If event2.eventName.Contains("Matches") Or event2.eventName.Contains("The Final") Then

                                                    racingmatches = ba.getEvents(subevent.eventId)

                                                    For Each event3 In racingmatches

                                                        If event3.eventName.Contains("/") = True Then
                                                            If profilesettings1.tennislistx.Contains("Doubles") Then
                                                                Continue For
                                                            End If
                                                        Else
                                                            If profilesettings1.tennislistx.Contains("Singles") Then
                                                                Continue For
                                                            End If
                                                        End If

                                                        racingmarkets = ba.getEvents(event3.eventId)

                                                        Dim newrow As DataRow = allraces.NewRow

                                                        newrow.Item("Course") = Courser
                                                        newrow.Item("Event") = event3.eventName

                                                        For Each marketevent In racingmarkets

                                                            If marketevent.eventName = "Match Odds" Or marketevent.eventName = "Match Odds unmanaged" Or marketevent.eventName = "Match Odds Unmanaged" Then

                                                                newrow.Item("Date") = marketevent.startTime
                                                                newrow.Item("EventID") = marketevent.eventId
                                                                newrow.Item("EventID_BSP") = marketevent.bspMarket
                                                                newrow.Item("Placed") = 0
                                                                newrow.Item("4 TBP") = 0

                                                                allraces.Rows.Add(newrow)

                                                                Exit For

                                                            End If
                                                        Next
                                                    Next
                                                End If
                                            Next

                                        End If
                                    Next

                                End If

                            Next

                        End If

                    Catch ex As Exception

                        ' The log names the full competition, and the loop moves on to the next
                        ' tour node.
                        logging.savelog("There was an error fetching the " & Courser & " markets. The Error was - " & ex.Message)

                    End Try

                Next

            Next

        Catch ex As Exception
            Dim test As String
            test = ex.Message
            logging.savelog("There was an error fetching the tennis markets. The Error was - " & ex.Message)
        Finally

            ' Runs on every exit of the Try, restoring the culture and closing the progress form.
            setculturevb.setdefault()
            loadingselections.Close()

        End Try

    End Sub

#End Region


End Module
