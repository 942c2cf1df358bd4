' Loads UK greyhound race markets from the exchange's event tree into the allraces table, one row
' per race start time. Each loader makes four levels of getevents calls. They start at the fixed
' root 100008, then go to top-level events chosen by name, then to meetings filtered by a track
' list and the profile's course lists, and last to each meeting's children. A child is opened one
' level further when its name contains the meeting's first word. Markets are grouped by start
' time, and a row is added only when a "Win Market" exists at that time; place and 4/5-place
' market ids fill the other columns. Culture is switched with setculturevb.setoriginal and
' restored with setdefault in Finally, and any error is logged with savelog and ends that load.
Imports BettingAssistantBetdaqCom.Application

Partial Module loadmarketsbetdaq

    ''' <summary>
    ''' Loads meetings under top-level events whose name contains "RPTV", keeping only meetings
    ''' matched by globalloadmarkets.SIStracks and by the profile's course list, and not matched by
    ''' its second course list.
    ''' </summary>
    Public Sub loadgreyhoundRaces1betdaq()

        Dim greyhoundse As String = "UK Dogs"

        'pass these in to try and stop markets going in
        Dim ukdogsracecoursetext As String = ""
        Dim ukdogsracecoursetextx As String = ""


        ' Both course lists are converted once per load, before any loop. A meeting must match the
        ' first text, and a match on the second text drops it (see the checkcoursedets tests
        ' below).
        ukdogsracecoursetext = globalloadmarkets.convertukdogsracecoursetobetdaq(profilesettings1.ukdogscourselist)
        ukdogsracecoursetextx = globalloadmarkets.convertukdogsracecoursetobetdaq(profilesettings1.ukdogscourselistx)

        Try

            ' The culture switch sits inside Try so that Finally restores it with setdefault on
            ' every exit, including the early Return and any exception.
            setculturevb.setoriginal()

            Dim ebc As Object() = Nothing
            Dim queryo As Object() = Nothing
            Dim q4 As Object() = Nothing
            Dim f As Object() = Nothing


            ' These are the children of the fixed root event 100008. Members such as eventName and
            ' eventId on these Object elements are resolved at run time.
            ebc = grussconnection.ba.getevents(100008)

            Dim q3 As BfEvent
            Dim q6 As BfEvent

            For Each q As Object In ebc



                ' Only top-level events with RPTV in their name are opened; every other event is
                ' skipped before getevents is called for it.
                If q.eventName.Contains("RPTV") Then

                    queryo = grussconnection.ba.getevents(q.eventId)

                Else
                    Continue For


                End If


                ' A Nothing child list ends the entire load, not just this top-level event, so
                ' later top-level events are never visited. Rows already added stay in allraces.
                If queryo Is Nothing Then

                    setculturevb.setdefault()
                    Return
                End If
                For Each q3 In queryo


                    Dim fixture As String = Nothing

                    Try
                        ' The meeting's first space-separated word becomes the fixture, so "Alpha
                        ' Beta" gives "Alpha". A leading space makes the first element "", which
                        ' gives an empty fixture. An empty fixture later matches every child name,
                        ' because Contains("") is True.
                        Dim arrreplace = q3.eventName.Split(" ")
                        If arrreplace(0) = "" Or arrreplace(0) Is Nothing Then
                            fixture = ""
                        Else

                            fixture = arrreplace(0)

                        End If
                    Catch
                        fixture = ""


                    End Try


                    ' The meeting name must be matched against globalloadmarkets.SIStracks by
                    ' checkarray, or the meeting is skipped.
                    If checkarray(q3.eventName, globalloadmarkets.SIStracks) = True Then


                    Else
                        Continue For
                    End If

                    ' The meeting is kept only when checkcoursedets finds it in the include text
                    ' and not in the exclude text; failing either test skips it.
                    If checkcoursedets(q3.eventName, ukdogsracecoursetext) = True Then

                        If checkcoursedets(q3.eventName, ukdogsracecoursetextx) = True Then

                            Continue For

                        End If

                    Else

                        Continue For

                    End If


                    ' These are the children of a kept meeting. A Nothing result here raises an
                    ' exception at q4.Length, which the outer Catch logs.
                    q4 = grussconnection.ba.getevents(q3.eventId)


                    Dim counter As Integer = q4.Length - 1

                    ' These lists run in parallel: entry i in each holds the start time, market
                    ' name, id as a string and bspMarket value of one market. datess keeps each
                    ' distinct start time once, in the order first seen.
                    Dim listtimes As New ArrayList
                    Dim listfixtures As New ArrayList
                    Dim listnames As New ArrayList
                    Dim listids As New ArrayList
                    Dim datess As New ArrayList

                    Dim listbsp As New ArrayList

                    Dim counters1 As Integer
                    Dim counters As Integer

                    For Each q6 In q4

                        ' A child whose name contains the fixture is treated as a race container,
                        ' and its own children are added as markets. Any other child is added as a
                        ' market itself.
                        If q6.eventName.Contains(fixture) Then
                            f = grussconnection.ba.getevents(q6.eventId)

                            For Each fg In f
                                If datess.Contains(fg.startTime) Then

                                Else

                                    datess.Add(fg.startTime)

                                End If
                                listtimes.Add(fg.startTime)
                                listfixtures.Add(fixture)
                                listnames.Add(fg.eventName)
                                listids.Add(CStr(fg.eventId))
                                listbsp.Add(fg.bspMarket)

                            Next

                        Else

                            If datess.Contains(q6.startTime) Then

                            Else

                                datess.Add(q6.startTime)

                            End If

                            listtimes.Add(q6.startTime)
                            listfixtures.Add(fixture)
                            listnames.Add(q6.eventName)
                            listids.Add(CStr(q6.eventId))

                            listbsp.Add(q6.bspMarket)

                        End If

                    Next

                    counters1 = 0
                    counters = 0

                    ' One candidate row is built per distinct start time. Each pass scans every
                    ' collected market for those starting at that time.
                    For counters = 0 To datess.Count - 1
                        Dim drs As DataRow = allraces.NewRow()

                        drs("Date") = datess(counters)

                        drs("Course") = fixture

                        Dim win As String = ""
                        Dim place As String = ""
                        Dim fourp As String = ""
                        Dim namecourse As String

                        For counters1 = 0 To listtimes.Count - 1

                            ' Markets sharing a start time all fill the same row.
                            If CDate(datess(counters)) = listtimes(counters1) Then

                                ' Columns are filled by market name. "Win Market" supplies the
                                ' row's main EventID and sets Event to "No Details". A later
                                ' market with the same name and time overwrites an earlier one.
                                If listnames(counters1) = "Win Market" Then


                                    drs("Event") = "No Details"
                                    drs("EventID") = listids(counters1)
                                    drs("EventID_BSP") = listbsp(counters1)
                                    drs("Sport") = greyhoundse

                                End If

                                If listnames(counters1) = "Place Market" Then

                                    drs("Placed") = listids(counters1)
                                    drs("Placed_BSP") = listbsp(counters1)

                                End If
                                If listnames(counters1) = "4 Place Market" Then


                                    drs("4 TBP") = listids(counters1)
                                    drs("4 TBP_BSP") = listbsp(counters1)

                                End If


                                ' "5 Place Market" writes the same 4 TBP columns as "4 Place
                                ' Market". When both exist at one time, the one later in the lists
                                ' wins.
                                If listnames(counters1) = "5 Place Market" Then


                                    drs("4 TBP") = listids(counters1)
                                    drs("4 TBP_BSP") = listbsp(counters1)


                                End If
                            End If

                        Next

                        If drs("Event") Is DBNull.Value Then
                            namecourse = "Unknown"
                        Else
                            namecourse = drs("Event")
                        End If
                        ' Rows where no Win Market set EventID are dropped. NewRow does not attach
                        ' the row to allraces, so skipping it simply discards it. For example,
                        ' Place 102 and Win 101 at one time give a row with EventID "101" and
                        ' Placed "102", while Place 102 alone gives no row.
                        If drs("EventID") Is DBNull.Value Then

                            Continue For
                        End If


                        allraces.Rows.Add(drs)

                    Next

                Next

            Next

        Catch ex As Exception
            ' Any exception ends the whole load and is logged. Rows added before it stay in
            ' allraces.
            Dim rt As String = ex.Message
            savelog("There was an error loading the UK greyhound markets. The Error was - " & rt)

        Finally

            setculturevb.setdefault()

        End Try

    End Sub
    ''' <summary>
    ''' Same load as loadgreyhoundRaces1betdaq, except that top-level events are picked by "Daily
    ''' Cards" or "UK Greyhound Racing" in their name. Meetings are kept by tracks, SIStracks when
    ''' none is given (loadgreyhoundRaces3betdaq gives TRPtracks).
    ''' </summary>
    Public Sub loadgreyhoundRaces2betdaq(Optional tracks As String() = Nothing)

        ' Setup, culture handling and the meeting-to-row steps match loadgreyhoundRaces1betdaq;
        ' only the top-level event test and the track list differ.
        Dim greyhoundse As String = "UK Dogs"
        'pass these in to try and stop markets going in
        Dim ukdogsracecoursetext As String = ""
        Dim ukdogsracecoursetextx As String = ""


        ukdogsracecoursetext = globalloadmarkets.convertukdogsracecoursetobetdaq(profilesettings1.ukdogscourselist)
        ukdogsracecoursetextx = globalloadmarkets.convertukdogsracecoursetobetdaq(profilesettings1.ukdogscourselistx)

        Try

            setculturevb.setoriginal()

            Dim ebc As Object() = Nothing
            Dim queryo As Object() = Nothing
            Dim q4 As Object() = Nothing
            Dim f As Object() = Nothing


            ebc = grussconnection.ba.getevents(100008)

            Dim q3 As BfEvent
            Dim q6 As BfEvent

            For Each q As Object In ebc

                ' Either phrase selects a top-level event. Because Or does not short-circuit, both
                ' Contains calls are always evaluated.
                If q.eventName.Contains("Daily Cards") Or q.eventName.Contains("UK Greyhound Racing") Then

                    queryo = grussconnection.ba.getevents(q.eventId)

                Else
                    Continue For


                End If


                ' As in the first loader, a Nothing child list ends the whole load instead of
                ' moving on to the next top-level event.
                If queryo Is Nothing Then

                    setculturevb.setdefault()
                    Return
                End If
                For Each q3 In queryo


                    Dim fixture As String = Nothing

                    Try
                        Dim arrreplace = q3.eventName.Split(" ")
                        If arrreplace(0) = "" Or arrreplace(0) Is Nothing Then
                            fixture = ""
                        Else

                            fixture = arrreplace(0)

                        End If
                    Catch
                        fixture = ""


                    End Try


                    ' If() returns tracks when it is not Nothing and SIStracks otherwise, so a
                    ' caller passing no array gets the first loader's track filter.
                    If checkarray(q3.eventName, If(tracks, globalloadmarkets.SIStracks)) = True Then


                    Else
                        Continue For
                    End If

                    ' The same include-then-exclude course test as the first loader; a meeting
                    ' missing from the include text is skipped.
                    If checkcoursedets(q3.eventName, ukdogsracecoursetext) = True Then

                        If checkcoursedets(q3.eventName, ukdogsracecoursetextx) = True Then

                            Continue For

                        End If

                    Else

                        Continue For

                    End If

                    q4 = grussconnection.ba.getevents(q3.eventId)


                    Dim counter As Integer = q4.Length - 1

                    Dim listtimes As New ArrayList
                    Dim listfixtures As New ArrayList
                    Dim listnames As New ArrayList
                    Dim listids As New ArrayList
                    Dim datess As New ArrayList

                    Dim listbsp As New ArrayList

                    Dim counters1 As Integer
                    Dim counters As Integer

                    For Each q6 In q4

                        ' The same expansion rule applies here: an empty fixture opens every child
                        ' as a race container.
                        If q6.eventName.Contains(fixture) Then
                            f = grussconnection.ba.getevents(q6.eventId)

                            For Each fg In f
                                If datess.Contains(fg.startTime) Then

                                Else

                                    datess.Add(fg.startTime)

                                End If
                                listtimes.Add(fg.startTime)
                                listfixtures.Add(fixture)
                                listnames.Add(fg.eventName)
                                listids.Add(CStr(fg.eventId))
                                listbsp.Add(fg.bspMarket)

                            Next

                        Else

                            If datess.Contains(q6.startTime) Then

                            Else

                                datess.Add(q6.startTime)

                            End If


                            listtimes.Add(q6.startTime)
                            listfixtures.Add(fixture)
                            listnames.Add(q6.eventName)
                            listids.Add(CStr(q6.eventId))

                            listbsp.Add(q6.bspMarket)

                        End If

                    Next

                    counters1 = 0
                    counters = 0

                    For counters = 0 To datess.Count - 1
                        Dim drs As DataRow = allraces.NewRow()

                        drs("Date") = datess(counters)

                        drs("Course") = fixture

                        Dim win As String = ""
                        Dim place As String = ""
                        Dim fourp As String = ""
                        Dim namecourse As String

                        For counters1 = 0 To listtimes.Count - 1

                            ' Each distinct start time collects every market starting then into
                            ' one row.
                            If CDate(datess(counters)) = listtimes(counters1) Then

                                If listnames(counters1) = "Win Market" Then


                                    drs("Event") = "No Details"
                                    drs("EventID") = listids(counters1)
                                    drs("EventID_BSP") = listbsp(counters1)
                                    drs("Sport") = greyhoundse

                                End If

                                If listnames(counters1) = "Place Market" Then

                                    drs("Placed") = listids(counters1)
                                    drs("Placed_BSP") = listbsp(counters1)

                                End If
                                If listnames(counters1) = "4 Place Market" Then


                                    drs("4 TBP") = listids(counters1)
                                    drs("4 TBP_BSP") = listbsp(counters1)

                                End If


                                ' "4 Place Market" and "5 Place Market" share the 4 TBP columns,
                                ' and the later entry wins.
                                If listnames(counters1) = "5 Place Market" Then


                                    drs("4 TBP") = listids(counters1)
                                    drs("4 TBP_BSP") = listbsp(counters1)


                                End If
                            End If

                        Next

                        If drs("Event") Is DBNull.Value Then
                            namecourse = "Unknown"
                        Else
                            namecourse = drs("Event")
                        End If
                        ' When no Win Market exists at this time, no row is added.
                        If drs("EventID") Is DBNull.Value Then

                            Continue For
                        End If


                        allraces.Rows.Add(drs)

                    Next

                Next
            Next


        Catch ex As Exception
            Dim rt As String = ex.Message
            ' Logging ends the load; rows already added remain in allraces.
            savelog("There was an error loading the UK greyhound markets. The Error was - " & rt)

        Finally

            ' This also runs after the early Return, so setdefault runs twice on that path.
            setculturevb.setdefault()

        End Try

    End Sub

End Module
