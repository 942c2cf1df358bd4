' Binds a result DataTable to the resultsgrid view and lays its columns out in a fixed order, with
' set widths and captions. finaldisplay drops the old binding and columns, binds the table's
' default view, writes the grid's row count into count, and stops there when the grid has no rows.
' Otherwise it puts an unbound Add checkbox column first, then walks a running display index x
' through each named data column, so the order of the blocks in the code is the order on screen.
' The method relies on the incoming table carrying every column name it addresses.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Converters
Imports Newtonsoft.Json.Linq
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SQLite

Partial Public Class hunter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Precondition: temptable must hold a column for every name used below. Columns(name) returns
    ''' Nothing for an unknown name, so the first missing one throws a NullReferenceException
    ''' partway through, leaving earlier columns laid out and later ones untouched. The method is
    ''' Overridable, so a derived form can replace the whole layout.
    ''' </summary>
    Public Overridable Sub finaldisplay(ByVal temptable As DataTable)
        ' Unbinding and then clearing means no column from an earlier table, nor the checkbox
        ' column added by an earlier call, survives into this layout. The columns present
        ' afterwards come only from the new binding and the code below.
        resultsgrid.DataSource = Nothing
        If resultsgrid.Columns.Count > 0 Then resultsgrid.Columns.Clear()

        ' DefaultView is the table's single shared view, so any Sort or RowFilter already set on
        ' it elsewhere carries straight into the grid and into the count shown next.
        Dim dataView As DataView = temptable.DefaultView

        resultsgrid.DataSource = dataView
        ' The count is read from the grid after binding, so it reflects the rows the view exposes
        ' rather than temptable.Rows.Count. For example, a view filtered down to 12 of 40 rows
        ' shows 12.
        count.Text = CStr(resultsgrid.Rows.Count)
        ' With no rows, nothing further happens: no Add column is created and no widths, captions
        ' or order are applied, so the grid shows its default column layout.
        If resultsgrid.Rows.Count <= 0 Then Exit Sub
        ' Because all columns were cleared above, chk can only exist here if the bound table
        ' itself has a column of that name. In that case no checkbox column is created, and the
        ' width and position below apply to that data column instead.
        If Not resultsgrid.Columns.Contains("chk") Then

            ' The column is unbound, so its ticks live only in the grid cells, not in temptable.
            ' The clearing at the top of the next call discards them.
            Dim checkBoxColumn As New DataGridViewCheckBoxColumn()
            resultsgrid.Columns.Add(checkBoxColumn)
            checkBoxColumn.HeaderText = "Add"
            ' The column is named only after it is added. Every Columns("chk") lookup below
            ' depends on this name matching the string in the Contains test.
            checkBoxColumn.Name = "chk"
        End If
        ' Setting DisplayIndex moves a column and shifts the others to make room. Because
        ' positions are handed out in ascending order from 0, each new assignment lands after all
        ' earlier ones and leaves them in place, so the grid ends up in exactly the order this
        ' code lists.
        resultsgrid.Columns("chk").DisplayIndex = 0
        resultsgrid.Columns("chk").Width = 35
        ' x is the next free screen position. Since chk took 0, Horse gets 1, RaceMeet 2 and
        ' DateTime 3, and each block advances x once after its own assignment.
        Dim x As Integer = 1
        ' Widths are fixed pixel values. A column whose HeaderText is not set here keeps the
        ' caption the grid gave it when the binding generated it.
        resultsgrid.Columns("Horse").Width = 90
        resultsgrid.Columns("Horse").DisplayIndex = x
        x += 1
        resultsgrid.Columns("RaceMeet").Width = 100
        resultsgrid.Columns("RaceMeet").HeaderText = "Race Meet"
        resultsgrid.Columns("RaceMeet").DisplayIndex = x
        x += 1
        resultsgrid.Columns("DateTime").Width = 120
        resultsgrid.Columns("DateTime").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Jockey").Width = 70
        resultsgrid.Columns("Jockey").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Trainer").Width = 70
        resultsgrid.Columns("Trainer").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Number").Width = 30
        ' HeaderText changes only the caption the user sees. Every lookup still goes by Name, so
        ' this column stays "Number" in code while showing "No.".
        resultsgrid.Columns("Number").HeaderText = "No."
        resultsgrid.Columns("Number").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Stall").Width = 30
        resultsgrid.Columns("Stall").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Age").Width = 30
        resultsgrid.Columns("Age").DisplayIndex = x
        x += 1
        resultsgrid.Columns("WeightLBs").Width = 55
        resultsgrid.Columns("WeightLBs").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Claiming").Width = 50
        resultsgrid.Columns("Claiming").DisplayIndex = x
        x += 1
        resultsgrid.Columns("DSLR").Width = 40
        resultsgrid.Columns("DSLR").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Sex").Width = 30
        resultsgrid.Columns("Sex").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Form").Width = 45
        resultsgrid.Columns("Form").DisplayIndex = x
        x += 1
        resultsgrid.Columns("C").Width = 25
        resultsgrid.Columns("C").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Di").Width = 25
        resultsgrid.Columns("Di").DisplayIndex = x
        x += 1
        resultsgrid.Columns("CD").Width = 25
        resultsgrid.Columns("CD").DisplayIndex = x
        x += 1
        resultsgrid.Columns("BF").Width = 25
        resultsgrid.Columns("BF").DisplayIndex = x
        x += 1
        ' The provisional-odds block takes positions 18 to 20. PriceD is shown as "Prov. Odds" but
        ' must still be addressed as PriceD.
        resultsgrid.Columns("PriceD").Width = 40
        resultsgrid.Columns("PriceD").DisplayIndex = x
        resultsgrid.Columns("PriceD").HeaderText = "Prov. Odds"
        x += 1
        resultsgrid.Columns("ProvRank").Width = 55
        resultsgrid.Columns("ProvRank").DisplayIndex = x
        resultsgrid.Columns("ProvRank").HeaderText = "Prov_Odds Rank"
        x += 1
        resultsgrid.Columns("POFF").Width = 40
        resultsgrid.Columns("POFF").DisplayIndex = x
        resultsgrid.Columns("POFF").HeaderText = "POFF"
        x += 1
        resultsgrid.Columns("RPR").Width = 30
        resultsgrid.Columns("RPR").DisplayIndex = x
        x += 1
        resultsgrid.Columns("OR").Width = 30
        resultsgrid.Columns("OR").DisplayIndex = x
        x += 1
        resultsgrid.Columns("TS").Width = 30
        resultsgrid.Columns("TS").DisplayIndex = x
        x += 1
        ' The Merlin-based columns are named inconsistently (MerlinR, MerlinRank, MRGap, MerlinRZ,
        ' MerlinO), although all are captioned with MR. Any code that reads them must use each
        ' exact Name, not the caption.
        resultsgrid.Columns("MerlinR").Width = 30
        resultsgrid.Columns("MerlinR").HeaderText = "MR"
        resultsgrid.Columns("MerlinR").DisplayIndex = x
        x += 1
        resultsgrid.Columns("MR2").Width = 30
        resultsgrid.Columns("MR2").HeaderText = "MR2"
        resultsgrid.Columns("MR2").DisplayIndex = x
        x += 1
        resultsgrid.Columns("RPRRank").Width = 40
        resultsgrid.Columns("RPRRank").DisplayIndex = x
        resultsgrid.Columns("RPRRank").HeaderText = "RPR Rank"
        x += 1
        resultsgrid.Columns("ORRank").Width = 40
        resultsgrid.Columns("ORRank").DisplayIndex = x
        resultsgrid.Columns("ORRank").HeaderText = "OR Rank"
        x += 1
        resultsgrid.Columns("TSRank").Width = 40
        resultsgrid.Columns("TSRank").DisplayIndex = x
        resultsgrid.Columns("TSRank").HeaderText = "TS Rank"
        x += 1
        resultsgrid.Columns("MerlinRank").Width = 40
        resultsgrid.Columns("MerlinRank").HeaderText = "MR Rank"
        resultsgrid.Columns("MerlinRank").DisplayIndex = x
        x += 1
        resultsgrid.Columns("MR2Rank").Width = 40
        resultsgrid.Columns("MR2Rank").HeaderText = "MR2 Rank"
        resultsgrid.Columns("MR2Rank").DisplayIndex = x
        x += 1
        resultsgrid.Columns("RPRGap").Width = 40
        resultsgrid.Columns("RPRGap").DisplayIndex = x
        resultsgrid.Columns("RPRGap").HeaderText = "RPR Gap"
        x += 1
        resultsgrid.Columns("ORGap").Width = 40
        resultsgrid.Columns("ORGap").DisplayIndex = x
        resultsgrid.Columns("ORGap").HeaderText = "OR Gap"
        x += 1
        resultsgrid.Columns("TSGap").Width = 40
        resultsgrid.Columns("TSGap").DisplayIndex = x
        resultsgrid.Columns("TSGap").HeaderText = "TS Gap"
        x += 1
        resultsgrid.Columns("MRGap").Width = 40
        resultsgrid.Columns("MRGap").HeaderText = "MR Gap"
        resultsgrid.Columns("MRGap").DisplayIndex = x
        x += 1
        resultsgrid.Columns("MR2Gap").Width = 40
        resultsgrid.Columns("MR2Gap").HeaderText = "MR2 Gap"
        resultsgrid.Columns("MR2Gap").DisplayIndex = x
        x += 1
        ' The five daily rank columns take positions 36 to 40. Their HeaderText is set to the same
        ' text as the Name, which pins the caption explicitly.
        resultsgrid.Columns("DailyMRRank").Width = 70
        resultsgrid.Columns("DailyMRRank").HeaderText = "DailyMRRank"
        resultsgrid.Columns("DailyMRRank").DisplayIndex = x
        x += 1
        resultsgrid.Columns("DailyMR2Rank").Width = 70
        resultsgrid.Columns("DailyMR2Rank").HeaderText = "DailyMR2Rank"
        resultsgrid.Columns("DailyMR2Rank").DisplayIndex = x
        x += 1

        resultsgrid.Columns("DailyRPRRank").Width = 70
        resultsgrid.Columns("DailyRPRRank").HeaderText = "DailyRPRRank"
        resultsgrid.Columns("DailyRPRRank").DisplayIndex = x
        x += 1
        resultsgrid.Columns("DailyORRank").Width = 70
        resultsgrid.Columns("DailyORRank").HeaderText = "DailyORRank"
        resultsgrid.Columns("DailyORRank").DisplayIndex = x
        x += 1
        resultsgrid.Columns("DailyTSRank").Width = 70
        resultsgrid.Columns("DailyTSRank").HeaderText = "DailyTSRank"
        resultsgrid.Columns("DailyTSRank").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Predicted").Width = 50
        resultsgrid.Columns("Predicted").DisplayIndex = x
        resultsgrid.Columns("Predicted").HeaderText = "Pred. Position"
        x += 1
        resultsgrid.Columns("Pred_Rank").Width = 50
        resultsgrid.Columns("Pred_Rank").DisplayIndex = x
        resultsgrid.Columns("Pred_Rank").HeaderText = "Pred. Rank"
        x += 1
        ' Z-test columns exist for RPR, OR, TS and MR only, at positions 43 to 46. There is no MR2
        ' counterpart, so the next block starts at 47.
        resultsgrid.Columns("RPRRZ").Width = 50
        resultsgrid.Columns("RPRRZ").DisplayIndex = x
        resultsgrid.Columns("RPRRZ").HeaderText = "RPR-Z-Test"
        x += 1
        resultsgrid.Columns("ORRZ").Width = 50
        resultsgrid.Columns("ORRZ").DisplayIndex = x
        resultsgrid.Columns("ORRZ").HeaderText = "OR-Z-Test"
        x += 1
        resultsgrid.Columns("TSRZ").Width = 50
        resultsgrid.Columns("TSRZ").DisplayIndex = x
        resultsgrid.Columns("TSRZ").HeaderText = "TS-Z-Test"
        x += 1
        resultsgrid.Columns("MerlinRZ").Width = 50
        resultsgrid.Columns("MerlinRZ").HeaderText = "MR-Z-Test"
        resultsgrid.Columns("MerlinRZ").DisplayIndex = x
        x += 1

        ' RaceRPR, RaceOR and RaceTS, at positions 47 to 49, get no HeaderText, so they show their
        ' generated captions.
        resultsgrid.Columns("RaceRPR").Width = 50
        resultsgrid.Columns("RaceRPR").DisplayIndex = x
        x += 1
        resultsgrid.Columns("RaceOR").Width = 50
        resultsgrid.Columns("RaceOR").DisplayIndex = x
        x += 1
        resultsgrid.Columns("RaceTS").Width = 50
        resultsgrid.Columns("RaceTS").DisplayIndex = x
        x += 1
        resultsgrid.Columns("MerlinO").Width = 40
        resultsgrid.Columns("MerlinO").HeaderText = "MR Odds"
        resultsgrid.Columns("MerlinO").DisplayIndex = x
        x += 1
        resultsgrid.Columns("MR2Odds").Width = 40
        resultsgrid.Columns("MR2Odds").HeaderText = "MR2 Odds"
        resultsgrid.Columns("MR2Odds").DisplayIndex = x
        x += 1
        ' P_1, P_2, P_3 and Tips take positions 52 to 55 at a narrow width of 30.
        resultsgrid.Columns("P_1").Width = 30
        resultsgrid.Columns("P_1").DisplayIndex = x
        x += 1
        resultsgrid.Columns("P_2").Width = 30
        resultsgrid.Columns("P_2").DisplayIndex = x
        x += 1
        resultsgrid.Columns("P_3").Width = 30
        resultsgrid.Columns("P_3").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Tips").Width = 30
        resultsgrid.Columns("Tips").DisplayIndex = x
        x += 1
        ' The six win and place ratio columns, for jockey, trainer and jockey-trainer, take
        ' positions 56 to 61, all at width 50.
        resultsgrid.Columns("J_WinRatio").Width = 50
        resultsgrid.Columns("J_WinRatio").DisplayIndex = x
        resultsgrid.Columns("J_WinRatio").HeaderText = "J_Win Ratio"
        x += 1
        resultsgrid.Columns("T_WinRatio").Width = 50
        resultsgrid.Columns("T_WinRatio").DisplayIndex = x
        resultsgrid.Columns("T_WinRatio").HeaderText = "T_Win Ratio"
        x += 1
        resultsgrid.Columns("JT_WinRatio").Width = 50
        resultsgrid.Columns("JT_WinRatio").DisplayIndex = x
        resultsgrid.Columns("JT_WinRatio").HeaderText = "JT_Win Ratio"
        x += 1
        resultsgrid.Columns("J_PlaceRatio").Width = 50
        resultsgrid.Columns("J_PlaceRatio").DisplayIndex = x
        resultsgrid.Columns("J_PlaceRatio").HeaderText = "J_Place Ratio"
        x += 1
        resultsgrid.Columns("T_PlaceRatio").Width = 50
        resultsgrid.Columns("T_PlaceRatio").DisplayIndex = x
        resultsgrid.Columns("T_PlaceRatio").HeaderText = "T_Place Ratio"
        x += 1
        resultsgrid.Columns("JT_PlaceRatio").Width = 50
        resultsgrid.Columns("JT_PlaceRatio").DisplayIndex = x
        resultsgrid.Columns("JT_PlaceRatio").HeaderText = "JT_Place Ratio"
        x += 1
        ' The last-six positional score columns take positions 62 to 65. The two rank columns get
        ' 80 pixels, ten more than the score columns, to fit their longer captions.
        resultsgrid.Columns("AVEPositionalScore_L6").Width = 70
        resultsgrid.Columns("AVEPositionalScore_L6").DisplayIndex = x
        resultsgrid.Columns("AVEPositionalScore_L6").HeaderText = "L6_AVE POS_SCORE"
        x += 1
        resultsgrid.Columns("AVEPositionalScore_L6_Rank").Width = 80
        resultsgrid.Columns("AVEPositionalScore_L6_Rank").DisplayIndex = x
        resultsgrid.Columns("AVEPositionalScore_L6_Rank").HeaderText = "L6_AVE POS_SC_Rank"
        x += 1
        resultsgrid.Columns("SUMPositionalScore_L6").Width = 70
        resultsgrid.Columns("SUMPositionalScore_L6").DisplayIndex = x
        resultsgrid.Columns("SUMPositionalScore_L6").HeaderText = "L6_SUM POS_SCORE"
        x += 1
        resultsgrid.Columns("SUMPositionalScore_L6_Rank").Width = 80
        resultsgrid.Columns("SUMPositionalScore_L6_Rank").DisplayIndex = x
        resultsgrid.Columns("SUMPositionalScore_L6_Rank").HeaderText = "L6_SUM POS_SC_Rank"
        x += 1
        ' The twelve period columns (H, J, T and JT over 14, 30 and 365 days) take positions 66 to
        ' 77. All are 45 pixels wide and show their names as captions.
        resultsgrid.Columns("H_14D").Width = 45
        resultsgrid.Columns("H_14D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("H_30D").Width = 45
        resultsgrid.Columns("H_30D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("H_365D").Width = 45
        resultsgrid.Columns("H_365D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("J_14D").Width = 45
        resultsgrid.Columns("J_14D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("J_30D").Width = 45
        resultsgrid.Columns("J_30D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("J_365D").Width = 45
        resultsgrid.Columns("J_365D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("T_14D").Width = 45
        resultsgrid.Columns("T_14D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("T_30D").Width = 45
        resultsgrid.Columns("T_30D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("T_365D").Width = 45
        resultsgrid.Columns("T_365D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("JT_14D").Width = 45
        resultsgrid.Columns("JT_14D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("JT_30D").Width = 45
        resultsgrid.Columns("JT_30D").DisplayIndex = x
        x += 1
        resultsgrid.Columns("JT_365D").Width = 45
        resultsgrid.Columns("JT_365D").DisplayIndex = x
        x += 1
        ' The race-detail block runs from RaceLength, shown as "Furlongs" at 78, to RaceName at
        ' 87. RaceName is the widest column at 180.
        resultsgrid.Columns("RaceLength").Width = 50
        resultsgrid.Columns("RaceLength").HeaderText = "Furlongs"
        resultsgrid.Columns("RaceLength").DisplayIndex = x
        x += 1
        resultsgrid.Columns("DistanceChange").Width = 65
        resultsgrid.Columns("DistanceChange").HeaderText = "Distance Change"
        resultsgrid.Columns("DistanceChange").DisplayIndex = x
        x += 1
        resultsgrid.Columns("RaceClass").Width = 35
        resultsgrid.Columns("RaceClass").HeaderText = "Race Class"
        resultsgrid.Columns("RaceClass").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Class_1").Width = 65
        resultsgrid.Columns("Class_1").HeaderText = "RaceClass 1_Race_Ago"
        resultsgrid.Columns("Class_1").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Class_2").Width = 65
        resultsgrid.Columns("Class_2").HeaderText = "RaceClass 2_Races_Ago"
        resultsgrid.Columns("Class_2").DisplayIndex = x
        x += 1
        resultsgrid.Columns("Class_3").Width = 65
        resultsgrid.Columns("Class_3").HeaderText = "RaceClass 3_Races_Ago"
        resultsgrid.Columns("Class_3").DisplayIndex = x
        x += 1
        resultsgrid.Columns("ClassChange").Width = 65
        resultsgrid.Columns("ClassChange").HeaderText = "Class Change"
        resultsgrid.Columns("ClassChange").DisplayIndex = x
        x += 1
        resultsgrid.Columns("RaceRunners").Width = 50
        resultsgrid.Columns("RaceRunners").HeaderText = "Race Runners"
        resultsgrid.Columns("RaceRunners").DisplayIndex = x
        x += 1
        resultsgrid.Columns("RaceGround").Width = 80
        resultsgrid.Columns("RaceGround").HeaderText = "Race Ground"
        resultsgrid.Columns("RaceGround").DisplayIndex = x
        x += 1
        resultsgrid.Columns("RaceName").Width = 180
        resultsgrid.Columns("RaceName").HeaderText = "Race Name"
        resultsgrid.Columns("RaceName").DisplayIndex = x
        x += 1
        ' daynumber and monthnumber close the list at positions 88 and 89, so 90 columns are
        ' placed in all, counting chk. DisplayIndex must be below the grid's column count, which
        ' holds whenever every named column exists. Any column not named here stays after position
        ' 89, keeping its relative order.
        resultsgrid.Columns("daynumber").Width = 55
        resultsgrid.Columns("daynumber").DisplayIndex = x
        resultsgrid.Columns("daynumber").HeaderText = "Day(1-7)"
        x += 1
        ' monthnumber is the last column placed, so x is not advanced after it. A column appended
        ' to this layout needs an x += 1 here first, or it would take position 89 and push
        ' monthnumber one place right.
        resultsgrid.Columns("monthnumber").Width = 60
        resultsgrid.Columns("monthnumber").DisplayIndex = x
        resultsgrid.Columns("monthnumber").HeaderText = "Month(1-12)"

    End Sub


End Class
