' Turns a table of backing results into on-screen figures. finaldisplaybackabbrev totals win and
' place profit per £1 stake, works out the strike rate, and passes the running win total to
' populategraph for a small profit curve. It then rebinds the results grid, freezing a fixed set
' of leading columns and hiding the detail columns. updateschema stands apart: it returns a copy
' of a table whose known numeric columns are retyped, so later sorting and filtering compare
' numbers rather than text. populategraph rebuilds the ZedGraph control zg2 from scratch on each
' call, clearing its curves first, so it can be called repeatedly.
Imports ZedGraph

Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports Microsoft.AspNet.SignalR.Client
Imports System.Data.SQLite
Imports System.Net.Mail
Imports DevComponents.DotNetBar
Imports BettingAssistantBetdaqCom
Imports BettingAssistantCom

Imports System.IO.File
Imports OfficeOpenXml
Imports DevComponents.DotNetBar.Controls

Partial Public Class hunter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the back-results labels, graph and grid. The labels and curve come from the temptable
    ''' parameter, while the grid binds the form's temptableback, so they agree only when both hold
    ''' the same rows. Both profit columns must exist and hold numbers. A missing column or a DBNull
    ''' raises inside the first Try, which is swallowed, and none of the three labels is then
    ''' updated.
    ''' </summary>
    Sub finaldisplaybackabbrev(temptable As DataTable)

        ' Holds the running win total after each row, in row order. If the loop fails it keeps the
        ' totals up to the last row read, and that partial curve is still drawn below.
        Dim values As New List(Of Double)

        Try
            Dim Profit As Double = 0
            Dim TotalProfit As Double = 0
            Dim TotalProfitPlace As Double = 0
            Dim countWin As Integer = 0

            Dim i As Integer = 0

            ' Win profit is summed and counted, place profit only summed. For example, win profits
            ' 2.5, -1, -1 give running totals 2.5, 1.5, 0.5 in values and a countWin of 1.
            For i = 0 To temptable.Rows.Count - 1
                Profit = temptable.Rows(i).Item("£1_Profit")
                TotalProfit += Profit
                ' A row counts as a winner only when its win profit is strictly positive, so a
                ' zero profit counts against the strike rate.
                If Profit > 0 Then
                    countWin += 1
                End If
                ' Place profit is totalled alongside but never added to values, so the curve shows
                ' win profit only.
                TotalProfitPlace += temptable.Rows(i).Item("£1_Profit Place")
                values.Add(TotalProfit)
            Next

            winprofit.Text = Math.Round(TotalProfit, 2)
            placeprofitl.Text = Math.Round(TotalProfitPlace, 2)

            ' Gives the percentage of rows with positive win profit. One winner from three rows
            ' gives 100 / 3 * 1 = 33.33%.
            strike.Text = Math.Round((100 / temptable.Rows.Count * countWin), 2) & "%"

        Catch

        End Try

        ' values.ToArray is never Nothing, so populategraph always takes its plotting branch from
        ' here. Any failure while drawing hides the graph rather than leaving the previous curve
        ' on show.
        Try


            populategraph(values.ToArray)
        Catch
            zg2.Visible = False
        End Try


        ' Unbinding and clearing the columns makes the grid regenerate its columns from the new
        ' view's schema, so columns from an earlier binding do not linger.
        resultsgridback.DataSource = Nothing

        If resultsgridback.Columns.Count > 0 Then
            resultsgridback.Columns.Clear()
        End If




        Dim dv As DataView


        ' Binding through DefaultView means header-click sorting and any RowFilter act on that
        ' shared view. Other code reading temptableback.DefaultView therefore sees the same order
        ' and filter.
        dv = temptableback.DefaultView

        resultsgridback.DataSource = dv

        countback.Text = resultsgridback.Rows.Count


        ' Layout runs only when there are rows. Every column named below must exist in the bound
        ' table: a missing name returns Nothing and the property set throws, with no Try around it
        ' here.
        If resultsgridback.Rows.Count > 0 Then
            ' The nine leading columns get display positions 0 to 8 and are frozen. Horizontal
            ' scrolling then keeps horse, meeting, results, prices and profits in view.
            resultsgridback.Columns("Horse").Width = 120
            resultsgridback.Columns("Horse").DisplayIndex = 0
            resultsgridback.Columns("Horse").Frozen = True

            resultsgridback.Columns("DateTime").Width = 120
            resultsgridback.Columns("DateTime").DisplayIndex = 1
            resultsgridback.Columns("DateTime").Frozen = True

            resultsgridback.Columns("RaceMeet").Width = 120
            resultsgridback.Columns("RaceMeet").HeaderText = "Race Meet"
            resultsgridback.Columns("RaceMeet").DisplayIndex = 2
            resultsgridback.Columns("RaceMeet").Frozen = True

            resultsgridback.Columns("result").Width = 100
            resultsgridback.Columns("result").HeaderText = "Win Result"
            resultsgridback.Columns("result").DisplayIndex = 3
            resultsgridback.Columns("result").Frozen = True

            resultsgridback.Columns("win").Width = 100
            resultsgridback.Columns("win").HeaderText = "Win BSP"
            resultsgridback.Columns("win").DisplayIndex = 4
            resultsgridback.Columns("win").Frozen = True

            resultsgridback.Columns("result_place").Width = 100
            resultsgridback.Columns("result_place").HeaderText = "Place Result"
            resultsgridback.Columns("result_place").DisplayIndex = 5
            resultsgridback.Columns("result_place").Frozen = True

            resultsgridback.Columns("place").Width = 100
            resultsgridback.Columns("place").HeaderText = "Place BSP"
            resultsgridback.Columns("place").DisplayIndex = 6
            resultsgridback.Columns("place").Frozen = True

            resultsgridback.Columns("£1_Profit").Width = 100
            resultsgridback.Columns("£1_Profit").HeaderText = "£1 Profit"

            resultsgridback.Columns("£1_Profit").DisplayIndex = 7
            resultsgridback.Columns("£1_Profit").Frozen = True

            resultsgridback.Columns("£1_Profit Place").Width = 100
            resultsgridback.Columns("£1_Profit Place").HeaderText = "£1 Profit_Place"
            resultsgridback.Columns("£1_Profit Place").DisplayIndex = 8
            resultsgridback.Columns("£1_Profit Place").Frozen = True

            ' The remaining columns stay in the bound data but are hidden from the grid.
            resultsgridback.Columns("Jockey").Visible = False

            resultsgridback.Columns("Trainer").Visible = False


            resultsgridback.Columns("Age").Visible = False


            resultsgridback.Columns("RaceRunners").Visible = False


            resultsgridback.Columns("RaceLength").Visible = False


            resultsgridback.Columns("RaceClass").Visible = False


            resultsgridback.Columns("FavRank").Visible = False


            resultsgridback.Columns("RPR").Visible = False


            resultsgridback.Columns("OR").Visible = False


            resultsgridback.Columns("TS").Visible = False


            resultsgridback.Columns("MerlinR").Visible = False


            resultsgridback.Columns("MR2").Visible = False

            resultsgridback.Columns("SUMPositionalScore_L6_Rank").Visible = False
            resultsgridback.Columns("AVEPositionalScore_L6_Rank").Visible = False


            resultsgridback.Columns("Pred_Rank").Visible = False


            resultsgridback.Columns("ProvRank").Visible = False


            resultsgridback.Columns("RaceName").Visible = False


            resultsgridback.Columns("RPRRank").Visible = False


            resultsgridback.Columns("ORRank").Visible = False


            resultsgridback.Columns("TSRank").Visible = False


            resultsgridback.Columns("MerlinRank").Visible = False


            resultsgridback.Columns("MR2Rank").Visible = False

            resultsgridback.Columns("Tips").Visible = False


        End If


    End Sub
    ''' <summary>
    ''' Returns a retyped copy of temptable and leaves the source table unchanged. Clone copies the
    ''' columns and constraints but no rows. A column's DataType can only be changed while the table
    ''' holds no data, which is why types are set on the empty clone and the rows copied in
    ''' afterwards. Columns not listed here keep their source type.
    ''' </summary>
    Function updateschema(temptable As DataTable) As DataTable

        Dim dta As DataTable = temptable.Clone

        ' Each column is retyped only if present, so the method accepts tables carrying any subset
        ' of these columns.
        If dta.Columns.Contains("win") Then

            dta.Columns("win").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("place") Then

            dta.Columns("place").DataType = GetType(Double)

        End If

        ' Numeric types change ordering in a sorted view. As numbers 9 sorts before 10, while as
        ' strings "10" sorts before "9".
        If dta.Columns.Contains("FavRank") Then

            dta.Columns("FavRank").DataType = GetType(Integer)

        End If


        If dta.Columns.Contains("Number") Then

            dta.Columns("Number").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("Stall") Then

            dta.Columns("Stall").DataType = GetType(Integer)

        End If


        If dta.Columns.Contains("Age") Then

            dta.Columns("Age").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("WeightLBs") Then

            dta.Columns("WeightLBs").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("Claiming") Then

            dta.Columns("Claiming").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("DSLR") Then

            dta.Columns("DSLR").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("PriceD") Then

            dta.Columns("PriceD").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("ProvRank") Then

            dta.Columns("ProvRank").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("RPR") Then

            dta.Columns("RPR").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("OR") Then

            dta.Columns("OR").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("TS") Then

            dta.Columns("TS").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("RaceRPR") Then

            dta.Columns("RaceRPR").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("RaceOR") Then

            dta.Columns("RaceOR").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("RaceTS") Then

            dta.Columns("RaceTS").DataType = GetType(Double)

        End If


        If dta.Columns.Contains("MerlinRank") Then

            dta.Columns("MerlinRank").DataType = GetType(Integer)

        End If


        If dta.Columns.Contains("MR2Rank") Then

            dta.Columns("MR2Rank").DataType = GetType(Integer)

        End If


        'RPRRank

        If dta.Columns.Contains("RPRRank") Then

            dta.Columns("RPRRank").DataType = GetType(Integer)

        End If
        'ORRank

        If dta.Columns.Contains("ORRank") Then

            dta.Columns("ORRank").DataType = GetType(Integer)

        End If

        'TSRank

        If dta.Columns.Contains("TSRank") Then

            dta.Columns("TSRank").DataType = GetType(Integer)

        End If


        If dta.Columns.Contains("MerlinR") Then

            dta.Columns("MerlinR").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("MR2") Then

            dta.Columns("MR2").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("RPRGap") Then

            dta.Columns("RPRGap").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("ORGap") Then

            dta.Columns("ORGap").DataType = GetType(Integer)

        End If


        If dta.Columns.Contains("TSGap") Then

            dta.Columns("TSGap").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("MRGap") Then

            dta.Columns("MRGap").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("MR2Gap") Then

            dta.Columns("MR2Gap").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("MerlinO") Then

            dta.Columns("MerlinO").DataType = GetType(Double)

        End If


        If dta.Columns.Contains("MR2Odds") Then

            dta.Columns("MR2Odds").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("Tips") Then

            dta.Columns("Tips").DataType = GetType(Integer)

        End If


        If dta.Columns.Contains("RaceLength") Then

            dta.Columns("RaceLength").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("DistanceChange") Then

            dta.Columns("DistanceChange").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("RaceRunners") Then

            dta.Columns("RaceRunners").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("AVEPositionalScore_L6") Then

            dta.Columns("AVEPositionalScore_L6").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("SUMPositionalScore_L6") Then

            dta.Columns("SUMPositionalScore_L6").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("AVEPositionalScore_L6_Rank") Then

            dta.Columns("AVEPositionalScore_L6_Rank").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("SUMPositionalScore_L6_Rank") Then

            dta.Columns("SUMPositionalScore_L6_Rank").DataType = GetType(Integer)

        End If


        If dta.Columns.Contains("H_14D") Then

            dta.Columns("H_14D").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("H_30D") Then

            dta.Columns("H_30D").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("H_365D") Then

            dta.Columns("H_365D").DataType = GetType(Integer)

        End If



        If dta.Columns.Contains("J_14D") Then

            dta.Columns("J_14D").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("J_30D") Then

            dta.Columns("J_30D").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("J_365D") Then

            dta.Columns("J_365D").DataType = GetType(Integer)

        End If



        If dta.Columns.Contains("T_14D") Then

            dta.Columns("T_14D").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("T_30D") Then

            dta.Columns("T_30D").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("T_365D") Then

            dta.Columns("T_365D").DataType = GetType(Integer)

        End If


        If dta.Columns.Contains("JT_14D") Then

            dta.Columns("JT_14D").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("JT_30D") Then

            dta.Columns("JT_30D").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("JT_365D") Then

            dta.Columns("JT_365D").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("J_WinRatio") Then

            dta.Columns("J_WinRatio").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("T_WinRatio") Then

            dta.Columns("T_WinRatio").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("JT_WinRatio") Then

            dta.Columns("JT_WinRatio").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("J_PlaceRatio") Then

            dta.Columns("J_PlaceRatio").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("T_PlaceRatio") Then

            dta.Columns("T_PlaceRatio").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("JT_PlaceRatio") Then

            dta.Columns("JT_PlaceRatio").DataType = GetType(Double)

        End If


        If dta.Columns.Contains("Class_1") Then

            dta.Columns("Class_1").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("Class_2") Then

            dta.Columns("Class_2").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("Class_3") Then

            dta.Columns("Class_3").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("ClassChange") Then

            dta.Columns("ClassChange").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("P_1") Then

            dta.Columns("P_1").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("P_2") Then

            dta.Columns("P_2").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("P_3") Then

            dta.Columns("P_3").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("Predicted") Then

            dta.Columns("Predicted").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("Pred_Rank") Then

            dta.Columns("Pred_Rank").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("MerlinRZ") Then

            dta.Columns("MerlinRZ").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("MR2RZ") Then

            dta.Columns("MR2RZ").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("RPRRZ") Then

            dta.Columns("RPRRZ").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("ORRZ") Then

            dta.Columns("ORRZ").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("TSRZ") Then

            dta.Columns("TSRZ").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("daynumber") Then

            dta.Columns("daynumber").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("monthnumber") Then

            dta.Columns("monthnumber").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("POFF") Then

            dta.Columns("POFF").DataType = GetType(Double)

        End If

        If dta.Columns.Contains("DailyMRRank") Then

            dta.Columns("DailyMRRank").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("DailyMR2Rank") Then

            dta.Columns("DailyMR2Rank").DataType = GetType(Integer)

        End If

        If dta.Columns.Contains("DailyRPRRank") Then

            dta.Columns("DailyRPRRank").DataType = GetType(Integer)

        End If


        If dta.Columns.Contains("DailyORRank") Then

            dta.Columns("DailyORRank").DataType = GetType(Integer)

        End If


        If dta.Columns.Contains("DailyTSRank") Then

            dta.Columns("DailyTSRank").DataType = GetType(Integer)

        End If
        ' ImportRow copies each row, converting its values to the clone's column types and keeping
        ' the row's state. A value that cannot be converted to its new type raises an exception
        ' that nothing in this method catches.
        Dim r As DataRow

        For Each r In temptable.Rows

            dta.ImportRow(r)

        Next

        Return dta

    End Function


    ''' <summary>
    ''' Redraws the small profit curve in zg2. Nothing clears and hides the graph; any array, even
    ''' an empty one, is plotted and the control shown. Both branches apply the same styling, hiding
    ''' titles, axes, grid, legend and borders, so only the lines themselves appear.
    ''' </summary>
    Sub populategraph(ByVal data() As Double)

        If data Is Nothing Then


            ' Curves are cleared first so that repeated calls do not stack old lines under the new
            ' ones.
            zg2.GraphPane.CurveList.Clear()
            Dim mypane2 As GraphPane = zg2.GraphPane


            mypane2.Title.IsVisible = False
            mypane2.XAxis.MajorGrid.IsVisible = False
            mypane2.XAxis.Title.IsVisible = False
            mypane2.YAxis.Title.IsVisible = False

            mypane2.XAxis.IsVisible = False
            mypane2.YAxis.IsVisible = False

            mypane2.Title.IsVisible = False
            mypane2.Legend.IsVisible = False

            mypane2.Margin.All = 5
            mypane2.Margin.Bottom = 10
            mypane2.Margin.Right = 10

            mypane2.Border.IsVisible = False
            mypane2.Chart.Border.IsVisible = False
            ' Shows a tooltip with a point's value when the mouse hovers over it.
            zg2.IsShowPointValues = True
            ' AxisChange recomputes the scales from the current curves and Invalidate repaints,
            ' even though the control is hidden straight after.
            zg2.AxisChange()
            zg2.Invalidate()
            zg2.Visible = False

        Else

            zg2.GraphPane.CurveList.Clear()
            Dim mypane2 As GraphPane = zg2.GraphPane

            Dim g As New PointPairList

            Dim x2, y2 As Double

            Dim myLineItem2 As LineItem

            ' Point 0 is pinned at (0,0) and point i takes the total after bet i. For
            ' example, data {1, -1, 3} plots (0,0), (1,1), (2,0), (3,3).
            For i As Integer = 0 To UBound(data) + 1

                If i = 0 Then

                    x2 = 0
                    y2 = 0

                Else

                    x2 = i

                    y2 = data(i - 1)


                End If

                g.Add(x2, y2)

            Next

            ' Symbols are switched off so only the line shows, and the empty label gives the curve
            ' no legend text.
            myLineItem2 = mypane2.AddCurve("", g, Color.Black, SymbolType.Plus)
            myLineItem2.Symbol.IsVisible = False

            Dim z As New PointPairList

            z.Add(0, 0)
            ' This dashed line marks break-even across the same x range as the profit curve. For a
            ' zero-length array it runs from 0 to 0.
            z.Add(UBound(data) + 1, 0)

            Dim myZero As LineItem = mypane2.AddCurve("", z, Color.SteelBlue, SymbolType.Default)

            myZero.Line.Style = DashStyle.Dash
            myZero.Symbol.IsVisible = False

            mypane2.Title.IsVisible = False
            mypane2.XAxis.MajorGrid.IsVisible = False
            mypane2.XAxis.Title.IsVisible = False
            mypane2.YAxis.Title.IsVisible = False

            mypane2.XAxis.IsVisible = False
            mypane2.YAxis.IsVisible = False

            mypane2.Title.IsVisible = False
            mypane2.Legend.IsVisible = False

            mypane2.Margin.All = 5
            mypane2.Margin.Bottom = 10
            mypane2.Margin.Right = 10

            mypane2.Border.IsVisible = False
            mypane2.Chart.Border.IsVisible = False

            ' Fixing the X minimum and maximum turns off auto-scaling on that axis, so the curve
            ' spans the full width from point 0 to the last bet. The Y axis stays automatic, and
            ' AxisChange fits it to both curves, so the zero line is always within range. For
            ' example, totals 1, 0, 3 give a Y range covering 0 to 3.
            zg2.GraphPane.XAxis.Scale.Max = UBound(data) + 1
            zg2.GraphPane.XAxis.Scale.Min = 0

            zg2.GraphPane.XAxis.Scale.Max = UBound(data) + 1
            zg2.IsShowPointValues = True
            zg2.AxisChange()
            zg2.Invalidate()
            ' The control is shown again here because a Nothing call or an earlier drawing failure
            ' in finaldisplaybackabbrev may have hidden it.
            zg2.Visible = True

        End If

    End Sub


End Class
