' Lays out the bets grid for whichever staking plan the bets table carries. setcolumnwidths reads
' the plan name stored under the "plan" key of systemcalcs.systembets.ExtendedProperties and picks
' the matching branch of a long If/ElseIf chain. That branch sets pixel widths, visibility and
' on-screen order for the named columns of systembetsgrid. Every branch hides the System column,
' formats Date as two-digit day, month and year, and clears the current cell. Which extra columns
' appear, and where Flag sits, differs from plan to plan. Afterwards every column is made
' non-sortable; if the grid is hidden or the plan key is missing, nothing is changed.
Imports Microsoft.VisualBasic.CompilerServices
Imports System
Imports System.Windows.Forms
Imports System.Media
Imports System.Xml.Serialization
Imports System.Drawing.Printing

Partial Public Class universal
    Inherits System.Windows.Forms.Form

#Region "General Procedures"
    ''' <summary>
    ''' Every statement looks columns up by name, so the grid's columns must already exist when this
    ''' runs. Each branch assigns fixed widths and slots rather than adjusting the current ones. A
    ''' column that the new plan's branch does not touch keeps whatever an earlier call gave it, so
    ''' switching plans does not reset everything.
    ''' </summary>
    Sub setcolumnwidths()
        ' Returns before reading the plan or touching any column while the grid is hidden. A
        ' caller that shows the grid later has to call this again for the layout to take effect.
        If systembetsgrid.Visible = False Then Exit Sub
        ' An exception at any step ends up in the empty Catch below. Examples are a missing "plan"
        ' key, where the property collection yields Nothing and ToString fails, or a column name
        ' that the bound data lacks. The rest of that branch and the sort-mode loop are then
        ' skipped, so the grid can end up only partly laid out.
        Try

            ' The plan name is compared with = against each literal below, and only the first
            ' match runs. A value that equals none of them skips every branch, and only the
            ' sort-mode loop at the end is applied.
            Dim x As String = systemcalcs.systembets.ExtendedProperties.Item("plan").ToString

            If x = "Level/Perc." Then
                ' Level/Perc. layout: no plan-specific column is sized, and Flag is shown at 70
                ' pixels in slot 12. The visible columns sized here add up to 775 pixels
                ' (35+55+75+110+110+35+65+45+60+50+65+70), with System hidden and not counted.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 110
                systembetsgrid.Columns("Selection").Width = 110
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                ' DisplayIndex counts from 0 and includes hidden columns such as System, so 12 is
                ' the thirteenth position. Assigning it shifts every column between Flag's old and
                ' new positions by one.
                systembetsgrid.Columns("Flag").DisplayIndex = 12
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                ' The format gives two-digit day, month and year joined by hyphens. It changes
                ' only how date-typed cell values are shown; a column holding text is displayed
                ' unchanged.
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                ' Leaves the grid with no focused cell after the relayout. If the current cell
                ' holds an edit that cannot be committed, this assignment throws and the Catch
                ' takes over.
                systembetsgrid.CurrentCell = Nothing
            ElseIf x = "D alembert" Then
                ' D alembert layout adds the D alem. No. column at 80 pixels in slot 9, so it
                ' comes right after the first nine positions. Flag moves to slot 13, one later
                ' than in Level/Perc., because of that extra column. MarketID is 80 pixels here,
                ' against 65 in most other plans.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 100
                systembetsgrid.Columns("Selection").Width = 100
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 80
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("D alem. No.").Width = 80
                ' Within each branch, slots are assigned in rising order. Each move shifts the
                ' columns between a column's old and new positions, so reordering these lines can
                ' change where an earlier-placed column ends up.
                systembetsgrid.Columns("D alem. No.").DisplayIndex = 9
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 13
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing

            ElseIf x = "Parlay" Then
                ' Parlay mirrors the D alembert pattern with a 65-pixel Parlay No. column in slot
                ' 9 and Flag in slot 13. Race Dets and Selection are 100 pixels each and MarketID
                ' is back to 65.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 100
                systembetsgrid.Columns("Selection").Width = 100
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Parlay No.").Width = 65
                systembetsgrid.Columns("Parlay No.").DisplayIndex = 9
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 13
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing
            ElseIf x = "Pro" Then
                ' Pro has three extra columns: Target and Next Target in the adjacent slots 9 and
                ' 10, and S.Profit in slot 12. Slot 11 is left to whichever column already falls
                ' there. Race Dets and Selection are narrowed to 70 and 75, and Bet Ref is widened
                ' to 80.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 80
                systembetsgrid.Columns("Race Dets").Width = 70
                systembetsgrid.Columns("Selection").Width = 75
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Target").Width = 45
                systembetsgrid.Columns("Target").DisplayIndex = 9
                systembetsgrid.Columns("Next Target").Width = 45
                systembetsgrid.Columns("Next Target").DisplayIndex = 10
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("S.Profit").Width = 55
                systembetsgrid.Columns("S.Profit").DisplayIndex = 12
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                ' With three extra columns ahead of it, Flag lands three positions later than in
                ' Level/Perc. The visible columns sized in this branch total 850 pixels.
                systembetsgrid.Columns("Flag").DisplayIndex = 15
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Secure" Then
                ' Secure shows no plan-specific column and hides Flag, so no DisplayIndex is
                ' touched. Race Dets and Selection widen to 140 pixels each, and the visible sized
                ' columns total 765 pixels. Flag keeps the width and slot an earlier call gave it.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 140
                systembetsgrid.Columns("Selection").Width = 140
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Fixed" Then
                ' Fixed adds a single 45-pixel Target column in slot 9 and shows Flag in slot 13.
                ' Race Dets and Selection get 120 pixels each.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 120
                systembetsgrid.Columns("Selection").Width = 120
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Target").Width = 45
                systembetsgrid.Columns("Target").DisplayIndex = 9
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 13
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Kelly" Then
                ' Kelly hides Flag and adds no column. It is the only plan that sets MarketID to
                ' 60 rather than 65 or 80, and Race Dets and Selection take 150 pixels each.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 150
                systembetsgrid.Columns("Selection").Width = 150
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 60
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Square Root" Then
                ' Square Root assigns the Kelly values except for a 65-pixel MarketID: no extra
                ' column, Flag hidden, and 150-pixel Race Dets and Selection.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 150
                systembetsgrid.Columns("Selection").Width = 150
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Labouchere" Then
                ' Labouchere matches Level/Perc. in its columns and its Flag slot of 12. The only
                ' difference is Race Dets and Selection at 120 pixels instead of 110.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 120
                systembetsgrid.Columns("Selection").Width = 120
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 12
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Retirement" Then
                ' Retirement adds Target in slot 9 and a 50-pixel Divisor in slot 10, which pushes
                ' Flag to slot 14. Selection (115) is set 5 pixels narrower than Race Dets (120).
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 120
                systembetsgrid.Columns("Selection").Width = 115
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Target").Width = 45
                systembetsgrid.Columns("Target").DisplayIndex = 9
                systembetsgrid.Columns("Divisor").Width = 50
                systembetsgrid.Columns("Divisor").DisplayIndex = 10
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 14
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Bookies Bank" Then
                ' Bookies Bank puts a 95-pixel Bookies P. column in slot 12, directly before Flag
                ' in slot 13. This places it near the end of the row rather than at slot 9 beside
                ' Stake, where several plans put their extra column.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 100
                systembetsgrid.Columns("Selection").Width = 100
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Bookies P.").Width = 95
                systembetsgrid.Columns("Bookies P.").DisplayIndex = 12
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 13
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Bookies Bank V2" Then
                ' Bookies Bank V2 adds an 80-pixel Series Loss column in slot 11 and hides Flag.
                ' Bet Ref widens to 80, and Selection (150) is set wider than Race Dets (140).
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 80
                systembetsgrid.Columns("Race Dets").Width = 140
                systembetsgrid.Columns("Selection").Width = 150
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("Series Loss").Width = 80
                systembetsgrid.Columns("Series Loss").DisplayIndex = 11
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "XYZ" Then
                ' XYZ adds Multiple in slot 9 and S.Profit in slot 12, and shows Flag in slot 14.
                ' C.Profit is 60 pixels here, against 65 in most plans. The Lay XYZ branch further
                ' down assigns exactly these values.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 80
                systembetsgrid.Columns("Selection").Width = 100
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Multiple").Width = 50
                systembetsgrid.Columns("Multiple").DisplayIndex = 9
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("S.Profit").Width = 55
                systembetsgrid.Columns("S.Profit").DisplayIndex = 12
                systembetsgrid.Columns("C.Profit").Width = 60
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 14
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Up X Down Y" Then
                ' Up X Down Y has Multiple in slot 9 but no S.Profit, so Flag lands in slot 13,
                ' one earlier than in XYZ. Selection (120) is wider than Race Dets (100).
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 100
                systembetsgrid.Columns("Selection").Width = 120
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Multiple").Width = 50
                systembetsgrid.Columns("Multiple").DisplayIndex = 9
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 13
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "LP 28" Then
                ' LP 28 keeps Multiple in slot 9 but hides Flag. Race Dets is 130 pixels and
                ' Selection 150.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 130
                systembetsgrid.Columns("Selection").Width = 150
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Multiple").Width = 50
                systembetsgrid.Columns("Multiple").DisplayIndex = 9
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Recovery" Then
                ' Recovery shows a 55-pixel S.Deficit column in slot 11 and hides Flag. The
                ' Recovery Type 2, Recovery Type 3 and Lay % Recovery branches below assign the
                ' same values.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 130
                systembetsgrid.Columns("Selection").Width = 150
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45

                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("S.Deficit").Width = 55
                systembetsgrid.Columns("S.Deficit").DisplayIndex = 11
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Recovery Type 2" Then
                ' Recovery Type 2 uses the same values as Recovery but in its own branch, so
                ' changing one of these plans' widths leaves the others as they are.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 130
                systembetsgrid.Columns("Selection").Width = 150
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45

                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("S.Deficit").Width = 55
                systembetsgrid.Columns("S.Deficit").DisplayIndex = 11
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Recovery Type 3" Then
                ' Recovery Type 3 repeats the Recovery values once more. A change meant for all of
                ' these recovery plans has to be made in each branch separately.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 130
                systembetsgrid.Columns("Selection").Width = 150
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45

                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("S.Deficit").Width = 55
                systembetsgrid.Columns("S.Deficit").DisplayIndex = 11
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "SAW" Then
                ' SAW has the recovery-style S.Deficit in slot 11 but shows Flag in slot 13 at 85
                ' pixels, wider than the usual 70. Bet Ref is 80 and Selection 125.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 80
                systembetsgrid.Columns("Race Dets").Width = 110
                systembetsgrid.Columns("Selection").Width = 125
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45

                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("S.Deficit").Width = 55
                systembetsgrid.Columns("S.Deficit").DisplayIndex = 11
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 85
                systembetsgrid.Columns("Flag").DisplayIndex = 13
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Rolling Doubles" Then
                ' Rolling Doubles adds the 80-pixel 1St Leg Ret. column in slot 11, the slot the
                ' deficit column uses in the recovery plans, and hides Flag.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 120
                systembetsgrid.Columns("Selection").Width = 140
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45

                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                ' The column name has to match the grid column's name exactly as spelled, since
                ' every lookup here is by name.
                systembetsgrid.Columns("1St Leg Ret.").Width = 80
                systembetsgrid.Columns("1St Leg Ret.").DisplayIndex = 11
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Coup Master" Then
                ' Coup Master has the most extra columns of any plan. C.No. and C.Tar. sit in
                ' slots 9 and 10, Surplus and Rem. in slots 14 and 15, and Flag last in slot 16 at
                ' 80 pixels. Race Dets and Selection shrink to 70 and 65. C.No.'s 37 pixels is the
                ' only width that is not a multiple of 5.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 80
                systembetsgrid.Columns("Race Dets").Width = 70
                systembetsgrid.Columns("Selection").Width = 65
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("C.No.").Width = 37
                systembetsgrid.Columns("C.No.").DisplayIndex = 9
                systembetsgrid.Columns("C.Tar.").Width = 40
                systembetsgrid.Columns("C.Tar.").DisplayIndex = 10
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Surplus").Width = 50
                systembetsgrid.Columns("Surplus").DisplayIndex = 14
                systembetsgrid.Columns("Rem.").Width = 45
                systembetsgrid.Columns("Rem.").DisplayIndex = 15
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 80
                ' Slot 16 makes Flag the seventeenth position. The visible columns sized in this
                ' branch total 877 pixels (35+55+80+70+65+35+65+45+37+40+60+50+65+50+45+80).
                systembetsgrid.Columns("Flag").DisplayIndex = 16
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "1 Point" Then
                ' 1 Point adds a 60-pixel Debit column in slot 12, just before Flag in slot 13.
                ' Bet Ref gets 95 pixels, a width shared only with Lay 1 Point.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 95
                systembetsgrid.Columns("Race Dets").Width = 110
                systembetsgrid.Columns("Selection").Width = 130
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Debit").Width = 60
                systembetsgrid.Columns("Debit").DisplayIndex = 12
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").DisplayIndex = 13
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "i-TSM Plan" Then
                ' i-TSM Plan adds a 70-pixel All % column in slot 12 and hides Flag. Race Dets and
                ' Selection are 130 and 140.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 130
                systembetsgrid.Columns("Selection").Width = 140
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45

                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("All %").Width = 70
                systembetsgrid.Columns("All %").DisplayIndex = 12
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay Level/Perc." Then
                ' Lay Level/Perc. assigns exactly the same values as Level/Perc. at the top of the
                ' chain, with Flag shown in slot 12. Lay Liability, Lay Mixed and Lay Maria below
                ' do the same.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 110
                systembetsgrid.Columns("Selection").Width = 110
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 12
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay Liability" Then
                ' Lay Liability uses the same values as Lay Level/Perc. No liability-specific
                ' column is sized or moved in this branch.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 110
                systembetsgrid.Columns("Selection").Width = 110
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45

                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 12
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay Mixed" Then
                ' Lay Mixed repeats the Level/Perc. layout again, with 110-pixel Race Dets and
                ' Selection and Flag at 70 pixels in slot 12.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 110
                systembetsgrid.Columns("Selection").Width = 110
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 12

                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay Maria" Then
                ' Lay Maria is the fourth copy of the Level/Perc. layout. Editing one copy leaves
                ' the other three unchanged.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 110
                systembetsgrid.Columns("Selection").Width = 110
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 12

                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay Ladder" Then
                ' Lay Ladder narrows Race Dets and Selection to 90 pixels and shows Flag in slot
                ' 13.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 90
                systembetsgrid.Columns("Selection").Width = 90
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                ' S.No. gets a width but no DisplayIndex, so it stays in whatever position it
                ' already holds.
                systembetsgrid.Columns("S.No.").Width = 40
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 13
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay Kelly" Then
                ' Lay Kelly hides Flag and adds no column. Race Dets and Selection take 120 pixels
                ' here, against 150 in the Kelly branch.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 120
                systembetsgrid.Columns("Selection").Width = 120
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay 1-4" Then
                ' Lay 1-4 sizes S.Deficit to 50 pixels without moving it, unlike the recovery
                ' plans that place it in slot 11. Flag is shown in slot 13, and Race Dets and
                ' Selection are 80 and 90.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 80
                systembetsgrid.Columns("Selection").Width = 90
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("S.Deficit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 13
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay HiPro86 SP4" Then
                ' Lay HiPro86 SP4 hides Flag yet still assigns it a width and slot 12. A
                ' DataGridView column keeps its width and DisplayIndex while hidden, so these
                ' values apply if Flag is shown later.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 140
                systembetsgrid.Columns("Selection").Width = 140
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 12
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing

            ElseIf x = "Lay % Recovery" Then
                ' Lay % Recovery assigns the same values as Recovery: a 55-pixel S.Deficit column
                ' in slot 11, 130 and 150 pixels for Race Dets and Selection, and Flag hidden.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 130
                systembetsgrid.Columns("Selection").Width = 150
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("S.Deficit").Width = 55
                systembetsgrid.Columns("S.Deficit").DisplayIndex = 11
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay % Rec Liab" Then
                ' Lay % Rec Liab builds on that with a 50-pixel B.Liab column in slot 12, directly
                ' after S.Deficit in slot 11. Race Dets and Selection narrow to 120 each.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 120
                systembetsgrid.Columns("Selection").Width = 120
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45

                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("S.Deficit").Width = 55
                systembetsgrid.Columns("S.Deficit").DisplayIndex = 11
                systembetsgrid.Columns("B.Liab").Width = 50
                systembetsgrid.Columns("B.Liab").DisplayIndex = 12
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay XYZ" Then
                ' Lay XYZ is identical to the XYZ branch: Multiple in slot 9, S.Profit in slot 12,
                ' Flag in slot 14, and C.Profit at 60 pixels.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 80
                systembetsgrid.Columns("Selection").Width = 100
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Multiple").Width = 50
                systembetsgrid.Columns("Multiple").DisplayIndex = 9
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("S.Profit").Width = 55
                systembetsgrid.Columns("S.Profit").DisplayIndex = 12
                systembetsgrid.Columns("C.Profit").Width = 60
                systembetsgrid.Columns("Flag").Visible = True
                systembetsgrid.Columns("Flag").Width = 70
                systembetsgrid.Columns("Flag").DisplayIndex = 14
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay % Up Down" Then
                ' Lay % Up Down adds no column and hides Flag, with 120-pixel Race Dets and
                ' Selection. Lay Goff below assigns the same values.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 120
                systembetsgrid.Columns("Selection").Width = 120
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay Goff" Then
                ' Lay Goff repeats the Lay % Up Down values: no extra column and Flag hidden.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 75
                systembetsgrid.Columns("Race Dets").Width = 120
                systembetsgrid.Columns("Selection").Width = 120
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Flag").Visible = False

                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            ElseIf x = "Lay 1 Point" Then
                ' Lay 1 Point keeps the 95-pixel Bet Ref and the slot-12 Debit column of 1 Point
                ' but hides Flag. Race Dets widens to 140 and Selection to 150.
                systembetsgrid.Columns("No.").Width = 35
                systembetsgrid.Columns("Date").Width = 55
                systembetsgrid.Columns("System").Width = 80
                systembetsgrid.Columns("System").Visible = False
                systembetsgrid.Columns("Bet Ref").Width = 95
                systembetsgrid.Columns("Race Dets").Width = 140
                systembetsgrid.Columns("Selection").Width = 150
                systembetsgrid.Columns("Odds").Width = 35
                systembetsgrid.Columns("MarketID").Width = 65
                systembetsgrid.Columns("Stake").Width = 45
                systembetsgrid.Columns("Result").Width = 60
                systembetsgrid.Columns("Profit").Width = 50
                systembetsgrid.Columns("C.Profit").Width = 65
                systembetsgrid.Columns("Debit").Width = 60
                systembetsgrid.Columns("Debit").DisplayIndex = 12
                systembetsgrid.Columns("Flag").Visible = False
                systembetsgrid.Columns("Date").DefaultCellStyle.Format = "dd-MM-yy"
                systembetsgrid.CurrentCell = Nothing


            End If

            ' Runs after whichever branch matched, and also when none did, and covers hidden
            ' columns too, so clicking a header does not reorder the rows. It is not reached if an
            ' earlier statement threw. Columns added to the grid after this call keep their own
            ' sort mode until it runs again.
            For Each col As DataGridViewColumn In systembetsgrid.Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        Catch ex As Exception

        End Try

    End Sub

#End Region
End Class
