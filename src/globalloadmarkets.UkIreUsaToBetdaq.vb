' Turns comma-separated lists of short racecourse codes into longer course names, with one
' function each for UK, Irish and US codes. All three follow the same pipeline: split the input on
' commas, test every piece against a fixed run of If statements, append each matching name with a
' comma, then strip the trailing comma. The functions share no state and can be called in any
' order. Each returns a new string built only from its argument. Codes missing from a function's
' table are dropped without error, so the output can hold fewer entries than the input.
Partial Module globalloadmarkets

    ''' <summary>
    ''' Returns the mapped names in input order, joined by commas. Example: "Ascot,Xyz,York" splits
    ''' into three codes; Xyz matches nothing, so the result is "Ascot,York".
    ''' </summary>
    Public Function convertukracecoursetobetdaq(toconvert As String) As String
        ' VB's = operator treats Nothing as equal to the empty string, so a Nothing argument also
        ' takes this early exit and returns "".
        If toconvert = "" Then
            Return ""
        End If

        ' The result is built by repeated concatenation. Every appended name carries its own
        ' trailing comma, which the TrimEnd at the end removes.
        Dim outstring As String = ""
        ' Only commas delimit codes, and spaces stay part of each code. In "Ascot, York" the
        ' second piece is " York", which matches no entry and is dropped.
        Dim splitarray() As String = Split(toconvert, ",")
        ' Each code is tested against every If below rather than an ElseIf chain. A code that
        ' appears on two lines therefore yields two names, and a code repeated in the input yields
        ' its name repeated.
        For Each course As String In splitarray
            If course = "Aint" Then outstring &= "Aintree,"
            If course = "Ascot" Then outstring &= "Ascot,"
            If course = "Ayr" Then outstring &= "Ayr,"
            If course = "Bang" Then outstring &= "Bangor,"
            If course = "Bath" Then outstring &= "Bath,"
            If course = "Bev" Then outstring &= "Beverley,"
            If course = "Brig" Then outstring &= "Brighton,"
            If course = "Carl" Then outstring &= "Carlisle,"
            If course = "Cart" Then outstring &= "Cartmel,"
            If course = "Catt" Then outstring &= "Catterick,"
            If course = "Chelt" Then outstring &= "Cheltenham,"
            ' ChelmC is matched here and again on the next line, so it contributes two entries:
            ' "ChelmC" alone becomes "Chelmsford,Chelmsford City".
            If course = "ChelmC" Then outstring &= "Chelmsford,"
            If course = "ChelmC" Then outstring &= "Chelmsford City,"
            If course = "Chest" Then outstring &= "Chester,"
            If course = "Chep" Then outstring &= "Chepstow,"
            If course = "Donc" Then outstring &= "Doncaster,"
            If course = "Epsm" Then outstring &= "Epsom,"
            If course = "Extr" Then outstring &= "Exeter,"
            If course = "Fake" Then outstring &= "Fakenham,"
            ' The appended text is exactly the literal shown. Some entries, such as Ffos here and
            ' Market and Newton below, are a single word rather than a full course name.
            If course = "FfosL" Then outstring &= "Ffos,"
            If course = "Folk" Then outstring &= "Folkstone,"
            If course = "Font" Then outstring &= "Fontwell,"
            If course = "Good" Then outstring &= "Goodwood,"
            If course = "Ham" Then outstring &= "Hamilton,"
            If course = "Hayd" Then outstring &= "Haydock,"
            If course = "Here" Then outstring &= "Hereford,"
            If course = "Hex" Then outstring &= "Hexham,"
            If course = "Hunt" Then outstring &= "Huntingdon,"
            If course = "Kelso" Then outstring &= "Kelso,"
            If course = "Kemp" Then outstring &= "Kempton,"
            If course = "Leic" Then outstring &= "Leicester,"
            If course = "Ling" Then outstring &= "Lingfield,"
            If course = "Ludl" Then outstring &= "Ludlow,"
            If course = "MrktR" Then outstring &= "Market,"
            If course = "Muss" Then outstring &= "Musselburgh,"
            If course = "Newb" Then outstring &= "Newbury,"
            If course = "Newc" Then outstring &= "Newcastle,"
            If course = "Newm" Then outstring &= "Newmarket,"
            If course = "Newt" Then outstring &= "Newton,"
            If course = "Nott" Then outstring &= "Nottingham,"
            If course = "Perth" Then outstring &= "Perth,"
            If course = "Plump" Then outstring &= "Plumpton,"
            If course = "Ponte" Then outstring &= "Pontefract,"
            If course = "Redc" Then outstring &= "Redcar,"
            If course = "Ripon" Then outstring &= "Ripon,"
            If course = "Salis" Then outstring &= "Salisbury,"
            If course = "Sand" Then outstring &= "Sandown,"
            If course = "Sedge" Then outstring &= "Sedgefield,"
            If course = "Sthl" Then outstring &= "Southwell,"
            If course = "Strat" Then outstring &= "Stratford,"
            If course = "Taun" Then outstring &= "Taunton,"
            If course = "Thirsk" Then outstring &= "Thirsk,"
            If course = "Towc" Then outstring &= "Towcester,"
            If course = "Uttox" Then outstring &= "Uttoxeter,"
            If course = "Warw" Then outstring &= "Warwick,"
            If course = "Weth" Then outstring &= "Wetherby,"
            If course = "Winc" Then outstring &= "Wincanton,"
            If course = "Wind" Then outstring &= "Windsor,"
            If course = "Wolv" Then outstring &= "Wolverhampton,"
            If course = "Worc" Then outstring &= "Worcester,"
            If course = "Yarm" Then outstring &= "Yarmouth,"
            If course = "York" Then outstring &= "York,"

        Next
        ' Removes the comma left by the last appended name. If no code matched, outstring is still
        ' "" and the function returns an empty string.
        outstring = outstring.TrimEnd(","c)

        Return outstring
    End Function

    ''' <summary>
    ''' Uses the same split, match and trim pipeline as the UK function, over Irish codes. A UK code
    ''' such as "Ascot" yields nothing here, so each list has to go to the function for its own
    ''' country.
    ''' </summary>
    Public Function convertireracecoursetobetdaq(toconvert As String) As String
        If toconvert = "" Then
            Return ""
        End If

        Dim outstring As String = ""
        Dim splitarray() As String = Split(toconvert, ",")
        For Each course As String In splitarray
            If course = "Ballin" Then outstring &= "Ballinrobe,"
            If course = "Belle" Then outstring &= "Bellewstown,"
            If course = "Clon" Then outstring &= "Clonmel,"
            If course = "Cork" Then outstring &= "Cork,"
            ' DownR and DownP are distinct codes. Matching compares the whole code, so neither one
            ' is treated as a prefix of the other.
            If course = "DownR" Then outstring &= "Down Royal,"
            If course = "DownP" Then outstring &= "Downpatrick,"
            If course = "Dund" Then outstring &= "Dundalk,"
            If course = "Fairy" Then outstring &= "Fairyhouse,"
            If course = "Gal" Then outstring &= "Galway,"
            If course = "GowP" Then outstring &= "Gowran,"
            If course = "Killar" Then outstring &= "Killarney,"
            If course = "Kilb" Then outstring &= "Kilbeggan,"
            If course = "Layt" Then outstring &= "Laytown,"
            If course = "Leop" Then outstring &= "Leopardstown,"
            If course = "Lim" Then outstring &= "Limerick,"
            If course = "List" Then outstring &= "Listowel,"
            If course = "Naas" Then outstring &= "Naas,"
            If course = "Navan" Then outstring &= "Navan,"
            If course = "Punch" Then outstring &= "Punchestown,"
            If course = "Rosc" Then outstring &= "Roscommon,"
            If course = "Shelb" Then outstring &= "Shelbey,"
            If course = "Sligo" Then outstring &= "Sligo,"
            If course = "Curr" Then outstring &= "Curragh,"
            If course = "Thurl" Then outstring &= "Thurles,"
            If course = "Tipp" Then outstring &= "Tipperary,"
            If course = "Tral" Then outstring &= "Tralee,"
            If course = "Tram" Then outstring &= "Tramore,"
            If course = "Wex" Then outstring &= "Wexford,"

        Next
        ' Example: "Leop,Curr" builds "Leopardstown,Curragh," and trimming leaves
        ' "Leopardstown,Curragh".
        outstring = outstring.TrimEnd(","c)

        Return outstring
    End Function

    ''' <summary>
    ''' US counterpart of the two functions above, with the same input rules: empty input returns
    ''' "", unmatched codes are skipped, duplicates repeat, and output order follows input order.
    ''' </summary>
    Public Function convertusaracecoursetobetdaq(toconvert As String) As String
        If toconvert = "" Then
            Return ""
        End If

        Dim outstring As String = ""
        Dim splitarray() As String = Split(toconvert, ",")
        For Each course As String In splitarray
            If course = "Albu" Then outstring &= "Albuquerque,"
            If course = "Aque" Then outstring &= "Aqueduct,"
            If course = "Arap" Then outstring &= "Arapahoe,"
            If course = "Arl" Then outstring &= "Arlington,"
            If course = "Assin" Then outstring &= "Assiniboia,"
            If course = "AtlanC" Then outstring &= "Atlantic,"
            If course = "BayM" Then outstring &= "Bay Meadows,"
            If course = "Belmont" Then outstring &= "Belmont,"
            If course = "Beulah" Then outstring &= "Beulah,"
            If course = "BlueRD" Then outstring &= "Blue Ribbon,"
            If course = "Calder" Then outstring &= "Calder,"
            If course = "Cant" Then outstring &= "Canterbury,"
            If course = "CharlT" Then outstring &= "Charles,"
            If course = "Church" Then outstring &= "Churchill,"
            If course = "ColD" Then outstring &= "Colonial,"
            ' Some codes contain spaces or dots (Del Mar, Les Bois, Lone St, Los Ala, Mt.Ple).
            ' Split breaks only on commas, so these match when passed with exactly that spacing
            ' and punctuation.
            If course = "Del Mar" Then outstring &= "Del Mar,"
            If course = "DeltaD" Then outstring &= "Delta,"
            If course = "DCFair" Then outstring &= "DCFair,"
            If course = "Delaw" Then outstring &= "Delaware,"
            If course = "Ellis" Then outstring &= "Ellis,"
            If course = "Emerald" Then outstring &= "Emerald,"
            If course = "EvangD" Then outstring &= "Evangeline,"
            If course = "FairG" Then outstring &= "Fair Grounds,"
            If course = "FairM" Then outstring &= "Fair Meadows,"
            If course = "FairmP" Then outstring &= "Fairmount ,"
            If course = "Fairp" Then outstring &= "Fairplex Park,"
            If course = "FHills" Then outstring &= "Fair Hills,"
            If course = "Fern" Then outstring &= "Ferndale,"
            If course = "FingL" Then outstring &= "Finger,"
            If course = "FonnP" Then outstring &= "Fonner,"
            If course = "FortE" Then outstring &= "Fort,"
            If course = "FresnoF" Then outstring &= "Fresno,"
            If course = "Golden" Then outstring &= "Golden,"
            If course = "GreatLK" Then outstring &= "Great,"
            If course = "Gulf" Then outstring &= "Gulfstream,"
            If course = "Hast" Then outstring &= "Hastings,"
            If course = "Hawth" Then outstring &= "Hawthorne,"
            If course = "Hialeah" Then outstring &= "Hialeah,"
            If course = "HollyP" Then outstring &= "Hollywood,"
            If course = "Hoos" Then outstring &= "Hoosier,"
            If course = "HorsemP" Then outstring &= "Horsemen,"
            If course = "Indiana" Then outstring &= "Indiana,"
            If course = "Keenl" Then outstring &= "Keeneland,"
            If course = "KentD" Then outstring &= "Kentucky,"
            If course = "Laurel" Then outstring &= "Laurel,"
            If course = "Les Bois" Then outstring &= "Les Bois,"
            If course = "Lone St" Then outstring &= "Lone,"
            If course = "Los Ala" Then outstring &= "Los,"
            If course = "Louis" Then outstring &= "Louisiana,"
            If course = "Mahoning" Then outstring &= "Mahoning,"
            If course = "Meadow" Then outstring &= "Meadowlands,"
            If course = "Mohawk" Then outstring &= "Mohawk,"
            If course = "Monm" Then outstring &= "Monmouth,"
            ' MountP and Mt.Ple are different codes, giving "Mount" and "Mount Pleasant". A list
            ' containing both yields both names.
            If course = "MountP" Then outstring &= "Mount,"
            If course = "Mt.Ple" Then outstring &= "Mount Pleasant,"
            If course = "NorthP" Then outstring &= "North,"
            If course = "OakTree" Then outstring &= "Oak Tree,"
            If course = "OaklP" Then outstring &= "Oaklawn,"
            If course = "Penn" Then outstring &= "Penn,"
            If course = "Parx" Then outstring &= "Parx,"
            If course = "Phil" Then outstring &= "Phil,"
            If course = "Pimlico" Then outstring &= "Pimlico,"
            If course = "Playf" Then outstring &= "Fair Play,"
            If course = "Pleas" Then outstring &= "Pleasanton,"
            If course = "PortlM" Then outstring &= "Portland,"
            If course = "PrairM" Then outstring &= "Prairie,"
            If course = "PrIsleD" Then outstring &= "Presque,"
            If course = "RemP" Then outstring &= "Remington,"
            If course = "RetamP" Then outstring &= "Retama,"
            If course = "RillitP" Then outstring &= "Rillito,"
            If course = "RiverD" Then outstring &= "River,"
            If course = "RockP" Then outstring &= "Rockingham,"
            If course = "RuidD" Then outstring &= "Ruidoso,"
            If course = "Sacra" Then outstring &= "Sacramento,"
            If course = "SamH" Then outstring &= "Sam,"
            ' Santa and SantaR are compared in full, so "SantaR" gives only "Santa Rosa" and not
            ' "Santa Anita" as well.
            If course = "Santa" Then outstring &= "Santa Anita,"
            If course = "SantaR" Then outstring &= "Santa Rosa,"
            If course = "Sara" Then outstring &= "Saratoga,"
            If course = "Solan" Then outstring &= "Solano,"
            If course = "SportsP" Then outstring &= "Sportman,"
            If course = "Stock" Then outstring &= "Stockton,"
            If course = "SuffD" Then outstring &= "Suffolk,"
            If course = "SunP" Then outstring &= "Sunland,"
            If course = "SunR" Then outstring &= "Sunray,"
            If course = "Tampa" Then outstring &= "Tampa,"
            If course = "Thistle" Then outstring &= "Thistledown,"
            If course = "TPara" Then outstring &= "Turf Paradise,"
            If course = "Turfway" Then outstring &= "Turfway,"
            If course = "WillRD" Then outstring &= "Will,"
            If course = "Woodb" Then outstring &= "Woodbine,"
            If course = "Woodl" Then outstring &= "Woodlands,"
            If course = "Yavap" Then outstring &= "Yavapai,"
            If course = "ZiaP" Then outstring &= "Zia,"

        Next
        ' Only commas are trimmed, so any other trailing characters in the last appended name are
        ' kept in the result.
        outstring = outstring.TrimEnd(","c)

        Return outstring
    End Function

End Module
