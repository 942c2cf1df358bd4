''' <summary>
''' Values the Selection Hunter holds between runs, and its pick lists. The hunter form loads them
''' (hunter.FormLoad.vb, hunter.CriteriaLists.vb), and runquery(False) / runqueryback(False) build their query from the
''' slot fields instead of the form's controls when a saved query runs from the schedule
''' (autoschedulemodule). The slot fields and their defaults are those of the hunter table
''' (hunterdatabasework.vb) and of presets.vb.
''' </summary>
Module hunterholdingvariables

    ' Slot N is on when fNv is True; cNv is its criterion, oNv/sNv/tNv its numeric, string and
    ' true/false operator and vNv its value.
    Public f1v As Boolean = True
    Public f2v As Boolean = False
    Public f3v As Boolean = False
    Public f4v As Boolean = False
    Public f5v As Boolean = False
    Public f6v As Boolean = False
    Public f7v As Boolean = False
    Public f8v As Boolean = False
    Public f9v As Boolean = False
    Public f10v As Boolean = False
    Public c1v As String = "Racing Post Rating"
    Public c2v As String = "Racing Post Rating"
    Public c3v As String = "Racing Post Rating"
    Public c4v As String = "Racing Post Rating"
    Public c5v As String = "Racing Post Rating"
    Public c6v As String = "Racing Post Rating"
    Public c7v As String = "Racing Post Rating"
    Public c8v As String = "Racing Post Rating"
    Public c9v As String = "Racing Post Rating"
    Public c10v As String = "Racing Post Rating"
    Public o1v As String = ">"
    Public o2v As String = ">"
    Public o3v As String = ">"
    Public o4v As String = ">"
    Public o5v As String = ">"
    Public o6v As String = ">"
    Public o7v As String = ">"
    Public o8v As String = ">"
    Public o9v As String = ">"
    Public o10v As String = ">"
    Public s1v As String = "LIKE"
    Public s2v As String = "LIKE"
    Public s3v As String = "LIKE"
    Public s4v As String = "LIKE"
    Public s5v As String = "LIKE"
    Public s6v As String = "LIKE"
    Public s7v As String = "LIKE"
    Public s8v As String = "LIKE"
    Public s9v As String = "LIKE"
    Public s10v As String = "LIKE"
    Public t1v As String = "TRUE"
    Public t2v As String = "TRUE"
    Public t3v As String = "TRUE"
    Public t4v As String = "TRUE"
    Public t5v As String = "TRUE"
    Public t6v As String = "TRUE"
    Public t7v As String = "TRUE"
    Public t8v As String = "TRUE"
    Public t9v As String = "TRUE"
    Public t10v As String = "TRUE"
    Public v1v As String = ""
    Public v2v As String = ""
    Public v3v As String = ""
    Public v4v As String = ""
    Public v5v As String = ""
    Public v6v As String = ""
    Public v7v As String = ""
    Public v8v As String = ""
    Public v9v As String = ""
    Public v10v As String = ""

    ' The systems the hits go to (u1..u8 on the form).
    Public u1v As Boolean = False
    Public u2v As Boolean = False
    Public u3v As Boolean = False
    Public u4v As Boolean = False
    Public u5v As Boolean = False
    Public u6v As Boolean = False
    Public u7v As Boolean = False
    Public u8v As Boolean = False

    ' Back-test settings. An unset date falls back to the picker's range edge (hunter.FormLoad.vb). The
    ' odds, favourite-rank and commission defaults are those of presets.vb and the form's designer.
    Public date1v As Date
    Public date2v As Date
    Public minv As Double = 1.01
    Public maxv As Double = 1000
    Public useminmax2v As Boolean = False
    Public minv2 As Double = 1.01
    Public maxv2 As Double = 1000
    ' Index into userfavop {"=", "<=", ">="}.
    Public favopv As Integer = 1
    Public favv As Integer = 100
    Public favopv2 As Integer = 1
    Public favv2 As Integer = 100
    Public comv As Double = 1.0
    Public dupv As Boolean = False

    ' Pick lists of the hunter form (hunter.CriteriaLists.vb adds them in this order: numerical, true/false,
    ' string, special string). The numerical and string lists are the shown names of the race-card
    ' columns below; returncriteria turns a shown name into its column.
    Public numericalfields As New Dictionary(Of String, String) From {
        {"Racing Post Rating", "RPR"}, {"Official Rating", "OR"}, {"Speed Rating", "TS"},
        {"Merlin Rating", "MerlinR"}, {"Merlin Rating 2", "MR2"},
        {"RPR Rank", "RPRRank"}, {"OR Rank", "ORRank"}, {"TS Rank", "TSRank"}, {"MR Rank", "MerlinRank"}, {"MR2 Rank", "MR2Rank"},
        {"RPR Gap", "RPRGap"}, {"OR Gap", "ORGap"}, {"TS Gap", "TSGap"}, {"MR Gap", "MRGap"}, {"MR2 Gap", "MR2Gap"},
        {"Daily RPR Rank", "DailyRPRRank"}, {"Daily OR Rank", "DailyORRank"}, {"Daily TS Rank", "DailyTSRank"},
        {"Daily MR Rank", "DailyMRRank"}, {"Daily MR2 Rank", "DailyMR2Rank"},
        {"RPR-Z-Test", "RPRRZ"}, {"OR-Z-Test", "ORRZ"}, {"TS-Z-Test", "TSRZ"}, {"MR-Z-Test", "MerlinRZ"},
        {"Race RPR", "RaceRPR"}, {"Race OR", "RaceOR"}, {"Race TS", "RaceTS"},
        {"MR Odds", "MerlinO"}, {"MR2 Odds", "MR2Odds"},
        {"Provisional Odds (Decimal)", "PriceD"}, {"Prov Odds Rank", "ProvRank"},
        {"Predicted Position", "Predicted"}, {"Pred Rank", "Pred_Rank"},
        {"Runner Number", "Number"}, {"Stall Number", "Stall"}, {"Age", "Age"}, {"Weight (lbs)", "WeightLBs"},
        {"Jockey Claim", "Claiming"}, {"Days Since Last Raced", "DSLR"}, {"Tips", "Tips"}, {"POFF", "POFF"},
        {"Position 1_Race_Ago", "P_1"}, {"Position 2_Races_Ago", "P_2"}, {"Position 3_Races_Ago", "P_3"},
        {"L6 AVE Pos. Score", "AVEPositionalScore_L6"}, {"L6 AVE Pos. Score Rank", "AVEPositionalScore_L6_Rank"},
        {"L6 SUM Pos. Score", "SUMPositionalScore_L6"}, {"L6 SUM Pos. Score Rank", "SUMPositionalScore_L6_Rank"},
        {"J_Win Ratio", "J_WinRatio"}, {"T_Win Ratio", "T_WinRatio"}, {"JT_Win Ratio", "JT_WinRatio"},
        {"J_Place Ratio", "J_PlaceRatio"}, {"T_Place Ratio", "T_PlaceRatio"}, {"JT_Place Ratio", "JT_PlaceRatio"},
        {"H_14D", "H_14D"}, {"H_30D", "H_30D"}, {"H_365D", "H_365D"},
        {"J_14D", "J_14D"}, {"J_30D", "J_30D"}, {"J_365D", "J_365D"},
        {"T_14D", "T_14D"}, {"T_30D", "T_30D"}, {"T_365D", "T_365D"},
        {"JT_14D", "JT_14D"}, {"JT_30D", "JT_30D"}, {"JT_365D", "JT_365D"},
        {"Race Length (Furlongs)", "RaceLength"}, {"Distance Change", "DistanceChange"},
        {"Race Class", "RaceClass"}, {"RaceClass 1_Race_Ago", "Class_1"}, {"RaceClass 2_Races_Ago", "Class_2"},
        {"RaceClass 3_Races_Ago", "Class_3"}, {"Class Change", "ClassChange"}, {"Race Runners", "RaceRunners"},
        {"Day(1-7)", "daynumber"}, {"Month(1-12)", "monthnumber"}}
    Public stringfields As New Dictionary(Of String, String) From {
        {"Horse", "Horse"}, {"Jockey", "Jockey"}, {"Trainer", "Trainer"}, {"Race Meet", "RaceMeet"},
        {"Race Ground", "RaceGround"}, {"Sex", "Sex"}, {"Form", "Form"},
        {"Previous Course Winner", "C"}, {"Previous Distance Winner", "Di"},
        {"Previous Winner Over Course & Distance", "CD"}, {"Beaten Favourite Last Time Out", "BF"},
        {"Race Name", "RaceName"}}

    Public numericalarray As String() = numericalfields.Keys.ToArray
    ' A true/false criterion is its own marker: runquery sends "RaceType X" as RaceName containing
    ' X, "RaceCountry IRE" as RaceClass 0 and "RaceSurface AW" as a RaceMeet holding AW. The race
    ' types are those huntercourse.vb breaks results down by.
    Public truefalsearray As String() = {"RaceType Amateur", "RaceType Apprentice", "RaceType Auction", "RaceType Beginners",
        "RaceType Chase", "RaceType Claiming", "RaceType Classified", "RaceType Conditional", "RaceType Conditions",
        "RaceType Cross Country", "RaceType Flat", "RaceType Grade 1", "RaceType Grade 2", "RaceType Grade 3",
        "RaceType Graduation", "RaceType Group 1", "RaceType Group 2", "RaceType Group 3", "RaceType Handicap",
        "RaceType Hunter", "RaceType Hurdle", "RaceType INHF", "RaceType Intermediate", "RaceType Introductory",
        "RaceType Juvenile", "RaceType Ladies", "RaceType Listed", "RaceType Maiden", "RaceType National Hunt",
        "RaceType National Hunt Flat", "RaceType NH Flat", "RaceType NHF", "RaceType Novice", "RaceType Nursery",
        "RaceType Selling", "RaceType Sprint", "RaceType Stakes", "RaceCountry IRE", "RaceSurface AW"}
    Public stringarray As String() = {"Horse", "Jockey", "Trainer", "Race Meet", "Race Ground", "Sex", "Form",
        "Previous Course Winner", "Previous Distance Winner", "Previous Winner Over Course & Distance", "Beaten Favourite Last Time Out"}
    ' Race Name takes the list operators one filter per item (hunter.RunQuery.vb).
    Public stringarrayspecial As String() = {"Race Name"}

    ' Operators, turned into the race-card API's tokens by returnop. BETWEEN takes "min,max".
    Public oparray As String() = {">", ">=", "=", "<=", "<", "BETWEEN"}
    ' LIST(OR) and NOT LIST(OR) take a comma list (searchstring builds one); LIST(AND) and NOT
    ' LIST(AND) are for Race Name.
    Public stringoparray As String() = {"LIKE", "NOT LIKE", "=", "LIST(OR)", "NOT LIST(OR)", "LIST(AND)", "NOT LIST(AND)"}
    Public trueoparray As String() = {"TRUE", "FALSE"}

End Module
