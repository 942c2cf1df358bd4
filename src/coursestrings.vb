''' <summary>
''' Turns a racecourse name given in abbreviated, mixed-case or first-word-only form into one
''' uppercase long form, adding " (AW)" to the all-weather venues and completing the two-word names.
''' converttolong is the only member, and it reads grussconnection.whichgruss to choose between two
''' conventions. When that value is 0, it runs a chain of independent If statements. Each match
''' overwrites course, so a later line tests the result of an earlier one, and one input can be
''' rewritten several times in a row. Any other value skips the tables: the name is uppercased and
''' only the suffix and completion rules apply.
''' </summary>
Module coursestrings
    ''' <summary>
    ''' The ByVal parameter doubles as the working value, so the caller's variable keeps its
    ''' original text. The result is whatever course holds after every check below has run in order.
    ''' </summary>
    Public Function converttolong(ByVal course As String) As String
        ' Only 0 selects the full table of abbreviations and mixed-case names; every other value
        ' takes the shorter Else path, where abbreviations are not expanded.
        If grussconnection.whichgruss = 0 Then

            ' Each abbreviation jumps straight to the final form, suffix or second word included,
            ' e.g. "Ling" becomes "LINGFIELD (AW)" in one step. No later check matches a value
            ' that already carries a suffix or second word, so such results pass through
            ' untouched. Entries such as "Ascot", "Kelso", "Perth" and "York" are spelled like the
            ' full name, so they are settled here, and their twins in the next pass never match.
            If course = "Aint" Then course = "AINTREE"
            If course = "Ascot" Then course = "ASCOT"
            If course = "Ayr" Then course = "AYR"
            If course = "Bang" Then course = "BANGOR"
            If course = "Bath" Then course = "BATH"
            If course = "Bev" Then course = "BEVERLEY"
            If course = "Brig" Then course = "BRIGHTON"
            If course = "Carl" Then course = "CARLISLE"
            If course = "Cart" Then course = "CARTMEL"
            If course = "Catt" Then course = "CATTERICK"
            If course = "Chelt" Then course = "CHELTENHAM"
            If course = "ChelmC" Then course = "CHELMSFORD (AW)"
            If course = "Chest" Then course = "CHESTER"
            If course = "Donc" Then course = "DONCASTER"
            If course = "Epsm" Then course = "EPSOM"
            If course = "Extr" Then course = "EXETER"
            If course = "Fake" Then course = "FAKENHAM"
            If course = "FfosL" Then course = "FFOS LAS"
            If course = "Folk" Then course = "FOLKSTONE"
            If course = "Font" Then course = "FONTWELL"
            If course = "Good" Then course = "GOODWOOD"
            If course = "Ham" Then course = "HAMILTON"
            If course = "Hayd" Then course = "HAYDOCK"
            If course = "Here" Then course = "HEREFORD"
            If course = "Hex" Then course = "HEXHAM"
            If course = "Hunt" Then course = "HUNTINGDON"
            If course = "Kelso" Then course = "KELSO"
            If course = "Kemp" Then course = "KEMPTON (AW)"
            If course = "Leic" Then course = "LEICESTER"
            If course = "Ling" Then course = "LINGFIELD (AW)"
            If course = "Ludl" Then course = "LUDLOW"
            If course = "MrktR" Then course = "MARKET RASEN"
            If course = "Muss" Then course = "MUSSELBURGH"
            If course = "Newb" Then course = "NEWBURY"
            If course = "Newc" Then course = "NEWCASTLE (AW)"
            If course = "Newm" Then course = "NEWMARKET"
            If course = "Newt" Then course = "NEWTON"
            If course = "Nott" Then course = "NOTTINGHAM"
            If course = "Perth" Then course = "PERTH"
            If course = "Plump" Then course = "PLUMPTON"
            If course = "Ponte" Then course = "PONTEFRACT"
            If course = "Redc" Then course = "REDCAR"
            If course = "Ripon" Then course = "RIPON"
            If course = "Salis" Then course = "SALISBURY"
            If course = "Sand" Then course = "SANDOWN"
            If course = "Sedge" Then course = "SEDGEFIELD"
            If course = "Sthl" Then course = "SOUTHWELL (AW)"
            If course = "Strat" Then course = "STRATFORD"
            If course = "Taun" Then course = "TAUNTON"
            If course = "Thirsk" Then course = "THIRSK"
            If course = "Towc" Then course = "TOWCESTER"
            If course = "Uttox" Then course = "UTTOXETER"
            If course = "Warw" Then course = "WARWICK"
            If course = "Weth" Then course = "WETHERBY"
            If course = "Winc" Then course = "WINCANTON"
            If course = "Wind" Then course = "WINDSOR"
            If course = "Wolv" Then course = "WOLVERHAMPTON (AW)"
            If course = "Worc" Then course = "WORCESTER"
            If course = "Yarm" Then course = "YARMOUTH"
            If course = "York" Then course = "YORK"
            If course = "Ballin" Then course = "BALLINROBE"
            If course = "Belle" Then course = "BELLEWSTOWN"
            If course = "Clon" Then course = "CLONMEL"
            If course = "Cork" Then course = "CORK"
            ' Two distinct keys keep the two names starting with "Down" apart. The bare word
            ' "Down" is handled separately further on.
            If course = "DownR" Then course = "DOWN ROYAL"
            If course = "DownP" Then course = "DOWNPATRICK"
            If course = "Dund" Then course = "DUNDALK (AW)"
            If course = "Fairy" Then course = "FAIRYHOUSE"
            If course = "Gal" Then course = "GALWAY"
            If course = "GowP" Then course = "GOWRAN PARK"
            If course = "Killar" Then course = "KILLARNEY"
            If course = "Kilb" Then course = "KILBEGGAN"
            If course = "Layt" Then course = "LAYTOWN"
            If course = "Leop" Then course = "LEOPARDSTOWN"
            If course = "Lim" Then course = "LIMERICK"
            If course = "List" Then course = "LISTOWEL"
            If course = "Naas" Then course = "NAAS"
            If course = "Navan" Then course = "NAVAN"
            If course = "Punch" Then course = "PUNCHESTOWN"
            If course = "Rosc" Then course = "ROSCOMMON"
            If course = "Shelb" Then course = "SHELBEY"
            If course = "Sligo" Then course = "SLIGO"
            If course = "Curr" Then course = "CURRAGH"
            If course = "Thurl" Then course = "THURLES"
            If course = "Tipp" Then course = "TIPPERARY"
            If course = "Tral" Then course = "TRALEE"
            If course = "Tram" Then course = "TRAMORE"
            If course = "Wex" Then course = "WEXFORD"
            ' Second pass: exact mixed-case full names are uppercased as they stand. Some entries,
            ' such as "Ffos", "Market", "Gowran" and "Down", are only the first word of the name
            ' and are completed by the blocks below.
            If course = "Aintree" Then course = course.ToUpper
            If course = "Ascot" Then course = course.ToUpper
            If course = "Ayr" Then course = course.ToUpper
            If course = "Bangor" Then course = course.ToUpper
            If course = "Bath" Then course = course.ToUpper
            If course = "Beverley" Then course = course.ToUpper
            If course = "Brighton" Then course = course.ToUpper
            If course = "Carlisle" Then course = course.ToUpper
            If course = "Cartmel" Then course = course.ToUpper
            If course = "Catterick" Then course = course.ToUpper
            If course = "Cheltenham" Then course = course.ToUpper
            If course = "Chelmsford" Then course = course.ToUpper
            If course = "Chester" Then course = course.ToUpper
            If course = "Doncaster" Then course = course.ToUpper
            If course = "Epsom" Then course = course.ToUpper
            If course = "Exeter" Then course = course.ToUpper
            If course = "Fakenham" Then course = course.ToUpper
            ' Trace: "Ffos" becomes "FFOS" here and then "FFOS LAS" at the end of this branch. An
            ' input of "Ffos Las" matches nothing in this branch and is returned in its original
            ' case.
            If course = "Ffos" Then course = course.ToUpper
            If course = "Folkstone" Then course = course.ToUpper
            If course = "Fontwell" Then course = course.ToUpper
            If course = "Goodwood" Then course = course.ToUpper
            If course = "Hamilton" Then course = course.ToUpper
            If course = "Haydock" Then course = course.ToUpper
            If course = "Hereford" Then course = course.ToUpper
            If course = "Hexham" Then course = course.ToUpper
            If course = "Huntingdon" Then course = course.ToUpper
            If course = "Kelso" Then course = course.ToUpper
            If course = "Kempton" Then course = course.ToUpper
            If course = "Leicester" Then course = course.ToUpper
            If course = "Lingfield" Then course = course.ToUpper
            If course = "Ludlow" Then course = course.ToUpper
            If course = "Market" Then course = course.ToUpper
            If course = "Musselburgh" Then course = course.ToUpper
            If course = "Newbury" Then course = course.ToUpper
            If course = "Newcastle" Then course = course.ToUpper
            If course = "Newmarket" Then course = course.ToUpper
            If course = "Newton" Then course = course.ToUpper
            If course = "Nottingham" Then course = course.ToUpper
            If course = "Perth" Then course = course.ToUpper
            If course = "Plumpton" Then course = course.ToUpper
            If course = "Pontefract" Then course = course.ToUpper
            If course = "Redcar" Then course = course.ToUpper
            If course = "Ripon" Then course = course.ToUpper
            If course = "Salisbury" Then course = course.ToUpper
            If course = "Sandown" Then course = course.ToUpper
            If course = "Sedgefield" Then course = course.ToUpper
            If course = "Southwell" Then course = course.ToUpper
            If course = "Stratford" Then course = course.ToUpper
            If course = "Taunton" Then course = course.ToUpper
            If course = "Thirsk" Then course = course.ToUpper
            If course = "Towcester" Then course = course.ToUpper
            If course = "Uttoxeter" Then course = course.ToUpper
            If course = "Warwick" Then course = course.ToUpper
            If course = "Wetherby" Then course = course.ToUpper
            If course = "Wincanton" Then course = course.ToUpper
            If course = "Windsor" Then course = course.ToUpper
            If course = "Wolverhampton" Then course = course.ToUpper
            If course = "Worcester" Then course = course.ToUpper
            If course = "Yarmouth" Then course = course.ToUpper
            If course = "York" Then course = course.ToUpper
            If course = "Ballinrobe" Then course = course.ToUpper
            If course = "Bellewstown" Then course = course.ToUpper
            If course = "Clonmel" Then course = course.ToUpper
            If course = "Cork" Then course = course.ToUpper
            ' The full two-word form is tested before the bare word. "Down Royal" becomes "DOWN
            ' ROYAL" directly, while "Down" becomes "DOWN" on the next check and is completed
            ' afterwards. "Downpatrick" becomes "DOWNPATRICK", which matches neither rule.
            If course = "Down Royal" Then course = course.ToUpper
            If course = "Downpatrick" Then course = course.ToUpper
            If course = "Down" Then course = course.ToUpper
            If course = "Dundalk" Then course = course.ToUpper
            If course = "Fairyhouse" Then course = course.ToUpper
            If course = "Galway" Then course = course.ToUpper
            If course = "Gowran" Then course = course.ToUpper
            If course = "Killarney" Then course = course.ToUpper
            If course = "Kilbeggan" Then course = course.ToUpper
            If course = "Laytown" Then course = course.ToUpper
            If course = "Leopardstown" Then course = course.ToUpper
            If course = "Limerick" Then course = course.ToUpper
            If course = "Listowel" Then course = course.ToUpper
            If course = "Naas" Then course = course.ToUpper
            If course = "Navan" Then course = course.ToUpper
            If course = "Punchestown" Then course = course.ToUpper
            If course = "Roscommon" Then course = course.ToUpper
            If course = "Shelbey" Then course = course.ToUpper
            If course = "Sligo" Then course = course.ToUpper
            If course = "Curragh" Then course = course.ToUpper
            If course = "Thurles" Then course = course.ToUpper
            If course = "Tipperary" Then course = course.ToUpper
            If course = "Tralee" Then course = course.ToUpper
            If course = "Tramore" Then course = course.ToUpper
            If course = "Wexford" Then course = course.ToUpper
            ' Third pass: a bare uppercase name gets the all-weather suffix. Trace: "Kempton"
            ' becomes "KEMPTON" in the pass above, then "KEMPTON (AW)" here. A caller passing
            ' "KEMPTON" already uppercase also lands here, because none of the earlier lines match
            ' it.
            If course = "DUNDALK" Then course = "DUNDALK (AW)"
            If course = "WOLVERHAMPTON" Then course = "WOLVERHAMPTON (AW)"
            If course = "SOUTHWELL" Then course = "SOUTHWELL (AW)"
            If course = "KEMPTON" Then course = "KEMPTON (AW)"
            If course = "CHELMSFORD" Then course = "CHELMSFORD (AW)"
            If course = "NEWCASTLE" Then course = "NEWCASTLE (AW)"
            If course = "LINGFIELD" Then course = "LINGFIELD (AW)"
            ' Completes first-word-only names: "Market" becomes "MARKET" above and "MARKET RASEN"
            ' here.
            If course = "MARKET" Then course = "MARKET RASEN"
            ' Completes the bare "DOWN" produced from "Down" above. Because the comparison is
            ' exact, it cannot touch "DOWNPATRICK" or "DOWN ROYAL".
            If course = "DOWN" Then course = "DOWN ROYAL"
            If course = "DUNDALK" Then course = "DUNDALK (AW)"
            If course = "WOLVERHAMPTON" Then course = "WOLVERHAMPTON (AW)"
            If course = "SOUTHWELL" Then course = "SOUTHWELL (AW)"
            If course = "KEMPTON" Then course = "KEMPTON (AW)"
            If course = "CHELMSFORD" Then course = "CHELMSFORD (AW)"
            If course = "NEWCASTLE" Then course = "NEWCASTLE (AW)"
            If course = "LINGFIELD" Then course = "LINGFIELD (AW)"
            If course = "MARKET" Then course = "MARKET RASEN"
            If course = "DOWN" Then course = "DOWN ROYAL"


            ' These two completions exist only at this point in this branch. They are reached from
            ' "Ffos" and "Gowran" in the mixed-case pass, or from callers passing "FFOS" or
            ' "GOWRAN" already uppercase.
            If course = "FFOS" Then course = "FFOS LAS"
            If course = "GOWRAN" Then course = "GOWRAN PARK"

            ' Anything unlisted comes back exactly as given. Since each test is an exact string
            ' comparison (binary under the language default), lower-case "ascot" or an empty
            ' string is returned unchanged. A Nothing input compares equal to no listed name and
            ' is also returned as is.
            Return course
        Else
            ' Uppercasing the whole value first means case no longer matters here: "newcastle",
            ' "Newcastle" and "NEWCASTLE" all reach the rules below as "NEWCASTLE". Abbreviations
            ' are only uppercased, so "Kemp" comes back as "KEMP". Unlike the first branch, a
            ' Nothing input makes this ToUpper call throw.
            course = course.ToUpper
            ' Trace: "kempton" is uppercased to "KEMPTON" and leaves as "KEMPTON (AW)". Values
            ' that already carry the suffix, such as "Kempton (AW)", become "KEMPTON (AW)" and
            ' match nothing further.
            If course = "DUNDALK" Then course = "DUNDALK (AW)"
            If course = "WOLVERHAMPTON" Then course = "WOLVERHAMPTON (AW)"
            If course = "SOUTHWELL" Then course = "SOUTHWELL (AW)"
            If course = "KEMPTON" Then course = "KEMPTON (AW)"
            If course = "CHELMSFORD" Then course = "CHELMSFORD (AW)"
            If course = "NEWCASTLE" Then course = "NEWCASTLE (AW)"
            If course = "LINGFIELD" Then course = "LINGFIELD (AW)"
            ' First-word completions. "Ffos" becomes "FFOS LAS", and "Gowran" becomes "GOWRAN
            ' PARK". A full input like "Market Rasen" is already "MARKET RASEN" after uppercasing
            ' and skips this line.
            If course = "MARKET" Then course = "MARKET RASEN"
            If course = "DOWN" Then course = "DOWN ROYAL"
            If course = "FFOS" Then course = "FFOS LAS"
            If course = "GOWRAN" Then course = "GOWRAN PARK"
            ' Every input leaves this branch uppercased, whether or not any rule matched, so an
            ' unknown name is returned as its uppercase spelling.
            Return course
        End If


    End Function


End Module
