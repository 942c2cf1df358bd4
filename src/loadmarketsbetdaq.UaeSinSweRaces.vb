' Loads racing markets for three regions (UAE, Singapore, Sweden) from the BetDAQ event tree
' through grussconnection.ba, and appends one row per race start time to the shared allraces
' table. Each loader follows the same path. From the fixed root 100004 it finds the region's named
' event, then each meeting under it, then that meeting's children. It flattens Win and Place
' market ids into index-aligned lists keyed by start time, then groups those lists by distinct
' start time so that one race's Win and Place markets land in one row. Every loader calls
' setoriginal first and setdefault in its Finally, so the pairing holds on normal exit, early exit
' and failure alike.
Partial Module loadmarketsbetdaq
    ''' <summary>
    ''' Fills allraces with UAE meetings. The region event is the first child of 100004 named either
    ''' "UAE Racing" or "Dubai Racing", whichever appears first in the list.
    ''' </summary>
    Public Sub loaduaeRacesbetdaq()
        Try
            ' Called inside the Try so that the Finally's setdefault always pairs with it, even
            ' when a fetch below throws.
            setoriginal()


            Dim myevents As Object() = Nothing
            Dim myraces As Object() = Nothing
            Dim allmarkets As Object() = Nothing
            Dim myrunners As Object() = Nothing

            ' Each element is cast to BfEvent in the loop below, so an element of another type
            ' throws InvalidCastException and ends the load in the Catch.
            myevents = grussconnection.ba.getEvents(100004)

            For Each runEvent As BettingAssistantBetdaqCom.Application.BfEvent In myevents
                If runEvent.eventName = "UAE Racing" Or runEvent.eventName = "Dubai Racing" Then
                    myraces = grussconnection.ba.getEvents(runEvent.eventId)
                    ' Only the first matching name is used; later matches are ignored.
                    Exit For
                End If
            Next

            ' No region was found, so nothing is loaded. Exit Sub inside the Try still runs the
            ' Finally, so setdefault is reached a second time on this path.
            If myraces Is Nothing Then
                setdefault()
                Exit Sub
            End If

            For Each rainevent1 As BettingAssistantBetdaqCom.Application.BfEvent In myraces
                Dim cours1 As String = Nothing
                Dim loadallmeetings As Boolean
                Try
                    ' The course word is the meeting name up to its first space; for example,
                    ' "Jebel Ali" gives "Jebel". A null name throws here and is caught, which
                    ' leaves an empty course word.
                    Dim eventNames As String() = rainevent1.eventName.Split(" ")
                    If eventNames(0) = "" Or eventNames(0) Is Nothing Then
                        cours1 = ""
                    Else
                        cours1 = eventNames(0)
                    End If
                Catch ex As Exception
                    cours1 = ""
                End Try
                loadallmeetings = True

                ' loadallmeetings is set True just above, so every meeting passes this test
                ' whatever checkarray returns. Or does not short-circuit, so checkarray is still
                ' evaluated.
                If checkarray(rainevent1.eventName, betdaquaecourses) Or loadallmeetings = True Then

                    allmarkets = grussconnection.ba.getEvents(rainevent1.eventId)

                    Dim n2 As Integer = allmarkets.Length - 1
                    ' Five lists share one index per market entry: the start time (held in
                    ' betdaqeventid), the course, the market name, the market id as text and the
                    ' BSP market. Position k in each list refers to the same market. datemarket
                    ' instead holds each distinct start time once, in first-seen order.
                    Dim betdaqeventid As New ArrayList
                    Dim racecourse As New ArrayList
                    Dim betdaqeventname As New ArrayList
                    Dim betdaqmarketid As New ArrayList
                    Dim datemarket As New ArrayList
                    Dim bspmarketid As New ArrayList

                    For Each allmarket As BettingAssistantBetdaqCom.Application.BfEvent In allmarkets

                        ' A child whose name contains the course word is treated as a race, and
                        ' its own children are fetched as markets; any other child is recorded
                        ' directly as a market. An empty course word matches every name, so all
                        ' children then take this first branch.
                        If allmarket.eventName.Contains(cours1) Then
                            myrunners = grussconnection.ba.getEvents(allmarket.eventId)

                            ' betdaqe has no declared type, so startTime, eventName, eventId and
                            ' bspMarket are resolved at run time on each element.
                            For Each betdaqe In myrunners

                                ' ArrayList.Contains uses Equals, so two boxed Date values with
                                ' the same ticks count as one start time.
                                If Not datemarket.Contains(betdaqe.startTime) Then

                                    datemarket.Add(betdaqe.startTime)

                                End If

                                betdaqeventid.Add(betdaqe.startTime)
                                racecourse.Add(cours1)
                                betdaqeventname.Add(betdaqe.eventName)
                                betdaqmarketid.Add(CStr(betdaqe.eventId))
                                bspmarketid.Add(betdaqe.bspMarket)

                            Next
                        Else
                            If Not datemarket.Contains(allmarket.startTime) Then

                                datemarket.Add(allmarket.startTime)

                            End If
                            ' A child recorded directly keeps its own name, so it fills a row only
                            ' if it is literally named "Win Market" or "Place Market".
                            betdaqeventid.Add(allmarket.startTime)
                            racecourse.Add(cours1)
                            betdaqeventname.Add(allmarket.eventName)
                            betdaqmarketid.Add(CStr(allmarket.eventId))
                            bspmarketid.Add(allmarket.bspMarket)

                        End If
                    Next

                    Dim k As Integer = 0
                    Dim j As Integer = 0

                    ' One candidate row is built per distinct start time; j indexes datemarket and
                    ' k scans every recorded market for that time.
                    For j = 0 To datemarket.Count - 1

                        Dim myrow As DataRow
                        myrow = allraces.NewRow
                        myrow("Date") = datemarket.Item(j)
                        myrow("Course") = cours1
                        Dim racename As String = ""
                        Dim racename_bsp As String = ""
                        Dim jfile As String = ""

                        For k = 0 To betdaqeventid.Count - 1

                            ' Rows are grouped by exact start time, so a Win and a Place market
                            ' both starting at 14:30 fill the same row. If two Win markets share a
                            ' time, the later one in the lists overwrites the earlier ids.
                            If CDate(datemarket.Item(j)) = betdaqeventid.Item(k) Then

                                ' Only the exact names "Win Market" and "Place Market" are used;
                                ' entries with other names are collected but ignored here.
                                If betdaqeventname.Item(k) = "Win Market" Then
                                    myrow("Event") = "No Details"
                                    myrow("EventID") = betdaqmarketid.Item(k)
                                    myrow("EventID_BSP") = bspmarketid.Item(k)

                                End If
                                If betdaqeventname.Item(k) = "Place Market" Then

                                    myrow("Placed") = betdaqmarketid.Item(k)
                                    myrow("Placed_BSP") = bspmarketid.Item(k)

                                End If
                            End If
                        Next
                        Dim raceout As String
                        Dim bspmarketout As String
                        If myrow("Event") Is System.DBNull.Value Then
                            raceout = "Unknown"
                        Else
                            raceout = myrow("Event")
                        End If
                        ' A time with no Win market leaves EventID null, and the row is dropped
                        ' without being added to allraces, even if a Place id was set.
                        If myrow("EventID") Is System.DBNull.Value Then
                            Continue For
                        End If
                        Dim myracesbsp As Object
                        ' allraces is not cleared in this method, so rows accumulate across calls.
                        allraces.Rows.Add(myrow)

                    Next
                End If
            Next
        Catch ex As Exception
            ' The error ends the load and is logged. Rows already added before the failure stay
            ' in allraces.
            Dim errormsg = ex.Message
            savelog("There was an error loading the UAE markets. The Error was - " & errormsg)

        Finally
            setdefault()
        End Try
    End Sub
    ''' <summary>
    ''' Singapore loader. It follows the same flow as the UAE one, with region "Singapore Racing",
    ''' course list betdaqsincourses and a looser Place match.
    ''' </summary>
    Public Sub loadsinRacesbetdaq()
        Try
            setoriginal()


            Dim myevents As Object() = Nothing
            Dim myraces As Object() = Nothing
            Dim allmarkets As Object() = Nothing
            Dim myrunners As Object() = Nothing

            myevents = grussconnection.ba.getEvents(100004)

            For Each runEvent As BettingAssistantBetdaqCom.Application.BfEvent In myevents
                If runEvent.eventName = "Singapore Racing" Then
                    myraces = grussconnection.ba.getEvents(runEvent.eventId)
                    Exit For
                End If
            Next

            If myraces Is Nothing Then
                setdefault()
                Exit Sub
            End If

            For Each rainevent1 As BettingAssistantBetdaqCom.Application.BfEvent In myraces
                Dim cours1 As String = Nothing
                Dim loadallmeetings As Boolean
                Try
                    ' The same course-word rule as the UAE loader applies; this word decides which
                    ' meeting children are drilled into.
                    Dim eventNames As String() = rainevent1.eventName.Split(" ")
                    If eventNames(0) = "" Or eventNames(0) Is Nothing Then
                        cours1 = ""
                    Else
                        cours1 = eventNames(0)
                    End If
                Catch ex As Exception
                    cours1 = ""
                End Try
                loadallmeetings = True

                ' As in the UAE loader, loadallmeetings makes this test pass for every meeting.
                If checkarray(rainevent1.eventName, betdaqsincourses) Or loadallmeetings = True Then

                    allmarkets = grussconnection.ba.getEvents(rainevent1.eventId)

                    Dim n2 As Integer = allmarkets.Length - 1
                    Dim betdaqeventid As New ArrayList
                    Dim racecourse As New ArrayList
                    Dim betdaqeventname As New ArrayList
                    Dim betdaqmarketid As New ArrayList
                    Dim datemarket As New ArrayList
                    Dim bspmarketid As New ArrayList

                    For Each allmarket As BettingAssistantBetdaqCom.Application.BfEvent In allmarkets

                        If allmarket.eventName.Contains(cours1) Then
                            myrunners = grussconnection.ba.getEvents(allmarket.eventId)

                            For Each betdaqe In myrunners

                                ' Distinct start times are kept in first-seen order, so rows are
                                ' added in the order the API returned the markets, not sorted by
                                ' time.
                                If Not datemarket.Contains(betdaqe.startTime) Then

                                    datemarket.Add(betdaqe.startTime)

                                End If

                                betdaqeventid.Add(betdaqe.startTime)
                                racecourse.Add(cours1)
                                betdaqeventname.Add(betdaqe.eventName)
                                betdaqmarketid.Add(CStr(betdaqe.eventId))
                                bspmarketid.Add(betdaqe.bspMarket)

                            Next
                        Else
                            If Not datemarket.Contains(allmarket.startTime) Then

                                datemarket.Add(allmarket.startTime)

                            End If
                            betdaqeventid.Add(allmarket.startTime)
                            racecourse.Add(cours1)
                            betdaqeventname.Add(allmarket.eventName)
                            betdaqmarketid.Add(CStr(allmarket.eventId))
                            bspmarketid.Add(allmarket.bspMarket)

                        End If
                    Next

                    Dim k As Integer = 0
                    Dim j As Integer = 0

                    For j = 0 To datemarket.Count - 1

                        Dim myrow As DataRow
                        myrow = allraces.NewRow
                        myrow("Date") = datemarket.Item(j)
                        myrow("Course") = cours1
                        Dim racename As String = ""
                        Dim racename_bsp As String = ""
                        Dim jfile As String = ""

                        For k = 0 To betdaqeventid.Count - 1

                            If CDate(datemarket.Item(j)) = betdaqeventid.Item(k) Then

                                If betdaqeventname.Item(k) = "Win Market" Then
                                    myrow("Event") = "No Details"
                                    myrow("EventID") = betdaqmarketid.Item(k)
                                    myrow("EventID_BSP") = bspmarketid.Item(k)


                                End If
                                ' The exact name "Place Market" is tested first. Any other name
                                ' that merely contains that phrase also sets Placed, so when
                                ' several such markets share one time, the last one's ids remain.
                                If betdaqeventname.Item(k) = "Place Market" Then

                                    myrow("Placed") = betdaqmarketid.Item(k)
                                    myrow("Placed_BSP") = bspmarketid.Item(k)

                                ElseIf betdaqeventname.Item(k).ToString.Contains("Place Market") Then
                                    myrow("Placed") = betdaqmarketid.Item(k)
                                    myrow("Placed_BSP") = bspmarketid.Item(k)
                                End If
                            End If
                        Next
                        Dim raceout As String
                        Dim bspmarketout As String
                        If myrow("Event") Is System.DBNull.Value Then
                            raceout = "Unknown"
                        Else
                            raceout = myrow("Event")
                        End If
                        ' Rows without a Win market id are skipped here as in the UAE loader, so a
                        ' time with only Place markets adds nothing.
                        If myrow("EventID") Is System.DBNull.Value Then
                            Continue For
                        End If
                        Dim myracesbsp As Object
                        allraces.Rows.Add(myrow)

                    Next
                End If
            Next
        Catch ex As Exception
            ' Only the message is logged, not the stack trace; rows added before the failure stay
            ' in allraces.
            Dim errormsg = ex.Message
            savelog("There was an error loading the SIN markets. The Error was - " & errormsg)

        Finally
            setdefault()
        End Try
    End Sub
    ''' <summary>
    ''' Swedish loader. It follows the same flow, with region "Swedish Racing" and course list
    ''' betdaqswecourses, but builds the Event text from the meeting name.
    ''' </summary>
    Public Sub loadsweRacesbetdaq()
        Try
            setoriginal()


            Dim myevents As Object() = Nothing
            Dim myraces As Object() = Nothing
            Dim allmarkets As Object() = Nothing
            Dim myrunners As Object() = Nothing

            myevents = grussconnection.ba.getEvents(100004)

            For Each runEvent As BettingAssistantBetdaqCom.Application.BfEvent In myevents
                If runEvent.eventName = "Swedish Racing" Then
                    myraces = grussconnection.ba.getEvents(runEvent.eventId)
                    Exit For
                End If
            Next

            If myraces Is Nothing Then
                setdefault()
                Exit Sub
            End If
            For Each rainevent1 As BettingAssistantBetdaqCom.Application.BfEvent In myraces
                Dim cours1 As String = Nothing
                Dim loadallmeetings As Boolean
                Try
                    ' The same first-word course rule applies, and a failure here still falls back
                    ' to an empty course word.
                    Dim eventNames As String() = rainevent1.eventName.Split(" ")
                    If eventNames(0) = "" Or eventNames(0) Is Nothing Then
                        cours1 = ""
                    Else
                        cours1 = eventNames(0)
                    End If
                Catch ex As Exception
                    cours1 = ""
                End Try
                loadallmeetings = True


                ' As in the other loaders, loadallmeetings makes every meeting pass whatever
                ' checkarray returns.
                If checkarray(rainevent1.eventName, betdaqswecourses) Or loadallmeetings = True Then

                    allmarkets = grussconnection.ba.getEvents(rainevent1.eventId)

                    Dim n2 As Integer = allmarkets.Length - 1
                    Dim betdaqeventid As New ArrayList
                    Dim racecourse As New ArrayList
                    Dim betdaqeventname As New ArrayList
                    Dim betdaqmarketid As New ArrayList
                    Dim datemarket As New ArrayList
                    Dim bspmarketid As New ArrayList

                    For Each allmarket As BettingAssistantBetdaqCom.Application.BfEvent In allmarkets

                        ' The drill-down versus direct-market choice is the same as in the UAE
                        ' loader.
                        If allmarket.eventName.Contains(cours1) Then
                            myrunners = grussconnection.ba.getEvents(allmarket.eventId)

                            For Each betdaqe In myrunners

                                If Not datemarket.Contains(betdaqe.startTime) Then

                                    datemarket.Add(betdaqe.startTime)

                                End If

                                betdaqeventid.Add(betdaqe.startTime)
                                racecourse.Add(cours1)
                                betdaqeventname.Add(betdaqe.eventName)
                                betdaqmarketid.Add(CStr(betdaqe.eventId))
                                bspmarketid.Add(betdaqe.bspMarket)

                            Next
                        Else
                            If Not datemarket.Contains(allmarket.startTime) Then

                                datemarket.Add(allmarket.startTime)

                            End If
                            betdaqeventid.Add(allmarket.startTime)
                            racecourse.Add(cours1)
                            betdaqeventname.Add(allmarket.eventName)
                            betdaqmarketid.Add(CStr(allmarket.eventId))
                            bspmarketid.Add(allmarket.bspMarket)

                        End If
                    Next

                    Dim k As Integer = 0
                    Dim j As Integer = 0

                    For j = 0 To datemarket.Count - 1

                        Dim myrow As DataRow
                        myrow = allraces.NewRow
                        myrow("Date") = datemarket.Item(j)
                        myrow("Course") = cours1
                        Dim racename As String = ""
                        Dim racename_bsp As String = ""
                        Dim jfile As String = ""

                        For k = 0 To betdaqeventid.Count - 1

                            If CDate(datemarket.Item(j)) = betdaqeventid.Item(k) Then

                                If betdaqeventname.Item(k) = "Win Market" Then
                                    ' The text comes from the meeting name in rainevent1, not the
                                    ' market's name, so every row of one meeting gets the same
                                    ' Event value. When that name contains "Race"
                                    ' (case-sensitive), only the last space-separated word is
                                    ' kept: "Solvalla Race 5" gives "Race 5". Otherwise "No
                                    ' Details" is stored.
                                    myrow("Event") = rainevent1.eventName
                                    If rainevent1.eventName.Contains("Race") Then
                                        Dim eventArray As String() = rainevent1.eventName.Split(" "c)
                                        Try
                                            myrow("Event") = "Race " + eventArray(eventArray.Length - 1)
                                        Catch ex As Exception
                                            myrow("Event") = "No Details"
                                        End Try
                                    Else
                                        myrow("Event") = "No Details"
                                    End If

                                    ' The ids are set only on the Win branch, so EventID stays
                                    ' null for times without a Win market and the check below
                                    ' drops those rows.
                                    myrow("EventID") = betdaqmarketid.Item(k)
                                    myrow("EventID_BSP") = bspmarketid.Item(k)

                                End If
                                ' Only the exact name "Place Market" is matched here, unlike the
                                ' looser match in the Singapore loader.
                                If betdaqeventname.Item(k) = "Place Market" Then

                                    myrow("Placed") = betdaqmarketid.Item(k)
                                    myrow("Placed_BSP") = bspmarketid.Item(k)

                                End If
                            End If
                        Next
                        Dim raceout As String
                        Dim bspmarketout As String
                        If myrow("Event") Is System.DBNull.Value Then
                            raceout = "Unknown"
                        Else
                            raceout = myrow("Event")
                        End If
                        If myrow("EventID") Is System.DBNull.Value Then
                            Continue For
                        End If
                        Dim myracesbsp As Object
                        allraces.Rows.Add(myrow)

                    Next
                End If
            Next
        Catch ex As Exception
            ' The error is logged, and any rows added so far remain in allraces.
            Dim errormsg = ex.Message
            savelog("There was an error loading the SWE markets. The Error was - " & errormsg)

        Finally
            ' Runs on every exit path, including the early Exit Sub above and after a logged
            ' error.
            setdefault()
        End Try

    End Sub


End Module
