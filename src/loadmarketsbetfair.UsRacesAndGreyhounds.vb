' Builds the shared globalloadmarkets.allraces table from a two-level event tree read through
' grussconnection.ba.getEvents. Each procedure fetches a root list, finds one named child ("USA",
' "RPGTV", "SIS" or "TRP") and walks its meetings, keeping those that pass the include and exclude
' course lists. For each kept meeting it reads the markets, groups them by start time and fills
' one candidate row per time. A row is added only if it passes the profile's event and distance
' filters. The culture is switched with setculturevb.setoriginal before fetching and restored with
' setdefault in every Finally, and errors go to logging.savelog rather than to the caller.
Imports BettingAssistantCom.Application

Partial Module loadmarketsbetfair

    ''' <summary>
    ''' Appends USA races to globalloadmarkets.allraces without clearing it first, so calling it
    ''' twice adds the same rows twice.
    ''' </summary>
    Public Sub loadUSRacesbetfair()
        Dim usacourses As String = ""
        Dim usacoursesx As String = ""

        ' Each profile list is converted and then, if the conversion gives anything, the raw list
        ' is appended after it, so a meeting name can match either form. If the conversion returns
        ' "", the string stays "" and the raw list is not used at all.
        usacourses = globalloadmarkets.convertUSAtoNEWbetfair(profilesettings1.usacourselist)
        usacoursesx = globalloadmarkets.convertUSAtoNEWbetfair(profilesettings1.usacourselistx)

        ' Example: a converted list "A,B" and a raw list "X" give "A,B,X".
        If usacourses <> "" Then
            usacourses = usacourses + "," + profilesettings1.usacourselist
        End If

        If usacoursesx <> "" Then
            usacoursesx = usacoursesx + "," + profilesettings1.usacourselistx
        End If

        Try
            ' The culture switch comes before any getEvents call so that start times and names are
            ' read under it; the Finally below switches back on every exit path, including
            ' exceptions.
            setculturevb.setoriginal()

            Dim cs As Object()
            Dim es As Object()
            Dim ds As Object()

            ' Scans the root list for the first child named exactly "USA" and keeps only its
            ' meetings; later children are never looked at.
            cs = grussconnection.ba.getEvents(7)
            Dim y As BfEvent
            Dim z As BfEvent

            For Each y In cs
                If y.eventName = "USA" Then
                    es = grussconnection.ba.getEvents(y.eventId)

                    Exit For
                End If
            Next

            ' es stays Nothing when no child matched. If cs itself is Nothing, the For Each above
            ' throws instead, and the outer Catch logs it. The Finally also runs after this Exit
            ' Sub.
            If es Is Nothing Then
                setculturevb.setdefault()
                Exit Sub
            End If

            For Each y In es

                Dim sportname As System.String = Nothing
                Try
                    Dim sp() As String

                    ' The course label is the first space-separated word of the meeting name, for
                    ' example "Belmont" from "Belmont (US) 5th Jan". A name that starts with a
                    ' space gives "", and a Nothing name throws into the Catch, which also gives
                    ' "".
                    sp = y.eventName.Split(" ")

                    If sp(0) = "" Or sp(0) Is Nothing Then
                        sportname = ""
                    Else
                        sportname = sp(0)
                    End If

                Catch
                    sportname = ""
                End Try

                ' InStr returns the 1-based position, or 0 when "US" is absent, and any non-zero
                ' position counts as True, so only meetings whose name contains "US" are
                ' processed.
                If InStr(y.eventName, "US") Then
                    ' A meeting must match the include list. Continue For here moves on to the
                    ' next meeting, not the next market.
                    If globalloadmarkets.checkcoursedets(y.eventName, usacourses) = True Then
                    Else
                        Continue For
                    End If

                    ' The exclude list is checked after the include list, so a meeting on both
                    ' lists is skipped.
                    If globalloadmarkets.checkcoursedets(y.eventName, usacoursesx) = True Then
                        Continue For
                    End If

                    ' This fetch and the array filling below sit outside the inner Try. An
                    ' exception here, such as ds being Nothing, ends the whole meeting loop, and
                    ' the outer Catch logs it.
                    ds = grussconnection.ba.getEvents(y.eventId)
                    ' The arrays are sized from the market count. With zero markets asize is -1,
                    ' which gives empty arrays, and no rows are built.
                    Dim asize As Integer = ds.Length - 1
                    Dim rdate(asize) As Date
                    Dim rcs(asize) As String
                    Dim reventnamelist(asize) As String
                    Dim reventidlist(asize) As String
                    Dim reventidlist_bsp(asize) As String
                    ' datearray keeps each distinct start time once, in the order first seen.
                    ' ArrayList.Contains compares boxed Date values by value, so equal times are
                    ' not added twice.
                    Dim datearray As New ArrayList


                    Dim cscount As Integer = 0
                    ' The arrays are parallel: index cscount holds the start time, name, id and
                    ' BSP id of the same market.
                    For Each z In ds

                        If datearray.Contains(z.startTime) Then
                        Else
                            datearray.Add(z.startTime)
                        End If

                        rdate(cscount) = z.startTime
                        rcs(cscount) = sportname
                        reventnamelist(cscount) = z.eventName
                        reventidlist(cscount) = z.eventId
                        reventidlist_bsp(cscount) = z.bspMarket
                        cscount = cscount + 1
                    Next

                    Try
                        Dim mo As Integer = 0
                        Dim ka As Integer = 0

                        Dim ks As Integer = datearray.Count - 1

                        ' One candidate row is built for each distinct start time, so all markets
                        ' sharing a time are folded into a single race row.
                        For ka = 0 To ks

                            ' NewRow only creates a row with the table's schema. The row joins the
                            ' table only at Rows.Add, so a skipped row leaves the table unchanged.
                            Dim dr As DataRow = globalloadmarkets.allraces.NewRow

                            dr("Date") = datearray(ka)
                            dr("Course") = sportname
                            Dim showoff As String = "0"
                            Dim pv As String = "0"
                            Dim pt As String = "0"
                            Dim bin As String = ""
                            Dim box As String = ""
                            Dim reven As String = ""

                            ' Every market is compared against the current time slot by exact Date
                            ' equality. Example: markets at 18:05, 18:05 and 18:40 give two slots,
                            ' and the 18:05 slot sees the first two markets.
                            For mo = 0 To rdate.Length - 1
                                If CDate(datearray(ka)) = rdate(mo) Then
                                    ' Any market not found in othermarketlist becomes the row's
                                    ' main event, and a later one in the same slot overwrites an
                                    ' earlier one. These three checks are independent, so one
                                    ' market can set both Event and Placed.
                                    If globalloadmarkets.checkarray(reventnamelist(mo), globalloadmarkets.othermarketlist) = True Then
                                    Else
                                        dr("Event") = reventnamelist(mo)
                                        dr("EventID") = reventidlist(mo)
                                        dr("EventID_BSP") = reventidlist_bsp(mo)
                                    End If


                                    ' A market whose name contains "2 TBP" fills the Placed
                                    ' columns.
                                    If reventnamelist(mo).Contains("2 TBP") Then
                                        dr("Placed") = reventidlist(mo)
                                        dr("Placed_BSP") = reventidlist_bsp(mo)
                                    End If

                                    ' A market whose name contains "3 TBP" is stored in the "4
                                    ' TBP" columns.
                                    If reventnamelist(mo).Contains("3 TBP") Then
                                        dr("4 TBP") = reventidlist(mo)
                                        dr("4 TBP_BSP") = reventidlist_bsp(mo)
                                    End If

                                End If
                            Next

                            ' If only a "3 TBP" market was found, it is moved into Placed and the
                            ' "4 TBP" columns are set to "". Columns never set are still DBNull,
                            ' which is why both checks compare against DBNull.Value.
                            If dr("Placed") Is DBNull.Value And Not dr("4 TBP") Is DBNull.Value Then
                                dr("Placed") = dr("4 TBP")
                                dr("Placed_BSP") = dr("4 TBP_BSP")
                                dr("4 TBP") = ""
                                dr("4 TBP_BSP") = ""
                            End If

                            ' A slot where every market was in othermarketlist has no Event and is
                            ' dropped.
                            If IsDBNull(dr("Event")) = True Then
                            Else
                                Dim rawmarketname As String = dr("Event")

                                ' Inside the time-slot loop, Continue For skips only this slot.
                                ' Later slots of the same meeting are still built.
                                If globalloadmarkets.checkeventdets(rawmarketname, profilesettings1.usahorselist) = True Then
                                Else
                                    Continue For
                                End If

                                If globalloadmarkets.checkeventdets(rawmarketname, profilesettings1.usahorselistx) = True Then
                                    Continue For
                                End If

                                Dim distance As String

                                ' Distances of 1f to 4f are all filed as "5f", so a "3f" race
                                ' matches a "5f" entry in the distance lists. An empty result
                                ' becomes "NK" below, so unknown distances can be listed as "NK".
                                distance = converttodistanceusa(rawmarketname)
                                If distance = "1f" Or distance = "2f" Or distance = "3f" Or distance = "4f" Then
                                    distance = "5f"
                                End If

                                If distance = "" Then
                                    distance = "NK"
                                End If

                                ' The distance must be in the include list and not in the exclude
                                ' list, using the same include-then-exclude order as the course
                                ' and event checks.
                                If globalloadmarkets.checkdistancematch(distance, profilesettings1.usadistancelist) = True Then
                                Else
                                    Continue For
                                End If

                                If globalloadmarkets.checkdistancematch(distance, profilesettings1.usadistancelistx) = True Then
                                    Continue For
                                End If

                                ' The row is added only after it passes all six filters: course in
                                ' and out, event in and out, and distance in and out.
                                globalloadmarkets.allraces.Rows.Add(dr)
                            End If

                        Next
                    Catch ex As Exception

                        ' Errors in one meeting's rows are logged under that meeting's course
                        ' label, and the loop goes on to the next meeting.
                        logging.savelog("There was an error fetching the " + sportname + " markets. The Error was - " + ex.Message)

                    End Try

                End If

            Next

        Catch ex As Exception
            ' Reached for errors outside a single meeting's rows, such as the root fetch or a
            ' failed market fetch. These stop the rest of the USA load.
            logging.savelog("There was an error loading the USA markets. The Error was - " + ex.Message)
        Finally

            ' Restores the default culture whether the procedure finished, returned early or
            ' failed.
            setculturevb.setdefault()

        End Try

    End Sub
    ''' <summary>
    ''' Loads UK greyhound races from the "RPGTV" child of the root list into the shared allraces
    ''' table, tagging each added row with the Sport value "UK Dogs".
    ''' </summary>
    Public Sub loadgreyhoundRaces1betfair()
        Dim sport As String = "UK Dogs"
        Dim courses As String = ""
        Dim coursesx As String = ""

        ' Same list building as the USA procedure: the converted course list comes first, and the
        ' raw list is appended only when the conversion is not "".
        courses = globalloadmarkets.convertdogstoNEWbetfair(profilesettings1.ukdogscourselist)
        coursesx = globalloadmarkets.convertdogstoNEWbetfair(profilesettings1.ukdogscourselistx)

        If courses <> "" Then
            courses = courses + "," + profilesettings1.ukdogscourselist
        End If

        If coursesx <> "" Then
            coursesx = coursesx + "," + profilesettings1.ukdogscourselistx
        End If

        Try
            setculturevb.setoriginal()

            Dim gs As Object()
            Dim js As Object()
            Dim ks As Object()

            ' The root id differs from the USA procedure. Only the first child named exactly
            ' "RPGTV" is used.
            gs = grussconnection.ba.getEvents(4339)
            Dim y As BfEvent
            Dim z As BfEvent

            For Each y In gs
                If y.eventName = "RPGTV" Then
                    js = grussconnection.ba.getEvents(y.eventId)

                    Exit For
                End If
            Next

            ' If no child matched, js is Nothing and the procedure returns, and the Finally still
            ' runs.
            If js Is Nothing Then
                setculturevb.setdefault()
                Exit Sub
            End If

            For Each y In js

                Dim sportname As System.String = Nothing
                Try
                    Dim sp() As String

                    ' The first word of the meeting name becomes the Course value, or "" if the
                    ' name is empty or Nothing.
                    sp = y.eventName.Split(" ")

                    If sp(0) = "" Or sp(0) Is Nothing Then
                        sportname = ""
                    Else
                        sportname = sp(0)
                    End If

                Catch
                    sportname = ""
                End Try

                ' Unlike the USA procedure, there is no "US" name test here. Instead, meetings
                ' whose own name is found in othermarketlist are skipped before any course check.
                If globalloadmarkets.checkarray(y.eventName, globalloadmarkets.othermarketlist) Then
                Else
                    ' The include course list is checked first and then the exclude list. A
                    ' failure moves on to the next meeting.
                    If globalloadmarkets.checkcoursedets(y.eventName, courses) = True Then
                    Else
                        Continue For
                    End If

                    If globalloadmarkets.checkcoursedets(y.eventName, coursesx) = True Then
                        Continue For
                    End If

                    ' Market fetch and array filling are outside the inner Try, so a failure here
                    ' is logged by the outer Catch and ends the RPGTV load.
                    ks = grussconnection.ba.getEvents(y.eventId)
                    Dim asize As Integer = ks.Length - 1
                    Dim rdate(asize) As Date
                    Dim rcs(asize) As String
                    Dim reventnamelist(asize) As String
                    Dim reventidlist(asize) As String
                    Dim reventidlist_bsp(asize) As String
                    Dim datearray As New ArrayList


                    ' Fills the parallel per-market arrays and the list of distinct start times,
                    ' just as the USA procedure does.
                    Dim cscount As Integer = 0
                    For Each z In ks

                        If datearray.Contains(z.startTime) Then
                        Else
                            datearray.Add(z.startTime)
                        End If

                        rdate(cscount) = z.startTime
                        rcs(cscount) = sportname
                        reventnamelist(cscount) = z.eventName
                        reventidlist(cscount) = z.eventId
                        reventidlist_bsp(cscount) = z.bspMarket
                        cscount = cscount + 1
                    Next

                    Try
                        Dim mo As Integer = 0
                        Dim ka As Integer = 0

                        Dim ms As Integer = datearray.Count - 1

                        ' ms is the last index of the distinct start times, and each time yields
                        ' one candidate row.
                        For ka = 0 To ms

                            Dim dr As DataRow = globalloadmarkets.allraces.NewRow

                            dr("Date") = datearray(ka)
                            dr("Course") = sportname
                            Dim showoff As String = "0"
                            Dim pv As String = "0"
                            Dim pt As String = "0"
                            Dim bin As String = ""
                            Dim box As String = ""
                            Dim reven As String = ""

                            ' Markets are matched to the slot by exact start time. The last market
                            ' not in othermarketlist sets Event, EventID, EventID_BSP and Sport.
                            For mo = 0 To rdate.Length - 1
                                If CDate(datearray(ka)) = rdate(mo) Then
                                    If globalloadmarkets.checkarray(reventnamelist(mo), globalloadmarkets.othermarketlist) = True Then
                                    Else
                                        ' Sport is written only together with Event, so a row with
                                        ' no Event never gets a Sport value; it is dropped anyway.
                                        dr("Event") = reventnamelist(mo)
                                        dr("EventID") = reventidlist(mo)
                                        dr("EventID_BSP") = reventidlist_bsp(mo)
                                        dr("Sport") = sport
                                    End If

                                    ' Greyhound place markets are recognised by "To Be Placed"
                                    ' rather than "2 TBP", and there is no step afterwards that
                                    ' moves "4 TBP" into Placed.
                                    If reventnamelist(mo).Contains("To Be Placed") Then
                                        dr("Placed") = reventidlist(mo)
                                        dr("Placed_BSP") = reventidlist_bsp(mo)
                                    End If

                                    If reventnamelist(mo).Contains("3 TBP") Then
                                        dr("4 TBP") = reventidlist(mo)
                                        dr("4 TBP_BSP") = reventidlist_bsp(mo)
                                    End If

                                End If
                            Next

                            ' Rows without a main event are discarded. Otherwise the event include
                            ' and exclude lists decide, and Continue For skips only this time
                            ' slot.
                            If IsDBNull(dr("Event")) = True Then
                            Else
                                Dim rawmarketname As String = dr("Event")

                                If globalloadmarkets.checkeventdets(rawmarketname, profilesettings1.ukdogslist) = True Then
                                Else
                                    Continue For
                                End If

                                If globalloadmarkets.checkeventdets(rawmarketname, profilesettings1.ukdogslistx) = True Then
                                    Continue For
                                End If

                                Dim distance As String

                                ' Greyhound distances are not remapped; only an empty result is
                                ' replaced, and it becomes "NK".
                                distance = converttodistanceukdogs(rawmarketname)

                                If distance = "" Then
                                    distance = "NK"
                                End If

                                ' The distance check here uses checkdistancematchaus rather than
                                ' checkdistancematch, against the ukdogs include list and then the
                                ' exclude list.
                                If globalloadmarkets.checkdistancematchaus(distance, profilesettings1.ukdogsdistancelist) = True Then
                                Else
                                    Continue For
                                End If

                                If globalloadmarkets.checkdistancematchaus(distance, profilesettings1.ukdogsdistancelistx) = True Then
                                    Continue For
                                End If

                                ' The row joins the shared table only after passing every filter.
                                globalloadmarkets.allraces.Rows.Add(dr)
                            End If

                        Next
                    Catch ex As Exception

                        ' Logs failures in one meeting's rows and continues with the next meeting.
                        logging.savelog("There was an error fetching the " + sportname + " markets. The Error was - " + ex.Message)

                    End Try

                End If

            Next

        Catch ex As Exception
            ' Catches failures in the root fetch, the meeting loop or a market fetch for the RPGTV
            ' tree.
            logging.savelog("There was an error loading the RPGTV greyhound markets. The Error was - " + ex.Message)
        Finally

            ' Restores the default culture on every exit.
            setculturevb.setdefault()

        End Try
    End Sub

    ''' <summary>
    ''' Matches loadgreyhoundRaces1betfair step for step but reads the "SIS" child, so its rows are
    ''' added to the same table as the RPGTV rows.
    ''' </summary>
    Public Sub loadgreyhoundRaces2betfair()
        Dim sport As String = "UK Dogs"
        Dim courses As String = ""
        Dim coursesx As String = ""

        courses = globalloadmarkets.convertdogstoNEWbetfair(profilesettings1.ukdogscourselist)
        coursesx = globalloadmarkets.convertdogstoNEWbetfair(profilesettings1.ukdogscourselistx)

        If courses <> "" Then
            courses = courses + "," + profilesettings1.ukdogscourselist
        End If

        If coursesx <> "" Then
            coursesx = coursesx + "," + profilesettings1.ukdogscourselistx
        End If

        Try
            setculturevb.setoriginal()

            Dim gs As Object()
            Dim js As Object()
            Dim ks As Object()

            gs = grussconnection.ba.getEvents(4339)
            Dim y As BfEvent
            Dim z As BfEvent

            For Each y In gs
                ' Only the first root child named exactly "SIS" is expanded.
                If y.eventName = "SIS" Then
                    js = grussconnection.ba.getEvents(y.eventId)

                    Exit For
                End If
            Next

            ' With no "SIS" child, nothing is added. Finally still restores the culture.
            If js Is Nothing Then
                setculturevb.setdefault()
                Exit Sub
            End If

            For Each y In js

                Dim sportname As System.String = Nothing
                Try
                    Dim sp() As String

                    sp = y.eventName.Split(" ")

                    If sp(0) = "" Or sp(0) Is Nothing Then
                        sportname = ""
                    Else
                        sportname = sp(0)
                    End If

                Catch
                    sportname = ""
                End Try

                ' Meetings listed in othermarketlist are skipped. The rest must then pass the
                ' include course list and fail the exclude list.
                If globalloadmarkets.checkarray(y.eventName, globalloadmarkets.othermarketlist) Then
                Else
                    If globalloadmarkets.checkcoursedets(y.eventName, courses) = True Then
                    Else
                        Continue For
                    End If

                    If globalloadmarkets.checkcoursedets(y.eventName, coursesx) = True Then
                        Continue For
                    End If

                    ' A failed market fetch here is outside the inner Try and ends the SIS load
                    ' through the outer Catch.
                    ks = grussconnection.ba.getEvents(y.eventId)
                    Dim asize As Integer = ks.Length - 1
                    Dim rdate(asize) As Date
                    Dim rcs(asize) As String
                    Dim reventnamelist(asize) As String
                    Dim reventidlist(asize) As String
                    Dim reventidlist_bsp(asize) As String
                    Dim datearray As New ArrayList


                    Dim cscount As Integer = 0
                    For Each z In ks

                        ' Collects distinct start times in first-seen order, alongside the
                        ' per-market arrays.
                        If datearray.Contains(z.startTime) Then
                        Else
                            datearray.Add(z.startTime)
                        End If

                        rdate(cscount) = z.startTime
                        rcs(cscount) = sportname
                        reventnamelist(cscount) = z.eventName
                        reventidlist(cscount) = z.eventId
                        reventidlist_bsp(cscount) = z.bspMarket
                        cscount = cscount + 1
                    Next

                    Try
                        Dim mo As Integer = 0
                        Dim ka As Integer = 0

                        Dim ms As Integer = datearray.Count - 1

                        ' Builds one row per distinct start time, folding in the markets that
                        ' share it.
                        For ka = 0 To ms

                            Dim dr As DataRow = globalloadmarkets.allraces.NewRow

                            dr("Date") = datearray(ka)
                            dr("Course") = sportname
                            Dim showoff As String = "0"
                            Dim pv As String = "0"
                            Dim pt As String = "0"
                            Dim bin As String = ""
                            Dim box As String = ""
                            Dim reven As String = ""

                            For mo = 0 To rdate.Length - 1
                                ' Exact Date equality decides which markets feed this row. The
                                ' last market not in othermarketlist sets Event and Sport.
                                If CDate(datearray(ka)) = rdate(mo) Then
                                    If globalloadmarkets.checkarray(reventnamelist(mo), globalloadmarkets.othermarketlist) = True Then
                                    Else
                                        dr("Event") = reventnamelist(mo)
                                        dr("EventID") = reventidlist(mo)
                                        dr("EventID_BSP") = reventidlist_bsp(mo)
                                        dr("Sport") = sport
                                    End If

                                    ' Place markets are found by "To Be Placed", and "3 TBP"
                                    ' markets fill the "4 TBP" columns.
                                    If reventnamelist(mo).Contains("To Be Placed") Then
                                        dr("Placed") = reventidlist(mo)
                                        dr("Placed_BSP") = reventidlist_bsp(mo)
                                    End If

                                    If reventnamelist(mo).Contains("3 TBP") Then
                                        dr("4 TBP") = reventidlist(mo)
                                        dr("4 TBP_BSP") = reventidlist_bsp(mo)
                                    End If

                                End If
                            Next

                            ' Slots with no main event are dropped, and the event filters then
                            ' skip only the current slot.
                            If IsDBNull(dr("Event")) = True Then
                            Else
                                Dim rawmarketname As String = dr("Event")

                                If globalloadmarkets.checkeventdets(rawmarketname, profilesettings1.ukdogslist) = True Then
                                Else
                                    Continue For
                                End If

                                If globalloadmarkets.checkeventdets(rawmarketname, profilesettings1.ukdogslistx) = True Then
                                    Continue For
                                End If

                                Dim distance As String

                                ' The greyhound distance is used as returned, with "" replaced by
                                ' "NK" so that it can be listed in the distance filters.
                                distance = converttodistanceukdogs(rawmarketname)

                                If distance = "" Then
                                    distance = "NK"
                                End If

                                ' The distance must be in the ukdogs include list and not in the
                                ' exclude list.
                                If globalloadmarkets.checkdistancematchaus(distance, profilesettings1.ukdogsdistancelist) = True Then
                                Else
                                    Continue For
                                End If

                                If globalloadmarkets.checkdistancematchaus(distance, profilesettings1.ukdogsdistancelistx) = True Then
                                    Continue For
                                End If

                                ' Adds the row that passed the filters to the shared allraces
                                ' table.
                                globalloadmarkets.allraces.Rows.Add(dr)
                            End If

                        Next
                    Catch ex As Exception

                        ' One meeting's failure is logged with its course label, and processing
                        ' moves to the next meeting.
                        logging.savelog("There was an error fetching the " + sportname + " markets. The Error was - " + ex.Message)

                    End Try

                End If

            Next

        Catch ex As Exception
            ' Logs errors that stopped the SIS load as a whole.
            logging.savelog("There was an error loading the SIS greyhound markets. The Error was - " + ex.Message)
        Finally

            ' Restores the default culture whatever happened above.
            setculturevb.setdefault()

        End Try

    End Sub

    ''' <summary>
    ''' Matches the other two greyhound procedures but reads the "TRP" child. It appends to the same
    ''' allraces table, so rows for one race time can appear again if it also exists under another
    ''' child.
    ''' </summary>
    Public Sub loadgreyhoundRaces3betfair()
        Dim sport As String = "UK Dogs"
        Dim courses As String = ""
        Dim coursesx As String = ""

        courses = globalloadmarkets.convertdogstoNEWbetfair(profilesettings1.ukdogscourselist)
        coursesx = globalloadmarkets.convertdogstoNEWbetfair(profilesettings1.ukdogscourselistx)

        If courses <> "" Then
            courses = courses + "," + profilesettings1.ukdogscourselist
        End If

        If coursesx <> "" Then
            coursesx = coursesx + "," + profilesettings1.ukdogscourselistx
        End If

        Try
            setculturevb.setoriginal()

            Dim gs As Object()
            Dim js As Object()
            Dim ks As Object()

            gs = grussconnection.ba.getEvents(4339)
            Dim y As BfEvent
            Dim z As BfEvent

            For Each y In gs
                ' Only the first root child named exactly "TRP" is expanded.
                If y.eventName = "TRP" Then
                    js = grussconnection.ba.getEvents(y.eventId)

                    Exit For
                End If
            Next

            ' Returns without adding rows when no "TRP" child exists. The Finally still runs.
            If js Is Nothing Then
                setculturevb.setdefault()
                Exit Sub
            End If

            For Each y In js

                Dim sportname As System.String = Nothing
                Try
                    Dim sp() As String

                    sp = y.eventName.Split(" ")

                    If sp(0) = "" Or sp(0) Is Nothing Then
                        sportname = ""
                    Else
                        sportname = sp(0)
                    End If

                Catch
                    sportname = ""
                End Try

                ' Meeting-level filtering: othermarketlist first, then the include course list,
                ' then the exclude course list.
                If globalloadmarkets.checkarray(y.eventName, globalloadmarkets.othermarketlist) Then
                Else
                    If globalloadmarkets.checkcoursedets(y.eventName, courses) = True Then
                    Else
                        Continue For
                    End If

                    If globalloadmarkets.checkcoursedets(y.eventName, coursesx) = True Then
                        Continue For
                    End If

                    ' Market fetch and array filling happen before the inner Try, so errors here
                    ' end the TRP load.
                    ks = grussconnection.ba.getEvents(y.eventId)
                    Dim asize As Integer = ks.Length - 1
                    Dim rdate(asize) As Date
                    Dim rcs(asize) As String
                    Dim reventnamelist(asize) As String
                    Dim reventidlist(asize) As String
                    Dim reventidlist_bsp(asize) As String
                    Dim datearray As New ArrayList


                    Dim cscount As Integer = 0
                    ' Records each market's start time, name, id and BSP id at the same index, and
                    ' keeps the distinct times.
                    For Each z In ks

                        If datearray.Contains(z.startTime) Then
                        Else
                            datearray.Add(z.startTime)
                        End If

                        rdate(cscount) = z.startTime
                        rcs(cscount) = sportname
                        reventnamelist(cscount) = z.eventName
                        reventidlist(cscount) = z.eventId
                        reventidlist_bsp(cscount) = z.bspMarket
                        cscount = cscount + 1
                    Next

                    Try
                        Dim mo As Integer = 0
                        Dim ka As Integer = 0

                        Dim ms As Integer = datearray.Count - 1

                        ' Each distinct start time becomes one candidate race row.
                        For ka = 0 To ms

                            Dim dr As DataRow = globalloadmarkets.allraces.NewRow

                            dr("Date") = datearray(ka)
                            dr("Course") = sportname
                            Dim showoff As String = "0"
                            Dim pv As String = "0"
                            Dim pt As String = "0"
                            Dim bin As String = ""
                            Dim box As String = ""
                            Dim reven As String = ""

                            For mo = 0 To rdate.Length - 1
                                ' Markets with exactly this start time update the row. A later
                                ' qualifying market overwrites Event and Sport set by an earlier
                                ' one.
                                If CDate(datearray(ka)) = rdate(mo) Then
                                    If globalloadmarkets.checkarray(reventnamelist(mo), globalloadmarkets.othermarketlist) = True Then
                                    Else
                                        dr("Event") = reventnamelist(mo)
                                        dr("EventID") = reventidlist(mo)
                                        dr("EventID_BSP") = reventidlist_bsp(mo)
                                        dr("Sport") = sport
                                    End If

                                    ' Fills Placed from a "To Be Placed" market and "4 TBP" from a
                                    ' "3 TBP" market. Neither is moved into the other.
                                    If reventnamelist(mo).Contains("To Be Placed") Then
                                        dr("Placed") = reventidlist(mo)
                                        dr("Placed_BSP") = reventidlist_bsp(mo)
                                    End If

                                    If reventnamelist(mo).Contains("3 TBP") Then
                                        dr("4 TBP") = reventidlist(mo)
                                        dr("4 TBP_BSP") = reventidlist_bsp(mo)
                                    End If

                                End If
                            Next

                            ' Rows with no main event are dropped. Failing an event filter skips
                            ' to the next time slot.
                            If IsDBNull(dr("Event")) = True Then
                            Else
                                Dim rawmarketname As String = dr("Event")

                                If globalloadmarkets.checkeventdets(rawmarketname, profilesettings1.ukdogslist) = True Then
                                Else
                                    Continue For
                                End If

                                If globalloadmarkets.checkeventdets(rawmarketname, profilesettings1.ukdogslistx) = True Then
                                    Continue For
                                End If

                                Dim distance As String

                                ' An empty distance becomes "NK". No other remapping is applied to
                                ' greyhound distances.
                                distance = converttodistanceukdogs(rawmarketname)

                                If distance = "" Then
                                    distance = "NK"
                                End If

                                ' Uses the same checkdistancematchaus include-then-exclude test as
                                ' the other greyhound procedures.
                                If globalloadmarkets.checkdistancematchaus(distance, profilesettings1.ukdogsdistancelist) = True Then
                                Else
                                    Continue For
                                End If

                                If globalloadmarkets.checkdistancematchaus(distance, profilesettings1.ukdogsdistancelistx) = True Then
                                    Continue For
                                End If

                                ' Only rows that pass every filter reach the shared table.
                                globalloadmarkets.allraces.Rows.Add(dr)
                            End If

                        Next
                    Catch ex As Exception

                        ' Logs the error for this meeting and continues with the next.
                        logging.savelog("There was an error fetching the " + sportname + " markets. The Error was - " + ex.Message)

                    End Try

                End If

            Next

        Catch ex As Exception
            ' Logs errors that stopped the TRP load as a whole.
            logging.savelog("There was an error loading the TRP greyhound markets. The Error was - " + ex.Message)
        Finally

            ' Restores the default culture on every exit path.
            setculturevb.setdefault()

        End Try

    End Sub
End Module
