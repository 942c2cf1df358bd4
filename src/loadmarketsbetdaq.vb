' Builds race rows in the shared allraces table by walking an event tree for UK or Irish racing.
' Each loader goes three levels down from a fixed root: first the country entry, then each meeting
' that passes the known-course list and the profile include and exclude lists, then the markets
' under that meeting. Markets are grouped by start time. For each distinct time, one row takes the
' win market id, the place market id and a chosen N-place market in the 4 TBP columns, with the
' bspMarket values beside them. setoriginal is called before the walk and setdefault in a Finally
' block, and any thrown error stops the whole load and is passed to savelog.
Imports System.Data.SQLite
Imports System.Data

Partial Module loadmarketsbetdaq
    ''' <summary>
    ''' Loads UK meetings into allraces; the Irish loader below repeats these steps with its own
    ''' root name, course list and profile lists, so the two stay in step only if both are edited
    ''' together.
    ''' </summary>
    Public Sub loadallUkwinbetdaq()
        Dim sport As String = "UK Horse"
        Dim ukgreykingcoursestoinc As String = ""
        Dim ukgreykingcoursestoexc As String = ""
        ' The profile course lists are converted into the form checkcoursedets matches names
        ' against; this runs before the Try, so a conversion error reaches the caller instead of
        ' the log.
        ukgreykingcoursestoinc = convertukracecoursetobetdaq(profilesettings1.ukcourselist)
        ukgreykingcoursestoexc = convertukracecoursetobetdaq(profilesettings1.ukcourselistx)
        Try
            setoriginal()
            Dim eventTypeDets() As Object = Nothing
            Dim selectCountry() As Object = Nothing
            Dim selectCourse() As Object = Nothing
            Dim selectMarket() As Object = Nothing
            ' The list fetched for the fixed id 100004 is scanned for the first child named
            ' exactly UK Racing, and Exit For ignores any later entry with that name.
            eventTypeDets = ba.getEvents(100004)
            Dim race As BettingAssistantBetdaqCom.Application.BfEvent
            Dim race1 As BettingAssistantBetdaqCom.Application.BfEvent
            For Each race In eventTypeDets
                If race.eventName = "UK Racing" Then
                    selectCountry = ba.getEvents(race.eventId)
                    Exit For
                End If
            Next
            ' With no UK Racing entry nothing is loaded; this Return still passes through the
            ' Finally block below.
            If selectCountry Is Nothing Then
                setdefault()
                Return
            End If
            For Each raceSeled As BettingAssistantBetdaqCom.Application.BfEvent In selectCountry
                Dim selectedCourse As String = Nothing
                Try
                    ' The course name is the text before the first space of the meeting name, so
                    ' Kempton (AW) gives Kempton; a leading space or a null name leaves it empty,
                    ' and since every string contains the empty string, each child below would
                    ' then be treated as a market container.
                    Dim ar1() As String = raceSeled.eventName.Split(" ")
                    If ar1(0) = "" Or ar1(0) Is Nothing Then
                        selectedCourse = ""
                    Else
                        selectedCourse = ar1(0)
                    End If
                Catch ex As Exception
                    selectedCourse = ""
                End Try
                ' A meeting is kept only if it is on the known UK course list, matches the
                ' converted include list and does not match the exclude list; a failed test skips
                ' it before any of its children are fetched.
                If checkarray(raceSeled.eventName, betdaqukcourses) = False Then Continue For
                If checkcoursedets(raceSeled.eventName, ukgreykingcoursestoinc) = False Then Continue For
                If checkcoursedets(raceSeled.eventName, ukgreykingcoursestoexc) = True Then Continue For
                selectCourse = ba.getEvents(raceSeled.eventId)
                Dim faf As Integer = selectCourse.Length - 1
                ' These lists are parallel, so index i in the date, name, id and bspMarket lists
                ' describes the same market, while awinmarketdateRacefirst holds each distinct
                ' start time once, in the order first seen.
                Dim awinmarketdate As New ArrayList
                Dim awinmarketcourse As New ArrayList
                Dim awinmarketname As New ArrayList
                Dim awinmarketid As New ArrayList
                Dim awinmarketdateRacefirst As New ArrayList
                Dim awinmarketbsp As New ArrayList
                Dim faf_loop As Integer = 0, faf_loop1 As Integer = 0
                For Each race1 In selectCourse
                    ' A child whose name contains the course name is a container whose own
                    ' children are the markets; any other child is taken as a market itself, and
                    ' both paths record the same fields.
                    If race1.eventName.Contains(selectedCourse) Then
                        selectMarket = ba.getEvents(race1.eventId)
                        For Each race2 In selectMarket
                            ' The empty Then branch means a start time is added only on its first
                            ' sighting, so each race time yields one candidate row.
                            If awinmarketdateRacefirst.Contains(race2.startTime) = True Then
                            Else
                                awinmarketdateRacefirst.Add(race2.startTime)
                            End If
                            awinmarketdate.Add(race2.startTime)
                            awinmarketcourse.Add(selectedCourse)
                            awinmarketname.Add(race2.eventName)
                            awinmarketid.Add(CStr(race2.eventId))
                            awinmarketbsp.Add(race2.bspMarket)
                        Next
                    Else
                        If awinmarketdateRacefirst.Contains(race1.startTime) = True Then
                        Else
                            awinmarketdateRacefirst.Add(race1.startTime)
                        End If

                        awinmarketdate.Add(race1.startTime)
                        awinmarketcourse.Add(selectedCourse)
                        awinmarketname.Add(race1.eventName)
                        awinmarketid.Add(CStr(race1.eventId))
                        awinmarketbsp.Add(race1.bspMarket)
                    End If
                Next
                faf_loop = 0
                faf_loop1 = 0
                ' One candidate row is built per distinct start time, and it reaches allraces only
                ' if a Win Market shares that time.
                For faf_loop1 = 0 To awinmarketdateRacefirst.Count - 1
                    Dim raceRow As DataRow = allraces.NewRow
                    raceRow("Date") = awinmarketdateRacefirst.Item(faf_loop1)
                    raceRow("Course") = selectedCourse
                    ' These hold the ids and bspMarket values of the 2, 3, 4 and 5 place markets
                    ' for this time; the string "0" marks not found, which the CInt and CDbl tests
                    ' below rely on.
                    Dim placedId = "0"
                    Dim _8Placed As String = "0"
                    Dim evenPlaced As String = "0"
                    Dim fivePlaced As String = "0"
                    Dim placeDisplay As String = ""
                    Dim _8PlaceDisplay As String = ""
                    Dim evenPlaceDisplay As String = ""
                    Dim fivePlaceDisplay As String = ""
                    For faf_loop = 0 To awinmarketdate.Count - 1
                        ' Only markets with this row's start time fill it. Win Market and Place
                        ' Market must match exactly, but the N Place Market names match by
                        ' substring, and a later match at the same time overwrites an earlier one.
                        If CDate(awinmarketdateRacefirst.Item(faf_loop1)) = awinmarketdate(faf_loop) Then
                            If awinmarketname(faf_loop) = "Win Market" Then
                                raceRow("Event") = "No Details"
                                raceRow("EventID") = awinmarketid(faf_loop)
                                raceRow("EventID_BSP") = awinmarketbsp(faf_loop)
                                raceRow("Sport") = sport
                            End If
                            If awinmarketname(faf_loop) = "Place Market" Then
                                raceRow("Placed") = awinmarketid(faf_loop)
                                raceRow("Placed_BSP") = awinmarketbsp(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("2 Place Market") Then
                                placedId = awinmarketid(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("2 Place Market") Then
                                placeDisplay = awinmarketbsp(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("3 Place Market") Then
                                _8Placed = awinmarketid(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("3 Place Market") Then
                                _8PlaceDisplay = awinmarketbsp(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("4 Place Market") Then
                                evenPlaced = awinmarketid(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("4 Place Market") Then
                                evenPlaceDisplay = awinmarketbsp(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("5 Place Market") Then
                                fivePlaced = awinmarketid(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("5 Place Market") Then
                                fivePlaceDisplay = awinmarketbsp(faf_loop)
                            End If
                        End If
                        ' The 4 TBP choice is recomputed on every pass of the inner loop, so only
                        ' the result after the last market counts. Traced: with 3, 4 and 5 place
                        ' markets the 3 place one is chosen; with 4 and 5 only, the 4; with 3 and
                        ' 5 but no 4, the 5; with a single one, that one; with none, "0" and an
                        ' empty BSP value.
                        If CInt(fivePlaced) <> 0 Then
                            If CInt(evenPlaced) = 0 Then
                                raceRow("4 TBP") = fivePlaced
                                raceRow("4 TBP_BSP") = fivePlaceDisplay
                            Else
                                If CInt(_8Placed) <> 0 Then
                                    raceRow("4 TBP") = _8Placed
                                    raceRow("4 TBP_BSP") = _8PlaceDisplay
                                Else
                                    If CInt(evenPlaced) <> 0 Then
                                        raceRow("4 TBP") = evenPlaced
                                        raceRow("4 TBP_BSP") = evenPlaceDisplay
                                    Else
                                        raceRow("4 TBP") = fivePlaced
                                        raceRow("4 TBP_BSP") = fivePlaceDisplay
                                    End If
                                End If
                            End If
                        Else
                            If CInt(_8Placed) <> 0 Then
                                raceRow("4 TBP") = _8Placed
                                raceRow("4 TBP_BSP") = _8PlaceDisplay
                            Else
                                If CInt(evenPlaced) <> 0 Then
                                    raceRow("4 TBP") = evenPlaced
                                    raceRow("4 TBP_BSP") = evenPlaceDisplay
                                Else
                                    raceRow("4 TBP") = fivePlaced
                                    raceRow("4 TBP_BSP") = fivePlaceDisplay
                                End If
                            End If

                        End If
                    Next
                    ' With altrace on and a 2 place market found, the row is rearranged: that
                    ' market becomes Placed, and the previous Placed id and BSP value move into 4
                    ' TBP, replacing the choice made above.
                    If profilesettings1.altrace = True Then
                        Dim marketNumbers As String = "0"
                        Dim marketDisplayNumbers As String = ""
                        ' CDbl("0") is 0, so the swap is skipped when no 2 place market was seen.
                        If CDbl(placedId) = 0 Then
                        Else
                            Try
                                ' If Placed was never set, DBNull.ToString gives an empty string,
                                ' so 4 TBP ends up empty rather than "0".
                                marketNumbers = raceRow("Placed").ToString
                                marketDisplayNumbers = raceRow("Placed_BSP").ToString
                            Catch ex As Exception
                                marketNumbers = "0"
                                marketDisplayNumbers = ""
                            End Try
                            raceRow("Placed") = placedId
                            raceRow("Placed_BSP") = placeDisplay
                            raceRow("4 TBP") = marketNumbers
                            raceRow("4 TBP_BSP") = marketDisplayNumbers
                        End If
                    End If
                    Dim raceName As String

                    If raceRow("Event") Is DBNull.Value Then
                        raceName = "Unknown"
                    Else
                        raceName = raceRow("Event")
                    End If

                    ' A row without an EventID, meaning no Win Market at that time, is never
                    ' added, so times with only place markets are dropped.
                    If raceRow("EventID") Is DBNull.Value Then Continue For
                    allraces.Rows.Add(raceRow)
                Next
            Next
        Catch ex As Exception
            ' Failures end the load and are logged, so a partial load can be told from a complete
            ' one.
            Dim messy As String
            messy = ex.Message
            savelog("There was an error loading the UK meetings. The Error was - " & messy)
        Finally
            ' setdefault runs on every exit from the Try: normal completion, the early Return, or
            ' after a logged error.
            setdefault()
        End Try

    End Sub
    ''' <summary>
    ''' Same steps as the UK loader, rooted at the Irish Racing entry and filtered by
    ''' betdaqirecourses and the Irish profile lists; the Sport column is still written as UK Horse.
    ''' </summary>
    Public Sub loadallirewinbetdaq()
        Dim sport As String = "UK Horse"
        Dim ukgreykingcoursestoinc As String = ""
        Dim ukgreykingcoursestoexc As String = ""
        ' The Irish include and exclude lists are converted before the Try, so an error here goes
        ' to the caller and not to savelog.
        ukgreykingcoursestoinc = convertireracecoursetobetdaq(profilesettings1.irecourselist)
        ukgreykingcoursestoexc = convertireracecoursetobetdaq(profilesettings1.irecourselistx)
        Try
            setoriginal()
            Dim eventTypeDets() As Object = Nothing
            Dim selectCountry() As Object = Nothing
            Dim selectCourse() As Object = Nothing
            Dim selectMarket() As Object = Nothing
            eventTypeDets = ba.getEvents(100004)
            Dim race As BettingAssistantBetdaqCom.Application.BfEvent
            Dim race1 As BettingAssistantBetdaqCom.Application.BfEvent
            For Each race In eventTypeDets
                ' Only the first child named exactly Irish Racing is used; if none exists, the
                ' check below returns early.
                If race.eventName = "Irish Racing" Then
                    selectCountry = ba.getEvents(race.eventId)
                    Exit For
                End If
            Next
            If selectCountry Is Nothing Then
                setdefault()
                Return
            End If
            For Each raceSeled As BettingAssistantBetdaqCom.Application.BfEvent In selectCountry
                Dim selectedCourse As String = Nothing
                Try
                    ' The course name is the first space-separated word of the meeting name; an
                    ' empty or failed split gives an empty string, which every child name
                    ' contains.
                    Dim ar1() As String = raceSeled.eventName.Split(" ")
                    If ar1(0) = "" Or ar1(0) Is Nothing Then
                        selectedCourse = ""
                    Else
                        selectedCourse = ar1(0)
                    End If
                Catch ex As Exception
                    selectedCourse = ""
                End Try
                ' A meeting needs to be on the Irish course list, match the include list and miss
                ' the exclude list before its children are fetched.
                If checkarray(raceSeled.eventName, betdaqirecourses) = False Then Continue For
                If checkcoursedets(raceSeled.eventName, ukgreykingcoursestoinc) = False Then Continue For
                If checkcoursedets(raceSeled.eventName, ukgreykingcoursestoexc) = True Then Continue For
                selectCourse = ba.getEvents(raceSeled.eventId)
                Dim faf As Integer = selectCourse.Length - 1
                Dim awinmarketdate As New ArrayList
                Dim awinmarketcourse As New ArrayList
                Dim awinmarketname As New ArrayList
                Dim awinmarketid As New ArrayList
                Dim awinmarketdateRacefirst As New ArrayList
                Dim awinmarketbsp As New ArrayList
                Dim faf_loop As Integer = 0, faf_loop1 As Integer = 0
                For Each race1 In selectCourse
                    ' Children named with the course are containers whose children are markets;
                    ' all other children are recorded as markets directly.
                    If race1.eventName.Contains(selectedCourse) Then
                        selectMarket = ba.getEvents(race1.eventId)
                        For Each race2 In selectMarket
                            If awinmarketdateRacefirst.Contains(race2.startTime) = True Then
                            Else
                                awinmarketdateRacefirst.Add(race2.startTime)
                            End If
                            awinmarketdate.Add(race2.startTime)
                            awinmarketcourse.Add(selectedCourse)
                            awinmarketname.Add(race2.eventName)
                            awinmarketid.Add(CStr(race2.eventId))
                            awinmarketbsp.Add(race2.bspMarket)
                        Next
                    Else
                        If awinmarketdateRacefirst.Contains(race1.startTime) = True Then
                        Else
                            awinmarketdateRacefirst.Add(race1.startTime)
                        End If

                        awinmarketdate.Add(race1.startTime)
                        awinmarketcourse.Add(selectedCourse)
                        awinmarketname.Add(race1.eventName)
                        awinmarketid.Add(CStr(race1.eventId))
                        awinmarketbsp.Add(race1.bspMarket)
                    End If
                Next
                faf_loop = 0
                faf_loop1 = 0
                ' Each distinct start time gives one candidate row, filled from every market
                ' recorded at that time.
                For faf_loop1 = 0 To awinmarketdateRacefirst.Count - 1
                    Dim raceRow As DataRow = allraces.NewRow
                    raceRow("Date") = awinmarketdateRacefirst.Item(faf_loop1)
                    raceRow("Course") = selectedCourse
                    Dim placedId = "0"
                    Dim _8Placed As String = "0"
                    Dim evenPlaced As String = "0"
                    Dim fivePlaced As String = "0"
                    Dim placeDisplay As String = ""
                    Dim _8PlaceDisplay As String = ""
                    Dim evenPlaceDisplay As String = ""
                    Dim fivePlaceDisplay As String = ""
                    For faf_loop = 0 To awinmarketdate.Count - 1
                        ' Only markets at this row's start time contribute; later matches of the
                        ' same market name overwrite earlier ones.
                        If CDate(awinmarketdateRacefirst.Item(faf_loop1)) = awinmarketdate(faf_loop) Then
                            If awinmarketname(faf_loop) = "Win Market" Then
                                raceRow("Event") = "No Details"
                                raceRow("EventID") = awinmarketid(faf_loop)
                                raceRow("EventID_BSP") = awinmarketbsp(faf_loop)
                                raceRow("Sport") = sport
                            End If
                            If awinmarketname(faf_loop) = "Place Market" Then
                                raceRow("Placed") = awinmarketid(faf_loop)
                                raceRow("Placed_BSP") = awinmarketbsp(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("2 Place Market") Then
                                placedId = awinmarketid(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("2 Place Market") Then
                                placeDisplay = awinmarketbsp(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("3 Place Market") Then
                                _8Placed = awinmarketid(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("3 Place Market") Then
                                _8PlaceDisplay = awinmarketbsp(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("4 Place Market") Then
                                evenPlaced = awinmarketid(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("4 Place Market") Then
                                evenPlaceDisplay = awinmarketbsp(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("5 Place Market") Then
                                fivePlaced = awinmarketid(faf_loop)
                            End If
                            If awinmarketname(faf_loop).Contains("5 Place Market") Then
                                fivePlaceDisplay = awinmarketbsp(faf_loop)
                            End If
                        End If
                        ' Same ladder as the UK loader: 3 place is preferred when present with 4,
                        ' but 5 is taken over 3 when no 4 exists, and "0" is written if none was
                        ' found.
                        If CInt(fivePlaced) <> 0 Then
                            If CInt(evenPlaced) = 0 Then
                                raceRow("4 TBP") = fivePlaced
                                raceRow("4 TBP_BSP") = fivePlaceDisplay
                            Else
                                If CInt(_8Placed) <> 0 Then
                                    raceRow("4 TBP") = _8Placed
                                    raceRow("4 TBP_BSP") = _8PlaceDisplay
                                Else
                                    If CInt(evenPlaced) <> 0 Then
                                        raceRow("4 TBP") = evenPlaced
                                        raceRow("4 TBP_BSP") = evenPlaceDisplay
                                    Else
                                        raceRow("4 TBP") = fivePlaced
                                        raceRow("4 TBP_BSP") = fivePlaceDisplay
                                    End If
                                End If
                            End If
                        Else
                            If CInt(_8Placed) <> 0 Then
                                raceRow("4 TBP") = _8Placed
                                raceRow("4 TBP_BSP") = _8PlaceDisplay
                            Else
                                If CInt(evenPlaced) <> 0 Then
                                    raceRow("4 TBP") = evenPlaced
                                    raceRow("4 TBP_BSP") = evenPlaceDisplay
                                Else
                                    raceRow("4 TBP") = fivePlaced
                                    raceRow("4 TBP_BSP") = fivePlaceDisplay
                                End If
                            End If

                        End If
                    Next
                    ' With altrace on and a 2 place market present, that market replaces Placed
                    ' and the old Placed values move into 4 TBP.
                    If profilesettings1.altrace = True Then
                        Dim marketNumbers As String = "0"
                        Dim marketDisplayNumbers As String = ""
                        If CDbl(placedId) = 0 Then
                        Else
                            Try
                                marketNumbers = raceRow("Placed").ToString
                                marketDisplayNumbers = raceRow("Placed_BSP").ToString
                            Catch ex As Exception
                                marketNumbers = "0"
                                marketDisplayNumbers = ""
                            End Try
                            raceRow("Placed") = placedId
                            raceRow("Placed_BSP") = placeDisplay
                            raceRow("4 TBP") = marketNumbers
                            raceRow("4 TBP_BSP") = marketDisplayNumbers
                        End If
                    End If
                    Dim raceName As String

                    If raceRow("Event") Is DBNull.Value Then
                        raceName = "Unknown"
                    Else
                        raceName = raceRow("Event")
                    End If

                    ' Rows lacking a Win Market id at their time are discarded rather than added
                    ' with empty keys.
                    If raceRow("EventID") Is DBNull.Value Then Continue For
                    allraces.Rows.Add(raceRow)
                Next
            Next
        Catch ex As Exception
            Dim messy As String
            messy = ex.Message
            ' The IRE prefix tells this failure apart from the UK one in the log; the load stops
            ' at the first error, and rows added before it are not removed here.
            savelog("There was an error loading the IRE meetings. The Error was - " & messy)
        Finally
            setdefault()
        End Try

    End Sub
End Module
