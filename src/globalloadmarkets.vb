''' <summary>
''' Holds the shared race table and the course and market name lists, and prepares the race table
''' for the main screen's race list. The first call is prepareraces, which gives allraces its
''' columns once. During a refresh, displayraces merges future races from allracesbackup into
''' allraces. It then sorts the table by date and drops banned races through removebanned. Next,
''' moveclash shifts any identical start times apart, and the result is logged and bound to
''' mainscreen.racelist. The check functions are standalone matchers that test a name against a
''' list, either a string array or a comma-separated string.
''' </summary>
Module globalloadmarkets

    Public justchanged As Boolean = False
    ''' <summary>
    ''' Central race table: one row per race, with columns defined by prepareraces; displayraces
    ''' replaces this reference with a sorted copy, so code that keeps the old reference will not
    ''' see later changes.
    ''' </summary>
    Public allraces As New DataTable
    ''' <summary>
    ''' Races kept from an earlier load; during a refresh, displayraces copies back any that are
    ''' still in the future and missing from allraces.
    ''' </summary>
    Public allracesbackup As New DataTable
    Public allracesNEW As New DataTable


    ''' <summary>
    ''' Both abbreviated and full names are listed, so some entries occur twice; a lookup through
    ''' checkarray treats each entry as a case-insensitive substring, so short entries match any
    ''' name that contains them.
    ''' </summary>
    Public ukcourses As String() = New String() {"Aint", "Ascot", "Ayr", "Bang", "Bath", "Bev", "Brig", "Carl", "Cart", "Catt", "Chelt", "ChelmC", "Chep", "Chest", "Donc", "Epsm", "Extr", "Fake", "FfosL", "Folk", "Font", "Good", "Ham", "Hayd", "Here", "Hex", "Hunt", "Kelso", "Kemp", "Leic", "Ling", "Ludl", "MrktR", "Muss", "Newb", "Newc", "Newm", "Newt", "Nott", "Perth", "Plump", "Ponte", "Redc", "Ripon", "Salis", "Sand", "Sedge", "Sthl", "Strat", "Taun", "Thirsk", "Towc", "Uttox", "Warw", "Weth", "Winc", "Wind", "Wolv", "Worc", "Yarm", "York", "Aintree", "Ascot", "Ayr", "Bangor", "Bath", "Beverley", "Brighton", "Carlisle", "Cartmel", "Catterick", "Cheltenham", "Chelmsford", "Chelmsford City", "Great", "Chepstow", "Chester", "Doncaster", "Epsom", "Exeter", "Fakenham", "Ffos", "Folkstone", "Fontwell", "Goodwood", "Hamilton", "Haydock", "Hereford", "Hexham", "Huntingdon", "Kelso", "Kempton", "Leicester", "Lingfield", "Ludlow", "Market", "Musselburgh", "Newbury", "Newcastle", "Newmarket", "Newton", "Nottingham", "Perth", "Plumpton", "Pontefract", "Redcar", "Ripon", "Salisbury", "Sandown", "Sedgefield", "Southwell", "Stratford", "Taunton", "Thirsk", "Towcester", "Uttoxeter", "Warwick", "Wetherby", "Wincanton", "Windsor", "Wolverhampton", "Worcester", "Yarmouth", "York"}
    Public irecourses As String() = New String() {"Ballin", "Belle", "Clon", "Cork", "DownR", "DownP", "Dund", "Fairy", "Gal", "GowP", "Killar", "Kilb", "Layt", "Leop", "Lim", "List", "Naas", "Navan", "Punch", "Rosc", "Shelb", "Sligo", "Curr", "Thurl", "Tipp", "Tral", "Tram", "Wex", "Ballinrobe", "Bellewstown", "Clonmel", "Cork", "Down Royal", "Downpatrick", "Dundalk", "Fairyhouse", "Galway", "Gowran", "Killarney", "Kilbeggan", "Laytown", "Leopardstown", "Limerick", "Listowel", "Naas", "Navan", "Punchestown", "Roscommon", "Shelbey", "Sligo", "Curragh", "Thurles", "Tipperary", "Tralee", "Tramore", "Wexford"}
    Public usacourses As String() = New String() {"Albu", "Aque", "Arap", "Arl", "Assin", "AtlanC", "BayM", "Belmont", "Beulah", "BlueRD", "Calder", "Cant", "CharlT", "Church", "ColD", "Del Mar", "DeltaD", "DCFair", "Delaw", "Ellis", "Emerald", "EvangD", "FairG", "FairM", "FairmP", "Fairp", "FHills", "Fern", "FingL", "FonnP", "FortE", "FresnoF", "Golden", "GreatLK", "Gulf", "Hast", "Hawth", "Hialeah", "HollyP", "Hoos", "HorsemP", "Indiana", "Keenl", "KentD", "Laurel", "Les Bois", "Lone St", "Los Ala", "Louis", "Mahoning", "Meadow", "Mohawk", "Monm", "MountP", "Mt.Ple", "NorthP", "OakTree", "OaklP", "Penn", "Parx", "Phil", "Pimlico", "Playf", "Pleas", "PortlM", "PrairM", "PrIsleD", "RemP", "RetamP", "RillitP", "RiverD", "RockP", "RuidD", "Sacra", "SamH", "Santa", "SantaR", "Sara", "Solan", "SportsP", "Stock", "SuffD", "SunP", "SunR", "Tampa", "Thistle", "TPara", "Turfway", "WillRD ", "Woodb", "Woodl", "Yavap", "ZiaP", "Albuquerque", "Aqueduct", "Arapahoe", "Arlington", "Assiniboia", "Atlantic", "Bay Meadows", "Belmont", "Beulah", "Blue Ribbon", "Calder", "Canterbury", "Charles", "Churchill", "Colonial", "Del Mar", "Delta", "DCFair", "Delaware", "Ellis", "Emerald", "Evangeline", "Fair Grounds", "Fair Meadows", "Fairmount ", "Fairplex Park", "Fair Hills", "Ferndale", "Finger", "Fonner", "Fort", "Fresno", "Golden", "Great", "Gulfstream", "Hastings", "Hawthorne", "Hialeah", "Hollywood", "Hoosier", "Horsemen", "Indiana", "Keeneland", "Keenland", "Kentucky", "Laurel", "Les Bois", "Lone", "Los", "Louisiana", "Mahoning", "Meadowlands", "Mohawk", "Monmouth", "Mount", "Mount Pleasant", "North", "Oak Tree", "Oaklawn", "Penn", "Parx", "Phil", "Pimlico", "Fair Play", "Pleasanton", "Portland", "Prairie", "Presque", "Remington", "Retama", "Rillito", "River", "Rockingham", "Ruidoso", "Sacramento", "Sam", "Santa Anita", "Santa Rosa", "Saratoga", "Solano", "Sportman", "Stockton", "Suffolk", "Sunland", "Sunray", "Tampa", "Thistledown", "Turf Paradise", "Turfway", "Will", "Woodbine", "Woodlands", "Yavapai", "Zia"}
    Public fracourses As String() = New String() {"Angers", "Aut", "Bord", "Bordeaux-Le", "Cagnes", "Chateaubriant", "Chant", "Cfont", "Clairefontaine", "Comp", "Deau", "Dieppe", "Engh", "Font", "La", "Long", "Lyon", "Mars", "Moulins", "MLaff", "Pau", "Porni", "Saint", "SCloud", "Stras", "Toul", "Vichy", "Vincen", "Angers", "Aix-Les-Bains", "Auteuil", "Bordeaux", "Bordeaux-Le Bouscat", "Cagnes-sur-Mer", "Chantilly", "Clairfontaine", "Compiegne", "Craon", "Dax", "Deauville", "Dieppe", "Enghien", "Fontainebleau", "La Capelle", "La Teste De Buch", "Le Croise-Laroche", "Le Mans", "Le Touquet", "Lion DAngers", "ParisLongchamp", "Lyon Parilly", "Lyon La Soie", " Maisons-Laffite", "Marseille Borely", "Marseille-borely", "Marseille Vivaux", "Mont De Marsan", "Moulins", "Nancy", "Nantes", "Pau", "Pornichet", "Saint-Cloud", "Saint Malo", "Salon-De-Provence", "Strasbourg", "Toulouse", "Vichy"}
    Public rsacourses As String() = New String() {"Arl", "Fair", "Clair", "Grey", "Scots", "FlamP", "Bloem", "Gosf", "Newmkt", "Turf", "Vaal", "Durban", "Kenil", "Clairwood", "Durbanville", "Fairview", "Greyville", "Kenilworth", "Scottsville", "Turffontein", "Vaal"}
    Public uaecourses As String() = New String() {"Nad Al", "Jebel", "Meydan", "Jebel Ali"}
    Public sincourses As String() = New String() {"Kranji"}
    Public gercourses As String() = New String() {"Baden", "Brem", "Col", "Dort", "Duss", "Frank", "Hamb", "Hann", "Hoppe", "Kref", "Munich", "Neuss", "Baden Baden", "Bremen", "Cologne", "Dortmund", "Dusseldorf", "Hamburg", "Hannover", "Hoppegarten", "Krefeld", "Munich", "Neuss"}
    Public swecourses As String() = New String() {"Axev", "Aby", "Amal", "Are", "Arjang", "Arvika", "Berg", "Boden", "Boll", "Bro", "Dann", "Eskil", "Farje", "Gavle", "Gote", "Hagf", "Hagmy", "Halm", "Jager", "Kalmar", "Karls", "Klamp", "Lind", "Lyck", "Mant", "Orebro", "Oster", "Ovik", "Ratt", "Romme", "Skell", "Solan", "Solv", "Taby", "Ting", "Umea", "Uma", "Visby", "Vagg"}
    ''' <summary>
    ''' Phrases that show up inside market names; the entry with spaces on both sides matches only
    ''' where the phrase stands as a separate word.
    ''' </summary>
    Public othermarketlist As String() = New String() {"Reverse", "To Win", "TO Win", "by over", "Each Way", "Placed", "F/C", "Forecast", "AvB", "W/O", "(Hcap)", "(5TBP)", "(4TBP)", "(Stall)", "(Dist)", "(OvE)", "(NTF)", "(CHL)", "(Acca)", "(Fav SP)", "(SIN)", "TBP", "2 TBP", "2 Places", " v ", "Without", "How Far", "Match", "Exacta", "Quinella", "Cash Back 2nd"}
    Public betdaqukcourses As String() = New String() {"Aintree", "Ascot", "Ayr", "Bangor", "Bath", "Beverley", "Brighton", "Carlisle", "Cartmel", "Catterick", "Cheltenham", "Chelmsford", "Chelmsford City", "Chepstow", "Chester", "Doncaster", "Epsom", "Exeter", "Fakenham", "Ffos", "Folkstone", "Fontwell", "Goodwood", "Hamilton", "Haydock", "Hereford", "Hexham", "Huntingdon", "Kelso", "Kempton", "Leicester", "Lingfield", "Ludlow", "Market", "Musselburgh", "Newbury", "Newcastle", "Newmarket", "Newton", "Nottingham", "Perth", "Plumpton", "Pontefract", "Redcar", "Ripon", "Salisbury", "Sandown", "Sedgefield", "Southwell", "Stratford", "Taunton", "Thirsk", "Towcester", "Uttoxeter", "Warwick", "Wetherby", "Wincanton", "Windsor", "Wolverhampton", "Worcester", "Yarmouth", "York"}
    Public betdaqirecourses As String() = New String() {"Ballinrobe", "Bellewstown", "Clonmel", "Cork", "Down Royal", "Downpatrick", "Dundalk", "Fairyhouse", "Galway", "Gowran", "Killarney", "Kilbeggan", "Laytown", "Leopardstown", "Limerick", "Listowel", "Naas", "Navan", "Punchestown", "Roscommon", "Shelbey", "Sligo", "Curragh", "Thurles", "Tipperary", "Tralee", "Tramore", "Wexford"}
    Public betdaqusacourses As String() = New String() {"Albuquerque", "Aqueduct", "Arapahoe", "Arlington", "Assiniboia", "Atlantic", "Bay Meadows", "Belmont", "Beulah", "Blue Ribbon", "Calder", "Canterbury", "Charles", "Churchill", "Colonial", "Del Mar", "Delta", "DCFair", "Delaware", "Ellis", "Emerald", "Evangeline", "Fair Grounds", "Fair Meadows", "Fairmount ", "Fairplex Park", "Fair Hills", "Ferndale", "Finger", "Fonner", "Fort", "Fresno", "Golden", "Great", "Gulfstream", "Hastings", "Hawthorne", "Hialeah", "Hollywood", "Hoosier", "Horsemen", "Indiana", "Keeneland", "Keenland", "Kentucky", "Laurel", "Les Bois", "Lone", "Los", "Louisiana", "Mahoning", "Meadowlands", "Mohawk", "Monmouth", "Mount", "Mount Pleasant", "North", "Oak Tree", "Oaklawn", "Penn", "Parx", "Phil", "Pimlico", "Fair Play", "Pleasanton", "Portland", "Prairie", "Presque", "Remington", "Retama", "Rillito", "River", "Rockingham", "Ruidoso", "Sacramento", "Sam", "Santa Anita", "Santa Rosa", "Saratoga", "Solano", "Sportman", "Stockton", "Suffolk", "Sunland", "Sunray", "Tampa", "Thistledown", "Turf Paradise", "Turfway", "Will", "Woodbine", "Woodlands", "Yavapai", "Zia"}
    Public betdaqfracourses As String() = New String() {"Angers", "Aut", "Bord", "Bordeaux-Le", "Cagnes", "Chateaubriant", "Chant", "Cfont", "Clairefontaine", "Comp", "Deau", "Dieppe", "Engh", "Font", "La", "Long", "Lyon", "Mars", "Moulins", "MLaff", "Pau", "Porni", "Saint", "Stras", "Toul", "Vichy", "Vincen"}
    Public betdaqrsacourses As String() = New String() {"Arlington", "Fairview", "Clairwood", "Greyville", "Scottsville", "Flamingo", "Bloemfontein", "Gosforth", "Newmarket", "Turffontein", "Vaal", "Durbanville", "Kenilworth"}
    Public betdaquaecourses As String() = New String() {"Nad Al", "Jebel", "Meydan"}
    Public betdaqsincourses As String() = New String() {"Kranji"}
    Public betdaqgercourses As String() = New String() {"Baden", "Brem", "Col", "Dort", "Duss", "Frank", "Hamb", "Hann", "Hoppe", "Kref", "Munich", "Neuss"}
    Public betdaqswecourses As String() = New String() {"Axev", "Aby", "Amal", "Are", "Arjang", "Arvika", "Berg", "Boden", "Boll", "Bro", "Dann", "Eskil", "Farje", "Gavle", "Gote", "Hagf", "Hagmy", "Halm", "Jager", "Kalmar", "Karls", "Klamp", "Lind", "Lyck", "Mant", "Orebro", "Oster", "Ovik", "Ratt", "Romme", "Skell", "Solan", "Solv", "Taby", "Ting", "Umea", "Uma", "Visby", "Vagg"}
    Public SIStracks As String() = New String() {"Hove", "Henlow", "Crayford", "Romford", "Central Park", "Doncaster", "Monmore", "Harlow", "Towcester", "Cork", "Suff", "Oxford", "Valley"}
    Public TRPtracks As String() = New String() {"Belle Vue", "Kinsley", "Newcastle", "Nottingham", "Perry Barr", "Pelaw Grange", "Peterborough", "Poole", "Sheffield", "Sunderland", "Swindon", "Yarmouth"}
    Public nzlgreyhoundtracks As String() = New String() {"Addington", "Ascot Park", "Cambridge", "Forbury Park", "Hatrick", "Manawatu", "Manukau", "New Zealand"}

    ''' <summary>
    ''' Each entry is the text "date,course,event" that removebanned builds from a row; an entry
    ''' must use the same date text as the implicit Date-to-String conversion, or it never matches.
    ''' </summary>
    Public bannedmarkets As New ArrayList


    ''' <summary>
    ''' The "Date" column is the guard, so repeated calls add nothing and never raise
    ''' duplicate-column errors; the "Date" and "EventID" columns must exist before displayraces,
    ''' removebanned or moveclash run.
    ''' </summary>
    Sub prepareraces()
        If allraces.Columns.Contains("Date") Then
        Else
            allraces.Columns.Add("Date", GetType(Date))
            allraces.Columns.Add("Course", GetType(String))
            allraces.Columns.Add("Event", GetType(String))
            allraces.Columns.Add("EventID", GetType(String))
            allraces.Columns.Add("Placed", GetType(String))
            allraces.Columns.Add("4 TBP", GetType(String))
            allraces.Columns.Add("EventID_BSP", GetType(String))
            allraces.Columns.Add("Placed_BSP", GetType(String))
            allraces.Columns.Add("4 TBP_BSP", GetType(String))
            allraces.Columns.Add("Sport", GetType(String))
        End If

    End Sub

    ''' <summary>
    ''' Removes only the rows; the columns stay, so prepareraces need not be called again.
    ''' </summary>
    Sub clearraces()
        allraces.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Builds the final race list: an optional merge from the backup, a date sort, removal of
    ''' banned races, separation of clashing times, a log dump, and the grid binding; each step
    ''' relies on the one before it.
    ''' </summary>
    Sub displayraces()

        ' The merge happens only while a refresh flagged in othervariables is running; any error
        ' inside it is caught and the method carries on with what allraces already holds.
        If othervariables.doingintelrefresh Then

            Try

                Dim c As Integer = 0
                ' MAX is fixed before any import, so rows imported in this pass are never searched
                ' as candidates.
                Dim MAX As Integer = allraces.Rows.Count - 1
                Dim ID As String
                Dim BMAX As Integer = allracesbackup.Rows.Count - 1
                Dim found As Boolean = False
                Dim q As Integer

                ' For each backup row, a linear scan of allraces looks for the same EventID; the
                ' total cost is rows(backup) × rows(allraces).
                For q = 0 To BMAX


                    ID = allracesbackup.Rows(q)("EventID")

                    For c = 0 To MAX
                        found = False
                        If allraces.Rows(c)("EventID") = ID Then
                            found = True
                            Exit For
                        End If
                    Next

                    If found = False Then

                        Try
                            ' Only races that have not started yet come back; a row whose Date
                            ' cannot be compared is skipped silently by the empty Catch.
                            If allracesbackup.Rows(q)("Date") > DateTime.Now Then

                                allraces.ImportRow(allracesbackup.Rows(q))

                            End If
                        Catch
                        End Try
                    End If

                Next

            Catch ex As Exception
                Dim str As String = ex.Message
            End Try

        End If


        ' Sorting ascending must happen before moveclash, which compares each row only with the
        ' row just before it; ToTable returns a new table in the sorted order, and that table
        ' replaces allraces.
        allraces.DefaultView.Sort = "Date ASC"
        allraces = allraces.DefaultView.ToTable()

        If bannedmarkets.Count > 0 Then
            removebanned()
        End If

        moveclash()

        Try
            ' Each row becomes its values joined with " ; ", and the rows are joined by newline
            ' plus tab, so every race is one indented log line; with no rows the join is empty and
            ' FilerList is a lone tab.
            Dim FilerList As String = vbTab & String.Join(Environment.NewLine & vbTab, allraces.Rows.OfType(Of DataRow).Select(Function(x) String.Join(" ; ", x.ItemArray)))


            ' A lone tab means there were no rows, so only the count is written.
            If FilerList = vbTab Then
                savelog("All Races - Total Rows = " & allraces.Rows.Count)
            Else
                savelog("All Races - Total Rows = " & allraces.Rows.Count & Environment.NewLine & FilerList)
            End If
        Catch
            savelog("Error logging All Races Datatable")
        End Try


        ' A fresh DataView is bound so the grid follows the new allraces table that the sort
        ' created; the helper columns are then hidden, leaving Date and Course plus Event shown.
        Dim ds As DataView = New DataView(allraces)
        mainscreen.racelist.DataSource = ds
        mainscreen.racelist.Columns("EventID").Visible = False
        mainscreen.racelist.Columns("Placed").Visible = False
        mainscreen.racelist.Columns("4 TBP").Visible = False
        mainscreen.racelist.Columns("EventID_BSP").Visible = False
        mainscreen.racelist.Columns("Placed_BSP").Visible = False
        mainscreen.racelist.Columns("4 TBP_BSP").Visible = False
        mainscreen.racelist.Columns("Sport").Visible = False
        mainscreen.racelist.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        mainscreen.racelist.Columns("Date").Width = 40
        mainscreen.racelist.Columns("Course").Width = 54
        For Each column As DataGridViewColumn In mainscreen.racelist.Columns
            ' Header-click sorting is disabled so the grid keeps the date order that moveclash
            ' relies on.
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        ' Only the time of day is shown; moveclash's 30-second shifts do not appear at HH:mm
        ' precision.
        mainscreen.racelist.Columns("Date").DefaultCellStyle.Format = "HH:mm"

        mainscreen.racelist.BackgroundColor = Color.White

    End Sub

    ''' <summary>
    ''' Builds the same "date,course,event" key that bannedmarkets stores and removes matching rows;
    ''' the match is exact and case-sensitive on the whole key.
    ''' </summary>
    Sub removebanned()

        Dim ae As Integer = allraces.Rows.Count - 1
        Dim tdate As String
        Dim tcourse As String
        Dim tevent As String
        Dim togethertogether As String

        ' The loop walks backwards so that removing row t does not shift the indexes of rows still
        ' to be visited.
        For t = ae To 0 Step -1
            ' Date, Course and Event are converted to text implicitly; a null value in any of them
            ' throws here.
            tdate = allraces.Rows(t)("Date")
            tcourse = allraces.Rows(t)("Course")
            tevent = allraces.Rows(t)("Event")
            togethertogether = tdate & "," & tcourse & "," & tevent

            If bannedmarkets.Contains(togethertogether) Then
                allraces.Rows.Remove(allraces.Rows(t))
            End If
        Next

    End Sub


    ''' <summary>
    ''' Repeats passes over the sorted table, moving a row 30 seconds earlier whenever the next row
    ''' has the same Date, until a pass finds no equal neighbours.
    ''' </summary>
    Sub moveclash()

        Dim dateofrace As Date = Nothing
        Dim count As Integer = 0
        Dim item As DataRow
        Dim lastdate As Date
        Dim currentdate As Date
        Dim clash As Boolean = True
        Dim counter As Int32 = 0

        While clash

            counter = counter + 1
            ' A hard cap of 500 passes ends the loop even if shifted times keep colliding with
            ' earlier rows.
            If counter = 500 Then
                Exit Sub
            End If

            clash = False
            count = 0

            For Each item In allraces.Rows

                Try

                    currentdate = item("Date")

                    ' For the first row, Continue For still runs the Finally block, so count is
                    ' incremented twice and reaches 2; from then on count-2 is the index of the
                    ' previous row.
                    If count = 0 Then
                        lastdate = currentdate
                        count = count + 1
                        Continue For
                    End If

                    ' Example: rows 0 and 1 both at 14:00; on row 1, count is 2, so row 0 becomes
                    ' 13:59:30 and another pass runs. If row -1 was already at 13:59:30, the next
                    ' pass pushes that one back to 13:59:00.
                    If currentdate = lastdate Then

                        Dim newdate As Date = lastdate.AddSeconds(-30)

                        ' The earlier row is the one moved, so the table stays in ascending order
                        ' without re-sorting; lastdate stays the unshifted time for the rest of
                        ' the pass.
                        allraces.Rows(count - 2)("Date") = newdate
                        clash = True

                    Else

                    End If

                Catch

                Finally
                    ' Runs for every row, including the first and rows whose Date cannot be read;
                    ' in that last case currentdate keeps the previous row's value.
                    lastdate = currentdate
                    count = count + 1
                End Try

            Next
        End While

    End Sub

    ''' <summary>
    ''' Case-insensitive substring test: true as soon as any list entry occurs inside stringtocheck,
    ''' false for an empty array. Example: "ASCOT 14:00" matches the entry "Ascot".
    ''' </summary>
    Public Function checkarray(ByVal stringtocheck As String, ByVal list As String()) As Boolean

        For Each item As String In list
            If InStr(stringtocheck.ToUpper, item.ToUpper) > 0 Then
                Return True
            End If
        Next

        Return False

    End Function


    ''' <summary>
    ''' list is comma-separated and its entries are not trimmed, so "a, b" searches for " b" with
    ''' its leading space; matching is a case-sensitive substring test, and an empty list returns
    ''' False.
    ''' </summary>
    Public Function checkeventdets(ByVal stringtocheck As String, ByVal list As String) As Boolean
        If list = "" Then Return False

        Dim newlist As String() = Split(list, ",")

        For Each item As String In newlist
            If InStr(stringtocheck, item) > 0 Then Return True

            ' A "Grp1" entry also accepts the spaced form, e.g. an event containing "Grp 1
            ' Stakes"; the same holds for Grp2 and Grp3.
            If item = "Grp1" Then
                If InStr(stringtocheck, "Grp 1") > 0 Then
                    Return True
                End If
            End If
            If item = "Grp2" Then
                If InStr(stringtocheck, "Grp 2") > 0 Then
                    Return True
                End If
            End If
            If item = "Grp3" Then
                If InStr(stringtocheck, "Grp 3") > 0 Then
                    Return True
                End If
            End If
        Next

        Return False


    End Function

    ''' <summary>
    ''' Unlike the substring checks, this requires the whole distance text to equal one
    ''' comma-separated entry, case-sensitive and untrimmed; "1m" does not match the list "1m2f,2m".
    ''' </summary>
    Public Function checkdistancematch(ByVal stringtocheck As String, ByVal list As String) As Boolean
        If list = "" Then Return False

        Dim newlist As String() = Split(list, ",")

        For Each item As String In newlist
            If item = stringtocheck Then
                Return True
            End If

        Next

        Return False


    End Function

    ''' <summary>
    ''' Uses the same exact-equality logic as checkdistancematch, kept as a separate entry point.
    ''' </summary>
    Public Function checkdistancematchaus(ByVal stringtocheck As String, ByVal list As String) As Boolean
        If list = "" Then Return False

        Dim newlist As String() = Split(list, ",")

        For Each item As String In newlist
            If item = stringtocheck Then
                Return True
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' Case-sensitive substring test of each comma-separated course entry against stringtocheck; an
    ''' empty list returns False.
    ''' </summary>
    Public Function checkcoursedets(ByVal stringtocheck As String, ByVal list As String) As Boolean

        If list = "" Then Return False
        Dim newlist As String() = Split(list, ",")

        For Each item As String In newlist
            ' The list entry "Lone St" is shortened to "Lone", so course text that contains only
            ' "Lone" still matches.
            If item = "Lone St" Then
                item = "Lone"
            End If
            If InStr(stringtocheck, item) > 0 Then
                Return True
            End If
        Next

        ' list.Contains searches the raw list string, so "Keeneland" anywhere in it also accepts
        ' course text spelled "Keenland".
        If list.Contains("Keeneland") Then
            If InStr(stringtocheck, "Keenland") > 0 Then
                Return True
            End If
        End If

        Return False

    End Function

    ''' <summary>
    ''' Same substring matching as checkcoursedets, applied to football competition or team names.
    ''' </summary>
    Public Function checksoccercoursedets(ByVal stringtocheck As String, ByVal list As String) As Boolean

        If list = "" Then Return False
        Dim newlist As String() = Split(list, ",")


        For Each item As String In newlist
            If InStr(stringtocheck, item) > 0 Then
                Return True
            End If
        Next

        ' A list that contains "Qatari" also accepts text that only contains "Qatar".
        If list.Contains("Qatari") Then
            If InStr(stringtocheck, "Qatar") > 0 Then
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Substring match on comma-separated entries; an "All" entry accepts any text, but only once
    ''' the loop reaches it, which happens before any later entry is checked.
    ''' </summary>
    Public Function checktennisdets(ByVal stringtocheck As String, ByVal list As String) As Boolean

        If list = "" Then Return False

        Dim newlist As String() = Split(list, ",")


        For Each item As String In newlist

            If item = "All" Then
                Return True
            End If

            If InStr(stringtocheck, item) > 0 Then
                Return True
            End If


        Next

        Return False

    End Function


End Module
