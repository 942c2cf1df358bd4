' Builds rows in the shared allraces table from race listings fetched through ba.getEvents, with
' one loader each for the "UAE", "SIN", "SWE" and "AUS" groups. Each loader fetches a top-level
' list, finds the first entry with the exact group name and fetches its courses. For each course
' it accepts, it fetches the course's markets and groups them by start time, writing one row per
' distinct time. The first three loaders share the same row-building code and differ only in group
' name and course filter. The AUS loader adds course, event-name and distance filters from
' profilesettings1 and fills "4 TBP" straight from "3 TBP" markets. Every loader calls setoriginal
' before its work and reaches setdefault through its Finally block.
Imports BettingAssistantCom.Application
Imports Newtonsoft.Json
Imports System.IO.Ports
Imports System.Security.Permissions
Imports Microsoft.AspNet.SignalR.Client
Imports Microsoft
Imports System.Security.Cryptography
Imports System.Text.Encoding

Partial Module loadmarketsbetfair
    ''' <summary>
    ''' Adds one allraces row per distinct start time at each UAE course matched by uaecourses, with
    ''' win, place and place-count market ids and their BSP ids. All errors are logged rather than
    ''' thrown, and setdefault always runs on the way out.
    ''' </summary>
    Public Sub loaduaeRacesbetfair()
        Try
            ' setoriginal is called before any fetch, and the Finally block below pairs it with
            ' setdefault on every exit, including a caught exception.
            Call setoriginal()


            Dim events As Object() = Nothing
            Dim eventsx As Object() = Nothing
            Dim markets As Object() = Nothing

            ' Each entry is handled as a BfEvent by the For Each below, so an element of any other
            ' type throws InvalidCastException, which the outer Catch logs.
            events = ba.getEvents(7)

            Dim avEvent As BfEvent


            For Each avEvent In events

                ' The comparison is exact and case-sensitive, and Exit For keeps only the first
                ' entry named "UAE". If no entry matches, eventsx stays Nothing.
                If avEvent.eventName = "UAE" Then
                    eventsx = ba.getEvents(avEvent.eventId)


                    Exit For
                End If

            Next


            ' Exit Sub inside a Try still passes through Finally, so on this path setdefault runs
            ' twice: once here and once in Finally.
            If eventsx Is Nothing Then
                Call setdefault()
                Exit Sub
            End If


            For Each avEvent In eventsx

                Dim coursename As String = Nothing

                Try

                    ' The course name is the first space-separated word of the event name, so
                    ' "Alpha 12th" gives "Alpha". A leading space gives an empty first token and
                    ' so "". A Nothing name makes Split throw, and the Catch also gives "".
                    Dim evvent As String() = avEvent.eventName.Split(" ")

                    If evvent(0) = "" Or evvent(0) Is Nothing Then
                        coursename = ""
                    Else
                        coursename = evvent(0)
                    End If
                Catch
                    coursename = ""
                End Try


                ' Only courses that checkarray matches against uaecourses get their markets
                ' fetched. The others are passed over without a call.
                If checkarray(avEvent.eventName, uaecourses) Then
                    ' This call sits outside the inner Try. If it throws or returns Nothing, the
                    ' outer Catch logs the error and ends the whole sub, so later courses are
                    ' skipped. An empty result gives total = -1, zero-length arrays and no rows.
                    markets = ba.getEvents(avEvent.eventId)
                    ' The five arrays are parallel: index i in each describes the same market, in
                    ' the order getEvents returned them.
                    Dim total As Integer = markets.Length - 1

                    Dim ssst(total) As DateTime
                    Dim tsst(total) As String
                    Dim thddst(total) As String
                    Dim frd(total) As String
                    Dim bspmarket(total) As String

                    Dim aList As ArrayList = New ArrayList()

                    Dim iewr As Integer = 0
                    ' Each market's fields are copied to the arrays at index iewr. aList keeps
                    ' each distinct start time once, in first-seen order, because
                    ' ArrayList.Contains compares the boxed DateTime values by Equals. Markets at
                    ' 18:00, 18:00 and 18:30 give two aList entries and so two rows.
                    For Each market As BfEvent In markets

                        If aList.Contains(market.startTime) Then
                        Else
                            aList.Add(market.startTime)
                        End If
                        ssst(iewr) = market.startTime
                        tsst(iewr) = coursename
                        thddst(iewr) = market.eventName
                        frd(iewr) = market.eventId
                        bspmarket(iewr) = market.bspMarket
                        iewr = iewr + 1

                    Next

                    ' A failure while building this course's rows is logged with the course name,
                    ' and the outer loop moves on to the next course. Rows already added for
                    ' earlier start times of the course stay in allraces.
                    Try
                        Dim iiii As Integer = 0
                        Dim z As Integer = 0


                        ' One row is built for each distinct start time, and it collects every
                        ' market that shares that time.
                        For z = 0 To aList.Count - 1

                            Dim objNewRow As DataRow
                            objNewRow = allraces.NewRow

                            objNewRow.Item("Date") = aList(z)
                            objNewRow.Item("Course") = coursename

                            ' These hold the id and BSP id of the most recently matched "3 TBP",
                            ' "4 TBP" and "5 TBP" markets. "0" means none has been seen. They are
                            ' reset for every row.
                            Dim three = "0"
                            Dim four = "0"
                            Dim five = "0"

                            Dim tb3bspmarket As String = ""
                            Dim tb4bspmarket As String = ""
                            Dim tb5bspmarket As String = ""

                            ' Every market of the course is scanned, and only those whose start
                            ' time equals this row's time change the row or the three/four/five
                            ' holders.
                            For iiii = 0 To ssst.Length - 1
                                If CDate(aList(z)) = ssst(iiii) Then

                                    ' A market that checkarray matches against othermarketlist
                                    ' never sets Event. Among the rest, the last one scanned
                                    ' overwrites Event, EventID and EventID_BSP. If all markets at
                                    ' this time match othermarketlist, these columns stay as
                                    ' NewRow left them.
                                    If checkarray(thddst(iiii), othermarketlist) Then
                                    Else
                                        objNewRow.Item("Event") = thddst(iiii)
                                        objNewRow.Item("EventID") = frd(iiii)
                                        objNewRow.Item("EventID_BSP") = bspmarket(iiii)

                                    End If
                                    ' These are case-sensitive substring tests and are not
                                    ' exclusive, so one market name can set several columns.
                                    If thddst(iiii).Contains("To Be Placed") Then
                                        objNewRow.Item("Placed") = frd(iiii)
                                        objNewRow.Item("Placed_BSP") = bspmarket(iiii)
                                    End If
                                    If thddst(iiii).Contains("3 TBP") Then
                                        three = frd(iiii)
                                        tb3bspmarket = bspmarket(iiii)
                                    End If
                                    If thddst(iiii).Contains("4 TBP") Then
                                        four = frd(iiii)
                                        tb4bspmarket = bspmarket(iiii)
                                    End If
                                    If thddst(iiii).Contains("5 TBP") Then
                                        five = frd(iiii)
                                        tb5bspmarket = bspmarket(iiii)
                                    End If

                                End If


                                ' This block runs after every scanned market, matched or not, so
                                ' "4 TBP" is rewritten on each pass and the last pass decides the
                                ' value. CInt is only used to test against zero, and an id that
                                ' cannot convert throws into the inner Catch.
                                If CInt(five) <> 0 Then
                                    ' With five set and four unset, five is used. With five and
                                    ' four both set, three wins if set, and four otherwise.
                                    If CInt(four) = 0 Then
                                        objNewRow.Item("4 TBP") = five
                                        objNewRow.Item("4 TBP_BSP") = tb5bspmarket
                                    Else
                                        If CInt(three) <> 0 Then
                                            objNewRow.Item("4 TBP") = three
                                            objNewRow.Item("4 TBP_BSP") = tb3bspmarket
                                        Else
                                            If CInt(four) <> 0 Then
                                                objNewRow.Item("4 TBP") = four
                                                objNewRow.Item("4 TBP_BSP") = tb4bspmarket
                                            Else
                                                objNewRow.Item("4 TBP") = five
                                                objNewRow.Item("4 TBP_BSP") = tb5bspmarket
                                            End If

                                        End If

                                    End If
                                Else
                                    ' With no five, three wins if set, then four. If neither is
                                    ' set, five's "0" is stored together with an empty BSP id.
                                    If CInt(three) <> 0 Then
                                        objNewRow.Item("4 TBP") = three
                                        objNewRow.Item("4 TBP_BSP") = tb3bspmarket
                                    Else
                                        If CInt(four) <> 0 Then
                                            objNewRow.Item("4 TBP") = four
                                            objNewRow.Item("4 TBP_BSP") = tb4bspmarket
                                        Else
                                            objNewRow.Item("4 TBP") = five
                                            objNewRow.Item("4 TBP_BSP") = tb5bspmarket
                                        End If


                                    End If

                                End If


                            Next

                            ' The row is added only after the full scan, so a failure during the
                            ' scan leaves it out of allraces.
                            allraces.Rows.Add(objNewRow)


                        Next
                    Catch ex As Exception
                        savelog("There was an error fetching the " & coursename & " markets. The Error was - " & ex.Message)
                    End Try


                End If

            Next


        Catch ex As Exception
            ' Anything that escapes the inner Try ends the whole load, so the remaining courses
            ' are skipped. This includes a failed top-level or course fetch.
            savelog("There was an error loading the UAE markets. The Error was - " & ex.Message)
        Finally
            Call setdefault()
        End Try
    End Sub

    ''' <summary>
    ''' Works like loaduaeRacesbetfair, but takes the first top-level entry named exactly "SIN" and
    ''' accepts only courses that checkarray matches against sincourses.
    ''' </summary>
    Public Sub loadsinRacesbetfair()

        Try
            Call setoriginal()


            Dim events As Object() = Nothing
            Dim eventsx As Object() = Nothing
            Dim markets As Object() = Nothing

            ' The top-level list comes from the same getEvents(7) call as the UAE and SWE loaders.
            ' Only the name matched below differs.
            events = ba.getEvents(7)

            Dim avEvent As BfEvent


            For Each avEvent In events

                If avEvent.eventName = "SIN" Then
                    eventsx = ba.getEvents(avEvent.eventId)


                    Exit For
                End If

            Next


            ' As in the UAE loader, this early exit runs setdefault here and again in Finally.
            If eventsx Is Nothing Then
                Call setdefault()
                Exit Sub
            End If


            For Each avEvent In eventsx

                Dim coursename As String = Nothing

                Try

                    Dim evvent As String() = avEvent.eventName.Split(" ")

                    If evvent(0) = "" Or evvent(0) Is Nothing Then
                        coursename = ""
                    Else
                        coursename = evvent(0)
                    End If
                Catch
                    coursename = ""
                End Try


                ' A course rejected by sincourses costs no market fetch. An accepted one goes
                ' through the same grouping and row building as in the UAE loader.
                If checkarray(avEvent.eventName, sincourses) Then
                    markets = ba.getEvents(avEvent.eventId)
                    Dim total As Integer = markets.Length - 1

                    Dim ssst(total) As DateTime
                    Dim tsst(total) As String
                    Dim thddst(total) As String
                    Dim frd(total) As String
                    Dim bspmarket(total) As String

                    Dim aList As ArrayList = New ArrayList()

                    Dim iewr As Integer = 0
                    For Each market As BfEvent In markets

                        ' Duplicate start times are dropped from aList but not from ssst, so the
                        ' scan below still sees every market.
                        If aList.Contains(market.startTime) Then
                        Else
                            aList.Add(market.startTime)
                        End If
                        ssst(iewr) = market.startTime
                        tsst(iewr) = coursename
                        thddst(iewr) = market.eventName
                        frd(iewr) = market.eventId
                        bspmarket(iewr) = market.bspMarket
                        iewr = iewr + 1

                    Next

                    Try
                        Dim iiii As Integer = 0
                        Dim z As Integer = 0


                        For z = 0 To aList.Count - 1

                            Dim objNewRow As DataRow
                            objNewRow = allraces.NewRow

                            ' Date receives the boxed DateTime stored in aList. CDate below
                            ' unboxes it for the comparison with ssst.
                            objNewRow.Item("Date") = aList(z)
                            objNewRow.Item("Course") = coursename

                            Dim three = "0"
                            Dim four = "0"
                            Dim five = "0"

                            Dim tb3bspmarket As String = ""
                            Dim tb4bspmarket As String = ""
                            Dim tb5bspmarket As String = ""

                            For iiii = 0 To ssst.Length - 1
                                If CDate(aList(z)) = ssst(iiii) Then

                                    ' Event, EventID and EventID_BSP come from the last matched
                                    ' market that othermarketlist does not match.
                                    If checkarray(thddst(iiii), othermarketlist) Then
                                    Else
                                        objNewRow.Item("Event") = thddst(iiii)
                                        objNewRow.Item("EventID") = frd(iiii)
                                        objNewRow.Item("EventID_BSP") = bspmarket(iiii)

                                    End If
                                    If thddst(iiii).Contains("To Be Placed") Then
                                        objNewRow.Item("Placed") = frd(iiii)
                                        objNewRow.Item("Placed_BSP") = bspmarket(iiii)
                                    End If
                                    If thddst(iiii).Contains("3 TBP") Then
                                        three = frd(iiii)
                                        tb3bspmarket = bspmarket(iiii)
                                    End If
                                    If thddst(iiii).Contains("4 TBP") Then
                                        four = frd(iiii)
                                        tb4bspmarket = bspmarket(iiii)
                                    End If
                                    If thddst(iiii).Contains("5 TBP") Then
                                        five = frd(iiii)
                                        tb5bspmarket = bspmarket(iiii)
                                    End If

                                End If


                                ' The same fallback order applies: five is used when four is
                                ' unset, otherwise three, then four, then "0" when nothing was
                                ' found.
                                If CInt(five) <> 0 Then
                                    If CInt(four) = 0 Then
                                        objNewRow.Item("4 TBP") = five
                                        objNewRow.Item("4 TBP_BSP") = tb5bspmarket
                                    Else
                                        If CInt(three) <> 0 Then
                                            objNewRow.Item("4 TBP") = three
                                            objNewRow.Item("4 TBP_BSP") = tb3bspmarket
                                        Else
                                            If CInt(four) <> 0 Then
                                                objNewRow.Item("4 TBP") = four
                                                objNewRow.Item("4 TBP_BSP") = tb4bspmarket
                                            Else
                                                objNewRow.Item("4 TBP") = five
                                                objNewRow.Item("4 TBP_BSP") = tb5bspmarket
                                            End If

                                        End If

                                    End If
                                Else
                                    If CInt(three) <> 0 Then
                                        objNewRow.Item("4 TBP") = three
                                        objNewRow.Item("4 TBP_BSP") = tb3bspmarket
                                    Else
                                        If CInt(four) <> 0 Then
                                            objNewRow.Item("4 TBP") = four
                                            objNewRow.Item("4 TBP_BSP") = tb4bspmarket
                                        Else
                                            objNewRow.Item("4 TBP") = five
                                            objNewRow.Item("4 TBP_BSP") = tb5bspmarket
                                        End If


                                    End If

                                End If


                            Next

                            ' Each row's Course is the course name of the parent course entry, not
                            ' of the individual market.
                            allraces.Rows.Add(objNewRow)


                        Next
                    Catch ex As Exception
                        ' Logged per course, so a failure here leaves later SIN courses to be
                        ' loaded.
                        savelog("There was an error fetching the " & coursename & " markets. The Error was - " & ex.Message)
                    End Try


                End If

            Next


        Catch ex As Exception
            ' Reached when the top-level fetch, a course's market fetch or a cast fails outside
            ' the inner Try. Finally still runs setdefault.
            savelog("There was an error loading the SIN markets. The Error was - " & ex.Message)
        Finally
            Call setdefault()
        End Try

    End Sub

    ''' <summary>
    ''' Works like the UAE and SIN loaders for the first top-level entry named exactly "SWE", with a
    ''' stricter course test.
    ''' </summary>
    Public Sub loadsweRacesbetfair()
        Try
            Call setoriginal()


            Dim events As Object() = Nothing
            Dim eventsx As Object() = Nothing
            Dim markets As Object() = Nothing

            events = ba.getEvents(7)

            Dim avEvent As BfEvent


            For Each avEvent In events

                ' Exact, case-sensitive match on "SWE", and the first match wins.
                If avEvent.eventName = "SWE" Then
                    eventsx = ba.getEvents(avEvent.eventId)


                    Exit For
                End If

            Next

            If eventsx Is Nothing Then
                Call setdefault()
                Exit Sub
            End If

            For Each avEvent In eventsx

                Dim coursename As String = Nothing

                Try

                    Dim evvent As String() = avEvent.eventName.Split(" ")

                    If evvent(0) = "" Or evvent(0) Is Nothing Then
                        coursename = ""
                    Else
                        coursename = evvent(0)
                    End If
                Catch
                    coursename = ""
                End Try


                ' A course must pass checkarray against swecourses and also contain "(SWE)" in its
                ' upper-cased name, so "Alpha (swe) 3rd" passes. And evaluates both operands, so
                ' ToUpper runs even when checkarray fails, and a Nothing name throws into the
                ' outer Catch, ending the load.
                If checkarray(avEvent.eventName, swecourses) And avEvent.eventName.ToUpper.Contains("(SWE)") Then
                    markets = ba.getEvents(avEvent.eventId)
                    Dim total As Integer = markets.Length - 1

                    Dim ssst(total) As DateTime
                    Dim tsst(total) As String
                    Dim thddst(total) As String
                    Dim frd(total) As String
                    Dim bspmarket(total) As String

                    Dim aList As ArrayList = New ArrayList()

                    ' iewr runs from 0 to total, one slot per market, so the arrays are filled
                    ' exactly.
                    Dim iewr As Integer = 0
                    For Each market As BfEvent In markets

                        If aList.Contains(market.startTime) Then
                        Else
                            aList.Add(market.startTime)
                        End If
                        ssst(iewr) = market.startTime
                        tsst(iewr) = coursename
                        thddst(iewr) = market.eventName
                        frd(iewr) = market.eventId
                        bspmarket(iewr) = market.bspMarket
                        iewr = iewr + 1

                    Next

                    Try
                        Dim iiii As Integer = 0
                        Dim z As Integer = 0


                        For z = 0 To aList.Count - 1

                            Dim objNewRow As DataRow
                            objNewRow = allraces.NewRow

                            ' Course takes the first word of the course entry's name, which for
                            ' names like "Alpha (SWE)" is "Alpha".
                            objNewRow.Item("Date") = aList(z)
                            objNewRow.Item("Course") = coursename

                            Dim three = "0"
                            Dim four = "0"
                            Dim five = "0"

                            Dim tb3bspmarket As String = ""
                            Dim tb4bspmarket As String = ""
                            Dim tb5bspmarket As String = ""

                            For iiii = 0 To ssst.Length - 1
                                If CDate(aList(z)) = ssst(iiii) Then

                                    If checkarray(thddst(iiii), othermarketlist) Then
                                    Else
                                        objNewRow.Item("Event") = thddst(iiii)
                                        objNewRow.Item("EventID") = frd(iiii)
                                        objNewRow.Item("EventID_BSP") = bspmarket(iiii)

                                    End If
                                    ' A market is recorded as Placed when its name contains "To Be
                                    ' Placed", whether or not it also set Event above.
                                    If thddst(iiii).Contains("To Be Placed") Then
                                        objNewRow.Item("Placed") = frd(iiii)
                                        objNewRow.Item("Placed_BSP") = bspmarket(iiii)
                                    End If
                                    If thddst(iiii).Contains("3 TBP") Then
                                        three = frd(iiii)
                                        tb3bspmarket = bspmarket(iiii)
                                    End If
                                    If thddst(iiii).Contains("4 TBP") Then
                                        four = frd(iiii)
                                        tb4bspmarket = bspmarket(iiii)
                                    End If
                                    If thddst(iiii).Contains("5 TBP") Then
                                        five = frd(iiii)
                                        tb5bspmarket = bspmarket(iiii)
                                    End If

                                End If


                                ' "4 TBP" is chosen from three, four and five in the same order as
                                ' in the UAE loader, recomputed after each scanned market.
                                If CInt(five) <> 0 Then
                                    If CInt(four) = 0 Then
                                        objNewRow.Item("4 TBP") = five
                                        objNewRow.Item("4 TBP_BSP") = tb5bspmarket
                                    Else
                                        If CInt(three) <> 0 Then
                                            objNewRow.Item("4 TBP") = three
                                            objNewRow.Item("4 TBP_BSP") = tb3bspmarket
                                        Else
                                            If CInt(four) <> 0 Then
                                                objNewRow.Item("4 TBP") = four
                                                objNewRow.Item("4 TBP_BSP") = tb4bspmarket
                                            Else
                                                objNewRow.Item("4 TBP") = five
                                                objNewRow.Item("4 TBP_BSP") = tb5bspmarket
                                            End If

                                        End If

                                    End If
                                Else
                                    If CInt(three) <> 0 Then
                                        objNewRow.Item("4 TBP") = three
                                        objNewRow.Item("4 TBP_BSP") = tb3bspmarket
                                    Else
                                        If CInt(four) <> 0 Then
                                            objNewRow.Item("4 TBP") = four
                                            objNewRow.Item("4 TBP_BSP") = tb4bspmarket
                                        Else
                                            objNewRow.Item("4 TBP") = five
                                            objNewRow.Item("4 TBP_BSP") = tb5bspmarket
                                        End If


                                    End If

                                End If


                            Next

                            ' Rows are added in the order of first appearance of each start time
                            ' among the course's markets.
                            allraces.Rows.Add(objNewRow)


                        Next
                    Catch ex As Exception
                        savelog("There was an error fetching the " & coursename & " markets. The Error was - " & ex.Message)
                    End Try


                End If


            Next


        Catch ex As Exception
            ' The outer handler logs under the SWE label, and Finally then runs setdefault.
            savelog("There was an error loading the SWE markets. The Error was - " & ex.Message)
        Finally
            Call setdefault()
        End Try
    End Sub

    ''' <summary>
    ''' Loads rows for the first entry named exactly "AUS" in the list from ba.getEvents(4339).
    ''' Unlike the other loaders, a row is kept only if it passes course, event-name and distance
    ''' filters from profilesettings1.
    ''' </summary>
    Public Sub loadausgreyhoundbetfair()

        Dim AUSDOGSCOURSELIST As String = ""
        Dim AUSDOGSCOURSELISTx As String = ""


        ' Each course list is the converted profile list followed by the original, joined with a
        ' comma. A converted "X" and an original "Y" give "X,Y". When the conversion returns "",
        ' the list stays "" and the original is not appended.
        AUSDOGSCOURSELIST = convertAUSDogstoNEWbetfair(profilesettings1.ausdogscourselist)
        AUSDOGSCOURSELISTx = convertAUSDogstoNEWbetfair(profilesettings1.ausdogscourselistx)


        If AUSDOGSCOURSELIST <> "" Then
            AUSDOGSCOURSELIST = AUSDOGSCOURSELIST & "," & profilesettings1.ausdogscourselist
        End If

        If AUSDOGSCOURSELISTx <> "" Then
            AUSDOGSCOURSELISTx = AUSDOGSCOURSELISTx & "," & profilesettings1.ausdogscourselistx
        End If


        ' The list building above sits outside this Try, so an exception there reaches the caller,
        ' and neither setoriginal nor setdefault runs.
        Try
            Call setoriginal()


            Dim events As Object() = Nothing
            Dim eventsx As Object() = Nothing
            Dim markets As Object() = Nothing

            events = ba.getEvents(4339)

            Dim avEvent As BfEvent


            For Each avEvent In events

                If avEvent.eventName = "AUS" Then
                    eventsx = ba.getEvents(avEvent.eventId)


                    Exit For
                End If

            Next


            ' With no "AUS" entry the sub exits here, and setdefault runs again in Finally.
            If eventsx Is Nothing Then
                Call setdefault()
                Exit Sub
            End If


            For Each avEvent In eventsx

                Dim coursename As String = Nothing

                Try

                    Dim evvent As String() = avEvent.eventName.Split(" ")

                    If evvent(0) = "" Or evvent(0) Is Nothing Then
                        coursename = ""
                    Else
                        coursename = evvent(0)
                    End If
                Catch
                    coursename = ""
                End Try

                ' Courses that checkarray matches against othermarketlist are skipped. Others must
                ' pass checkcoursedets against the include list and fail it against the exclude
                ' list, in that order. Each rejection moves to the next course without fetching
                ' markets.
                If checkarray(avEvent.eventName, othermarketlist) Then
                Else
                    If checkcoursedets(avEvent.eventName, AUSDOGSCOURSELIST) Then
                    Else
                        Continue For
                    End If

                    If checkcoursedets(avEvent.eventName, AUSDOGSCOURSELISTx) Then
                        Continue For
                    End If


                    ' Markets are fetched only for courses that survived the filters, and they are
                    ' grouped by start time as in the other loaders.
                    markets = ba.getEvents(avEvent.eventId)
                    Dim total As Integer = markets.Length - 1

                    Dim ssst(total) As DateTime
                    Dim tsst(total) As String
                    Dim thddst(total) As String
                    Dim frd(total) As String
                    Dim bspmarket(total) As String

                    Dim aList As ArrayList = New ArrayList()

                    Dim iewr As Integer = 0
                    For Each market As BfEvent In markets

                        If aList.Contains(market.startTime) Then
                        Else
                            aList.Add(market.startTime)
                        End If
                        ssst(iewr) = market.startTime
                        tsst(iewr) = coursename
                        thddst(iewr) = market.eventName
                        frd(iewr) = market.eventId
                        bspmarket(iewr) = market.bspMarket
                        iewr = iewr + 1

                    Next

                    Try
                        Dim iiii As Integer = 0
                        Dim z As Integer = 0


                        For z = 0 To aList.Count - 1

                            Dim objNewRow As DataRow
                            objNewRow = allraces.NewRow

                            objNewRow.Item("Date") = aList(z)
                            objNewRow.Item("Course") = coursename

                            Dim three = "0"
                            Dim four = "0"
                            Dim five = "0"

                            Dim tb3bspmarket As String = ""
                            Dim tb4bspmarket As String = ""
                            Dim tb5bspmarket As String = ""

                            For iiii = 0 To ssst.Length - 1
                                If CDate(aList(z)) = ssst(iiii) Then

                                    If checkarray(thddst(iiii), othermarketlist) Then
                                    Else
                                        objNewRow.Item("Event") = thddst(iiii)
                                        objNewRow.Item("EventID") = frd(iiii)
                                        objNewRow.Item("EventID_BSP") = bspmarket(iiii)

                                    End If
                                    If thddst(iiii).Contains("To Be Placed") Then
                                        objNewRow.Item("Placed") = frd(iiii)
                                        objNewRow.Item("Placed_BSP") = bspmarket(iiii)
                                    End If
                                    ' Here the "3 TBP" market fills "4 TBP" directly, with no
                                    ' fallback to "4 TBP" or "5 TBP" markets. The last matched "3
                                    ' TBP" market wins.
                                    If thddst(iiii).Contains("3 TBP") Then
                                        objNewRow.Item("4 TBP") = frd(iiii)
                                        objNewRow.Item("4 TBP_BSP") = bspmarket(iiii)
                                    End If


                                End If

                            Next

                            ' If no matched market set Event, because all of them matched
                            ' othermarketlist, the row is dropped. Continue For moves to the next
                            ' start time, and the unadded row is discarded.
                            If IsDBNull(objNewRow.Item("Event")) Then
                                Continue For
                            End If

                            ' Event is read back as a string so the name filters below can test
                            ' it.
                            Dim eventt As String = objNewRow.Item("Event")


                            ' The event name must pass checkeventdets against ausdogslist and fail
                            ' it against ausdogslistx. Each rejection skips to the next start time
                            ' without adding the row.
                            If checkeventdets(eventt, profilesettings1.ausdogslist) Then
                                If checkeventdets(eventt, profilesettings1.ausdogslistx) Then
                                Else
                                    ' The distance comes from the event name through
                                    ' converttodistanceukdogs.
                                    Dim distresult2 As String = converttodistanceukdogs(eventt)

                                    ' An empty distance becomes "NK", so races with no recognised
                                    ' distance can still be matched or excluded through the
                                    ' distance lists.
                                    If distresult2 = "" Then distresult2 = "NK"

                                    ' The distance must match ausdogsdistancelist and must not
                                    ' match ausdogsdistancelistx.
                                    If checkdistancematchaus(distresult2, profilesettings1.ausdogsdistancelist) Then
                                        If checkdistancematchaus(distresult2, profilesettings1.ausdogsdistancelistx) = False Then

                                            ' This is the only place the AUS loader adds a row, so
                                            ' a row appears only after passing every course, event
                                            ' and distance filter.
                                            allraces.Rows.Add(objNewRow)

                                        Else
                                            Continue For
                                        End If

                                    Else
                                        Continue For
                                    End If
                                End If
                            Else
                                Continue For
                            End If

                        Next
                    Catch ex As Exception
                        ' Logged per course. Rows already added for earlier start times of the
                        ' course stay in allraces.
                        savelog("There was an error fetching the " & coursename & " markets. The Error was - " & ex.Message)
                    End Try


                End If

            Next


        Catch ex As Exception
            ' Anything that escapes the inner Try ends the AUS load, and Finally still runs
            ' setdefault.
            savelog("There was an error loading the AUS greyhound markets. The Error was - " & ex.Message)
        Finally
            Call setdefault()
        End Try

    End Sub


End Module
