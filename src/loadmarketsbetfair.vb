' Turns race markets into rows of the shared allraces table, one row per meeting and start time,
' and supplies helpers that pull a distance token out of a market name. Each loader calls
' getEvents(7) on grussconnection.ba, picks the country entry by name and walks its meetings. It
' filters them with the profilesettings1 course include and exclude lists, then fetches each
' meeting's markets and groups them by start time. A row is added only if its event name and
' distance pass the profilesettings1 filters. Culture is switched with setculturevb.setoriginal
' and restored in a Finally, and errors go to savelog instead of being raised.
Imports DevComponents.DotNetBar
Imports System.Data.SQLite
Imports System.Data.OleDb
Partial Module loadmarketsbetfair
    ''' <summary>
    ''' Reads the distance from the first space-separated word of a name. "2m4f Hcap" gives "2m4f",
    ''' "1m Hcap" gives "1m", "6f Hcap" gives "6f", and "Hcap" gives "". Any exception, such as
    ''' Substring on a word shorter than the length it asks for, also returns "". For example "m"
    ''' alone asks for two characters from one and yields "".
    ''' </summary>
    Public Function converttodistance(ByVal dets As String) As String
        Dim outvalue As String = ""
        Try
            ' Null input makes Split throw, and the Catch turns that into "".
            Dim bits() As String = dets.Split(" ".ToCharArray)
            If bits(0).Contains("m") Then
                ' A word with both "m" and "f" takes its first four characters, so "1m2f" is kept
                ' whole. A word with only "m" or only "f" keeps two characters, so "1m" becomes
                ' "1m" and "6f" becomes "6f".
                If bits(0).Contains("f") Then
                    outvalue = bits(0).Substring(0, 4)
                Else
                    outvalue = bits(0).Substring(0, 2)
                End If
            ElseIf bits(0).Contains("f") Then
                outvalue = bits(0).Substring(0, 2)
            Else
                outvalue = ""
            End If
            Return outvalue
        Catch
            outvalue = ""
            Return outvalue
        End Try
    End Function
    ''' <summary>
    ''' Same rules as converttodistance, but reads the second word, so "R3 1m4f Alw" gives "1m4f". A
    ''' name with a single word throws IndexOutOfRangeException on bits(1), and the Catch returns
    ''' "".
    ''' </summary>
    Function converttodistanceusa(ByVal dets As String) As String
        Dim outvalue As String = ""
        Try
            Dim bits() As String = dets.Split(" ".ToCharArray)
            If bits(1).Contains("m") Then
                If bits(1).Contains("f") Then
                    outvalue = bits(1).Substring(0, 4)
                Else
                    outvalue = bits(1).Substring(0, 2)
                End If
            ElseIf bits(1).Contains("f") Then
                outvalue = bits(1).Substring(0, 2)
            Else
                outvalue = ""
            End If
            Return outvalue
        Catch
            outvalue = ""
            Return outvalue
        End Try
    End Function
    ''' <summary>
    ''' Rounds a metric distance in the second word down to whole hundreds and pads it to four
    ''' digits. "R1 1250m Hcp" strips the "m" to "1250", keeps "12" and returns "1200m". "R1 950m"
    ''' becomes "950", is padded to "0950" and returns "0900m". A second word without a lowercase
    ''' "m" returns "". A one-word name, or fewer than two characters left after the "m" is removed,
    ''' throws and also returns "".
    ''' </summary>
    Function converttodistanceaus(ByVal dets As String) As String
        Dim outvalue As String = ""
        Try
            Dim bits() As String = dets.Split(" ".ToCharArray)
            If bits(1).Contains("m") Then
                outvalue = bits(1).Replace("m", "")
                ' Padding three-digit values keeps Substring(0, 2) on the thousands and hundreds
                ' digits. Without it, "950" would give "95" and "9500m".
                If outvalue.Length = 3 Then
                    outvalue = "0" & outvalue
                End If
                outvalue = outvalue.Substring(0, 2) & "00m"
            Else
                outvalue = ""
            End If
            Return outvalue
        Catch
            outvalue = ""
            Return outvalue
        End Try
    End Function
    ''' <summary>
    ''' Same logic as converttodistanceaus: "R2 1400m" gives "1400m" and "R2 800m" gives "0800m".
    ''' </summary>
    Function converttodistancenzl(ByVal dets As String) As String
        Dim outvalue As String = ""
        Try
            Dim bits() As String = dets.Split(" ".ToCharArray)
            If bits(1).Contains("m") Then
                outvalue = bits(1).Replace("m", "")
                If outvalue.Length = 3 Then
                    outvalue = "0" & outvalue
                End If
                outvalue = outvalue.Substring(0, 2) & "00m"
            Else
                outvalue = ""
            End If
            Return outvalue
        Catch
            outvalue = ""
            Return outvalue
        End Try
    End Function
    ''' <summary>
    ''' Same logic as converttodistanceaus: "R5 1000m" gives "1000m" and "R5 1150m" gives "1100m".
    ''' </summary>
    Function converttodistancersa(ByVal dets As String) As String
        Dim outvalue As String = ""
        Try
            Dim bits() As String = dets.Split(" ".ToCharArray)
            If bits(1).Contains("m") Then
                outvalue = bits(1).Replace("m", "")
                If outvalue.Length = 3 Then
                    outvalue = "0" & outvalue
                End If
                outvalue = outvalue.Substring(0, 2) & "00m"
            Else
                outvalue = ""
            End If
            Return outvalue
        Catch
            outvalue = ""
            Return outvalue
        End Try
    End Function
    ''' <summary>
    ''' Rounds a metric distance in the second word up to the next multiple of 50 and returns four
    ''' digits plus "m". The letter may be either case.
    ''' </summary>
    Function converttodistanceukdogs(ByVal dets As String) As String
        Dim outvalue As String = ""
        Try
            Dim bits() As String = dets.Split(" ".ToCharArray)
            If bits(1).Contains("m") Or bits(1).Contains("M") Then
                outvalue = bits(1).Replace("m", "")
                outvalue = outvalue.Replace("M", "")
                ' "480" gives 480 / 50 = 9.6, Ceiling gives 10, times 50 gives 500. The Double is
                ' stored into the String outvalue as "500", which relies on implicit conversion. A
                ' non-numeric remainder such as "Mdn" makes CDbl throw, and the Catch returns "".
                outvalue = Math.Ceiling(CDbl(outvalue) / 50) * 50
                ' "500" is padded to "0500", and Substring(0, 3) plus "0m" returns "0500m". A
                ' four-digit value such as 1000 skips the padding and gives "100" & "0m" =
                ' "1000m". Both results end in "0m".
                If outvalue.Length = 3 Then
                    outvalue = "0" & outvalue
                End If
                outvalue = outvalue.Substring(0, 3) & "0m"
            Else
                outvalue = ""
            End If
            Return outvalue
        Catch
            outvalue = ""
            Return outvalue
        End Try
    End Function
    ''' <summary>
    ''' Loads the UK meetings into allraces. Rows are appended to the table, never cleared here, so
    ''' calling this twice adds the same races again.
    ''' </summary>
    Public Sub loadallUkwinbetfair()
        ' Written into each row's Sport column for every market that isn't in othermarketlist.
        Dim countrycode As String = "UK Horse"
        Dim ukcourselist = ""
        Dim ukcoursex = ""
        ' Each filter list is the converted course list followed by the raw profile list,
        ' comma-joined. Meetings can then match either form. If conversion returns "", the list
        ' stays "" and the raw list is not appended.
        ukcourselist = convertukracecoursetoNEWbetfair(profilesettings1.ukcourselist)
        ukcoursex = convertukracecoursetoNEWbetfair(profilesettings1.ukcourselistx)
        If ukcourselist <> "" Then
            ukcourselist = ukcourselist & "," & profilesettings1.ukcourselist
        End If
        If ukcoursex <> "" Then
            ukcoursex = ukcoursex & "," & profilesettings1.ukcourselistx
        End If
        Try
            ' The culture is switched before any event data is read and dates are compared. Both
            ' the early exit and the Finally call setdefault, so the culture is restored on every
            ' path out of the Try.
            setculturevb.setoriginal()
            Dim ALLevents As Object
            Dim ALLeventUK As Object
            Dim allmarkets As Object = Nothing
            ' The top-level list is searched for the entry named exactly "GB". Its children are
            ' the meetings, and the loop stops at the first match.
            ALLevents = grussconnection.ba.getEvents(7)
            Dim anevent As BettingAssistantCom.Application.BfEvent
            Dim theevent As BettingAssistantCom.Application.BfEvent
            For Each anevent In ALLevents
                If anevent.eventName = "GB" Then
                    ALLeventUK = grussconnection.ba.getEvents(anevent.eventId)
                    Exit For
                End If
            Next
            ' With no "GB" entry the sub returns without adding rows. The Finally runs on this
            ' Exit Sub as well.
            If ALLeventUK Is Nothing Then
                setculturevb.setdefault()
                Exit Sub
            End If
            ' Each child here is one meeting. Coursex is the first word of its name, falling back
            ' to "" if the split fails, and it fills the Course column of every row for that
            ' meeting.
            For Each anevent In ALLeventUK
                Dim Coursex As String = Nothing
                Try
                    Dim bits() As String = anevent.eventName.Split(" ")
                    If bits(0) = "" Or bits(0) Is Nothing Then
                        Coursex = ""
                    Else
                        Coursex = bits(0)
                    End If
                Catch
                    Coursex = ""
                End Try
                ' A meeting must appear in ukcourses, must match the include list, and must not
                ' match the exclude list. Failing any of these skips it before its markets are
                ' fetched. One matching both lists is skipped.
                If checkarray(anevent.eventName, ukcourses) = True Then
                    If checkcoursedets(anevent.eventName, ukcourselist) = True Then
                        If checkcoursedets(anevent.eventName, ukcoursex) = True Then
                            Continue For
                        End If
                    Else
                        Continue For
                    End If
                    ' A second getEvents call on the meeting's id returns its markets. A failure
                    ' here or below is logged with the course name, and the loop moves on to the
                    ' next meeting.
                    allmarkets = grussconnection.ba.getEvents(anevent.eventId)
                    Dim count As Integer = allmarkets.Length - 1
                    ' The arrays are parallel and indexed by market position, with one slot per
                    ' market. The courses array is filled but not read afterwards.
                    Dim times(count) As Date
                    Dim courses(count) As String
                    Dim eventdetails(count) As String
                    Dim eventids(count) As String
                    Dim datearraylist As New ArrayList
                    Dim bspmarket(count) As String
                    Dim i As Integer = 0
                    For Each theevent In allmarkets
                        ' datearraylist collects each distinct start time once, in first-seen
                        ' order. Each entry becomes one candidate row, so markets sharing a start
                        ' time belong to the same race.
                        If datearraylist.Contains(theevent.startTime) = True Then
                        Else
                            datearraylist.Add(theevent.startTime)
                        End If
                        times(i) = theevent.startTime
                        courses(i) = Coursex
                        eventdetails(i) = theevent.eventName
                        eventids(i) = CStr(theevent.eventId)
                        bspmarket(i) = theevent.bspMarket

                        i = i + 1
                    Next
                    Try
                        Dim x As Integer = 0
                        Dim x2 As Integer = 0
                        Dim theind As Integer = datearraylist.Count - 1
                        For x2 = 0 To theind
                            ' NewRow gives a detached row with the table's columns. Only rows that
                            ' pass the filters below are added; the others are discarded.
                            Dim row As DataRow = allraces.NewRow
                            row("Date") = datearraylist(x2)
                            row("Course") = Coursex
                            Dim racepart2 = "0"
                            Dim racepart3 = "0"
                            Dim racepart4 = "0"
                            Dim racepart5 = "0"
                            Dim racepart2bsp = ""
                            Dim racepart3bsp = ""
                            Dim racepart4bsp = ""
                            Dim racepart5bsp = ""
                            Dim eventt As String
                            ' Every market is scanned for each start time, so a meeting with n
                            ' markets and d start times does n times d checks.
                            For x = 0 To times.Length - 1
                                If CDate(datearraylist(x2)) = times(x) Then
                                    ' Any market not named in othermarketlist sets the Event
                                    ' columns. If several qualify, the last one in the list wins.
                                    If checkarray(eventdetails(x), othermarketlist) = False Then
                                        row("Event") = eventdetails(x)
                                        row("EventID") = eventids(x)
                                        row("EventID_BSP") = bspmarket(x)
                                        row("Sport") = countrycode
                                    End If
                                    ' Only markets whose names contain these exact phrases are
                                    ' recorded. An id stays "0", and its BSP value "", when no
                                    ' market at that time carries the phrase.
                                    If eventdetails(x).Contains("To Be Placed") Then
                                        row("Placed") = eventids(x)
                                        row("Placed_BSP") = bspmarket(x)
                                    End If
                                    If eventdetails(x).Contains("2 TBP") Or eventdetails(x).Contains("2 Places") Then
                                        racepart2 = eventids(x)
                                    End If
                                    If eventdetails(x).Contains("2 TBP") Or eventdetails(x).Contains("2 Places") Then
                                        racepart2bsp = bspmarket(x)
                                    End If
                                    If eventdetails(x).Contains("3 TBP") Then
                                        racepart3 = eventids(x)
                                    End If
                                    If eventdetails(x).Contains("3 TBP") Then
                                        racepart3bsp = bspmarket(x)
                                    End If
                                    If eventdetails(x).Contains("4 TBP") Then
                                        racepart4 = eventids(x)
                                    End If
                                    If eventdetails(x).Contains("4 TBP") Then
                                        racepart4bsp = bspmarket(x)
                                    End If
                                    If eventdetails(x).Contains("5 TBP") Then
                                        racepart5 = eventids(x)
                                    End If
                                    If eventdetails(x).Contains("5 TBP") Then
                                        racepart5bsp = bspmarket(x)
                                    End If
                                End If
                                ' This choice runs after every market, not once, so the final "4
                                ' TBP" value reflects all markets scanned. With 5 TBP set, it uses
                                ' 5 TBP if 4 TBP is absent, otherwise 3 TBP if present, otherwise
                                ' 4 TBP. Without 5 TBP, it uses 3 TBP, then 4 TBP, then the unset
                                ' 5 TBP value "0". For example, with 3 TBP = "111" and 4 TBP =
                                ' "222" and no 5 TBP, the column gets "111". An id CInt cannot
                                ' convert raises and is logged by the per-course handler.
                                If CInt(racepart5) <> 0 Then
                                    If CInt(racepart4) = 0 Then
                                        row("4 TBP") = racepart5
                                        row("4 TBP_BSP") = racepart5bsp
                                    Else
                                        If CInt(racepart3) <> 0 Then
                                            row("4 TBP") = racepart3
                                            row("4 TBP_BSP") = racepart3bsp
                                        Else
                                            If CInt(racepart4) <> 0 Then
                                                row("4 TBP") = racepart4
                                                row("4 TBP_BSP") = racepart4bsp
                                            Else
                                                row("4 TBP") = racepart5
                                                row("4 TBP_BSP") = racepart5bsp
                                            End If
                                        End If
                                    End If
                                Else
                                    If CInt(racepart3) <> 0 Then
                                        row("4 TBP") = racepart3
                                        row("4 TBP_BSP") = racepart3bsp
                                    Else
                                        If CInt(racepart4) <> 0 Then
                                            row("4 TBP") = racepart4
                                            row("4 TBP_BSP") = racepart4bsp
                                        Else
                                            row("4 TBP") = racepart5
                                            row("4 TBP_BSP") = racepart5bsp
                                        End If
                                    End If
                                End If
                            Next
                            ' When altrace is on and a "2 TBP" or "2 Places" market exists, the
                            ' place columns are swapped. The two-place market becomes Placed, and
                            ' the former Placed values move to "4 TBP", replacing the choice made
                            ' above.
                            If profilesettings1.altrace = True Then
                                Dim racepart4t = "0"
                                Dim racepart4tbsp = ""
                                If racepart2 = 0 Then
                                Else
                                    Try
                                        ' A row with no Placed value yields an empty string from
                                        ' DBNull.ToString. "4 TBP" then becomes "" rather than
                                        ' "0".
                                        racepart4t = row("Placed").ToString
                                        racepart4tbsp = row("Placed_BSP").ToString
                                    Catch
                                        racepart4t = "0"
                                        racepart4tbsp = ""
                                    End Try
                                    row("Placed") = racepart2
                                    row("Placed_BSP") = racepart2bsp
                                    row("4 TBP") = racepart4t
                                    row("4 TBP_BSP") = racepart4tbsp
                                End If
                            End If
                            ' A start time with no market outside othermarketlist has no Event. It
                            ' is filtered under the name "Unknown".
                            If row("Event") Is DBNull.Value Then
                                eventt = "Unknown"
                            Else
                                eventt = row("Event")
                            End If
                            ' The event name must match ukhorselist and must not match
                            ' ukhorselistx. An unmatched name skips this start time.
                            If checkeventdets(eventt, profilesettings1.ukhorselist) = True Then
                                If checkeventdets(eventt, profilesettings1.ukhorselistx) = True Then
                                Else
                                    ' The distance comes from the event name's first word. An
                                    ' unreadable distance is filtered as "NK", so the distance
                                    ' lists can include or exclude such races.
                                    Dim dist = converttodistance(eventt)
                                    If dist = "" Then
                                        dist = "NK"
                                    End If
                                    If checkdistancematch(dist, profilesettings1.ukdistancelist) = True Then
                                        If checkdistancematch(dist, profilesettings1.ukdistancelistx) = True Then
                                        Else
                                            ' The row is added only after the course, event-name
                                            ' and distance checks all pass.
                                            allraces.Rows.Add(row)
                                        End If
                                    Else
                                    End If
                                End If
                            Else
                                Continue For
                            End If
                        Next
                    Catch ex As Exception
                        savelog("There was an error fetching the " & Coursex & " markets. The Error was - " & ex.Message)
                    End Try
                End If
            Next
        Catch ex As Exception
            ' Any other error ends the whole load and is logged.
            Dim str As String = ex.Message
            ' Errors outside the per-meeting handler, such as a failure in the first getEvents
            ' call, end the whole load.
            savelog("There was an error loading the UK meetings. The Error was - " & str)
        Finally
            setculturevb.setdefault()
        End Try

    End Sub
    ''' <summary>
    ''' Same flow as loadallUkwinbetfair for the "IRE" entry. It uses irecourses and the converted
    ''' Irish course lists. It keeps the ukhorselist, ukdistancelist and "UK Horse" Sport values.
    ''' Rows with no Event are skipped rather than filtered as "Unknown".
    ''' </summary>
    Public Sub loadallirewinbetfair()
        Dim countrycode As String = "UK Horse"
        Dim ukcourselist = ""
        Dim ukcoursex = ""
        ' The include and exclude lists are built the same way as in the UK loader, from the
        ' irecourselist settings.
        ukcourselist = convertireracecoursetoNEWbetfair(profilesettings1.irecourselist)
        ukcoursex = convertireracecoursetoNEWbetfair(profilesettings1.irecourselistx)
        If ukcourselist <> "" Then
            ukcourselist = ukcourselist & "," & profilesettings1.irecourselist
        End If
        If ukcoursex <> "" Then
            ukcoursex = ukcoursex & "," & profilesettings1.irecourselistx
        End If
        Try
            setculturevb.setoriginal()
            Dim ALLevents As Object
            Dim ALLeventUK As Object
            Dim allmarkets As Object = Nothing
            ALLevents = grussconnection.ba.getEvents(7)
            Dim anevent As BettingAssistantCom.Application.BfEvent
            Dim theevent As BettingAssistantCom.Application.BfEvent
            For Each anevent In ALLevents
                ' The "IRE" entry is stored in ALLeventUK. A missing entry returns with no rows
                ' added.
                If anevent.eventName = "IRE" Then
                    ALLeventUK = grussconnection.ba.getEvents(anevent.eventId)
                    Exit For
                End If
            Next
            If ALLeventUK Is Nothing Then
                setculturevb.setdefault()
                Exit Sub
            End If
            For Each anevent In ALLeventUK
                Dim Coursex As String = Nothing
                Try
                    Dim bits() As String = anevent.eventName.Split(" ")
                    If bits(0) = "" Or bits(0) Is Nothing Then
                        Coursex = ""
                    Else
                        Coursex = bits(0)
                    End If
                Catch
                    Coursex = ""
                End Try
                ' A meeting must be in irecourses and pass the include and exclude course lists
                ' before its markets are fetched.
                If checkarray(anevent.eventName, irecourses) = True Then
                    If checkcoursedets(anevent.eventName, ukcourselist) = True Then
                        If checkcoursedets(anevent.eventName, ukcoursex) = True Then
                            Continue For
                        End If
                    Else
                        Continue For
                    End If
                    allmarkets = grussconnection.ba.getEvents(anevent.eventId)
                    Dim count As Integer = allmarkets.Length - 1
                    Dim times(count) As Date
                    Dim courses(count) As String
                    Dim eventdetails(count) As String
                    Dim eventids(count) As String
                    ' eventidsbsp plays the role bspmarket has in the UK loader, holding each
                    ' market's bspMarket value.
                    Dim eventidsbsp(count) As String
                    Dim datearraylist As New ArrayList
                    Dim i As Integer = 0
                    For Each theevent In allmarkets
                        If datearraylist.Contains(theevent.startTime) = True Then
                        Else
                            datearraylist.Add(theevent.startTime)
                        End If
                        times(i) = theevent.startTime
                        courses(i) = Coursex
                        eventdetails(i) = theevent.eventName
                        eventids(i) = CStr(theevent.eventId)
                        eventidsbsp(i) = theevent.bspMarket

                        i = i + 1
                    Next
                    Try
                        Dim x As Integer = 0
                        Dim x2 As Integer = 0
                        Dim theind As Integer = datearraylist.Count - 1
                        For x2 = 0 To theind
                            Dim row As DataRow = allraces.NewRow
                            row("Date") = datearraylist(x2)
                            row("Course") = Coursex
                            Dim racepart2 = "0"
                            Dim racepart3 = "0"
                            Dim racepart4 = "0"
                            Dim racepart5 = "0"
                            Dim racepart2bsp = ""
                            Dim racepart3bsp = ""
                            Dim racepart4bsp = ""
                            Dim racepart5bsp = ""
                            For x = 0 To times.Length - 1
                                ' Markets are matched to a start time by comparing each stored
                                ' Date with the distinct time converted back with CDate.
                                If CDate(datearraylist(x2)) = times(x) Then
                                    If checkarray(eventdetails(x), othermarketlist) = False Then
                                        row("Event") = eventdetails(x)
                                        row("EventID") = eventids(x)
                                        row("EventID_BSP") = eventidsbsp(x)
                                        row("Sport") = countrycode
                                    End If
                                    If eventdetails(x).Contains("To Be Placed") Then
                                        row("Placed") = eventids(x)
                                        row("Placed_BSP") = eventidsbsp(x)
                                    End If
                                    If eventdetails(x).Contains("2 TBP") Or eventdetails(x).Contains("2 Places") Then
                                        racepart2 = eventids(x)
                                    End If
                                    If eventdetails(x).Contains("2 TBP") Or eventdetails(x).Contains("2 Places") Then
                                        racepart2bsp = eventidsbsp(x)
                                    End If
                                    If eventdetails(x).Contains("3 TBP") Then
                                        racepart3 = eventids(x)
                                    End If
                                    If eventdetails(x).Contains("3 TBP") Then
                                        racepart3bsp = eventidsbsp(x)
                                    End If
                                    If eventdetails(x).Contains("4 TBP") Then
                                        racepart4 = eventids(x)
                                    End If
                                    If eventdetails(x).Contains("4 TBP") Then
                                        racepart4bsp = eventidsbsp(x)
                                    End If
                                    If eventdetails(x).Contains("5 TBP") Then
                                        racepart5 = eventids(x)
                                    End If
                                    If eventdetails(x).Contains("5 TBP") Then
                                        racepart5bsp = eventidsbsp(x)
                                    End If
                                End If
                                ' The priority order is the same as in the UK loader, and it is
                                ' re-evaluated after every market.
                                If CInt(racepart5) <> 0 Then
                                    If CInt(racepart4) = 0 Then
                                        row("4 TBP") = racepart5
                                        row("4 TBP_BSP") = racepart5bsp
                                    Else
                                        If CInt(racepart3) <> 0 Then
                                            row("4 TBP") = racepart3
                                            row("4 TBP_BSP") = racepart3bsp
                                        Else
                                            If CInt(racepart4) <> 0 Then
                                                row("4 TBP") = racepart4
                                                row("4 TBP_BSP") = racepart4bsp
                                            Else
                                                row("4 TBP") = racepart5
                                                row("4 TBP_BSP") = racepart5bsp
                                            End If
                                        End If
                                    End If
                                Else
                                    If CInt(racepart3) <> 0 Then
                                        row("4 TBP") = racepart3
                                        row("4 TBP_BSP") = racepart3bsp
                                    Else
                                        If CInt(racepart4) <> 0 Then
                                            row("4 TBP") = racepart4
                                            row("4 TBP_BSP") = racepart4bsp
                                        Else
                                            row("4 TBP") = racepart5
                                            row("4 TBP_BSP") = racepart5bsp
                                        End If
                                    End If
                                End If
                            Next
                            ' With altrace on and a two-place market present, the two-place market
                            ' becomes Placed and the old Placed values move to "4 TBP".
                            If profilesettings1.altrace = True Then
                                Dim racepart4t = "0"
                                Dim racepart4tbsp = ""
                                If racepart2 = 0 Then
                                Else
                                    Try
                                        racepart4t = row("Placed").ToString
                                        racepart4tbsp = row("Placed_BSP").ToString
                                    Catch
                                        racepart4t = "0"
                                        racepart4tbsp = ""
                                    End Try
                                    row("Placed") = racepart2
                                    row("Placed_BSP") = racepart2bsp
                                    row("4 TBP") = racepart4t
                                    row("4 TBP_BSP") = racepart4tbsp
                                End If
                            End If
                            ' Unlike the UK loader, a start time with no Event is dropped here,
                            ' never named "Unknown".
                            If IsDBNull(row("Event")) Then
                                Continue For
                            Else
                                Dim eventt As String
                                eventt = row("Event")
                                ' The event-name and distance checks reuse the UK include and
                                ' exclude settings.
                                If checkeventdets(eventt, profilesettings1.ukhorselist) = True Then
                                    If checkeventdets(eventt, profilesettings1.ukhorselistx) = True Then
                                    Else
                                        Dim dist = converttodistance(eventt)
                                        If dist = "" Then
                                            dist = "NK"
                                        End If
                                        If checkdistancematch(dist, profilesettings1.ukdistancelist) = True Then
                                            If checkdistancematch(dist, profilesettings1.ukdistancelistx) = True Then
                                            Else
                                                ' Only rows passing the course, event-name and
                                                ' distance checks reach allraces.
                                                allraces.Rows.Add(row)
                                            End If
                                        Else
                                        End If
                                    End If
                                Else
                                    Continue For
                                End If
                            End If
                        Next
                    Catch ex As Exception
                        ' A failure is logged with the meeting's first word, and loading continues
                        ' with the next Irish meeting.
                        savelog("There was an error fetching the " & Coursex & " markets. The Error was - " & ex.Message)
                    End Try
                End If
            Next
        Catch ex As Exception
            savelog("There was an error loading the IRE meetings. The Error was - " & ex.Message)
        Finally
            ' The culture is restored whether the load finished, failed or returned early.
            setculturevb.setdefault()
        End Try

    End Sub
End Module
