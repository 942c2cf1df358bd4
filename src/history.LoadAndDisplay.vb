' Sets up and refreshes a bet history grid. On load it collapses the edit panel, copies the
' history commission settings from profilesettings1 into their controls, rebuilds the historytable
' schema and binds a DataView of it to the record grid. finalrecorddisplay then lays out that
' grid, showgraph runs, and initialload fills the profile list from the staking database. The
' refresh button writes the commission controls back to profilesettings1, checks the date range
' and calls updaterec. Both the load handler and the refresh button then enable reportgo only if
' the grid has rows.
Imports System.Data.SQLite
Imports System.Windows.Forms
Imports DevComponents
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports Newtonsoft.Json
Imports System.Drawing
Imports Microsoft


Partial Public Class history
    Inherits System.Windows.Forms.Form

    Private WithEvents CheckBoxX7 As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents CheckBoxX8 As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents CheckBoxX10 As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents exclude As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents totalstakes As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX6 As DevComponents.DotNetBar.LabelX

    Private Sub history_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        editbetdets.Expanded = False
        editbetdets.TitlePanel.Visible = False
        ProgressBarX1.Value = 0
        ' These two values go back into profilesettings1 when ButtonX1 is clicked, so the setting
        ' survives between visits to this form.
        comm.Value = profilesettings1.comhistory
        comcheck.Checked = profilesettings1.comswitchhistory
        ComboBoxEx1.SelectedIndex = 1

        ' Only the end date is defaulted here; the start date input1 keeps whatever value it
        ' already has.
        input2.Value = DateTime.Now


        ' The table is emptied of both columns and rows first, because adding a column name that
        ' already exists to a DataTable throws.
        historytable.Columns.Clear()
        historytable.Rows.Clear()

        ' finalrecorddisplay looks these columns up by their exact names, so renaming one here
        ' needs the same change there.
        historytable.Columns.Add("Date", GetType(String))
        historytable.Columns.Add("System", GetType(String))
        historytable.Columns.Add("Linked", GetType(String))
        historytable.Columns.Add("Race Dets", GetType(String))
        historytable.Columns.Add("MarketId", GetType(String))
        historytable.Columns.Add("Market", GetType(String))
        historytable.Columns.Add("Type", GetType(String))
        historytable.Columns.Add("Bet Ref", GetType(String))
        historytable.Columns.Add("Selection", GetType(String))
        historytable.Columns.Add("Odds", GetType(Double))
        historytable.Columns.Add("Stake", GetType(Double))
        historytable.Columns.Add("Result", GetType(String))
        historytable.Columns.Add("Profit", GetType(Double))
        historytable.Columns.Add("C.Profit", GetType(Double))
        historytable.Columns.Add("£1 Profit", GetType(Double))
        historytable.Columns.Add("£1 C.Profit", GetType(Double))
        ' Archive is kept as data but is hidden in the grid by finalrecorddisplay, as is MarketId.
        historytable.Columns.Add("Archive", GetType(Integer))

        ' The grid is bound to a view rather than to the table itself, so the view can be filtered
        ' without changing historytable.
        Dim dv As New DataView(historytable)
        record.DataSource = dv

        finalrecorddisplay()
        showgraph()
        initialload()

        record.BackgroundColor = Color.White
        ' The same rows check is repeated after each refresh in ButtonX1_Click.
        If record.Rows.Count > 0 Then
            reportgo.Enabled = True
        Else
            reportgo.Enabled = False
        End If

    End Sub

    Sub initialload()

        profilelist.Items.Clear()

        Dim ustakingdbcon As New SQLiteConnection("Data Source=" & databasestrings.dblink & "\settings\ustaking.db3;Version=3;")
        Dim ustakingcmd As String
        ' Sorting on UPPER(profile) ignores case, so "alpha", "Beta" and "charlie" appear in that
        ' order.
        ustakingcmd = "SELECT DISTINCT profile FROM Ustaking ORDER BY UPPER(profile) ASC"

        ustakingcmd = ustakingcmd & ";"

        Dim ustakingcmd1 As New SQLiteCommand(ustakingcmd, ustakingdbcon)

        Try

            ustakingdbcon.Open()

            Dim pr As SQLiteDataReader = ustakingcmd1.ExecuteReader
            While pr.Read
                profilelist.Items.Add(pr("profile"))
            End While
            pr.Close()

        Catch myerror As SQLiteException
            ' Only SQLite errors are caught here, and the list keeps any profiles read before the
            ' error.
            MessageBox.Show(myerror.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The connection is closed whether the query succeeded or not.
            ustakingdbcon.Close()
        End Try

        If profilelist.Items.Count > 0 Then
            Try
                ' Both branches select the current profile by value; if that assignment throws,
                ' the first profile in the list is selected instead.
                If profile = "Default" Then
                    profilelist.SelectedItem = "Default"
                Else
                    profilelist.SelectedItem = profile
                End If

            Catch
                profilelist.SelectedIndex = 0
            End Try
        End If

    End Sub

    Sub finalrecorddisplay()

        ' The button column is added only once, so later calls of this method do not add a second
        ' Edit column.
        If (record.Columns.Contains(column1)) = True Then

        Else
            record.Columns.Add(column1)
        End If

        column1.UseColumnTextForButtonValue = False
        column1.Style = CType(3, eDotNetBarStyle)
        ' Moving the column to display position 0 shows the Edit button first, even though it was
        ' added after the data-bound columns.
        column1.DisplayIndex = 0
        column1.Width = 30
        column1.FlatStyle = FlatStyle.Standard
        column1.DefaultCellStyle.ForeColor = Color.Navy

        For Each row As DataGridViewRow In record.Rows
            row.Cells(0).Value = "Edit"
        Next
        record.Columns("Date").DefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Regular)
        record.Columns("Race Dets").HeaderCell.Style.Font = New Font("Arial", 8, FontStyle.Regular)
        record.Columns("£1 Profit").HeaderCell.Style.Font = New Font("Arial", 8, FontStyle.Regular)
        record.Columns("£1 C.Profit").HeaderCell.Style.Font = New Font("Arial", 8, FontStyle.Regular)

        ' Any exception in this layout block, such as a missing column name, silently skips the
        ' remaining width and visibility settings.
        Try

            record.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            record.Columns(0).Width = 35
            record.Columns("Date").Width = 128
            record.Columns("System").Width = 55
            record.Columns("Linked").Width = 55
            record.Columns("Race Dets").Width = 65
            record.Columns("MarketId").Width = 65
            record.Columns("MarketId").Visible = False
            record.Columns("Market").Width = 46
            record.Columns("Type").Width = 40
            record.Columns("Bet Ref").Width = 90
            record.Columns("Selection").Width = 60
            record.Columns("Odds").Width = 40
            record.Columns("Stake").Width = 45
            record.Columns("Result").Width = 80
            record.Columns("Profit").Width = 50
            record.Columns("C.Profit").Width = 52
            record.Columns("£1 Profit").Width = 55
            record.Columns("£1 C.Profit").Width = 64
            record.Columns("Archive").Visible = False
            Try
                record.CurrentCell = Nothing
            Catch
            End Try

        Catch
        End Try

        ' Header sorting is turned off for every column, including the Edit button column.
        For Each column As DataGridViewColumn In record.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        setscroll()

    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

        Try

            ' The commission settings are saved before the date check, so they are kept even when
            ' the date range is rejected.
            profilesettings1.comhistory = comm.Value
            profilesettings1.comswitchhistory = comcheck.Checked

            ' For example, a start date of the 10th with an end date of the 5th stops here, before
            ' updaterec runs.
            If input1.Value > input2.Value Then
                Using centeredmessagebox As New Centered_MessageBox(Me)
                    MessageBox.Show("Start date cannot be greater than end date. Please check your date range")
                End Using
                Exit Sub
            End If

            updaterec()

            ProgressBarX1.Value = 0

        Catch
            ' Any failure while saving the settings or running updaterec ends up in this one
            ' generic message.
            MessageBox.Show("Unable to fetch data. Please try again")
        End Try

        ' This check also runs after a failed fetch, so reportgo still follows whatever rows the
        ' grid holds.
        If record.Rows.Count > 0 Then
            reportgo.Enabled = True
        Else
            reportgo.Enabled = False
        End If

    End Sub

End Class
