' Builds the lists of soccer and tennis markets to load by walking the Betdaq event tree through
' ba.getEvents, starting from a fixed root id per sport. Each top-level category must be in the
' converted include list and not in the converted exclude list from profilesettings1; its children
' are then fetched up to four levels deeper. Matching markets become DataRows: soccer rows go into
' globalloadmarkets.allracesNEW, tennis rows into globalloadmarkets.allraces. Both subs call
' setoriginal before any work and show progress on the loadingselections form. A Finally block
' calls setdefault and closes that form on every exit, and any exception is only written to the
' log through savelog.
Partial Module loadmarketsbetdaq


    ''' <summary>
    ''' Soccer loader: for a non-matching child, each level from the third down calls getEvents on
    ''' it and searches its children, so every subtree is descended until a wanted market name is
    ''' found. The Event column always holds the name of the matched market's parent node.
    ''' </summary>
    Sub loadsoccermarketsbetdaqMULTI()

        ' allplacedraces is the include list and allplacedracesx the exclude list, both converted
        ' into the form checksoccercoursedets compares category names against.
        Dim allplacedraces = ""
        Dim allplacedracesx = ""

        allplacedraces = globalloadmarkets.convertsoccerracecoursetobetdaq(profilesettings1.soccercourselist)
        allplacedracesx = globalloadmarkets.convertsoccerracecoursetobetdaq(profilesettings1.soccercourselistx)

        Dim errormsg = ""

        Try

            ' Must run before anything else in the Try, because the Finally block's setdefault
            ' runs on every exit, including the early Exit Sub calls below.
            setoriginal()

            ' One result array per tree depth, reused across iterations: objTypes holds
            ' categories, objTypes2 their events, and objTypes3 to objTypes5 the deeper children
            ' searched for markets.
            Dim objTypes As Object() = Nothing
            Dim objTypes2 As Object() = Nothing
            Dim objTypes3 As Object() = Nothing
            Dim objTypes4 As Object() = Nothing
            Dim objTypes5 As Object() = Nothing

            ' The first four levels are typed as BfEvent; the fifth level's variable is declared
            ' as Object in its own loop and is late-bound.
            Dim ev As BettingAssistantBetdaqCom.Application.BfEvent
            Dim ev2 As BettingAssistantBetdaqCom.Application.BfEvent
            Dim ev3 As BettingAssistantBetdaqCom.Application.BfEvent
            Dim ev4 As BettingAssistantBetdaqCom.Application.BfEvent

            ' Split on "," keeps any surrounding spaces, and Contains compares whole elements
            ' exactly. A saved value of "X,All Soccer Matches (All Match Odds Only)" sets the
            ' Match Odds flag, but one stored with ", " would not match.
            Dim allracesoptions() As String = Split(profilesettings1.dailyqplchecked, ",")
            Dim selallsoccermo = False
            Dim selallsoccerbts = False
            Dim selallsoccerou15 = False
            Dim selallsoccerou25 = False

            If allracesoptions.Contains("All Soccer Matches (All Match Odds Only)") Then
                selallsoccermo = True
            End If

            If allracesoptions.Contains("All Soccer Matches (All Both Teams To Score)") Then
                selallsoccerbts = True
            End If

            If allracesoptions.Contains("All Soccer Matches (All Over/Under 1.5 Goals)") Then
                selallsoccerou15 = True
            End If

            If allracesoptions.Contains("All Soccer Matches (All Over/Under 2.5 Goals)") Then
                selallsoccerou25 = True
            End If

            ' foundone is never read.
            Dim foundone = False

            'get basic event categories (football)
            objTypes = ba.getEvents(100003)

            ' With no categories at all, nothing is loaded; the Finally block still runs on this
            ' Exit Sub.
            If objTypes Is Nothing Then Exit Sub

            ' runners counts categories reached so far and is shown as "runners / total" in the
            ' form title.
            Dim runners As Integer = 0
            'countries
            loadingselections.bar.Maximum = objTypes.Length
            ' The bar is incremented once before the loop and once per category. With 10
            ' categories, the tenth increment would exceed Maximum, but ProgressBar.Increment
            ' stops at Maximum.
            loadingselections.bar.Minimum = 0
            loadingselections.bar.Value = 0

            ' The first caption reads "0 / N" until the loop starts.
            loadingselections.Text = "Soccer - Fetching Data from Available Leagues - " & runners & " / " & objTypes.Length
            loadingselections.Show()
            loadingselections.BringToFront()

            loadingselections.bar.Increment(1)

            For Each ev In objTypes
                runners = runners + 1
                loadingselections.Text = "Soccer - Fetching Data from Available Leagues - " & runners & " / " & objTypes.Length
                loadingselections.Show()
                loadingselections.BringToFront()

                loadingselections.bar.Increment(1)
                ' A Nothing entry ends the whole load rather than skipping one category, and rows
                ' already added stay in the table.
                If ev Is Nothing Then
                    setdefault()
                    loadingselections.Close()
                    Exit Sub
                End If

                '***********************************************
                'determin what category you have
                '***********************************************
                If ev.eventName = "Soccer Coupons" Then
                    ' This category is dropped before its name is split or checked against the
                    ' lists.
                    GoTo skipsplit
                End If

                ' The country is the first space-separated word of the category name, so "England
                ' Premier League" gives "England" for the Course column.
                Dim categ() As String = ev.eventName.Split(" ")
                Dim country As String = categ(0)

                '***********************************************
                'remove unwanted events from the list of selections
                '***********************************************

                Dim fnd = checksoccercoursedets(ev.eventName, allplacedraces)
                ' A category is processed only if checksoccercoursedets finds it in the include
                ' list; every other category jumps to the end of the loop.
                If fnd Then
                    'remove selection
                Else
                    GoTo skipsplit
                End If

                ' The exclude list is checked after the include list, so a category in both lists
                ' is skipped.
                Dim fnd2 = checksoccercoursedets(ev.eventName, allplacedracesx)
                If fnd2 Then
                    GoTo skipsplit
                    'remove selection
                End If

                'now get the track listings (will be empty at start) --- ev = track1, contains races

                objTypes2 = ba.getEvents(ev.eventId)

                ' If getEvents returns Nothing at this or any deeper level, that level is treated
                ' as empty and the load carries on.
                For Each ev2 In If(objTypes2, New Object() {})

                    'now get the race listing

                    objTypes3 = ba.getEvents(ev2.eventId)

                    ' Third level: these children of an event are tested as markets first and are
                    ' only searched deeper if no wanted name matches.
                    For Each ev3 In If(objTypes3, New Object() {})

                        ' The four checks run in a fixed order, and a market name can satisfy at
                        ' most one of them. The first match adds a row, and Continue For moves to
                        ' the next sibling without calling getEvents on that market.
                        If selallsoccermo = True Then
                            If ev3.eventName = "Match Odds" Then
                                ' Course comes from the top-level category and Event from the
                                ' parent ev2. Date, EventID and EventID_BSP come from the market
                                ' itself, while Placed and "4 TBP" are always zero for soccer.
                                Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                row("Course") = country
                                row("Event") = ev2.eventName
                                row("Date") = ev3.startTime
                                row("EventID") = ev3.eventId
                                row("Placed") = 0
                                row("4 TBP") = 0
                                row("EventID_BSP") = ev3.bspMarket

                                globalloadmarkets.allracesNEW.Rows.Add(row)
                                Continue For
                            End If
                        End If

                        If selallsoccerbts = True Then
                            ' Three spellings of the market name are accepted, and comparison is
                            ' exact and case-sensitive for each.
                            If ev3.eventName = "Both Teams To Score" Or ev3.eventName = "Both teams to Score?" Or ev3.eventName = "Both Teams to Score" Then
                                Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                row("Course") = country
                                row("Event") = ev2.eventName
                                row("Date") = ev3.startTime
                                row("EventID") = ev3.eventId
                                row("Placed") = 0
                                row("4 TBP") = 0
                                row("EventID_BSP") = ev3.bspMarket

                                globalloadmarkets.allracesNEW.Rows.Add(row)
                                Continue For
                            End If
                        End If

                        If selallsoccerou15 = True Then
                            ' Over/under markets appear under either naming form, and the line is
                            ' part of the exact text.
                            If ev3.eventName = "Under/Over - Goals (1.5)" Or ev3.eventName = "Total (1.5)" Then
                                Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                row("Course") = country
                                row("Event") = ev2.eventName
                                row("Date") = ev3.startTime
                                row("EventID") = ev3.eventId
                                row("Placed") = 0
                                row("4 TBP") = 0
                                row("EventID_BSP") = ev3.bspMarket

                                globalloadmarkets.allracesNEW.Rows.Add(row)
                                Continue For
                            End If
                        End If

                        If selallsoccerou25 = True Then
                            If ev3.eventName = "Under/Over - Goals (2.5)" Or ev3.eventName = "Total (2.5)" Then
                                Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                row("Course") = country
                                row("Event") = ev2.eventName
                                row("Date") = ev3.startTime
                                row("EventID") = ev3.eventId
                                row("Placed") = 0
                                row("4 TBP") = 0
                                row("EventID_BSP") = ev3.bspMarket

                                globalloadmarkets.allracesNEW.Rows.Add(row)
                                Continue For
                            End If
                        End If

                        'now get the contents of each race
                        objTypes4 = ba.getEvents(ev3.eventId)

                        ' Reached only when ev3 matched no wanted market, so ev3 is treated as a
                        ' container. Each such node costs one extra getEvents call, and the number
                        ' of calls grows with the size of the tree.
                        For Each ev4 In If(objTypes4, New Object() {})

                            If selallsoccermo = True Then
                                If ev4.eventName = "Match Odds" Then
                                    Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                    row("Course") = country
                                    ' One level deeper, the parent name used for Event is now
                                    ' ev3's.
                                    row("Event") = ev3.eventName
                                    row("Date") = ev4.startTime
                                    row("EventID") = ev4.eventId
                                    row("Placed") = 0
                                    row("4 TBP") = 0
                                    row("EventID_BSP") = ev4.bspMarket

                                    globalloadmarkets.allracesNEW.Rows.Add(row)
                                    Continue For
                                End If
                            End If

                            If selallsoccerbts = True Then
                                If ev4.eventName = "Both Teams To Score" Or ev4.eventName = "Both teams to Score?" Or ev4.eventName = "Both Teams to Score" Then
                                    Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                    row("Course") = country
                                    row("Event") = ev3.eventName
                                    row("Date") = ev4.startTime
                                    row("EventID") = ev4.eventId
                                    row("Placed") = 0
                                    row("4 TBP") = 0
                                    row("EventID_BSP") = ev4.bspMarket

                                    globalloadmarkets.allracesNEW.Rows.Add(row)
                                    Continue For
                                End If
                            End If

                            If selallsoccerou15 = True Then
                                If ev4.eventName = "Under/Over - Goals (1.5)" Or ev4.eventName = "Total (1.5)" Then
                                    Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                    row("Course") = country
                                    row("Event") = ev3.eventName
                                    row("Date") = ev4.startTime
                                    row("EventID") = ev4.eventId
                                    row("Placed") = 0
                                    row("4 TBP") = 0
                                    row("EventID_BSP") = ev4.bspMarket

                                    globalloadmarkets.allracesNEW.Rows.Add(row)
                                    Continue For
                                End If
                            End If

                            If selallsoccerou25 = True Then
                                If ev4.eventName = "Under/Over - Goals (2.5)" Or ev4.eventName = "Total (2.5)" Then
                                    Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                    row("Course") = country
                                    row("Event") = ev3.eventName
                                    row("Date") = ev4.startTime
                                    row("EventID") = ev4.eventId
                                    row("Placed") = 0
                                    row("4 TBP") = 0
                                    row("EventID_BSP") = ev4.bspMarket

                                    globalloadmarkets.allracesNEW.Rows.Add(row)
                                    Continue For
                                End If
                            End If

                            ' The fifth level is the deepest searched; markets nested below it are
                            ' never found.
                            objTypes5 = ba.getEvents(ev4.eventId)

                            ' ev5 is an Object, so eventName, startTime, eventId and bspMarket are
                            ' resolved at run time; a child lacking one raises an exception, which
                            ' ends the load.
                            For Each ev5 As Object In If(objTypes5, New Object() {})

                                If selallsoccermo = True Then
                                    If ev5.eventName = "Match Odds" Then
                                        Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                        row("Course") = country
                                        row("Event") = ev4.eventName
                                        row("Date") = ev5.startTime
                                        row("EventID") = ev5.eventId
                                        row("Placed") = 0
                                        row("4 TBP") = 0
                                        row("EventID_BSP") = ev5.bspMarket

                                        globalloadmarkets.allracesNEW.Rows.Add(row)
                                        ' Continue For moves on to the next sibling market, as at
                                        ' the other levels.
                                        Continue For
                                    End If
                                End If

                                If selallsoccerbts = True Then
                                    If ev5.eventName = "Both Teams To Score" Or ev5.eventName = "Both teams to Score?" Or ev5.eventName = "Both Teams to Score" Then
                                        Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                        row("Course") = country
                                        row("Event") = ev4.eventName
                                        row("Date") = ev5.startTime
                                        row("EventID") = ev5.eventId
                                        row("Placed") = 0
                                        row("4 TBP") = 0
                                        row("EventID_BSP") = ev5.bspMarket

                                        globalloadmarkets.allracesNEW.Rows.Add(row)
                                        Continue For
                                    End If
                                End If

                                If selallsoccerou15 = True Then
                                    If ev5.eventName = "Under/Over - Goals (1.5)" Or ev5.eventName = "Total (1.5)" Then
                                        Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                        row("Course") = country
                                        row("Event") = ev4.eventName
                                        row("Date") = ev5.startTime
                                        row("EventID") = ev5.eventId
                                        row("Placed") = 0
                                        row("4 TBP") = 0
                                        row("EventID_BSP") = ev5.bspMarket

                                        globalloadmarkets.allracesNEW.Rows.Add(row)
                                        Continue For
                                    End If
                                End If

                                If selallsoccerou25 = True Then
                                    If ev5.eventName = "Under/Over - Goals (2.5)" Or ev5.eventName = "Total (2.5)" Then
                                        Dim row As DataRow = globalloadmarkets.allracesNEW.NewRow

                                        row("Course") = country
                                        row("Event") = ev4.eventName
                                        row("Date") = ev5.startTime
                                        row("EventID") = ev5.eventId
                                        row("Placed") = 0
                                        row("4 TBP") = 0
                                        row("EventID_BSP") = ev5.bspMarket

                                        ' No Continue For is needed here because this is the last
                                        ' statement in the loop body.
                                        globalloadmarkets.allracesNEW.Rows.Add(row)
                                    End If
                                End If
                            Next
                        Next
                    Next
                Next

' The label sits just before Next, so each GoTo skipsplit moves on to the next top-level category.
skipsplit:
            Next

        Catch ex As Exception
            ' Only the message text is logged; rows added before the failure remain in allracesNEW
            ' and the load is not retried.
            Dim thestring = ex.Message()
            savelog("There was an error loading the soccer markets. The Error was - " & thestring)

        Finally

            ' Runs after normal completion, after any Exit Sub and after a logged exception, so
            ' the form is always closed.
            setdefault()
            loadingselections.Close()

        End Try


    End Sub

    '**********************************************************

    Sub loadtennismarketsbetdaq()

        ' Tennis include and exclude lists come from converttennistobetdaq. The exclude string is
        ' also searched below for "Doubles" and "Singles" to drop whole match types.
        Dim allplacedraces = ""
        Dim allplacedracesx = ""

        allplacedraces = globalloadmarkets.converttennistobetdaq(profilesettings1.tennislist)
        allplacedracesx = globalloadmarkets.converttennistobetdaq(profilesettings1.tennislistx)

        Dim errormsg = ""

        Try

            ' Paired with setdefault in the Finally block, which runs on every exit path below.
            setoriginal()

            Dim objTypes As Object() = Nothing
            Dim objTypes2 As Object() = Nothing
            Dim objTypes3 As Object() = Nothing
            Dim objTypes4 As Object() = Nothing
            Dim objTypes5 As Object() = Nothing

            Dim ev As BettingAssistantBetdaqCom.Application.BfEvent
            Dim ev2 As BettingAssistantBetdaqCom.Application.BfEvent
            Dim ev3 As BettingAssistantBetdaqCom.Application.BfEvent
            Dim ev4 As BettingAssistantBetdaqCom.Application.BfEvent

            ' foundone is never read.
            Dim foundone = False

            'get basic event categories (tennis)

            objTypes = ba.getEvents(100005)

            ' With no competitions returned, nothing is loaded; the Finally block still restores
            ' defaults and closes the form.
            If objTypes Is Nothing Then Exit Sub

            Dim runners As Integer = 0
            'countries
            loadingselections.bar.Maximum = objTypes.Length
            loadingselections.bar.Minimum = 0
            loadingselections.bar.Value = 0

            loadingselections.Text = "Tennis - Fetching Data from Available Competitions - " & runners & " / " & objTypes.Length
            loadingselections.Show()
            loadingselections.BringToFront()

            loadingselections.bar.Increment(1)

            For Each ev In objTypes
                runners = runners + 1
                loadingselections.Text = "Tennis - Fetching Data from Available Competitions - " & runners & " / " & objTypes.Length
                loadingselections.Show()
                loadingselections.BringToFront()

                loadingselections.bar.Increment(1)
                ' A Nothing entry ends the whole load; unlike the soccer loader, the form is not
                ' closed here, but the Finally block closes it.
                If ev Is Nothing Then
                    setdefault()
                    Exit Sub
                End If

                '***********************************************
                'determin what category you have
                '***********************************************

                Dim categ() As String = ev.eventName.Split(" ")
                ' The first word of the competition name becomes the Course value for every row
                ' beneath it.
                Dim country As String = categ(0)

                '***********************************************
                'remove unwanted events from the list of selections
                '***********************************************

                Dim fnd = checktennisdets(ev.eventName, allplacedraces)
                ' A competition must appear in the include list, otherwise it is skipped entirely.
                If fnd Then
                    'remove selection
                Else
                    GoTo skipsplit
                End If

                Dim fnd2 = checktennisdets(ev.eventName, allplacedracesx)
                ' The exclude list wins over the include list when a competition is in both.
                If fnd2 Then
                    GoTo skipsplit
                    'remove selection
                End If

                'now get the track listings (will be empty at start) --- ev = track1, contains races

                objTypes2 = ba.getEvents(ev.eventId)

                ' If getEvents returns Nothing for a competition or any child, that level is
                ' treated as empty and the load carries on.
                For Each ev2 In If(objTypes2, New Object() {})

                    'now get the race listing

                    objTypes3 = ba.getEvents(ev2.eventId)

                    ' Third level: a "Match Betting" or "Winner" market under an event is
                    ' recorded; other children are searched deeper.
                    For Each ev3 In If(objTypes3, New Object() {})

                        ' Once a wanted market is found at this level, the row is written and Exit
                        ' For leaves the whole ev3 loop, so at most one market is recorded per ev2
                        ' event.
                        If ev3.eventName = "Match Betting" Or ev3.eventName = "Winner" Then
                            ' "(I/R)" is removed first because its slash would otherwise mark
                            ' every such event as doubles. "Smith v Jones (I/R)" becomes "Smith v
                            ' Jones ", which has no slash and counts as singles.
                            Dim vscheck = ev2.eventName.Replace("(I/R)", "")

                            ' A slash in the event name marks doubles, as in "Smith/Lee v
                            ' Brown/Green".
                            If vscheck.Contains("/") = True Then
                                ' This is a substring test on the whole exclude string, so
                                ' "Doubles" anywhere in it drops every doubles market. Continue
                                ' For goes to the next sibling without searching inside this
                                ' market.
                                If allplacedracesx.Contains("Doubles") Then
                                    Continue For
                                End If
                            Else
                                If allplacedracesx.Contains("Singles") Then
                                    Continue For
                                End If
                            End If

                            ' Tennis rows are added to allraces, not to the allracesNEW table the
                            ' soccer loader fills.
                            Dim row As DataRow = globalloadmarkets.allraces.NewRow

                            row("Course") = country
                            row("Event") = ev2.eventName
                            row("Date") = ev3.startTime
                            row("EventID") = ev3.eventId
                            row("Placed") = 0
                            row("4 TBP") = 0
                            row("EventID_BSP") = ev3.bspMarket

                            globalloadmarkets.allraces.Rows.Add(row)
                            Exit For
                        End If

                        'now get the contents of each race
                        objTypes4 = ba.getEvents(ev3.eventId)

                        ' Fourth level: Exit For after a match leaves only this ev4 loop, so the
                        ' ev3 loop goes on with the next sibling and can add further rows for the
                        ' same ev2 event.
                        For Each ev4 In If(objTypes4, New Object() {})

                            If ev4.eventName = "Match Betting" Or ev4.eventName = "Winner" Then
                                ' The doubles test now uses ev3's name, the parent of the matched
                                ' market, which is also written to the Event column.
                                Dim vscheck = ev3.eventName.Replace("(I/R)", "")

                                If vscheck.Contains("/") = True Then
                                    If allplacedracesx.Contains("Doubles") Then
                                        Continue For
                                    End If
                                Else
                                    If allplacedracesx.Contains("Singles") Then
                                        Continue For
                                    End If
                                End If

                                Dim row As DataRow = globalloadmarkets.allraces.NewRow

                                row("Course") = country
                                row("Event") = ev3.eventName
                                row("Date") = ev4.startTime
                                row("EventID") = ev4.eventId
                                row("Placed") = 0
                                row("4 TBP") = 0
                                row("EventID_BSP") = ev4.bspMarket

                                globalloadmarkets.allraces.Rows.Add(row)
                                Exit For
                            End If

                            ' Non-matching fourth-level nodes are searched one level deeper; this
                            ' is the deepest level the tennis loader reaches.
                            objTypes5 = ba.getEvents(ev4.eventId)

                            For Each ev5 As Object In If(objTypes5, New Object() {})

                                ' Only "Match Betting" is accepted at this depth; a "Winner"
                                ' market at the fifth level is not recorded.
                                If ev5.eventName = "Match Betting" Then
                                    Dim vscheck = ev4.eventName.Replace("(I/R)", "")

                                    If vscheck.Contains("/") = True Then
                                        If allplacedracesx.Contains("Doubles") Then
                                            Continue For
                                        End If
                                    Else
                                        If allplacedracesx.Contains("Singles") Then
                                            Continue For
                                        End If
                                    End If

                                    ' As at the other levels, Course is the competition's first
                                    ' word and Event is the name of the matched market's parent.
                                    Dim row As DataRow = globalloadmarkets.allraces.NewRow

                                    row("Course") = country
                                    row("Event") = ev4.eventName
                                    row("Date") = ev5.startTime
                                    row("EventID") = ev5.eventId
                                    row("Placed") = 0
                                    row("4 TBP") = 0
                                    row("EventID_BSP") = ev5.bspMarket

                                    globalloadmarkets.allraces.Rows.Add(row)
                                    ' Exit For leaves only the fifth-level loop; the ev4 loop
                                    ' continues with the next sibling.
                                    Exit For
                                End If
                            Next
                        Next
                    Next
                Next

' Every GoTo skipsplit lands here and continues with the next competition.
skipsplit:
            Next

        Catch ex As Exception
            ' The exception is logged and not rethrown; rows added before the failure stay in
            ' allraces.
            Dim thestring = ex.Message()
            savelog("There was an error loading the tennis markets. The Error was - " & thestring)

        Finally

            ' Runs on every exit, whether the load completed, left early or failed.
            setdefault()
            loadingselections.Close()

        End Try

    End Sub

    '**********************************************************

End Module
