Imports OfficeOpenXml
Imports ZedGraph

''' <summary>
''' The Selection Hunter's back-test as bets: the expanded results view (hunterresults,
''' hunterresultsdogs) and the table the additional breakdown (huntercourse) reads from
''' hunterresultsvariables.resultsexportedbycourse, with the columns it asks for (Race Meet, Result
''' "Won"/"Lost", Final_Odds and the runner's own columns); and the exports of the hunter's grids.
''' </summary>
Module hunterresultsview

    ''' <summary>
    ''' One row per bet, level stakes of 1, in time order, with its profit less commission on
    ''' winnings (as the back-test works it out) and the running total. Runners priced within
    ''' minodds..maxodds in the win (or place) market are taken; include picks a part of them (0 all,
    ''' 1-2 the first or second half, 3-6 a quarter, 7-8 even or odd days, 9-10 even or odd months);
    ''' bettype keeps races with one runner (1), with several (2) or both (0). With multiple 0 each
    ''' runner is a single bet; otherwise the runners of a race make one Dutch bet, 1 for equal
    ''' profit (the book price 1 / sum(1 / odds)) and 2 for equal stakes (the winner's odds over the
    ''' number of runners).
    ''' </summary>
    Public Function expandresults(source As DataTable, runner As String, win As Boolean, comm As Double, minodds As Double, maxodds As Double,
                                  bettype As Integer, include As Integer, multiple As Integer) As DataTable
        Dim oddscolumn As String = If(win, "win", "place")
        Dim resultcolumn As String = If(win, "result", "result_place")
        Dim table As New DataTable
        table.Columns.Add(runner, GetType(String))
        table.Columns.Add("DateTime", GetType(String))
        table.Columns.Add("Race Meet", GetType(String))
        table.Columns.Add("Result", GetType(String))
        table.Columns.Add("Final_Odds", GetType(Double))
        table.Columns.Add("Profit", GetType(Double))
        table.Columns.Add("Cumulative", GetType(Double))
        Dim replaced As String() = {runner, "DateTime", "RaceMeet", "result", "win", "result_place", "place", "£1_Profit", "£1_Profit Place"}
        Dim others As List(Of DataColumn) = source.Columns.Cast(Of DataColumn).Where(Function(c) Not replaced.Contains(c.ColumnName)).ToList
        For Each c As DataColumn In others
            table.Columns.Add(c.ColumnName, c.DataType)
        Next
        If Not (source.Columns.Contains(oddscolumn) And source.Columns.Contains(resultcolumn) And source.Columns.Contains(runner) And source.Columns.Contains("DateTime")) Then Return table

        Dim bets As List(Of DataRow) = source.Rows.Cast(Of DataRow).Where(Function(r) Not IsDBNull(r(oddscolumn)) AndAlso Not IsDBNull(r(resultcolumn)) AndAlso
                                                                     CDbl(r(oddscolumn)) >= minodds AndAlso CDbl(r(oddscolumn)) <= maxodds).OrderBy(Function(r) CDate(r("DateTime"))).ToList
        Dim kept As New List(Of DataRow)
        For i As Integer = 0 To bets.Count - 1
            Dim day As Date = CDate(bets(i)("DateTime"))
            Dim keep As Boolean = True
            Select Case include
                Case 1 : keep = i < bets.Count / 2
                Case 2 : keep = i >= bets.Count / 2
                Case 3 To 6 : keep = Math.Floor(i * 4 / bets.Count) = include - 3
                Case 7 : keep = day.Day Mod 2 = 0
                Case 8 : keep = day.Day Mod 2 = 1
                Case 9 : keep = day.Month Mod 2 = 0
                Case 10 : keep = day.Month Mod 2 = 1
            End Select
            If keep Then kept.Add(bets(i))
        Next

        Dim total As Double = 0
        For Each race In kept.GroupBy(Function(r) If(source.Columns.Contains("RaceMeet"), r("RaceMeet").ToString, "") & "|" & r("DateTime").ToString)
            Dim legs As DataRow() = race.ToArray
            If (bettype = 1 And legs.Length > 1) Or (bettype = 2 And legs.Length = 1) Then Continue For
            If multiple = 0 Then
                For Each leg As DataRow In legs
                    total = addbet(table, {leg}, runner, oddscolumn, resultcolumn, multiple, comm, total, others)
                Next
            Else
                total = addbet(table, legs, runner, oddscolumn, resultcolumn, multiple, comm, total, others)
            End If
        Next
        Return table
    End Function

    Function addbet(table As DataTable, legs As DataRow(), runner As String, oddscolumn As String, resultcolumn As String, multiple As Integer,
                    comm As Double, total As Double, others As List(Of DataColumn)) As Double
        Dim odds As Double() = legs.Select(Function(r) CDbl(r(oddscolumn))).ToArray
        Dim winner As Integer = Array.FindIndex(legs, Function(r) Val(r(resultcolumn).ToString) = 1)
        Dim final As Double = 1 / odds.Sum(Function(o) 1 / o)
        If multiple = 2 And winner >= 0 Then final = odds(winner) / legs.Length
        Dim profit As Double = -1
        If winner >= 0 Then
            profit = final - 1
            If profit > 0 Then profit = profit - (profit / 100 * comm)
            profit = Math.Round(profit, 2)
        End If
        total += profit
        Dim shown As DataRow = legs(Math.Max(winner, 0))
        Dim row As DataRow = table.NewRow
        row(runner) = String.Join(" / ", legs.Select(Function(r) r(runner).ToString))
        row("DateTime") = shown("DateTime").ToString
        row("Race Meet") = If(shown.Table.Columns.Contains("RaceMeet"), shown("RaceMeet").ToString, "")
        row("Result") = If(winner >= 0, "Won", "Lost")
        row("Final_Odds") = Math.Round(final, 2)
        row("Profit") = profit
        row("Cumulative") = Math.Round(total, 2)
        For Each c As DataColumn In others
            row(c.ColumnName) = shown(c.ColumnName)
        Next
        table.Rows.Add(row)
        Return total
    End Function

    ''' <summary>
    ''' Works the back-test out as the results form's controls ask, shows it in the grid, the totals
    ''' and the cumulative profit graph, and returns the table shown.
    ''' </summary>
    Public Function showresults(source As DataTable, runner As String, grid As DataGridView, win As CheckBox, options As CheckBox(), comm As Double,
                                minodds As Double, maxodds As Double, typedrop As ComboBox, manydrop As ComboBox, nobets As Control, strike As Control,
                                winprofit As Control, zg As ZedGraphControl) As DataTable
        Dim table As DataTable = expandresults(source, runner, win.Checked, comm, minodds, maxodds, Math.Max(typedrop.SelectedIndex, 0),
                                               Math.Max(manydrop.SelectedIndex, 0), Math.Max(Array.FindIndex(options, Function(o) o.Checked), 0))
        grid.DataSource = New DataView(table)
        Dim won As Integer = table.Select("Result = 'Won'").Length
        nobets.Text = table.Rows.Count
        strike.Text = If(table.Rows.Count = 0, 0, Math.Round(100 / table.Rows.Count * won, 2)) & "%"
        winprofit.Text = If(table.Rows.Count = 0, 0, table.Rows(table.Rows.Count - 1)("Cumulative"))

        Dim pane As GraphPane = zg.GraphPane
        pane.CurveList.Clear()
        pane.Title.IsVisible = False
        pane.Legend.IsVisible = False
        pane.XAxis.Title.IsVisible = False
        pane.YAxis.Title.IsVisible = False
        Dim points As New PointPairList
        points.Add(0, 0)
        For i As Integer = 0 To table.Rows.Count - 1
            points.Add(i + 1, CDbl(table.Rows(i)("Cumulative")))
        Next
        pane.AddCurve("", points, Color.Black, SymbolType.None)
        Dim zero As LineItem = pane.AddCurve("", New PointPairList({0, table.Rows.Count}, {0, 0}), Color.SteelBlue, SymbolType.None)
        zero.Line.Style = Drawing2D.DashStyle.Dash
        zg.AxisChange()
        zg.Invalidate()
        Return table
    End Function

    ''' <summary>
    ''' The grid's rows as shown: its visible columns in display order, headed by their header text.
    ''' </summary>
    Public Function shownrows(grid As DataGridView) As DataTable
        Dim table As New DataTable
        Dim columns As List(Of DataGridViewColumn) = grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible And c.Name <> "chk").OrderBy(Function(c) c.DisplayIndex).ToList
        For Each c As DataGridViewColumn In columns
            table.Columns.Add(If(table.Columns.Contains(c.HeaderText), c.Name, c.HeaderText))
        Next
        For Each r As DataGridViewRow In grid.Rows
            If r.IsNewRow Then Continue For
            table.Rows.Add(columns.Select(Function(c) r.Cells(c.Index).Value).ToArray)
        Next
        Return table
    End Function

    ''' <summary>
    ''' Saves the table as an Excel workbook where the dialog points (as the breakdown's ButtonX18).
    ''' </summary>
    Public Sub exportxlsx(table As DataTable, dialog As SaveFileDialog)
        If table.Rows.Count = 0 Then
            MessageBox.Show("No Data to Save")
            Exit Sub
        End If
        dialog.Filter = "xlsx files (*.xlsx)|*.xlsx"
        If dialog.ShowDialog() = DialogResult.Cancel Or dialog.FileName = "" Then
            MessageBox.Show("Save Cancelled")
            Exit Sub
        End If
        Try
            Using pck As New ExcelPackage()
                pck.Workbook.Worksheets.Add("Sheet1").Cells.LoadFromDataTable(table, True)
                pck.SaveAs(New IO.FileInfo(dialog.FileName))
            End Using
            MessageBox.Show("Back Test Data Saved Succesfully !")
        Catch ex As Exception
            MessageBox.Show("There was an error saving the file !")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the table as CSV with the culture's list separator (as the breakdown's ButtonX15).
    ''' </summary>
    Public Sub exportcsv(table As DataTable, dialog As SaveFileDialog)
        If table.Rows.Count = 0 Then
            MessageBox.Show("No Data To Export")
            Exit Sub
        End If
        Dim separator As String = Globalization.CultureInfo.CurrentCulture.TextInfo.ListSeparator
        dialog.Filter = "CSV files (*.CSV)|*.CSV"
        If dialog.ShowDialog() = DialogResult.Cancel Or dialog.FileName = "" Then
            MessageBox.Show("Save Cancelled")
            Exit Sub
        End If
        Try
            Using sw As New IO.StreamWriter(dialog.FileName)
                sw.WriteLine(String.Join(separator, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)) & separator)
                For Each row As DataRow In table.Rows
                    sw.WriteLine(String.Join(separator, row.ItemArray.Select(Function(v) If(IsDBNull(v), "", csvfield(v.ToString, separator)))) & separator)
                Next
            End Using
            MessageBox.Show("Back Test Data Saved Succesfully !")
        Catch ex As Exception
            MessageBox.Show("There was an error saving the file !")
        End Try
    End Sub

    ''' <summary>
    ''' Puts the table on the clipboard tab-separated with its header row, ready to paste into a
    ''' spreadsheet.
    ''' </summary>
    Public Sub copytable(table As DataTable, owner As Form)
        If table.Rows.Count = 0 Then
            DevComponents.DotNetBar.ToastNotification.Show(owner, "No Data to add to Clipboard.", Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.BottomCenter)
            Exit Sub
        End If
        Dim text As New Text.StringBuilder(String.Join(vbTab, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)) & vbNewLine)
        For Each row As DataRow In table.Rows
            text.Append(String.Join(vbTab, row.ItemArray.Select(Function(v) If(IsDBNull(v), "", v.ToString))) & vbNewLine)
        Next
        Clipboard.SetText(text.ToString)
        DevComponents.DotNetBar.ToastNotification.Show(owner, "Data Added to Clipboard.", Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.BottomCenter)
    End Sub

End Module
