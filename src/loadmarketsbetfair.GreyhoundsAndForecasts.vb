' Builds rows for the shared allraces DataTable from greyhound markets. Each of the four Subs
' looks for one parent by exact eventName ("Sky Sports Racing", "PGR", "RPGTV" or "SIS") among the
' results of ba.getEvents(4339). It then walks that parent's events, filters them by the course
' lists in profilesettings1, calls ba.getEvents again for each survivor, groups those results by
' start time and builds one DataRow per start time. The first two Subs keep race markets and also
' filter by event name and distance, while the last two keep only names containing "F/C" and
' markets named exactly "Forecast". None of the Subs clears allraces; each only adds rows, runs
' its work between setoriginal and setdefault, and logs exceptions through logging.savelog.
Partial Module loadmarketsbetfair

    ''' <summary>
    ''' Loads race markets under the "Sky Sports Racing" parent. A row reaches allraces only when
    ''' its course passes the include and exclude course lists, its Event name passes ukdogslist but
    ''' not ukdogslistx, and its distance passes ukdogsdistancelist but not ukdogsdistancelistx.
    ''' </summary>
    Public Sub loadgreyhoundRaces4betfair()
        Dim Sport As String = "UK Dogs"
        Dim courselist As String = ""
        Dim courselistx As String = ""

        'Convert to betfair
        courselist = convertdogstoNEWbetfair(profilesettings1.ukdogscourselist)
        courselistx = convertdogstoNEWbetfair(profilesettings1.ukdogscourselistx)


        ' When the converted list is non-empty, the raw setting is appended after a comma, so
        ' checkcoursedets sees both the converted and the original names; for example, converted
        ' "A" with setting "B" gives "A,B". When conversion yields "", the list stays "" and the
        ' raw setting is not added.
        If courselist <> "" Then
            courselist = courselist & "," & profilesettings1.ukdogscourselist
        End If
        If courselistx <> "" Then
            courselistx = courselistx & "," & profilesettings1.ukdogscourselistx
        End If

        Try
            ' Paired with setdefault in Finally, which runs on every exit from this Try, including
            ' Exit Sub and logged errors.
            setoriginal()
            ' These hold call results and are reassigned rather than accumulated: y holds the
            ' result for the chosen parent, and yy is replaced for each course processed.
            Dim x As Object() = Nothing
            Dim y As Object() = Nothing
            Dim yy As Object() = Nothing

            Dim bfevent As BettingAssistantCom.Application.BfEvent
            ' Only the first element of x whose eventName equals "Sky Sports Racing" is used, and
            ' its eventId goes back into ba.getEvents. If x is Nothing, the For Each throws and
            ' the outer Catch logs it.
            x = ba.getEvents(4339)
            For Each bfevent In x
                If bfevent.eventName = "Sky Sports Racing" Then
                    y = ba.getEvents(bfevent.eventId)
                    Exit For
                End If
            Next
            ' y stays Nothing when no element matches, and the Sub then returns without adding
            ' anything to allraces.
            If y Is Nothing Then
                setdefault()
                Exit Sub
            End If
            For Each bfevent In y
                Dim thecourse As String = Nothing
                Try
                    ' thecourse is the first space-separated word of the event name, so "Abc Xyz"
                    ' gives "Abc". A name starting with a space gives "" as its first word, and a
                    ' Nothing name throws inside this Try; both cases leave thecourse as "".
                    Dim str = bfevent.eventName.Split(" ")
                    If str(0) = "" Or str(0) Is Nothing Then
                        thecourse = ""
                    Else
                        thecourse = str(0)
                    End If
                Catch

                    thecourse = ""


                End Try

                ' Events that checkarray finds in othermarketlist are skipped entirely. Otherwise
                ' an event continues only if checkcoursedets matches it against courselist and not
                ' against courselistx. Both Continue For paths move to the next event without
                ' calling ba.getEvents.
                If checkarray(bfevent.eventName, othermarketlist) Then
                Else
                    If checkcoursedets(bfevent.eventName, courselist) Then
                        If checkcoursedets(bfevent.eventName, courselistx) Then
                            Continue For
                        End If
                    Else
                        Continue For
                    End If


                    ' Errors from here up to the inner Try go to the outer Catch, which logs them
                    ' and ends the load for every remaining course. An empty child list gives m =
                    ' -1 and zero-length arrays, so no rows are built.
                    yy = ba.getEvents(bfevent.eventId)

                    Dim m As Integer = yy.Length - 1
                    ' The five arrays run in parallel: index jj holds one element of yy. They are
                    ' sized from yy.Length, so jj stays within 0..m.
                    Dim RTime(m) As Date
                    Dim RCourse(m) As String
                    Dim REvent(m) As String
                    Dim RMarketID(m) As String
                    Dim RMarketIDBSP(m) As String

                    ' aList collects each distinct startTime once, in first-seen order;
                    ' ArrayList.Contains compares the boxed Date values with Equals. For example,
                    ' start times 19:03, 19:03 and 19:21 give aList = [19:03, 19:21], while the
                    ' arrays keep all three entries.
                    Dim aList As New ArrayList
                    Dim jj As Integer = 0
                    Dim bfevent3 As BettingAssistantCom.Application.BfEvent
                    For Each bfevent3 In yy
                        If aList.Contains(bfevent3.startTime) Then
                        Else
                            aList.Add(bfevent3.startTime)
                        End If


                        RTime(jj) = bfevent3.startTime
                        RCourse(jj) = thecourse
                        REvent(jj) = bfevent3.eventName
                        RMarketID(jj) = bfevent3.eventId
                        RMarketIDBSP(jj) = bfevent3.bspMarket
                        jj = jj + 1
                    Next

                    ' Errors inside this Try lose only this course's rows. They are logged with
                    ' thecourse, and the For Each continues with the next event in y.
                    Try

                        Dim kk As Integer = 0
                        Dim numbers As Integer = 0
                        ' One candidate row is built per distinct start time. NewRow returns a row
                        ' that is not yet in the table, so a row skipped by Continue For or
                        ' rejected by the filters below is simply never added.
                        For numbers = 0 To aList.Count - 1
                            Dim drow As DataRow = allraces.NewRow()
                            drow("Date") = aList(numbers)
                            drow("Course") = thecourse


                            Dim gallopRunners As String = "0"
                            Dim harnessRunners As String = "0"
                            Dim jumpRunners As String = "0"

                            Dim gallopMarketID As String = ""
                            Dim harnessMarketID As String = ""
                            Dim jumpMarketID As String = ""

                            Dim thisevent As String

                            ' Every entry is scanned for the current start time. An entry outside
                            ' othermarketlist writes Event, EventID, EventID_BSP and Sport, and a
                            ' later match overwrites an earlier one, so with two such entries at
                            ' 19:03 the one later in yy wins. The three tests are independent: a
                            ' "To Be Placed" entry not in othermarketlist sets both the Event and
                            ' the Placed columns.
                            For kk = 0 To RTime.Length - 1
                                ' aList holds boxed Objects, so CDate converts the stored start
                                ' time back to a Date before comparing it with RTime(kk).
                                If CDate(aList(numbers)) = RTime(kk) Then

                                    If checkarray(REvent(kk), othermarketlist) = False Then
                                        drow("Event") = REvent(kk)
                                        drow("EventID") = RMarketID(kk)
                                        drow("EventID_BSP") = RMarketIDBSP(kk)
                                        drow("Sport") = Sport


                                    End If
                                    If REvent(kk).Contains("To Be Placed") Then
                                        drow("Placed") = RMarketID(kk)
                                        drow("Placed_BSP") = RMarketIDBSP(kk)

                                    End If

                                    If REvent(kk).Contains("3 TBP") Then
                                        drow("4 TBP") = RMarketID(kk)
                                        drow("4 TBP_BSP") = RMarketIDBSP(kk)

                                    End If
                                End If
                            Next
                            ' When Event is still DBNull here, no row is added for this start
                            ' time, even if Placed columns were filled.
                            If IsDBNull(drow("Event")) Then
                                Continue For
                            End If


                            thisevent = drow("Event")
                            ' Each empty Then or Else branch in this nest is a rejection. The row
                            ' is added only when all four list checks fall the right way.
                            If checkeventdets(thisevent, profilesettings1.ukdogslist) Then
                                If checkeventdets(thisevent, profilesettings1.ukdogslistx) Then
                                Else
                                    Dim distance As String
                                    distance = convertToDistanceukdogs(thisevent)
                                    ' An empty result from convertToDistanceukdogs is replaced
                                    ' with "NK" before either distance list is checked.
                                    If distance = "" Then
                                        distance = "NK"
                                    End If
                                    If checkdistancematchaus(distance, profilesettings1.ukdogsdistancelist) Then
                                        If checkdistancematchaus(distance, profilesettings1.ukdogsdistancelistx) Then
                                        Else
                                            allraces.Rows.Add(drow)
                                        End If

                                    End If
                                End If
                            Else

                            End If

                        Next
                    Catch ex As Exception
                        logging.savelog("There was an error fetching the " & thecourse & " markets. The Error was - " & ex.Message)
                    End Try
                End If
            Next

        Catch ex As Exception
            ' Reached for failures outside the inner Try, including the first ba.getEvents call
            ' and the parent search. Courses not yet processed are not loaded, while rows already
            ' added remain in allraces.
            logging.savelog("There was an error loading the Sky Sports Racing greyhound markets. The Error was - " & ex.Message)

        Finally
            setdefault()
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps and filters as loadgreyhoundRaces4betfair. The differences are that
    ''' the parent is the element of ba.getEvents(4339) named exactly "PGR", and that the outer log
    ''' message names PGR.
    ''' </summary>
    Public Sub loadgreyhoundRacespgrbetfair()
        Dim Sport As String = "UK Dogs"
        Dim courselist As String = ""
        Dim courselistx As String = ""

        'Convert to betfair
        courselist = convertdogstoNEWbetfair(profilesettings1.ukdogscourselist)
        courselistx = convertdogstoNEWbetfair(profilesettings1.ukdogscourselistx)


        ' As in the other loaders, a non-empty converted list gets the raw setting appended, so
        ' both name forms are matched.
        If courselist <> "" Then
            courselist = courselist & "," & profilesettings1.ukdogscourselist
        End If
        If courselistx <> "" Then
            courselistx = courselistx & "," & profilesettings1.ukdogscourselistx
        End If

        Try
            setoriginal()
            Dim x As Object() = Nothing
            Dim y As Object() = Nothing
            Dim yy As Object() = Nothing

            Dim bfevent As BettingAssistantCom.Application.BfEvent
            x = ba.getEvents(4339)
            For Each bfevent In x
                ' Only the first exact match is used; any later element with the same name is
                ' ignored because of Exit For.
                If bfevent.eventName = "PGR" Then
                    y = ba.getEvents(bfevent.eventId)
                    Exit For
                End If
            Next
            If y Is Nothing Then
                setdefault()
                Exit Sub
            End If
            For Each bfevent In y
                Dim thecourse As String = Nothing
                Try
                    Dim str = bfevent.eventName.Split(" ")
                    ' With Split(" "), "Abc Xyz" yields "Abc" and " Abc" yields "", so a leading
                    ' space gives an empty course.
                    If str(0) = "" Or str(0) Is Nothing Then
                        thecourse = ""
                    Else
                        thecourse = str(0)
                    End If
                Catch

                    thecourse = ""


                End Try

                If checkarray(bfevent.eventName, othermarketlist) Then
                Else
                    ' Include first, then exclude: an event in both lists is skipped, and an event
                    ' in neither list is skipped as well.
                    If checkcoursedets(bfevent.eventName, courselist) Then
                        If checkcoursedets(bfevent.eventName, courselistx) Then
                            Continue For
                        End If
                    Else
                        Continue For
                    End If


                    ' As in loadgreyhoundRaces4betfair, failures up to the inner Try are logged and
                    ' end the whole load.
                    yy = ba.getEvents(bfevent.eventId)

                    Dim m As Integer = yy.Length - 1
                    Dim RTime(m) As Date
                    Dim RCourse(m) As String
                    Dim REvent(m) As String
                    Dim RMarketID(m) As String
                    Dim RMarketIDBSP(m) As String

                    Dim aList As New ArrayList
                    Dim jj As Integer = 0
                    Dim bfevent3 As BettingAssistantCom.Application.BfEvent
                    For Each bfevent3 In yy
                        ' Duplicate start times share one aList entry, and every entry still gets
                        ' its own array slot.
                        If aList.Contains(bfevent3.startTime) Then
                        Else
                            aList.Add(bfevent3.startTime)
                        End If


                        RTime(jj) = bfevent3.startTime
                        RCourse(jj) = thecourse
                        REvent(jj) = bfevent3.eventName
                        RMarketID(jj) = bfevent3.eventId
                        RMarketIDBSP(jj) = bfevent3.bspMarket
                        jj = jj + 1
                    Next

                    Try

                        Dim kk As Integer = 0
                        Dim numbers As Integer = 0
                        For numbers = 0 To aList.Count - 1
                            Dim drow As DataRow = allraces.NewRow()
                            drow("Date") = aList(numbers)
                            drow("Course") = thecourse


                            Dim gallopRunners As String = "0"
                            Dim harnessRunners As String = "0"
                            Dim jumpRunners As String = "0"

                            Dim gallopMarketID As String = ""
                            Dim harnessMarketID As String = ""
                            Dim jumpMarketID As String = ""

                            Dim thisevent As String

                            ' The last entry at this start time that is outside othermarketlist
                            ' decides Event and its IDs.
                            For kk = 0 To RTime.Length - 1
                                If CDate(aList(numbers)) = RTime(kk) Then

                                    If checkarray(REvent(kk), othermarketlist) = False Then
                                        drow("Event") = REvent(kk)
                                        drow("EventID") = RMarketID(kk)
                                        drow("EventID_BSP") = RMarketIDBSP(kk)
                                        drow("Sport") = Sport


                                    End If
                                    If REvent(kk).Contains("To Be Placed") Then
                                        drow("Placed") = RMarketID(kk)
                                        drow("Placed_BSP") = RMarketIDBSP(kk)

                                    End If

                                    If REvent(kk).Contains("3 TBP") Then
                                        drow("4 TBP") = RMarketID(kk)
                                        drow("4 TBP_BSP") = RMarketIDBSP(kk)

                                    End If
                                End If
                            Next
                            ' Start times with no usable Event produce no row.
                            If IsDBNull(drow("Event")) Then
                                Continue For
                            End If


                            thisevent = drow("Event")
                            If checkeventdets(thisevent, profilesettings1.ukdogslist) Then
                                If checkeventdets(thisevent, profilesettings1.ukdogslistx) Then
                                Else
                                    Dim distance As String
                                    distance = convertToDistanceukdogs(thisevent)
                                    ' "NK" lets the distance checks run on events for which no
                                    ' distance was derived.
                                    If distance = "" Then
                                        distance = "NK"
                                    End If
                                    If checkdistancematchaus(distance, profilesettings1.ukdogsdistancelist) Then
                                        If checkdistancematchaus(distance, profilesettings1.ukdogsdistancelistx) Then
                                        Else
                                            allraces.Rows.Add(drow)
                                        End If

                                    End If
                                End If
                            Else

                            End If

                        Next
                    Catch ex As Exception
                        logging.savelog("There was an error fetching the " & thecourse & " markets. The Error was - " & ex.Message)
                    End Try
                End If
            Next

        Catch ex As Exception
            logging.savelog("There was an error loading the PGR greyhound markets. The Error was - " & ex.Message)

        Finally
            setdefault()
        End Try
    End Sub

    ''' <summary>
    ''' Loads forecast markets under the parent named exactly "RPGTV". Unlike the race loaders,
    ''' there is no othermarketlist check and no event-name or distance filter. An event is used
    ''' only if its name contains "F/C" and passes the course lists, and each start time that has a
    ''' market named exactly "Forecast" becomes a row.
    ''' </summary>
    Public Sub loadukforecastgreyhoundbetfairrpgtv()
        Dim Sport As String = "UK Dogs"
        Dim courselist As String = ""
        Dim courselistx As String = ""
        'Forecast 

        'Convert to betfair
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
            Dim x As Object() = Nothing
            Dim y As Object() = Nothing
            Dim yy As Object() = Nothing

            Dim bfevent As BettingAssistantCom.Application.BfEvent
            x = ba.getEvents(4339)
            For Each bfevent In x
                ' Exact-name match; if no element is named "RPGTV", y stays Nothing and the Sub
                ' returns below.
                If bfevent.eventName = "RPGTV" Then
                    y = ba.getEvents(bfevent.eventId)
                    Exit For
                End If
            Next
            If y Is Nothing Then
                setdefault()
                Exit Sub
            End If
            For Each bfevent In y
                Dim thecourse As String = Nothing
                Try
                    Dim str = bfevent.eventName.Split(" ")
                    If str(0) = "" Or str(0) Is Nothing Then
                        thecourse = ""
                    Else
                        thecourse = str(0)
                    End If
                Catch

                    thecourse = ""


                End Try
                ' This is a substring test, so "F/C" anywhere in the name qualifies; events
                ' without it are skipped before any ba.getEvents call.
                If bfevent.eventName.Contains("F/C") Then
                    If checkcoursedets(bfevent.eventName, courselist) Then
                        If checkcoursedets(bfevent.eventName, courselistx) Then
                            Continue For
                        End If
                    Else
                        Continue For
                    End If


                    ' A failure here or while filling the arrays falls through to the outer Catch,
                    ' which ends the whole forecast load.
                    yy = ba.getEvents(bfevent.eventId)

                    Dim m As Integer = yy.Length - 1
                    Dim RTime(m) As Date
                    Dim RCourse(m) As String
                    Dim REvent(m) As String
                    Dim RMarketID(m) As String
                    Dim RMarketIDBSP(m) As String

                    Dim aList As New ArrayList
                    Dim jj As Integer = 0
                    Dim bfevent3 As BettingAssistantCom.Application.BfEvent
                    For Each bfevent3 In yy
                        If aList.Contains(bfevent3.startTime) Then
                        Else
                            aList.Add(bfevent3.startTime)
                        End If


                        RTime(jj) = bfevent3.startTime
                        RCourse(jj) = thecourse
                        REvent(jj) = bfevent3.eventName
                        RMarketID(jj) = bfevent3.eventId
                        RMarketIDBSP(jj) = bfevent3.bspMarket
                        jj = jj + 1
                    Next

                    Try

                        Dim kk As Integer = 0
                        Dim numbers As Integer = 0
                        For numbers = 0 To aList.Count - 1
                            Dim drow As DataRow = allraces.NewRow()
                            drow("Date") = aList(numbers)
                            drow("Course") = thecourse
                            ' Only an exact "Forecast" name fills the row. If several entries at
                            ' one start time are named "Forecast", the last one in yy supplies the
                            ' IDs. The Placed and TBP columns are never set by this Sub.
                            For kk = 0 To RTime.Length - 1
                                If CDate(aList(numbers)) = RTime(kk) Then
                                    If REvent(kk) = "Forecast" Then
                                        drow("Event") = REvent(kk)
                                        drow("EventID") = RMarketID(kk)
                                        drow("EventID_BSP") = RMarketIDBSP(kk)
                                        drow("Sport") = Sport
                                    End If
                                End If
                            Next
                            ' Start times without a Forecast market are dropped, and the rest are
                            ' added with no further filtering.
                            If IsDBNull(drow("Event")) Then
                                Continue For
                            End If

                            allraces.Rows.Add(drow)

                        Next
                    Catch ex As Exception
                        logging.savelog("There was an error fetching the " & thecourse & " markets. The Error was - " & ex.Message)
                    End Try
                End If
            Next

        Catch ex As Exception
            logging.savelog("There was an error loading the RPGTV forecast markets. The Error was - " & ex.Message)

        Finally
            setdefault()
        End Try
    End Sub


    ''' <summary>
    ''' Identical to loadukforecastgreyhoundbetfairrpgtv, except that the parent is the element
    ''' named exactly "SIS" and the outer log message names SIS.
    ''' </summary>
    Public Sub loadukforecastgreyhoundbetfairsis()
        Dim Sport As String = "UK Dogs"
        Dim courselist As String = ""
        Dim courselistx As String = ""
        'Forecast 

        'Convert to betfair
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
            Dim x As Object() = Nothing
            Dim y As Object() = Nothing
            Dim yy As Object() = Nothing

            Dim bfevent As BettingAssistantCom.Application.BfEvent
            x = ba.getEvents(4339)
            For Each bfevent In x
                ' If no element of x is named "SIS", y stays Nothing and nothing is added.
                If bfevent.eventName = "SIS" Then
                    y = ba.getEvents(bfevent.eventId)
                    Exit For
                End If
            Next
            If y Is Nothing Then
                setdefault()
                Exit Sub
            End If
            For Each bfevent In y
                Dim thecourse As String = Nothing
                Try
                    Dim str = bfevent.eventName.Split(" ")
                    If str(0) = "" Or str(0) Is Nothing Then
                        thecourse = ""
                    Else
                        thecourse = str(0)
                    End If
                Catch

                    thecourse = ""


                End Try
                ' Events whose names lack "F/C" are skipped without fetching their markets.
                If bfevent.eventName.Contains("F/C") Then
                    If checkcoursedets(bfevent.eventName, courselist) Then
                        If checkcoursedets(bfevent.eventName, courselistx) Then
                            Continue For
                        End If
                    Else
                        Continue For
                    End If


                    ' Each course's result replaces yy, so entries from earlier courses never mix
                    ' into these arrays.
                    yy = ba.getEvents(bfevent.eventId)

                    Dim m As Integer = yy.Length - 1
                    Dim RTime(m) As Date
                    Dim RCourse(m) As String
                    Dim REvent(m) As String
                    Dim RMarketID(m) As String
                    Dim RMarketIDBSP(m) As String

                    Dim aList As New ArrayList
                    Dim jj As Integer = 0
                    Dim bfevent3 As BettingAssistantCom.Application.BfEvent
                    For Each bfevent3 In yy
                        If aList.Contains(bfevent3.startTime) Then
                        Else
                            aList.Add(bfevent3.startTime)
                        End If


                        RTime(jj) = bfevent3.startTime
                        RCourse(jj) = thecourse
                        REvent(jj) = bfevent3.eventName
                        RMarketID(jj) = bfevent3.eventId
                        RMarketIDBSP(jj) = bfevent3.bspMarket
                        jj = jj + 1
                    Next

                    Try

                        Dim kk As Integer = 0
                        Dim numbers As Integer = 0
                        For numbers = 0 To aList.Count - 1
                            Dim drow As DataRow = allraces.NewRow()
                            drow("Date") = aList(numbers)
                            drow("Course") = thecourse
                            ' For example, entries "Forecast" at 19:03 and "Win" at 19:03 give one
                            ' row for 19:03 with the Forecast IDs; the "Win" entry is ignored.
                            For kk = 0 To RTime.Length - 1
                                If CDate(aList(numbers)) = RTime(kk) Then
                                    If REvent(kk) = "Forecast" Then
                                        drow("Event") = REvent(kk)
                                        drow("EventID") = RMarketID(kk)
                                        drow("EventID_BSP") = RMarketIDBSP(kk)
                                        drow("Sport") = Sport
                                    End If
                                End If
                            Next
                            ' A start time with no exact "Forecast" entry leaves Event unset, and
                            ' its row is never added.
                            If IsDBNull(drow("Event")) Then
                                Continue For
                            End If

                            allraces.Rows.Add(drow)

                        Next
                    Catch ex As Exception
                        logging.savelog("There was an error fetching the " & thecourse & " markets. The Error was - " & ex.Message)
                    End Try
                End If
            Next

        Catch ex As Exception
            ' Logged failures here end the SIS load, while rows already added to allraces stay
            ' there.
            logging.savelog("There was an error loading the SIS forecast markets. The Error was - " & ex.Message)

        Finally
            setdefault()
        End Try
    End Sub

End Module
