' Translates a comma-separated list of short racecourse codes into a comma-separated list of full
' track names. One function handles codes from the USA list and the other handles codes from the
' RSA list. Both functions walk the input codes in order, add each recognised code's name or names
' followed by a comma, and strip the trailing comma at the end. Codes that match no entry add
' nothing, so the output can be shorter than the input or empty. The two functions share no state,
' so they can be called in any order, and each result depends only on its argument.
Imports System.Data.SQLite
Imports Microsoft.AspNet.SignalR.Client
Imports BettingAssistantCom
Imports Newtonsoft.Json
Imports System.Windows.Forms

Partial Module globalloadmarkets

    ''' <summary>
    ''' Builds the output by testing each split code against every If block. The blocks are
    ''' independent (no ElseIf), so a code can match more than one block and emit more than one
    ''' name. For example, "Aque,CharlT,Xyz" appends "Aqueduct," then "Charles,Charles Town," and
    ''' nothing for Xyz, and after the final trim returns "Aqueduct,Charles,Charles Town". A code
    ''' repeated in the input gives repeated names, since nothing removes duplicates.
    ''' </summary>
    Public Function convertUSAtoNEWbetfair(ByVal toconvert As String) As String
        ' An empty argument returns an empty result before any splitting. In VB a Nothing string
        ' also compares equal to "", so it takes this path too.
        If toconvert = "" Then
            Return ""
        End If
        ' Holds the matched names. Every append ends with a comma, so names can be chained without
        ' checking whether one is the first.
        Dim tempconv As String = ""
        ' Splits on commas only, without trimming. A piece with a leading space such as " Aque",
        ' or an empty piece from ",,", matches no block and is silently dropped.
        Dim bits As String() = Split(toconvert, ",")
        ' The loop visits codes in input order, so names appear in the output in the same order as
        ' their codes.
        For Each bitt As String In bits
            ' Each test compares the whole string exactly, so a prefix of a code or a longer code
            ' does not match. That is why "Santa" and "SantaR" further down are separate keys.
            If bitt = "Albu" Then
                tempconv &= "Albuquerque,"
            End If
            If bitt = "Aque" Then
                tempconv &= "Aqueduct,"
            End If
            If bitt = "Arap" Then
                tempconv &= "Arapahoe,"
            End If
            If bitt = "Arl" Then
                tempconv &= "Arlington,"
            End If
            If bitt = "Assin" Then
                tempconv &= "Assiniboia,"
            End If
            If bitt = "AtlanC" Then
                tempconv &= "Atlantic,"
            End If
            If bitt = "BayM" Then
                tempconv &= "Bay Meadows,"
            End If
            ' Belmont has two consecutive blocks, so this one code yields "Belmont," and then
            ' "Belmont Park,". The same short-then-long pairing recurs below for CharlT, DeltaD,
            ' Delaw, Emerald and others. The order of the blocks fixes the order of the two names
            ' in the output.
            If bitt = "Belmont" Then
                tempconv &= "Belmont,"
            End If
            If bitt = "Belmont" Then
                tempconv &= "Belmont Park,"
            End If
            If bitt = "Beulah" Then
                tempconv &= "Beulah,"
            End If
            If bitt = "BlueRD" Then
                tempconv &= "Blue Ribbon,"
            End If
            If bitt = "Calder" Then
                tempconv &= "Calder,"
            End If
            If bitt = "Cant" Then
                tempconv &= "Canterbury,"
            End If
            If bitt = "CharlT" Then
                tempconv &= "Charles,"
            End If
            If bitt = "CharlT" Then
                tempconv &= "Charles Town,"
            End If
            If bitt = "Church" Then
                tempconv &= "Churchill,"
            End If
            If bitt = "ColD" Then
                tempconv &= "Colonial,"
            End If
            If bitt = "Del Mar" Then
                tempconv &= "Del Mar,"
            End If
            If bitt = "DeltaD" Then
                tempconv &= "Delta,"
            End If
            If bitt = "DeltaD" Then
                tempconv &= "Delta Downs,"
            End If
            If bitt = "DCFair" Then
                tempconv &= "DCFair,"
            End If
            If bitt = "Delaw" Then
                tempconv &= "Delaware,"
            End If
            If bitt = "Delaw" Then
                tempconv &= "Delaware Park,"
            End If
            If bitt = "Ellis" Then
                tempconv &= "Ellis,"
            End If
            If bitt = "Emerald" Then
                tempconv &= "Emerald,"
            End If
            If bitt = "Emerald" Then
                tempconv &= "Emerald Downs,"
            End If
            If bitt = "EvangD" Then
                tempconv &= "Evangeline,"
            End If
            If bitt = "EvangD" Then
                tempconv &= "Evangeline Downs,"
            End If
            If bitt = "FairG" Then
                tempconv &= "Fair Grounds,"
            End If
            If bitt = "FairM" Then
                tempconv &= "Fair Meadows,"
            End If
            If bitt = "FairmP" Then
                tempconv &= "Fairmount ,"
            End If
            If bitt = "Fairp" Then
                tempconv &= "Fairplex Park,"
            End If
            If bitt = "FHills" Then
                tempconv &= "Fair Hills,"
            End If
            If bitt = "Fern" Then
                tempconv &= "Ferndale,"
            End If
            If bitt = "FingL" Then
                tempconv &= "Finger,"
            End If
            If bitt = "FingL" Then
                tempconv &= "Finger Lakes,"
            End If
            If bitt = "FonnP" Then
                tempconv &= "Fonner,"
            End If
            If bitt = "FonnP" Then
                tempconv &= "Fonner Park,"
            End If
            If bitt = "FortE" Then
                tempconv &= "Fort,"
            End If
            If bitt = "FortE" Then
                tempconv &= "Fort Erie,"
            End If
            If bitt = "FresnoF" Then
                tempconv &= "Fresno,"
            End If
            If bitt = "Golden" Then
                tempconv &= "Golden,"
            End If
            If bitt = "GreatLK" Then
                tempconv &= "Great,"
            End If
            If bitt = "Gulf" Then
                tempconv &= "Gulfstream,"
            End If
            If bitt = "Hast" Then
                tempconv &= "Hastings,"
            End If
            If bitt = "Hast" Then
                tempconv &= "Hastings Park,"
            End If
            If bitt = "Hawth" Then
                tempconv &= "Hawthorne,"
            End If
            If bitt = "Hialeah" Then
                tempconv &= "Hialeah,"
            End If
            If bitt = "HollyP" Then
                tempconv &= "Hollywood,"
            End If
            If bitt = "Hoos" Then
                tempconv &= "Hoosier,"
            End If
            If bitt = "HorsemP" Then
                tempconv &= "Horsemen,"
            End If
            If bitt = "Indiana" Then
                tempconv &= "Indiana,"
            End If
            If bitt = "Keenl" Then
                tempconv &= "Keeneland,"
            End If
            If bitt = "KentD" Then
                tempconv &= "Kentucky,"
            End If
            If bitt = "Laurel" Then
                tempconv &= "Laurel,"
            End If
            If bitt = "Les Bois" Then
                tempconv &= "Les Bois,"
            End If
            ' Codes can contain spaces or dots, such as "Lone St" here and "Mt.Ple" below, so the
            ' split has to be on commas alone. This code also emits a short name and then a longer
            ' one.
            If bitt = "Lone St" Then
                tempconv &= "Lone,"
            End If
            If bitt = "Lone St" Then
                tempconv &= "Lone Star Park,"
            End If
            If bitt = "Los Ala" Then
                tempconv &= "Los,"
            End If
            If bitt = "Louis" Then
                tempconv &= "Louisiana,"
            End If
            If bitt = "Mahoning" Then
                tempconv &= "Mahoning,"
            End If
            If bitt = "Meadow" Then
                tempconv &= "Meadowlands,"
            End If
            If bitt = "Mohawk" Then
                tempconv &= "Mohawk,"
            End If
            If bitt = "Monm" Then
                tempconv &= "Monmouth,"
            End If
            If bitt = "Monm" Then
                tempconv &= "Monmouth Park,"
            End If
            If bitt = "MountP" Then
                tempconv &= "Mount,"
            End If
            If bitt = "MountP" Then
                tempconv &= "Mountaineer Park,"
            End If
            If bitt = "Mt.Ple" Then
                tempconv &= "Mount Pleasant,"
            End If
            If bitt = "NorthP" Then
                tempconv &= "North,"
            End If
            If bitt = "OakTree" Then
                tempconv &= "Oak Tree,"
            End If
            If bitt = "OaklP" Then
                tempconv &= "Oaklawn,"
            End If
            If bitt = "Penn" Then
                tempconv &= "Penn,"
            End If
            If bitt = "Penn" Then
                tempconv &= "Penn National,"
            End If
            If bitt = "Parx" Then
                tempconv &= "Parx,"
            End If
            If bitt = "Phil" Then
                tempconv &= "Phil,"
            End If
            If bitt = "Phil" Then
                tempconv &= "Philadelephia,"
            End If
            If bitt = "Pimlico" Then
                tempconv &= "Pimlico,"
            End If
            If bitt = "Playf" Then
                tempconv &= "Fair Play,"
            End If
            If bitt = "Pleas" Then
                tempconv &= "Pleasanton,"
            End If
            If bitt = "PortlM" Then
                tempconv &= "Portland,"
            End If
            If bitt = "PrairM" Then
                tempconv &= "Prairie,"
            End If
            If bitt = "PrIsleD" Then
                tempconv &= "Presque,"
            End If
            If bitt = "PrIsleD" Then
                tempconv &= "Presque Isle Downs,"
            End If
            If bitt = "RemP" Then
                tempconv &= "Remington,"
            End If
            If bitt = "RemP" Then
                tempconv &= "Remington Park,"
            End If
            If bitt = "RetamP" Then
                tempconv &= "Retama,"
            End If
            If bitt = "RillitP" Then
                tempconv &= "Rillito,"
            End If
            If bitt = "RiverD" Then
                tempconv &= "River,"
            End If
            If bitt = "RockP" Then
                tempconv &= "Rockingham,"
            End If
            If bitt = "RuidD" Then
                tempconv &= "Ruidoso,"
            End If
            If bitt = "RuidD" Then
                tempconv &= "Ruidoso Downs,"
            End If
            If bitt = "Sacra" Then
                tempconv &= "Sacramento,"
            End If
            If bitt = "SamH" Then
                tempconv &= "Sam,"
            End If
            If bitt = "SamH" Then
                tempconv &= "Sam Houston,"
            End If
            ' "Santa" maps only to Santa Anita. Santa Rosa needs the separate "SantaR" code,
            ' because matching never looks at prefixes.
            If bitt = "Santa" Then
                tempconv &= "Santa Anita,"
            End If
            If bitt = "SantaR" Then
                tempconv &= "Santa Rosa,"
            End If
            If bitt = "Sara" Then
                tempconv &= "Saratoga,"
            End If
            If bitt = "Solan" Then
                tempconv &= "Solano,"
            End If
            If bitt = "SportsP" Then
                tempconv &= "Sportman,"
            End If
            If bitt = "Stock" Then
                tempconv &= "Stockton,"
            End If
            If bitt = "SuffD" Then
                tempconv &= "Suffolk,"
            End If
            If bitt = "SunP" Then
                tempconv &= "Sunland,"
            End If
            If bitt = "SunP" Then
                tempconv &= "Sunland Park,"
            End If
            If bitt = "SunR" Then
                tempconv &= "Sunray,"
            End If
            If bitt = "Tampa" Then
                tempconv &= "Tampa,"
            End If
            If bitt = "Tampa" Then
                tempconv &= "Tampa Bay Downs,"
            End If
            If bitt = "Thistle" Then
                tempconv &= "Thistledown,"
            End If
            If bitt = "TPara" Then
                tempconv &= "Turf Paradise,"
            End If
            If bitt = "Turfway" Then
                tempconv &= "Turfway,"
            End If
            If bitt = "WillRD" Then
                tempconv &= "Will,"
            End If
            If bitt = "WillRD" Then
                tempconv &= "Will Rogers Downs,"
            End If
            If bitt = "Woodb" Then
                tempconv &= "Woodbine,"
            End If
            If bitt = "Woodl" Then
                tempconv &= "Woodlands,"
            End If
            If bitt = "Yavap" Then
                tempconv &= "Yavapai,"
            End If
            ' ZiaP is the last pair in the table. An input ending in ZiaP ends the output with
            ' "Zia,Zia Park" once the trailing comma is trimmed.
            If bitt = "ZiaP" Then
                tempconv &= "Zia,"
            End If
            If bitt = "ZiaP" Then
                tempconv &= "Zia Park,"
            End If
        Next
        ' Removes the comma left by the last append. If no code matched, tempconv is still "" and
        ' stays empty. For example, "Xyz,Abc" returns "".
        tempconv = tempconv.TrimEnd(",")
        Return tempconv


    End Function
    ''' <summary>
    ''' Uses the same scheme as the USA translator with its own table of 13 codes. Unlike that
    ''' table, each code here maps to exactly one name, so the output has one name per matched input
    ''' code. For example, "Grey,Kenil" returns "Greyville,Kenilworth".
    ''' </summary>
    Public Function convertRSAtoNEWbetfair(ByVal toconvert As String) As String
        If toconvert = "" Then
            Return ""
        End If
        Dim tempconv As String = ""
        ' Splitting follows the same rules as convertUSAtoNEWbetfair: commas only and no trimming.
        ' Pieces with spaces around them, or empty pieces, match nothing and are dropped.
        Dim bits As String() = Split(toconvert, ",")
        For Each bitt As String In bits
            ' "Arl" also appears in the USA table and gives the same name there, so this code
            ' translates the same whichever function is called.
            If bitt = "Arl" Then
                tempconv &= "Arlington,"
            End If
            If bitt = "Fair" Then
                tempconv &= "Fairview,"
            End If
            If bitt = "Clair" Then
                tempconv &= "Clairwood,"
            End If
            If bitt = "Grey" Then
                tempconv &= "Greyville,"
            End If
            If bitt = "Scots" Then
                tempconv &= "Scottsville,"
            End If
            If bitt = "FlamP" Then
                tempconv &= "Flamingo Park,"
            End If
            If bitt = "Bloem" Then
                tempconv &= "Bloemfontein,"
            End If
            If bitt = "Gosf" Then
                tempconv &= "Gosforth,"
            End If
            If bitt = "Newmkt" Then
                tempconv &= "Newmarket,"
            End If
            ' "Turf" is a whole-string key and maps only to Turffontein. An input piece such as
            ' "Turffontein" itself is not recognised here and adds nothing.
            If bitt = "Turf" Then
                tempconv &= "Turffontein,"
            End If
            If bitt = "Vaal" Then
                tempconv &= "Vaal,"
            End If
            If bitt = "Durban" Then
                tempconv &= "Durbanville,"
            End If
            ' "Kenil" is the last entry. Any code outside these 13 adds nothing to the result.
            If bitt = "Kenil" Then
                tempconv &= "Kenilworth,"
            End If

        Next
        ' As in the USA translator, strips the single trailing comma, and the result stays "" when
        ' nothing matched.
        tempconv = tempconv.TrimEnd(",")
        Return tempconv


    End Function


End Module
