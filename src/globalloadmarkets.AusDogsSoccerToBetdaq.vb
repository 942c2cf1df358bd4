' Translates comma-separated lists of short names, greyhound venue codes in one function and
' soccer competition words in the other, into the wording used for the same items on Betdaq. Both
' functions work the same way: split the input on commas, test each entry against a fixed set of
' exact-match pairs, append the mapped name plus a comma, and trim the trailing comma at the end.
' Entries with no pair are dropped without error, so the output can hold fewer items than the
' input. The functions share no state and can be called in any order.
Partial Module globalloadmarkets
    ''' <summary>
    ''' Maps abbreviated Australian greyhound venue codes to full venue names, keeping the input
    ''' order. For example, "AnPk,XYZ,Sale" yields "Angle Park,Sale", because XYZ matches no pair
    ''' and is dropped.
    ''' </summary>
    Public Function convertausdogsracecoursetobetdaq(ByVal toconvert As String) As String
        ' An empty input, or Nothing (which VB's = treats as equal to ""), returns at once.
        ' Without this check the result would still be "", since splitting "" gives one empty
        ' entry that matches nothing.
        If toconvert = "" Then Return ""
        ' Collects the mapped names, each followed by a comma. If no entry matches, it stays empty
        ' and the function returns "".
        Dim tosend As String = ""

        ' Entries are not trimmed, so in "Bath, AnPk" the second entry keeps its leading space and
        ' matches no code.
        Dim illarray() As String = Split(toconvert, ",")

        ' Each entry is tested against every If below rather than an ElseIf chain. No code appears
        ' twice, so an entry adds at most one name. A repeated input code still adds its name once
        ' per occurrence.
        For Each illname In illarray
            ' Several pairs are not simple expansions of the code's letters, such as Gard to The
            ' Gardens and Mead to The Meadows, so each code must be checked against its own line.
            If illname = "Bath" Then tosend &= "Bathurst,"
            If illname = "AnPk" Then tosend &= "Angle Park,"
            If illname = "APrk" Then tosend &= "Albion Park,"
            If illname = "Ball" Then tosend &= "Ballarat,"
            If illname = "Bend" Then tosend &= "Bendigo,"
            If illname = "Bird" Then tosend &= "Birdsville,"
            If illname = "BHill" Then tosend &= "Broken Hill,"
            If illname = "Bull" Then tosend &= "Bulli,"
            If illname = "Bund" Then tosend &= "Bundaberg,"
            If illname = "Canb" Then tosend &= "Canberra,"
            If illname = "Cann" Then tosend &= "Cannington,"
            If illname = "Capa" Then tosend &= "Capalaba,"
            If illname = "Casi" Then tosend &= "Casino,"
            If illname = "Cran" Then tosend &= "Cranbourne,"
            If illname = "Crns" Then tosend &= "Cairns,"
            If illname = "Dapt" Then tosend &= "Dapto,"
            If illname = "Darw" Then tosend &= "Darwin,"
            If illname = "Devn" Then tosend &= "Devonport,"
            If illname = "Dubb" Then tosend &= "Dubbo,"
            If illname = "Gard" Then tosend &= "The Gardens,"
            If illname = "Gawl" Then tosend &= "Gawler,"
            If illname = "Geel" Then tosend &= "Geelong,"
            If illname = "Gosf" Then tosend &= "Gosford,"
            If illname = "Goul" Then tosend &= "Goulburn,"
            If illname = "Graf" Then tosend &= "Grafton,"
            If illname = "Gunn" Then tosend &= "Gunnedah,"
            If illname = "Heal" Then tosend &= "Healesville,"
            If illname = "Hoba" Then tosend &= "Hobart,"
            If illname = "Hshm" Then tosend &= "Horsham,"
            If illname = "Ipsw" Then tosend &= "Ipswich,"
            If illname = "Laun" Then tosend &= "Launceston,"
            If illname = "Lism" Then tosend &= "Lismore,"
            If illname = "Lrch" Then tosend &= "Longreach,"
            If illname = "Mait" Then tosend &= "Maitland,"
            If illname = "Mand" Then tosend &= "Mandurah,"
            If illname = "Mead" Then tosend &= "The Meadows,"
            If illname = "Musw" Then tosend &= "Muswellbrook,"
            If illname = "MGam" Then tosend &= "Mount Gambier,"
            If illname = "Nort" Then tosend &= "Northam,"
            If illname = "Nowr" Then tosend &= "Nowra,"
            If illname = "PtPr" Then tosend &= "Port Pirie,"
            If illname = "Rich" Then tosend &= "Richmond,"
            If illname = "Rock" Then tosend &= "Rockhampton,"
            ' The code and the venue name are the same string here, so this entry passes through
            ' unchanged.
            If illname = "Sale" Then tosend &= "Sale,"
            If illname = "Shep" Then tosend &= "Shepparton,"
            If illname = "SPrk" Then tosend &= "Sandown Park,"
            If illname = "Stra" Then tosend &= "Strathalbyn,"
            If illname = "Temo" Then tosend &= "Temora,"
            If illname = "Town" Then tosend &= "Townsville,"
            If illname = "Trar" Then tosend &= "Traralgon,"
            ' The output is Wagga, not a longer form of the name. Anything that compares against
            ' this output must use exactly this wording.
            If illname = "Wagg" Then tosend &= "Wagga,"
            If illname = "Wang" Then tosend &= "Wangaratta,"
            If illname = "Warr" Then tosend &= "Warrnambool,"
            If illname = "Wgul" Then tosend &= "Warragul,"
            If illname = "WPrk" Then tosend &= "Wentworth Park,"
            If illname = "MBdg" Then tosend &= "Murray Bridge,"
            If illname = "Wchp" Then tosend &= "Wauchope,"
            If illname = "Tare" Then tosend &= "Taree,"

        Next
        ' Removes the comma added after the last matched name. TrimEnd strips every trailing
        ' comma, but only one can be present, because each append adds exactly one.
        tosend = tosend.TrimEnd(","c)

        ' The result is an empty string or one or more names separated by commas, with no leading
        ' or trailing comma.
        Return tosend
    End Function

    ''' <summary>
    ''' Maps soccer competition words to the Betdaq wording, with the same split, match and trim
    ''' steps as the venue function above. Most pairs map a word to itself, so in practice this
    ''' filters the input down to known words. A few pairs rewrite the word, as the comments below
    ''' note.
    ''' </summary>
    Public Function convertsoccerracecoursetobetdaq(ByVal toconvert As String) As String
        ' As above, Nothing and "" both return "" immediately.
        If toconvert = "" Then Return ""
        Dim tosend As String = ""

        ' Two keys contain a space ("Club Friendly" and "International Friendlies"). These match
        ' only when the whole phrase is a single comma-separated entry.
        Dim illarray() As String = Split(toconvert, ",")

        For Each illname In illarray
            ' Every entry is checked against all of these lines. Each key is distinct, so a
            ' matching entry adds exactly one word.
            If illname = "African" Then tosend &= "African,"
            If illname = "Albanian" Then tosend &= "Albanian,"
            If illname = "Algerian" Then tosend &= "Algerian,"
            If illname = "Armenian" Then tosend &= "Armenian,"
            If illname = "Argentinian" Then tosend &= "Argentinian,"
            If illname = "Australian" Then tosend &= "Australian,"
            If illname = "Austrian" Then tosend &= "Austrian,"
            ' Pairs that change the text: Bangladesh to Bangladeshi, Bahraini to Bahrain, Egyptian
            ' to Egypt, Honduras to Honduran, Kenyan to Kenya, Kuwait to Kuwaiti, and Thailand to
            ' Thai. All other pairs return the input word unchanged.
            If illname = "Bangladesh" Then tosend &= "Bangladeshi,"
            If illname = "Belgian" Then tosend &= "Belgian,"
            If illname = "Bahraini" Then tosend &= "Bahrain,"
            If illname = "Belarusian" Then tosend &= "Belarusian,"
            If illname = "Bosnia" Then tosend &= "Bosnia,"
            If illname = "Brazilian" Then tosend &= "Brazilian,"
            If illname = "Bulgarian" Then tosend &= "Bulgarian,"
            If illname = "CAF" Then tosend &= "CAF,"
            If illname = "Cambodian" Then tosend &= "Cambodian,"
            If illname = "Chilean" Then tosend &= "Chilean,"
            ' The output for this entry keeps its internal space. Splitting the result on commas
            ' later gives back "Club Friendly" as one item.
            If illname = "Club Friendly" Then tosend &= "Club Friendly,"
            If illname = "CONMEBOL" Then tosend &= "CONMEBOL,"
            If illname = "COPA" Then tosend &= "COPA,"
            If illname = "Chinese" Then tosend &= "Chinese,"
            If illname = "Colombian" Then tosend &= "Colombian,"
            ' Some keys, such as Costa, Hong, New, Northern and South, are single words that pass
            ' through unchanged. An entry holding a longer phrase beginning with one of these
            ' words does not match.
            If illname = "Costa" Then tosend &= "Costa,"
            If illname = "Cypriot" Then tosend &= "Cypriot,"
            If illname = "Croatian" Then tosend &= "Croatian,"
            If illname = "Czech" Then tosend &= "Czech,"
            If illname = "Danish" Then tosend &= "Danish,"
            If illname = "Dutch" Then tosend &= "Dutch,"
            If illname = "Ecuadorian" Then tosend &= "Ecuadorian,"
            If illname = "Egyptian" Then tosend &= "Egypt,"
            If illname = "English" Then tosend &= "English,"
            If illname = "Estonian" Then tosend &= "Estonian,"
            If illname = "Faroe" Then tosend &= "Faroe,"
            If illname = "FIFA" Then tosend &= "FIFA,"
            If illname = "Finnish" Then tosend &= "Finnish,"
            If illname = "French" Then tosend &= "French,"
            If illname = "Friendlies" Then tosend &= "Friendlies,"
            If illname = "German" Then tosend &= "German,"
            If illname = "Georgian" Then tosend &= "Georgian,"
            If illname = "Ghanian" Then tosend &= "Ghanian,"
            If illname = "Greek" Then tosend &= "Greek,"
            If illname = "Guatemalan" Then tosend &= "Guatemalan,"
            If illname = "Honduras" Then tosend &= "Honduran,"
            If illname = "Hong" Then tosend &= "Hong,"
            If illname = "Hungarian" Then tosend &= "Hungarian,"
            If illname = "Icelandic" Then tosend &= "Icelandic,"
            If illname = "Indian" Then tosend &= "Indian,"
            ' This match is exact. An entry "Friendlies" matches the separate Friendlies line
            ' instead, and each adds its own output.
            If illname = "International Friendlies" Then tosend &= "International Friendlies,"
            If illname = "Iranian" Then tosend &= "Iranian,"
            If illname = "Irish" Then tosend &= "Irish,"
            If illname = "Israeli" Then tosend &= "Israeli,"
            If illname = "Italian" Then tosend &= "Italian,"
            If illname = "Jamaican" Then tosend &= "Jamaican,"
            If illname = "Japanese" Then tosend &= "Japanese,"
            If illname = "Jordanian" Then tosend &= "Jordanian,"
            If illname = "Kazakhstan" Then tosend &= "Kazakhstan,"
            If illname = "Kenyan" Then tosend &= "Kenya,"
            If illname = "Kuwait" Then tosend &= "Kuwaiti,"
            If illname = "Latvian" Then tosend &= "Latvian,"
            If illname = "Lithuanian" Then tosend &= "Lithuanian,"
            If illname = "Malaysian" Then tosend &= "Malaysian,"
            If illname = "Malian" Then tosend &= "Malian,"
            If illname = "Maldovan" Then tosend &= "Maldovan,"
            If illname = "Mexican" Then tosend &= "Mexican,"
            If illname = "Montenegrin" Then tosend &= "Montenegrin,"
            If illname = "Moroccan" Then tosend &= "Moroccan,"
            If illname = "Nepalese" Then tosend &= "Nepalese,"
            If illname = "New" Then tosend &= "New,"
            If illname = "Nicaraguan" Then tosend &= "Nicaraguan,"
            If illname = "Northern" Then tosend &= "Northern,"
            If illname = "Norwegian" Then tosend &= "Norwegian,"
            If illname = "Paraguayan" Then tosend &= "Paraguayan,"
            If illname = "Peruvian" Then tosend &= "Peruvian,"
            If illname = "Polish" Then tosend &= "Polish,"
            If illname = "Portuguese" Then tosend &= "Portuguese,"
            If illname = "Qatar" Then tosend &= "Qatar,"
            If illname = "Romanian" Then tosend &= "Romanian,"
            If illname = "Russian" Then tosend &= "Russian,"
            If illname = "Saudi" Then tosend &= "Saudi,"
            If illname = "Salvadoran" Then tosend &= "Salvadoran,"
            If illname = "Scottish" Then tosend &= "Scottish,"
            If illname = "Serbian" Then tosend &= "Serbian,"
            If illname = "Slovakian" Then tosend &= "Slovakian,"
            If illname = "Slovenian" Then tosend &= "Slovenian,"
            If illname = "South" Then tosend &= "South,"
            If illname = "Spanish" Then tosend &= "Spanish,"
            If illname = "Specials" Then tosend &= "Specials,"
            If illname = "Swedish" Then tosend &= "Swedish,"
            If illname = "Swiss" Then tosend &= "Swiss,"
            If illname = "Syrian" Then tosend &= "Syrian,"
            If illname = "Tajikistan" Then tosend &= "Tajikistan,"
            If illname = "Taiwan" Then tosend &= "Taiwan,"
            If illname = "Tanzanian" Then tosend &= "Tanzanian,"
            If illname = "Thailand" Then tosend &= "Thai,"
            If illname = "Tunisian" Then tosend &= "Tunisian,"
            If illname = "Turkish" Then tosend &= "Turkish,"
            If illname = "Turkmenistan" Then tosend &= "Turkmenistan,"
            If illname = "UAE" Then tosend &= "UAE,"
            If illname = "UEFA" Then tosend &= "UEFA,"
            If illname = "Ugandan" Then tosend &= "Ugandan,"
            If illname = "Ukrainian" Then tosend &= "Ukrainian,"
            If illname = "Uruguayan" Then tosend &= "Uruguayan,"
            ' US is matched only as this exact two-letter entry. A longer entry such as "USA" does
            ' not match.
            If illname = "US" Then tosend &= "US,"
            If illname = "Venezuelan" Then tosend &= "Venezuelan,"
            If illname = "Welsh" Then tosend &= "Welsh,"
            If illname = "Zambian" Then tosend &= "Zambian,"

        Next
        ' As in the venue function, this removes the single trailing comma left after the final
        ' match.
        tosend = tosend.TrimEnd(","c)

        ' An input such as "Bahraini,Unknown,Thailand" traces to "Bahrain,Thai" here: each match
        ' appends its word and a comma, the unknown entry is skipped, and the last comma is
        ' trimmed.
        Return tosend
    End Function


End Module
