''' <summary>
''' Builds and shows a per-system summary of betting results in the record2 grid. setuprecord2
''' defines the nine string columns of the shared recordtablebreak table, and it must run before
''' updaterec2. updaterec2 walks a caller-supplied table of bets, tallies counts, stakes, odds and
''' profit for System1 to System8, and writes eight summary rows. Both methods rebind the grid to a
''' fresh DataView over that same table and then call finalrecorddisplay2 to reapply layout. While
''' the grid paints, the CellFormatting handler colours Profit by sign and greys rows with no
''' settled bets.
''' </summary>
Public Class report
    ''' <summary>
    ''' Shared by setuprecord2, which defines its columns, and updaterec2, which refills its rows;
    ''' every column is String, so numbers assigned here are stored as text.
    ''' </summary>
    Dim recordtablebreak As New DataTable
    ''' <summary>
    ''' Created once and reused by the CellFormatting handler for every Profit cell instead of
    ''' allocating a font on each paint.
    ''' </summary>
    Dim profitfont As New Font("Arial", 9, FontStyle.Bold)
    Private Sub report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' finalrecorddisplay2 sets the same background again after every rebind.
        record2.BackgroundColor = Color.White
    End Sub
    ''' <summary>
    ''' Expects mydata to carry Result, Type, Stake, Odds and System columns, and recordtablebreak
    ''' to already hold the columns from setuprecord2; the table always ends with eight rows, one
    ''' per system in order, even when mydata is empty.
    ''' </summary>
    Public Sub updaterec2(mydata As DataTable)


        ' Only rows are cleared and the column set is kept, so repeated calls replace the summary
        ' rather than append to it.
        recordtablebreak.Rows.Clear()
        ' Settled bets per system, wins plus losses; pending and cancelled bets are not counted
        ' here, which keeps them out of strike rate and average odds.
        Dim system1count As Integer = 0
        Dim system2count As Integer = 0
        Dim system3count As Integer = 0
        Dim system4count As Integer = 0
        Dim system5count As Integer = 0
        Dim system6count As Integer = 0
        Dim system7count As Integer = 0
        Dim system8count As Integer = 0
        ' Sum of odds over settled bets, divided later by the matching count to give average odds.
        Dim system1odds As Double = 0
        Dim system2odds As Double = 0
        Dim system3odds As Double = 0
        Dim system4odds As Double = 0
        Dim system5odds As Double = 0
        Dim system6odds As Double = 0
        Dim system7odds As Double = 0
        Dim system8odds As Double = 0

        ' Incremented only in the win branch, so it is always less than or equal to the matching
        ' settled count.
        Dim system1winscount As Integer = 0
        Dim system2winscount As Integer = 0
        Dim system3winscount As Integer = 0
        Dim system4winscount As Integer = 0
        Dim system5winscount As Integer = 0
        Dim system6winscount As Integer = 0
        Dim system7winscount As Integer = 0
        Dim system8winscount As Integer = 0

        ' Cancelled, void or lapsed bets per system, kept apart from all settled totals.
        Dim cvoidsys1 As Integer = 0
        Dim cvoidsys2 As Integer = 0
        Dim cvoidsys3 As Integer = 0
        Dim cvoidsys4 As Integer = 0
        Dim cvoidsys5 As Integer = 0
        Dim cvoidsys6 As Integer = 0
        Dim cvoidsys7 As Integer = 0
        Dim cvoidsys8 As Integer = 0

        ' Net profit per system: wins after commission, losses added as negative amounts.
        Dim profitsystem1 As Double = 0
        Dim profitsystem2 As Double = 0
        Dim profitsystem3 As Double = 0
        Dim profitsystem4 As Double = 0
        Dim profitsystem5 As Double = 0
        Dim profitsystem6 As Double = 0
        Dim profitsystem7 As Double = 0
        Dim profitsystem8 As Double = 0


        Dim totalsystem1stake As Double = 0
        Dim totalsystem2stake As Double = 0
        Dim totalsystem3stake As Double = 0
        Dim totalsystem4stake As Double = 0
        Dim totalsystem5stake As Double = 0
        Dim totalsystem6stake As Double = 0
        Dim totalsystem7stake As Double = 0
        Dim totalsystem8stake As Double = 0

        ' Bets still awaiting a result; these and the pending stakes below feed only the two
        ' Pending columns.
        Dim pendingsys1bets As Integer = 0
        Dim pendingsys2bets As Integer = 0
        Dim pendingsys3bets As Integer = 0
        Dim pendingsys4bets As Integer = 0
        Dim pendingsys5bets As Integer = 0
        Dim pendingsys6bets As Integer = 0
        Dim pendingsys7bets As Integer = 0
        Dim pendingsys8bets As Integer = 0

        Dim pendingsys1stakes As Double = 0
        Dim pendingsys2stakes As Double = 0
        Dim pendingsys3stakes As Double = 0
        Dim pendingsys4stakes As Double = 0
        Dim pendingsys5stakes As Double = 0
        Dim pendingsys6stakes As Double = 0
        Dim pendingsys7stakes As Double = 0
        Dim pendingsys8stakes As Double = 0



        ' Each bet falls into exactly one of four branches by its Result text, compared
        ' case-sensitively; any Result not matched by the first three, including an empty one, is
        ' treated as a loss.
        For Each row As DataRow In mydata.Rows
            ' "Assume Won" is counted exactly like "Won" in every total.
            If row("Result").ToString = "Won" Or row("Result").ToString = "Assume Won" Then
                Dim profitsimple As Double = 0
                Dim stakesimple As Double = 0
                Dim oddssimple As Double = 0
                ' For BACK the gain is stake times odds minus stake; any other Type gains the
                ' stake itself. Example: BACK stake 10 at odds 3.0 gives 10 * 3.0 - 10 = 20, while
                ' a non-BACK stake of 10 gives 10.
                If row("Type").ToString = "BACK" Then
                    profitsimple = CDbl(row("Stake")) * CDbl(row("Odds")) - CDbl(row("Stake"))
                Else
                    profitsimple = CDbl(row("Stake"))
                End If
                ' Takes comhistory as a percentage off the gain and rounds to two decimals.
                ' Example: a gain of 20 with a value of 5 gives 20 / 100 * 95 = 19.00. Only
                ' winning bets pass through this step; losses below are not adjusted.
                profitsimple = Math.Round((profitsimple / 100) * (100 - databasecreates.profilesettings1.comhistory), 2)
                stakesimple = CDbl(row("Stake"))
                oddssimple = CDbl(row("Odds"))

                ' System values must match "System1" to "System8" exactly; a row with any other
                ' System is left out of every tally in this and the other branches.
                If row("System").ToString = "System1" Then
                    system1count += 1
                    system1winscount += 1
                    profitsystem1 += profitsimple
                    totalsystem1stake += stakesimple
                    system1odds += oddssimple
                ElseIf row("System").ToString = "System2" Then
                    system2count += 1
                    system2winscount += 1
                    profitsystem2 += profitsimple
                    totalsystem2stake += stakesimple
                    system2odds += oddssimple
                ElseIf row("System").ToString = "System3" Then
                    system3count += 1
                    system3winscount += 1
                    profitsystem3 += profitsimple
                    totalsystem3stake += stakesimple
                    system3odds += oddssimple
                ElseIf row("System").ToString = "System4" Then
                    system4count += 1
                    system4winscount += 1
                    profitsystem4 += profitsimple
                    totalsystem4stake += stakesimple
                    system4odds += oddssimple
                ElseIf row("System").ToString = "System5" Then
                    system5count += 1
                    system5winscount += 1
                    profitsystem5 += profitsimple
                    totalsystem5stake += stakesimple
                    system5odds += oddssimple
                ElseIf row("System").ToString = "System6" Then
                    system6count += 1
                    system6winscount += 1
                    profitsystem6 += profitsimple
                    totalsystem6stake += stakesimple
                    system6odds += oddssimple
                ElseIf row("System").ToString = "System7" Then
                    system7count += 1
                    system7winscount += 1
                    profitsystem7 += profitsimple
                    totalsystem7stake += stakesimple
                    system7odds += oddssimple
                ElseIf row("System").ToString = "System8" Then
                    system8count += 1
                    system8winscount += 1
                    profitsystem8 += profitsimple
                    totalsystem8stake += stakesimple
                    system8odds += oddssimple
                End If

            ElseIf row("Result").ToString = "Awaits" Then
                ' Pending bets add only to the pending count and pending stake, leaving settled
                ' counts, odds and profit untouched.
                Dim profitpayin As Double = 0
                Dim stakepayin As Double = 0
                If row("Type").ToString = "BACK" Then
                    profitpayin = Math.Round(-CDbl(row("Stake")), 2)

                Else
                    profitpayin = -Math.Round((CDbl(row("Stake")) * CDbl(row("Odds")) - CDbl(row("Stake"))), 2)

                End If
                ' The pending stake is the raw stake for both BACK and non-BACK bets.
                stakepayin = CDbl(row("Stake"))

                If row("System").ToString = "System1" Then
                    pendingsys1bets += 1
                    pendingsys1stakes += stakepayin
                ElseIf row("System").ToString = "System2" Then
                    pendingsys2bets += 1
                    pendingsys2stakes += stakepayin
                ElseIf row("System").ToString = "System3" Then
                    pendingsys3bets += 1
                    pendingsys3stakes += stakepayin
                ElseIf row("System").ToString = "System4" Then
                    pendingsys4bets += 1
                    pendingsys4stakes += stakepayin
                ElseIf row("System").ToString = "System5" Then
                    pendingsys5bets += 1
                    pendingsys5stakes += stakepayin
                ElseIf row("System").ToString = "System6" Then
                    pendingsys6bets += 1
                    pendingsys6stakes += stakepayin
                ElseIf row("System").ToString = "System7" Then
                    pendingsys7bets += 1
                    pendingsys7stakes += stakepayin
                ElseIf row("System").ToString = "System8" Then
                    pendingsys8bets += 1
                    pendingsys8stakes += stakepayin
                End If

            ElseIf row("Result").ToString = "CANCEL" Or row("Result").ToString = "VOID" Or row("Result").ToString = "LAPSED" Then
                ' Cancelled, void and lapsed bets add to no stake, odds or profit total, so they
                ' change neither strike rate nor profit.
                If row("System").ToString = "System1" Then
                    cvoidsys1 += 1
                ElseIf row("System").ToString = "System2" Then
                    cvoidsys2 += 1
                ElseIf row("System").ToString = "System3" Then
                    cvoidsys3 += 1
                ElseIf row("System").ToString = "System4" Then
                    cvoidsys4 += 1
                ElseIf row("System").ToString = "System5" Then
                    cvoidsys5 += 1
                ElseIf row("System").ToString = "System6" Then
                    cvoidsys6 += 1
                ElseIf row("System").ToString = "System7" Then
                    cvoidsys7 += 1
                ElseIf row("System").ToString = "System8" Then
                    cvoidsys8 += 1
                End If

            Else
                ' Loss branch: BACK loses its stake, any other Type loses stake times odds minus
                ' stake. Example: non-BACK stake 10 at odds 3.0 gives -(30 - 10) = -20.00.
                Dim profitloss As Double = 0
                Dim stakeloss As Double = 0
                Dim oddsloss As Double = 0
                If row("Type").ToString = "BACK" Then
                    profitloss = Math.Round(-CDbl(row("Stake")), 2)

                Else
                    profitloss = -Math.Round((CDbl(row("Stake")) * CDbl(row("Odds")) - CDbl(row("Stake"))), 2)

                End If
                stakeloss = CDbl(row("Stake"))
                oddsloss = CDbl(row("Odds"))

                ' Losses add to count, stake, odds and profit like wins do, but not to the win
                ' count, which is how they lower the strike rate.
                If row("System").ToString = "System1" Then
                    system1count += 1
                    profitsystem1 += profitloss
                    totalsystem1stake += stakeloss
                    system1odds += oddsloss
                ElseIf row("System").ToString = "System2" Then
                    system2count += 1
                    profitsystem2 += profitloss
                    totalsystem2stake += stakeloss
                    system2odds += oddsloss
                ElseIf row("System").ToString = "System3" Then
                    system3count += 1
                    profitsystem3 += profitloss
                    totalsystem3stake += stakeloss
                    system3odds += oddsloss
                ElseIf row("System").ToString = "System4" Then
                    system4count += 1
                    profitsystem4 += profitloss
                    totalsystem4stake += stakeloss
                    system4odds += oddsloss
                ElseIf row("System").ToString = "System5" Then
                    system5count += 1
                    profitsystem5 += profitloss
                    totalsystem5stake += stakeloss
                    system5odds += oddsloss
                ElseIf row("System").ToString = "System6" Then
                    system6count += 1
                    profitsystem6 += profitloss
                    totalsystem6stake += stakeloss
                    system6odds += oddsloss
                ElseIf row("System").ToString = "System7" Then
                    system7count += 1
                    profitsystem7 += profitloss
                    totalsystem7stake += stakeloss
                    system7odds += oddsloss
                ElseIf row("System").ToString = "System8" Then
                    system8count += 1
                    profitsystem8 += profitloss
                    totalsystem8stake += stakeloss
                    system8odds += oddsloss
                End If

            End If
        Next

        ' Reused for all eight system rows; each row's If/Else sets both values before they are
        ' written, so nothing carries over from the previous system.
        Dim strikerate As Double = 0
        Dim averageodds As Double = 0
        Dim drrecord2 As DataRow


        drrecord2 = recordtablebreak.NewRow
        ' The row is attached to the table before its fields are filled, so the values written
        ' afterwards land directly in the table.
        recordtablebreak.Rows.Add(drrecord2)

        drrecord2("System No.") = "System 1"

        drrecord2("No. Of Bets") = system1count

        drrecord2("No. Of Wins") = system1winscount
        If system1count > 0 Then
            ' Percentage of settled bets won. Example: 4 bets with 1 win gives 100 / 4 * 1 = 25,
            ' shown as "25%". The count > 0 guard avoids dividing by zero for a system with no
            ' settled bets.
            strikerate = Math.Round((100 / system1count) * system1winscount, 2)
            ' Example: odds 2.0, 3.0 and 4.5 over 3 bets average to 9.5 / 3 = 3.17.
            averageodds = Math.Round(system1odds / system1count, 2)

        Else
            strikerate = 0
            averageodds = 0
        End If

        ' Stored as text with a percent sign appended, so this column holds no plain number.
        drrecord2("Strike Rate") = strikerate & "%"
        drrecord2("Average Odds") = averageodds
        drrecord2("Total Staked") = Math.Round(totalsystem1stake, 2)
        drrecord2("Profit") = Math.Round(profitsystem1, 2)

        drrecord2("Pending Bets") = pendingsys1bets
        drrecord2("Pending Stakes") = Math.Round(pendingsys1stakes, 2)

        ' Systems 2 to 8 repeat the same steps with their own counters and the shared strikerate
        ' and averageodds.
        drrecord2 = recordtablebreak.NewRow
        recordtablebreak.Rows.Add(drrecord2)

        drrecord2("System No.") = "System 2"

        drrecord2("No. Of Bets") = system2count

        drrecord2("No. Of Wins") = system2winscount
        If system2count > 0 Then
            strikerate = Math.Round((100 / system2count) * system2winscount, 2)
            averageodds = Math.Round(system2odds / system2count, 2)

        Else
            strikerate = 0
            averageodds = 0
        End If

        drrecord2("Strike Rate") = strikerate & "%"
        drrecord2("Average Odds") = averageodds
        drrecord2("Total Staked") = Math.Round(totalsystem2stake, 2)
        drrecord2("Profit") = Math.Round(profitsystem2, 2)
        drrecord2("Pending Bets") = pendingsys2bets
        drrecord2("Pending Stakes") = Math.Round(pendingsys2stakes, 2)

        drrecord2 = recordtablebreak.NewRow
        recordtablebreak.Rows.Add(drrecord2)

        drrecord2("System No.") = "System 3"

        drrecord2("No. Of Bets") = system3count

        drrecord2("No. Of Wins") = system3winscount
        If system3count > 0 Then
            strikerate = Math.Round((100 / system3count) * system3winscount, 2)
            averageodds = Math.Round(system3odds / system3count, 2)

        Else
            strikerate = 0
            averageodds = 0
        End If

        drrecord2("Strike Rate") = strikerate & "%"
        drrecord2("Average Odds") = averageodds
        drrecord2("Total Staked") = Math.Round(totalsystem3stake, 2)
        drrecord2("Profit") = Math.Round(profitsystem3, 2)
        drrecord2("Pending Bets") = pendingsys3bets
        drrecord2("Pending Stakes") = Math.Round(pendingsys3stakes, 2)

        drrecord2 = recordtablebreak.NewRow
        recordtablebreak.Rows.Add(drrecord2)

        drrecord2("System No.") = "System 4"

        drrecord2("No. Of Bets") = system4count

        drrecord2("No. Of Wins") = system4winscount
        If system4count > 0 Then
            strikerate = Math.Round((100 / system4count) * system4winscount, 2)
            averageodds = Math.Round(system4odds / system4count, 2)

        Else
            strikerate = 0
            averageodds = 0
        End If

        drrecord2("Strike Rate") = strikerate & "%"
        drrecord2("Average Odds") = averageodds
        drrecord2("Total Staked") = Math.Round(totalsystem4stake, 2)
        drrecord2("Profit") = Math.Round(profitsystem4, 2)
        drrecord2("Pending Bets") = pendingsys4bets
        drrecord2("Pending Stakes") = Math.Round(pendingsys4stakes, 2)

        drrecord2 = recordtablebreak.NewRow
        recordtablebreak.Rows.Add(drrecord2)

        drrecord2("System No.") = "System 5"

        drrecord2("No. Of Bets") = system5count

        drrecord2("No. Of Wins") = system5winscount
        If system5count > 0 Then
            strikerate = Math.Round((100 / system5count) * system5winscount, 2)
            averageodds = Math.Round(system5odds / system5count, 2)

        Else
            strikerate = 0
            averageodds = 0
        End If

        drrecord2("Strike Rate") = strikerate & "%"
        drrecord2("Average Odds") = averageodds
        drrecord2("Total Staked") = Math.Round(totalsystem5stake, 2)
        drrecord2("Profit") = Math.Round(profitsystem5, 2)
        drrecord2("Pending Bets") = pendingsys5bets
        drrecord2("Pending Stakes") = Math.Round(pendingsys5stakes, 2)

        drrecord2 = recordtablebreak.NewRow
        recordtablebreak.Rows.Add(drrecord2)

        drrecord2("System No.") = "System 6"

        drrecord2("No. Of Bets") = system6count

        drrecord2("No. Of Wins") = system6winscount
        If system6count > 0 Then
            strikerate = Math.Round((100 / system6count) * system6winscount, 2)
            averageodds = Math.Round(system6odds / system6count, 2)

        Else
            strikerate = 0
            averageodds = 0
        End If

        drrecord2("Strike Rate") = strikerate & "%"
        drrecord2("Average Odds") = averageodds
        drrecord2("Total Staked") = Math.Round(totalsystem6stake, 2)
        drrecord2("Profit") = Math.Round(profitsystem6, 2)
        drrecord2("Pending Bets") = pendingsys6bets
        drrecord2("Pending Stakes") = Math.Round(pendingsys6stakes, 2)

        drrecord2 = recordtablebreak.NewRow
        recordtablebreak.Rows.Add(drrecord2)

        drrecord2("System No.") = "System 7"

        drrecord2("No. Of Bets") = system7count

        drrecord2("No. Of Wins") = system7winscount
        If system7count > 0 Then
            strikerate = Math.Round((100 / system7count) * system7winscount, 2)
            averageodds = Math.Round(system7odds / system7count, 2)

        Else
            strikerate = 0
            averageodds = 0
        End If

        drrecord2("Strike Rate") = strikerate & "%"
        drrecord2("Average Odds") = averageodds
        drrecord2("Total Staked") = Math.Round(totalsystem7stake, 2)
        drrecord2("Profit") = Math.Round(profitsystem7, 2)
        drrecord2("Pending Bets") = pendingsys7bets
        drrecord2("Pending Stakes") = Math.Round(pendingsys7stakes, 2)

        drrecord2 = recordtablebreak.NewRow
        recordtablebreak.Rows.Add(drrecord2)

        drrecord2("System No.") = "System 8"

        drrecord2("No. Of Bets") = system8count

        drrecord2("No. Of Wins") = system8winscount
        If system8count > 0 Then
            strikerate = Math.Round((100 / system8count) * system8winscount, 2)
            averageodds = Math.Round(system8odds / system8count, 2)

        Else
            strikerate = 0
            averageodds = 0
        End If

        drrecord2("Strike Rate") = strikerate & "%"
        drrecord2("Average Odds") = averageodds
        drrecord2("Total Staked") = Math.Round(totalsystem8stake, 2)
        drrecord2("Profit") = Math.Round(profitsystem8, 2)
        drrecord2("Pending Bets") = pendingsys8bets
        drrecord2("Pending Stakes") = Math.Round(pendingsys8stakes, 2)

        ' A new DataView is bound after all rows are filled so the grid shows the rebuilt table.
        Dim dvrecord2 As New DataView(recordtablebreak)
        record2.DataSource = dvrecord2


        ' Rebinding can regenerate the grid's columns, so fonts, colours and sort modes are
        ' reapplied after every update.
        finalrecorddisplay2()
    End Sub

    ''' <summary>
    ''' Must run before updaterec2, which writes these column names; calling it again drops existing
    ''' rows and recreates the columns.
    ''' </summary>
    Public Sub setuprecord2()

        recordtablebreak.Columns.Clear()
        recordtablebreak.Rows.Clear()

        ' Every column is String, so numeric summary values are held as text and sort or compare
        ' as text.
        recordtablebreak.Columns.Add("System No.", GetType(String))
        recordtablebreak.Columns.Add("No. Of Bets", GetType(String))
        recordtablebreak.Columns.Add("No. Of Wins", GetType(String))
        recordtablebreak.Columns.Add("Strike Rate", GetType(String))
        recordtablebreak.Columns.Add("Average Odds", GetType(String))
        recordtablebreak.Columns.Add("Total Staked", GetType(String))
        recordtablebreak.Columns.Add("Profit", GetType(String))
        recordtablebreak.Columns.Add("Pending Bets", GetType(String))
        recordtablebreak.Columns.Add("Pending Stakes", GetType(String))

        Dim dvrecord2 As New DataView(recordtablebreak)
        record2.DataSource = dvrecord2


        ' Binding the view just above gives the grid the named columns that finalrecorddisplay2
        ' looks up.
        finalrecorddisplay2()
    End Sub


    ''' <summary>
    ''' Looks up grid columns by the names from setuprecord2, so it needs the grid already bound to
    ''' that table or the lookups fail.
    ''' </summary>
    Public Sub finalrecorddisplay2()
        record2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        record2.Columns("System No.").DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
        record2.Columns("Pending Bets").DefaultCellStyle.BackColor = Color.Cornsilk
        record2.Columns("Pending Stakes").DefaultCellStyle.BackColor = Color.Cornsilk
        ' Any error from clearing the current cell or scrolling is swallowed so the rest of the
        ' layout still runs.
        Try
            ' Clear the CurrentCell.'
            record2.CurrentCell = Nothing
            ' Scroll to the last row.'
            If record2.RowCount > 0 Then
                ' Makes the last summary row the first visible one where the grid is short enough
                ' to scroll.
                record2.FirstDisplayedScrollingRowIndex = record2.RowCount - 1
            End If
        Catch
        End Try

        ' Sorting is disabled so the rows stay in System 1 to System 8 order.
        For Each col As DataGridViewColumn In record2.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        record2.BackgroundColor = Color.White
    End Sub

    ''' <summary>
    ''' Runs for each cell as it paints; e.Value holds the stored text and is compared with zero
    ''' through late-bound conversion, and any conversion failure is swallowed, leaving the default
    ''' style.
    ''' </summary>
    Private Sub record2_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles record2.CellFormatting
        Try
            If e.ColumnIndex = record2.Columns("Profit").Index Then
                ' Positive profit is navy, zero black and negative maroon, all in the shared bold
                ' font. Example: "19" shows navy and "-20" maroon.
                If e.Value > 0 Then
                    e.CellStyle.ForeColor = Color.Navy
                    e.CellStyle.Font = profitfont
                ElseIf e.Value = 0 Then
                    e.CellStyle.ForeColor = Color.Black
                    e.CellStyle.Font = profitfont
                Else
                    e.CellStyle.ForeColor = Color.Maroon
                    e.CellStyle.Font = profitfont
                End If
            End If
            ' A system with no settled bets gets its whole row greyed; otherwise the row is reset
            ' to white, since the same row can change between updates.
            If e.ColumnIndex = record2.Columns("No. Of Bets").Index Then
                If e.Value = 0 Then
                    record2.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Gainsboro
                Else
                    record2.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
                End If
            End If

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Closes the form; the summary table lives only as long as this form.
    ''' </summary>
    Private Sub ok_Click(sender As Object, e As EventArgs) Handles ok.Click
        Me.Close()
    End Sub
End Class
