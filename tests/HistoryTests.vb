' The Historical Bet Ledger (history form) on a fresh program folder: bets in the log and its
' archive fetched with their profit after commission, one result edited, one bet deleted, the
' breakdown by system, and the commission kept when the ledger closes.
Imports System.Data.SQLite
Imports System.Reflection

Public Class HistoryTests

    Public Sub New()
        FreshProgramFolder()
        Global.LANTAVAN.My.MyProject.Forms.mainscreen.Show()
        changeprof("Default")
    End Sub

    Private Shared Function Stored(file As String, sql As String, ParamArray values As Object()) As Object
        Using conn As New SQLiteConnection("Data Source=" & dblink & file & ";Version=3;")
            conn.Open()
            Using cmd As New SQLiteCommand(sql, conn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A control of the form by its name (the ledger keeps most of them Private).</summary>
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Column(grid As DataGridView, name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    ''' <summary>Clicks the Edit button of a ledger row.</summary>
    Private Shared Sub ClickEdit(form As history, row As Integer)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.record, {New DataGridViewCellEventArgs(form.column1.Index, row)})
    End Sub

    <Fact>
    Public Sub LedgerShowsEditsDeletesAndBreaksDownTheBets()
        ' Today's bets as the program logs them (two on one market), and yesterday's in the archive.
        Dim today As String = Date.Now.ToString("yyyy-MM-dd")
        addrow(today & " 14:30:00", "System1", "14:30 Ascot", "1.1", "1", "H-1", "BACK", "Red Fox", 3, 10, "Won", "WIN", "", "", "", 0, 0, "System1", 1)
        addrow(today & " 14:30:05", "System1", "14:30 Ascot", "1.1", "1", "H-2", "BACK", "Blue Hat", 5, 4, "Lost", "WIN", "", "", "", 0, 0, "System1", 1)
        addrow(today & " 15:00:00", "System2", "15:00 York", "1.2", "1", "H-3", "LAY", "Green Day", 2.5, 8, "Awaits", "WIN", "", "", "", 0, 0, "System2", 1)
        Stored("\history\dataarchive.db3", "INSERT INTO log (Profile, Date, System, RaceDets, MarketID, BetRef, Type, Selection, Odds, Stake, Result, BetType, Mastersystem) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p2)",
               "Default", Date.Now.AddDays(-1).ToString("yyyy-MM-dd") & " 13:00:00", "System3", "13:00 Ayr", "0.9", "H-0", "BACK", "Old Boy", 4, 2, "Lost", "WIN")

        Using form As New history
            form.Show()
            Dim fetch As Button = Find(Of Button)(form, "ButtonX1")
            Dim label = Function(name As String) Find(Of Control)(form, name).Text

            ' The last 30 days at 5% commission on each market's net profit: the archive bet first,
            ' then today's; the winner on market 1.1 pays 5% of 20 - 4.
            Find(Of ComboBox)(form, "ComboBoxEx1").SelectedIndex = 6
            Find(Of DevComponents.Editors.DoubleInput)(form, "comm").Value = 5
            form.comcheck.Checked = True
            fetch.PerformClick()
            Assert.Equal({"Old Boy", "Red Fox", "Blue Hat", "Green Day"}, Column(form.record, "Selection"))
            Assert.Equal({"-2", "19.2", "-4", "0"}, Column(form.record, "Profit"))
            Assert.Equal({"-2", "17.2", "13.2", "13.2"}, Column(form.record, "C.Profit"))
            Assert.Equal({"4", "25%", "24", "13.2", "-0.05"}, {label("betno"), label("strikeno"), label("totalstakes"), label("profitno"), label("profitno2")})
            ' The P/L chart runs from 0 through each running total.
            Dim curve As ZedGraph.CurveItem = form.zg1.GraphPane.CurveList(0)
            Assert.Equal({0, -2, 17.2, 13.2, 13.2}, Enumerable.Range(0, curve.Points.Count).Select(Function(i) curve.Points(i).Y).ToArray())
            Assert.True(form.reportgo.Enabled)

            ' Blue Hat's result edited to Won: market 1.1's 1.80 commission is shared by its winners.
            ClickEdit(form, 2)
            Assert.Equal({"H-2", "Blue Hat", "0"}, {form.betreftext.Text, form.selectiontext.Text, CStr(form.editbetdets.Tag)})
            form.updateresult.SelectedItem = "Won"
            AnswerDialogs(CloseIt)
            form.ButtonX5.PerformClick()
            Assert.Equal("Won", Stored("\history\data.db3", "SELECT Result FROM log WHERE BetRef = @p0", "H-2"))
            Assert.Equal({"-2", "19", "15.2", "0"}, Column(form.record, "Profit"))
            Assert.Equal({"50%", "32.2"}, {label("strikeno"), label("profitno")})

            ' The archived bet deleted from the archive.
            ClickEdit(form, 0)
            Assert.Equal("1", CStr(form.editbetdets.Tag))
            AnswerDialogs(Sub(f) f.DialogResult = DialogResult.Yes, CloseIt)
            form.ButtonX6.PerformClick()
            Assert.Equal(0L, Stored("\history\dataarchive.db3", "SELECT COUNT(*) FROM log"))
            Assert.Equal({"Red Fox", "Blue Hat", "Green Day"}, Column(form.record, "Selection"))
            Assert.Equal("34.2", label("profitno"))

            ' The breakdown: System 1's two winners less 5% each, System 2's bet still pending.
            Dim breakdown As New List(Of String)
            AnswerDialogs(Sub(f)
                       For Each row As DataGridViewRow In Global.LANTAVAN.My.MyProject.Forms.report.record2.Rows
                           breakdown.Add(String.Join("|", row.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value))))
                       Next
                       f.Close()
                   End Sub)
            form.reportgo.PerformClick()
            Assert.Equal("System 1|2|2|100%|4|14|34.2|0|0", breakdown(0))
            Assert.Equal("System 2|0|0|0%|0|0|0|1|8", breakdown(1))

            ' Two backs on one race that loses overall (20 won, 25 lost): no commission, the winner keeps its 20.
            addrow(today & " 16:00:00", "System1", "16:00 Ripon", "1.3", "1", "H-4", "BACK", "Gold Cup", 3, 10, "Won", "WIN", "", "", "", 0, 0, "System1", 1)
            addrow(today & " 16:00:05", "System1", "16:00 Ripon", "1.3", "1", "H-5", "BACK", "Silver Lad", 2, 25, "Lost", "WIN", "", "", "", 0, 0, "System1", 1)
            fetch.PerformClick()
            Assert.Equal({"19", "15.2", "0", "20", "-25"}, Column(form.record, "Profit"))

            ' The commission is kept for the profile when the ledger closes.
            Find(Of DevComponents.Editors.DoubleInput)(form, "comm").Value = 2
            form.Close()
        End Using
        Assert.Equal(2.0, CDbl(Stored("\settings\ustaking.db3", "SELECT comlevelhistory FROM usettings WHERE profile = @p0", "Default")))
    End Sub

    <Fact>
    Public Sub LedgerKeepsItsBetsWhenTheDateRangeIsReversed()
        addrow(Date.Now.ToString("yyyy-MM-dd") & " 14:30:00", "System1", "14:30 Ascot", "1.1", "1", "H-1", "BACK", "Red Fox", 3, 10, "Won", "WIN", "", "", "", 0, 0, "System1", 1)
        Using form As New history
            form.Show()
            Dim fetch As Button = Find(Of Button)(form, "ButtonX1")
            fetch.PerformClick()
            ' A start date after the end date is pointed out, and nothing is fetched.
            Find(Of DevComponents.Editors.DateTimeAdv.DateTimeInput)(form, "input1").Value = Date.Now.AddDays(1)
            Dim titles As List(Of String) = AnswerDialogs(CloseIt)
            fetch.PerformClick()
            Assert.Single(titles)
            Assert.Equal({"Red Fox"}, Column(form.record, "Selection"))
        End Using
    End Sub
End Class
