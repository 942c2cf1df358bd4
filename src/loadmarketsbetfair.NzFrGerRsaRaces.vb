' Loads race markets for four country nodes (NZL, FRA, GER, RSA) into the shared allraces table,
' with one row for each distinct start time at each course. Each loader calls setoriginal before
' fetching and calls setdefault in its Finally. It walks the list returned by getEvents(7) to the
' named country node, fetches each kept course's child markets, and folds the markets that share a
' start time into one row holding the main, place and TBP market IDs with their BSP counterparts.
' The NZL and RSA loaders filter courses, event names and distances through include and exclude
' lists from profilesettings1, while the FRA and GER loaders keep only courses found in fracourses
' or gercourses and add every row. An error while building one course's rows is logged and the
' loader moves to the next course; an error while fetching ends the whole load.
Imports BettingAssistantCom.Application


Partial Module loadmarketsbetfair

    ''' <summary>
    ''' Adds NZL rows to allraces. A course is kept when its name contains "NZL", matches courselist
    ''' and does not match courselistx. A row is kept when it has a main event whose name passes
    ''' nzlhorselist but not nzlhorselistx, and whose distance passes nzldistancelist but not
    ''' nzldistancelistx.
    ''' </summary>
    Sub loadnzRacesbetfair()
        Dim courselist As String = ""
        Dim courselistx As String = ""

        ' The include list is the converted form of the setting followed by the raw setting, so
        ' checkcoursedets searches both forms. Example: if converting "B" yields "A", courselist
        ' becomes "A,B". If the conversion returns an empty string, the list stays empty and the
        ' raw setting is not appended.
        courselist = convertNZLtoNEWbetfair(profilesettings1.nzlcourselist)
        courselistx = convertNZLtoNEWbetfair(profilesettings1.nzlcourselistx)

        If courselist <> "" Then
            courselist = courselist & "," & profilesettings1.nzlcourselist
        End If
        ' The exclude list is built the same way from nzlcourselistx, with the same
        ' empty-conversion rule.
        If courselistx <> "" Then
            courselistx = courselistx & "," & profilesettings1.nzlcourselistx
        End If

        Try
            ' setoriginal must run before any fetching. The Finally below calls setdefault on
            ' every way out of this Try, including the early Exit Sub and any caught error.
            setoriginal()
            Dim events As Object() = Nothing
            Dim evs As Object() = Nothing
            Dim ev As Object() = Nothing
            ' The country node is found by an exact name match on "NZL", and its children are the
            ' per-course events. If several children carry that name, only the first is used. If
            ' events is Nothing, the For Each throws and the outer Catch logs the error and ends
            ' the load.
            events = ba.getEvents(7)
            Dim ke As BfEvent
            For Each ke In events
                If ke.eventName = "NZL" Then
                    evs = ba.getEvents(ke.eventId)
                    Exit For
                End If
            Next
            ' If no child is named exactly "NZL", or its children came back as Nothing, nothing is
            ' loaded.
            If evs Is Nothing Then
                setdefault()
                Exit Sub
            End If

            For Each evn As BfEvent In evs

                Dim racetypee As String = Nothing
                ' The course label is the first space-separated word of the event name. "Abc Def"
                ' gives "Abc", and a name that starts with a space gives "". A Nothing name makes
                ' Split throw, and the Catch turns that into "".
                Try
                    Dim arr As String() = evn.eventName.Split(New [Char]() {" "c})
                    If arr(0) = "" Or arr(0) Is Nothing Then
                        racetypee = ""
                    Else
                        racetypee = arr(0)
                    End If

                Catch
                    racetypee = ""
                End Try

                ' Only children whose name contains "NZL" are considered. The course must then
                ' match the include list, and a match on the exclude list falls into the empty
                ' Then branch, so the course adds nothing.
                If InStr(evn.eventName, "NZL") <> 0 Then
                    If checkcoursedets(evn.eventName, courselist) = True Then

                    Else
                        Continue For
                    End If
                    If checkcoursedets(evn.eventName, courselistx) = True Then

                    Else
                        ' This fetch and the array setup sit outside the inner Try. A failure
                        ' here, including ev being Nothing, reaches the outer Catch and ends the
                        ' whole NZL load, not just this course.
                        ev = ba.getEvents(evn.eventId)
                        ' Parallel arrays indexed by market position hold each market's start
                        ' time, label, name, ID and BSP market. arrsize is the last index, so an
                        ' empty ev gives zero-length arrays and no rows.
                        Dim arrsize As Integer = ev.Length - 1
                        Dim dateplay(arrsize) As Date
                        Dim cname(arrsize) As String
                        Dim evName(arrsize) As String
                        Dim eventid(arrsize) As String
                        Dim eventidbsp(arrsize) As String
                        ' datesadded keeps each distinct start time once, in first-seen order, and
                        ' each entry drives one candidate row.
                        Dim datesadded As New ArrayList
                        Dim eventplay As BfEvent
                        Dim x As Integer = 0
                        For Each eventplay In ev
                            If datesadded.Contains(eventplay.startTime) Then

                            Else
                                datesadded.Add(eventplay.startTime)
                            End If

                            dateplay(x) = eventplay.startTime
                            cname(x) = racetypee
                            evName(x) = eventplay.eventName
                            eventid(x) = eventplay.eventId
                            eventidbsp(x) = eventplay.bspMarket
                            x = x + 1
                        Next

                        Try
                            Dim i As Integer = 0
                            Dim y As Integer = 0
                            For y = 0 To datesadded.Count - 1
                                ' Markets that share this start time are treated as one race and
                                ' merged into this single row.
                                Dim row As DataRow = allraces.NewRow
                                row("Date") = datesadded(y)
                                row("Course") = racetypee


                                Dim x1 As String = "0"
                                Dim x2 As String = "0"
                                Dim x3 As String = "0"
                                Dim x1bsp As String = ""
                                Dim x2bsp As String = ""
                                Dim x3bsp As String = ""



                                ' Every market is scanned for this start time. When several
                                ' qualify as the main event, each overwrites Event, EventID and
                                ' EventID_BSP, so the last one in ev order wins.
                                For i = 0 To dateplay.Length - 1
                                    If CDate(datesadded(y)) = dateplay(i) Then
                                        ' Names found in othermarketlist never become the main
                                        ' event, but they can still fill the place or TBP columns
                                        ' below.
                                        If checkarray(evName(i), othermarketlist) = False Then
                                            row("Event") = evName(i)
                                            row("EventID") = eventid(i)
                                            row("EventID_BSP") = eventidbsp(i)

                                        End If
                                        If evName(i).Contains("To Be Placed") Then
                                            row("Placed") = eventid(i)
                                            row("Placed_BSP") = eventidbsp(i)
                                        End If
                                        ' For NZL, the "3 TBP" market goes into the "4 TBP"
                                        ' columns. If there is none, those columns stay DBNull.
                                        If evName(i).Contains("3 TBP") Then
                                            row("4 TBP") = eventid(i)
                                            row("4 TBP_BSP") = eventidbsp(i)
                                        End If


                                    End If

                                Next
                                ' A start time with no main event leaves Event as DBNull, and the
                                ' row is dropped without being added.
                                If Not IsDBNull(row("Event")) Then

                                Else
                                    Continue For
                                End If
                                Dim ev2 As String
                                ev2 = row("Event")
                                ' The event name must match nzlhorselist and must not match
                                ' nzlhorselistx; otherwise the row is skipped.
                                If checkeventdets(ev2, profilesettings1.nzlhorselist) = True Then
                                    If checkeventdets(ev2, profilesettings1.nzlhorselistx) = True Then
                                        Continue For
                                    End If
                                Else
                                    Continue For
                                End If
                                ' The distance is derived from the event name. When it can't be
                                ' derived, "NK" stands in so the distance lists can still accept
                                ' or reject it, with the same include-then-exclude rule.
                                Dim dist As String = converttodistancenzl(ev2)


                                If dist = "" Then
                                    dist = "NK"
                                End If
                                If checkdistancematch(dist, profilesettings1.nzldistancelist) = True Then
                                    If checkdistancematch(dist, profilesettings1.nzldistancelistx) = True Then
                                        Continue For
                                    End If
                                Else
                                    Continue For
                                End If


                                ' Only rows that pass every filter reach the shared table. Rows
                                ' already added for this course stay even if a later start time
                                ' throws.
                                allraces.Rows.Add(row)
                            Next

                        Catch ex As Exception
                            ' Logging here stops one course's failure from halting the remaining
                            ' courses.
                            savelog("There was an error fetching the " & racetypee & " markets. The Error was - " & ex.Message)
                        End Try


                    End If


                End If


            Next


        Catch ex As Exception
            ' Errors outside the per-course row loop land here, such as a failed fetch or an event
            ' list of Nothing, and the remaining courses are not loaded.
            savelog("There was an error loading the NZL markets. The Error was - " & ex.Message)
        Finally
            ' The Catch above logs any error that ends the load. Finally still restores
            ' the state set by setoriginal.
            setdefault()
        End Try

    End Sub

    ''' <summary>
    ''' Adds FRA rows to allraces. There are no profile course, event or distance filters: a course
    ''' is kept only when checkarray finds its name in fracourses. Every distinct start time then
    ''' yields a row, even when no main event was found.
    ''' </summary>
    Sub loadFrRacesbetfair()


        Try
            setoriginal()
            Dim events As Object() = Nothing
            Dim evs As Object() = Nothing
            Dim ev As Object() = Nothing
            events = ba.getEvents(7)
            Dim ke As BfEvent
            For Each ke In events
                ' The country node is looked up by the exact name "FRA", and only the first match
                ' is used.
                If ke.eventName = "FRA" Then
                    evs = ba.getEvents(ke.eventId)
                    Exit For
                End If
            Next
            ' If no FRA node exists, or it has no children list, the load ends early and adds
            ' nothing.
            If evs Is Nothing Then
                setdefault()
                Exit Sub
            End If

            For Each evn As BfEvent In evs

                Dim racetypee As String = Nothing
                Try
                    Dim arr As String() = evn.eventName.Split(New [Char]() {" "c})
                    If arr(0) = "" Or arr(0) Is Nothing Then
                        racetypee = ""
                    Else
                        racetypee = arr(0)
                    End If

                Catch
                    racetypee = ""
                End Try


                ' No "FRA" substring test is applied here, so the fracourses check alone decides
                ' which children are loaded.
                If checkarray(evn.eventName, fracourses) = True Then

                    ' An error in this fetch or in sizing the arrays is not caught per course; it
                    ' goes to the outer Catch and ends the FRA load.
                    ev = ba.getEvents(evn.eventId)
                    Dim arrsize As Integer = ev.Length - 1
                    Dim dateplay(arrsize) As Date
                    Dim cname(arrsize) As String
                    Dim evName(arrsize) As String
                    Dim eventid(arrsize) As String
                    Dim eventidbsp(arrsize) As String
                    Dim datesadded As New ArrayList
                    Dim eventplay As BfEvent
                    Dim x As Integer = 0
                    For Each eventplay In ev
                        If datesadded.Contains(eventplay.startTime) Then

                        Else
                            datesadded.Add(eventplay.startTime)
                        End If

                        dateplay(x) = eventplay.startTime
                        cname(x) = racetypee
                        evName(x) = eventplay.eventName
                        eventid(x) = eventplay.eventId
                        eventidbsp(x) = eventplay.bspMarket
                        x = x + 1
                    Next

                    Try
                        Dim i As Integer = 0
                        Dim y As Integer = 0
                        ' There is one row per distinct start time, in the order the times were
                        ' first seen in ev.
                        For y = 0 To datesadded.Count - 1
                            Dim row As DataRow = allraces.NewRow
                            row("Date") = datesadded(y)
                            row("Course") = racetypee


                            ' x1, x2 and x3 hold the IDs of the "3 TBP", "4 TBP" and "5 TBP"
                            ' markets for this start time, with "0" meaning none was found. They
                            ' are declared inside the row loop, so they reset for each row.
                            Dim x1 As String = "0"
                            Dim x2 As String = "0"
                            Dim x3 As String = "0"
                            Dim x1bsp As String = ""
                            Dim x2bsp As String = ""
                            Dim x3bsp As String = ""



                            For i = 0 To dateplay.Length - 1
                                If CDate(datesadded(y)) = dateplay(i) Then
                                    If checkarray(evName(i), othermarketlist) = False Then
                                        row("Event") = evName(i)
                                        row("EventID") = eventid(i)
                                        row("EventID_BSP") = eventidbsp(i)
                                    End If
                                    If evName(i).Contains("To Be Placed") Then
                                        row("Placed") = eventid(i)
                                        row("Placed_BSP") = eventidbsp(i)
                                    End If
                                    ' If several markets at this start time carry the same TBP
                                    ' label, the last one overwrites the earlier ones.
                                    If evName(i).Contains("3 TBP") Then x1 = eventid(i)
                                    If evName(i).Contains("3 TBP") Then x1bsp = eventidbsp(i)

                                    If evName(i).Contains("4 TBP") Then x2 = eventid(i)
                                    If evName(i).Contains("4 TBP") Then x2bsp = eventidbsp(i)
                                    If evName(i).Contains("5 TBP") Then x3 = eventid(i)
                                    If evName(i).Contains("5 TBP") Then x3bsp = eventidbsp(i)
                                End If
                                ' This picks one market for the "4 TBP" columns, preferring 3 TBP,
                                ' then 4 TBP, then 5 TBP. The exception is that 5 TBP is taken
                                ' over 3 TBP when 4 TBP is missing. Example: x1 "111", x2 "0", x3
                                ' "333" gives "333", while all three set gives "111". With none
                                ' set, the column gets "0" and an empty BSP. The block runs on
                                ' every i, so the values after the last market are what remain.
                                If CInt(x3) <> 0 Then
                                    If CInt(x2) = 0 Then
                                        row("4 TBP") = x3
                                        row("4 TBP_BSP") = x3bsp
                                    Else
                                        ' CInt throws on an ID it can't convert. The inner Catch
                                        ' then logs the error, and this course's remaining start
                                        ' times are skipped.
                                        If CInt(x1) <> 0 Then
                                            row("4 TBP") = x1
                                            row("4 TBP_BSP") = x1bsp
                                        Else
                                            If CInt(x2) <> 0 Then
                                                row("4 TBP") = x2
                                                row("4 TBP_BSP") = x2bsp
                                            Else
                                                row("4 TBP") = x3
                                                row("4 TBP_BSP") = x3bsp
                                            End If
                                        End If
                                    End If
                                Else
                                    If CInt(x1) <> 0 Then
                                        row("4 TBP") = x1
                                        row("4 TBP_BSP") = x1bsp
                                    Else
                                        If CInt(x2) <> 0 Then
                                            row("4 TBP") = x2
                                            row("4 TBP_BSP") = x2bsp
                                        Else
                                            row("4 TBP") = x3
                                            row("4 TBP_BSP") = x3bsp
                                        End If
                                    End If
                                End If

                            Next

                            ' Every start time produces a row here, whether or not Event was set,
                            ' because this loader applies no row filter.
                            allraces.Rows.Add(row)

                        Next

                    Catch ex As Exception
                        savelog("There was an error fetching the " & racetypee & " markets. The Error was - " & ex.Message)
                    End Try


                End If


            Next


        Catch ex As Exception
            ' Failures outside a course's row loop end the FRA load here, and Finally still runs
            ' setdefault.
            savelog("There was an error loading the FRA markets. The Error was - " & ex.Message)
        Finally
            setdefault()
        End Try

    End Sub

    ''' <summary>
    ''' Adds GER rows to allraces with the same steps as the FRA loader, keeping only courses whose
    ''' name checkarray finds in gercourses, with no profile filters.
    ''' </summary>
    Sub loadGerRacesbetfair()


        Try
            setoriginal()
            Dim events As Object() = Nothing
            Dim evs As Object() = Nothing
            Dim ev As Object() = Nothing
            events = ba.getEvents(7)
            Dim ke As BfEvent
            For Each ke In events
                ' Exact match on "GER". A second node with that name would be ignored because of
                ' the Exit For.
                If ke.eventName = "GER" Then
                    evs = ba.getEvents(ke.eventId)
                    Exit For
                End If
            Next
            ' If there is no GER node, or its children are Nothing, the load returns without
            ' adding rows.
            If evs Is Nothing Then
                setdefault()
                Exit Sub
            End If

            For Each evn As BfEvent In evs

                Dim racetypee As String = Nothing
                Try
                    Dim arr As String() = evn.eventName.Split(New [Char]() {" "c})
                    If arr(0) = "" Or arr(0) Is Nothing Then
                        racetypee = ""
                    Else
                        racetypee = arr(0)
                    End If

                Catch
                    racetypee = ""
                End Try


                ' The gercourses list is the only course filter. No substring test on "GER" is
                ' applied.
                If checkarray(evn.eventName, gercourses) = True Then

                        ' This call is outside the inner Try, so a failure here ends the whole GER
                        ' load rather than only this course.
                        ev = ba.getEvents(evn.eventId)
                        Dim arrsize As Integer = ev.Length - 1
                        Dim dateplay(arrsize) As Date
                        Dim cname(arrsize) As String
                        Dim evName(arrsize) As String
                        Dim eventid(arrsize) As String
                        Dim eventidbsp(arrsize) As String
                        Dim datesadded As New ArrayList
                        Dim eventplay As BfEvent
                        Dim x As Integer = 0
                        For Each eventplay In ev
                            If datesadded.Contains(eventplay.startTime) Then

                            Else
                                datesadded.Add(eventplay.startTime)
                            End If

                            dateplay(x) = eventplay.startTime
                            cname(x) = racetypee
                            evName(x) = eventplay.eventName
                            eventid(x) = eventplay.eventId
                            eventidbsp(x) = eventplay.bspMarket
                            x = x + 1
                        Next

                        Try
                            Dim i As Integer = 0
                            Dim y As Integer = 0
                            ' Each distinct start time becomes one row. Markets with an identical
                            ' start time are merged into it.
                            For y = 0 To datesadded.Count - 1
                                Dim row As DataRow = allraces.NewRow
                                row("Date") = datesadded(y)
                                row("Course") = racetypee


                                Dim x1 As String = "0"
                                Dim x2 As String = "0"
                                Dim x3 As String = "0"
                                Dim x1bsp As String = ""
                                Dim x2bsp As String = ""
                                Dim x3bsp As String = ""



                                ' Main-event fields are overwritten by each qualifying market, so
                                ' the last one at this start time in ev order is kept.
                                For i = 0 To dateplay.Length - 1
                                    If CDate(datesadded(y)) = dateplay(i) Then
                                        If checkarray(evName(i), othermarketlist) = False Then
                                            row("Event") = evName(i)
                                            row("EventID") = eventid(i)
                                            row("EventID_BSP") = eventidbsp(i)
                                        End If
                                        If evName(i).Contains("To Be Placed") Then
                                            row("Placed") = eventid(i)
                                            row("Placed_BSP") = eventidbsp(i)
                                        End If
                                        If evName(i).Contains("3 TBP") Then x1 = eventid(i)
                                        If evName(i).Contains("3 TBP") Then x1bsp = eventidbsp(i)

                                        If evName(i).Contains("4 TBP") Then x2 = eventid(i)
                                        If evName(i).Contains("4 TBP") Then x2bsp = eventidbsp(i)
                                        If evName(i).Contains("5 TBP") Then x3 = eventid(i)
                                        If evName(i).Contains("5 TBP") Then x3bsp = eventidbsp(i)
                                    End If
                                    ' Same TBP choice as in the FRA loader. Example: x1 "0", x2
                                    ' "222", x3 "333" takes the outer branch, then x1 is zero and
                                    ' x2 is nonzero, so "222" is stored.
                                    If CInt(x3) <> 0 Then
                                        If CInt(x2) = 0 Then
                                            row("4 TBP") = x3
                                            row("4 TBP_BSP") = x3bsp
                                        Else
                                            If CInt(x1) <> 0 Then
                                                row("4 TBP") = x1
                                                row("4 TBP_BSP") = x1bsp
                                            Else
                                                If CInt(x2) <> 0 Then
                                                    row("4 TBP") = x2
                                                    row("4 TBP_BSP") = x2bsp
                                                Else
                                                    row("4 TBP") = x3
                                                    row("4 TBP_BSP") = x3bsp
                                                End If
                                            End If
                                        End If
                                    Else
                                        If CInt(x1) <> 0 Then
                                            row("4 TBP") = x1
                                            row("4 TBP_BSP") = x1bsp
                                        Else
                                            If CInt(x2) <> 0 Then
                                                row("4 TBP") = x2
                                                row("4 TBP_BSP") = x2bsp
                                            Else
                                                row("4 TBP") = x3
                                                row("4 TBP_BSP") = x3bsp
                                            End If
                                        End If
                                    End If

                                Next

                                ' The row is added unconditionally, even when no main event or TBP
                                ' market was found.
                                allraces.Rows.Add(row)

                            Next

                        Catch ex As Exception
                            ' A failure while building rows logs this course's label and moves on;
                            ' rows already added for it remain.
                            savelog("There was an error fetching the " & racetypee & " markets. The Error was - " & ex.Message)
                        End Try


                End If


            Next


        Catch ex As Exception
            ' Errors reaching here stop the remaining GER courses, and setdefault still runs in
            ' Finally.
            savelog("There was an error loading the GER markets. The Error was - " & ex.Message)
        Finally
            setdefault()
        End Try

    End Sub

    ''' <summary>
    ''' Adds RSA rows to allraces. It combines the NZL-style course, event and distance filters,
    ''' driven by the rsa settings, with the FRA-style choice of a TBP market. No substring test on
    ''' the country code is applied to course names.
    ''' </summary>
    Sub loadrsaRacesbetfair()

        Dim courselist As String = ""
        Dim courselistx As String = ""

        ' As with NZL, each list is the converted form followed by the raw setting, joined by a
        ' comma. An empty conversion result leaves the list empty.
        courselist = convertRSAtoNEWbetfair(profilesettings1.rsacourselist)
        courselistx = convertRSAtoNEWbetfair(profilesettings1.rsacourselistx)

        If courselist <> "" Then
            courselist = courselist & "," & profilesettings1.rsacourselist
        End If
        If courselistx <> "" Then
            courselistx = courselistx & "," & profilesettings1.rsacourselistx
        End If

        Try
            setoriginal()
            Dim events As Object() = Nothing
            Dim evs As Object() = Nothing
            Dim ev As Object() = Nothing
            events = ba.getEvents(7)
            Dim ke As BfEvent
            For Each ke In events
                ' The RSA node is found by an exact name match, and only the first such node is
                ' used.
                If ke.eventName = "RSA" Then
                    evs = ba.getEvents(ke.eventId)
                    Exit For
                End If
            Next
            ' A missing RSA node or a Nothing children list returns early with no rows.
            If evs Is Nothing Then
                setdefault()
                Exit Sub
            End If

            For Each evn As BfEvent In evs

                Dim racetypee As String = Nothing
                Try
                    Dim arr As String() = evn.eventName.Split(New [Char]() {" "c})
                    If arr(0) = "" Or arr(0) Is Nothing Then
                        racetypee = ""
                    Else
                        racetypee = arr(0)
                    End If

                Catch
                    racetypee = ""
                End Try

                    ' Every child of the RSA node must match the include list, and any match on
                    ' the exclude list skips the course before anything is fetched for it.
                    If checkcoursedets(evn.eventName, courselist) = True Then

                    Else
                        Continue For
                    End If
                    If checkcoursedets(evn.eventName, courselistx) = True Then
                        Continue For
                    End If
                    ' This fetch is outside the inner Try, so its failure ends the RSA load
                    ' through the outer Catch.
                    ev = ba.getEvents(evn.eventId)
                    Dim arrsize As Integer = ev.Length - 1
                    Dim dateplay(arrsize) As Date
                    Dim cname(arrsize) As String
                    Dim evName(arrsize) As String
                    Dim eventid(arrsize) As String
                    Dim eventidbsp(arrsize) As String
                    Dim datesadded As New ArrayList
                    Dim eventplay As BfEvent
                    Dim x As Integer = 0
                    ' This pass fills the parallel arrays and records each start time the first
                    ' time it appears, so later markets with the same time add no new row.
                    For Each eventplay In ev
                        If datesadded.Contains(eventplay.startTime) Then

                        Else
                            datesadded.Add(eventplay.startTime)
                        End If

                        dateplay(x) = eventplay.startTime
                        cname(x) = racetypee
                        evName(x) = eventplay.eventName
                        eventid(x) = eventplay.eventId
                        eventidbsp(x) = eventplay.bspMarket
                        x = x + 1
                    Next

                    Try
                        Dim i As Integer = 0
                        Dim y As Integer = 0
                        For y = 0 To datesadded.Count - 1
                            Dim row As DataRow = allraces.NewRow
                            row("Date") = datesadded(y)
                            row("Course") = racetypee


                            Dim x1 As String = "0"
                            Dim x2 As String = "0"
                            Dim x3 As String = "0"
                            Dim x1bsp As String = ""
                            Dim x2bsp As String = ""
                            Dim x3bsp As String = ""



                            ' A market becomes the main event unless othermarketlist names it. If
                            ' several qualify, the last one seen wins.
                            For i = 0 To dateplay.Length - 1
                                If CDate(datesadded(y)) = dateplay(i) Then
                                    If checkarray(evName(i), othermarketlist) = False Then
                                        row("Event") = evName(i)
                                        row("EventID") = eventid(i)
                                        row("EventID_BSP") = eventidbsp(i)
                                    End If
                                    If evName(i).Contains("To Be Placed") Then
                                        row("Placed") = eventid(i)
                                        row("Placed_BSP") = eventidbsp(i)
                                    End If
                                    ' A market whose name contains more than one TBP label would
                                    ' fill more than one of x1, x2 and x3. Each holds the last
                                    ' matching ID at this start time.
                                    If evName(i).Contains("3 TBP") Then x1 = eventid(i)
                                    If evName(i).Contains("3 TBP") Then x1bsp = eventidbsp(i)

                                    If evName(i).Contains("4 TBP") Then x2 = eventid(i)
                                    If evName(i).Contains("4 TBP") Then x2bsp = eventidbsp(i)
                                    If evName(i).Contains("5 TBP") Then x3 = eventid(i)
                                    If evName(i).Contains("5 TBP") Then x3bsp = eventidbsp(i)
                                End If
                                ' This choice matches the FRA loader. Example: x1 "111", x2 "222",
                                ' x3 "0" goes to the Else branch and stores "111". x1 "0", x2 "0",
                                ' x3 "0" stores "0" with an empty BSP.
                                If CInt(x3) <> 0 Then
                                    If CInt(x2) = 0 Then
                                        row("4 TBP") = x3
                                        row("4 TBP_BSP") = x3bsp
                                    Else
                                        If CInt(x1) <> 0 Then
                                            row("4 TBP") = x1
                                            row("4 TBP_BSP") = x1bsp
                                        Else
                                            If CInt(x2) <> 0 Then
                                                row("4 TBP") = x2
                                                row("4 TBP_BSP") = x2bsp
                                            Else
                                                row("4 TBP") = x3
                                                row("4 TBP_BSP") = x3bsp
                                            End If
                                        End If
                                    End If
                                Else
                                    If CInt(x1) <> 0 Then
                                        row("4 TBP") = x1
                                        row("4 TBP_BSP") = x1bsp
                                    Else
                                        If CInt(x2) <> 0 Then
                                            row("4 TBP") = x2
                                            row("4 TBP_BSP") = x2bsp
                                        Else
                                            row("4 TBP") = x3
                                            row("4 TBP_BSP") = x3bsp
                                        End If
                                    End If
                                End If

                            Next
                            ' Unlike the FRA and GER loaders, a start time with no main event is
                            ' dropped here.
                            If Not IsDBNull(row("Event")) Then

                            Else
                                Continue For
                            End If
                            Dim ev2 As String
                            ev2 = row("Event")
                            ' The main event name must pass rsahorselist and must not match
                            ' rsahorselistx.
                            If checkeventdets(ev2, profilesettings1.rsahorselist) = True Then
                                If checkeventdets(ev2, profilesettings1.rsahorselistx) = True Then
                                    Continue For
                                End If
                            Else
                                Continue For
                            End If
                            ' "NK" replaces an empty distance so that the distance lists can still
                            ' decide whether to keep the row.
                            Dim dist As String = converttodistancersa(ev2)
                            If dist = "" Then
                                dist = "NK"
                            End If
                            If checkdistancematch(dist, profilesettings1.rsadistancelist) = True Then
                                If checkdistancematch(dist, profilesettings1.rsadistancelistx) = True Then
                                    Continue For
                                End If
                            Else
                                Continue For
                            End If


                            ' Reached only after the course, event and distance filters have all
                            ' passed.
                            allraces.Rows.Add(row)


                        Next

                    Catch ex As Exception
                        ' A failure here drops the rest of this course's start times; the loop
                        ' then continues with the next course.
                        savelog("There was an error fetching the " & racetypee & " markets. The Error was - " & ex.Message)
                    End Try


            Next


        Catch ex As Exception
            ' An error here stops the remaining RSA courses, and Finally still calls setdefault.
            savelog("There was an error loading the RSA markets. The Error was - " & ex.Message)
        Finally
            setdefault()
        End Try

    End Sub

End Module
