Imports System.Data.SQLite

Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The market grid's rows: the runner's name in column 0, its Win, Place and Extra Place back
    ''' and lay prices, and one cell per system (columns 7 to 14) that adds the runner to that
    ''' system when clicked (marketdata_CellClick).
    ''' </summary>
    Public marketdatatable As New DataTable

    ''' <summary>
    ''' Each system's staking plan on its plan button.
    ''' </summary>
    Public Sub updatebuttontitles()
        system1button.Text = system1variables.selectedplan
        system2button.Text = system2variables.selectedplan
        system3button.Text = system3variables.selectedplan
        system4button.Text = system4variables.selectedplan
        system5button.Text = system5variables.selectedplan
        system6button.Text = system6variables.selectedplan
        system7button.Text = system7variables.selectedplan
        system8button.Text = system8variables.selectedplan
    End Sub

    ''' <summary>
    ''' Each system's alias on its own panel and on its linked panel. A system with no alias
    ''' ("None" or empty) keeps its name, System 1 to System 8.
    ''' </summary>
    Public Sub updatealiasnames()
        Dim names() As DevComponents.DotNetBar.LabelX = {system1l, system2l, system3l, system4l, system5l, system6l, system7l, system8l}
        Dim linkednames() As DevComponents.DotNetBar.LabelX = {system1lm, system2lm, system3lm, system4lm, system5lm, system6lm, system7lm, system8lm}
        For i As Integer = 0 To 7
            Dim name As String = "System " & (i + 1)
            Dim systemalias As String = systemvariables(i + 1).systemalias
            If systemalias <> "" And systemalias <> "None" Then name = systemalias
            names(i).Text = name
            linkednames(i).Text = name
        Next
        ' The series window (universal.loadup) shows the aliases kept in othervariables.
        system1alias = system1variables.systemalias
        system2alias = system2variables.systemalias
        system3alias = system3variables.systemalias
        system4alias = system4variables.systemalias
        system5alias = system5variables.systemalias
        system6alias = system6variables.systemalias
        system7alias = system7variables.systemalias
        system8alias = system8variables.systemalias
    End Sub

    ''' <summary>
    ''' Works out every system's next stake from its plan, as a profile change does.
    ''' </summary>
    Public Sub updateallstakes()
        updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
        updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
        updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
        updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
        updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
        updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
        updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
        updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
    End Sub

    ''' <summary>
    ''' The columns of today's record (recordtable, shown in record), as the ledger shows them.
    ''' </summary>
    Public Sub setuprecord()
        recordtable.Columns.Clear()
        recordtable.Rows.Clear()
        recordtable.Columns.Add("Date", GetType(String))
        recordtable.Columns.Add("System", GetType(String))
        recordtable.Columns.Add("Linked", GetType(String))
        recordtable.Columns.Add("Race Dets", GetType(String))
        recordtable.Columns.Add("MarketId", GetType(String))
        recordtable.Columns.Add("Market", GetType(String))
        recordtable.Columns.Add("Type", GetType(String))
        recordtable.Columns.Add("Bet Ref", GetType(String))
        recordtable.Columns.Add("Selection", GetType(String))
        recordtable.Columns.Add("Odds", GetType(Double))
        recordtable.Columns.Add("Stake", GetType(Double))
        recordtable.Columns.Add("Result", GetType(String))
        recordtable.Columns.Add("Profit", GetType(Double))
        recordtable.Columns.Add("C.Profit", GetType(Double))

        record.DataSource = New DataView(recordtable)
        record.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        record.Columns("MarketId").Visible = False
        For Each col As DataGridViewColumn In record.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ''' <summary>
    ''' Defines the columns that updaterec, finalrecorddisplay2 and the formatting handler look up
    ''' by name (as report.setuprecord2).
    ''' </summary>
    Public Sub setuprecord2()
        recordtablebreak.Columns.Clear()
        recordtablebreak.Rows.Clear()

        recordtablebreak.Columns.Add("System No.", GetType(String))
        recordtablebreak.Columns.Add("No. Of Bets", GetType(String))
        recordtablebreak.Columns.Add("No. Of Wins", GetType(String))
        recordtablebreak.Columns.Add("Strike Rate", GetType(String))
        recordtablebreak.Columns.Add("Average Odds", GetType(String))
        recordtablebreak.Columns.Add("Total Staked", GetType(String))
        recordtablebreak.Columns.Add("Profit", GetType(String))
        recordtablebreak.Columns.Add("Pending Bets", GetType(String))
        recordtablebreak.Columns.Add("Pending Stakes", GetType(String))

        record2.DataSource = New DataView(recordtablebreak)

        finalrecorddisplay2()
    End Sub

    ''' <summary>
    ''' Reapplies column styles and grid settings after each rebind (as report.finalrecorddisplay2).
    ''' </summary>
    Public Sub finalrecorddisplay2()
        record2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        record2.Columns("System No.").DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
        record2.Columns("Pending Bets").DefaultCellStyle.BackColor = Color.Cornsilk
        record2.Columns("Pending Stakes").DefaultCellStyle.BackColor = Color.Cornsilk
        Try
            record2.CurrentCell = Nothing
            If record2.RowCount > 0 Then
                record2.FirstDisplayedScrollingRowIndex = record2.RowCount - 1
            End If
        Catch
        End Try

        For Each col As DataGridViewColumn In record2.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        record2.BackgroundColor = Color.White
    End Sub

    ''' <summary>
    ''' Reloads today's bets of this profile (from the start of the betting day) into the record,
    ''' works out each bet's profit with the day commission, the day's totals (daysprofit, and
    ''' daysprofitminusawaits, which also takes off what the bets still awaiting a result can lose),
    ''' each system's running total for the day and the per-system summary in record2. The record,
    ''' the number of bets, strike rate and profit/loss show the system chosen in ComboBoxEx1.
    ''' </summary>
    Public Sub updaterec()
        Dim dat As New DataTable
        Dim conn As New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")
        Dim command As New SQLiteCommand("SELECT * FROM Log WHERE Profile = @profile AND Date >= @start ORDER BY Date ASC", conn)
        command.Parameters.AddWithValue("@profile", profile)
        command.Parameters.AddWithValue("@start", bettingdaystart.ToString("yyyy-MM-dd HH:mm"))
        Try
            conn.Open()
            Dim da As New SQLiteDataAdapter(command)
            da.Fill(dat)
        Catch ex As SQLiteException
            savelog("Record update failed - " & ex.Message)
        Finally
            conn.Close()
        End Try

        recordtable.Rows.Clear()
        Dim total As Double = 0
        Dim awaiting As Double = 0
        Dim cum(7) As Double
        Dim bets(7), wins(7), pendingbets(7) As Integer
        Dim odds(7), staked(7), pendingstakes(7) As Double
        For Each row As DataRow In dat.Rows
            Dim stake As Double = Val(row("Stake").ToString)
            Dim price As Double = Val(row("Odds").ToString)
            Dim result As String = row("Result").ToString
            Dim lay As Boolean = row("Type").ToString <> "BACK"
            Dim profit As Double = 0
            If result = "Won" Or result = "Assume Won" Then
                ' A won back earns stake * (odds - 1), a won lay the backer's stake, less commission.
                profit = If(lay, stake, stake * price - stake)
                profit = Math.Round(profit / 100 * (100 - profilesettings1.comdaily), 2)
            ElseIf result = "Lost" Or result = "Assume Lost" Then
                profit = If(lay, -Math.Round(stake * price - stake, 2), -stake)
            End If
            total = Math.Round(total + profit, 2)
            If result = "Awaits" Then awaiting += If(lay, stake * price - stake, stake)

            Dim newrow As DataRow = recordtable.NewRow
            newrow("Date") = row("Date")
            newrow("System") = row("System")
            newrow("Linked") = If(row("System").ToString = row("Mastersystem").ToString, "N/A", row("Mastersystem"))
            newrow("Race Dets") = row("RaceDets")
            newrow("MarketId") = row("MarketId")
            newrow("Market") = row("BetType")
            newrow("Type") = row("Type")
            newrow("Bet Ref") = row("Betref")
            newrow("Selection") = row("Selection")
            newrow("Odds") = price
            newrow("Stake") = stake
            newrow("Result") = result
            newrow("Profit") = profit
            newrow("C.Profit") = total
            recordtable.Rows.Add(newrow)

            Dim n As Integer = CInt(Val(row("System").ToString.Replace("System", ""))) - 1
            If n < 0 Or n > 7 Then Continue For
            cum(n) = Math.Round(cum(n) + profit, 2)
            If result = "Awaits" Then
                pendingbets(n) += 1
                pendingstakes(n) += stake
            ElseIf result = "Won" Or result = "Assume Won" Or result = "Lost" Or result = "Assume Lost" Then
                bets(n) += 1
                odds(n) += price
                staked(n) += stake
                If profit > 0 Then wins(n) += 1
            End If
        Next

        daysprofit = total
        daysprofitminusawaits = Math.Round(total - awaiting, 2)
        daysprofittext.Text = total.ToString("0.00")
        daysprofittext.ForeColor = If(total < 0, Color.Maroon, Color.Navy)

        ' The record and its totals show the system chosen in ComboBoxEx1, or every system.
        Dim shown As Integer = If(ComboBoxEx1.SelectedIndex > 0, CInt(Val(ComboBoxEx1.Text.Replace("System", ""))), 0)
        CType(record.DataSource, DataView).RowFilter = If(shown = 0, "", "System = 'System" & shown & "'")
        Dim betcount, wincount As Integer
        Dim shownprofit As Double = 0
        For n As Integer = 0 To 7
            If shown = 0 Or shown = n + 1 Then
                betcount += bets(n)
                wincount += wins(n)
                shownprofit += cum(n)
            End If
        Next
        betno.Text = betcount.ToString
        strike.Text = If(betcount = 0, "0", Math.Round(wincount / betcount * 100, 2) & "%")
        proloss.Text = Math.Round(shownprofit, 2).ToString("0.00")

        recordtablebreak.Rows.Clear()
        For n As Integer = 0 To 7
            recordtablebreak.Rows.Add("System " & (n + 1), bets(n), wins(n),
                                      If(bets(n) = 0, "0", Math.Round(wins(n) / bets(n) * 100, 2) & "%"),
                                      If(bets(n) = 0, "0", Math.Round(odds(n) / bets(n), 2).ToString),
                                      Math.Round(staked(n), 2), cum(n), pendingbets(n), Math.Round(pendingstakes(n), 2))
        Next
        finalrecorddisplay2()
        If record.RowCount > 0 Then record.FirstDisplayedScrollingRowIndex = record.RowCount - 1
    End Sub

    Private Sub ComboBoxEx1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEx1.SelectedIndexChanged
        If recordtable.Columns.Count > 0 Then updaterec()
    End Sub

    ''' <summary>
    ''' The grids' backgrounds.
    ''' </summary>
    Public Sub setcolours()
        marketdata.BackgroundColor = Color.White
        record.BackgroundColor = Color.White
        record2.BackgroundColor = Color.White
        racelist.BackgroundColor = Color.White
    End Sub

    ''' <summary>
    ''' The day commission that updaterec takes from winnings, from the profile.
    ''' </summary>
    Public Sub setcom()
        daycom.Value = profilesettings1.comdaily
    End Sub

    ''' <summary>
    ''' Shows on the window's title whether this copy is registered.
    ''' </summary>
    Public Sub regdisplay()
        If isregistered Then
            Me.Text = "LANTAVAN - The Bet Machine - Registered"
        Else
            Me.Text = "LANTAVAN - The Bet Machine - Unregistered"
        End If
    End Sub

    ''' <summary>
    ''' The market grid's columns (see marketdatatable). The lay columns show only with showlay.
    ''' </summary>
    Public Sub displaydata()
        marketdatatable.Columns.Clear()
        marketdatatable.Rows.Clear()
        marketdatatable.Columns.Add("Selection", GetType(String))
        marketdatatable.Columns.Add("Win", GetType(String))
        marketdatatable.Columns.Add("Win Lay", GetType(String))
        marketdatatable.Columns.Add("Place", GetType(String))
        marketdatatable.Columns.Add("Place Lay", GetType(String))
        marketdatatable.Columns.Add("Extra Place", GetType(String))
        marketdatatable.Columns.Add("Extra Place Lay", GetType(String))
        For i As Integer = 1 To 8
            marketdatatable.Columns.Add("S" & i, GetType(String))
        Next
        marketdata.DataSource = New DataView(marketdatatable)
        marketdata.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        marketdata.Columns("Selection").FillWeight = 300
        For Each name As String In {"Win Lay", "Place Lay", "Extra Place Lay"}
            marketdata.Columns(name).Visible = showlay
        Next
        For Each col As DataGridViewColumn In marketdata.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ''' <summary>
    ''' The orange dot on each switched-on system that is running on its test stake.
    ''' </summary>
    Public Sub updatetestmodedot()
        Dim running() As Boolean = {system1, system2, system3, system4, system5, system6, system7, system8}
        Dim names() As DevComponents.DotNetBar.LabelX = {system1l, system2l, system3l, system4l, system5l, system6l, system7l, system8l}
        For i As Integer = 0 To 7
            If running(i) And systemvariables(i + 1).useteststake Then
                names(i).BackgroundStyle.BackgroundImage = My.Resources.orange14
                names(i).BackgroundStyle.BackgroundImagePosition = CType(3, DevComponents.DotNetBar.eStyleBackgroundImage)
            Else
                names(i).BackgroundStyle.BackgroundImage = Nothing
            End If
            names(i).Invalidate()
        Next
    End Sub

    ''' <summary>
    ''' True when the profile's last full market refresh (Uuser.lastrefresh, unix seconds) is less
    ''' than the given number of minutes ago.
    ''' </summary>
    Public Function checkforlastbigrefresh(minutes As Integer) As Boolean
        Dim conn As New SQLiteConnection("Data Source=" & dblink & "\settings\usersettings.db3;Version=3;")
        Dim command As New SQLiteCommand("SELECT lastrefresh FROM Uuser WHERE profile = @profile", conn)
        command.Parameters.AddWithValue("@profile", profile)
        Try
            conn.Open()
            Dim last As Object = command.ExecuteScalar()
            If last Is Nothing OrElse last Is DBNull.Value Then Return False
            Return getunixtimestamp() - CLng(last) < minutes * 60
        Catch ex As SQLiteException
            Return False
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Records now as the profile's last full market refresh.
    ''' </summary>
    Public Sub updatelastbigrefresh()
        Dim conn As New SQLiteConnection("Data Source=" & dblink & "\settings\usersettings.db3;Version=3;")
        Dim command As New SQLiteCommand("UPDATE Uuser SET lastrefresh = @now WHERE profile = @profile", conn)
        command.Parameters.AddWithValue("@now", getunixtimestamp())
        command.Parameters.AddWithValue("@profile", profile)
        Try
            conn.Open()
            command.ExecuteNonQuery()
        Catch ex As SQLiteException
            savelog("Last refresh time not saved - " & ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The day's Fast Results are cleared with the day's selections.
    ''' </summary>
    Public Sub clearfastresultsdictionary()
        fastresultstable.Rows.Clear()
        fastresultsdictionary.Clear()
    End Sub

End Class
