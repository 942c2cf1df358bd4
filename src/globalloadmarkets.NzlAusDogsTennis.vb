' Turns a comma-separated list of short codes or labels into a comma-separated list of the full
' text that other code uses. All three functions follow the same steps: empty input gives an empty
' result, the input is split on commas, each recognised token adds its mapped text plus a comma,
' and the trailing comma is removed at the end. Tokens that match no entry are dropped without any
' error, so each function also acts as a filter. The output keeps the order of the input, and a
' token given twice appears twice. The functions share no state and can be called in any order.
Imports System.Data.SQLite
Imports Newtonsoft.Json.Linq
Imports Microsoft.AspNet.SignalR.WebSockets
Imports System.Media
Imports Newtonsoft.Json
Imports BetfairNG
Imports BettingAssistantBetdaqCom
Imports System.Web
Partial Module globalloadmarkets


    ''' <summary>
    ''' Maps venue codes to full venue names. For example, "Addi,TRap" gives "Addington,Te Rapa",
    ''' and "Addi,Xyz" gives "Addington" because the unknown code is dropped.
    ''' </summary>
    Public Function convertNZLtoNEWbetfair(toconvert As String) As String
        ' Visual Basic treats Nothing as equal to "" in this comparison, so a null argument also
        ' returns an empty string and never reaches Split.
        If toconvert = "" Then
            ' Assigning to the function name sets the return value, and Exit Function hands it
            ' back before the loop runs.
            convertNZLtoNEWbetfair = ""
            Exit Function
        End If
        Dim retstr As String = ""
        ' Split keeps empty entries and does not trim spaces. "Addi,,Elle" yields an empty middle
        ' token, and " Elle" with a leading space matches no entry, so both are skipped.
        Dim sp As String() = Split(toconvert, ",")
        ' Every token is tested against every If below rather than stopping at the first hit. No
        ' two codes in this table are equal, so a token adds at most one name. "Gore,Gore" gives
        ' "Gore,Gore".
        For Each s1 In sp
            ' Each branch appends the name followed by a comma, which leaves exactly one trailing
            ' comma for the trim after the loop to remove.
            If s1 = "Addi" Then
                retstr = retstr & "Addington" & ","
            End If
            If s1 = "AshP" Then
                retstr = retstr & "Ashwood Park" & ","
            End If
            If s1 = "Alex" Then
                retstr = retstr & "Alexandra Park" & ","
            End If
            If s1 = "Araw" Then
                retstr = retstr & "Arawa Park" & ","
            End If
            ' "AsPk" and the earlier "AshP" are separate entries for different venues. A token
            ' must match one spelling exactly, or it is dropped as unknown.
            If s1 = "AsPk" Then
                retstr = retstr & "Ascot Park" & ","
            End If
            If s1 = "Ashb" Then
                retstr = retstr & "Ashburton" & ","
            End If
            If s1 = "Avon" Then
                retstr = retstr & "Avondale" & ","
            End If
            If s1 = "Awap" Then
                retstr = retstr & "Awapuni" & ","
            End If
            If s1 = "Blen" Then
                retstr = retstr & "Blenheim" & ","
            End If
            If s1 = "Camb" Then
                retstr = retstr & "Cambridge" & ","
            End If
            If s1 = "Crom" Then
                retstr = retstr & "Cromwell" & ","
            End If
            If s1 = "Darg" Then
                retstr = retstr & "Dargaville" & ","
            End If
            If s1 = "Egmo" Then
                retstr = retstr & "Egmont" & ","
            End If
            If s1 = "Elle" Then
                retstr = retstr & "Ellerslie" & ","
            End If
            If s1 = "FPrk" Then
                retstr = retstr & "Forbury Park" & ","
            End If
            If s1 = "Foxt" Then
                retstr = retstr & "Foxton" & ","
            End If
            If s1 = "Gdne" Then
                retstr = retstr & "Geraldine" & ","
            End If
            If s1 = "Gisb" Then
                retstr = retstr & "Gisborne" & ","
            End If
            ' Some codes map to the same text, as "Gore" does here. Passing them through only
            ' confirms that the code is in the table.
            If s1 = "Gore" Then
                retstr = retstr & "Gore" & ","
            End If
            If s1 = "Grey" Then
                retstr = retstr & "Greymouth" & ","
            End If
            If s1 = "Hast" Then
                retstr = retstr & "Hastings" & ","
            End If
            If s1 = "Hatr" Then
                retstr = retstr & "Hatrick" & ","
            End If
            If s1 = "Hawe" Then
                retstr = retstr & "Hawera" & ","
            End If
            If s1 = "Hoki" Then
                retstr = retstr & "Hokitika" & ","
            End If
            If s1 = "Kaik" Then
                retstr = retstr & "Kaikoura" & ","
            End If
            If s1 = "Kuma" Then
                retstr = retstr & "Kumara" & ","
            End If
            If s1 = "Hutt" Then
                retstr = retstr & "Hutt Park" & ","
            End If
            If s1 = "Kuro" Then
                retstr = retstr & "Kurow" & ","
            End If
            If s1 = "Maka" Then
                retstr = retstr & "Makaraka" & ","
            End If
            If s1 = "Mana" Then
                retstr = retstr & "Manawatu" & ","
            End If
            If s1 = "Mkau" Then
                retstr = retstr & "Manukau" & ","
            End If
            If s1 = "Mata" Then
                retstr = retstr & "Matamata" & ","
            End If
            If s1 = "Motu" Then
                retstr = retstr & "Motukarara" & ","
            End If
            If s1 = "MtHa" Then
                retstr = retstr & "Mt Harding" & ","
            End If
            If s1 = "NewP" Then
                retstr = retstr & "New Plymouth" & ","
            End If
            If s1 = "Oama" Then
                retstr = retstr & "Oamaru" & ","
            End If
            If s1 = "Omak" Then
                retstr = retstr & "Omakau" & ","
            End If
            If s1 = "Omot" Then
                retstr = retstr & "Omoto" & ","
            End If
            If s1 = "Otak" Then
                retstr = retstr & "Otaki" & ","
            End If
            If s1 = "Paro" Then
                retstr = retstr & "Paeroa" & ","
            End If
            If s1 = "PLap" Then
                retstr = retstr & "Phar Lap" & ","
            End If
            If s1 = "Puke" Then
                retstr = retstr & "Pukekohe" & ","
            End If
            If s1 = "Pkur" Then
                retstr = retstr & "Pukekura" & ","
            End If
            If s1 = "Rang" Then
                retstr = retstr & "Rangiora" & ","
            End If
            If s1 = "Reef" Then
                retstr = retstr & "Reefton" & ","
            End If
            If s1 = "Ricc" Then
                retstr = retstr & "Riccarton Park" & ","
            End If
            If s1 = "RPrk" Then
                retstr = retstr & "Richmond Park" & ","
            End If
            If s1 = "Rive" Then
                retstr = retstr & "Riverton" & ","
            End If
            If s1 = "Roto" Then
                retstr = retstr & "Rotorua" & ","
            End If
            If s1 = "Roxb" Then
                retstr = retstr & "Roxburgh" & ","
            End If
            If s1 = "Ruak" Then
                retstr = retstr & "Ruakaka" & ","
            End If
            If s1 = "Stfd" Then
                retstr = retstr & "Stratford" & ","
            End If
            If s1 = "Tauh" Then
                retstr = retstr & "Tauherenikau" & ","
            End If
            If s1 = "Taup" Then
                retstr = retstr & "Taupo" & ","
            End If
            If s1 = "Taur" Then
                retstr = retstr & "Tauranga" & ","
            End If
            If s1 = "TeAr" Then
                retstr = retstr & "Te Aroha" & ","
            End If
            If s1 = "TeAw" Then
                retstr = retstr & "Te Awamutu" & ","
            End If
            If s1 = "Tkap" Then
                retstr = retstr & "Te Kapua" & ","
            End If
            ' "Tkup", "Tkap" and "TRap" differ by only a letter or two. A token with any other
            ' spelling or capitals, such as "TKap", is dropped rather than matched to the nearest
            ' entry.
            If s1 = "Tkup" Then
                retstr = retstr & "Te Kupenga" & ","
            End If
            If s1 = "TRap" Then
                retstr = retstr & "Te Rapa" & ","
            End If
            If s1 = "TeTe" Then
                retstr = retstr & "Te Teko" & ","
            End If
            If s1 = "Tmes" Then
                retstr = retstr & "Thames" & ","
            End If
            If s1 = "Tren" Then
                retstr = retstr & "Trentham" & ","
            End If
            If s1 = "Waik" Then
                retstr = retstr & "Waikouaiti" & ","
            End If
            If s1 = "Waim" Then
                retstr = retstr & "Waimate" & ","
            End If
            If s1 = "Waip" Then
                retstr = retstr & "Waipukurau" & ","
            End If
            If s1 = "Wair" Then
                retstr = retstr & "Wairoa" & ","
            End If
            If s1 = "Wnui" Then
                retstr = retstr & "Wanganui" & ","
            End If
            If s1 = "Wlea" Then
                retstr = retstr & "Waterlea" & ","
            End If
            If s1 = "Wave" Then
                retstr = retstr & "Waverley" & ","
            End If
            If s1 = "WPrt" Then
                retstr = retstr & "Westport" & ","
            End If
            If s1 = "Wing" Then
                retstr = retstr & "Wingatui" & ","
            End If
            If s1 = "Wint" Then
                retstr = retstr & "Winton" & ","
            End If
            If s1 = "Wood" Then
                retstr = retstr & "Woodville" & ","
            End If
            If s1 = "Wynd" Then
                retstr = retstr & "Wyndham" & ","
            End If
        Next
        ' Only one trailing comma can be present, because each match adds one and then the next
        ' name follows. When nothing matched, retstr is still empty, so "Xyz" returns "".
        retstr = retstr.TrimEnd(",")
        convertNZLtoNEWbetfair = retstr
    End Function
    ''' <summary>
    ''' Uses the same split, match and join steps as convertNZLtoNEWbetfair, but over a second table
    ''' of venue codes. For example, "Bath,WPrk" gives "Bathurst,Wentworth Park", and empty or null
    ''' input returns "".
    ''' </summary>
    Public Function convertAUSDogstoNEWbetfair(toconvert As String) As String
        If toconvert = "" Then
            convertAUSDogstoNEWbetfair = ""
            Exit Function
        End If
        Dim retstr As String = ""
        Dim sp As String() = Split(toconvert, ",")
        For Each s1 In sp
            If s1 = "Bath" Then
                retstr = retstr & "Bathurst" & ","
            End If

            ' "AnPk" and "APrk" are distinct codes for different venues, so a token must match one
            ' of them exactly. A near spelling adds nothing to the result.
            If s1 = "AnPk" Then
                retstr = retstr & "Angle Park" & ","
            End If
            If s1 = "APrk" Then
                retstr = retstr & "Albion Park" & ","
            End If
            If s1 = "Ball" Then
                retstr = retstr & "Ballarat" & ","
            End If
            If s1 = "Bend" Then
                retstr = retstr & "Bendigo" & ","
            End If
            If s1 = "Bird" Then
                retstr = retstr & "Birdsville" & ","
            End If
            ' This is the only five-character code in this table. Input must carry exactly
            ' "BHill", and a shorter variant is dropped like any other unknown token.
            If s1 = "BHill" Then
                retstr = retstr & "Broken Hill" & ","
            End If
            If s1 = "Bull" Then
                retstr = retstr & "Bulli" & ","
            End If
            If s1 = "Bund" Then
                retstr = retstr & "Bundaberg" & ","
            End If
            If s1 = "Canb" Then
                retstr = retstr & "Canberra" & ","
            End If
            If s1 = "Cann" Then
                retstr = retstr & "Cannington" & ","
            End If
            If s1 = "Capa" Then
                retstr = retstr & "Capalaba" & ","
            End If
            If s1 = "Casi" Then
                retstr = retstr & "Casino" & ","
            End If
            If s1 = "Cran" Then
                retstr = retstr & "Cranbourne" & ","
            End If
            If s1 = "Crns" Then
                retstr = retstr & "Cairns" & ","
            End If
            If s1 = "Dapt" Then
                retstr = retstr & "Dapto" & ","
            End If
            If s1 = "Darw" Then
                retstr = retstr & "Darwin" & ","
            End If
            If s1 = "Devn" Then
                retstr = retstr & "Devonport" & ","
            End If
            If s1 = "Dubb" Then
                retstr = retstr & "Dubbo" & ","
            End If
            If s1 = "Gard" Then
                ' Several codes expand to names that begin with "The", such as "Gard" to "The
                ' Gardens" and "Mead" to "The Meadows". Code that compares against these outputs
                ' must include the article.
                retstr = retstr & "The Gardens" & ","
            End If
            If s1 = "Gawl" Then
                retstr = retstr & "Gawler" & ","
            End If
            If s1 = "Geel" Then
                retstr = retstr & "Geelong" & ","
            End If
            If s1 = "Gosf" Then
                retstr = retstr & "Gosford" & ","
            End If
            If s1 = "Goul" Then
                retstr = retstr & "Goulburn" & ","
            End If
            If s1 = "Graf" Then
                retstr = retstr & "Grafton" & ","
            End If
            If s1 = "Gunn" Then
                retstr = retstr & "Gunnedah" & ","
            End If
            If s1 = "Heal" Then
                retstr = retstr & "Healesville" & ","
            End If
            If s1 = "Hoba" Then
                retstr = retstr & "Hobart" & ","
            End If
            If s1 = "Hshm" Then
                retstr = retstr & "Horsham" & ","
            End If
            If s1 = "Ipsw" Then
                retstr = retstr & "Ipswich" & ","
            End If
            If s1 = "Laun" Then
                retstr = retstr & "Launceston" & ","
            End If
            If s1 = "Lism" Then
                retstr = retstr & "Lismore" & ","
            End If
            If s1 = "Lrch" Then
                retstr = retstr & "Longreach" & ","
            End If
            If s1 = "Mait" Then
                retstr = retstr & "Maitland" & ","
            End If
            If s1 = "Mand" Then
                retstr = retstr & "Mandurah" & ","
            End If
            If s1 = "Musw" Then
                retstr = retstr & "Muswellbrook" & ","
            End If
            If s1 = "Mead" Then
                retstr = retstr & "The Meadows" & ","
            End If
            If s1 = "MGam" Then
                retstr = retstr & "Mount Gambier" & ","
            End If
            If s1 = "Nort" Then
                retstr = retstr & "Northam" & ","
            End If
            If s1 = "Nowr" Then
                retstr = retstr & "Nowra" & ","
            End If
            If s1 = "PtPr" Then
                retstr = retstr & "Port Pirie" & ","
            End If
            If s1 = "Rich" Then
                retstr = retstr & "Richmond" & ","
            End If
            If s1 = "Rock" Then
                retstr = retstr & "Rockhampton" & ","
            End If
            ' "Sale" maps to itself, so it passes through unchanged and serves only to show that
            ' the code is known.
            If s1 = "Sale" Then
                retstr = retstr & "Sale" & ","
            End If
            If s1 = "Shep" Then
                retstr = retstr & "Shepparton" & ","
            End If
            If s1 = "SPrk" Then
                retstr = retstr & "Sandown Park" & ","
            End If
            If s1 = "Stra" Then
                retstr = retstr & "Strathalbyn" & ","
            End If
            If s1 = "Temo" Then
                retstr = retstr & "Temora" & ","
            End If
            If s1 = "Town" Then
                retstr = retstr & "Townsville" & ","
            End If
            If s1 = "Trar" Then
                retstr = retstr & "Traralgon" & ","
            End If
            ' The output is exactly the literal written in each branch, so "Wagg" yields "Wagga"
            ' and nothing longer.
            If s1 = "Wagg" Then
                retstr = retstr & "Wagga" & ","
            End If
            If s1 = "Wang" Then
                retstr = retstr & "Wangaratta" & ","
            End If
            If s1 = "Warr" Then
                retstr = retstr & "Warrnambool" & ","
            End If
            If s1 = "Wgul" Then
                retstr = retstr & "Warragul" & ","
            End If
            If s1 = "WPrk" Then
                retstr = retstr & "Wentworth Park" & ","
            End If
            ' Entries here are not kept in alphabetical order. When adding a code, check that it
            ' is not already present, because two entries with the same code would append both
            ' names for one token.
            If s1 = "MBdg" Then
                retstr = retstr & "Murray Bridge" & ","
            End If
            If s1 = "Wchp" Then
                retstr = retstr & "Wauchope" & ","
            End If
            If s1 = "Tare" Then
                retstr = retstr & "Taree" & ","
            End If
        Next
        ' Removes the one comma left after the last name. A list with only unknown codes, such as
        ' "Xx,Yy", returns "".
        retstr = retstr.TrimEnd(",")
        convertAUSDogstoNEWbetfair = retstr
    End Function

    ''' <summary>
    ''' Every entry maps a label to identical text, so this function only filters. Only the eight
    ''' listed labels survive, in input order and with duplicates kept, and empty or null input
    ''' returns "". For example, "ATP,Foo,Doubles" gives "ATP,Doubles".
    ''' </summary>
    Public Function converttennistobetdaq(toconvert As String) As String
        If toconvert = "" Then
            converttennistobetdaq = ""
            Exit Function
        End If
        Dim retstr As String = ""
        Dim sp As String() = Split(toconvert, ",")
        For Each s1 In sp
            ' Level labels and the format labels Singles and Doubles pass through the same list.
            ' Nothing here checks which labels are combined, so "Singles,Doubles,All" is returned
            ' unchanged.
            If s1 = "All" Then
                retstr = retstr & "All" & ","
            End If
            If s1 = "ATP" Then
                retstr = retstr & "ATP" & ","
            End If
            If s1 = "Challenger" Then
                retstr = retstr & "Challenger" & ","
            End If
            If s1 = "ITF" Then
                retstr = retstr & "ITF" & ","
            End If
            If s1 = "Open" Then
                retstr = retstr & "Open" & ","
            End If
            If s1 = "WTA" Then
                retstr = retstr & "WTA" & ","
            End If
            If s1 = "Singles" Then
                retstr = retstr & "Singles" & ","
            End If
            If s1 = "Doubles" Then
                retstr = retstr & "Doubles" & ","
            End If

        Next
        ' Strips the comma added after the last kept label. If every label was unknown, the result
        ' stays empty, so "Foo,Bar" returns "".
        retstr = retstr.TrimEnd(",")
        converttennistobetdaq = retstr
    End Function

End Module
