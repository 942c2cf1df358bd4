' Loads greyhound forecast markets and Australian race markets from the ba object into the shared
' allraces table, one row per distinct start time. Each loader calls setoriginal first and
' setdefault in its Finally. It then finds one named child under a fixed top-level id with
' ba.getEvents, walks that child's markets and fetches each market's events. Markets are filtered
' by the profilesettings1 include and exclude course lists, and the Australian loader also filters
' by race name and distance. Events that share a start time are merged into one DataRow, which is
' added only if its Event column was set.
Partial Module loadmarketsbetfair

    ''' <summary>
    ''' Adds one row per start time that has an event named exactly "Forecast", taking these from
    ''' F/C markets under the child named "TRP". Sport is set to "UK Dogs" on each added row.
    ''' </summary>
    Public Sub loadukforecastgreyhoundbetfairtrp()


        Dim sport As String = "UK Dogs"
        Dim courselist As String = ""
        Dim courselistx As String = ""
        ' Each list is the converted profile setting with the raw setting appended after a comma,
        ' so checkcoursedets can match either form. For example, a converted "A,B" and a raw "X"
        ' give "A,B,X". If the conversion returns an empty string, the list stays empty and the
        ' raw setting is not appended.
        courselist = convertdogstoNEWbetfair(profilesettings1.ukdogscourselist)
        courselistx = convertdogstoNEWbetfair(profilesettings1.ukdogscourselistx)
        If courselist <> "" Then
            courselist = courselist & "," & profilesettings1.ukdogscourselist
        End If
        If courselistx <> "" Then
            courselistx = courselistx & "," & profilesettings1.ukdogscourselistx
        End If

        Try

            ' Called before any ba call, because the Finally below runs setdefault on every exit.
            setoriginal()

            Dim countries As Object() = Nothing
            Dim markets As Object() = Nothing
            Dim events As Object() = Nothing
            countries = ba.getEvents(4339)
            ' Only the first child with this exact name is used. If none matches, markets stays
            ' Nothing.
            For Each country As BettingAssistantCom.Application.BfEvent In countries
                If (country.eventName = "TRP") Then
                    markets = ba.getEvents(country.eventId)
                    Exit For
                End If
            Next
            ' With no matching child there is nothing to load, so the method leaves before walking
            ' any markets.
            If markets Is Nothing Then setdefault() : Exit Sub

            For Each market As BettingAssistantCom.Application.BfEvent In markets

                Dim thecourse As String
                ' The course is the first space-separated word of the market name, so "Abc Def
                ' F/C" gives "Abc". Split returns at least one element, so s(0) exists. A failure
                ' such as a Nothing name leaves the course empty and is not logged.
                Try
                    Dim s() As String = market.eventName.Split(" ")
                    If s(0) = "" Or s(0) Is Nothing Then
                        thecourse = ""
                    Else
                        thecourse = s(0)
                    End If
                Catch ex As Exception
                    thecourse = ""
                End Try
                ' A market goes on only if its name contains "F/C", it matches the include list
                ' and it does not match the exclude list. Any other market is skipped before its
                ' events are fetched.
                If (market.eventName.Contains("F/C")) Then
                    If checkcoursedets(market.eventName, courselist) = True Then
                        If checkcoursedets(market.eventName, courselistx) = True Then Continue For
                        ' If getEvents returns Nothing here, the next line throws outside the
                        ' inner Try. The outer Catch then logs the error and ends the whole
                        ' load, so later markets are skipped too.
                        events = ba.getEvents(market.eventId)

                        ' eventCount is the last index, not the length, because a VB array
                        ' declaration takes its upper bound. An empty events array gives -1 and
                        ' zero-length arrays, so dates stays empty and no rows are made.
                        Dim eventCount As Integer = events.Length - 1

                        ' These parallel arrays share one index per event, filled in the order
                        ' getEvents returns the events.
                        Dim eventtimes(eventCount) As DateTime
                        Dim coursenames(eventCount) As String
                        Dim eventnames(eventCount) As String
                        Dim ids(eventCount) As String
                        Dim idsBSP(eventCount) As String
                        Dim counter As Integer = 0

                        ' dates holds each distinct start time once, in first-seen order.
                        ' ArrayList.Contains compares the boxed DateTime values by Equals, so two
                        ' events with the same start time add only one entry.
                        Dim dates As New ArrayList

                        For Each e As BettingAssistantCom.Application.BfEvent In events
                            If dates.Contains(e.startTime) = False Then
                                dates.Add(e.startTime)
                            End If
                            eventtimes(counter) = e.startTime
                            coursenames(counter) = thecourse
                            eventnames(counter) = e.eventName
                            ids(counter) = e.eventId
                            idsBSP(counter) = e.bspMarket
                            counter += 1
                        Next

                        Try

                            Dim counter1 As Integer = 0
                            Dim counter2 As Integer = 0

                            ' Each distinct start time gives one candidate row, and the inner loop
                            ' scans every event for matches at that time. If several events at one
                            ' time are named "Forecast", the last one scanned sets the row's
                            ' values.
                            For counter2 = 0 To dates.Count - 1

                                Dim dr As DataRow = allraces.NewRow

                                dr("Date") = dates(counter2)
                                dr("Course") = thecourse

                                For counter1 = 0 To eventtimes.Length - 1

                                    If CDate(dates(counter2)) = eventtimes(counter1) Then

                                        If eventnames(counter1) = "Forecast" Then
                                            dr("Event") = eventnames(counter1)
                                            dr("EventID") = ids(counter1)
                                            dr("EventID_BSP") = idsBSP(counter1)
                                            dr("Sport") = sport
                                        End If

                                    End If

                                Next

                                ' A time with no "Forecast" event leaves Event unset, so its row
                                ' is dropped. The row was only created by NewRow and never added,
                                ' so nothing has to be removed.
                                If IsDBNull(dr("Event")) = True Then Continue For

                                allraces.Rows.Add(dr)


                            Next

                        Catch ex As Exception
                            ' Errors while building rows for one market are logged with its
                            ' course, and the loop moves on to the next market. Rows already added
                            ' for that market stay in allraces.
                            savelog("There was an error fetching the " & thecourse & " markets. The Error was - " & ex.Message)
                        End Try
                    End If

                End If


            Next
        Catch ex As Exception
            ' Errors outside the per-market row building, such as from getEvents or reading a
            ' market name, are logged once here.
            savelog("There was an error loading the TRP forecast markets. The Error was - " & ex.Message)
        Finally

            ' Runs on every exit, including the early Exit Sub and the caught exceptions, so
            ' setoriginal is always paired with setdefault.
            setdefault()

        End Try

    End Sub

    ''' <summary>
    ''' Runs the same steps as loadukforecastgreyhoundbetfairtrp, but reads the child named "Sky
    ''' Sports Racing" under the same top-level id. The row-building logic is repeated in each
    ''' loader, so a change to it has to be made in every copy.
    ''' </summary>
    Public Sub loadukforecastgreyhoundbetfairtrp2()


        Dim sport As String = "UK Dogs"
        Dim courselist As String = ""
        Dim courselistx As String = ""
        courselist = convertdogstoNEWbetfair(profilesettings1.ukdogscourselist)
        courselistx = convertdogstoNEWbetfair(profilesettings1.ukdogscourselistx)
        If courselist <> "" Then
            courselist = courselist & "," & profilesettings1.ukdogscourselist
        End If
        If courselistx <> "" Then
            courselistx = courselistx & "," & profilesettings1.ukdogscourselistx
        End If

        Try

            setoriginal()

            Dim countries As Object() = Nothing
            Dim markets As Object() = Nothing
            Dim events As Object() = Nothing
            countries = ba.getEvents(4339)
            For Each country As BettingAssistantCom.Application.BfEvent In countries
                If (country.eventName = "Sky Sports Racing") Then
                    markets = ba.getEvents(country.eventId)
                    Exit For
                End If
            Next
            ' No matching child means there are no markets to walk.
            If markets Is Nothing Then setdefault() : Exit Sub

            For Each market As BettingAssistantCom.Application.BfEvent In markets

                Dim thecourse As String
                Try
                    Dim s() As String = market.eventName.Split(" ")
                    If s(0) = "" Or s(0) Is Nothing Then
                        thecourse = ""
                    Else
                        thecourse = s(0)
                    End If
                Catch ex As Exception
                    thecourse = ""
                End Try
                If (market.eventName.Contains("F/C")) Then
                    If checkcoursedets(market.eventName, courselist) = True Then
                        If checkcoursedets(market.eventName, courselistx) = True Then Continue For
                        ' As in the TRP loader, a Nothing result here throws outside the inner
                        ' Try. The outer Catch then ends the load.
                        events = ba.getEvents(market.eventId)

                        Dim eventCount As Integer = events.Length - 1

                        Dim eventtimes(eventCount) As DateTime
                        Dim coursenames(eventCount) As String
                        Dim eventnames(eventCount) As String
                        Dim ids(eventCount) As String
                        Dim idsBSP(eventCount) As String
                        Dim counter As Integer = 0

                        Dim dates As New ArrayList

                        For Each e As BettingAssistantCom.Application.BfEvent In events
                            If dates.Contains(e.startTime) = False Then
                                dates.Add(e.startTime)
                            End If
                            eventtimes(counter) = e.startTime
                            coursenames(counter) = thecourse
                            eventnames(counter) = e.eventName
                            ids(counter) = e.eventId
                            idsBSP(counter) = e.bspMarket
                            counter += 1
                        Next

                        Try

                            Dim counter1 As Integer = 0
                            Dim counter2 As Integer = 0

                            ' One candidate row per distinct start time, filled from the last
                            ' "Forecast" event at that time.
                            For counter2 = 0 To dates.Count - 1

                                Dim dr As DataRow = allraces.NewRow

                                dr("Date") = dates(counter2)
                                dr("Course") = thecourse

                                For counter1 = 0 To eventtimes.Length - 1

                                    If CDate(dates(counter2)) = eventtimes(counter1) Then

                                        If eventnames(counter1) = "Forecast" Then
                                            dr("Event") = eventnames(counter1)
                                            dr("EventID") = ids(counter1)
                                            dr("EventID_BSP") = idsBSP(counter1)
                                            dr("Sport") = sport
                                        End If

                                    End If

                                Next

                                ' Rows without a "Forecast" event are never added.
                                If IsDBNull(dr("Event")) = True Then Continue For

                                allraces.Rows.Add(dr)


                            Next

                        Catch ex As Exception
                            savelog("There was an error fetching the " & thecourse & " markets. The Error was - " & ex.Message)
                        End Try
                    End If

                End If


            Next
        Catch ex As Exception
            savelog("There was an error loading the Sky Sports Racing forecast markets. The Error was - " & ex.Message)
        Finally

            ' Runs on every exit, so setdefault follows setoriginal here too.
            setdefault()

        End Try

    End Sub

    ''' <summary>
    ''' Runs the same steps again for the child named "PGR", with the same course filtering and
    ''' "Forecast" matching.
    ''' </summary>
    Public Sub loadukforecastgreyhoundbetfairpgr()


        Dim sport As String = "UK Dogs"
        Dim courselist As String = ""
        Dim courselistx As String = ""
        courselist = convertdogstoNEWbetfair(profilesettings1.ukdogscourselist)
        courselistx = convertdogstoNEWbetfair(profilesettings1.ukdogscourselistx)
        If courselist <> "" Then
            courselist = courselist & "," & profilesettings1.ukdogscourselist
        End If
        If courselistx <> "" Then
            courselistx = courselistx & "," & profilesettings1.ukdogscourselistx
        End If

        Try

            setoriginal()

            Dim countries As Object() = Nothing
            Dim markets As Object() = Nothing
            Dim events As Object() = Nothing
            countries = ba.getEvents(4339)
            For Each country As BettingAssistantCom.Application.BfEvent In countries
                If (country.eventName = "PGR") Then
                    markets = ba.getEvents(country.eventId)
                    Exit For
                End If
            Next
            If markets Is Nothing Then setdefault() : Exit Sub

            For Each market As BettingAssistantCom.Application.BfEvent In markets

                Dim thecourse As String
                Try
                    Dim s() As String = market.eventName.Split(" ")
                    If s(0) = "" Or s(0) Is Nothing Then
                        thecourse = ""
                    Else
                        thecourse = s(0)
                    End If
                Catch ex As Exception
                    thecourse = ""
                End Try
                If (market.eventName.Contains("F/C")) Then
                    If checkcoursedets(market.eventName, courselist) = True Then
                        ' The exclude list is checked only after the include list matched, so
                        ' exclusion narrows an included course.
                        If checkcoursedets(market.eventName, courselistx) = True Then Continue For
                        events = ba.getEvents(market.eventId)

                        Dim eventCount As Integer = events.Length - 1

                        Dim eventtimes(eventCount) As DateTime
                        Dim coursenames(eventCount) As String
                        Dim eventnames(eventCount) As String
                        Dim ids(eventCount) As String
                        Dim idsBSP(eventCount) As String
                        Dim counter As Integer = 0

                        Dim dates As New ArrayList

                        For Each e As BettingAssistantCom.Application.BfEvent In events
                            If dates.Contains(e.startTime) = False Then
                                dates.Add(e.startTime)
                            End If
                            eventtimes(counter) = e.startTime
                            coursenames(counter) = thecourse
                            eventnames(counter) = e.eventName
                            ids(counter) = e.eventId
                            idsBSP(counter) = e.bspMarket
                            counter += 1
                        Next

                        Try

                            Dim counter1 As Integer = 0
                            Dim counter2 As Integer = 0

                            For counter2 = 0 To dates.Count - 1

                                Dim dr As DataRow = allraces.NewRow

                                dr("Date") = dates(counter2)
                                dr("Course") = thecourse

                                For counter1 = 0 To eventtimes.Length - 1

                                    If CDate(dates(counter2)) = eventtimes(counter1) Then

                                        If eventnames(counter1) = "Forecast" Then
                                            dr("Event") = eventnames(counter1)
                                            dr("EventID") = ids(counter1)
                                            dr("EventID_BSP") = idsBSP(counter1)
                                            dr("Sport") = sport
                                        End If

                                    End If

                                Next

                                If IsDBNull(dr("Event")) = True Then Continue For

                                allraces.Rows.Add(dr)


                            Next

                        Catch ex As Exception
                            savelog("There was an error fetching the " & thecourse & " markets. The Error was - " & ex.Message)
                        End Try
                    End If

                End If


            Next
        Catch ex As Exception
            ' Ends the whole PGR load after logging, and later markets are not read.
            savelog("There was an error loading the PGR forecast markets. The Error was - " & ex.Message)
        Finally

            setdefault()

        End Try

    End Sub

    ''' <summary>
    ''' Adds rows for Australian races from markets under the child named "AUS" of top-level id 7.
    ''' It filters by course, race name and distance, and records place-market ids alongside the
    ''' main event.
    ''' </summary>
    Public Sub loadausRacesbetfair()

        Dim courselist As String = ""
        Dim courselistx As String = ""

        ' Built in the same way as the dog course lists: the converted setting plus the raw
        ' setting, or empty when the conversion returns empty.
        courselist = convertAUStoNEWbetfair(profilesettings1.auscourselist)
        courselistx = convertAUStoNEWbetfair(profilesettings1.auscourselistx)

        If courselist <> "" Then
            courselist = courselist & "," & profilesettings1.auscourselist
        End If

        If courselistx <> "" Then
            courselistx = courselistx & "," & profilesettings1.auscourselistx
        End If

        Try

            setoriginal()

            Dim countries As Object() = Nothing
            Dim markets As Object() = Nothing
            Dim events As Object() = Nothing

            countries = ba.getEvents(7)
            For Each country As BettingAssistantCom.Application.BfEvent In countries
                If country.eventName = "AUS" Then
                    markets = ba.getEvents(country.eventId)
                    Exit For
                End If
            Next
            If markets Is Nothing Then setdefault() : Exit Sub

            For Each market As BettingAssistantCom.Application.BfEvent In markets

                Dim thecourse As String
                Try
                    Dim s() As String = market.eventName.Split(" ")
                    If s(0) = "" Or s(0) Is Nothing Then
                        thecourse = ""
                    Else
                        thecourse = s(0)
                    End If
                Catch ex As Exception
                    thecourse = ""
                End Try

                ' InStr is 1-based and returns 0 when "AUS" is absent, so only market names that
                ' contain it go on.
                If InStr(market.eventName, "AUS") <> 0 Then

                    ' Here the skip is written out in full. A course missing from the include
                    ' list, or present in the exclude list, moves on to the next market before any
                    ' events are fetched.
                    If checkcoursedets(market.eventName, courselist) = True Then
                        If checkcoursedets(market.eventName, courselistx) = True Then Continue For

                    Else
                        Continue For
                    End If

                    ' A Nothing result throws outside the inner Try, as in the dog loaders, and
                    ' ends the load through the outer Catch.
                    events = ba.getEvents(market.eventId)

                    Dim eventCount As Integer = events.Length - 1

                    Dim eventtimes(eventCount) As DateTime
                    Dim coursenames(eventCount) As String
                    Dim eventnames(eventCount) As String
                    Dim ids(eventCount) As String
                    Dim idsBSP(eventCount) As String
                    Dim counter As Integer = 0

                    Dim dates As New ArrayList

                    For Each e As BettingAssistantCom.Application.BfEvent In events
                        If dates.Contains(e.startTime) = False Then
                            dates.Add(e.startTime)
                        End If
                        eventtimes(counter) = e.startTime
                        coursenames(counter) = thecourse
                        eventnames(counter) = e.eventName
                        ids(counter) = e.eventId
                        idsBSP(counter) = e.bspMarket

                        counter += 1
                    Next

                    Try

                        Dim counter1 As Integer = 0
                        Dim counter2 As Integer = 0


                        For counter2 = 0 To dates.Count - 1

                            Dim dr As DataRow = allraces.NewRow

                            dr("Date") = dates(counter2)
                            dr("Course") = thecourse

                            Dim winmarket As String = "0"
                            Dim placedmarket As String = "0"
                            Dim fourplaces As String = "0"

                            Dim winmarketName As String = ""
                            Dim placedmarketName As String = ""
                            Dim fourplacesName As String = ""

                            ' Each event at this start time is checked against all three rules
                            ' independently, so one name can fill both Event and a place column.
                            For counter1 = 0 To eventtimes.Length - 1

                                If CDate(dates(counter2)) = eventtimes(counter1) Then

                                    ' Event takes any name that checkarray does not find in
                                    ' othermarketlist. With several such names at one time, the
                                    ' last one scanned wins.
                                    If checkarray(eventnames(counter1), othermarketlist) = False Then
                                        dr("Event") = eventnames(counter1)
                                        dr("EventID") = ids(counter1)
                                        dr("EventID_BSP") = idsBSP(counter1)
                                    End If

                                    ' The place-market ids are stored beside the main event so one
                                    ' row carries all markets for that start time.
                                    If eventnames(counter1).Contains("To Be Placed") Then
                                        dr("Placed") = ids(counter1)
                                        dr("Placed_BSP") = idsBSP(counter1)
                                    End If

                                    ' Names containing "3 TBP" fill the "4 TBP" and "4 TBP_BSP"
                                    ' columns.
                                    If eventnames(counter1).Contains("3 TBP") Then
                                        dr("4 TBP") = ids(counter1)
                                        dr("4 TBP_BSP") = idsBSP(counter1)
                                    End If

                                End If

                            Next

                            ' A time with only listed or place markets has no Event, so its row is
                            ' dropped.
                            If IsDBNull(dr("Event")) = True Then Continue For

                            ' The column value is an Object, and this assignment relies on
                            ' implicit conversion to String.
                            Dim eventname As String = dr("Event")

                            ' The race name must match aushorselist and must not match
                            ' aushorselistx. Unlike the course lists, both are passed as raw
                            ' settings without conversion.
                            If checkeventdets(eventname, profilesettings1.aushorselist) = True Then
                                If checkeventdets(eventname, profilesettings1.aushorselistx) = True Then
                                    Continue For
                                End If
                            Else
                                Continue For
                            End If

                            ' An empty distance becomes "NK", so the distance lists can include or
                            ' exclude races for which converttodistanceaus returns an empty
                            ' string.
                            Dim distancefound As String = converttodistanceaus(eventname)
                            If distancefound = "" Then distancefound = "NK"

                            ' Uses the same include-then-exclude pattern on distance. Only a row
                            ' that passes the course, name and distance checks is added.
                            If checkdistancematchaus(distancefound, profilesettings1.ausdistancelist) = True Then
                                If checkdistancematchaus(distancefound, profilesettings1.ausdistancelistx) = True Then
                                    Continue For
                                End If
                            Else
                                Continue For
                            End If

                            allraces.Rows.Add(dr)


                        Next

                    Catch ex As Exception
                        ' Logs a failure for this course's rows and continues with the next
                        ' market.
                        savelog("There was an error fetching the " & thecourse & " markets. The Error was - " & ex.Message)
                    End Try


                End If


            Next
        Catch ex As Exception
            ' Covers errors outside row building and ends the AUS load.
            savelog("There was an error loading the AUS markets. The Error was - " & ex.Message)
        Finally

            ' Runs on every exit of the AUS load, so setdefault always follows setoriginal.
            setdefault()

        End Try

    End Sub
End Module
