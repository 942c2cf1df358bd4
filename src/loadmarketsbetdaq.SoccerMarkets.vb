' Walks the exchange's event tree from the fixed root id down through up to four more levels of
' child events. For each market whose name matches a kind ticked in the profile, it adds a row to
' the shared allraces table. A league is walked only when its name passes the include list and
' fails the exclude list; both lists are converted from profile settings before the walk starts.
' At every level a matching market is recorded and not opened further, while any other node is
' opened with another getEvents call. The loadingselections form shows progress per top-level
' event, and setoriginal at the start is paired with setdefault in the Finally block.
Partial Module loadmarketsbetdaq
    Public Sub loadsoccermarketsbetdaq()
        ' Both lists are converted outside the Try, so an exception from
        ' convertsoccerracecoursetobetdaq goes to the caller rather than to the log below, and
        ' happens before setoriginal is called.
        Dim soccercourselist As String = ""
        Dim soccercourselistx As String = ""
        soccercourselist = convertsoccerracecoursetobetdaq(databasecreates.profilesettings1.soccercourselist)
        soccercourselistx = convertsoccerracecoursetobetdaq(databasecreates.profilesettings1.soccercourselistx)
        Dim meeting As String = ""
        Try

            ' Paired with setdefault in Finally; because that Finally belongs to this Try,
            ' setdefault runs even on the early Exit Sub paths below.
            setoriginal()

            Dim events As Object() = Nothing
            Dim profiibf As Object() = Nothing
            Dim bfn As Object() = Nothing
            Dim moreevents As Object() = Nothing
            Dim next_market As Object() = Nothing

            ' The profile value is a comma-separated list, and Contains on the array compares
            ' whole elements, so each option must appear exactly as written below with no spaces
            ' around the commas. Example: "All Soccer Matches (All Match Odds Only),X" sets only
            ' matchoadds.
            Dim dailyraces() As String = Split(profilesettings1.dailyqplchecked, ",")
            Dim matchoadds As Boolean = False
            Dim bothtosc As Boolean = False
            Dim over15s As Boolean = False
            Dim over25s As Boolean = False
            If dailyraces.Contains("All Soccer Matches (All Match Odds Only)") Then matchoadds = True
            If dailyraces.Contains("All Soccer Matches (All Both Teams To Score)") Then bothtosc = True
            If dailyraces.Contains("All Soccer Matches (All Over/Under 1.5 Goals)") Then over15s = True
            If dailyraces.Contains("All Soccer Matches (All Over/Under 2.5 Goals)") Then over25s = True

            Dim loaded As Boolean = False

            ' Children of the fixed root id form the first level, and each one is a candidate
            ' league. A Nothing result ends the method with no rows added, though Finally still
            ' runs.
            events = ba.getEvents(100003)

            If events Is Nothing Then
                Exit Sub
            End If

            Dim cmt As Integer = 0

            ' The bar counts top-level events, so its range is 0 to events.Length.
            loadingselections.bar.Maximum = events.Length
            loadingselections.bar.Minimum = 0
            loadingselections.bar.Value = 0

            loadingselections.Text = "Soccer - Fetching Data from Available Leagues - " & cmt & " / " & events.Length

            loadingselections.Show()
            loadingselections.BringToFront()
            loadingselections.bar.Increment(1)
            For Each ev As BettingAssistantBetdaqCom.Application.BfEvent In events

                ' cmt is 1-based, so the title shows 3 / 20 while the third of twenty leagues is
                ' processed.
                cmt += 1

                loadingselections.Text = "Soccer - Fetching Data from Available Leagues - " & cmt & " / " & events.Length
                loadingselections.Show()
                loadingselections.BringToFront()

                loadingselections.bar.Increment(1)
                ' A Nothing element stops the whole walk, not just this entry, and rows already
                ' added to allraces stay there.
                If ev Is Nothing Then
                    setdefault()
                    loadingselections.Close()
                    Exit Sub
                End If

                ' Entries with exactly this name are passed over, with no rows and no further
                ' getEvents calls.
                If ev.eventName = "Soccer Coupons" Then

                Else

                    ' course is the text before the first space of the league name, so "Spanish La
                    ' Liga" gives "Spanish". A name with no space gives the whole name, and the
                    ' value is written to every row found under this league.
                    Dim splitted As String() = ev.eventName.Split(" ")
                    Dim course As String = splitted(0)

                    ' A league is kept only if it matches soccercourselist and does not match
                    ' soccercourselistx. A name found in both lists is skipped, and so is a name
                    ' found in neither.
                    If checksoccercoursedets(ev.eventName, soccercourselist) Then
                        If checksoccercoursedets(ev.eventName, soccercourselistx) Then
                            Continue For
                        End If
                    Else
                        Continue For
                    End If

                    ' If this returns Nothing, this league is skipped.
                    bfn = ba.getEvents(ev.eventId)
                    If bfn Is Nothing Then Continue For

                    ' bf is the second level, and its name becomes the Event column for markets
                    ' found directly beneath it.
                    For Each bf As BettingAssistantBetdaqCom.Application.BfEvent In bfn

                        ' Every bf is opened, and a Nothing result skips just that bf.
                        next_market = ba.getEvents(bf.eventId)
                        If next_market Is Nothing Then Continue For

                        For Each bnm As BettingAssistantBetdaqCom.Application.BfEvent In next_market


                            ' Each of the four checks that follow adds one row and uses Continue
                            ' For, so the matched market is not opened for children. A node that
                            ' matches none of the enabled kinds, including a market of a kind that
                            ' is switched off, falls through to the getEvents call below.
                            If matchoadds Then
                                If bnm.eventName = "Match Odds" Then
                                    ' Placed and 4 TBP start at 0 for each new row, and
                                    ' EventID_BSP copies the node's bspMarket value; every block
                                    ' below repeats this column layout.
                                    Dim dr As DataRow = allraces.NewRow
                                    dr("Course") = course
                                    dr("Event") = bf.eventName
                                    dr("Date") = bnm.startTime
                                    dr("EventID") = bnm.eventId
                                    dr("Placed") = 0
                                    dr("4 TBP") = 0
                                    dr("EventID_BSP") = bnm.bspMarket
                                    allraces.Rows.Add(dr)
                                    Continue For
                                End If
                            End If


                            If bothtosc Then
                                ' Three spellings of this market name are accepted; any other
                                ' spelling is not matched here and is opened as a parent node
                                ' instead.
                                If bnm.eventName = "Both Teams To Score" Or bnm.eventName = "Both teams to Score?" Or bnm.eventName = "Both Teams to Score" Then
                                    Dim dr As DataRow = allraces.NewRow
                                    dr("Course") = course
                                    dr("Event") = bf.eventName
                                    dr("Date") = bnm.startTime
                                    dr("EventID") = bnm.eventId
                                    dr("Placed") = 0
                                    dr("4 TBP") = 0
                                    dr("EventID_BSP") = bnm.bspMarket
                                    allraces.Rows.Add(dr)
                                    Continue For
                                End If
                            End If


                            If over15s Then
                                ' Both the Under/Over and the Total naming forms count as the 1.5
                                ' goals market, and the 2.5 check below follows the same pattern.
                                If bnm.eventName = "Under/Over - Goals (1.5)" Or bnm.eventName = "Total (1.5)" Then
                                    Dim dr As DataRow = allraces.NewRow
                                    dr("Course") = course
                                    dr("Event") = bf.eventName
                                    dr("Date") = bnm.startTime
                                    dr("EventID") = bnm.eventId
                                    dr("Placed") = 0
                                    dr("4 TBP") = 0
                                    dr("EventID_BSP") = bnm.bspMarket
                                    allraces.Rows.Add(dr)
                                    Continue For
                                End If
                            End If

                            If over25s Then
                                If bnm.eventName = "Under/Over - Goals (2.5)" Or bnm.eventName = "Total (2.5)" Then
                                    Dim dr As DataRow = allraces.NewRow
                                    dr("Course") = course
                                    dr("Event") = bf.eventName
                                    dr("Date") = bnm.startTime
                                    dr("EventID") = bnm.eventId
                                    dr("Placed") = 0
                                    dr("4 TBP") = 0
                                    dr("EventID_BSP") = bnm.bspMarket
                                    allraces.Rows.Add(dr)
                                    Continue For
                                End If
                            End If

                            ' bnm did not match an enabled market, so its children form the next
                            ' level, and bnm's own name becomes the Event column for them.
                            moreevents = ba.getEvents(bnm.eventId)
                            If moreevents Is Nothing Then Continue For

                            For Each bnm1 As BettingAssistantBetdaqCom.Application.BfEvent In moreevents

                                If matchoadds Then
                                    If bnm1.eventName = "Match Odds" Then
                                        Dim dr As DataRow = allraces.NewRow
                                        dr("Course") = course
                                        ' Event takes bnm.eventName here, one level down from the
                                        ' blocks above, so the column always holds the name of the
                                        ' node directly above the market.
                                        dr("Event") = bnm.eventName
                                        dr("Date") = bnm1.startTime
                                        dr("EventID") = bnm1.eventId
                                        dr("Placed") = 0
                                        dr("4 TBP") = 0
                                        dr("EventID_BSP") = bnm1.bspMarket
                                        allraces.Rows.Add(dr)
                                        Continue For
                                    End If
                                End If


                                If bothtosc Then
                                    If bnm1.eventName = "Both Teams To Score" Or bnm1.eventName = "Both teams to Score?" Or bnm1.eventName = "Both Teams to Score" Then
                                        Dim dr As DataRow = allraces.NewRow
                                        dr("Course") = course
                                        dr("Event") = bnm.eventName
                                        dr("Date") = bnm1.startTime
                                        dr("EventID") = bnm1.eventId
                                        dr("Placed") = 0
                                        dr("4 TBP") = 0
                                        dr("EventID_BSP") = bnm1.bspMarket
                                        allraces.Rows.Add(dr)
                                        Continue For
                                    End If
                                End If


                                If over15s Then
                                    If bnm1.eventName = "Under/Over - Goals (1.5)" Or bnm1.eventName = "Total (1.5)" Then
                                        Dim dr As DataRow = allraces.NewRow
                                        dr("Course") = course
                                        dr("Event") = bnm.eventName
                                        dr("Date") = bnm1.startTime
                                        dr("EventID") = bnm1.eventId
                                        dr("Placed") = 0
                                        dr("4 TBP") = 0
                                        dr("EventID_BSP") = bnm1.bspMarket
                                        allraces.Rows.Add(dr)
                                        Continue For
                                    End If
                                End If

                                If over25s Then
                                    If bnm1.eventName = "Under/Over - Goals (2.5)" Or bnm1.eventName = "Total (2.5)" Then
                                        Dim dr As DataRow = allraces.NewRow
                                        dr("Course") = course
                                        dr("Event") = bnm.eventName
                                        dr("Date") = bnm1.startTime
                                        dr("EventID") = bnm1.eventId
                                        dr("Placed") = 0
                                        dr("4 TBP") = 0
                                        dr("EventID_BSP") = bnm1.bspMarket
                                        allraces.Rows.Add(dr)
                                        Continue For
                                    End If
                                End If

                                ' This is the last level: bnm1's children are checked but never
                                ' opened, so markets nested deeper than this are not found.
                                profiibf = ba.getEvents(bnm1.eventId)
                                If profiibf Is Nothing Then Continue For

                                ' bnm2 has no declared type, so it is an Object, and eventName,
                                ' startTime, eventId and bspMarket are looked up at run time
                                ' rather than through BfEvent.
                                For Each bnm2 In profiibf

                                    If matchoadds Then
                                        If bnm2.eventName = "Match Odds" Then
                                            Dim dr As DataRow = allraces.NewRow
                                            dr("Course") = course
                                            dr("Event") = bnm1.eventName
                                            dr("Date") = bnm2.startTime
                                            dr("EventID") = bnm2.eventId
                                            dr("Placed") = 0
                                            dr("4 TBP") = 0
                                            dr("EventID_BSP") = bnm2.bspMarket
                                            allraces.Rows.Add(dr)
                                            ' Continue For moves on to bnm1's remaining children,
                                            ' so markets listed after Match Odds are still added.
                                            Continue For
                                        End If
                                    End If

                                    If bothtosc Then
                                        If bnm2.eventName = "Both Teams To Score" Or bnm2.eventName = "Both teams to Score?" Or bnm2.eventName = "Both Teams to Score" Then
                                            Dim dr As DataRow = allraces.NewRow
                                            dr("Course") = course
                                            dr("Event") = bnm1.eventName
                                            dr("Date") = bnm2.startTime
                                            dr("EventID") = bnm2.eventId
                                            dr("Placed") = 0
                                            dr("4 TBP") = 0
                                            dr("EventID_BSP") = bnm2.bspMarket
                                            allraces.Rows.Add(dr)
                                            Continue For
                                        End If
                                    End If

                                    If over15s Then
                                        If bnm2.eventName = "Under/Over - Goals (1.5)" Or bnm2.eventName = "Total (1.5)" Then
                                            Dim dr As DataRow = allraces.NewRow
                                            dr("Course") = course
                                            dr("Event") = bnm1.eventName
                                            dr("Date") = bnm2.startTime
                                            dr("EventID") = bnm2.eventId
                                            dr("Placed") = 0
                                            dr("4 TBP") = 0
                                            dr("EventID_BSP") = bnm2.bspMarket
                                            allraces.Rows.Add(dr)
                                            Continue For
                                        End If
                                    End If

                                    ' No Continue For is needed because this is the last check in
                                    ' the loop body.
                                    If over25s Then
                                        If bnm2.eventName = "Under/Over - Goals (2.5)" Or bnm2.eventName = "Total (2.5)" Then
                                            Dim dr As DataRow = allraces.NewRow
                                            dr("Course") = course
                                            dr("Event") = bnm1.eventName
                                            dr("Date") = bnm2.startTime
                                            dr("EventID") = bnm2.eventId
                                            dr("Placed") = 0
                                            dr("4 TBP") = 0
                                            dr("EventID_BSP") = bnm2.bspMarket
                                            allraces.Rows.Add(dr)
                                        End If
                                    End If
                                Next
                            Next
                        Next

                    Next

                End If
            Next

        Catch ex As Exception
            ' Any exception, including a failed cast of an element to BfEvent, ends the whole
            ' walk. Only the message is logged, and rows added before the failure remain in
            ' allraces.
            Dim exs As String = ex.Message
            savelog("There was an error loading the soccer markets. The Error was - " & exs)

        Finally
            ' Runs on every exit, including the early Exit Sub paths, so Close is called even when
            ' the form was never shown or was already closed at the Nothing-event check.
            setdefault()
            loadingselections.Close()

        End Try



    End Sub


End Module
