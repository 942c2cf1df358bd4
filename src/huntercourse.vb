' Builds a summary table of level-stake results grouped by whichever factor combo's selected index
' picks, reading every row of hunterresultsvariables.resultsexportedbycourse. Most branches first
' gather the distinct values of one column into the shared courselist, then scan all rows once per
' value. The banded branches instead walk fixed numeric bounds, and the race-type branch walks a
' fixed word list. For each group it counts bets and wins and sums profit after taking comm.Value
' percent off winnings. The finished table is copied into temptableback, and the largest and
' smallest group profits are left in highestprofit and lowestprofit for a chart's y-axis.
Imports System.Data.OleDb
Imports DevComponents.DotNetBar
Imports System.Data
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports ZedGraph
Imports System
Imports DevComponents.Editors

Partial Public Class huntercourse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works through fields rather than a return value: temptableback gets the grouped table, and
    ''' highestprofit and lowestprofit get the extreme group profits. combo.SelectedIndex picks one
    ''' of 26 branches, 0 to 25. Any other index, such as -1 when nothing is selected, runs no
    ''' branch and leaves all three fields as an earlier call set them. Every branch reads the same
    ''' source table and comm.Value, so both must hold current data before the call.
    ''' </summary>
    Public Sub runupdates()
        'do the profit calculations
        If combo.SelectedIndex = 0 Then
            ' The Try covers the whole course analysis, so a failed conversion, a missing column
            ' or an odd value stops the tally where it occurs. Because temptableback is only
            ' assigned at the very end, a partial table is never published.
            Try
                ' Both bounds restart at zero rather than at the first group's profit, so
                ' highestprofit can never finish below 0 and lowestprofit never above 0. With
                ' group profits of 3.2 and 7.5, the pair ends as 7.5 and 0, which keeps the zero
                ' line inside the chart's y-axis range.
                highestprofit = 0.0
                lowestprofit = 0.0
                ' A new table is built on every call. Only the first column changes from branch to
                ' branch. Bets, StrikeRate, Profit and ROI keep the same names and types in every
                ' branch, so code reading temptableback by those names works whatever the
                ' selection.
                Dim temptable = New DataTable
                temptable.Columns.Add("Course", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                ' courselist is a field reused by every distinct-value branch. Clearing it here
                ' stops values left over from an earlier analysis from turning into extra,
                ' unrelated groups in this table.
                courselist.Clear()
                ' First pass: record each distinct Race Meet once. The order in which values are
                ' first met in the results becomes the row order of the output, because the second
                ' pass walks courselist from the front.
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' Assigning the field to a String converts it. A DBNull field cannot be
                    ' converted to String, so it raises an exception, which the Catch turns into
                    ' the error message.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Race Meet")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                ' Second pass: for each course, the entire results table is scanned again, so the
                ' work is rows times distinct courses. Each row matches exactly one collected
                ' course, so the Bets column adds up to the number of result rows.
                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' The text held in selected is compared with the raw field. A row counts
                        ' toward this course only when the two are equal, so two spellings of one
                        ' meeting are reported as separate groups.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Race Meet") Then
                            ' Staking is level: each matching row is one bet of one unit, so bets
                            ' is also the total stake that ROI divides by.
                            bets = bets + 1
                            ' Only a Result equal to Won earns a return. Any other Result value,
                            ' blank included, goes to the Else branch and is booked as losing the
                            ' whole one-unit stake.
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                ' Final_Odds is handled as decimal odds that include the returned
                                ' stake, so subtracting 1 leaves net winnings per unit: odds of
                                ' 5.0 give 4.0 before commission.
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                ' The running total is rounded to two places after every bet, not
                                ' once at the end. Math.Round defaults to sending halves to the
                                ' even digit, so a running total of 2.125 becomes 2.12, and
                                ' summing first then rounding can differ by a hundredth.
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                ' A non-winning row subtracts the full stake. Commission only ever
                                ' reduces winnings, never losses.
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    ' Row fields are set by column name, so each name here must match its
                    ' Columns.Add call exactly, or the assignment throws and the Catch ends the
                    ' run.
                    Dim newrow = temptable.NewRow
                    newrow("Course") = selected
                    newrow("Bets") = bets
                    ' bets is at least 1 here, because every course in courselist was taken from a
                    ' row that also matches it in this scan, so no zero check is needed. VB's / on
                    ' two Integers yields a Double: 8 bets with 2 wins give 100 / 8 * 2 = 25.0
                    ' percent.
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    ' ROI is profit per unit staked, as a percentage: a profit of -3.5 over 8 bets
                    ' gives -3.5 / 8 * 100 = -43.75. With one-unit stakes, an ROI of 0 means the
                    ' group broke even.
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    ' Checked once per group, after that group's totals are final, so by the end
                    ' of the loop the pair brackets every course's profit as well as zero.
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' Copy produces a new table with the same columns and rows, so temptableback stays
                ' separate from temptable. Assigning it only after the loop completes keeps a
                ' failed run from replacing the last good result.
                temptableback = temptable.Copy

            Catch ex As Exception
                ' The user sees the message, savelog records the text, and the method returns
                ' normally. highestprofit and lowestprofit then hold whatever the groups finished
                ' before the failure gave them, starting from zero, while temptableback keeps the
                ' last complete table.
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 1 Then
            ' Jockey grouping, index 1: the same two-pass tally as the course branch, with Jockey
            ' taking the place of Race Meet both in the source field and in the first output
            ' column.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                temptable.Columns.Add("Jockey", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                ' courselist is reused to hold jockey names. Clearing it stops course names from
                ' an earlier index-0 run from appearing as jockeys.
                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' thiscourse holds a jockey name here despite its name. Each distinct text
                    ' value forms one group, so a jockey recorded under two spellings is reported
                    ' twice, with the rides split between the two rows.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Jockey")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Matching uses the same equality as the collection step, so every name in
                        ' courselist matches at least its own row and bets ends at 1 or more.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Jockey") Then
                            bets = bets + 1
                            ' Worked example with comm.Value at 0: a jockey with three rides, one
                            ' Won at odds 4.0 and two losses, finishes with profit 3.0 - 1 - 1 =
                            ' 1.0, StrikeRate 100 / 3 * 1 = 33.33 and ROI 1.0 / 3 * 100 = 33.33.
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                ' With comm.Value at 2 and odds of 3.5, betprofit starts at 2.5.
                                ' The next step removes 2.5 / 100 * 2 = 0.05, leaving 2.45.
                                ' comm.Value is applied as a percentage of net winnings, not of
                                ' the whole return.
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    newrow("Jockey") = selected
                    newrow("Bets") = bets
                    ' As in the course branch, every listed jockey has at least one ride in the
                    ' scan, so the division cannot meet a zero.
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)

                Next

                ' Only a complete jockey table replaces temptableback, because the exception path
                ' skips this assignment.
                temptableback = temptable.Copy

            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 2 Then
            ' Trainer grouping, index 2, built the same way from the Trainer field under a Trainer
            ' header.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' The Trainer column is String, so any text value, including an empty one, can be
                ' stored and forms its own group.
                temptable.Columns.Add("Trainer", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' Distinct trainers are kept in first-seen order. For rows whose trainers read
                    ' T1, T2, T1, the list becomes T1, T2, and the output has two rows in that
                    ' order.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Trainer")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Each trainer's pass reads all rows. A results table of 500 rows with 40
                        ' trainers means 20,000 comparisons here, on top of the 500 in the
                        ' collection step.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Trainer") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                ' A row whose Result is blank, or anything other than Won, still
                                ' costs one unit.
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    newrow("Trainer") = selected
                    newrow("Bets") = bets
                    ' StrikeRate is wins as a percentage of bets, rounded to two places: 7 wins
                    ' from 9 runs gives 100 / 9 * 7 = 77.78.
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' temptableback now describes trainers. The first column's name differs per
                ' branch, so readers of the table must not assume a fixed first header.
                temptableback = temptable.Copy

            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 3 Then
            ' Field-size grouping, index 3, keyed on RaceRunners.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' RaceRunners is an Integer column, so the text in selected is converted back to a
                ' number when it is stored. A value that is not a whole number in text form raises
                ' an error there, and the Catch ends the run.
                temptable.Columns.Add("RaceRunners", GetType(Integer))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                ' Cleared so that leftover values from a previous selection are not treated as
                ' runner counts.
                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' The field becomes text for grouping, so a numeric 8 is held as "8". Output
                    ' rows follow first appearance in the data, not numeric order.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("RaceRunners")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' selected is a String and the field may be numeric. The late-bound = then
                        ' converts the text to a number and compares numerically, so "8" matches a
                        ' field holding 8.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("RaceRunners") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                ' Each non-winner in a race of this size subtracts one unit.
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Storing the text into the Integer column is where the conversion happens, so
                    ' "12" becomes 12.
                    newrow("RaceRunners") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The published copy has an Integer first column, so sorting it by RaceRunners
                ' puts 5 before 12.
                temptableback = temptable.Copy

            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 4 Then
            ' Race-distance grouping, index 4, the same shape as the runner-count branch but keyed
            ' on RaceLength.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' The header is Integer, so a RaceLength holding text with units or a decimal part
                ' fails when it is stored into the row, and the Catch stops the analysis.
                temptable.Columns.Add("RaceLength", GetType(Integer))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' Each distinct length is its own group. Lengths are not banded, so two close
                    ' distances never merge.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("RaceLength")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Rows are counted for a length only when their field equals the text
                        ' collected earlier.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("RaceLength") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                ' Winnings for a length still come from Final_Odds, not from any
                                ' distance value.
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    newrow("RaceLength") = selected
                    newrow("Bets") = bets
                    ' Example: a length with 4 bets and no wins gives StrikeRate 100 / 4 * 0 = 0,
                    ' profit -4 and ROI -100, the lowest ROI any group can reach under one-unit
                    ' stakes.
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    ' A group that loses every bet pulls lowestprofit down by its full bet count,
                    ' so 12 straight losses make it at most -12.
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The distance table is published only after every length has been processed.
                temptableback = temptable.Copy

            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 5 Then
            ' Age grouping, index 5.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' hunterresults.option1 sets only the type of the Age column. As Integer, a sort
                ' orders 3, 4, 10; as String, it orders "10", "3", "4". The tallies are computed
                ' the same way in both cases.
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("Age", GetType(Integer))
                Else
                    temptable.Columns.Add("Age", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' Ages are gathered as text, so whatever the field holds, including
                    ' non-numeric text, becomes a group.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Age")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' The same late-bound equality as elsewhere, so a numeric Age field still
                        ' matches its text form in selected.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Age") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                ' Losing runners of this age cost one unit each.
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' With the String column, any age text is stored unchanged. With the Integer
                    ' column, a value that does not parse as a whole number throws here, and the
                    ' run ends without updating temptableback.
                    newrow("Age") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The copy keeps whichever Age column type option1 chose at the start of this
                ' branch.
                temptableback = temptable.Copy

            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 6 Then
            ' Race-class grouping, index 6, keyed on RaceClass, with an Integer header column in
            ' every case.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' Unlike Age, this column is Integer whatever option1 says, so RaceClass values
                ' must be whole numbers in text form to be stored.
                temptable.Columns.Add("RaceClass", GetType(Integer))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' Distinct classes are gathered in the order they first appear, which becomes
                    ' the output row order.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("RaceClass")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' A class value matches its rows through numeric or text equality,
                        ' whichever the field's type makes the late-bound comparison use.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("RaceClass") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    newrow("RaceClass") = selected
                    newrow("Bets") = bets
                    ' Example: a class with 20 bets and 3 wins gives 100 / 20 * 3 = 15.0 percent.
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    ' Continuing that example, a profit of 6.4 over the 20 bets gives an ROI of
                    ' 6.4 / 20 * 100 = 32.0.
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' Published only when every class was tallied without error.
                temptableback = temptable.Copy

            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 7 Then
            ' Favourite-rank grouping, index 7, keyed on FavRank. As with Age, the header type
            ' follows option1.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' With option1 checked, FavRank is an Integer column, so ranks sort 1, 2, 10.
                ' Unchecked, they stay text and sort "1", "10", "2".
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("FavRank", GetType(Integer))
                Else
                    temptable.Columns.Add("FavRank", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' Each distinct rank value becomes one output row.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("FavRank")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Rows are compared to the collected rank text, so each rank counts only
                        ' its own rows.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("FavRank") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                ' A runner at this rank that did not win costs one unit.
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' In the Integer case, a rank held as text such as "1" converts to 1 here. A
                    ' rank that is not a whole number throws and ends the run.
                    newrow("FavRank") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The favourite-rank table replaces temptableback as a single step.
                temptableback = temptable.Copy

            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 8 Then
            ' Odds-band grouping, index 8. Instead of distinct values, rows are placed into fixed
            ' Final_Odds bands, and every band gets a row even when it is empty.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' Odds Range is text because each value is a composed label such as "Range B  (>=
                ' 2 < 3)", not a number.
                temptable.Columns.Add("Odds Range", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                ' The three lists are read with the same index: LowValue(i) is the inclusive lower
                ' bound, HighValue(i) the exclusive upper bound, and Letter(i) the label prefix.
                ' Adding a band means inserting at matching positions in all three.
                Dim LowValue = New ArrayList
                Dim HighValue = New ArrayList
                Dim Letter = New ArrayList

                ' Lower bounds go 0, 2, 3 through 10, then 15, 20, 50. Each equals the previous
                ' band's upper bound, so the bands cover 0 to 1001 with no gaps or overlaps.
                LowValue.Add(0)
                LowValue.Add(2)
                LowValue.Add(3)
                LowValue.Add(4)
                LowValue.Add(5)
                LowValue.Add(6)
                LowValue.Add(7)
                LowValue.Add(8)
                LowValue.Add(9)
                LowValue.Add(10)
                LowValue.Add(15)
                LowValue.Add(20)
                LowValue.Add(50)

                ' Upper bounds run one step ahead of the lower bounds. The last, 1001, closes the
                ' top band, so odds of 1001 or more, or below 0, fall in no band and are counted
                ' nowhere.
                HighValue.Add(2)
                HighValue.Add(3)
                HighValue.Add(4)
                HighValue.Add(5)
                HighValue.Add(6)
                HighValue.Add(7)
                HighValue.Add(8)
                HighValue.Add(9)
                HighValue.Add(10)
                HighValue.Add(15)
                HighValue.Add(20)
                HighValue.Add(50)
                HighValue.Add(1001)

                ' Each label ends with an open parenthesis, which the bound text closes when the
                ' row is built.
                Letter.Add("Range A  (")
                Letter.Add("Range B  (")
                Letter.Add("Range C  (")
                Letter.Add("Range D  (")
                Letter.Add("Range E  (")
                Letter.Add("Range F  (")
                Letter.Add("Range G  (")
                Letter.Add("Range H  (")
                Letter.Add("Range I  (")
                Letter.Add("Range J  (")
                Letter.Add("Range K  (")
                Letter.Add("Range L  (")
                Letter.Add("Range M  (")
                Letter.Add("Range N  (")
                Letter.Add("Range O  (")
                Letter.Add("Range P  (")

                ' The loop runs LowValue.Count times, 13 here, so the table has exactly 13 rows
                ' whatever the data.
                For counter = 0 To LowValue.Count - 1
                    ' startrange is a String: the bound becomes text for the label, and in the
                    ' test below the late-bound >= converts it back to a number to compare with
                    ' Final_Odds. endrange is already a Double.
                    Dim startrange As String = LowValue(counter)
                    Dim endrange As Double = HighValue(counter)
                    Dim letteremp As String = Letter(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    ' Each band rescans all rows, so every row is examined 13 times, but a row can
                    ' pass only one band's test.
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' The lower bound is inclusive and the upper exclusive: odds of exactly
                        ' 2.0 fail < 2 and pass >= 2, so they count in band B, not A. And, unlike
                        ' AndAlso, always evaluates both comparisons.
                        If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds") >= startrange And hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds") < endrange Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                ' Every winner in a band has odds inside it, so a winner in band
                                ' C, from 3 up to 4, nets between 2.0 and just under 3.0 before
                                ' commission.
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' For index 0 this builds "Range A  (>= 0 < 2)", and for index 12, "Range M
                    ' (>= 50 < 1001)". The two checks below shorten those to one-sided labels.
                    newrow("Odds Range") = letteremp & ">= " & startrange & " < " & endrange & ")"
                    ' The replacement applies only on an exact text match, so changing the first
                    ' band's bounds means changing this literal too, or the label keeps its
                    ' two-sided form.
                    If newrow("Odds Range") = letteremp & ">= 0 < 2)" Then newrow("Odds Range") = letteremp & "< 2)"
                    ' The top band's label likewise becomes "Range M  (>= 50)".
                    If newrow("Odds Range") = letteremp & ">= 50 < 1001)" Then newrow("Odds Range") = letteremp & ">= 50)"
                    newrow("Bets") = bets
                    ' Bands can be empty. Without the check, Double division would give 100 / 0 *
                    ' 0 = NaN for StrikeRate and 0 / 0 = NaN for ROI. Here an empty band shows 0
                    ' for both, alongside Bets 0 and Profit 0.
                    If bets = 0 Then
                        newrow("StrikeRate") = 0
                    Else
                        newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    End If
                    newrow("Profit") = profit
                    ' ROI uses the same check. A non-empty band with profit -2.5 over 5 bets gives
                    ' -2.5 / 5 * 100 = -50.
                    If bets = 0 Then
                        newrow("ROI") = 0
                    Else
                        newrow("ROI") = Math.Round(profit / bets * 100, 2)
                    End If

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    ' Empty bands leave profit at 0, which the bounds already include, so they
                    ' never move highestprofit or lowestprofit.
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' All 13 band rows, empty ones included, are published together.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 9 Then
            ' Finer odds-band grouping, index 9, built exactly like index 8 but with 14 narrower
            ' bands that concentrate on short prices.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' The first column is again a text label rather than a number.
                temptable.Columns.Add("Odds Range", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                Dim LowValue = New ArrayList
                Dim HighValue = New ArrayList
                Dim Letter = New ArrayList

                ' Bands step by 0.2 from 1.2 to 2, then by 0.5 up to 4, then widen to 5, 7, 10 and
                ' 20. The first band covers everything below 1.2.
                LowValue.Add(0)
                LowValue.Add(1.2)
                LowValue.Add(1.4)
                LowValue.Add(1.6)
                LowValue.Add(1.8)
                LowValue.Add(2)
                LowValue.Add(2.5)
                LowValue.Add(3)
                LowValue.Add(3.5)
                LowValue.Add(4)
                LowValue.Add(5)
                LowValue.Add(7)
                LowValue.Add(10)
                LowValue.Add(20)

                ' HighValue(i) equals LowValue(i + 1) for every band except the last, which ends
                ' at 1001 as in index 8.
                HighValue.Add(1.2)
                HighValue.Add(1.4)
                HighValue.Add(1.6)
                HighValue.Add(1.8)
                HighValue.Add(2)
                HighValue.Add(2.5)
                HighValue.Add(3)
                HighValue.Add(3.5)
                HighValue.Add(4)
                HighValue.Add(5)
                HighValue.Add(7)
                HighValue.Add(10)
                HighValue.Add(20)
                HighValue.Add(1001)

                Letter.Add("Range A  (")
                Letter.Add("Range B  (")
                Letter.Add("Range C  (")
                Letter.Add("Range D  (")
                Letter.Add("Range E  (")
                Letter.Add("Range F  (")
                Letter.Add("Range G  (")
                Letter.Add("Range H  (")
                Letter.Add("Range I  (")
                Letter.Add("Range J  (")
                Letter.Add("Range K  (")
                Letter.Add("Range L  (")
                Letter.Add("Range M  (")
                Letter.Add("Range N  (")
                Letter.Add("Range O  (")
                Letter.Add("Range P  (")

                ' Fourteen passes, one per band. Fractional bounds such as 1.2 are turned into
                ' text by startrange for the label.
                For counter = 0 To LowValue.Count - 1
                    Dim startrange As String = LowValue(counter)
                    Dim endrange As Double = HighValue(counter)
                    Dim letteremp As String = Letter(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Final_Odds of 1.2 fails < 1.2 and so goes to band B, from 1.2 up to 1.4,
                        ' while 1.19 stays in band A.
                        If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds") >= startrange And hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds") < endrange Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                ' Net winnings here are small: a winner at 1.3 nets only 0.3
                                ' before commission, against a full unit lost on each loser.
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Index 0 builds "Range A  (>= 0 < 1.2)", and index 13 builds "Range N  (>= 20
                    ' < 1001)".
                    newrow("Odds Range") = letteremp & ">= " & startrange & " < " & endrange & ")"
                    ' The replacement text starts with a space, so the shortened label reads
                    ' "Range A  ( < 1.2)". The matched literal must equal the built text exactly
                    ' for this to apply.
                    If newrow("Odds Range") = letteremp & ">= 0 < 1.2)" Then newrow("Odds Range") = letteremp & " < 1.2)"
                    ' The top band becomes "Range N  ( >= 20)".
                    If newrow("Odds Range") = letteremp & ">= 20 < 1001)" Then newrow("Odds Range") = letteremp & " >= 20)"
                    newrow("Bets") = bets
                    ' Empty bands get 0 for StrikeRate and ROI rather than NaN, exactly as in
                    ' index 8.
                    If bets = 0 Then
                        newrow("StrikeRate") = 0
                    Else
                        newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    End If
                    newrow("Profit") = profit
                    If bets = 0 Then
                        newrow("ROI") = 0
                    Else
                        newrow("ROI") = Math.Round(profit / bets * 100, 2)
                    End If

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    ' Bounds track each band's profit, so the chart range covers the best and
                    ' worst band as well as zero.
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The 14-row table replaces temptableback.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 10 Then
            ' RPR-band grouping, index 10: 21 bands over the RPR field, shown under the RPR Range
            ' header.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                temptable.Columns.Add("RPR Range", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                Dim LowValue = New ArrayList
                Dim HighValue = New ArrayList
                Dim Letter = New ArrayList

                ' Bands are 10 wide from 0 to 200, followed by a single band from 200 up to 1000.
                LowValue.Add(0)
                LowValue.Add(10)
                LowValue.Add(20)
                LowValue.Add(30)
                LowValue.Add(40)
                LowValue.Add(50)
                LowValue.Add(60)
                LowValue.Add(70)
                LowValue.Add(80)
                LowValue.Add(90)
                LowValue.Add(100)
                LowValue.Add(110)
                LowValue.Add(120)
                LowValue.Add(130)
                LowValue.Add(140)
                LowValue.Add(150)
                LowValue.Add(160)
                LowValue.Add(170)
                LowValue.Add(180)
                LowValue.Add(190)
                LowValue.Add(200)

                ' The final upper bound here is 1000, so an RPR that CInt turns into 1000 or more,
                ' or below 0, lands in no band.
                HighValue.Add(10)
                HighValue.Add(20)
                HighValue.Add(30)
                HighValue.Add(40)
                HighValue.Add(50)
                HighValue.Add(60)
                HighValue.Add(70)
                HighValue.Add(80)
                HighValue.Add(90)
                HighValue.Add(100)
                HighValue.Add(110)
                HighValue.Add(120)
                HighValue.Add(130)
                HighValue.Add(140)
                HighValue.Add(150)
                HighValue.Add(160)
                HighValue.Add(170)
                HighValue.Add(180)
                HighValue.Add(190)
                HighValue.Add(200)
                HighValue.Add(1000)

                ' Labels are taken by band index, so band 0 is A and the top band, index 20, is U.
                Letter.Add("Range A  (")
                Letter.Add("Range B  (")
                Letter.Add("Range C  (")
                Letter.Add("Range D  (")
                Letter.Add("Range E  (")
                Letter.Add("Range F  (")
                Letter.Add("Range G  (")
                Letter.Add("Range H  (")
                Letter.Add("Range I  (")
                Letter.Add("Range J  (")
                Letter.Add("Range K  (")
                Letter.Add("Range L  (")
                Letter.Add("Range M  (")
                Letter.Add("Range N  (")
                Letter.Add("Range O  (")
                Letter.Add("Range P  (")
                Letter.Add("Range Q  (")
                Letter.Add("Range R  (")
                Letter.Add("Range S  (")
                Letter.Add("Range T  (")
                Letter.Add("Range U  (")
                Letter.Add("Range V  (")
                Letter.Add("Range W  (")
                Letter.Add("Range X  (")
                Letter.Add("Range Y  (")
                Letter.Add("Range Z  (")


                ' 21 passes, one per band, each reading every row.
                For counter = 0 To LowValue.Count - 1
                    Dim startrange As String = LowValue(counter)
                    Dim endrange As Double = HighValue(counter)
                    Dim letteremp As String = Letter(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' CInt rounds to the nearest whole number, sending halves to even, before
                        ' the comparison: an RPR of 9.6 becomes 10 and counts in band B, and 10.5
                        ' also becomes 10. A field CInt cannot convert, such as empty text or
                        ' DBNull, throws and ends the analysis through the Catch.
                        If CInt(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("RPR")) >= startrange And CInt(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("RPR")) < endrange Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                ' Returns still come from Final_Odds. RPR only decides which band
                                ' a row belongs to.
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Index 0 yields "Range A  (>= 0 < 10)", and index 20 yields "Range U  (>= 200
                    ' < 1000)".
                    newrow("RPR Range") = letteremp & ">= " & startrange & " < " & endrange & ")"
                    ' Shortened to "Range A  (< 10)".
                    If newrow("RPR Range") = letteremp & ">= 0 < 10)" Then newrow("RPR Range") = letteremp & "< 10)"
                    ' Shortened to "Range U  (>= 200)". Like the other literals, this matches only
                    ' while the top bounds stay at 200 and 1000.
                    If newrow("RPR Range") = letteremp & ">= 200 < 1000)" Then newrow("RPR Range") = letteremp & ">= 200)"
                    newrow("Bets") = bets
                    ' An RPR band that no runner falls into gets StrikeRate 0 instead of NaN.
                    If bets = 0 Then
                        newrow("StrikeRate") = 0
                    Else
                        newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    End If
                    newrow("Profit") = profit
                    If bets = 0 Then
                        newrow("ROI") = 0
                    Else
                        newrow("ROI") = Math.Round(profit / bets * 100, 2)
                    End If

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    ' Empty RPR bands cannot move the bounds, since their profit stays at 0.
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The 21 RPR bands are published together.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 11 Then
            ' Official-rating band grouping, index 11. It uses the same 21 bounds and labels as
            ' the RPR bands but reads the OR field.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                temptable.Columns.Add("OR Range", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                Dim LowValue = New ArrayList
                Dim HighValue = New ArrayList
                Dim Letter = New ArrayList

                ' The same bounds as index 10: 0 to 200 in steps of 10, then 200 to 1000.
                LowValue.Add(0)
                LowValue.Add(10)
                LowValue.Add(20)
                LowValue.Add(30)
                LowValue.Add(40)
                LowValue.Add(50)
                LowValue.Add(60)
                LowValue.Add(70)
                LowValue.Add(80)
                LowValue.Add(90)
                LowValue.Add(100)
                LowValue.Add(110)
                LowValue.Add(120)
                LowValue.Add(130)
                LowValue.Add(140)
                LowValue.Add(150)
                LowValue.Add(160)
                LowValue.Add(170)
                LowValue.Add(180)
                LowValue.Add(190)
                LowValue.Add(200)

                HighValue.Add(10)
                HighValue.Add(20)
                HighValue.Add(30)
                HighValue.Add(40)
                HighValue.Add(50)
                HighValue.Add(60)
                HighValue.Add(70)
                HighValue.Add(80)
                HighValue.Add(90)
                HighValue.Add(100)
                HighValue.Add(110)
                HighValue.Add(120)
                HighValue.Add(130)
                HighValue.Add(140)
                HighValue.Add(150)
                HighValue.Add(160)
                HighValue.Add(170)
                HighValue.Add(180)
                HighValue.Add(190)
                HighValue.Add(200)
                HighValue.Add(1000)

                Letter.Add("Range A  (")
                Letter.Add("Range B  (")
                Letter.Add("Range C  (")
                Letter.Add("Range D  (")
                Letter.Add("Range E  (")
                Letter.Add("Range F  (")
                Letter.Add("Range G  (")
                Letter.Add("Range H  (")
                Letter.Add("Range I  (")
                Letter.Add("Range J  (")
                Letter.Add("Range K  (")
                Letter.Add("Range L  (")
                Letter.Add("Range M  (")
                Letter.Add("Range N  (")
                Letter.Add("Range O  (")
                Letter.Add("Range P  (")
                Letter.Add("Range Q  (")
                Letter.Add("Range R  (")
                Letter.Add("Range S  (")
                Letter.Add("Range T  (")
                Letter.Add("Range U  (")
                Letter.Add("Range V  (")
                Letter.Add("Range W  (")
                Letter.Add("Range X  (")
                Letter.Add("Range Y  (")
                Letter.Add("Range Z  (")

                ' 21 passes over all rows, one per band.
                For counter = 0 To LowValue.Count - 1
                    Dim startrange As String = LowValue(counter)
                    Dim endrange As Double = HighValue(counter)
                    Dim letteremp As String = Letter(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' The OR field goes through CInt twice per row, once for each bound. A
                        ' rating of 79.5 rounds to 80 and is counted in band I, from 80 up to 90.
                        If CInt(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("OR")) >= startrange And CInt(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("OR")) < endrange Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' For that band this builds "Range I  (>= 80 < 90)". Only the first and last
                    ' labels are shortened below.
                    newrow("OR Range") = letteremp & ">= " & startrange & " < " & endrange & ")"
                    If newrow("OR Range") = letteremp & ">= 0 < 10)" Then newrow("OR Range") = letteremp & "< 10)"
                    If newrow("OR Range") = letteremp & ">= 200 < 1000)" Then newrow("OR Range") = letteremp & ">= 200)"
                    newrow("Bets") = bets
                    ' Empty OR bands report 0 rather than NaN.
                    If bets = 0 Then
                        newrow("StrikeRate") = 0
                    Else
                        newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    End If
                    newrow("Profit") = profit
                    If bets = 0 Then
                        newrow("ROI") = 0
                    Else
                        ' Example: a band with 10 bets and a profit of 1.8 gives 1.8 / 10 * 100 =
                        ' 18.0.
                        newrow("ROI") = Math.Round(profit / bets * 100, 2)
                    End If

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The OR table replaces temptableback only when no row failed conversion.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 12 Then
            ' Band grouping on the TS field, index 12, sharing the RPR bounds and label scheme
            ' under a TS Range header.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                temptable.Columns.Add("TS Range", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                Dim LowValue = New ArrayList
                Dim HighValue = New ArrayList
                Dim Letter = New ArrayList

                ' Bands 10 wide from 0 to 200, then one from 200 up to 1000.
                LowValue.Add(0)
                LowValue.Add(10)
                LowValue.Add(20)
                LowValue.Add(30)
                LowValue.Add(40)
                LowValue.Add(50)
                LowValue.Add(60)
                LowValue.Add(70)
                LowValue.Add(80)
                LowValue.Add(90)
                LowValue.Add(100)
                LowValue.Add(110)
                LowValue.Add(120)
                LowValue.Add(130)
                LowValue.Add(140)
                LowValue.Add(150)
                LowValue.Add(160)
                LowValue.Add(170)
                LowValue.Add(180)
                LowValue.Add(190)
                LowValue.Add(200)

                HighValue.Add(10)
                HighValue.Add(20)
                HighValue.Add(30)
                HighValue.Add(40)
                HighValue.Add(50)
                HighValue.Add(60)
                HighValue.Add(70)
                HighValue.Add(80)
                HighValue.Add(90)
                HighValue.Add(100)
                HighValue.Add(110)
                HighValue.Add(120)
                HighValue.Add(130)
                HighValue.Add(140)
                HighValue.Add(150)
                HighValue.Add(160)
                HighValue.Add(170)
                HighValue.Add(180)
                HighValue.Add(190)
                HighValue.Add(200)
                HighValue.Add(1000)

                Letter.Add("Range A  (")
                Letter.Add("Range B  (")
                Letter.Add("Range C  (")
                Letter.Add("Range D  (")
                Letter.Add("Range E  (")
                Letter.Add("Range F  (")
                Letter.Add("Range G  (")
                Letter.Add("Range H  (")
                Letter.Add("Range I  (")
                Letter.Add("Range J  (")
                Letter.Add("Range K  (")
                Letter.Add("Range L  (")
                Letter.Add("Range M  (")
                Letter.Add("Range N  (")
                Letter.Add("Range O  (")
                Letter.Add("Range P  (")
                Letter.Add("Range Q  (")
                Letter.Add("Range R  (")
                Letter.Add("Range S  (")
                Letter.Add("Range T  (")
                Letter.Add("Range U  (")
                Letter.Add("Range V  (")
                Letter.Add("Range W  (")
                Letter.Add("Range X  (")
                Letter.Add("Range Y  (")
                Letter.Add("Range Z  (")


                ' One pass per TS band, 21 in all.
                For counter = 0 To LowValue.Count - 1
                    Dim startrange As String = LowValue(counter)
                    Dim endrange As Double = HighValue(counter)
                    Dim letteremp As String = Letter(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' A TS between 200 and what CInt rounds to 999 falls in the last band.
                        ' 999.6 rounds to 1000 and so is counted in no band.
                        If CInt(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("TS")) >= startrange And CInt(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("TS")) < endrange Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' The labels follow the same pattern as the RPR branch, and the first and last
                    ' are shortened to "Range A  (< 10)" and "Range U  (>= 200)".
                    newrow("TS Range") = letteremp & ">= " & startrange & " < " & endrange & ")"
                    If newrow("TS Range") = letteremp & ">= 0 < 10)" Then newrow("TS Range") = letteremp & "< 10)"
                    If newrow("TS Range") = letteremp & ">= 200 < 1000)" Then newrow("TS Range") = letteremp & ">= 200)"
                    newrow("Bets") = bets
                    ' Zero-bet bands get StrikeRate and ROI of 0.
                    If bets = 0 Then
                        newrow("StrikeRate") = 0
                    Else
                        newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    End If
                    newrow("Profit") = profit
                    If bets = 0 Then
                        newrow("ROI") = 0
                    Else
                        newrow("ROI") = Math.Round(profit / bets * 100, 2)
                    End If

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The TS band table is published.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 13 Then
            ' Band grouping on MerlinR, index 13, shown as MR Range. It has a wider first band and
            ' a higher top than the rating branches above.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                temptable.Columns.Add("MR Range", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                Dim LowValue = New ArrayList
                Dim HighValue = New ArrayList
                Dim Letter = New ArrayList

                ' Band A covers 0 up to 60, then steps of 10 run from 60 to 300, and band Z covers
                ' 300 up to 1000: 26 bands in all.
                LowValue.Add(0)
                LowValue.Add(60)
                LowValue.Add(70)
                LowValue.Add(80)
                LowValue.Add(90)
                LowValue.Add(100)
                LowValue.Add(110)
                LowValue.Add(120)
                LowValue.Add(130)
                LowValue.Add(140)
                LowValue.Add(150)
                LowValue.Add(160)
                LowValue.Add(170)
                LowValue.Add(180)
                LowValue.Add(190)
                LowValue.Add(200)
                LowValue.Add(210)
                LowValue.Add(220)
                LowValue.Add(230)
                LowValue.Add(240)
                LowValue.Add(250)
                LowValue.Add(260)
                LowValue.Add(270)
                LowValue.Add(280)
                LowValue.Add(290)
                LowValue.Add(300)

                ' Each upper bound is the next band's lower bound, and the last, 1000, closes band
                ' Z.
                HighValue.Add(60)
                HighValue.Add(70)
                HighValue.Add(80)
                HighValue.Add(90)
                HighValue.Add(100)
                HighValue.Add(110)
                HighValue.Add(120)
                HighValue.Add(130)
                HighValue.Add(140)
                HighValue.Add(150)
                HighValue.Add(160)
                HighValue.Add(170)
                HighValue.Add(180)
                HighValue.Add(190)
                HighValue.Add(200)
                HighValue.Add(210)
                HighValue.Add(220)
                HighValue.Add(230)
                HighValue.Add(240)
                HighValue.Add(250)
                HighValue.Add(260)
                HighValue.Add(270)
                HighValue.Add(280)
                HighValue.Add(290)
                HighValue.Add(300)
                HighValue.Add(1000)

                ' 26 labels, A to Z, one for each band, so the top band's label is Z.
                Letter.Add("Range A  (")
                Letter.Add("Range B  (")
                Letter.Add("Range C  (")
                Letter.Add("Range D  (")
                Letter.Add("Range E  (")
                Letter.Add("Range F  (")
                Letter.Add("Range G  (")
                Letter.Add("Range H  (")
                Letter.Add("Range I  (")
                Letter.Add("Range J  (")
                Letter.Add("Range K  (")
                Letter.Add("Range L  (")
                Letter.Add("Range M  (")
                Letter.Add("Range N  (")
                Letter.Add("Range O  (")
                Letter.Add("Range P  (")
                Letter.Add("Range Q  (")
                Letter.Add("Range R  (")
                Letter.Add("Range S  (")
                Letter.Add("Range T  (")
                Letter.Add("Range U  (")
                Letter.Add("Range V  (")
                Letter.Add("Range W  (")
                Letter.Add("Range X  (")
                Letter.Add("Range Y  (")
                Letter.Add("Range Z  (")


                ' 26 passes, one per band.
                For counter = 0 To LowValue.Count - 1
                    Dim startrange As String = LowValue(counter)
                    Dim endrange As Double = HighValue(counter)
                    Dim letteremp As String = Letter(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' The field read is MerlinR, not MR. A MerlinR of 59.5 rounds to 60 and is
                        ' counted in band B, from 60 up to 70.
                        If CInt(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("MerlinR")) >= startrange And CInt(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("MerlinR")) < endrange Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Index 0 gives "Range A  (>= 0 < 60)", and index 25 gives "Range Z  (>= 300 <
                    ' 1000)".
                    newrow("MR Range") = letteremp & ">= " & startrange & " < " & endrange & ")"
                    ' Becomes "Range A  (< 60)". This literal must change if the first bounds do.
                    If newrow("MR Range") = letteremp & ">= 0 < 60)" Then newrow("MR Range") = letteremp & "< 60)"
                    ' Becomes "Range Z  (>= 300)".
                    If newrow("MR Range") = letteremp & ">= 300 < 1000)" Then newrow("MR Range") = letteremp & ">= 300)"
                    newrow("Bets") = bets
                    ' Empty MR bands report 0 for StrikeRate, and ROI is checked the same way
                    ' below.
                    If bets = 0 Then
                        newrow("StrikeRate") = 0
                    Else
                        newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    End If
                    newrow("Profit") = profit
                    If bets = 0 Then
                        newrow("ROI") = 0
                    Else
                        newrow("ROI") = Math.Round(profit / bets * 100, 2)
                    End If

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The MR band table is published.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 14 Then
            ' Band grouping on MR2, index 14, using the same 26 bands and labels as the MerlinR
            ' branch.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                temptable.Columns.Add("MR2 Range", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                Dim LowValue = New ArrayList
                Dim HighValue = New ArrayList
                Dim Letter = New ArrayList

                ' The same bounds as index 13: below 60, then 10-wide steps to 300, then 300 up to
                ' 1000.
                LowValue.Add(0)
                LowValue.Add(60)
                LowValue.Add(70)
                LowValue.Add(80)
                LowValue.Add(90)
                LowValue.Add(100)
                LowValue.Add(110)
                LowValue.Add(120)
                LowValue.Add(130)
                LowValue.Add(140)
                LowValue.Add(150)
                LowValue.Add(160)
                LowValue.Add(170)
                LowValue.Add(180)
                LowValue.Add(190)
                LowValue.Add(200)
                LowValue.Add(210)
                LowValue.Add(220)
                LowValue.Add(230)
                LowValue.Add(240)
                LowValue.Add(250)
                LowValue.Add(260)
                LowValue.Add(270)
                LowValue.Add(280)
                LowValue.Add(290)
                LowValue.Add(300)

                HighValue.Add(60)
                HighValue.Add(70)
                HighValue.Add(80)
                HighValue.Add(90)
                HighValue.Add(100)
                HighValue.Add(110)
                HighValue.Add(120)
                HighValue.Add(130)
                HighValue.Add(140)
                HighValue.Add(150)
                HighValue.Add(160)
                HighValue.Add(170)
                HighValue.Add(180)
                HighValue.Add(190)
                HighValue.Add(200)
                HighValue.Add(210)
                HighValue.Add(220)
                HighValue.Add(230)
                HighValue.Add(240)
                HighValue.Add(250)
                HighValue.Add(260)
                HighValue.Add(270)
                HighValue.Add(280)
                HighValue.Add(290)
                HighValue.Add(300)
                HighValue.Add(1000)

                Letter.Add("Range A  (")
                Letter.Add("Range B  (")
                Letter.Add("Range C  (")
                Letter.Add("Range D  (")
                Letter.Add("Range E  (")
                Letter.Add("Range F  (")
                Letter.Add("Range G  (")
                Letter.Add("Range H  (")
                Letter.Add("Range I  (")
                Letter.Add("Range J  (")
                Letter.Add("Range K  (")
                Letter.Add("Range L  (")
                Letter.Add("Range M  (")
                Letter.Add("Range N  (")
                Letter.Add("Range O  (")
                Letter.Add("Range P  (")
                Letter.Add("Range Q  (")
                Letter.Add("Range R  (")
                Letter.Add("Range S  (")
                Letter.Add("Range T  (")
                Letter.Add("Range U  (")
                Letter.Add("Range V  (")
                Letter.Add("Range W  (")
                Letter.Add("Range X  (")
                Letter.Add("Range Y  (")
                Letter.Add("Range Z  (")


                ' One pass per band, 26 in all.
                For counter = 0 To LowValue.Count - 1
                    Dim startrange As String = LowValue(counter)
                    Dim endrange As Double = HighValue(counter)
                    Dim letteremp As String = Letter(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' MR2 is converted with CInt at each comparison. Values under 0, or that
                        ' round to 1000 or more, match no band and are left out of every row.
                        If CInt(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("MR2")) >= startrange And CInt(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("MR2")) < endrange Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' The first and last labels are shortened below to "Range A  (< 60)" and
                    ' "Range Z  (>= 300)".
                    newrow("MR2 Range") = letteremp & ">= " & startrange & " < " & endrange & ")"
                    If newrow("MR2 Range") = letteremp & ">= 0 < 60)" Then newrow("MR2 Range") = letteremp & "< 60)"
                    If newrow("MR2 Range") = letteremp & ">= 300 < 1000)" Then newrow("MR2 Range") = letteremp & ">= 300)"
                    newrow("Bets") = bets
                    ' A band with no MR2 values in range reports 0 instead of NaN.
                    If bets = 0 Then
                        newrow("StrikeRate") = 0
                    Else
                        newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    End If
                    newrow("Profit") = profit
                    If bets = 0 Then
                        newrow("ROI") = 0
                    Else
                        newrow("ROI") = Math.Round(profit / bets * 100, 2)
                    End If

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The MR2 band table is published.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 15 Then
            ' Grouping by the SUMPositionalScore_L6_Rank field, index 15. The header column is
            ' named L6 SUM Pos. Score Rank, and its type follows option1.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' With option1 checked, ranks are stored as Integer and sort numerically.
                ' Otherwise they are kept as text.
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("L6 SUM Pos. Score Rank", GetType(Integer))
                Else
                    temptable.Columns.Add("L6 SUM Pos. Score Rank", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' The source field is SUMPositionalScore_L6_Rank, while the output column is
                    ' L6 SUM Pos. Score Rank. The header, with its spaces and dot, is what readers
                    ' of temptableback see.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("SUMPositionalScore_L6_Rank")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Each collected rank matches at least its own row, so bets never ends at
                        ' zero in this branch.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("SUMPositionalScore_L6_Rank") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' In the Integer case, a rank that is not a whole number throws here and ends
                    ' the run.
                    newrow("L6 SUM Pos. Score Rank") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The table for this rank is published.
                temptableback = temptable.Copy

            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 16 Then
            ' Grouping by AVEPositionalScore_L6_Rank, index 16, under the header L6 AVE Pos. Score
            ' Rank, whose type follows option1.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' option1 decides whether these rank values sort as numbers or as text.
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("L6 AVE Pos. Score Rank", GetType(Integer))
                Else
                    temptable.Columns.Add("L6 AVE Pos. Score Rank", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' Distinct average-score ranks are gathered in first-seen order.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("AVEPositionalScore_L6_Rank")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Rows are counted for a rank only when their field equals the collected
                        ' text.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("AVEPositionalScore_L6_Rank") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' The rank text is stored into the header column, converted to Integer when
                    ' option1 is checked.
                    newrow("L6 AVE Pos. Score Rank") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The table is published once every rank has been processed.
                temptableback = temptable.Copy

            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 17 Then
            ' Grouping by Pred_Rank, index 17, shown under Predicted Rank, whose type follows
            ' option1.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' As in the other rank branches, the column type affects only how the values sort
                ' and convert when stored.
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("Predicted Rank", GetType(Integer))
                Else
                    temptable.Columns.Add("Predicted Rank", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' The source field is Pred_Rank, and each distinct value becomes one output
                    ' row.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Pred_Rank")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Example: a rank with 6 bets, 2 winners at 3.0 and 4.0, and comm.Value 0
                        ' earns 2 + 3 - 4 = 1.0 profit.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Pred_Rank") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Stored under the Predicted Rank header.
                    newrow("Predicted Rank") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The predicted-rank table is published.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 18 Then
            ' Grouping by ProvRank, index 18, under the header Prov Odds Rank, whose type follows
            ' option1.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' Checked option1 gives an Integer column, so ranks sort 1, 2, 10.
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("Prov Odds Rank", GetType(Integer))
                Else
                    temptable.Columns.Add("Prov Odds Rank", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' The field read is ProvRank, and distinct values are kept in first-seen
                    ' order.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("ProvRank")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Matching uses the same equality as the collection step, so no rank ends
                        ' with zero bets.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("ProvRank") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Stored under Prov Odds Rank. With the Integer type, non-numeric text throws
                    ' here.
                    newrow("Prov Odds Rank") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The provisional-odds rank table is published.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 19 Then
            ' Race-type grouping, index 19. Instead of field values, a fixed list of words is
            ' searched for inside each RaceName, and every word gets a row even when nothing
            ' matches.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' RaceType is text and holds the searched word itself.
                temptable.Columns.Add("RaceType", GetType(String))
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                ' The 36 words searched for. Matching is by substring, so one race can count under
                ' several words: a RaceName containing National Hunt Flat counts under Flat,
                ' National Hunt and National Hunt Flat, and one containing INHF also counts under
                ' NHF. The Bets column therefore need not add up to the number of result rows.
                Dim races As String() = New String() {"Amateur", "Apprentice", "Auction", "Beginners", "Chase", "Claiming", "Classified", "Conditional", "Conditions", "Cross Country", "Flat", "Grade 1", "Grade 2", "Grade 3", "Graduation", "Group 1", "Group 2", "Group 3", "Handicap", "Hunter", "Hurdle", "INHF", "Intermediate", "Introductory", "Juvenile", "Ladies", "Listed", "Maiden", "National Hunt", "National Hunt Flat", "NH Flat", "NHF", "Novice", "Nursery", "Selling", "Sprint", "Stakes"}

                'check each race type
                For racecounter = 0 To races.Count - 1
                    ' Here racecounter walks the word list and counter walks the result rows, the
                    ' reverse of the naming in the other branches.
                    Dim thischeck = races(racecounter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    'work with each db entry for each race type
                    For counter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Both sides are upper-cased, so matching ignores case: "novice hurdle"
                        ' matches both Novice and Hurdle. ToString turns a DBNull RaceName into
                        ' empty text, which matches no word.
                        If hunterresultsvariables.resultsexportedbycourse.Rows(counter).Item("RaceName").ToString.ToUpper.Contains(thischeck.ToUpper) Then
                            bets = bets + 1
                            ' A race counted under several words adds its profit or loss to each
                            ' of them.
                            If hunterresultsvariables.resultsexportedbycourse.Rows(counter).Item("Result") = "Won" Then
                                won = won + 1
                                ' Winnings still come from Final_Odds, with commission taken off
                                ' as in every other branch.
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(counter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    ' Rows are named from the word itself, so they appear in the list's order, not
                    ' in order of first appearance in the data.
                    Dim newrow = temptable.NewRow
                    newrow("RaceType") = thischeck
                    newrow("Bets") = bets
                    ' A word that matches no race gives bets 0, and this check reports StrikeRate
                    ' and ROI as 0 for it instead of NaN.
                    If bets = 0 Then
                        newrow("StrikeRate") = 0
                    Else
                        newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    End If

                    newrow("Profit") = profit
                    If bets = 0 Then
                        newrow("ROI") = 0
                    Else
                        newrow("ROI") = Math.Round(profit / bets * 100, 2)
                    End If

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    ' Because one race can feed several words, the same winner can lift more than
                    ' one group toward highestprofit.
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next
                ' All 36 race-type rows are published together.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 20 Then
            ' Grouping by RPRRank, index 20, under an RPR Rank header whose type follows option1.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' With option1 checked, the ranks become Integer values and sort numerically.
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("RPR Rank", GetType(Integer))
                Else
                    temptable.Columns.Add("RPR Rank", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' The field read is RPRRank, and each distinct value forms one group in
                    ' first-seen order.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("RPRRank")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Every collected rank matches its own rows, so bets is at least 1 and no
                        ' zero check is needed.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("RPRRank") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Stored under RPR Rank, and converted to Integer when option1 is checked.
                    newrow("RPR Rank") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The RPR-rank table is published.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 21 Then
            ' Grouping by ORRank, index 21, under an OR Rank header whose type follows option1.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' The column type only changes sorting and the conversion made when a rank is
                ' stored.
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("OR Rank", GetType(Integer))
                Else
                    temptable.Columns.Add("OR Rank", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' ORRank values are gathered as text in first-seen order.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("ORRank")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Example: a rank with 5 bets and 0 wins ends with profit -5, StrikeRate 0
                        ' and ROI -100.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("ORRank") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Stored under OR Rank. Non-numeric text throws here when the column is
                    ' Integer.
                    newrow("OR Rank") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The OR-rank table is published.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 22 Then
            ' Grouping by TSRank, index 22, under a TS Rank header whose type follows option1.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' Checked gives Integer ranks that sort numerically, and unchecked keeps them as
                ' text.
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("TS Rank", GetType(Integer))
                Else
                    temptable.Columns.Add("TS Rank", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' The source is TSRank, and each distinct value forms one group.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("TSRank")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Each TS rank is counted across every row that carries it.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("TSRank") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Stored under TS Rank.
                    newrow("TS Rank") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The TS-rank table is published.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 23 Then
            ' Grouping by MerlinRank, index 23, shown under an MR Rank header whose type follows
            ' option1.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' As in the other rank branches, option1 switches only the header column's type.
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("MR Rank", GetType(Integer))
                Else
                    temptable.Columns.Add("MR Rank", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' The field read is MerlinRank, even though the header says MR Rank.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("MerlinRank")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Rows are matched to the collected text, so each MerlinRank value counts
                        ' only its own rows.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("MerlinRank") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Stored under MR Rank.
                    newrow("MR Rank") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The MR-rank table is published.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 24 Then
            ' Grouping by MR2Rank, index 24, under an MR2 Rank header whose type follows option1.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' An Integer column sorts 1, 2, 10, and a String column sorts "1", "10", "2".
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("MR2 Rank", GetType(Integer))
                Else
                    temptable.Columns.Add("MR2 Rank", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' MR2Rank values are collected once each in first-seen order.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("MR2Rank")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Example with comm.Value 5: a winner at odds 3.0 nets 2.0 - 0.1 = 1.9,
                        ' and two losers then bring the rank's profit to -0.1.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("MR2Rank") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    ' Stored under MR2 Rank.
                    newrow("MR2 Rank") = selected
                    newrow("Bets") = bets
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The MR2-rank table is published.
                temptableback = temptable.Copy
            Catch ex As Exception
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        ElseIf combo.SelectedIndex = 25 Then
            ' Grouping by the Tips field, index 25, the last handled index. A higher SelectedIndex
            ' fails every test in the chain and changes nothing.
            Try
                highestprofit = 0.0
                lowestprofit = 0.0
                Dim temptable = New DataTable
                ' The Tips column's type follows option1, like the rank branches.
                If hunterresults.option1.Checked Then
                    temptable.Columns.Add("Tips", GetType(Integer))
                Else
                    temptable.Columns.Add("Tips", GetType(String))
                End If
                temptable.Columns.Add("Bets", GetType(Integer))
                temptable.Columns.Add("StrikeRate", GetType(Double))
                temptable.Columns.Add("Profit", GetType(Double))
                temptable.Columns.Add("ROI", GetType(Double))

                courselist.Clear()
                For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                    ' Each distinct Tips value becomes one group, in first-seen order.
                    Dim thiscourse As String = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Tips")
                    If courselist.Contains(thiscourse) Then Continue For
                    courselist.Add(thiscourse)
                Next

                For counter = 0 To courselist.Count - 1
                    Dim selected As String = courselist(counter)
                    Dim bets = 0
                    Dim won = 0
                    Dim profit As Double = 0.0
                    For racecounter = 0 To hunterresultsvariables.resultsexportedbycourse.Rows.Count - 1
                        ' Matching uses the same equality as the collection step, so every Tips
                        ' value counts at least one bet.
                        If selected = hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Tips") Then
                            bets = bets + 1
                            If hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Result") = "Won" Then
                                won = won + 1
                                Dim betprofit = CDbl(hunterresultsvariables.resultsexportedbycourse.Rows(racecounter).Item("Final_Odds")) - 1
                                'take off the bookies commission
                                betprofit = Math.Round(betprofit - ((betprofit / 100) * comm.Value), 2)
                                profit = Math.Round(profit + betprofit, 2)
                            Else
                                profit = Math.Round(profit - 1, 2)
                            End If
                        End If
                    Next
                    Dim newrow = temptable.NewRow
                    newrow("Tips") = selected
                    newrow("Bets") = bets
                    ' Example: 12 bets with 3 wins gives 100 / 12 * 3 = 25.0.
                    newrow("StrikeRate") = Math.Round(100 / bets * won, 2)
                    newrow("Profit") = profit
                    ' Continuing that example, a profit of 4.2 gives an ROI of 4.2 / 12 * 100 =
                    ' 35.0.
                    newrow("ROI") = Math.Round(profit / bets * 100, 2)

                    'store the highest and lowest profits for use in the y-axis of the chart
                    If profit > highestprofit Then highestprofit = profit
                    If profit < lowestprofit Then lowestprofit = profit

                    temptable.Rows.Add(newrow)
                Next

                ' The Tips table replaces temptableback only after every value has been tallied.
                temptableback = temptable.Copy
            Catch ex As Exception
                ' Like every branch's Catch, this one shows the message and passes the same text
                ' to savelog, so the daily log records which analysis stopped and why.
                MessageBox.Show("There was an error during the analysis calculations. The error message is - " & ex.Message & ". A copy of the error has been written to the daily bet log")
                savelog("Error During Selection Hunter Analysis Calculations - " & ex.Message)
            End Try
        End If
    End Sub

End Class
