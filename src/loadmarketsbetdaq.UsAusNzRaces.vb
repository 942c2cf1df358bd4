' Loads the exchange's US, Australian and New Zealand horse racing markets into the shared
' allraces table, one row for each distinct race start time at each selected course. Each loader
' walks the event tree from the international racing node down to a country node, then to the
' course meetings and their markets. Courses are filtered through the profile's include and
' exclude lists after the convert functions map them into the exchange's form. Market details are
' first gathered into parallel ArrayLists, then folded into DataRows keyed by start time, with Win
' Market ids in EventID and Place Market ids in Placed. Every loader brackets its work with
' setoriginal and setdefault and logs any exception instead of rethrowing it.
Imports LANTAVAN.globalloadmarkets
Imports BettingAssistantBetdaqCom.Application

Partial Module loadmarketsbetdaq

    ''' <summary>
    ''' Nothing here clears allraces, so calling this twice appends a second set of rows.
    ''' </summary>
    Public Sub loadUSRacesbetdaq()

        Dim coursel As String = ""
        Dim courselx As String = ""

        ' coursel acts as an allow list and courselx as a block list, as the two checkcoursedets
        ' tests below use them.
        coursel = convertusaracecoursetobetdaq(databasecreates.profilesettings1.usacourselist)
        courselx = convertusaracecoursetobetdaq(databasecreates.profilesettings1.usacourselistx)

        Try
            ' setoriginal runs inside the Try so the Finally's setdefault follows it on every
            ' exit, including the early Exit Sub and any exception.
            setoriginal()

            Dim eventsusa As Object() = Nothing
            Dim eventUSA As Object() = Nothing
            Dim eventusamark As Object() = Nothing
            Dim evops As Object() = Nothing

            eventsusa = ba.getEvents(100004) '***INTERNATIONAL RACING BETDAQ ID
            ' Each child is cast to BfEvent, so a child of another type throws and ends the load
            ' through the Catch. Only the first child named exactly US Racing is expanded.
            For Each evsusa As BfEvent In eventsusa
                If evsusa.eventName = "US Racing" Then
                    eventUSA = ba.getEvents(evsusa.eventId) 'returns eventTreeNode, could be anything
                    Exit For
                End If
            Next


            ' No US Racing node means there is nothing to load. setdefault runs here and then runs
            ' again from Finally as Exit Sub leaves the Try.
            If eventUSA Is Nothing Then
                setdefault()
                Exit Sub
            End If

            Dim courses As String
            Dim courses_as_array As String()

            For Each evsusa As BfEvent In eventUSA

                courses = evsusa.eventName

                Dim course As String = Nothing

                Try
                    ' The course is the first space-separated word of the meeting name, for
                    ' example Alpha from Alpha Downs. A leading space gives an empty first word
                    ' and so an empty course. A Nothing name throws inside this Try and also
                    ' yields an empty course.
                    courses_as_array = courses.Split(" ")
                    If courses_as_array(0) = "" Or courses_as_array(0) Is Nothing Then
                        course = ""
                    Else
                        course = courses_as_array(0)
                    End If
                Catch
                    course = ""
                End Try

                ' US meetings must also appear in betdaqusacourses before the allow and block
                ' tests run. The Australian and New Zealand loaders skip this check.
                If checkarray(evsusa.eventName, betdaqusacourses) = True Then

                    ' The empty Then branch means the loop goes on only when the meeting matches
                    ' the allow list.
                    If checkcoursedets(evsusa.eventName, coursel) Then
                    Else
                        Continue For
                    End If

                    ' The block list overrides the allow list because it is tested second and
                    ' skips on a match.
                    If checkcoursedets(evsusa.eventName, courselx) = True Then
                        Continue For
                    End If

                    ' A meeting's children are either markets or race sub-events whose names
                    ' contain the course word. The loop below handles both shapes.
                    eventusamark = ba.getEvents(evsusa.eventId)

                    Dim x As Integer = eventusamark.Length - 1

                    ' These lists are parallel: index n in raceDate, raceEvent, raceEventID and
                    ' raceEventIDBSP describes the same market, so they must always be appended
                    ' together. raceDates holds each distinct start time once, in first-seen
                    ' order, and yields one output row per time.
                    Dim raceDate As New ArrayList
                    Dim raceCourse As New ArrayList
                    Dim raceEvent As New ArrayList
                    Dim raceEventID As New ArrayList
                    Dim raceDates As New ArrayList
                    Dim raceEventIDBSP As New ArrayList

                    Dim i As Integer
                    Dim i2 As Integer

                    For Each evsusa2 As BfEvent In eventusamark

                        ' A child whose name contains the course word is treated as a race, and
                        ' its markets are fetched one level deeper. Any other child is recorded as
                        ' a market itself. With an empty course, String.Contains("") returns True,
                        ' so every child is expanded.
                        If evsusa2.eventName.Contains(course) Then

                            evops = ba.getEvents(evsusa2.eventId)

                            ' ev3 is untyped, so startTime, eventName, eventId and bspMarket are
                            ' resolved at run time. A missing member throws and ends the load.
                            For Each ev3 In evops
                                ' Contains compares with Equals. A Win Market and a Place Market
                                ' that both start at 19:05 therefore share one entry and later one
                                ' row.
                                If raceDates.Contains(ev3.startTime) = False Then
                                    raceDates.Add(ev3.startTime)
                                End If

                                raceDate.Add(ev3.startTime)
                                raceCourse.Add(course)
                                raceEvent.Add(ev3.eventName)
                                ' Ids are stored as strings, so EventID and Placed receive text.
                                raceEventID.Add(CStr(ev3.eventId))
                                raceEventIDBSP.Add(ev3.bspMarket)
                            Next

                        Else

                            If raceDates.Contains(evsusa2.startTime) = False Then
                                raceDates.Add(evsusa2.startTime)
                            End If

                            raceDate.Add(evsusa2.startTime)
                            raceCourse.Add(course)
                            raceEvent.Add(evsusa2.eventName)
                            raceEventID.Add(CStr(evsusa2.eventId))
                            raceEventIDBSP.Add(evsusa2.bspMarket)

                        End If

                    Next

                    i = 0
                    i2 = 0


                    ' Each distinct start time gets one row, filled from every recorded market
                    ' with that time. When several markets of the same kind match, the later index
                    ' overwrites the earlier one.
                    For iX = 0 To raceDates.Count - 1
                        Dim dr As DataRow = allraces.NewRow

                        dr("Date") = raceDates(iX)
                        dr("Course") = course

                        Dim strEv As String = ""
                        Dim strID As String = ""
                        Dim strBDAQ As String = ""

                        For i = 0 To raceDate.Count - 1
                            ' The row is paired with exactly the markets that were collected under
                            ' the same start time value.
                            If CDate(raceDates(iX)) = raceDate(i) Then

                                ' Only an exact Win Market name sets EventID, and EventID decides
                                ' below whether the row is kept.
                                If raceEvent(i) = "Win Market" Then

                                    dr("Event") = evsusa.eventName

                                    ' The label comes from the meeting name, not the market name.
                                    ' For Alpha Downs Race 3 the last word gives Race 3, and a
                                    ' name without Race gives No Details.
                                    If evsusa.eventName.Contains("Race") Then

                                        Dim race() = evsusa.eventName.Split(" "c)
                                        Try
                                            ' Split always returns at least one element, so
                                            ' race.Length - 1 is never negative here.
                                            dr("Event") = "Race " & race(race.Length - 1)
                                        Catch
                                            dr("Event") = "No Details"
                                        End Try

                                    Else
                                        dr("Event") = "No Details"
                                    End If

                                    dr("EventID") = raceEventID(i)
                                    dr("EventID_BSP") = raceEventIDBSP(i)

                                End If

                                ' An exact Place Market name and any name that contains it fill
                                ' the same columns. The last matching market at that time wins.
                                If raceEvent(i) = "Place Market" Then
                                    dr("Placed") = raceEventID(i)
                                    dr("Placed_BSP") = raceEventIDBSP(i)

                                ElseIf raceEvent(i).ToString.Contains("Place Market") Then
                                    dr("Placed") = raceEventID(i)
                                    dr("Placed_BSP") = raceEventIDBSP(i)

                                End If
                            End If
                        Next

                        If IsDBNull(dr("Event")) Then
                            strEv = "Unknown"
                        Else
                            strEv = dr("Event")
                        End If


                        ' A time that had no Win Market still holds DBNull in EventID. Its row is
                        ' discarded without being added, even when Placed was set.
                        If IsDBNull(dr("EventID")) Then
                            Continue For
                        End If

                        ' Rows.Add attaches the row to allraces. Any constraint the table enforces
                        ' is checked here, and a violation throws into the Catch and ends the
                        ' load.
                        allraces.Rows.Add(dr)
                    Next

                Else
                    Continue For
                End If

            Next

        Catch ex As Exception
            ' Any exception ends the whole load and is logged. Rows already added to allraces stay
            ' in it.
            Dim errstring As String = ex.Message
            savelog("There was an error loading the USA markets. The Error was - " & errstring)
        Finally
            setdefault()

        End Try


    End Sub

    ''' <summary>
    ''' Follows the same steps as the US loader, but uses the Australian Racing node and the
    ''' Australian course lists and omits the betdaqusacourses check. Row building is identical,
    ''' including the Race label taken from the meeting name.
    ''' </summary>
    Public Sub loadausRacesbetdaq()

        Dim coursel As String = ""
        Dim courselx As String = ""

        coursel = convertausracecoursetobetdaq(databasecreates.profilesettings1.auscourselist)
        courselx = convertausracecoursetobetdaq(databasecreates.profilesettings1.auscourselistx)

        Try
            setoriginal()

            Dim eventsIRE As Object() = Nothing
            Dim eventIRE As Object() = Nothing

            Dim evops As Object() = Nothing

            eventsIRE = ba.getEvents(100004) '***INTERNATIONAL RACING BETDAQ ID
            For Each evsware As BfEvent In eventsIRE
                ' Only a child named exactly Australian Racing is used, and only the first such
                ' child.
                If evsware.eventName = "Australian Racing" Then
                    eventIRE = ba.getEvents(evsware.eventId) 'returns eventTreeNode, could be anything
                    Exit For
                End If
            Next


            ' setdefault runs here and again from Finally when Exit Sub leaves the Try.
            If eventIRE Is Nothing Then
                setdefault()
                Exit Sub
            End If

            For Each ev As BfEvent In eventIRE
                Dim courses As String = ev.eventName

                Dim course As String = Nothing

                ' The course word is found as in the US loader. A Nothing name is caught and gives
                ' an empty course, which makes every child below count as a race.
                Try
                    Dim courses_as_array = courses.Split(" ")
                    If courses_as_array(0) = "" Or courses_as_array(0) Is Nothing Then
                        course = ""
                    Else
                        course = courses_as_array(0)
                    End If
                Catch
                    course = ""
                End Try

                ' Meetings outside the allow list are skipped, and the block list below removes
                ' any that match it.
                If checkcoursedets(ev.eventName, coursel) Then
                Else
                    Continue For
                End If

                If checkcoursedets(ev.eventName, courselx) = True Then
                    Continue For
                End If

                ' events may hold markets directly or race sub-events. The loop below tells them
                ' apart by whether the name contains the course word.
                Dim events As Object() = ba.getEvents(ev.eventId)

                Dim x As Integer = events.Length - 1

                Dim raceDate As New ArrayList
                Dim raceCourse As New ArrayList
                Dim raceEvent As New ArrayList
                Dim raceEventID As New ArrayList
                ' raceDates drives one row per distinct start time, and the other lists stay
                ' index-aligned per market.
                Dim raceDates As New ArrayList
                Dim raceEventIDBSP As New ArrayList

                Dim i As Integer
                Dim i2 As Integer

                For Each ev2 As BfEvent In events

                    If ev2.eventName.Contains(course) Then

                        evops = ba.getEvents(ev2.eventId)

                        For Each ev3 In evops
                            If raceDates.Contains(ev3.startTime) = False Then
                                raceDates.Add(ev3.startTime)
                            End If

                            raceDate.Add(ev3.startTime)
                            raceCourse.Add(course)
                            raceEvent.Add(ev3.eventName)
                            raceEventID.Add(CStr(ev3.eventId))
                            raceEventIDBSP.Add(ev3.bspMarket)
                        Next

                    Else

                        If raceDates.Contains(ev2.startTime) = False Then
                            raceDates.Add(ev2.startTime)
                        End If

                        raceDate.Add(ev2.startTime)
                        raceCourse.Add(course)
                        raceEvent.Add(ev2.eventName)
                        raceEventID.Add(CStr(ev2.eventId))
                        raceEventIDBSP.Add(ev2.bspMarket)

                    End If

                Next

                i = 0
                i2 = 0


                ' Rows are built per start time exactly as in the US loader, so a time with only a
                ' Place Market yields no row.
                For iX = 0 To raceDates.Count - 1
                    Dim dr As DataRow = allraces.NewRow

                    dr("Date") = raceDates(iX)
                    dr("Course") = course

                    Dim strEv As String = ""
                    Dim strID As String = ""
                    Dim strBDAQ As String = ""

                    For i = 0 To raceDate.Count - 1
                        If CDate(raceDates(iX)) = raceDate(i) Then

                            If raceEvent(i) = "Win Market" Then

                                dr("Event") = ev.eventName

                                If ev.eventName.Contains("Race") Then

                                    Dim race() = ev.eventName.Split(" "c)
                                    Try
                                        ' For Alpha Downs Race 3 the last word gives Race 3. The
                                        ' label is the same for every row of one meeting.
                                        dr("Event") = "Race " & race(race.Length - 1)
                                    Catch
                                        dr("Event") = "No Details"
                                    End Try

                                Else
                                    dr("Event") = "No Details"
                                End If

                                dr("EventID") = raceEventID(i)
                                dr("EventID_BSP") = raceEventIDBSP(i)

                            End If

                            If raceEvent(i) = "Place Market" Then
                                dr("Placed") = raceEventID(i)
                                dr("Placed_BSP") = raceEventIDBSP(i)

                            ElseIf raceEvent(i).ToString.Contains("Place Market") Then
                                dr("Placed") = raceEventID(i)
                                dr("Placed_BSP") = raceEventIDBSP(i)

                            End If
                        End If
                    Next

                    If IsDBNull(dr("Event")) Then
                        strEv = "Unknown"
                    Else
                        strEv = dr("Event")
                    End If

                    ' Rows without a Win Market id are dropped here.
                    If IsDBNull(dr("EventID")) Then
                        Continue For
                    End If

                    allraces.Rows.Add(dr)
                Next

            Next

        Catch ex As Exception
            ' Any exception ends the load and is logged. Rows added before the failure remain in
            ' allraces.
            Dim errstring As String = ex.Message
            savelog("There was an error loading the AUS markets. The Error was - " & errstring)
        Finally

            setdefault()

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same walk and filters as the Australian loader, but Win Market rows always get the
    ''' Event label No Details rather than a Race label built from the meeting name.
    ''' </summary>
    Public Sub loadnzRacesbetdaq()


        Dim coursel As String = ""
        Dim courselx As String = ""

        coursel = convertnzlracecoursetobetdaq(databasecreates.profilesettings1.nzlcourselist)
        courselx = convertnzlracecoursetobetdaq(databasecreates.profilesettings1.nzlcourselistx)

        Try
            ' setoriginal is paired with the setdefault in Finally on every exit path.
            setoriginal()

            Dim eventsIRE As Object() = Nothing
            Dim eventIRE As Object() = Nothing
            Dim eventireMark As Object() = Nothing

            Dim evops As Object() = Nothing

            eventsIRE = ba.getEvents(100004) '***INTERNATIONAL RACING BETDAQ ID
            For Each evsware As BfEvent In eventsIRE
                If evsware.eventName = "New Zealand Racing" Then
                    eventIRE = ba.getEvents(evsware.eventId) 'returns eventTreeNode, could be anything
                    Exit For
                End If
            Next


            ' Without a New Zealand Racing child there is nothing to load. setdefault runs here
            ' and again from Finally.
            If eventIRE Is Nothing Then
                setdefault()
                Exit Sub
            End If

            For Each ev As BfEvent In eventIRE
                Dim courses As String = ev.eventName

                Dim course As String = Nothing

                Try
                    Dim courses_as_array = courses.Split(" ")
                    If courses_as_array(0) = "" Or courses_as_array(0) Is Nothing Then
                        course = ""
                    Else
                        course = courses_as_array(0)
                    End If
                Catch
                    course = ""
                End Try

                If checkcoursedets(ev.eventName, coursel) Then
                Else
                    Continue For
                End If

                If checkcoursedets(ev.eventName, courselx) = True Then
                    Continue For
                End If

                eventireMark = ba.getEvents(ev.eventId)

                Dim x As Integer = eventireMark.Length - 1

                Dim raceDate As New ArrayList
                Dim raceCourse As New ArrayList
                Dim raceEvent As New ArrayList
                Dim raceEventID As New ArrayList
                Dim raceDates As New ArrayList
                Dim raceEventIDBSP As New ArrayList

                Dim i As Integer
                Dim i2 As Integer

                For Each ev2 As BfEvent In eventireMark

                    ' With an empty course word Contains returns True, so every child is expanded
                    ' as a race.
                    If ev2.eventName.Contains(course) Then

                        evops = ba.getEvents(ev2.eventId)

                        For Each ev3 In evops
                            If raceDates.Contains(ev3.startTime) = False Then
                                raceDates.Add(ev3.startTime)
                            End If

                            raceDate.Add(ev3.startTime)
                            raceCourse.Add(course)
                            raceEvent.Add(ev3.eventName)
                            raceEventID.Add(CStr(ev3.eventId))
                            raceEventIDBSP.Add(ev3.bspMarket)
                        Next

                    Else

                        If raceDates.Contains(ev2.startTime) = False Then
                            raceDates.Add(ev2.startTime)
                        End If

                        raceDate.Add(ev2.startTime)
                        raceCourse.Add(course)
                        raceEvent.Add(ev2.eventName)
                        raceEventID.Add(CStr(ev2.eventId))
                        raceEventIDBSP.Add(ev2.bspMarket)

                    End If

                Next

                i = 0
                i2 = 0


                For iX = 0 To raceDates.Count - 1
                    Dim dr As DataRow = allraces.NewRow

                    dr("Date") = raceDates(iX)
                    dr("Course") = course

                    Dim strEv As String = ""
                    Dim strID As String = ""
                    Dim strBDAQ As String = ""

                    For i = 0 To raceDate.Count - 1
                        If CDate(raceDates(iX)) = raceDate(i) Then

                            If raceEvent(i) = "Win Market" Then
                                ' The meeting name is never parsed for a race number in this
                                ' loader.
                                dr("Event") = "No Details"

                                dr("EventID") = raceEventID(i)
                                dr("EventID_BSP") = raceEventIDBSP(i)

                            End If

                            ' Exact and containing Place Market names are treated alike, and the
                            ' last match at this time wins.
                            If raceEvent(i) = "Place Market" Then
                                dr("Placed") = raceEventID(i)
                                dr("Placed_BSP") = raceEventIDBSP(i)

                            ElseIf raceEvent(i).ToString.Contains("Place Market") Then
                                dr("Placed") = raceEventID(i)
                                dr("Placed_BSP") = raceEventIDBSP(i)

                            End If
                        End If
                    Next

                    If IsDBNull(dr("Event")) Then
                        strEv = "Unknown"
                    Else
                        strEv = dr("Event")
                    End If

                    ' A time with no Win Market keeps DBNull in EventID, and its row is not added.
                    If IsDBNull(dr("EventID")) Then
                        Continue For
                    End If

                    allraces.Rows.Add(dr)

                Next

            Next

        Catch ex As Exception
            ' Only the exception message is logged, so the stack trace is lost. Rows added before
            ' the failure remain in allraces.
            Dim errstring As String = ex.Message
            savelog("There was an error loading the NZL markets. The Error was - " & errstring)
        Finally
            ' Runs on every exit, including after the early Exit Sub, which has already called
            ' setdefault once.
            setdefault()

        End Try

    End Sub

End Module
