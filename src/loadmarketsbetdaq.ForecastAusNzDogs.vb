' Loads greyhound race markets from the Betdaq connection into the shared allraces table, one row
' per race start time. Each loader asks getEvents for event id 100008, steps into parent events
' whose names match, then into each meeting that passes the course filters, and collects that
' meeting's markets into parallel lists that share one index. A second pass groups those lists by
' start time and fills one DataRow per time from the market titles it recognises. A row is added
' only if its EventID column was set. The culture is switched with setculturevb.setoriginal before
' reading and restored with setdefault in Finally.
Partial Module loadmarketsbetdaq

    ''' <summary>
    ''' Builds one row per distinct race time for each selected UK meeting, keeping only rows that
    ''' have a "Forecast Market". A meeting must be in TRPtracks, on the include list and not on the
    ''' exclude list. The SIS and RPGTV loaders pass SIStracks as tracks, and RPGTV also the parent
    ''' event name "RPTV" in place of "Daily Cards" and "UK Greyhound Racing".
    ''' </summary>
    Public Sub loadukforecastgreyhoundbetdaqtrp(Optional tracks As String() = Nothing, Optional parent As String = Nothing)


        ' This label is written only to rows that matched a Forecast Market title.
        Dim sport As String = "UK Dogs"

        Dim tempcourselist As String = ""
        Dim tempcourselistx As String = ""

        ' Both settings lists are converted to Betdaq course naming so that checkcoursedets can
        ' test them against meeting names. tempcourselist is the include list and tempcourselistx
        ' is the exclude list.
        tempcourselist = convertukdogsracecoursetobetdaq(profilesettings1.ukdogscourselist)
        tempcourselistx = convertukdogsracecoursetobetdaq(profilesettings1.ukdogscourselistx)


        Try
            setculturevb.setoriginal()

            Dim ba As Object()
            Dim basketmatchbetdaq_ As Object() = Nothing
            Dim markets As Object() = Nothing
            Dim runners As Object() = Nothing

            ' The same getEvents call, given an event's id, returns that event's children. This
            ' gives the walk from parent to meeting to market below.
            ba = grussconnection.ba.getEvents(100008)

            For Each item In ba

                Dim cs As BettingAssistantBetdaqCom.Application.BfEvent

                ' When parent is passed, both Contains tests use that same text. Without it, an
                ' event whose name contains either default text is taken.
                If item.eventName.Contains(If(parent, "Daily Cards")) = True Or item.eventName.Contains(If(parent, "UK Greyhound Racing")) = True Then

                    basketmatchbetdaq_ = grussconnection.ba.getEvents(item.eventId)
                Else
                    Continue For
                End If

                ' A Nothing child list ends the whole load, not just this parent. Rows already
                ' added to allraces stay, and Finally still runs.
                If basketmatchbetdaq_ Is Nothing Then
                    setculturevb.setdefault()
                    Exit Sub
                End If



                For Each match_ In basketmatchbetdaq_


                    Dim eventx As String

                    cs = match_


                    eventx = Nothing

                    Try


                        Dim eventdet() As String

                        ' The meeting key is the first space-separated word of the meeting name,
                        ' so "Alpha Park" gives "Alpha". This key fills the Course column and
                        ' decides at the market loop whether a child is a grouping or a market.
                        eventdet = cs.eventName.Split(" ")


                        If eventdet(0) = "" Or eventdet(0) Is Nothing Then
                            eventx = ""


                        Else
                            eventx = eventdet(0)
                        End If
                    Catch

                        eventx = ""
                    End Try


                    ' The meeting must appear in the track array, which is TRPtracks unless tracks
                    ' is given, before the course lists are checked.
                    If checkarray(cs.eventName, If(tracks, TRPtracks)) = True Then


                        ' The include list is checked first and the exclude list second. A meeting
                        ' on both lists is skipped, and a meeting missing from the include list is
                        ' skipped whatever the exclude list holds.
                        If checkcoursedets(cs.eventName, tempcourselist) = True Then

                            If checkcoursedets(cs.eventName, tempcourselistx) = True Then
                                Continue For
                            End If
                        Else
                            Continue For
                        End If

                        markets = grussconnection.ba.getEvents(cs.eventId)

                        Dim getlength As Integer = markets.Length - 1

                        Dim datesq As New ArrayList
                        Dim eventsq As New ArrayList
                        Dim titleq As New ArrayList
                        Dim idsq As New ArrayList
                        Dim haveseen As New ArrayList

                        Dim idssp As New ArrayList

                        For Each marketx In markets

                            cs = marketx
                            ' A child whose name contains the meeting key is treated as a
                            ' grouping, and its own children are read as markets. Any other child
                            ' is taken as a market itself. Both branches append one entry to each
                            ' list per market, so index i in every list refers to the same market.
                            If cs.eventName.Contains(eventx) Then




                                runners = grussconnection.ba.getEvents(cs.eventId)
                                For Each runner In runners

                                    ' haveseen keeps each distinct start time once, in first-seen
                                    ' order, and becomes the row list below. For example, markets
                                    ' at 19:03, 19:03 and 19:21 give two rows.
                                    If haveseen.Contains(runner.startTime) Then

                                    Else
                                        haveseen.Add(runner.startTime)
                                    End If


                                    datesq.Add(runner.startTime)
                                    eventsq.Add(eventx)
                                    titleq.Add(runner.eventName)
                                    idsq.Add(CStr(runner.eventId))
                                    idssp.Add(runner.bspMarket)
                                Next


                            Else

                                If haveseen.Contains(cs.startTime) Then

                                Else

                                    haveseen.Add(cs.startTime)
                                End If
                                datesq.Add(cs.startTime)
                                eventsq.Add(eventx)
                                titleq.Add(cs.eventName)
                                idsq.Add(CStr(cs.eventId))
                                idssp.Add(cs.bspMarket)

                            End If

                        Next

                        ' For each distinct time, every collected market is scanned, and the ids
                        ' of recognised titles are copied into that time's row.
                        For counter = 0 To haveseen.Count - 1
                            Dim dr As DataRow
                            dr = allraces.NewRow()
                            dr("Date") = haveseen(counter)
                            dr("Course") = eventx
                            Dim tempdate As String

                            For counter2 As Integer = 0 To datesq.Count - 1

                                ' CDate turns the stored object back into a Date for the equality
                                ' test. Only markets with exactly this start time feed the row.
                                If CDate(haveseen(counter)) = datesq(counter2) Then

                                    ' If several markets share both the time and this title, the
                                    ' later one in list order overwrites the earlier.
                                    If titleq(counter2) = "Forecast Market" Then

                                        dr("Event") = "Forecast"
                                        dr("EventID") = idsq(counter2)
                                        dr("EventID_BSP") = idssp(counter2)

                                        dr("Sport") = sport

                                    End If

                                End If

                            Next


                            If dr("Event") Is DBNull.Value Then
                                tempdate = "Unknown"
                            Else
                                tempdate = dr("Event")
                            End If



                            ' A time with no Forecast Market leaves EventID as DBNull. Its row was
                            ' created by NewRow but is never attached to the table.
                            If dr("EventID") Is DBNull.Value Then

                                Continue For
                            End If

                            allraces.Rows.Add(dr)
                        Next
                    Else

                    End If


                Next



            Next

        Catch ex As Exception
            ' Any failure ends the load and is logged. Rows added before the failure remain.
            Dim tst As String = ex.Message
            savelog("There was an error loading the UK forecast greyhound markets. The Error was - " & tst)

        Finally

            setculturevb.setdefault()

        End Try

    End Sub
    ''' <summary>
    ''' Loads AUS greyhound races into allraces, one row per start time for each meeting found under
    ''' parents named Australian Greyhound Racing. Place and extra place market ids are attached to
    ''' the win row. No track array is checked; only the include and exclude course lists filter
    ''' meetings.
    ''' </summary>
    Public Sub loadausgreyhoundbetdaq()


        Dim sport As String = "AUS Dogs"

        Dim tempcourselist As String = ""
        Dim tempcourselistx As String = ""

        tempcourselist = convertAUSDogstoNEWbetfair(profilesettings1.ausdogscourselist)
        tempcourselistx = convertAUSDogstoNEWbetfair(profilesettings1.ausdogscourselistx)

        ' The converted names are joined with the raw settings text, so a meeting matches under
        ' either naming. If conversion gives an empty string, the list stays empty and the raw
        ' names are not added.
        If tempcourselist <> "" Then
            tempcourselist = tempcourselist & "," & profilesettings1.ausdogscourselist
        End If
        If tempcourselistx <> "" Then
            tempcourselistx = tempcourselistx & "," & profilesettings1.ausdogscourselistx
        End If

        Try
            setculturevb.setoriginal()

            Dim ba As Object()
            Dim basketmatchbetdaq_ As Object() = Nothing
            Dim markets As Object() = Nothing
            Dim runners As Object() = Nothing

            ba = grussconnection.ba.getEvents(100008)

            For Each item In ba

                Dim cs As BettingAssistantBetdaqCom.Application.BfEvent

                If item.eventName.Contains("Australian Greyhound Racing") = True Then

                    basketmatchbetdaq_ = grussconnection.ba.getEvents(item.eventId)
                Else
                    Continue For
                End If

                If basketmatchbetdaq_ Is Nothing Then
                    setculturevb.setdefault()
                    Exit Sub
                End If



                For Each match_ In basketmatchbetdaq_


                    Dim eventx As String

                    cs = match_


                    eventx = Nothing

                    Try


                        Dim eventdet() As String

                        eventdet = cs.eventName.Split(" ")


                        If eventdet(0) = "" Or eventdet(0) Is Nothing Then
                            eventx = ""


                        Else
                            eventx = eventdet(0)
                        End If
                    Catch

                        eventx = ""
                    End Try

                    ' Same rule as the UK loader: a meeting must be on the include list and not on
                    ' the exclude list.
                    If checkcoursedets(cs.eventName, tempcourselist) = True Then

                        If checkcoursedets(cs.eventName, tempcourselistx) = True Then
                            Continue For
                        End If
                    Else
                        Continue For
                    End If

                    markets = grussconnection.ba.getEvents(cs.eventId)

                    Dim getlength As Integer = markets.Length - 1

                    Dim datesq As New ArrayList
                    Dim eventsq As New ArrayList
                    Dim titleq As New ArrayList
                    Dim idsq As New ArrayList
                    Dim haveseen As New ArrayList

                    Dim idssp As New ArrayList

                    For Each marketx In markets

                        cs = marketx
                        ' A child whose name contains the meeting key is read as a grouping of
                        ' markets. Any other child is itself a market, and either way one entry
                        ' goes to each parallel list.
                        If cs.eventName.Contains(eventx) Then




                            runners = grussconnection.ba.getEvents(cs.eventId)
                            For Each runner In runners

                                ' haveseen collects each start time once and decides how many rows
                                ' are built for this meeting.
                                If haveseen.Contains(runner.startTime) Then

                                Else
                                    haveseen.Add(runner.startTime)
                                End If


                                datesq.Add(runner.startTime)
                                eventsq.Add(eventx)
                                titleq.Add(runner.eventName)
                                idsq.Add(CStr(runner.eventId))
                                idssp.Add(runner.bspMarket)
                            Next


                        Else

                            If haveseen.Contains(cs.startTime) Then

                            Else

                                haveseen.Add(cs.startTime)
                            End If
                            datesq.Add(cs.startTime)
                            eventsq.Add(eventx)
                            titleq.Add(cs.eventName)
                            idsq.Add(CStr(cs.eventId))
                            idssp.Add(cs.bspMarket)

                        End If

                    Next

                    ' Rows are keyed on the Win Market. Place ids only fill extra columns, and
                    ' their order in the lists does not matter because the whole list is scanned
                    ' for each time.
                    For counter = 0 To haveseen.Count - 1
                        Dim dr As DataRow
                        dr = allraces.NewRow()
                        dr("Date") = haveseen(counter)
                        dr("Course") = eventx
                        Dim tempdate As String

                        Dim FvBPmarketID As String = ""


                        For counter2 As Integer = 0 To datesq.Count - 1

                            If CDate(haveseen(counter)) = datesq(counter2) Then

                                ' Only a Win Market sets EventID, so a time that has only place
                                ' markets produces no row.
                                If titleq(counter2) = "Win Market" Then

                                    dr("Event") = "No Details"
                                    dr("EventID") = idsq(counter2)
                                    dr("EventID_BSP") = idssp(counter2)

                                    dr("Sport") = sport

                                End If
                                If titleq(counter2) = "Place Market" Then

                                    dr("Placed") = idsq(counter2)
                                    dr("Placed_BSP") = idssp(counter2)

                                End If


                                If titleq(counter2) = "4 Place Market" Then

                                    dr("4 TBP") = idsq(counter2)
                                    dr("4 TBP_BSP") = idssp(counter2)

                                End If

                                If titleq(counter2) = "5 Place Market" Then

                                    dr("4 TBP") = idsq(counter2)
                                    dr("4 TBP_BSP") = idssp(counter2)

                                End If

                            End If

                        Next


                        If dr("Event") Is DBNull.Value Then
                            tempdate = "Unknown"
                        Else
                            tempdate = dr("Event")
                        End If



                        ' Rows without a win market id are dropped here, which also discards any
                        ' place ids gathered for that time.
                        If dr("EventID") Is DBNull.Value Then

                            Continue For
                        End If

                        allraces.Rows.Add(dr)
                    Next
                Next

            Next

        Catch ex As Exception
            ' Any failure ends the load and is logged. Rows added before the failure remain.
            Dim tst As String = ex.Message
            savelog("There was an error loading the AUS greyhound markets. The Error was - " & tst)

        Finally

            setculturevb.setdefault()

        End Try

    End Sub

    Public Sub loadnzlgreyhoundbetdaq()

    End Sub

End Module
