' Converts comma-separated lists of short course codes into comma-separated lists of full track
' names, with one table for UK horse racing, one for Irish horse racing and one for greyhound
' tracks. All three functions follow the same path: split the input on commas, test each piece
' against every code in the table, append the matching name plus a comma, then strip the trailing
' comma. The functions share no state and can be called in any order. Some codes (Donc, Newc,
' Nott, Towc, Yarm, Cork, Tral, Shelb) appear in more than one table, so the caller must pick the
' table that fits the sport.
Partial Module globalloadmarkets


    ''' <summary>
    ''' Output keeps the input order, and unknown codes are dropped without an error. For example,
    ''' "Aint,Xyz,York" builds "Aintree,York," and returns "Aintree,York".
    ''' </summary>
    Public Function convertukracecoursetoNEWbetfair(toconvert As String) As String
        ' In VB, a Nothing string compares equal to "", so both null and empty input return an
        ' empty string without reaching Split.
        If toconvert = "" Then Return ""
        Dim tempreturn As String = ""
        Dim dirty() As String
        ' Pieces are not trimmed, so "Aint, York" yields the piece " York", which matches no code
        ' and is dropped. An empty piece from ",," is dropped the same way.
        dirty = Split(toconvert, ",")

        ' Every If below is tested for each piece; they are not ElseIf. A code listed twice emits
        ' both names, and a code repeated in the input produces its name once per occurrence.
        ' Matching uses =, which is case-sensitive under the default binary Option Compare.
        For Each c In dirty
            If c = "Aint" Then tempreturn = tempreturn & "Aintree,"
            If c = "Ascot" Then tempreturn = tempreturn & "Ascot,"
            If c = "Ayr" Then tempreturn = tempreturn & "Ayr,"
            If c = "Bang" Then tempreturn = tempreturn & "Bangor,"
            If c = "Bath" Then tempreturn = tempreturn & "Bath,"
            If c = "Bev" Then tempreturn = tempreturn & "Beverley,"
            If c = "Brig" Then tempreturn = tempreturn & "Brighton,"
            If c = "Carl" Then tempreturn = tempreturn & "Carlisle,"
            If c = "Cart" Then tempreturn = tempreturn & "Cartmel,"
            If c = "Catt" Then tempreturn = tempreturn & "Catterick,"
            If c = "Chelt" Then tempreturn = tempreturn & "Cheltenham,"
            If c = "Chep" Then tempreturn = tempreturn & "Chepstow,"
            If c = "Chest" Then tempreturn = tempreturn & "Chester,"
            If c = "Donc" Then tempreturn = tempreturn & "Doncaster,"
            If c = "Epsm" Then tempreturn = tempreturn & "Epsom,"
            If c = "Extr" Then tempreturn = tempreturn & "Exeter,"
            If c = "Fake" Then tempreturn = tempreturn & "Fakenham,"
            If c = "FfosL" Then tempreturn = tempreturn & "Ffos,"
            If c = "Folk" Then tempreturn = tempreturn & "Folkstone,"
            If c = "Font" Then tempreturn = tempreturn & "Fontwell,"
            If c = "Good" Then tempreturn = tempreturn & "Goodwood,"
            ' "ChelmC" matches both this line and the next, so it expands into two entries,
            ' "Great,Chelmsford", in that order.
            If c = "ChelmC" Then tempreturn = tempreturn & "Great,"
            If c = "ChelmC" Then tempreturn = tempreturn & "Chelmsford,"
            If c = "Ham" Then tempreturn = tempreturn & "Hamilton,"
            If c = "Hayd" Then tempreturn = tempreturn & "Haydock,"
            If c = "Here" Then tempreturn = tempreturn & "Hereford,"
            If c = "Hex" Then tempreturn = tempreturn & "Hexham,"
            If c = "Hunt" Then tempreturn = tempreturn & "Huntingdon,"
            If c = "Kelso" Then tempreturn = tempreturn & "Kelso,"
            If c = "Kemp" Then tempreturn = tempreturn & "Kempton,"
            If c = "Leic" Then tempreturn = tempreturn & "Leicester,"
            If c = "Ling" Then tempreturn = tempreturn & "Lingfield,"
            If c = "Ludl" Then tempreturn = tempreturn & "Ludlow,"
            If c = "MrktR" Then tempreturn = tempreturn & "Market,"
            If c = "Muss" Then tempreturn = tempreturn & "Musselburgh,"
            If c = "Newb" Then tempreturn = tempreturn & "Newbury,"
            If c = "Newc" Then tempreturn = tempreturn & "Newcastle,"
            If c = "Newm" Then tempreturn = tempreturn & "Newmarket,"
            If c = "Newt" Then tempreturn = tempreturn & "Newton,"
            If c = "Nott" Then tempreturn = tempreturn & "Nottingham,"
            If c = "Perth" Then tempreturn = tempreturn & "Perth,"
            If c = "Plump" Then tempreturn = tempreturn & "Plumpton,"
            If c = "Ponte" Then tempreturn = tempreturn & "Pontefract,"
            If c = "Redc" Then tempreturn = tempreturn & "Redcar,"
            If c = "Ripon" Then tempreturn = tempreturn & "Ripon,"
            If c = "Salis" Then tempreturn = tempreturn & "Salisbury,"
            If c = "Sand" Then tempreturn = tempreturn & "Sandown,"
            If c = "Sedge" Then tempreturn = tempreturn & "Sedgefield,"
            If c = "Sthl" Then tempreturn = tempreturn & "Southwell,"
            If c = "Strat" Then tempreturn = tempreturn & "Stratford,"
            If c = "Taun" Then tempreturn = tempreturn & "Taunton,"
            If c = "Thirsk" Then tempreturn = tempreturn & "Thirsk,"
            If c = "Towc" Then tempreturn = tempreturn & "Towcester,"
            If c = "Uttox" Then tempreturn = tempreturn & "Uttoxeter,"
            If c = "Warw" Then tempreturn = tempreturn & "Warwick,"
            If c = "Weth" Then tempreturn = tempreturn & "Wetherby,"
            If c = "Winc" Then tempreturn = tempreturn & "Wincanton,"
            If c = "Wind" Then tempreturn = tempreturn & "Windsor,"
            If c = "Wolv" Then tempreturn = tempreturn & "Wolverhampton,"
            If c = "Worc" Then tempreturn = tempreturn & "Worcester,"
            If c = "Yarm" Then tempreturn = tempreturn & "Yarmouth,"
            If c = "York" Then tempreturn = tempreturn & "York,"

        Next
        ' TrimEnd strips every trailing comma. If no piece matched, tempreturn is still "" and the
        ' function returns "".
        tempreturn = tempreturn.TrimEnd(",")

        Return tempreturn
    End Function

    ''' <summary>
    ''' Uses the same split, match and trim steps as the UK function, but with the Irish code table.
    ''' A code found only in another table, such as "Aint", produces nothing here.
    ''' </summary>
    Public Function convertireracecoursetoNEWbetfair(toconvert As String) As String
        If toconvert = "" Then Return ""
        Dim tempreturn As String = ""
        Dim dirty() As String
        dirty = Split(toconvert, ",")

        ' As in the UK loop, each piece is compared exactly against every code, and pieces with
        ' surrounding spaces or unlisted codes add nothing.
        For Each c In dirty
            If c = "Ballin" Then tempreturn = tempreturn & "Ballinrobe,"
            If c = "Belle" Then tempreturn = tempreturn & "Bellewstown,"
            If c = "Clon" Then tempreturn = tempreturn & "Clonmel,"
            If c = "Cork" Then tempreturn = tempreturn & "Cork,"
            If c = "Curr" Then tempreturn = tempreturn & "Curragh,"
            If c = "DownR" Then tempreturn = tempreturn & "Down Royal,"
            If c = "DownP" Then tempreturn = tempreturn & "Downpatrick,"
            If c = "Dund" Then tempreturn = tempreturn & "Dundalk,"
            If c = "Fairy" Then tempreturn = tempreturn & "Fairyhouse,"
            If c = "Gal" Then tempreturn = tempreturn & "Galway,"
            If c = "GowP" Then tempreturn = tempreturn & "Gowran,"
            If c = "Killar" Then tempreturn = tempreturn & "Killarney,"
            If c = "Kilb" Then tempreturn = tempreturn & "Kilbeggan,"
            If c = "Layt" Then tempreturn = tempreturn & "Laytown,"
            If c = "Leop" Then tempreturn = tempreturn & "Leopardstown,"
            If c = "Lim" Then tempreturn = tempreturn & "Limerick,"
            If c = "List" Then tempreturn = tempreturn & "Listowel,"
            If c = "Naas" Then tempreturn = tempreturn & "Naas,"
            If c = "Navan" Then tempreturn = tempreturn & "Navan,"
            If c = "Punch" Then tempreturn = tempreturn & "Punchestown,"
            If c = "Rosc" Then tempreturn = tempreturn & "Roscommon,"
            ' The dog table maps "Shelb" to different names, so the same code gives different
            ' output depending on which function is called.
            If c = "Shelb" Then tempreturn = tempreturn & "Shelbey,"
            If c = "Sligo" Then tempreturn = tempreturn & "Sligo,"
            If c = "Thurl" Then tempreturn = tempreturn & "Thurles,"
            If c = "Tipp" Then tempreturn = tempreturn & "Tipperary,"
            If c = "Tral" Then tempreturn = tempreturn & "Tralee,"
            If c = "Tram" Then tempreturn = tempreturn & "Tramore,"
            If c = "Wex" Then tempreturn = tempreturn & "Wexford,"

        Next
        ' Removes the comma left by the last appended name. An input with no matches returns an
        ' empty string.
        tempreturn = tempreturn.TrimEnd(",")

        Return tempreturn
    End Function


    ''' <summary>
    ''' Uses the same split, match and trim steps as the two racecourse functions, but with
    ''' greyhound codes. Codes shared with those tables, such as "Cork" and "Tral", map here to
    ''' different names ("Cork Dg", "Tralee Dogs").
    ''' </summary>
    Public Function convertdogstoNEWbetfair(toconvert As String) As String
        If toconvert = "" Then Return ""
        Dim tempreturn As String = ""
        Dim dirty() As String
        dirty = Split(toconvert, ",")

        ' All Ifs run for each piece, so a code listed more than once in this table adds every one
        ' of its names.
        For Each c In dirty
            If c = "BVue" Then tempreturn = tempreturn & "Belle Vue,"
            If c = "Hove" Then tempreturn = tempreturn & "Hove,"
            If c = "BPark" Then tempreturn = tempreturn & "Brough Park,"
            If c = "Catfd" Then tempreturn = tempreturn & "Catford,"
            If c = "Cov" Then tempreturn = tempreturn & "Coventry,"
            If c = "CPark" Then tempreturn = tempreturn & "Central,"
            If c = "Crayfd" Then tempreturn = tempreturn & "Crayford,"
            If c = "Donc" Then tempreturn = tempreturn & "Doncaster,"
            If c = "Drum" Then tempreturn = tempreturn & "Drumbo Park,"
            If c = "HGrn" Then tempreturn = tempreturn & "Hall Green,"
            If c = "Harl" Then tempreturn = tempreturn & "Harlow,"
            If c = "Henl" Then tempreturn = tempreturn & "Henlow,"
            If c = "Hull" Then tempreturn = tempreturn & "Hull,"
            If c = "Kinsl" Then tempreturn = tempreturn & "Kinsley,"
            If c = "Mildn" Then tempreturn = tempreturn & "Mildenhall,"
            If c = "Mkey" Then tempreturn = tempreturn & "Milton Keynes,"
            If c = "Monm" Then tempreturn = tempreturn & "Monmore,"
            If c = "Newc" Then tempreturn = tempreturn & "Newcastle,"
            If c = "Nott" Then tempreturn = tempreturn & "Nottingham,"
            If c = "Oxfd" Then tempreturn = tempreturn & "Oxford,"
            If c = "PBarr" Then tempreturn = tempreturn & "Perry Barr,"
            If c = "Pboro" Then tempreturn = tempreturn & "Peterborough,"
            If c = "PGran" Then tempreturn = tempreturn & "Pelaw Grange,"
            If c = "Poole" Then tempreturn = tempreturn & "Poole,"
            If c = "Ports" Then tempreturn = tempreturn & "Portsmouth,"
            If c = "Read" Then tempreturn = tempreturn & "Reading,"
            If c = "Romfd" Then tempreturn = tempreturn & "Romford,"
            If c = "RyeH" Then tempreturn = tempreturn & "Rye House,"
            If c = "Shawf" Then tempreturn = tempreturn & "Shawfield,"
            If c = "Sheff" Then tempreturn = tempreturn & "Sheffield,"
            If c = "Shelb" Then tempreturn = tempreturn & "Shelbourne,"
            If c = "Sittb" Then tempreturn = tempreturn & "Sittingbourne,"
            If c = "Stain" Then tempreturn = tempreturn & "Stainforth,"
            If c = "Sund" Then tempreturn = tempreturn & "Sunderland,"
            If c = "Suff" Then tempreturn = tempreturn & "Suffolk Downs,"
            If c = "Swaff" Then tempreturn = tempreturn & "Swaffham,"
            If c = "Swin" Then tempreturn = tempreturn & "Swindon,"
            If c = "Towc" Then tempreturn = tempreturn & "Towcester,"
            If c = "Valley" Then tempreturn = tempreturn & "Valley,"
            If c = "Wstow" Then tempreturn = tempreturn & "Walthamstow,"
            If c = "Wdon" Then tempreturn = tempreturn & "Wimbledon,"
            If c = "Wisb" Then tempreturn = tempreturn & "Wisbech,"
            If c = "Yarm" Then tempreturn = tempreturn & "Yarmouth,"
            ' Same code as the Irish racecourse "Cork", which that function maps to "Cork"; here
            ' the output is "Cork Dg".
            If c = "Cork" Then tempreturn = tempreturn & "Cork Dg,"
            If c = "Kilky" Then tempreturn = tempreturn & "Kilkenny,"
            If c = "Mull" Then tempreturn = tempreturn & "Mullingar,"
            If c = "Shelb" Then tempreturn = tempreturn & "Shelbourne Park,"
            If c = "Tral" Then tempreturn = tempreturn & "Tralee Dogs,"
            ' The code is lowercase, and with binary comparison only "watf" matches; "Watf" is
            ' dropped.
            If c = "watf" Then tempreturn = tempreturn & "Waterford,"
            If c = "Youghal" Then tempreturn = tempreturn & "Youghal,"

        Next
        ' For example, "Hove,Shelb,Foo" builds "Hove,Shelbourne,Shelbourne Park," and trimming
        ' returns "Hove,Shelbourne,Shelbourne Park".
        tempreturn = tempreturn.TrimEnd(",")

        Return tempreturn
    End Function

End Module
