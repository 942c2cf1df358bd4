' Adds up the £1 win and place profit of each row of a results table. It shows the two totals and
' a strike percentage in labels, and passes the running win total to populategraph for charting.
' It then rebinds the resultsgridback grid to the default view of temptableback and applies a
' fixed column layout. The totals come from the DataTable passed in, but the grid reads the form
' field temptableback, so the caller decides whether the two hold the same rows. Errors in the
' totals and chart steps are absorbed, and a failed chart is hidden. The layout step needs every
' named column to exist and lets its errors reach the caller.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports ZedGraph
Imports System.IO.Directory
Imports System.Net.Mail
Imports System.Drawing.Drawing2D
Imports System.Data.SQLite
Partial Public Class hunter
    Inherits Form

    ''' <summary>
    ''' Runs three stages in order: it sums the temptable rows into label text and a list of points,
    ''' hands that list to populategraph, then rebuilds and arranges the grid columns. The stages
    ''' share only profitlist, so a failure in the first still leaves the grid step to run. Call it
    ''' after temptableback holds the rows to show, because the grid binds to that field and not to
    ''' the parameter.
    ''' </summary>
    Public Overridable Sub finaldisplayback(ByVal temptable As DataTable)
        ' Declared outside the first Try so the second Try can still chart whatever points were
        ' added before any failure. If row five throws, the graph gets the first four running
        ' totals.
        Dim profitlist As New List(Of Double)
        ' The empty Catch drops every exception from this block. A failing row leaves the three
        ' labels showing their old text, because those labels are only assigned after the loop
        ' ends.
        Try
            Dim profit As Double = 0
            Dim profitcum As Double = 0
            ' Running place total. It is shown in a label but never added to profitlist, so the
            ' graph plots win profit only.
            Dim profitcumPlace As Double = 0
            ' Counts rows whose win profit is strictly above zero. A row with exactly 0 is not a
            ' strike, but it still counts in the divisor below.
            Dim strikecount As Integer = 0
            Dim cou As Integer = 0
            ' Rows are visited in their current table order, so the shape of the cumulative curve
            ' depends on how the caller ordered temptable. The final totals do not.
            For cou = 0 To temptable.Rows.Count - 1

                ' Item returns an Object that is converted implicitly to Double. A DBNull or
                ' non-numeric cell throws here and jumps to the empty Catch.
                profit = temptable.Rows(cou).Item("£1_Profit")
                ' The running sum after each row becomes one graph point. For example, profits
                ' 2.5, -1, -1, 4 give points 2.5, 1.5, 0.5, 4.5.
                profitcum = profitcum + profit
                If profit > 0 Then
                    strikecount = strikecount + 1
                End If

                ' Read and converted the same way as the win column, so a bad value in either
                ' column ends the loop at that row.
                profitcumPlace = profitcumPlace + temptable.Rows(cou).Item("£1_Profit Place")
                ' Added after both column reads succeed. A row that fails on its place value adds
                ' no point, even though its win profit was already added to profitcum.
                profitlist.Add(profitcum)
            Next
            ' Math.Round to 2 places uses its default rounding to even on exact midpoints, and the
            ' Double is then turned into the Text string implicitly.
            winprofit.Text = Math.Round(profitcum, 2)
            placeprofitl.Text = Math.Round(profitcumPlace, 2)
            ' The VB / operator gives a Double even for integer operands, so the share is not cut
            ' short. With the four rows above, two are positive, so 100 / 4 * 2 = 50 and the label
            ' reads "50%".
            strike.Text = (Math.Round((((100 / temptable.Rows.Count) * strikecount)), 2)) & "%"
        Catch
        End Try


        ' The chart step is guarded on its own, so a graph failure does not stop the grid from
        ' being refreshed below.
        Try
            ' Copies the running totals into an array in row order, which is the form
            ' populategraph takes here.
            Dim array1() As Double = profitlist.ToArray
            populategraph(array1)
        Catch
            ' Hides the chart control when populategraph throws, so a half-built chart is not left
            ' on screen. Nothing in this method sets it visible again.
            zg2.Visible = False
        End Try
        ' Unbinding first and then clearing any remaining columns means the columns are generated
        ' again from the new view's schema. Without this, columns from an earlier binding could
        ' stay in the grid.
        resultsgridback.DataSource = Nothing
        If resultsgridback.Columns.Count > 0 Then
            resultsgridback.Columns.Clear()
        End If
        Dim dv As DataView
        ' Binds to the table's DefaultView, so any Sort or RowFilter already set on that view
        ' decides which rows the grid shows and in what order.
        dv = temptableback.DefaultView
        resultsgridback.DataSource = dv
        ' Taken after binding, so it shows the number of rows the grid holds, not the row count of
        ' temptable.
        countback.Text = resultsgridback.Rows.Count
        ' Layout is applied only when there are rows. An empty result leaves the generated columns
        ' in their default order, widths and headers.
        If resultsgridback.Rows.Count > 0 Then
            ' Columns are looked up by Name, which for generated columns matches the data column
            ' name. Each string here must match a column of temptableback exactly. A missing name
            ' gives Nothing, and the property access then throws a NullReferenceException that
            ' this method does not catch.
            resultsgridback.Columns("Horse").Width = 90
            resultsgridback.Columns("Horse").DisplayIndex = 0
            ' A frozen column stays in place during horizontal scrolling. Horse through £1_Profit
            ' Place take positions 0 to 7 and are all frozen, so FavRank at position 8 is the
            ' first column that scrolls.
            resultsgridback.Columns("Horse").Frozen = True
            ' A fresh counter for display positions, separate from the loop variable in the Try
            ' block above. Each block sets DisplayIndex to cou and then adds one. Positions are
            ' filled in rising order and the column being moved always sits at or after the
            ' target, so each move shifts only columns not yet placed. To insert a column, add a
            ' block at the wanted point, and every later column moves one step right.
            Dim cou As Integer = 1
            resultsgridback.Columns("DateTime").Width = 110
            resultsgridback.Columns("DateTime").DisplayIndex = cou
            resultsgridback.Columns("DateTime").Frozen = True
            cou = cou + 1
            resultsgridback.Columns("result").Width = 40
            resultsgridback.Columns("result").HeaderText = "Win Result"
            resultsgridback.Columns("result").DisplayIndex = cou
            resultsgridback.Columns("result").Frozen = True
            cou = cou + 1
            resultsgridback.Columns("win").Width = 45
            resultsgridback.Columns("win").HeaderText = "Win BSP"
            resultsgridback.Columns("win").DisplayIndex = cou
            resultsgridback.Columns("win").Frozen = True
            cou = cou + 1

            resultsgridback.Columns("result_place").Width = 40
            resultsgridback.Columns("result_place").HeaderText = "Place Result"
            resultsgridback.Columns("result_place").DisplayIndex = cou
            resultsgridback.Columns("result_place").Frozen = True
            cou = cou + 1
            resultsgridback.Columns("place").Width = 45
            resultsgridback.Columns("place").HeaderText = "Place BSP"
            resultsgridback.Columns("place").DisplayIndex = cou
            resultsgridback.Columns("place").Frozen = True
            cou = cou + 1
            resultsgridback.Columns("£1_Profit").Width = 60
            resultsgridback.Columns("£1_Profit").HeaderText = "£1 Profit"
            resultsgridback.Columns("£1_Profit").DisplayIndex = cou
            resultsgridback.Columns("£1_Profit").Frozen = True
            cou = cou + 1
            resultsgridback.Columns("£1_Profit Place").Width = 60
            resultsgridback.Columns("£1_Profit Place").HeaderText = "£1 Profit_Place"
            resultsgridback.Columns("£1_Profit Place").DisplayIndex = cou
            resultsgridback.Columns("£1_Profit Place").Frozen = True
            cou = cou + 1
            ' From here on no column is frozen, so all of these scroll. FavRank takes position 8.
            resultsgridback.Columns("FavRank").Width = 40
            resultsgridback.Columns("FavRank").HeaderText = "Fav Rank"
            resultsgridback.Columns("FavRank").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("Jockey").Width = 70
            resultsgridback.Columns("Jockey").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("Trainer").Width = 70
            resultsgridback.Columns("Trainer").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("Number").Width = 30
            resultsgridback.Columns("Number").HeaderText = "No."
            resultsgridback.Columns("Number").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("Stall").Width = 30
            resultsgridback.Columns("Stall").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("Age").Width = 30
            resultsgridback.Columns("Age").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("WeightLBs").Width = 55
            resultsgridback.Columns("WeightLBs").DisplayIndex = cou
            cou = cou + 1


            resultsgridback.Columns("Claiming").Width = 50
            resultsgridback.Columns("Claiming").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("DSLR").Width = 40
            resultsgridback.Columns("DSLR").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("Sex").Width = 30
            resultsgridback.Columns("Sex").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("Form").Width = 45
            resultsgridback.Columns("Form").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("C").Width = 25
            resultsgridback.Columns("C").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("Di").Width = 25
            resultsgridback.Columns("Di").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("CD").Width = 25
            resultsgridback.Columns("CD").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("BF").Width = 25
            resultsgridback.Columns("BF").DisplayIndex = cou
            cou = cou + 1
            ' HeaderText changes only the caption users see. Later code still finds the column by
            ' its Name, so a caption can be renamed freely, but the Name strings must not change.
            resultsgridback.Columns("PriceD").Width = 40
            resultsgridback.Columns("PriceD").DisplayIndex = cou
            resultsgridback.Columns("PriceD").HeaderText = "Prov. Odds"
            cou = cou + 1
            resultsgridback.Columns("ProvRank").Width = 55
            resultsgridback.Columns("ProvRank").DisplayIndex = cou
            resultsgridback.Columns("ProvRank").HeaderText = "Prov_Odds Rank"
            cou = cou + 1
            resultsgridback.Columns("POFF").Width = 40
            resultsgridback.Columns("POFF").DisplayIndex = cou
            resultsgridback.Columns("POFF").HeaderText = "POFF"
            cou = cou + 1
            resultsgridback.Columns("RPR").Width = 30
            resultsgridback.Columns("RPR").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("OR").Width = 30
            resultsgridback.Columns("OR").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("TS").Width = 30
            resultsgridback.Columns("TS").DisplayIndex = cou
            cou = cou + 1

            ' These two change only their caption and position. Their lookups use the data names
            ' as they stand.
            resultsgridback.Columns("MerlinR").Width = 30
            resultsgridback.Columns("MerlinR").HeaderText = "MR"
            resultsgridback.Columns("MerlinR").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("MR2").Width = 30
            resultsgridback.Columns("MR2").HeaderText = "MR2"
            resultsgridback.Columns("MR2").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("RPRRank").Width = 40
            resultsgridback.Columns("RPRRank").DisplayIndex = cou
            resultsgridback.Columns("RPRRank").HeaderText = "RPR Rank"
            cou = cou + 1
            resultsgridback.Columns("ORRank").Width = 40
            resultsgridback.Columns("ORRank").DisplayIndex = cou
            resultsgridback.Columns("ORRank").HeaderText = "OS Rank"
            cou = cou + 1
            resultsgridback.Columns("TSRank").Width = 40
            resultsgridback.Columns("TSRank").DisplayIndex = cou
            resultsgridback.Columns("TSRank").HeaderText = "TS Rank"
            cou = cou + 1

            resultsgridback.Columns("MerlinRank").Width = 40
            resultsgridback.Columns("MerlinRank").HeaderText = "MR Rank"
            resultsgridback.Columns("MerlinRank").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("MR2Rank").Width = 40
            resultsgridback.Columns("MR2Rank").HeaderText = "MR2 Rank"
            resultsgridback.Columns("MR2Rank").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("RPRGap").Width = 40
            resultsgridback.Columns("RPRGap").DisplayIndex = cou
            resultsgridback.Columns("RPRGap").HeaderText = "RPR Gap"
            cou = cou + 1
            resultsgridback.Columns("ORGap").Width = 40
            resultsgridback.Columns("ORGap").DisplayIndex = cou
            resultsgridback.Columns("ORGap").HeaderText = "OR Gap"
            cou = cou + 1
            resultsgridback.Columns("TSGap").Width = 40
            resultsgridback.Columns("TSGap").DisplayIndex = cou
            resultsgridback.Columns("TSGap").HeaderText = "TS Gap"
            cou = cou + 1
            resultsgridback.Columns("MRGap").Width = 40
            resultsgridback.Columns("MRGap").HeaderText = "MR Gap"
            resultsgridback.Columns("MRGap").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("MR2Gap").Width = 40
            resultsgridback.Columns("MR2Gap").HeaderText = "MR2 Gap"
            resultsgridback.Columns("MR2Gap").DisplayIndex = cou
            cou = cou + 1

            ' Widened to 70 because the header repeats the full data name.
            resultsgridback.Columns("DailyMRRank").Width = 70
            resultsgridback.Columns("DailyMRRank").HeaderText = "DailyMRRank"
            resultsgridback.Columns("DailyMRRank").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("DailyMR2Rank").Width = 70
            resultsgridback.Columns("DailyMR2Rank").HeaderText = "DailyMR2Rank"
            resultsgridback.Columns("DailyMR2Rank").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("DailyRPRRank").Width = 70
            resultsgridback.Columns("DailyRPRRank").HeaderText = "DailyRPRRank"
            resultsgridback.Columns("DailyRPRRank").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("DailyORRank").Width = 70
            resultsgridback.Columns("DailyORRank").HeaderText = "DailyORRank"
            resultsgridback.Columns("DailyORRank").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("DailyTSRank").Width = 70
            resultsgridback.Columns("DailyTSRank").HeaderText = "DailyTSRank"
            resultsgridback.Columns("DailyTSRank").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("Predicted").Width = 50
            resultsgridback.Columns("Predicted").DisplayIndex = cou
            resultsgridback.Columns("Predicted").HeaderText = "Pred. Position"
            cou = cou + 1
            resultsgridback.Columns("Pred_Rank").Width = 50
            resultsgridback.Columns("Pred_Rank").DisplayIndex = cou
            resultsgridback.Columns("Pred_Rank").HeaderText = "Pred. Rank"
            cou = cou + 1

            ' These four blocks give Z-test captions to the columns; the first three sit at
            ' positions 48 to 50 in the counter order.
            resultsgridback.Columns("RPRRZ").Width = 50
            resultsgridback.Columns("RPRRZ").DisplayIndex = cou
            resultsgridback.Columns("RPRRZ").HeaderText = "RPR-Z-Test"
            cou = cou + 1
            resultsgridback.Columns("ORRZ").Width = 50
            resultsgridback.Columns("ORRZ").DisplayIndex = cou
            resultsgridback.Columns("ORRZ").HeaderText = "OR-Z-Test"
            cou = cou + 1
            resultsgridback.Columns("TSRZ").Width = 50
            resultsgridback.Columns("TSRZ").DisplayIndex = cou
            resultsgridback.Columns("TSRZ").HeaderText = "TS-Z-Test"
            cou = cou + 1

            resultsgridback.Columns("MerlinRZ").Width = 50
            resultsgridback.Columns("MerlinRZ").HeaderText = "MR-Z-Test"
            resultsgridback.Columns("MerlinRZ").DisplayIndex = cou
            cou = cou + 1

            ' Columns with no HeaderText set keep the data column name as their caption.
            resultsgridback.Columns("RaceRPR").Width = 50
            resultsgridback.Columns("RaceRPR").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("RaceOR").Width = 50
            resultsgridback.Columns("RaceOR").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("RaceTS").Width = 50
            resultsgridback.Columns("RaceTS").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("MerlinO").Width = 40
            resultsgridback.Columns("MerlinO").HeaderText = "MR Odds"
            resultsgridback.Columns("MerlinO").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("MR2Odds").Width = 40
            resultsgridback.Columns("MR2Odds").HeaderText = "MR2 Odds"
            resultsgridback.Columns("MR2Odds").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("P_1").Width = 30
            resultsgridback.Columns("P_1").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("P_2").Width = 30
            resultsgridback.Columns("P_2").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("P_3").Width = 30
            resultsgridback.Columns("P_3").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("Tips").Width = 30
            resultsgridback.Columns("Tips").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("J_WinRatio").Width = 50
            resultsgridback.Columns("J_WinRatio").DisplayIndex = cou
            resultsgridback.Columns("J_WinRatio").HeaderText = "J_Win Ratio"
            cou = cou + 1
            resultsgridback.Columns("T_WinRatio").Width = 50
            resultsgridback.Columns("T_WinRatio").DisplayIndex = cou
            resultsgridback.Columns("T_WinRatio").HeaderText = "T_Win Ratio"
            cou = cou + 1
            resultsgridback.Columns("JT_WinRatio").Width = 50
            resultsgridback.Columns("JT_WinRatio").DisplayIndex = cou
            resultsgridback.Columns("JT_WinRatio").HeaderText = "JT_Win Ratio"
            cou = cou + 1

            resultsgridback.Columns("J_PlaceRatio").Width = 50
            resultsgridback.Columns("J_PlaceRatio").DisplayIndex = cou
            resultsgridback.Columns("J_PlaceRatio").HeaderText = "J_Place Ratio"
            cou = cou + 1
            resultsgridback.Columns("T_PlaceRatio").Width = 50
            resultsgridback.Columns("T_PlaceRatio").DisplayIndex = cou
            resultsgridback.Columns("T_PlaceRatio").HeaderText = "T_Place Ratio"
            cou = cou + 1
            resultsgridback.Columns("JT_PlaceRatio").Width = 50
            resultsgridback.Columns("JT_PlaceRatio").DisplayIndex = cou
            resultsgridback.Columns("JT_PlaceRatio").HeaderText = "JT_Place Ratio"
            cou = cou + 1
            ' The four positional score columns are wider (70 and 80) so their longer captions
            ' fit, and they take positions 67 to 70.
            resultsgridback.Columns("AVEPositionalScore_L6").Width = 70
            resultsgridback.Columns("AVEPositionalScore_L6").DisplayIndex = cou
            resultsgridback.Columns("AVEPositionalScore_L6").HeaderText = "L6_AVE POS_SCORE"
            cou = cou + 1
            resultsgridback.Columns("AVEPositionalScore_L6_Rank").Width = 80
            resultsgridback.Columns("AVEPositionalScore_L6_Rank").DisplayIndex = cou
            resultsgridback.Columns("AVEPositionalScore_L6_Rank").HeaderText = "L6_AVE POS_SC_Rank"
            cou = cou + 1
            resultsgridback.Columns("SUMPositionalScore_L6").Width = 70
            resultsgridback.Columns("SUMPositionalScore_L6").DisplayIndex = cou
            resultsgridback.Columns("SUMPositionalScore_L6").HeaderText = "L6_SUM POS_SCORE"
            cou = cou + 1
            resultsgridback.Columns("SUMPositionalScore_L6_Rank").Width = 80
            resultsgridback.Columns("SUMPositionalScore_L6_Rank").DisplayIndex = cou
            resultsgridback.Columns("SUMPositionalScore_L6_Rank").HeaderText = "L6_SUM POS_SC_Rank"

            cou = cou + 1

            ' The twelve columns with 14, 30 and 365 day names are placed as four groups of three,
            ' in the order H, J, T, JT, covering positions 71 to 82.
            resultsgridback.Columns("H_14D").Width = 45
            resultsgridback.Columns("H_14D").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("H_30D").Width = 45
            resultsgridback.Columns("H_30D").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("H_365D").Width = 45
            resultsgridback.Columns("H_365D").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("J_14D").Width = 45
            resultsgridback.Columns("J_14D").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("J_30D").Width = 45
            resultsgridback.Columns("J_30D").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("J_365D").Width = 45
            resultsgridback.Columns("J_365D").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("T_14D").Width = 45
            resultsgridback.Columns("T_14D").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("T_30D").Width = 45
            resultsgridback.Columns("T_30D").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("T_365D").Width = 45
            resultsgridback.Columns("T_365D").DisplayIndex = cou
            cou = cou + 1

            resultsgridback.Columns("JT_14D").Width = 45
            resultsgridback.Columns("JT_14D").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("JT_30D").Width = 45
            resultsgridback.Columns("JT_30D").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("JT_365D").Width = 45
            resultsgridback.Columns("JT_365D").DisplayIndex = cou
            cou = cou + 1
            ' Width, caption and position only. The furlong values are shown as stored.
            resultsgridback.Columns("RaceLength").Width = 50
            resultsgridback.Columns("RaceLength").HeaderText = "Furlongs"
            resultsgridback.Columns("RaceLength").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("DistanceChange").Width = 65
            resultsgridback.Columns("DistanceChange").HeaderText = "Distance Change"
            resultsgridback.Columns("DistanceChange").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("RaceClass").Width = 35
            resultsgridback.Columns("RaceClass").HeaderText = "Race Class"
            resultsgridback.Columns("RaceClass").DisplayIndex = cou
            cou = cou + 1
            ' The three earlier race class columns sit together at 86 to 88, just before
            ' ClassChange at 89.
            resultsgridback.Columns("Class_1").Width = 65
            resultsgridback.Columns("Class_1").HeaderText = "RaceClass 1_Race_Ago"
            resultsgridback.Columns("Class_1").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("Class_2").Width = 65
            resultsgridback.Columns("Class_2").HeaderText = "RaceClass 2_Races_Ago"
            resultsgridback.Columns("Class_2").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("Class_3").Width = 65
            resultsgridback.Columns("Class_3").HeaderText = "RaceClass 3_Races_Ago"
            resultsgridback.Columns("Class_3").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("ClassChange").Width = 65
            resultsgridback.Columns("ClassChange").HeaderText = "Class Change"
            resultsgridback.Columns("ClassChange").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("RaceRunners").Width = 50
            resultsgridback.Columns("RaceRunners").HeaderText = "Race Runners"
            resultsgridback.Columns("RaceRunners").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("RaceGround").Width = 80
            resultsgridback.Columns("RaceGround").HeaderText = "Race Ground"
            resultsgridback.Columns("RaceGround").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("RaceName").Width = 180
            resultsgridback.Columns("RaceName").HeaderText = "Race Name"
            resultsgridback.Columns("RaceName").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("RaceMeet").Width = 100
            resultsgridback.Columns("RaceMeet").HeaderText = "Race Meet"
            resultsgridback.Columns("RaceMeet").DisplayIndex = cou
            cou = cou + 1
            resultsgridback.Columns("daynumber").Width = 55
            resultsgridback.Columns("daynumber").DisplayIndex = cou
            resultsgridback.Columns("daynumber").HeaderText = "Day(1-7)"
            cou = cou + 1
            ' monthnumber takes the last assigned position, 95, so 96 columns are placed. Any
            ' other columns in the view stay after them, from position 96 onward.
            resultsgridback.Columns("monthnumber").Width = 60
            resultsgridback.Columns("monthnumber").DisplayIndex = cou
            resultsgridback.Columns("monthnumber").HeaderText = "Month(1-12)"
        End If
    End Sub
End Class
