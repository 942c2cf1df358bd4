' Rebuilds the betting history grid, its summary totals and two profit graphs for the selected
' profile, date range and system filters. updaterec reads matching rows from the archive database
' and then from the live database into one table, and trims it to the newest 20,000 rows. It
' copies those rows into historytable, then makes a second pass over historytable to work out each
' bet's profit and running totals, both at the real stake and per unit stake. That pass fills the
' fields cumulativearray and cumulativearray2, which showgraph then reads to draw zg1 and zg2, so
' showgraph must run after them. The summary labels come from counters gathered in the same pass.
Imports System.Data.SQLite
Imports System.Math
Imports ZedGraph

Partial Public Class history
    Inherits System.Windows.Forms.Form

    Public Sub updaterec()
        ' The bar starts at zero on each call and is stepped by one as each stage of the method
        ' finishes.
        ProgressBarX1.Maximum = 4
        ProgressBarX1.Minimum = 0
        ProgressBarX1.Step = 1
        ProgressBarX1.Value = 0

        ' Both databases live in the history folder under dblink, and the same SQL text is later
        ' run against each of them, archive first.
        Dim conn As New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")
        Dim conn3 As New SQLiteConnection("Data Source=" & dblink & "\history\dataarchive.db3;Version=3;")

        ' Formatting to a date string and converting it back keeps only the calendar day and drops
        ' any time part the picker holds.
        Dim startdate As Date = input1.Value.ToString("yyyy-MM-dd")
        Dim enddate As Date = input2.Value.ToString("yyyy-MM-dd")

        Dim daycalculation As Integer = 0
        ' Inclusive day count for the daynumber label: the 1st to the 7th gives 6 + 1 = 7. It is
        ' taken before the end date may be moved forward below, so that move never changes the
        ' count.
        daycalculation = enddate.Subtract(startdate).Days + 1

        ' When the range ends today, the query's upper bound becomes tomorrow at 23:59, so rows
        ' dated up to the end of the next day are included as well.
        If enddate = Date.Now.Date Then
            enddate = enddate.AddDays(1)
        End If

        ' Dates are compared as text in the form yyyy-MM-dd HH:mm, so the bounds run from midnight
        ' on the first day to 23:59 on the last. Only the profile is passed as a parameter.
        Dim sql As String = "SELECT * FROM Log WHERE Profile = @profile AND (Date BETWEEN '" & startdate.ToString("yyyy-MM-dd") & " 00:00' AND '" & enddate.ToString("yyyy-MM-dd") & " 23:59')"

        ' With no system box ticked, the filter asks only for the literal System 'NONE'. Otherwise
        ' each ticked box's caption becomes one OR term.
        If CheckBoxX1.Checked = False And CheckBoxX2.Checked = False And CheckBoxX3.Checked = False And CheckBoxX5.Checked = False And
            CheckBoxX6.Checked = False And CheckBoxX7.Checked = False And CheckBoxX8.Checked = False And CheckBoxX10.Checked = False Then
            sql = sql & " AND System = 'NONE'"
        Else
            sql = sql & " AND ("
            If CheckBoxX1.Checked = True Then
                sql = sql & "System = '" & CheckBoxX1.Text & "' OR"
            End If

            If CheckBoxX2.Checked = True Then
                sql = sql & " System = '" & CheckBoxX2.Text & "' OR"
            End If

            If CheckBoxX3.Checked = True Then
                sql = sql & " System = '" & CheckBoxX3.Text & "' OR"
            End If

            If CheckBoxX5.Checked = True Then
                sql = sql & " System = '" & CheckBoxX5.Text & "' OR"
            End If

            If CheckBoxX6.Checked = True Then
                sql = sql & " System = '" & CheckBoxX6.Text & "' OR"
            End If

            If CheckBoxX7.Checked = True Then
                sql = sql & " System = '" & CheckBoxX7.Text & "' OR"
            End If

            If CheckBoxX8.Checked = True Then
                sql = sql & " System = '" & CheckBoxX8.Text & "' OR"
            End If

            If CheckBoxX10.Checked = True Then
                sql = sql & " System = '" & CheckBoxX10.Text & "' OR"
            End If
            ' Every term added above ends in OR, so one last term closes the group with a valid
            ' operand. For example, boxes A and B ticked give (System = 'A' OR System = 'B' OR
            ' System = 'None').
            sql = sql & " System = 'None')"
        End If

        Dim odds1 As String
        Dim odds2 As String

        ' The odds bounds are fixed at 0 and 1000 and are spliced into the SQL as quoted literals.
        odds1 = "0"
        odds2 = "1000"

        sql = sql & " AND Odds >= '" & odds1 & "' AND Odds <= '" & odds2 & "'"

        ' When exclude is ticked, cancelled, void and lapsed bets are dropped at query level.
        ' Otherwise they are returned and scored as zero profit in the second pass.
        If exclude.Checked = True Then
            sql = sql & " AND Result <> 'CANCEL' AND Result <> 'VOID' AND Result <> 'LAPSED' "
        End If

        sql = sql & "ORDER by Date ASC"

        ProgressBarX1.Increment(1)

        ' Archive rows are loaded first, so they sit ahead of live rows in dat, each set in
        ' ascending date order. The 20,000-row trim below keeps rows by position, so it drops from
        ' the top of dat first.
        Dim commandlive As New SQLiteCommand(sql, conn3)
        commandlive.Parameters.AddWithValue("@profile", Convert.ToString(profilelist.SelectedItem))

        Dim dat As New DataTable
        Dim da As New SQLiteDataAdapter
        Try
            conn3.Open()
            commandlive.ExecuteNonQuery()
            da.SelectCommand = commandlive
            da.Fill(dat)
        Catch ex As SQLiteException
            MessageBox.Show(ex.ToString)
        Finally
            conn3.Close()
        End Try

        ' The Archive column is added after the first fill, so only archive rows are marked 1.
        ' Rows appended by the second fill leave it unset.
        dat.Columns.Add("Archive", GetType(Integer))

        For Each row As DataRow In dat.Rows
            row("Archive") = 1
        Next

        Dim command As New SQLiteCommand(sql, conn)
        command.Parameters.AddWithValue("@profile", Convert.ToString(profilelist.SelectedItem))

        Try
            conn.Open()
            command.ExecuteNonQuery()
            da.SelectCommand = command
            ' Filling the same DataTable again appends the live rows after the archive rows rather
            ' than replacing them.
            da.Fill(dat)
        Catch ex As SQLiteException
            MessageBox.Show(ex.ToString)

        Finally
            conn.Close()
        End Try

        Dim datlimitedcount As Integer = dat.Rows.Count

        ' Keeps only the last 20,000 rows by position. With 25,000 rows, limit20000 is 5,000 and
        ' rows 5,000 to 24,999 are copied, exactly 20,000. Clone copies the schema but no rows.
        If datlimitedcount > 20000 Then
            Try
                Dim limit20000 As Integer = datlimitedcount - 20000
                Dim datlimited As New DataTable

                datlimited = dat.Clone
                Dim rowCntr As Integer = 0
                For rowCntr = limit20000 To datlimitedcount - 1
                    datlimited.ImportRow(dat.Rows(rowCntr))
                Next
                dat = datlimited
                Using New Centered_MessageBox(Me)
                    MessageBox.Show("Historical Bet Data has exceeded 20,000 rows. Only the last 20,000 bet records will be fetched and displayed.")
                End Using
            Catch
                ' If the copy fails, the user is told and the method returns before the grid,
                ' totals or graphs are touched, so they keep their previous contents.
                Using New Centered_MessageBox(Me)
                    MessageBox.Show("Historical Bet Data has exceeded 20,000 rows. There is an error fetching the data. Let support know who can assist in accessing the data again.")
                End Using
                Exit Sub
            End Try
        End If

        ProgressBarX1.Increment(1)

        ' In the first pass each source row becomes a grid row with its display fields. The profit
        ' columns get "0" placeholders that the second pass overwrites.
        historytable.Rows.Clear()

        Dim betno1 As Integer = 0
        Dim profitno1 As Double = 0
        Dim profitno3 As Double = 0
        Dim winno As Integer = 0
        Dim stakesno As Double = 0
        For Each row As DataRow In dat.Rows

            Dim notes As String = Nothing

            Dim newRow As DataRow = historytable.NewRow
            historytable.Rows.Add(newRow)

            Dim test As Integer = 0

            ' Notes2 is used only when it holds a number. Anything else, or null, leaves the
            ' offset at zero.
            If Not row.Item("Notes2") Is DBNull.Value Then
                If IsNumeric(row.Item("Notes2")) = True Then
                    test = CInt(row.Item("Notes2"))
                End If
            End If

            ' The format "+0;-#" always shows a sign: 3 becomes "+3", -2 becomes "-2" and 0
            ' becomes "+0".
            newRow("Date") = row.Item("Date") & " " & test.ToString("+0;-#")

            newRow("System") = row.Item("System")

            ' A bet whose system is its own master shows N/A. Otherwise Linked shows the master
            ' system's name.
            If row.Item("System") = row.Item("Mastersystem") Then
                newRow("Linked") = "N/A"
            Else
                newRow("Linked") = row.Item("Mastersystem")
            End If

            newRow("Race Dets") = row.Item("RaceDets")
            newRow("MarketId") = row.Item("MarketId")
            newRow("Market") = row.Item("BetType")
            newRow("Type") = row.Item("Type")
            newRow("Bet Ref") = row.Item("Betref")
            newRow("Selection") = row.Item("Selection")
            newRow("Odds") = row.Item("Odds")
            newRow("Stake") = row.Item("Stake")
            newRow("Result") = row.Item("Result")

            newRow("Profit") = "0"
            newRow("C.Profit") = "0"

            newRow("£1 Profit") = "0"
            newRow("£1 C.Profit") = "0"

            newRow("Archive") = row.Item("Archive")
        Next
        ProgressBarX1.Increment(1)
        Dim cumulativecount As Integer = 0
        ' Both arrays get one slot per grid row and are filled in row order by the second pass.
        ' With no rows they become empty arrays rather than Nothing.
        ReDim cumulativearray(historytable.Rows.Count - 1)
        ReDim cumulativearray2(historytable.Rows.Count - 1)

        ' The second pass scores each row in grid order and keeps running totals of profit, £1
        ' profit, stakes, bets and wins.
        For Each row As DataRow In historytable.Rows

            ' Awaits, CANCEL, VOID and LAPSED rows add nothing to profit or wins, but they still
            ' count toward the bet count and total stakes.
            If row.Item("Result").ToString = "Awaits" Or row.Item("Result").ToString = "CANCEL" Or row.Item("Result").ToString = "VOID" Or row.Item("Result").ToString = "LAPSED" Then
                row("Profit") = "0"
                row("£1 Profit") = "0"

            ElseIf row.Item("Result").ToString = "Won" Or row.Item("Result").ToString = "Assume Won" Then
                'profit calculations      

                If profilesettings1.comswitchhistory = True Then
                    'profit calculation - commission switch
                    Dim markettotstake As Double = 0
                    ' With the commission switch on, commission is charged on the market's net
                    ' result, not bet by bet. marketprofit nets every settled bet on this
                    ' MarketId, this row included, while markettotstake adds up only the winning
                    ' amounts that the commission is shared across.
                    Dim markettotstake1 As Double = 0
                    Dim marketprofit As Double = 0
                    Dim marketprofit1 As Double = 0

                    Dim marketid As String = row.Item("MarketId").ToString

                    'cycles through every bet on the same market
                    For Each newRow As DataRow In historytable.Rows
                        ' Each winning row rescans the whole table to find its market, so this
                        ' branch costs rows times winners.
                        If marketid = newRow.Item("MarketId") Then
                            If newRow.Item("Result").ToString = "Won" Or newRow.Item("Result").ToString = "Assume Won" Then

                                'if result won

                                If newRow.Item("Type").ToString = "BACK" Then
                                    'if result won and type is back
                                    'total profit of market

                                    marketprofit = marketprofit + ((CDbl(newRow.Item("Stake")) * CDbl(newRow.Item("Odds"))) - CDbl(newRow.Item("Stake")))
                                    ' A winning back adds stake × odds − stake to both the net and
                                    ' the winnings total, and a winning lay adds its stake. Losses
                                    ' only reduce the net. The £1 totals mirror this with every
                                    ' stake taken as 1.
                                    markettotstake = markettotstake + CDbl(newRow.Item("Stake")) * CDbl(newRow.Item("Odds")) - CDbl(newRow.Item("Stake"))

                                    'total £1 profit of market
                                    marketprofit1 = marketprofit1 + (CDbl(newRow.Item("Odds")) - 1)
                                    markettotstake1 = markettotstake1 + (CDbl(newRow.Item("Odds")) - 1)
                                Else
                                    'if result won and type is lay
                                    'total profit of market
                                    marketprofit = marketprofit + CDbl(newRow.Item("Stake"))
                                    markettotstake = markettotstake + CDbl(newRow.Item("Stake"))

                                    '£1 profit
                                    marketprofit1 = marketprofit1 + 1
                                    markettotstake1 = markettotstake1 + 1
                                End If
                            ElseIf Not (newRow.Item("Result").ToString = "Awaits" Or newRow.Item("Result").ToString = "CANCEL" Or newRow.Item("Result").ToString = "VOID" Or newRow.Item("Result").ToString = "LAPSED") Then

                                'if result lost
                                If newRow.Item("Type").ToString = "BACK" Then
                                    'if result lost and type is back
                                    'total profit of market
                                    marketprofit = marketprofit - CDbl(newRow.Item("Stake"))
                                    '£1 profit
                                    marketprofit1 = marketprofit1 - 1
                                Else
                                    'if result lost and type is lay
                                    marketprofit = marketprofit - (Math.Round(((CDbl(newRow.Item("Stake")) * CDbl(newRow.Item("Odds"))) - CDbl(newRow.Item("Stake"))), 2))
                                    '£1 profit
                                    marketprofit1 = marketprofit1 - (Math.Round((CDbl(newRow.Item("Odds")) - 1)))
                                End If
                            End If
                        End If
                    Next

                    'this bets profit
                    Dim marketprofit2 As Double = 0
                    ' marketprofit2 is this bet's gross winnings before commission.
                    If row.Item("Type").ToString = "BACK" Then
                        marketprofit2 = ((CDbl(row.Item("Stake")) * CDbl(row.Item("Odds"))) - CDbl(row.Item("Stake")))
                    Else
                        marketprofit2 = row.Item("Stake")
                    End If

                    'this bets stake as a percentage of the entire markets stake
                    Dim stake1 As Double = (100 / markettotstake) * marketprofit2

                    'total profit left for bookie
                    Dim markettotstake2 As Double = Math.Max(0, marketprofit) / 100 * profilesettings1.comhistory

                    'bookies percentage of this bets stake
                    Dim stake2 As Double = (markettotstake2 / 100 * stake1)

                    ' stake1 is this bet's share of the market's winnings in percent, and stake2
                    ' is that share of the commission. With comhistory 5, take a back win of 10 at
                    ' 3 (wins 20) and a losing lay of 5 at 3 (loses 10). Then marketprofit is 10
                    ' and markettotstake is 20. For the back row, stake1 = 100/20 × 20 = 100,
                    ' commission = 10 × 5/100 = 0.5 and stake2 = 0.5, so Profit = 19.5. A market
                    ' that nets a loss is charged nothing, because the net is clamped at zero.
                    Dim finalmatchprofit1 As Double = marketprofit2 - stake2

                    ' Rounding happens per row, so the running totals add amounts that are already
                    ' rounded.
                    finalmatchprofit1 = Math.Round(finalmatchprofit1, 2)

                    row("Profit") = finalmatchprofit1

                    profitno1 = profitno1 + finalmatchprofit1

                    'profit calculations £1 stakes         
                    Dim marketprofit3 As Double = 0
                    ' The £1 figures repeat the same sharing with every stake taken as 1, so a
                    ' back win pays odds − 1 and a lay win pays 1.
                    If row.Item("Type").ToString = "BACK" Then
                        marketprofit3 = (1 * CDbl(row.Item("Odds"))) - 1
                    Else
                        marketprofit3 = 1
                    End If

                    'this bets stake as a percentage of the entire markets stake
                    Dim stake3 As Double = (100 / markettotstake1) * marketprofit3

                    'total profit left for bookie
                    Dim markettotstake4 As Double = Math.Max(0, marketprofit1) / 100 * profilesettings1.comhistory

                    'bookies percentage of this bets stake
                    Dim stake4 As Double = (markettotstake4 / 100 * stake3)

                    Dim finalmatchprofit3 As Double = marketprofit3 - stake4
                    finalmatchprofit3 = Math.Round(finalmatchprofit3, 2)

                    row("£1 Profit") = finalmatchprofit3
                    profitno3 = profitno3 + finalmatchprofit3
                    ' winno counts settled winning rows in either commission mode and feeds the
                    ' strike rate.
                    winno = winno + 1

                Else

                    ' Without the switch, commission is taken flat from each winning bet. A back
                    ' win of 10 at 3 with comhistory 5 gives 20 × 95/100 = 19, and its £1 profit
                    ' is 2 × 0.95 = 1.9.
                    Dim stakeamount As Double = 0
                    Dim stakeamount3 As Double = 0
                    If row.Item("Type").ToString = "BACK" Then
                        stakeamount = (CDbl(row.Item("Stake")) * CDbl(row.Item("Odds"))) - CDbl(row.Item("Stake"))
                        stakeamount3 = (1 * CDbl(row.Item("Odds"))) - 1
                    Else
                        stakeamount = row.Item("Stake")
                        stakeamount3 = 1
                    End If

                    stakeamount = Math.Round((stakeamount / 100 * (100 - profilesettings1.comhistory)), 2)
                    stakeamount3 = Math.Round((stakeamount3 / 100 * (100 - profilesettings1.comhistory)), 2)
                    row("Profit") = stakeamount

                    row("£1 Profit") = stakeamount3

                    profitno1 = profitno1 + stakeamount
                    profitno3 = profitno3 + stakeamount3
                    winno = winno + 1
                End If
            Else
                ' Any other result counts as a loss. A back loses its stake and a lay loses stake
                ' × odds − stake, so a lay of 5 at 3 loses 10. A £1 back loss is −1.
                Dim stakeamount2 As Double = 0
                Dim stakeamount4 As Double = 0
                If row.Item("Type").ToString = "BACK" Then
                    stakeamount2 = Math.Round(-CDbl(row.Item("Stake")), 2)
                    stakeamount4 = -1
                Else
                    stakeamount2 = -Math.Round(((CDbl(row.Item("Stake")) * CDbl(row.Item("Odds"))) - CDbl(row.Item("Stake"))), 2)
                    stakeamount4 = -Math.Round((CDbl(row.Item("Odds")) - 1))
                End If

                row("Profit") = stakeamount2
                row("£1 Profit") = stakeamount4
                profitno1 = profitno1 + stakeamount2
                profitno3 = profitno3 + stakeamount4
            End If

            ' C.Profit shows the running total rounded to two places, while profitno1 keeps
            ' summing the per-row amounts. The same value goes into cumulativearray at this row's
            ' index for the graph.
            row("C.Profit") = Math.Round(profitno1, 2)
            cumulativearray(cumulativecount) = row.Item("C.Profit")
            row("£1 C.Profit") = Math.Round(profitno3, 2)
            cumulativearray2(cumulativecount) = row.Item("£1 C.Profit")

            'stakes
            stakesno = stakesno + CDbl(row.Item("Stake"))

            ' betno1 counts every row, including zero-profit ones, so the strike rate divides by
            ' all bets shown.
            betno1 = betno1 + 1
            cumulativecount = cumulativecount + 1

        Next
        ProgressBarX1.Increment(1)

        ' The grid is bound through a new DataView over historytable, and finalrecorddisplay runs
        ' only after that binding.
        Dim dataview As DataView = New DataView(historytable)
        record.DataSource = dataview

        finalrecorddisplay()

        ProgressBarX1.Increment(1)

        betno.Text = betno1.ToString

        ' The winno check also covers an empty result, where betno1 is zero. For example, 3 wins
        ' in 8 bets give 100/8 × 3 = 37.5%.
        If winno = 0 Then
            strikeno.Text = 0 & "%"
        Else
            strikeno.Text = Math.Round((100 / betno1) * winno, 2) & "%"
        End If

        profitno.Text = (Math.Round(profitno1, 2)).ToString
        profitno2.Text = (Math.Round(profitno3, 2)).ToString

        totalstakes.Text = (Math.Round(stakesno, 2).ToString)


        ' The day count comes from the picker range, not from the dates of the rows returned.
        daynumber.Text = daycalculation.ToString


        ' showgraph reads the arrays filled by the second pass, so it must come after it.
        showgraph()

        ProgressBarX1.Increment(1)
    End Sub
    ''' <summary>
    ''' Draws zg1 from cumulativearray (running profit at real stakes) and zg2 from cumulativearray2
    ''' (running £1 profit), each with a dashed zero line. Titles, axes, legend and borders are
    ''' hidden on both panes, and point values are shown on hover.
    ''' </summary>
    Sub showgraph()

        ' The arrays are Nothing only before updaterec has ever sized them. An empty result gives
        ' zero-length arrays instead, which take the other branch and plot the single point (0,
        ' 0). This branch just clears the curves and restyles both panes so they draw blank.
        If cumulativearray Is Nothing Then
            'graph1
            zg1.GraphPane.CurveList.Clear()
            'graph2
            zg2.GraphPane.CurveList.Clear()

            Dim myPane As GraphPane = zg1.GraphPane

            'formating 'Title and labels
            myPane.Title.IsVisible = False
            myPane.XAxis.MajorGrid.IsVisible = False
            myPane.XAxis.Title.IsVisible = False
            myPane.YAxis.Title.IsVisible = False

            myPane.XAxis.IsVisible = False
            myPane.YAxis.IsVisible = False

            myPane.Title.IsVisible = False
            myPane.Legend.IsVisible = False

            myPane.Margin.All = 5
            myPane.Margin.Bottom = 10
            myPane.Margin.Right = 10

            myPane.Border.IsVisible = False
            myPane.Chart.Border.IsVisible = False

            Dim myPane2 As GraphPane = zg2.GraphPane

            'formating 'Title and labels
            myPane2.Title.IsVisible = False
            myPane2.XAxis.MajorGrid.IsVisible = False
            myPane2.XAxis.Title.IsVisible = False
            myPane2.YAxis.Title.IsVisible = False

            myPane2.XAxis.IsVisible = False
            myPane2.YAxis.IsVisible = False

            myPane2.Title.IsVisible = False
            myPane2.Legend.IsVisible = False

            myPane2.Margin.All = 5
            myPane2.Margin.Bottom = 10
            myPane2.Margin.Right = 10

            myPane2.Border.IsVisible = False
            myPane2.Chart.Border.IsVisible = False

            ' AxisChange recomputes the scales after the curves and styling change, and Invalidate
            ' makes the control repaint.
            zg1.IsShowPointValues = True
            zg1.AxisChange()
            zg1.Invalidate()

            zg2.IsShowPointValues = True
            zg2.AxisChange()
            zg2.Invalidate()
        Else
            'graph 1

            'graph1
            zg1.GraphPane.CurveList.Clear()
            'graph2
            zg2.GraphPane.CurveList.Clear()

            Dim myPane As GraphPane = zg1.GraphPane
            Dim myPane2 As GraphPane = zg2.GraphPane

            Dim Points As New PointPairList

            Dim Points2 As New PointPairList

            ' The loop runs to Length inclusive, giving Length + 1 points. Point 0 is a fixed (0,
            ' 0) start, and point x takes the running total after x bets, read from index x − 1.
            ' With 3 bets the points are x = 0, 1, 2 and 3.
            For x As Integer = 0 To cumulativearray.Length

                Dim xx As Double
                Dim yy As Double
                Dim xx2 As Double
                Dim yy2 As Double
                If x = 0 Then
                    xx = 0
                    yy = 0

                    xx2 = 0
                    yy2 = 0

                Else
                    xx = x
                    yy = cumulativearray(x - 1)

                    xx2 = x
                    yy2 = cumulativearray2(x - 1)
                End If


                Points.Add(xx, yy)
                Points2.Add(xx2, yy2)
            Next

            Dim myCurve As LineItem = myPane.AddCurve("", Points, System.Drawing.Color.Black, SymbolType.Plus)
            myCurve.Symbol.IsVisible = False

            Dim Points3 As New PointPairList

            ' The dashed baseline runs along y = 0 across the full bet count, so gains and losses
            ' show above or below it.
            Points3.Add(0, 0)
            Points3.Add(cumulativearray.Length, 0)

            Dim myCurve3 As LineItem = myPane.AddCurve("", Points3, System.Drawing.Color.SteelBlue, SymbolType.Default)
            myCurve3.Line.Style = Drawing2D.DashStyle.Dash
            myCurve3.Symbol.IsVisible = False

            Dim myCurve2 As LineItem = myPane2.AddCurve("", Points2, System.Drawing.Color.Black, SymbolType.Plus)
            myCurve2.Symbol.IsVisible = False

            Dim Points4 As New PointPairList

            Points4.Add(0, 0)
            Points4.Add(cumulativearray2.Length, 0)

            Dim myCurve4 As LineItem = myPane2.AddCurve("", Points4, System.Drawing.Color.SteelBlue, SymbolType.Default)
            myCurve4.Line.Style = Drawing2D.DashStyle.Dash
            myCurve4.Symbol.IsVisible = False

            myPane.Title.IsVisible = False
            myPane.XAxis.MajorGrid.IsVisible = False

            myPane.XAxis.Title.IsVisible = False

            myPane.YAxis.Title.IsVisible = False

            myPane.XAxis.IsVisible = False
            myPane.YAxis.IsVisible = False

            myPane.Title.IsVisible = False
            myPane.Legend.IsVisible = False

            myPane.Margin.All = 5
            myPane.Margin.Bottom = 10
            myPane.Margin.Right = 10

            myPane.Border.IsVisible = False
            myPane.Chart.Border.IsVisible = False

            myPane2.Title.IsVisible = False
            myPane2.XAxis.MajorGrid.IsVisible = False

            myPane2.XAxis.Title.IsVisible = False

            myPane2.YAxis.Title.IsVisible = False

            myPane2.XAxis.IsVisible = False
            myPane2.YAxis.IsVisible = False

            myPane2.Title.IsVisible = False
            myPane2.Legend.IsVisible = False

            myPane2.Margin.All = 5
            myPane2.Margin.Bottom = 10
            myPane2.Margin.Right = 10

            myPane2.Border.IsVisible = False
            myPane2.Chart.Border.IsVisible = False
            ' The x range is set to run from 0 to the bet count, so each curve and its baseline
            ' span the same width.
            zg1.GraphPane.XAxis.Scale.Max = cumulativearray.Length
            zg1.GraphPane.XAxis.Scale.Min = 0
            zg1.IsShowPointValues = True
            zg1.AxisChange()
            zg1.Invalidate()
            zg2.GraphPane.XAxis.Scale.Max = cumulativearray.Length
            zg2.GraphPane.XAxis.Scale.Min = 0
            zg2.IsShowPointValues = True
            zg2.AxisChange()
            zg2.Invalidate()
        End If
    End Sub
End Class
