' The Selection Hunter (horses and greyhounds) against the race-card stand-in, from its Run button
' and from the auto schedule, as a registered user.
Imports Newtonsoft.Json.Linq

Public Class HunterTests
    ''' <summary>
    ''' Dates follow the UK clock, as the hunter's do. Echo Runner fits both criteria of the first
    ''' query but is dated yesterday, so its absence from the expected grid shows that only today's
    ''' cards are taken.
    ''' </summary>
    Private Shared ReadOnly today As String = UkNow().ToString("yyyy-MM-dd")
    Private Shared ReadOnly yesterday As String = UkNow().AddDays(-1).ToString("yyyy-MM-dd")
    ''' <summary>
    ''' Both include lists give Card its column names. Everything after include= is split on commas
    ''' and set to x or 0, so each record carries every column the form requests.
    ''' </summary>
    Private Shared ReadOnly horses As String = autoschedulemodule.addincludesback("")
    Private Shared ReadOnly dogs As String = "&include=" & greyhoundhunter.dogcolumns & ",result,win,result_place,place,FavRank"

    ''' <summary>
    ''' A result of 1 marks the winner in the back-tests, and the default of 0 counts as a loss. The
    ''' same value fills both result and result_place.
    ''' </summary>
    Private Shared Function Horse(name As String, day As String, raceclass As Integer, trainer As String, Optional win As Double = 2, Optional result As Integer = 0) As JObject
        Return Card(horses, {{"Horse", name}, {"RaceDate", day}, {"DateTime", day & " 14:30:00"}, {"RaceClass", raceclass}, {"Trainer", trainer},
                             {"win", win}, {"place", 1.5}, {"result", result}, {"result_place", result}, {"FavRank", 1}})
    End Function

    Private Shared Function Dog(name As String, day As String, trap As Integer, grade As String, Optional win As Double = 2, Optional result As Integer = 0) As JObject
        Return Card(dogs, {{"Dog", name}, {"RaceDate", day}, {"DateTime", day & " 19:30:00"}, {"Trap", trap}, {"RaceGrade", grade},
                           {"win", win}, {"place", 1.5}, {"result", result}, {"result_place", result}, {"FavRank", 1}})
    End Function

    ''' <summary>
    ''' Only Past Alpha, Past Bravo and Past Charlie meet class 3 or lower with A Trainer, and only
    ''' Past Fast and Past Quick meet trap 2 or lower in grade A1. These subsets produce the
    ''' back-test figures asserted below.
    ''' </summary>
    Public Sub New()
        ServeRecords(New Dictionary(Of String, JArray) From {
            {"daily", New JArray(Horse("Alpha Runner", today, 3, "A Trainer"), Horse("Bravo Runner", today, 2, "A Trainer"),
                                 Horse("Charlie Runner", today, 5, "A Trainer"), Horse("Delta Runner", today, 1, "B Trainer"),
                                 Horse("Echo Runner", yesterday, 3, "A Trainer"))},
            {"H082020", New JArray(Horse("Past Alpha", yesterday, 3, "A Trainer", 4, 1), Horse("Past Bravo", yesterday, 2, "A Trainer", 5),
                                   Horse("Past Charlie", yesterday, 1, "A Trainer", 3), Horse("Past Delta", yesterday, 5, "A Trainer", 2, 1),
                                   Horse("Past Echo", yesterday, 3, "B Trainer", 2, 1))},
            {"dailydogs", New JArray(Dog("Fast Dog", today, 1, "A1"), Dog("Quick Dog", today, 2, "A1"),
                                     Dog("Slow Dog", today, 5, "A1"), Dog("Other Dog", today, 1, "A3"))},
            {"G082020", New JArray(Dog("Past Fast", yesterday, 1, "A1", 3, 1), Dog("Past Quick", yesterday, 2, "A1", 6),
                                   Dog("Past Slow", yesterday, 6, "A1", 2, 1))}})
        FreshProgramFolder()
    End Sub

    Private Shared Function Shown(grid As DataGridView, column As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(column).Value)).OrderBy(Function(n) n).ToArray()
    End Function

    Private Shared Sub SetSlot(form As hunter, slot As Integer, criterion As String, op As String, value As String)
        Dim n As String = slot.ToString()
        CType(form.Controls.Find("f" & n, True)(0), CheckBox).Checked = True
        CType(form.Controls.Find("c" & n, True)(0), ComboBox).SelectedItem = criterion
        CType(form.Controls.Find("o" & n, True)(0), ComboBox).SelectedItem = op
        ' The operator goes into both the o and s boxes, which matches the saved rows below: they
        ' use o1 for slot 1 and s2 for slot 2.
        CType(form.Controls.Find("s" & n, True)(0), ComboBox).SelectedItem = op
        form.Controls.Find("v" & n, True)(0).Text = value
    End Sub

    ''' <summary>Runs a saved query from the schedule at this minute (UK clock), as the main timer does.</summary>
    Private Shared Sub RunScheduleNow(table As String, group As String, query As String, system As Integer, load As Action, check As Action)
        ' Each pass replaces the whole schedule table with one active row for the minute read at
        ' its start. The row names the query by its subname and switches on the target system's
        ' column, such as System3. If the UK minute has moved on by the time the check finishes,
        ' the row may not have matched, so the pass repeats with the new minute.
        Do
            Dim now As Date = UkNow()
            HunterDb("DELETE FROM " & table)
            HunterDb("INSERT INTO " & table & " (Active, Profile, _Group, Hours, Minutes, System" & system & ") VALUES ('True', @p, @g, @h, @m, 'True')",
                     "@p", query, "@g", group, "@h", now.Hour, "@m", now.Minute)
            load()
            check()
            If UkNow().Minute = now.Minute Then Exit Do
        Loop
    End Sub

    <Fact>
    Public Sub QueryWithTwoCriteriaReturnsExactlyTheMatchingCards()
        Using form As New hunter
            form.Show()
            SetSlot(form, 1, "Race Class", "<=", "3")
            SetSlot(form, 2, "Trainer", "=", "A Trainer")
            form.ButtonX1.PerformClick()
            Assert.Equal({"Alpha Runner", "Bravo Runner"}, Shown(form.resultsgrid, "Horse"))
        End Using
    End Sub

    <Fact>
    Public Sub BackTestReportsStrikeRateAndProfit()
        Using form As New hunter
            form.Show()
            form.backswitch.Value = True
            SetSlot(form, 1, "Race Class", "<=", "3")
            SetSlot(form, 2, "Trainer", "=", "A Trainer")
            ' The commission of 5 is taken from winning returns only, and 1 winner in 3 gives the
            ' 33.33% strike rate.
            form.comvalue.Value = 5
            form.ButtonX1.PerformClick()
            ' Past Alpha wins at 4.0 (3 less 5% = 2.85), Past Bravo and Past Charlie lose 1 each.
            Assert.Equal({"Past Alpha", "Past Bravo", "Past Charlie"}, Shown(form.resultsgridback, "Horse"))
            Assert.Equal("33.33%", form.strike.Text)
            Assert.Equal("0.85", form.winprofit.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SavedQueryRunsFromTheScheduleAndAddsItsHitsToASystem()
        HunterDb("INSERT INTO hunter (uniquename, name, subname, f1, c1, o1, v1, f2, c2, s2, v2) VALUES ('Tests-Class', 'Tests', 'Class and Trainer', 'True', 'Race Class', '<=', '3', 'True', 'Trainer', '=', 'A Trainer')")
        userselections3.Clear()
        RunScheduleNow("schedule", "Tests", "Class and Trainer", 3, AddressOf loadinitialschedules, AddressOf autoschedulemodule.checkforautoschedule)
        ' Hits reach the system's list upper-cased. Sorting them removes any dependence on the
        ' order in which they were added.
        Assert.Equal({"ALPHA RUNNER", "BRAVO RUNNER"}, userselections3.Cast(Of String).OrderBy(Function(n) n).ToArray())
    End Sub

    <Fact>
    Public Sub GreyhoundHunterQueriesBackTestsAndSchedulesOnGreyhoundCards()
        Using form As New hunterdogs
            form.Show()
            SetSlot(form, 1, "Race Trap", "<=", "2")
            SetSlot(form, 2, "Race Grade", "=", "A1")
            form.ButtonX1.PerformClick()
            Assert.Equal({"Fast Dog", "Quick Dog"}, Shown(form.resultsgrid, "Dog"))

            form.backswitch.Value = True
            ' With no commission, Past Fast's win at 3.0 returns 2 and Past Quick loses 1. That
            ' gives 1 winner in 2 and a profit of 1.
            form.comvalue.Value = 0
            form.ButtonX1.PerformClick()
            Assert.Equal({"Past Fast", "Past Quick"}, Shown(form.resultsgridback, "Dog"))
            Assert.Equal("50%", form.strike.Text)
            Assert.Equal("1", form.winprofit.Text)
        End Using

        HunterDb("INSERT INTO hunterdogs (uniquename, name, subname, f1, c1, o1, v1, f2, c2, s2, v2) VALUES ('Tests-Trap', 'Tests', 'Low Traps', 'True', 'Race Trap', '<=', '2', 'True', 'Race Grade', '=', 'A1')")
        userselections5.Clear()
        RunScheduleNow("scheduledogs", "Tests", "Low Traps", 5, AddressOf loadinitialschedulesdogs, AddressOf greyhoundhunter.checkforautoscheduledogs)
        Assert.Equal({"FAST DOG", "QUICK DOG"}, userselections5.Cast(Of String).OrderBy(Function(n) n).ToArray())
    End Sub
End Class
