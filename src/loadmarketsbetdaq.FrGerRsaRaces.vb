' Fills the shared allraces table with one row per race start time for French, German and South
' African meetings. Each loader uses getEvents to walk down the event tree: from the id 100004 to
' a country node found by name, then to each meeting, then to its markets. Every market found goes
' into parallel ArrayLists indexed together (start time, course code, market name, id as string,
' BSP market), plus a list of distinct start times in first-seen order. One row is then built per
' distinct time, filled from the win and place markets at that time, and dropped if no win market
' was found. All three switch culture with setculturevb.setoriginal, restore it with setdefault in
' Finally, and log exceptions through savelog instead of rethrowing; only the RSA loader filters
' meetings against course lists from profilesettings1.
Imports System.Data.SQLite
Imports BettingAssistantBetdaqCom.Application
Imports Microsoft.VisualBasic.FileIO

Partial Module loadmarketsbetdaq

    ''' <summary>
    ''' Loads French meetings. Every meeting under the French Racing node is processed, because the
    ''' course check below is always combined with a True flag.
    ''' </summary>
    Public Sub loadFrRacesbetdaq()
        Try


            ' The culture is switched before any event data is read and is restored in Finally, so
            ' every CDate and start-time comparison in this sub runs under the setoriginal
            ' culture.
            setculturevb.setoriginal()

            Dim allevents As Object() = Nothing
            Dim outedarr1 As Object() = Nothing
            Dim outedarr As Object() = Nothing
            Dim outedarr2 As Object() = Nothing
            ' The returned array is scanned for the country node by exact, case-sensitive name.
            allevents = grussconnection.ba.getEvents(100004)


            For Each betdaqevent As BettingAssistantBetdaqCom.Application.BfEvent In allevents
                ' Only the first node named exactly French Racing is used; Exit For ends the scan
                ' there.
                If betdaqevent.eventName = "French Racing" Then
                    outedarr1 = grussconnection.ba.getEvents(betdaqevent.eventId)
                    Exit For
                End If

            Next
            ' With no French node there is nothing to load. setdefault is called here, and Finally
            ' runs again after Exit Sub, so the culture is reset twice on this path.
            If outedarr1 Is Nothing Then
                setculturevb.setdefault()
                Exit Sub
            End If

            Dim i As Integer
            Dim i1 As Integer


            For Each betdaqevent As BettingAssistantBetdaqCom.Application.BfEvent In outedarr1

                Dim raceCode As String = Nothing
                Try
                    ' The course code is the text before the first space of the meeting name, so
                    ' Deauville Evening gives Deauville. A name starting with a space gives an
                    ' empty first element, and a Nothing name makes Split throw. Both cases leave
                    ' raceCode as an empty string, never Nothing.
                    Dim racecoursearr = betdaqevent.eventName.Split(" ")
                    If racecoursearr(0) = "" Or racecoursearr(0) Is Nothing Then
                        raceCode = ""
                    Else
                        raceCode = racecoursearr(0)
                    End If
                Catch
                    raceCode = ""
                End Try
                Dim addevent As Boolean

                addevent = True


                ' addevent is always True, so every meeting is loaded whatever checkarray returns.
                ' Or does not short-circuit, so checkarray is still called on each pass.
                If checkarray(betdaqevent.eventName, betdaqfracourses) Or addevent = True Then
                    ' outedarr is reused and replaced for each meeting.
                    outedarr = grussconnection.ba.getEvents(betdaqevent.eventId)
                    Dim max As Integer = outedarr.Length - 1

                    ' These lists run in parallel: entry k of dt1time, dt1event, dt2event,
                    ' dt3event and eventbsps describes the same market, so they must always be
                    ' appended together. eventdatetime holds each start time once, in the order it
                    ' was first seen.
                    Dim dt1time As New ArrayList()
                    Dim dt1event As New ArrayList()
                    Dim dt2event As New ArrayList()
                    Dim dt3event As New ArrayList()
                    Dim eventdatetime As New ArrayList()
                    Dim eventbsps As New ArrayList()

                    Dim listcount As Integer
                    Dim itemx As Integer
                    Dim dailyEvents As Object

                    For Each bfevent2 As BettingAssistantBetdaqCom.Application.BfEvent In outedarr
                        ' A child whose name contains the course code is treated as a container,
                        ' and its own children are recorded; any other child is recorded as a
                        ' market itself. The second test ignores case and drops hyphens from the
                        ' code, so Saint-Cloud also matches a child named SAINTCLOUD 1. An empty
                        ' raceCode matches every child, so all children are drilled into.
                        If bfevent2.eventName.Contains(raceCode) Or bfevent2.eventName.ToUpper.Contains(raceCode.Replace("-", "").ToUpper) Then

                            ' dailyEvents is typed Object, so startTime, eventName, eventId and
                            ' bspMarket are resolved by late binding at run time.
                            outedarr2 = grussconnection.ba.getEvents(bfevent2.eventId)
                            For Each dailyEvents In outedarr2
                                ' This keeps eventdatetime distinct: a time is added only the
                                ' first time it appears, while dt1time gets an entry for every
                                ' market.
                                If eventdatetime.Contains(dailyEvents.startTime) Then
                                Else
                                    eventdatetime.Add(dailyEvents.startTime)
                                End If
                                dt1time.Add(dailyEvents.startTime)
                                dt1event.Add(raceCode)
                                dt2event.Add(dailyEvents.eventName)
                                dt3event.Add(CStr(dailyEvents.eventId))
                                eventbsps.Add(dailyEvents.bspMarket)


                            Next

                        Else
                            ' Same recording as above, for a child that is itself a market rather
                            ' than a container.
                            If eventdatetime.Contains(bfevent2.startTime) Then
                            Else
                                eventdatetime.Add(bfevent2.startTime)
                            End If

                            dt1time.Add(bfevent2.startTime)
                            dt1event.Add(raceCode)
                            dt2event.Add(bfevent2.eventName)
                            dt3event.Add(CStr(bfevent2.eventId))
                            eventbsps.Add(bfevent2.bspMarket)

                        End If


                    Next
                    i = 0
                    i1 = 0
                    ' One candidate row is built per distinct start time of this meeting. If no
                    ' markets were recorded, the loop body never runs and the meeting adds
                    ' nothing.
                    For i1 = 0 To eventdatetime.Count - 1
                        ' NewRow only creates a row with the allraces schema; the row joins the
                        ' table only at Rows.Add below.
                        Dim rowNew As DataRow = allraces.NewRow()
                        rowNew("Date") = eventdatetime(i1)

                        rowNew("Course") = raceCode

                        Dim ewf As String = ""
                        Dim ewct As String = ""
                        Dim ewp As String = ""
                        Dim eventfinal As String
                        'listing events in date time

                        For i = 0 To dt1time.Count - 1
                            ' Scans every recorded market and keeps those starting at this row's
                            ' time. For example, Win Market id 501 and Place Market id 502 at the
                            ' same time give one row with EventID 501 and Placed 502. When several
                            ' markets match, later ones overwrite earlier values.
                            If CDate(eventdatetime(i1)) = dt1time(i) Then
                                ' This is an exact, case-sensitive match, and the Event column
                                ' gets the fixed text No Details rather than the market name.
                                If dt2event(i) = "Win Market" Then
                                    rowNew("Event") = "No Details"
                                    rowNew("EventID") = dt3event(i)
                                    rowNew("EventID_BSP") = eventbsps(i)

                                End If
                                If dt2event(i) = "Place Market" Then
                                    rowNew("Placed") = dt3event(i)
                                    rowNew("Placed_BSP") = eventbsps(i)

                                Else
                                    ' Any other name containing Place Market also fills the place
                                    ' columns. A market named, say, Each Way Place Market that
                                    ' comes after the plain Place Market therefore replaces its
                                    ' id.
                                    If dt2event(i).ToString.Contains("Place Market") Then
                                        rowNew("Placed") = dt3event(i)
                                        rowNew("Placed_BSP") = eventbsps(i)

                                    End If
                                End If


                            End If
                        Next

                        If rowNew("Event") Is DBNull.Value Then
                            eventfinal = "Unknown"
                        Else
                            eventfinal = rowNew("Event")
                        End If
                        ' A time with no Win Market has no EventID, so the row is discarded and
                        ' never added; any place market at that time is dropped with it.
                        If rowNew("EventID") Is DBNull.Value Then
                            Continue For
                        End If
                        ' This sub only appends to the shared allraces table and never clears it,
                        ' so calling it again adds the same races again.
                        allraces.Rows.Add(rowNew)

                    Next i1

                End If
            Next

        Catch ex As Exception
            ' Any exception ends the load and is logged. Rows added before the failure stay in
            ' allraces.
            Dim msg As String = ex.Message
            savelog("There was an error loading the FRA markets. The Error was - " & msg)
        Finally
            ' Runs on every exit path, including the early Exit Sub and after the Catch.
            setculturevb.setdefault()
        End Try

    End Sub

    ''' <summary>
    ''' German counterpart of the French loader with two narrower matches. The container test uses
    ''' only the case-sensitive course code, and the place columns need the exact name Place Market.
    ''' </summary>
    Public Sub loadGerRacesbetdaq()


        Try
            setculturevb.setoriginal()

            Dim allevents As Object() = Nothing
            Dim outedarr1 As Object() = Nothing
            Dim outedarr As Object() = Nothing
            Dim outedarr2 As Object() = Nothing
            allevents = grussconnection.ba.getEvents(100004)


            For Each betdaqevent As BettingAssistantBetdaqCom.Application.BfEvent In allevents
                ' Exact match on German Racing; the first such node ends the scan.
                If betdaqevent.eventName = "German Racing" Then
                    outedarr1 = grussconnection.ba.getEvents(betdaqevent.eventId)
                    Exit For
                End If

            Next
            If outedarr1 Is Nothing Then
                setculturevb.setdefault()
                Exit Sub
            End If

            Dim i As Integer
            Dim i1 As Integer


            For Each betdaqevent As BettingAssistantBetdaqCom.Application.BfEvent In outedarr1

                Dim raceCode As String = Nothing
                Try
                    Dim racecoursearr = betdaqevent.eventName.Split(" ")
                    If racecoursearr(0) = "" Or racecoursearr(0) Is Nothing Then
                        raceCode = ""
                    Else
                        raceCode = racecoursearr(0)
                    End If
                Catch
                    raceCode = ""
                End Try
                Dim addevent As Boolean

                addevent = True


                ' As in the French loader, addevent is always True, so every German meeting is
                ' loaded.
                If checkarray(betdaqevent.eventName, betdaqgercourses) Or addevent = True Then
                    outedarr = grussconnection.ba.getEvents(betdaqevent.eventId)
                    Dim max As Integer = outedarr.Length - 1

                    Dim dt1time As New ArrayList()
                    Dim dt1event As New ArrayList()
                    Dim dt2event As New ArrayList()
                    Dim dt3event As New ArrayList()
                    Dim eventdatetime As New ArrayList()
                    Dim eventbsps As New ArrayList()

                    Dim listcount As Integer
                    Dim itemx As Integer
                    Dim dailyEvents As Object

                    For Each bfevent2 As BettingAssistantBetdaqCom.Application.BfEvent In outedarr
                        ' Only the case-sensitive test is made here. A child whose name differs
                        ' from the code only in case or hyphens is recorded directly as a market
                        ' instead of being drilled into.
                        If bfevent2.eventName.Contains(raceCode) Then

                            outedarr2 = grussconnection.ba.getEvents(bfevent2.eventId)
                            For Each dailyEvents In outedarr2
                                If eventdatetime.Contains(dailyEvents.startTime) Then
                                Else
                                    eventdatetime.Add(dailyEvents.startTime)
                                End If
                                dt1time.Add(dailyEvents.startTime)
                                dt1event.Add(raceCode)
                                dt2event.Add(dailyEvents.eventName)
                                dt3event.Add(CStr(dailyEvents.eventId))
                                eventbsps.Add(dailyEvents.bspMarket)


                            Next

                        Else
                            If eventdatetime.Contains(bfevent2.startTime) Then
                            Else
                                eventdatetime.Add(bfevent2.startTime)
                            End If

                            dt1time.Add(bfevent2.startTime)
                            dt1event.Add(raceCode)
                            dt2event.Add(bfevent2.eventName)
                            dt3event.Add(CStr(bfevent2.eventId))
                            eventbsps.Add(bfevent2.bspMarket)

                        End If


                    Next
                    i = 0
                    i1 = 0
                    For i1 = 0 To eventdatetime.Count - 1
                        Dim rowNew As DataRow = allraces.NewRow()
                        rowNew("Date") = eventdatetime(i1)

                        rowNew("Course") = raceCode

                        Dim ewf As String = ""
                        Dim ewct As String = ""
                        Dim ewp As String = ""
                        Dim eventfinal As String
                        'listing events in date time

                        For i = 0 To dt1time.Count - 1
                            If CDate(eventdatetime(i1)) = dt1time(i) Then
                                If dt2event(i) = "Win Market" Then
                                    rowNew("Event") = "No Details"
                                    rowNew("EventID") = dt3event(i)
                                    rowNew("EventID_BSP") = eventbsps(i)

                                End If
                                ' Only the exact name Place Market fills the place columns; names
                                ' that merely contain it are ignored.
                                If dt2event(i) = "Place Market" Then
                                    rowNew("Placed") = dt3event(i)
                                    rowNew("Placed_BSP") = eventbsps(i)
                                End If

                            End If
                        Next

                        If rowNew("Event") Is DBNull.Value Then
                            eventfinal = "Unknown"
                        Else
                            eventfinal = rowNew("Event")
                        End If
                        ' Rows with no Win Market at that time are discarded, as in the French
                        ' loader.
                        If rowNew("EventID") Is DBNull.Value Then
                            Continue For
                        End If
                        allraces.Rows.Add(rowNew)

                    Next i1

                End If
            Next

        Catch ex As Exception
            ' Exceptions end the load and are logged. Rows already added stay in allraces.
            Dim msg As String = ex.Message
            savelog("There was an error loading the GER markets. The Error was - " & msg)
        Finally
            setculturevb.setdefault()
        End Try


    End Sub

    ''' <summary>
    ''' South African loader. Unlike the other two, it filters meetings. A meeting must pass
    ''' checkarray against betdaqrsacourses and pass checkcoursedets against the list built from
    ''' rsacourselist. It must also fail checkcoursedets against the list built from rsacourselistx.
    ''' </summary>
    Public Sub loadrsaRacesbetdaq()

        Dim betdaqrsacoursesex As String = ""
        Dim betdaqrsacoursesdef As String = ""
        ' Both lists are converted before the Try. A failure in convertrsaracecoursetobetdaq is
        ' therefore not logged by the Catch below; it reaches the caller before the culture has
        ' been switched.
        betdaqrsacoursesdef = convertrsaracecoursetobetdaq(profilesettings1.rsacourselist)
        betdaqrsacoursesex = convertrsaracecoursetobetdaq(profilesettings1.rsacourselistx)

        Try
            setculturevb.setoriginal()

            Dim allevents As Object() = Nothing
            Dim outedarr1 As Object() = Nothing
            Dim outedarr As Object() = Nothing
            Dim outedarr2 As Object() = Nothing
            allevents = grussconnection.ba.getEvents(100004)


            For Each betdaqevent As BettingAssistantBetdaqCom.Application.BfEvent In allevents
                If betdaqevent.eventName = "South African Racing" Then
                    outedarr1 = grussconnection.ba.getEvents(betdaqevent.eventId)
                    Exit For
                End If

            Next
            ' If there is no South African Racing node, the culture is reset and the sub ends;
            ' Finally resets it again.
            If outedarr1 Is Nothing Then
                setculturevb.setdefault()
                Exit Sub
            End If

            Dim i As Integer
            Dim i1 As Integer


            For Each betdaqevent As BettingAssistantBetdaqCom.Application.BfEvent In outedarr1

                Dim raceCode As String = Nothing
                Try
                    Dim racecoursearr = betdaqevent.eventName.Split(" ")
                    If racecoursearr(0) = "" Or racecoursearr(0) Is Nothing Then
                        raceCode = ""
                    Else
                        raceCode = racecoursearr(0)
                    End If
                Catch
                    raceCode = ""
                End Try
                Dim addevent As Boolean


                ' Meetings that fail checkarray are skipped entirely; there is no always-true flag
                ' here as in the other two loaders.
                If checkarray(betdaqevent.eventName, betdaqrsacourses) Then


                    ' The meeting must match the rsacourselist-derived list and must not match the
                    ' rsacourselistx-derived one. Either failure skips to the next meeting before
                    ' any further getEvents call for it.
                    If checkcoursedets(betdaqevent.eventName, betdaqrsacoursesdef) Then
                        If checkcoursedets(betdaqevent.eventName, betdaqrsacoursesex) Then
                            Continue For
                        End If
                    Else
                        Continue For
                    End If


                    outedarr = grussconnection.ba.getEvents(betdaqevent.eventId)
                    Dim max As Integer = outedarr.Length - 1

                    Dim dt1time As New ArrayList()
                    Dim dt1event As New ArrayList()
                    Dim dt2event As New ArrayList()
                    Dim dt3event As New ArrayList()
                    Dim eventdatetime As New ArrayList()
                    Dim eventbsps As New ArrayList()

                    Dim listcount As Integer
                    Dim itemx As Integer
                    Dim dailyEvents As Object

                    For Each bfevent2 As BettingAssistantBetdaqCom.Application.BfEvent In outedarr
                        ' Case-sensitive container test only, as in the German loader.
                        If bfevent2.eventName.Contains(raceCode) Then

                            outedarr2 = grussconnection.ba.getEvents(bfevent2.eventId)
                            For Each dailyEvents In outedarr2
                                If eventdatetime.Contains(dailyEvents.startTime) Then
                                Else
                                    eventdatetime.Add(dailyEvents.startTime)
                                End If
                                dt1time.Add(dailyEvents.startTime)
                                dt1event.Add(raceCode)
                                dt2event.Add(dailyEvents.eventName)
                                dt3event.Add(CStr(dailyEvents.eventId))
                                eventbsps.Add(dailyEvents.bspMarket)


                            Next

                        Else
                            If eventdatetime.Contains(bfevent2.startTime) Then
                            Else
                                eventdatetime.Add(bfevent2.startTime)
                            End If

                            dt1time.Add(bfevent2.startTime)
                            dt1event.Add(raceCode)
                            dt2event.Add(bfevent2.eventName)
                            dt3event.Add(CStr(bfevent2.eventId))
                            eventbsps.Add(bfevent2.bspMarket)

                        End If


                    Next
                    i = 0
                    i1 = 0
                    For i1 = 0 To eventdatetime.Count - 1
                        Dim rowNew As DataRow = allraces.NewRow()
                        rowNew("Date") = eventdatetime(i1)

                        rowNew("Course") = raceCode

                        Dim ewf As String = ""
                        Dim ewct As String = ""
                        Dim ewp As String = ""
                        Dim eventfinal As String
                        'listing events in date time

                        For i = 0 To dt1time.Count - 1
                            If CDate(eventdatetime(i1)) = dt1time(i) Then
                                If dt2event(i) = "Win Market" Then
                                    rowNew("Event") = "No Details"
                                    rowNew("EventID") = dt3event(i)
                                    rowNew("EventID_BSP") = eventbsps(i)

                                End If
                                If dt2event(i) = "Place Market" Then
                                    rowNew("Placed") = dt3event(i)
                                    rowNew("Placed_BSP") = eventbsps(i)

                                Else
                                    ' As in the French loader, any name containing Place Market
                                    ' also fills the place columns, and the last match wins.
                                    If dt2event(i).ToString.Contains("Place Market") Then
                                        rowNew("Placed") = dt3event(i)
                                        rowNew("Placed_BSP") = eventbsps(i)

                                    End If
                                End If


                            End If
                        Next

                        If rowNew("Event") Is DBNull.Value Then
                            eventfinal = "Unknown"
                        Else
                            eventfinal = rowNew("Event")
                        End If
                        ' No Win Market at this time means no row.
                        If rowNew("EventID") Is DBNull.Value Then
                            Continue For
                        End If
                        allraces.Rows.Add(rowNew)

                    Next i1

                End If
            Next

        Catch ex As Exception
            ' Exceptions end the load and are logged. Rows already added stay, and Finally restores
            ' the culture.
            Dim msg As String = ex.Message
            savelog("There was an error loading the RSA markets. The Error was - " & msg)
        Finally
            ' Restores the culture on every path out of the Try, including the early exit above.
            setculturevb.setdefault()
        End Try

    End Sub

End Module
