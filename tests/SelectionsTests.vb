' The Selections form of a system and the Selection Hunter's saved queries, schedule and expanded
' back-test, through their buttons, as a registered user on a fresh program folder.
Imports System.Data.SQLite
Imports System.Reflection
Imports Newtonsoft.Json.Linq

''' <summary>
''' Drives the Selections form of system 3 and the Selection Hunter's query, schedule and back-test
''' windows by clicking their buttons. Every test checks the globals or database rows that its
''' clicks leave behind. Modal dialogs are answered by Answer, which must be queued before the click
''' that opens them, since that click does not return until the dialog closes. The three served
''' cards differ in RaceClass (3, 2 and 5), which gives the hunter's filter a case to exclude.
''' </summary>
Public Class SelectionsTests
    Private Shared ReadOnly today As String = UkNow().ToString("yyyy-MM-dd")

    Public Sub New()
        Dim cards As String = autoschedulemodule.addincludes("")
        ServeRecords(New Dictionary(Of String, JArray) From {
            {"daily", New JArray(Card(cards, {{"Horse", "Alpha Runner"}, {"RaceDate", today}, {"DateTime", today & " 14:30:00"}, {"RaceClass", 3}, {"RaceMeet", "Ascot"}}),
                                 Card(cards, {{"Horse", "Bravo Runner"}, {"RaceDate", today}, {"DateTime", today & " 15:00:00"}, {"RaceClass", 2}, {"RaceMeet", "York"}}),
                                 Card(cards, {{"Horse", "Charlie Runner"}, {"RaceDate", today}, {"DateTime", today & " 15:30:00"}, {"RaceClass", 5}, {"RaceMeet", "Ascot"}}))}})
        FreshProgramFolder()
    End Sub

    ''' <summary>
    ''' Answers the next modal dialogs in turn, as a user would: a String is typed into the input
    ''' box and OK pressed, a DialogResult closes a message box with that answer.
    ''' </summary>
    Private Shared Sub Answer(ParamArray answers As Object())
        ' Answers are consumed in order, one for each modal dialog found.
        Dim queue As New Queue(Of Object)(answers)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The most recently opened modal form is taken as the dialog on top. Ticks that
                ' find no modal form, or find the queue empty, do nothing.
                Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                If dialog Is Nothing OrElse queue.Count = 0 Then Exit Sub
                Dim answer As Object = queue.Dequeue()
                If TypeOf answer Is String Then
                    ' This is a breadth-first walk of the dialog's control tree. The list grows
                    ' while it is indexed, and the loop stops once the index reaches its current
                    ' length. Integer.MaxValue only removes the upper bound.
                    Dim controls As New List(Of Control)({dialog})
                    For i As Integer = 0 To Integer.MaxValue
                        If i >= controls.Count Then Exit For
                        controls.AddRange(controls(i).Controls.Cast(Of Control))
                    Next
                    ' The first TextBox found is taken as the input box, and the button captioned
                    ' OK confirms it.
                    controls.OfType(Of TextBox).First().Text = CStr(answer)
                    controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                Else
                    ' Setting DialogResult on a modal form closes it with that answer.
                    dialog.DialogResult = CType(answer, DialogResult)
                End If
                ' Once the last answer is given, the timer stops itself, so it does not act on
                ' later dialogs.
                If queue.Count = 0 Then timer.Dispose()
            End Sub
        timer.Start()
    End Sub

    Private Shared Function Names(grid As DataGridView, column As String) As String()
        ' The placeholder new row is skipped, and the names are sorted, so assertions do not
        ' depend on grid order.
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(column).Value)).OrderBy(Function(n) n).ToArray()
    End Function

    <Fact>
    Public Sub SelectionsFormKeepsItsListsBlacklistAndSettings()
        ' The form acts on the system chosen here, so it must be set before the form is created.
        selectedsystemview = 3
        userselections3.Clear()
        Using form As New masterselections
            form.Show()
            form.master1.Value = True
            form.SuperTabControl2.SelectedTab = form.SuperTabItem3
            form.selectionsingle.Text = " o'brien star "
            form.ButtonX36.PerformClick()
            ' The entered name is trimmed, stripped of its apostrophe and put in capitals.
            Assert.Equal({"OBRIEN STAR"}, userselections3.Cast(Of String).ToArray())
            form.SuperTabControl2.SelectedTab = form.SuperTabItem1
            ' The live-grid tab lists the same stored name.
            Assert.Equal({"OBRIEN STAR"}, Names(form.livegrid, "Selection"))

            ' Blacklisted from the live grid, the runner is no longer picked in its market.
            selectarray = {"O'Brien Star", "Other Runner"}
            ' This is a market of two runners with back odds in step with the names. The blacklist
            ' check below runs against it.
            backoddsarray = {3.0, 4.0}
            Dim picked = Function() getsuitable(system3variables, userselections3, unnamedselections3, userconditions3, autoselections3, excelselections3, jsonselections3, unnamedselections3b)
            ' The market's "O'Brien Star" still matches the stored "OBRIEN STAR", so matching
            ' compares normalised names.
            Assert.Equal({"O'Brien Star"}, picked().Cast(Of String).ToArray())
            ' OnCellClick is protected. Calling it on cell (0, 0) selects the only row, so the
            ' blacklist button acts on that runner.
            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.livegrid, {New DataGridViewCellEventArgs(0, 0)})
            form.ButtonX17.PerformClick()
            Assert.Equal({"OBRIEN STAR"}, form.userblack.Items.Cast(Of String).ToArray())
            ' The blacklisted name is no longer picked from the same market.
            Assert.Empty(picked())
            form.ButtonX41.PerformClick()
            ' ButtonX41 empties the global blacklist as well as the form's list.
            Assert.Empty(blacklist)

            ' Confirm Changes of the automated tab keeps its favourite row in the profile.
            form.SuperTabControl2.SelectedTab = form.SuperTabItem5
            form.afavcheck1.Checked = True
            form.afavrank1.Value = 3
            form.ButtonX10.PerformClick()
            Using conn As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
                conn.Open()
                ' The profile row is read back directly, so the test checks what was written
                ' rather than what the form still shows.
                Using read = New SQLiteCommand("SELECT autofavcheck1, autofavrank1 FROM Ustaking WHERE profile='Default' AND system='System3'", conn).ExecuteReader()
                    Assert.True(read.Read())
                    Assert.Equal("True", read(0).ToString)
                    Assert.Equal("3", read(1).ToString)
                End Using
            End Using

            form.SuperTabControl2.SelectedTab = form.SuperTabItem3
            form.ButtonX27.PerformClick()
            ' ButtonX27 empties the system's list of selections.
            Assert.Empty(userselections3)
        End Using
    End Sub

    <Fact>
    Public Sub SavedQueryIsKeptLoadedRunAndItsTickedRunnersGoToASystem()
        Using form As New hunter
            form.Show()
            ' Each answer is queued just before the click whose input box it fills.
            Answer("Tests")
            ClickItem(form.ButtonItem1)
            Answer("Class 3 or less")
            ClickItem(form.ButtonItem5)
            ' The newly saved query is the one selected in the list.
            Assert.Equal("Class 3 or less", form.ListBox2.SelectedItem)

            form.f1.Checked = True
            form.c1.SelectedItem = "Race Class"
            form.o1.SelectedItem = "<="
            form.v1.Text = "3"
            ' The condition row is kept with ButtonX4, cleared with ButtonX6 (f1 unticked) and
            ' loaded back with ButtonX2. The three assertions show it returns intact.
            form.ButtonX4.PerformClick()
            form.ButtonX6.PerformClick()
            Assert.False(form.f1.Checked)
            form.ButtonX2.PerformClick()
            Assert.True(form.f1.Checked)
            Assert.Equal("Race Class", form.c1.SelectedItem)
            Assert.Equal("3", form.v1.Text)

            form.ButtonX10.PerformClick()
            ' Race Class <= 3 keeps Alpha (class 3) and Bravo (class 2) and drops Charlie (class
            ' 5).
            Assert.Equal({"Alpha Runner", "Bravo Runner"}, Names(form.resultsgrid, "Horse"))
            form.ButtonX8.PerformClick()
            form.u2.Checked = True
            userconditions2.Clear()
            ' With u2 ticked, the runners in the results are sent into system 2's conditions. They
            ' are keyed by capitalised name, and each carries the value asserted below.
            form.ButtonX13.PerformClick()
            Assert.Equal({"ALPHA RUNNER", "BRAVO RUNNER"}, userconditions2.Keys.OrderBy(Function(n) n).ToArray())
            Assert.Equal("1~1000", userconditions2("ALPHA RUNNER"))

            ' The Yes answer confirms ButtonItem2, after which only "Default" remains in ListBox1.
            Answer(DialogResult.Yes)
            ClickItem(form.ButtonItem2)
            Assert.Equal({"Default"}, form.ListBox1.Items.Cast(Of String).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ScheduleFormSavesTheRowsTheMainLoopRuns()
        Using form As New hunterschedule("schedule")
            form.Show()
            ' A row typed into the grid's new row and saved straight away.
            form.grid.CurrentCell = form.grid.Rows(form.grid.NewRowIndex).Cells(0)
            For Each typed In New Dictionary(Of String, Object) From {{"Active", True}, {"_Group", "Tests"}, {"Profile", "Class 3 or less"}, {"Hours", 14}, {"Minutes", 30}, {"System2", True}}
                form.grid.CurrentRow.Cells(typed.Key).Value = typed.Value
            Next
            form.save.PerformClick()
        End Using
        ' Saving leaves exactly one row in scheduletable. Single fails on none or on more than
        ' one.
        Dim row As DataRow = scheduletable.Rows.Cast(Of DataRow).Single()
        ' System1 and System8 were never set, so the saved row holds False for them.
        Assert.Equal({"True", "Tests", "Class 3 or less", "14", "30", "False", "True", "False"},
                     {row("Active"), row("_Group"), row("Profile"), row("Hours"), row("Minutes"), row("System1"), row("System2"), row("System8")}.Select(Function(v) v.ToString).ToArray())
    End Sub

    <Fact>
    Public Sub BackTestAsSingleAndDutchBetsAndItsBreakdownByCourse()
        ' This back-test is built by hand with string columns for the race and Double columns for
        ' results and odds. A result of 1 marks a winner.
        Dim backtest As New DataTable
        For Each column As String In {"Horse", "DateTime", "RaceMeet", "Jockey", "Trainer"}
            backtest.Columns.Add(column, GetType(String))
        Next
        For Each column As String In {"result", "win", "result_place", "place"}
            backtest.Columns.Add(column, GetType(Double))
        Next
        ' Two runners of one Ascot race (one wins at 4.0), a York loser, and a York winner at 3.0.
        backtest.Rows.Add("Past Alpha", "2026-01-10 14:30:00", "Ascot", "J1", "T1", 1, 4.0, 1, 2.0)
        ' Same race as Past Alpha, so as a Dutch bet the two make one bet.
        backtest.Rows.Add("Past Bravo", "2026-01-10 14:30:00", "Ascot", "J2", "T1", 0, 4.0, 0, 2.0)
        backtest.Rows.Add("Past Charlie", "2026-01-11 15:00:00", "York", "J1", "T2", 0, 5.0, 0, 2.5)
        ' York again, but on another day than Past Charlie, so the two stay separate bets.
        backtest.Rows.Add("Past Delta", "2026-01-12 15:00:00", "York", "J2", "T2", 1, 3.0, 1, 1.5)
        Using form As New hunterresults
            form.backtest = backtest
            form.Show()
            ' ButtonX21 computes the figures shown in nobets, strike and winprofit.
            form.ButtonX21.PerformClick()
            ' Singles at 2% commission on winnings: +2.94, -1, -1, +1.96.
            Assert.Equal({"4", "50%", "2.9"}, {form.nobets.Text, form.strike.Text, form.winprofit.Text})
            form.option2.Checked = True
            ' Dutch for equal profit: the Ascot pair at 1 / (1/4 + 1/4) = 2 wins +0.98, then -1 and +1.96.
            Assert.Equal({"3", "66.67%", "1.94"}, {form.nobets.Text, form.strike.Text, form.winprofit.Text})
            ' Singles are put back before the grid is exported, so the breakdown below is per
            ' single bet.
            form.option1.Checked = True

            hunterresultsvariables.resultsexportedbycourse = CType(form.resultsgrid.DataSource, DataView).Table
            Using breakdown As New huntercourse
                breakdown.Show()
                ' A minimum of one bet keeps both courses in the breakdown.
                breakdown.minbetsv.Value = 1
                breakdown.ButtonX1.PerformClick()
                Dim courses As DataView = CType(breakdown.resultsgrid.DataSource, DataView)
                ' Ascot is 2.94 - 1 = 1.94 and York is -1 + 1.96 = 0.96, each over two bets.
                Assert.Equal({"Ascot|2|1.94", "York|2|0.96"}, courses.Cast(Of DataRowView).Select(Function(r) r("Course") & "|" & r("Bets") & "|" & r("Profit")).OrderBy(Function(s) s).ToArray())
            End Using
        End Using
    End Sub
End Class
