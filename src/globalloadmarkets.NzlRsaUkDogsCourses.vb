' Turns short venue codes into full venue names for three code sets (New Zealand racing, UK
' greyhound tracks and South African racing), and maps a single UK greyhound venue name back to
' its short code. The three code-to-name functions share one pattern. Each splits a
' comma-separated list, appends the name for each recognised token followed by a comma, then
' strips the trailing comma, so output order follows input order and unknown tokens vanish. The
' name-to-code function works on one value instead and passes unknown input through unchanged. No
' state is shared, so the functions can be called in any order.
Partial Module globalloadmarkets

    ''' <summary>
    ''' Takes a comma-separated list of New Zealand codes and returns the matching names joined by
    ''' commas; for example "Addi,Xyz,Elle" builds "Addington,Ellerslie," inside the loop and
    ''' returns "Addington,Ellerslie" after the final trim, with Xyz dropped because no branch
    ''' matches it.
    ''' </summary>
    Public Function convertnzlracecoursetobetdaq(ByVal toconvert As String) As String

        ' Short-circuits empty input; a Nothing argument also equals "" under Visual Basic string
        ' comparison, so it returns "" here rather than reaching Split.
        If toconvert = "" Then
            Return ""
        End If

        Dim finalstring As String = ""

        ' Tokens are not trimmed, so a list written with spaces such as "Addi, Elle" leaves "
        ' Elle" unmatched and it is dropped; empty tokens from ",," are dropped the same way.
        Dim parts() As String = Split(toconvert, ",")

        ' Each If is tested on its own rather than as ElseIf, which works because every code in
        ' this list is distinct, so a token appends at most one name; a repeated token appends its
        ' name again, e.g. "Gore,Gore" gives "Gore,Gore".
        For Each item In parts

            ' Every appended name carries its own trailing comma so names can be concatenated
            ' without checking whether one came before; the comma after the last one is removed
            ' once the loop ends.
            If item = "Addi" Then
                finalstring &= "Addington,"
            End If

            If item = "AshP" Then
                finalstring &= "Ashwood Park,"
            End If

            If item = "Alex" Then
                finalstring &= "Alexandra Park,"
            End If

            If item = "Araw" Then
                finalstring &= "Arawa Park,"
            End If

            If item = "AsPk" Then
                finalstring &= "Ascot Park,"
            End If

            If item = "Ashb" Then
                finalstring &= "Ashburton,"
            End If

            If item = "Avon" Then
                finalstring &= "Avondale,"
            End If

            If item = "Awap" Then
                finalstring &= "Awapuni,"
            End If

            If item = "Blen" Then
                finalstring &= "Blenheim,"
            End If

            If item = "Camb" Then
                finalstring &= "Cambridge,"
            End If

            If item = "Crom" Then
                finalstring &= "Cromwell,"
            End If

            If item = "Darg" Then
                finalstring &= "Dargaville,"
            End If

            If item = "Egmo" Then
                finalstring &= "Egmont,"
            End If

            If item = "Elle" Then
                finalstring &= "Ellerslie,"
            End If

            If item = "FPrk" Then
                finalstring &= "Forbury Park,"
            End If

            If item = "Foxt" Then
                finalstring &= "Foxton,"
            End If

            If item = "Gdne" Then
                finalstring &= "Geraldine,"
            End If

            If item = "Gisb" Then
                finalstring &= "Gisborne,"
            End If

            If item = "Gore" Then
                finalstring &= "Gore,"
            End If

            ' Grey maps to Greymouth here, while the South African function maps the same code to
            ' Greyville, so the caller must pick the function that matches the code's country.
            If item = "Grey" Then
                finalstring &= "Greymouth,"
            End If

            If item = "Hast" Then
                finalstring &= "Hastings,"
            End If

            If item = "Hatr" Then
                finalstring &= "Hatrick,"
            End If

            If item = "Hawe" Then
                finalstring &= "Hawera,"
            End If

            If item = "Hoki" Then
                finalstring &= "Hokitika,"
            End If

            If item = "Kaik" Then
                finalstring &= "Kaikoura,"
            End If

            If item = "Kuma" Then
                finalstring &= "Kumara,"
            End If

            If item = "Hutt" Then
                finalstring &= "Hutt Park,"
            End If

            If item = "Kuro" Then
                finalstring &= "Kurow,"
            End If

            If item = "Maka" Then
                finalstring &= "Makaraka,"
            End If

            If item = "Mana" Then
                finalstring &= "Manawatu,"
            End If

            If item = "Mkau" Then
                finalstring &= "Manukau,"
            End If

            If item = "Mata" Then
                finalstring &= "Matamata,"
            End If

            If item = "Motu" Then
                finalstring &= "Motukarara,"
            End If

            If item = "MtHa" Then
                finalstring &= "Mt Harding,"
            End If

            If item = "NewP" Then
                finalstring &= "New Plymouth,"
            End If

            If item = "Oama" Then
                finalstring &= "Oamaru,"
            End If

            If item = "Omak" Then
                finalstring &= "Omakau,"
            End If

            If item = "Omot" Then
                finalstring &= "Omoto,"
            End If

            If item = "Otak" Then
                finalstring &= "Otaki,"
            End If

            If item = "Paro" Then
                finalstring &= "Paeroa,"
            End If

            If item = "PLap" Then
                finalstring &= "Phar Lap,"
            End If

            If item = "Puke" Then
                finalstring &= "Pukekohe,"
            End If

            If item = "Pkur" Then
                finalstring &= "Pukekura,"
            End If

            If item = "Rang" Then
                finalstring &= "Rangiora,"
            End If

            If item = "Reef" Then
                finalstring &= "Reefton,"
            End If

            If item = "Ricc" Then
                finalstring &= "Riccarton Park,"
            End If

            If item = "RPrk" Then
                finalstring &= "Richmond Park,"
            End If

            If item = "Rive" Then
                finalstring &= "Riverton,"
            End If

            If item = "Roto" Then
                finalstring &= "Rotorua,"
            End If

            If item = "Roxb" Then
                finalstring &= "Roxburgh,"
            End If

            If item = "Ruak" Then
                finalstring &= "Ruakaka,"
            End If

            If item = "Stfd" Then
                finalstring &= "Stratford,"
            End If

            If item = "Tauh" Then
                finalstring &= "Tauherenikau,"
            End If

            If item = "Taup" Then
                finalstring &= "Taupo,"
            End If

            If item = "Taur" Then
                finalstring &= "Tauranga,"
            End If

            If item = "TeAr" Then
                finalstring &= "Te Aroha,"
            End If

            If item = "TeAw" Then
                finalstring &= "Te Awamutu,"
            End If

            If item = "Tkap" Then
                finalstring &= "Te Kapua,"
            End If

            If item = "Tkup" Then
                finalstring &= "Te Kupenga,"
            End If

            If item = "TRap" Then
                finalstring &= "Te Rapa,"
            End If

            If item = "TeTe" Then
                finalstring &= "Te Teko,"
            End If

            If item = "Tmes" Then
                finalstring &= "Thames,"
            End If

            If item = "Tren" Then
                finalstring &= "Trentham,"
            End If

            If item = "Waik" Then
                finalstring &= "Waikouaiti,"
            End If

            If item = "Waim" Then
                finalstring &= "Waimate,"
            End If

            If item = "Waip" Then
                finalstring &= "Waipukurau,"
            End If

            If item = "Wair" Then
                finalstring &= "Wairoa,"
            End If

            If item = "Wnui" Then
                finalstring &= "Wanganui,"
            End If

            If item = "Wlea" Then
                finalstring &= "Waterlea,"
            End If

            If item = "Wave" Then
                finalstring &= "Waverley,"
            End If

            If item = "WPrt" Then
                finalstring &= "Westport,"
            End If

            If item = "Wing" Then
                finalstring &= "Wingatui,"
            End If

            If item = "Wint" Then
                finalstring &= "Winton,"
            End If

            If item = "Wood" Then
                finalstring &= "Woodville,"
            End If

            If item = "Wynd" Then
                finalstring &= "Wyndham,"
            End If

        Next

        ' TrimEnd removes only trailing commas; if no token matched, finalstring is still "" and
        ' the function returns "", the same result as for empty input, so callers cannot tell an
        ' unrecognised list from an empty one.
        finalstring = finalstring.TrimEnd(",")

        Return finalstring

    End Function
    ''' <summary>
    ''' Same split, match and trim scheme as the New Zealand function, but over UK greyhound codes
    ''' that range from three letters (Cov) to six (Crayfd, Valley); for example "Wstow,Romfd"
    ''' returns "Walthamstow,Romford".
    ''' </summary>
    Public Function convertukdogsracecoursetobetdaq(ByVal toconvert As String) As String

        If toconvert = "" Then
            Return ""
        End If

        Dim finalstring As String = ""

        Dim parts() As String = Split(toconvert, ",")

        For Each item In parts

            If item = "BVue" Then
                finalstring &= "Belle Vue,"
            End If

            ' Some codes map to identical text (Hove, Hull, Poole, Valley), yet they still need a
            ' branch because any token without one is left out of the result.
            If item = "Hove" Then
                finalstring &= "Hove,"
            End If

            If item = "BPark" Then
                finalstring &= "Brough Park,"
            End If

            If item = "Catfd" Then
                finalstring &= "Catford,"
            End If

            If item = "Cov" Then
                finalstring &= "Coventry,"
            End If

            ' CPark becomes "Central", and convertukdogsracecoursetobetfair maps "Central" back to
            ' CPark, so this venue converts back to its own code.
            If item = "CPark" Then
                finalstring &= "Central,"
            End If

            If item = "Crayfd" Then
                finalstring &= "Crayford,"
            End If

            If item = "Donc" Then
                finalstring &= "Doncaster,"
            End If

            If item = "Drum" Then
                finalstring &= "Drumbo Park,"
            End If

            If item = "HGrn" Then
                finalstring &= "Hall Green,"
            End If

            If item = "Harl" Then
                finalstring &= "Harlow,"
            End If

            If item = "Henl" Then
                finalstring &= "Henlow,"
            End If

            If item = "Hull" Then
                finalstring &= "Hull,"
            End If

            If item = "Kinsl" Then
                finalstring &= "Kinsley,"
            End If

            If item = "Mildn" Then
                finalstring &= "Mildenhall,"
            End If

            If item = "Mkey" Then
                finalstring &= "Milton Keynes,"
            End If

            If item = "Monm" Then
                finalstring &= "Monmore,"
            End If

            If item = "Newc" Then
                finalstring &= "Newcastle,"
            End If

            If item = "Nott" Then
                finalstring &= "Nottingham,"
            End If

            If item = "Oxfd" Then
                finalstring &= "Oxford,"
            End If

            If item = "PBarr" Then
                finalstring &= "Perry Barr,"
            End If

            If item = "Pboro" Then
                finalstring &= "Peterborough,"
            End If

            If item = "PGran" Then
                finalstring &= "Pelaw Grange,"
            End If

            If item = "Poole" Then
                finalstring &= "Poole,"
            End If

            If item = "Ports" Then
                finalstring &= "Portsmouth,"
            End If

            If item = "Read" Then
                finalstring &= "Reading,"
            End If

            If item = "Romfd" Then
                finalstring &= "Romford,"
            End If

            If item = "RyeH" Then
                finalstring &= "Rye House,"
            End If

            If item = "Shawf" Then
                finalstring &= "Shawfield,"
            End If

            If item = "Sheff" Then
                finalstring &= "Sheffield,"
            End If

            ' Shelbourne has no branch in convertukdogsracecoursetobetfair, so a name produced
            ' here passes through that function unchanged rather than returning to Shelb.
            If item = "Shelb" Then
                finalstring &= "Shelbourne,"
            End If

            If item = "Sittb" Then
                finalstring &= "Sittingbourne,"
            End If

            If item = "Stain" Then
                finalstring &= "Stainforth,"
            End If

            If item = "Suff" Then
                finalstring &= "Suffolk Downs,"
            End If

            If item = "Sund" Then
                finalstring &= "Sunderland,"
            End If

            If item = "Swaff" Then
                finalstring &= "Swaffham,"
            End If

            If item = "Swin" Then
                finalstring &= "Swindon,"
            End If

            If item = "Towc" Then
                finalstring &= "Towcester,"
            End If

            ' Valley maps to "Valley" here, whereas convertukdogsracecoursetobetfair turns the
            ' name "Valley" into "The Valley", so this venue does not come back to the same code.
            If item = "Valley" Then
                finalstring &= "Valley,"
            End If

            If item = "Wstow" Then
                finalstring &= "Walthamstow,"
            End If

            If item = "Wdon" Then
                finalstring &= "Wimbledon,"
            End If

            If item = "Wisb" Then
                finalstring &= "Wisbech,"
            End If

            If item = "Yarm" Then
                finalstring &= "Yarmouth,"
            End If

        Next

        ' As in the New Zealand function, a list with no recognised code ends up as "" after this
        ' trim.
        finalstring = finalstring.TrimEnd(",")

        Return finalstring

    End Function
    ''' <summary>
    ''' Converts one UK greyhound venue name into its short code, the reverse direction of
    ''' convertukdogsracecoursetobetdaq but for a single value. No splitting is done, so a
    ''' comma-separated list matches no branch and is returned with only its trailing commas
    ''' removed.
    ''' </summary>
    Public Function convertukdogsracecoursetobetfair(ByVal item As String) As String

        If item = "" Then
            Return ""
        End If

        ' The Ifs reassign item in sequence, so each later test sees the already converted value.
        ' No code produced here equals a name tested further down, apart from the identity
        ' mappings, which map to themselves again, so at most one real conversion happens.
        If item = "Belle Vue" Then
            item = "BVue"
        End If

        ' Identity branches (Hove, Hull, Poole) change nothing, since an unmatched name would be
        ' returned as given anyway.
        If item = "Hove" Then
            item = "Hove"
        End If

        If item = "Brough Park" Then
            item = "BPark"
        End If

        If item = "Catford" Then
            item = "Catfd"
        End If

        If item = "Coventry" Then
            item = "Cov"
        End If

        If item = "Central" Then
            item = "CPark"
        End If

        If item = "Crayford" Then
            item = "Crayfd"
        End If

        If item = "Doncaster" Then
            item = "Donc"
        End If

        If item = "Drumbo Park" Then
            item = "Drum"
        End If

        If item = "Hall Green" Then
            item = "HGrn"
        End If

        If item = "Harlow" Then
            item = "Harl"
        End If

        If item = "Henlow" Then
            item = "Henl"
        End If

        If item = "Hull" Then
            item = "Hull"
        End If

        If item = "Kinsley" Then
            item = "Kinsl"
        End If

        If item = "Mildenhall" Then
            item = "Mildn"
        End If

        If item = "Milton Keynes" Then
            item = "Mkey"
        End If

        If item = "Monmore" Then
            item = "Monm"
        End If

        If item = "Newcastle" Then
            item = "Newc"
        End If

        If item = "Nottingham" Then
            item = "Nott"
        End If

        If item = "Oxford" Then
            item = "Oxfd"
        End If

        If item = "Perry Barr" Then
            item = "PBarr"
        End If

        If item = "Peterborough" Then
            item = "Pboro"
        End If

        If item = "Pelaw Grange" Then
            item = "PGran"
        End If

        If item = "Poole" Then
            item = "Poole"
        End If

        If item = "Portsmouth" Then
            item = "Ports"
        End If

        If item = "Reading" Then
            item = "Read"
        End If

        If item = "Romford" Then
            item = "Romfd"
        End If

        If item = "Rye House" Then
            item = "RyeH"
        End If

        If item = "Shawfield" Then
            item = "Shawf"
        End If

        If item = "Sheffield" Then
            item = "Sheff"
        End If

        If item = "Sittingbourne" Then
            item = "Sittb"
        End If

        If item = "Stainforth" Then
            item = "Stain"
        End If

        If item = "Suffolk Downs" Then
            item = "Suff"
        End If


        If item = "Sunderland" Then
            item = "Sund"
        End If

        If item = "Swaffham" Then
            item = "Swaff"
        End If

        If item = "Swindon" Then
            item = "Swin"
        End If

        If item = "Towcester" Then
            item = "Towc"
        End If

        ' This branch turns a value into a longer string: "Valley" becomes "The Valley", not the
        ' code Valley that the forward function accepts.
        If item = "Valley" Then
            item = "The Valley"
        End If

        If item = "Walthamstow" Then
            item = "Wstow"
        End If

        If item = "Wimbledon" Then
            item = "Wdon"
        End If

        If item = "Wisbech" Then
            item = "Wisb"
        End If

        If item = "Yarmouth" Then
            item = "Yarm"
        End If

        ' Runs after all the matching, so a value with a trailing comma misses every branch.
        ' "Belle Vue," is returned as "Belle Vue", while "Hove," comes back as "Hove" only because
        ' Hove's code is the same as its name.
        item = item.TrimEnd(",")

        ' Names without a branch, including padded variants such as " Hove" and Shelbourne, come
        ' back as given; "" is returned only for empty or Nothing input or input made only of
        ' commas.
        Return item

    End Function
    ''' <summary>
    ''' South African codes follow the same split, match and trim scheme; for example "Turf,Kenil"
    ''' returns "Turffontein,Kenilworth" and "Turf,Bad" returns "Turffontein".
    ''' </summary>
    Public Function convertrsaracecoursetobetdaq(ByVal toconvert As String) As String

        If toconvert = "" Then
            Return ""
        End If

        Dim finalstring As String = ""

        Dim parts() As String = Split(toconvert, ",")

        For Each item In parts

            If item = "Arl" Then
                finalstring &= "Arlington,"
            End If

            If item = "Fair" Then
                finalstring &= "Fairview,"
            End If

            If item = "Clair" Then
                finalstring &= "Clairwood,"
            End If

            ' Grey yields Greyville here but Greymouth in the New Zealand function; the code alone
            ' does not say which venue is meant.
            If item = "Grey" Then
                finalstring &= "Greyville,"
            End If

            If item = "Scots" Then
                finalstring &= "Scottsville,"
            End If

            If item = "FlamP" Then
                finalstring &= "Flamingo Park,"
            End If

            If item = "Bloem" Then
                finalstring &= "Bloemfontein,"
            End If

            If item = "Gosf" Then
                finalstring &= "Gosforth,"
            End If

            If item = "Newmkt" Then
                finalstring &= "Newmarket,"
            End If

            If item = "Turf" Then
                finalstring &= "Turffontein,"
            End If

            If item = "Vaal" Then
                finalstring &= "Vaal,"
            End If

            ' Matching is on the whole token, so Durban yields Durbanville only when it stands
            ' alone between commas, and "Durb" or "Durban " yields nothing.
            If item = "Durban" Then
                finalstring &= "Durbanville,"
            End If

            If item = "Kenil" Then
                finalstring &= "Kenilworth,"
            End If

        Next

        ' The trailing comma is removed as in the other list converters; a list with no recognised
        ' code gives "".
        finalstring = finalstring.TrimEnd(",")

        Return finalstring

    End Function

End Module
