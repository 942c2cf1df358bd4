' Turns each strategy's selection list into the runners to back in the race currently loaded, for
' up to eight strategies at once. getunnamed clears every output list. It then passes each
' strategy's user list to checkunnamed when its autosystem1 flag is set, and its feed list to
' checkunnamedjson when its autosystem5 flag is set. Both checkers read the same shared race
' state: the off time and race description on grussconnection and the runner list in
' loopinstructions.selectcopy. When an entry's time and course match that race, they return its
' first N runners, not counting those marked <NR>. checkunnamedjson may first expand an
' abbreviated course through convertgettime, depending on grussconnection.whichgruss, and all
' lists are shared fields that keep their contents until getunnamed runs again.
Imports System.Collections.Concurrent
Imports System.Globalization
Imports System.Net.WebSockets
Imports BettingAssistantBetdaqCom
Imports BettingAssistantCom
Imports DevComponents.DotNetBar.Controls
Imports Microsoft.AspNet.SignalR.Client
Imports Microsoft.VisualBasic.Logging
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
''' <summary>
''' Holds every input and result list as a module-level field, so code anywhere in the project can
''' read them; within this module, clearunnamed and getunnamed are the only routines that change the
''' output lists.
''' </summary>
Module userinput
    ''' <summary>
    ''' User-entered selections for strategy 1; the other seven follow the same pattern. checkunnamed
    ''' reads each entry as "count#HH:mm#course".
    ''' </summary>
    Public userselections1 As New ArrayList
    ''' <summary>
    ''' Like userselections1, each of these lists is read in this module only by getunnamed, and
    ''' only while the matching strategy's autosystem1 flag is True; an entry that does not split
    ''' into exactly three fields on # is ignored, not reported.
    ''' </summary>
    Public userselections2 As New ArrayList
    Public userselections3 As New ArrayList
    Public userselections4 As New ArrayList
    Public userselections5 As New ArrayList
    Public userselections6 As New ArrayList
    Public userselections7 As New ArrayList
    Public userselections8 As New ArrayList

    ''' <summary>
    ''' Output of checkunnamed for each strategy: upper-cased runner entries to back. getunnamed
    ''' replaces these lists; it does not append to them.
    ''' </summary>
    Public unnamedselections1 As New ArrayList
    ''' <summary>
    ''' getunnamed empties the existing list object and then, for an enabled strategy, points the
    ''' field at a new list, so code that kept a reference to the earlier list sees it emptied
    ''' rather than updated.
    ''' </summary>
    Public unnamedselections2 As New ArrayList
    Public unnamedselections3 As New ArrayList
    Public unnamedselections4 As New ArrayList
    Public unnamedselections5 As New ArrayList
    Public unnamedselections6 As New ArrayList
    Public unnamedselections7 As New ArrayList
    Public unnamedselections8 As New ArrayList

    ''' <summary>
    ''' Output of checkunnamedjson for each strategy. These are kept apart from the lists above so
    ''' both sources can be active at once.
    ''' </summary>
    Public unnamedselections1b As New ArrayList
    ''' <summary>
    ''' When a strategy's autosystem5 flag is False, its list here stays empty after getunnamed,
    ''' because clearunnamed has already emptied it and nothing reassigns it.
    ''' </summary>
    Public unnamedselections2b As New ArrayList
    Public unnamedselections3b As New ArrayList
    Public unnamedselections4b As New ArrayList
    Public unnamedselections5b As New ArrayList
    Public unnamedselections6b As New ArrayList
    Public unnamedselections7b As New ArrayList
    Public unnamedselections8b As New ArrayList
    ''' <summary>
    ''' Empties all sixteen output lists in place and leaves the user and feed input lists
    ''' untouched.
    ''' </summary>
    Public Sub clearunnamed()
        unnamedselections1.Clear()
        unnamedselections2.Clear()
        unnamedselections3.Clear()
        unnamedselections4.Clear()
        unnamedselections5.Clear()
        unnamedselections6.Clear()
        unnamedselections7.Clear()
        unnamedselections8.Clear()

        unnamedselections1b.Clear()
        unnamedselections2b.Clear()
        unnamedselections3b.Clear()
        unnamedselections4b.Clear()
        unnamedselections5b.Clear()
        unnamedselections6b.Clear()
        unnamedselections7b.Clear()
        unnamedselections8b.Clear()
    End Sub
    ''' <summary>
    ''' Recomputes the results for the race currently loaded. The two flags are independent, so a
    ''' strategy with both autosystem1 and autosystem5 set gets a list in each set, each built from
    ''' its own input list and the same settings object.
    ''' </summary>
    Public Sub getunnamed()
        ' Clearing first matters because the assignments below are conditional; without it a
        ' disabled strategy would keep the runners chosen for the previous race.
        clearunnamed()
        If system1variables.autosystem1 = True Then unnamedselections1 = checkunnamed(system1variables, userselections1)
        If system2variables.autosystem1 = True Then unnamedselections2 = checkunnamed(system2variables, userselections2)
        If system3variables.autosystem1 = True Then unnamedselections3 = checkunnamed(system3variables, userselections3)
        If system4variables.autosystem1 = True Then unnamedselections4 = checkunnamed(system4variables, userselections4)
        If system5variables.autosystem1 = True Then unnamedselections5 = checkunnamed(system5variables, userselections5)
        If system6variables.autosystem1 = True Then unnamedselections6 = checkunnamed(system6variables, userselections6)
        If system7variables.autosystem1 = True Then unnamedselections7 = checkunnamed(system7variables, userselections7)
        If system8variables.autosystem1 = True Then unnamedselections8 = checkunnamed(system8variables, userselections8)

        ' The feed path runs after the user path and writes only to the b lists, so it cannot
        ' overwrite what checkunnamed produced for the same strategy.
        If system1variables.autosystem5 = True Then unnamedselections1b = checkunnamedjson(system1variables, jsonselections1)
        If system2variables.autosystem5 = True Then unnamedselections2b = checkunnamedjson(system2variables, jsonselections2)
        If system3variables.autosystem5 = True Then unnamedselections3b = checkunnamedjson(system3variables, jsonselections3)
        If system4variables.autosystem5 = True Then unnamedselections4b = checkunnamedjson(system4variables, jsonselections4)
        If system5variables.autosystem5 = True Then unnamedselections5b = checkunnamedjson(system5variables, jsonselections5)
        If system6variables.autosystem5 = True Then unnamedselections6b = checkunnamedjson(system6variables, jsonselections6)
        If system7variables.autosystem5 = True Then unnamedselections7b = checkunnamedjson(system7variables, jsonselections7)
        If system8variables.autosystem5 = True Then unnamedselections8b = checkunnamedjson(system8variables, jsonselections8)
    End Sub
    ''' <summary>
    ''' An entry matches when its HH:mm field equals the race's off time and its course field
    ''' equals, ignoring case, either of the first two words of grussconnection.racedets. A match
    ''' adds the first count entries of the runner list, upper-cased, and a failure on one entry
    ''' skips only that entry.
    ''' </summary>
    Public Function checkunnamed(ByVal settings As Object, ByVal current As ArrayList) As ArrayList
        Dim selections As New ArrayList
        Dim originalstakes As New ArrayList
        ' The candidate list is selectcopy without entries containing <NR>, read afresh on each
        ' call, and the count indexes this filtered list: with A, B<NR>, C and D, a count of 2
        ' selects A and C.
        For Each entry As String In loopinstructions.selectcopy
            If entry.Contains("<NR>") Then Continue For
            originalstakes.Add(entry)
        Next
        Dim gruss As DateTime = grussconnection.markettimeoff
        ' The off time is rounded up only when its seconds are exactly 30: 14:29:30 becomes
        ' 14:30:00 and keys as 14:30, while 14:29:45 keeps the key 14:29.
        If gruss.Second = 30 Then gruss = gruss.AddSeconds(30)
        ' HH is the two-digit 24-hour hour, so a user entry must read 09:05 rather than 9:05 to
        ' match.
        Dim grusstimeselection As String = gruss.ToString("HH:mm")
        ' The first two space-separated words are the only course candidates, and each is compared
        ' whole, so a user entry reading Down Royal cannot match; it must give Down or Royal
        ' alone.
        Dim racedetails As String() = grussconnection.racedets.Split(" ")
        Dim grusscourse1 As String = ""
        Dim grusscourse2 As String = ""
        Try
            grusscourse1 = racedetails(0)
            grusscourse2 = racedetails(1)
        Catch
            ' With fewer than two words, reading the second word throws, and the empty list is
            ' returned before any entry is checked.
            Return selections
        End Try
        Dim i As Integer = 0

        ' Every entry is tested, so two matching entries both add runners and the result can hold
        ' duplicates.
        For i = 0 To current.Count - 1
            ' Strings.Split with a binary compare splits on every #, so a course name containing #
            ' gives more than three fields and is skipped by the next check.
            Dim split As String() = Strings.Split(current.Item(i), "#", , Microsoft.VisualBasic.CompareMethod.Binary)
            If split.Length <> 3 Then Continue For
            Try
                ' The time must match exactly as text and the course as a whole word, ignoring
                ' case; unlike checkunnamedjson there is no containment test and no abbreviation
                ' lookup.
                If grusstimeselection = split(1) And (grusscourse1.ToUpper = split(2).ToUpper Or grusscourse2.ToUpper = split(2).ToUpper) Then
                    ' The count field is converted implicitly; text that is not a number throws
                    ' here, and the empty Catch moves on to the next entry.
                    Dim firstnumber As Integer = split(0)
                    ' A count above the number of candidates skips the entry: with three
                    ' candidates a count of 3 adds all three, while a count of 4 adds none.
                    If firstnumber - 1 > originalstakes.Count - 1 Then
                        Continue For
                    Else
                        Dim j As Integer = 0
                        ' A count of zero or less gives an empty loop, so the entry matches but
                        ' adds nothing.
                        For j = 0 To firstnumber - 1
                            selections.Add((originalstakes.Item(j).ToString.ToUpper))
                        Next
                    End If
                End If
            Catch

            End Try

        Next

        ' The result is a new list each call, ordered by matching entry and then by runner
        ' position.
        Return selections
    End Function

    ''' <summary>
    ''' Feed-driven counterpart of checkunnamed, for entries "count#yyyy-MM-dd HH:mm#course". Any
    ''' exception returns whatever was collected before it.
    ''' </summary>
    Public Function checkunnamedjson(ByVal settings As Object, ByVal current As ArrayList) As ArrayList
        ' This one list is what every exit returns, including the early exits and the Catch, so
        ' callers always receive a list, never Nothing.
        Dim selections As New ArrayList
        Try
            ' An empty feed list returns before any shared race state is read.
            If current.Count = 0 Then Return selections
            ' The sentinel is recognised only as the first item; anywhere else it has no # and is
            ' skipped by the test inside the loop.
            If current.Item(0) = "NO SELECTIONS" Then Return selections

            Dim originalstakes As New ArrayList
            ' The "<NR>" entries are skipped as in checkunnamed, and the count indexes this
            ' filtered list.
            For Each entry As String In loopinstructions.selectcopy
                If entry.Contains("<NR>") Then Continue For
                originalstakes.Add(entry)
            Next
            Dim gruss As DateTime = grussconnection.markettimeoff
            ' Same half-minute rounding as in checkunnamed, so a feed entry and a user entry for
            ' one race key the same minute.
            If gruss.Second = 30 Then gruss = gruss.AddSeconds(30)
            ' Unlike checkunnamed, the date is part of the key, so a feed entry must carry the same
            ' day and minute as the loaded race.
            Dim grusstimeselection As String = gruss.ToString("yyyy-MM-dd HH:mm")
            ' Course candidates come from the first two words, as in checkunnamed. Fewer than two
            ' words returns the empty list.
            Dim racedetails As String() = grussconnection.racedets.Split(" ")
            Dim grusscourse1 As String = ""
            Dim grusscourse2 As String = ""
            Try
                grusscourse1 = racedetails(0)
                grusscourse2 = racedetails(1)
            Catch
                Return selections
            End Try
            Dim i As Integer = 0

            For i = 0 To current.Count - 1
                ' Items without # are skipped before splitting, so status text later in the list
                ' is ignored.
                If current.Item(i).contains("#") Then Else Continue For
                Dim split As String() = Strings.Split(current.Item(i), "#", , Microsoft.VisualBasic.CompareMethod.Binary)
                If split.Length <> 3 Then Continue For
                ' An empty course field is skipped because every string contains the empty string,
                ' so it would pass the first containment test and match any race at that time.
                If split(2) = "" Then Continue For
                ' The second field is compared whole to the yyyy-MM-dd HH:mm key, so it must use
                ' exactly that layout with no seconds.
                Dim marketdets As String = split(1)

                ' Only when whichgruss is 1 is the course field treated as an abbreviation;
                ' otherwise it is used exactly as supplied.
                If grussconnection.whichgruss = 1 Then
                    Try
                        ' The lookup result is upper-cased to suit the case-sensitive Contains
                        ' tests: CHELT becomes Chelt, then Cheltenham, then CHELTENHAM, which a
                        ' race whose first word is Cheltenham matches.
                        split(2) = convertgettime(split(2)).ToUpper
                    Catch
                        ' A failed lookup skips only this entry, not the rest of the list.
                        Continue For
                    End Try
                End If


                ' Matching is looser than in checkunnamed because either name may contain the
                ' other. "DOWN ROYAL" matches a race whose first word is "Down", and both "SANTA
                ' ROSA" and "SANTA ANITA" match a first word of "Santa". Table values that end in
                ' a space still match through the second test. Both Contains tests are
                ' case-sensitive, so the field must already be upper case; the second-word test
                ' ignores case.
                If grusstimeselection = marketdets And (grusscourse1.ToUpper.Contains(split(2)) Or split(2).Contains(grusscourse1.ToUpper) Or grusscourse2.ToUpper = split(2).ToUpper) Then
                    ' Unlike checkunnamed, a count that is not a number throws to the outer Catch,
                    ' which returns at once, so every later entry is dropped as well, not just
                    ' this one.
                    Dim firstnumber As Integer = split(0)
                    ' The count rule is the same as in checkunnamed: a count above the number of
                    ' remaining entries skips the entry.
                    If firstnumber - 1 > originalstakes.Count - 1 Then
                        Continue For
                    Else
                        Dim j As Integer = 0
                        ' As in checkunnamed, each matching entry adds runners again, so repeated
                        ' matches give duplicates, and a count of zero or less adds nothing.
                        For j = 0 To firstnumber - 1
                            selections.Add((originalstakes.Item(j).ToString.ToUpper))
                        Next
                    End If
                End If
            Next

            Return selections
        Catch
            ' Returns the runners added before the failure, possibly none.
            Return selections
        End Try

    End Function

    ''' <summary>
    ''' Maps a course abbreviation to a course name, or to its first word, for checkunnamedjson. The
    ''' input is brought to title case, compared against a fixed table in order, and the first equal
    ''' key decides the value; an unknown input comes back in its title-cased form.
    ''' </summary>
    Public Function convertgettime(ByVal course As String) As String
        ' A fixed en-US culture with user overrides off keeps the casing rules the same on every
        ' machine, whatever its regional settings.
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        ' Lower-casing first is needed because ToTitleCase leaves words that are entirely upper
        ' case unchanged, treating them as acronyms; without this step ASCOT would stay ASCOT and
        ' match no key.
        course = course.ToLower
        ' After lower-casing, title-casing capitalises only the first letter of each word. So
        ' "ASCOT", "ascot" and "Ascot" all compare as "Ascot", and the keys below are written in
        ' that form: "ChelmC" compares as "Chelmc".
        course = myTI.ToTitleCase(course)

        ' UK
        If course = "Aint" Then Return "Aintree"
        ' Checks run top to bottom, and the first equal key returns. Several values are only the
        ' first word of a longer course name, such as "Newton" or "Market". That is enough because
        ' checkunnamedjson matches by containment.
        If course = "Ascot" Then Return "Ascot"
        If course = "Ayr" Then Return "Ayr"
        If course = "Bang" Then Return "Bangor"
        If course = "Bath" Then Return "Bath"
        If course = "Bev" Then Return "Beverley"
        If course = "Brig" Then Return "Brighton"
        If course = "Carl" Then Return "Carlisle"
        If course = "Cart" Then Return "Cartmel"
        If course = "Catt" Then Return "Catterick"
        If course = "Chelt" Then Return "Cheltenham"
        If course = "Chelmc" Then Return "Chelmsford City"
        If course = "Chest" Then Return "Chester"
        If course = "Chep" Then Return "Chepstow"
        If course = "Donc" Then Return "Doncaster"
        If course = "Epsm" Then Return "Epsom"
        If course = "Extr" Then Return "Exeter"
        If course = "Fake" Then Return "Fakenham"
        If course = "Ffosl" Then Return "Ffos"
        If course = "Folk" Then Return "Folkstone"
        If course = "Font" Then Return "Fontwell"
        If course = "Good" Then Return "Goodwood"
        If course = "Ham" Then Return "Hamilton"
        If course = "Hayd" Then Return "Haydock"
        If course = "Here" Then Return "Hereford"
        If course = "Hex" Then Return "Hexham"
        If course = "Hunt" Then Return "Huntingdon"
        If course = "Kelso" Then Return "Kelso"
        If course = "Kemp" Then Return "Kempton"
        If course = "Leic" Then Return "Leicester"
        If course = "Ling" Then Return "Lingfield"
        If course = "Ludl" Then Return "Ludlow"
        If course = "Mrktr" Then Return "Market"
        If course = "Muss" Then Return "Musselburgh"
        If course = "Newb" Then Return "Newbury"
        If course = "Newc" Then Return "Newcastle"
        If course = "Newm" Then Return "Newmarket"
        If course = "Newt" Then Return "Newton"
        If course = "Nott" Then Return "Nottingham"
        If course = "Perth" Then Return "Perth"
        If course = "Plump" Then Return "Plumpton"
        If course = "Ponte" Then Return "Pontefract"
        If course = "Redc" Then Return "Redcar"
        If course = "Ripon" Then Return "Ripon"
        If course = "Salis" Then Return "Salisbury"
        If course = "Sand" Then Return "Sandown"
        If course = "Sedge" Then Return "Sedgefield"
        If course = "Sthl" Then Return "Southwell"
        If course = "Strat" Then Return "Stratford"
        If course = "Taun" Then Return "Taunton"
        If course = "Thirsk" Then Return "Thirsk"
        If course = "Towc" Then Return "Towcester"
        If course = "Uttox" Then Return "Uttoxeter"
        If course = "Warw" Then Return "Warwick"
        If course = "Weth" Then Return "Wetherby"
        If course = "Winc" Then Return "Wincanton"
        If course = "Wind" Then Return "Windsor"
        If course = "Wolv" Then Return "Wolverhampton"
        If course = "Worc" Then Return "Worcester"
        If course = "Yarm" Then Return "Yarmouth"
        If course = "York" Then Return "York"

        'IRE
        If course = "Ballin" Then Return "Ballinrobe"
        If course = "Belle" Then Return "Bellewstown"
        If course = "Clon" Then Return "Clonmel"
        If course = "Cork" Then Return "Cork"
        If course = "Downr" Then Return "Down Royal"
        If course = "Downp" Then Return "Downpatrick"
        If course = "Dund" Then Return "Dundalk"
        If course = "Fairy" Then Return "Fairyhouse"
        If course = "Gal" Then Return "Galway"
        If course = "Gowp" Then Return "Gowran"
        If course = "Killar" Then Return "Killarney"
        If course = "Kilb" Then Return "Kilbeggan"
        If course = "Layt" Then Return "Laytown"
        If course = "Leop" Then Return "Leopardstown"
        If course = "Lim" Then Return "Limerick"
        If course = "List" Then Return "Listowel"
        If course = "Naas" Then Return "Naas"
        If course = "Navan" Then Return "Navan"
        If course = "Punch" Then Return "Punchestown"
        If course = "Rosc" Then Return "Roscommon"
        If course = "Shelb" Then Return "Shelbey"
        If course = "Sligo" Then Return "Sligo"
        If course = "Curr" Then Return "Curragh"
        If course = "Thurl" Then Return "Thurles"
        If course = "Tipp" Then Return "Tipperary"
        If course = "Tral" Then Return "Tralee"
        If course = "Tram" Then Return "Tramore"
        If course = "Wex" Then Return "Wexford"

        'USA

        If course = "Albu" Then Return "Albuquerque"
        If course = "Aque" Then Return "Aqueduct"
        If course = "Arap" Then Return "Arapahoe"
        If course = "Arl" Then Return "Arlington"
        If course = "Assin" Then Return "Assiniboia"
        If course = "Atlanc" Then Return "Atlantic"
        If course = "Baym" Then Return "Bay Meadows"
        If course = "Belmont" Then Return "Belmont"
        If course = "Beulah" Then Return "Beulah"
        If course = "Bluerd" Then Return "Blue Ribbon"
        If course = "Calder" Then Return "Calder"
        If course = "Cant" Then Return "Canterbury"
        If course = "Charlt" Then Return "Charles"
        If course = "Church" Then Return "Churchill"
        If course = "Cold" Then Return "Colonial"
        If course = "Del Mar" Then Return "Del Mar"
        If course = "Deltad" Then Return "Delta"
        If course = "Dcfair" Then Return "DCFair"
        If course = "Delaw" Then Return "Delaware"
        If course = "Ellis" Then Return "Ellis"
        If course = "Emerald" Then Return "Emerald"
        If course = "Evangd" Then Return "Evangeline"
        ' Fair Grounds, Fair Meadows, Fair Hills and the Fair Play value below all contain FAIR
        ' once upper-cased, so through containment each matches a race whose first word is Fair,
        ' leaving the date and minute to tell them apart.
        If course = "Fairg" Then Return "Fair Grounds"
        If course = "Fairm" Then Return "Fair Meadows"
        If course = "Fairmp" Then Return "Fairmount "
        If course = "Fairp" Then Return "Fairplex Park"
        If course = "Fhills" Then Return "Fair Hills"
        If course = "Fern" Then Return "Ferndale"
        If course = "Fingl" Then Return "Finger"
        If course = "Fonnp" Then Return "Fonner"
        If course = "Forte" Then Return "Fort"
        If course = "Fresnof" Then Return "Fresno"
        If course = "Golden" Then Return "Golden"
        If course = "Greatlk" Then Return "Great"
        If course = "Gulf" Then Return "Gulfstream"
        If course = "Hast" Then Return "Hastings"
        If course = "Hawth" Then Return "Hawthorne"
        If course = "Hialeah" Then Return "Hialeah"
        If course = "Hollyp" Then Return "Hollywood"
        If course = "Hoos" Then Return "Hoosier"
        If course = "Horsemp" Then Return "Horsemen"
        If course = "Indiana" Then Return "Indiana"
        If course = "Keenl" Then Return "Keeneland"
        If course = "Kentd" Then Return "Kentucky"
        If course = "Laurel" Then Return "Laurel"
        If course = "Les Bois" Then Return "Les Bois"
        If course = "Lone St" Then Return "Lone"
        If course = "Los Ala" Then Return "Los"
        If course = "Louis" Then Return "Louisiana"
        If course = "Mahoning" Then Return "Mahoning"
        If course = "Meadow" Then Return "Meadowlands"
        If course = "Mohawk" Then Return "Mohawk"
        If course = "Monm" Then Return "Monmouth"
        If course = "Mountp" Then Return "Mount"
        If course = "Mt.Ple" Then Return "Mount Pleasant"
        If course = "Northp" Then Return "North"
        If course = "Oaktree" Then Return "Oak Tree"
        If course = "Oaklp" Then Return "Oaklawn"
        If course = "Penn" Then Return "Penn"
        If course = "Parx" Then Return "Parx"
        If course = "Phil" Then Return "Phil"
        If course = "Pimlico" Then Return "Pimlico"
        If course = "Playf" Then Return "Fair Play"
        If course = "Pleas" Then Return "Pleasanton"
        If course = "Portlm" Then Return "Portland"
        If course = "Prairm" Then Return "Prairie"
        If course = "Prisled" Then Return "Presque"
        If course = "Remp" Then Return "Remington"
        If course = "Retamp" Then Return "Retama"
        If course = "Rillitp" Then Return "Rillito"
        If course = "Riverd" Then Return "River"
        If course = "RockP" Then Return "Rockingham"
        If course = "RuidD" Then Return "Ruidoso"
        If course = "Sacra" Then Return "Sacramento"
        If course = "SamH" Then Return "Sam"
        If course = "Santa" Then Return "Santa Anita"
        If course = "SantaR" Then Return "Santa Rosa"
        If course = "Sara" Then Return "Saratoga"
        If course = "Solan" Then Return "Solano"
        If course = "SportsP" Then Return "Sportman"
        If course = "Stock" Then Return "Stockton"
        If course = "SuffD" Then Return "Suffolk"
        If course = "SunP" Then Return "Sunland"
        If course = "SunR" Then Return "Sunray"
        If course = "Tampa" Then Return "Tampa"
        If course = "Thistle" Then Return "Thistledown"
        If course = "TPara" Then Return "Turf Paradise"
        If course = "Turfway" Then Return "Turfway"
        If course = "WillRD" Then Return "Will"
        If course = "Woodb" Then Return "Woodbine"
        If course = "Woodl" Then Return "Woodlands"
        If course = "Yavap" Then Return "Yavapai"
        If course = "ZiaP" Then Return "Zia"

        'AUS

        If course = "Alba" Then Return "Albany"
        If course = "Alby" Then Return "Albury"
        If course = "APrk" Then Return "Albion Park"
        If course = "Arar" Then Return "Ararat"
        If course = "Armi" Then Return "Armidale"
        ' Asct is a separate key from the UK Ascot, so an input of either Asct or Ascot returns
        ' Ascot.
        If course = "Asct" Then Return "Ascot"
        If course = "ASpr" Then Return "Alice Springs"
        If course = "Avoc" Then Return "Avoca"
        If course = "Bair" Then Return "Bairnsdale"
        If course = "Bala" Then Return "Balaklava"
        If course = "Bali" Then Return "Ballina"
        If course = "Ball" Then Return "Ballarat"
        If course = "Baln" Then Return "Balnarring Baln"
        If course = "Bank" Then Return "Bankstown"
        If course = "Bath" Then Return "Bathurst"
        If course = "Beau" Then Return "Beaudesert"
        If course = "Belm" Then Return "Belmont"
        If course = "Bena" Then Return "Benalla"
        If course = "Bend" Then Return "Bendigo"
        If course = "Birc" Then Return "Birchip"
        If course = "Blay" Then Return "Blayney"
        If course = "BMsh" Then Return "Bacchus Marsh"
        If course = "Boor" Then Return "Boort"
        If course = "Bord" Then Return "Bordertown"
        If course = "Bowe" Then Return "Bowen"
        If course = "Bowr" Then Return "Bowraville"
        If course = "Brdg" Then Return "Bridgetown"
        If course = "Brme" Then Return "Broome"
        If course = "BrnH" Then Return "Broken Hill"
        If course = "Bull" Then Return "Bulli"
        If course = "Bunb" Then Return "Bunbury"
        If course = "Bund" Then Return "Bundaberg"
        If course = "Burn" Then Return "Burnie"
        If course = "Burr" Then Return "Burrandowan"
        If course = "Buss" Then Return "Busselton"
        If course = "Camp" Then Return "Camperdown"
        If course = "Canb" Then Return "Canberra"
        If course = "Cant" Then Return "Canterbury"
        If course = "Capa" Then Return "Capalaba"
        If course = "Carn" Then Return "Carnarvon"
        If course = "Carr" Then Return "Carrick"
        If course = "Casi" Then Return "Casino"
        If course = "Cast" Then Return "Casterton"
        If course = "Caul" Then Return "Caulfield"
        If course = "Cess" Then Return "Cessnock"
        If course = "Char" Then Return "Charleville"
        If course = "Chrv" Then Return "Charlton"
        If course = "Clre" Then Return "Clare"
        If course = "Clon" Then Return "Cloncurry"
        If course = "Cnbl" Then Return "Coonamble"
        If course = "Cobr" Then Return "Cobram"
        If course = "Coff" Then Return "Coffs Harbour"
        If course = "Cola" Then Return "Colac"
        If course = "Cole" Then Return "Coleraine"
        If course = "Coll" Then Return "Collie"
        If course = "Cona" Then Return "Coonabarabran"
        If course = "Cool" Then Return "Coolamon"
        If course = "Coot" Then Return "Cootamundra"
        If course = "Coro" Then Return "Corowa"
        If course = "Cowr" Then Return "Cowra"
        If course = "Cran" Then Return "Cranbourne"
        If course = "Crns" Then Return "Cairns"
        If course = "Dalb" Then Return "Dalby"
        If course = "Darw" Then Return "Darwin"
        If course = "Deag" Then Return "Deagon"
        If course = "Devn" Then Return "Devonport"
        If course = "Dong" Then Return "Dongara"
        If course = "Donl" Then Return "Donald"
        If course = "Doom" Then Return "Doomben"
        If course = "Dubb" Then Return "Dubbo"
        If course = "Dunk" Then Return "Dunkeld"
        If course = "Echu" Then Return "Echuca"
        If course = "Eden" Then Return "Edenhope"
        If course = "EFrm" Then Return "Eagle Farm"
        If course = "Elmo" Then Return "Elmore"
        If course = "Emer" Then Return "Emerald"
        If course = "Espe" Then Return "Esperance"
        If course = "Eugo" Then Return "Eugowra"
        If course = "Fair" Then Return "Fairfield"
        If course = "Flem" Then Return "Flemington"
        If course = "Forb" Then Return "Forbes"
        If course = "Gatt" Then Return "Gatton"
        If course = "Gawl" Then Return "Gawler"
        If course = "GCst" Then Return "Gold Coast"
        If course = "Geel" Then Return "Geelong"
        If course = "Gera" Then Return "Geraldton"
        If course = "Gilg" Then Return "Gilgandra "
        If course = "GInn" Then Return "Glen Innes"
        If course = "GlbD" Then Return "Globe Derby"
        If course = "GlPk" Then Return "Gloucester Park"
        If course = "Goon" Then Return "Goondiwindi"
        If course = "Gosf" Then Return "Gosford"
        If course = "Goul" Then Return "Goulburn "
        If course = "Graf" Then Return "Grafton"
        If course = "Grif" Then Return "Griffith"
        If course = "Gunb" Then Return "Gunbower"
        If course = "Gund" Then Return "Gundagai"
        If course = "Gunn" Then Return "Gunnedah"
        If course = "Gwes" Then Return "Great Western"
        If course = "Hali" Then Return "Halidon"
        If course = "Haml" Then Return "Hamilton"
        If course = "Harv" Then Return "Harvey"
        If course = "Hawk" Then Return "Hawkesbury"
        If course = "Hoba" Then Return "Hobart"
        If course = "HRck" Then Return "Hanging Rock"
        If course = "Hshm" Then Return "Horsham"
        If course = "Inni" Then Return "Innisfail"
        If course = "Inve" Then Return "Inverell"
        If course = "Ipsw" Then Return "Ipswich"
        If course = "Jnee" Then Return "Junee"
        If course = "KaIs" Then Return "Kangaroo Island"
        If course = "Kalg" Then Return "Kalgoorlie"
        If course = "Kapd" Then Return "Kapunda"
        If course = "Kath" Then Return "Katherine"
        If course = "Kell" Then Return "Kellerberrin"
        If course = "KemG" Then Return "Kembla Grange"
        If course = "Kemp" Then Return "Kempsey"
        If course = "Kera" Then Return "Kerang"
        If course = "Kilc" Then Return "Kilcoy"
        If course = "Kilm" Then Return "Kilmore"
        If course = "Kyne" Then Return "Kyneton"
        If course = "Laun" Then Return "Launceston"
        If course = "Leet" Then Return "Leeton"
        If course = "Lism" Then Return "Lismore "
        If course = "Long" Then Return "Longford"
        If course = "Mack" Then Return "Mackay"
        If course = "Mait" Then Return "Maitland"
        If course = "Mans" Then Return "Mansfield"
        If course = "Marb" Then Return "Marburg"
        If course = "Mary" Then Return "Maryborough"
        If course = "MBdg" Then Return "Murray Bridge"
        If course = "Mdra" Then Return "Mildura"
        If course = "Melt" Then Return "Melton"
        If course = "MGam" Then Return "Mount Gambier"
        If course = "MIsa" Then Return "Mount Isa"
        If course = "Mngl" Then Return "Menangle"
        If course = "Moe" Then Return "Moe"
        If course = "Morn" Then Return "Mornington"
        If course = "Morp" Then Return "Morphettville"
        If course = "Mort" Then Return "Mortlake"
        If course = "Moru" Then Return "Moruya "
        If course = "Mree" Then Return "Moree"
        If course = "MtBk" Then Return "Mount Barker"
        If course = "Mtng" Then Return "Manangatang"
        If course = "Mudg" Then Return "Mudgee "
        If course = "Murt" Then Return "Murtoa"
        If course = "Murw" Then Return "Murwillumbah"
        If course = "Musw" Then Return "Muswellbrook"
        If course = "MVal" Then Return "Moonee Valley"
        If course = "Nara" Then Return "Naracoorte"
        If course = "Narr" Then Return "Narromine "
        If course = "Nbri" Then Return "Narrabri"
        If course = "Ndra" Then Return "Narrandera"
        If course = "Newc" Then Return "Newcastle "
        If course = "Ngin" Then Return "Narrogin"
        If course = "Nhil" Then Return "Nhil"
        If course = "Nort" Then Return "Northam"
        If course = "Nowr" Then Return "Nowra"
        If course = "Nyah" Then Return "Nyah"
        If course = "Oakb" Then Return "Oakbank"
        If course = "Orng" Then Return "Orange"
        If course = "Ouyn" Then Return "Ouyen"
        If course = "Pakn" Then Return "Pakenham"
        If course = "Park" Then Return "Parkes"
        If course = "PAug" Then Return "Port Augusta"
        If course = "Peak" Then Return "Peak Hill"
        If course = "Peno" Then Return "Penola"
        If course = "Penr" Then Return "Penrith"
        If course = "Pens" Then Return "Penshurst"
        If course = "Phed" Then Return "Port Hedland"
        If course = "Pinj" Then Return "Pinjarra"
        If course = "PLin" Then Return "Port Lincoln"
        If course = "PMaq" Then Return "Port Macquarie"
        If course = "PtPr" Then Return "Port Pirie"
        If course = "Quea" Then Return "Queanbeyan"
        If course = "Quir" Then Return "Quirindi "
        If course = "Rand" Then Return "Randwick"
        If course = "Redc" Then Return "Redcliffe"
        If course = "Rock" Then Return "Rockhampton"
        If course = "Roeb" Then Return "Roebourne"
        If course = "Roma" Then Return "Roma"
        If course = "Rose" Then Return "Rosehill"
        If course = "Sale" Then Return "Sale"
        If course = "Sand" Then Return "Sandown"
        If course = "Sapp" Then Return "Sapphire Coast"
        If course = "Scne" Then Return "Scone"
        If course = "Scot" Then Return "Scottsdale"
        If course = "SCst" Then Return "Sunshine Coast"
        If course = "Seym" Then Return "Seymour"
        If course = "Shep" Then Return "Shepparton"
        If course = "SoAu" Then Return "South Australia"
        If course = "StAr" Then Return "St.Arnaud"
        If course = "Staw" Then Return "Stawell"
        If course = "StCr" Then Return "Stony Creek"
        If course = "Stra" Then Return "Strathalbyn"
        If course = "SwnH" Then Return "Swan Hill"
        If course = "Tamw" Then Return "Tamworth "
        If course = "Tare" Then Return "Taree"
        If course = "Tatu" Then Return "Tatura"
        If course = "Temo" Then Return "Temora"
        If course = "Tera" Then Return "Terang"
        If course = "Tood" Then Return "Toodyay"
        If course = "Toow" Then Return "Toowoomba"
        If course = "Town" Then Return "Townsville"
        If course = "Trar" Then Return "Traralgon"
        If course = "Tunc" Then Return "Tuncurry"
        If course = "Twng" Then Return "Towong"
        If course = "Tumu" Then Return "Tumut"
        If course = "VicH" Then Return "Victor Harbor"
        If course = "Wagg" Then Return "Wagga"
        If course = "Wagi" Then Return "Wagin"
        If course = "Walc" Then Return "Walcha"
        If course = "Wang" Then Return "Wangaratta"
        If course = "Warn" Then Return "Warren"
        If course = "Warr" Then Return "Warrnambool"
        If course = "Warw" Then Return "Warwick"
        If course = "Wayv" Then Return "Wayville"
        If course = "Wedd" Then Return "Wedderburn"
        If course = "Well" Then Return "Wellington"
        If course = "Werr" Then Return "Werribee"
        If course = "WeWy" Then Return "West Wyalong"
        If course = "WFrm" Then Return "Warwick Farm"
        If course = "Wgul" Then Return "Warragul"
        If course = "Whya" Then Return "Whyalla"
        If course = "Will" Then Return "Williams"
        If course = "Wodg" Then Return "Wodonga"
        If course = "Wool" Then Return "Woolamai"
        If course = "Wrck" Then Return "Warracknabeal"
        If course = "Wyng" Then Return "Wyong"
        If course = "YarV" Then Return "Yarra Valley"
        If course = "Yepp" Then Return "Yeppoon"
        If course = "YGln" Then Return "Yarra Glen"
        If course = "York" Then Return "York"
        If course = "Youn" Then Return "Young"

        ' Falling through returns the title-cased input, which checkunnamedjson then upper-cases,
        ' so an unknown abbreviation is still tried against the race through the containment
        ' tests.
        Return course
    End Function
End Module
