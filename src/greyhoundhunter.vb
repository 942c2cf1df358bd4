Imports System.Data.SQLite
Imports System.IO
Imports System.Net
''' <summary>
''' The greyhound half of the Selection Hunter: the pick lists of the hunterdogs form, its query
''' against today's greyhound cards and its back-test against past greyhound races (the race-card
''' API's tables dailydogs and G082020, asked as for horses, with Dog in place of Horse), and the
''' greyhound auto schedule (scheduletabledogs). Greyhound queries have no true/false slots; a
''' slot's value is read with the numeric operator (o) or, for a text criterion, the string
''' operator (s).
''' </summary>
Module greyhoundhunter

    Public dogcardsurl As String = "https://www.racecards.example/RaceCards/api.php/records/dailydogs"
    Public dogresultsurl As String = "https://www.racedata.example/RaceCards/api.php/records/G082020"

    ' Shown criterion to greyhound card column, in the order the criteria pickers list them
    ' (Race Trap first: the default criterion of presetsdogs and of the hunterdogs table).
    Public numericalfieldsdogs As New Dictionary(Of String, String) From {
        {"Race Trap", "Trap"}, {"Age", "Age"}, {"Best Time", "Best"}, {"Speed Rating", "TS"},
        {"Average Split Time", "ASTD"}, {"Early Odds (Decimal)", "PriceD"}, {"Early Odds Rank", "ProvRank"},
        {"Tips", "Tips"}, {"Days Since Last Raced", "DSLR"}, {"Race Distance (Metres)", "RaceLength"},
        {"Race Runners", "RaceRunners"}, {"Day(1-7)", "daynumber"}, {"Month(1-12)", "monthnumber"}}
    Public stringfieldsdogs As New Dictionary(Of String, String) From {
        {"Dog", "Dog"}, {"Trainer", "Trainer"}, {"Race Meet", "RaceMeet"}, {"Race Grade", "RaceGrade"},
        {"Sex", "Sex"}, {"Form", "Form"}}
    Public numericalarraydogs As String() = numericalfieldsdogs.Keys.ToArray
    Public stringarraydogs As String() = stringfieldsdogs.Keys.ToArray

    ' The card columns asked for; the back-test adds its price and result columns.
    Public dogcolumns As String = "Dog,RaceMeet,DateTime,Trap,Trainer,Age,Sex,Form,Best,TS,ASTD,PriceD,ProvRank,Tips,DSLR," &
        "RaceGrade,RaceLength,RaceRunners,RaceName,daynumber,monthnumber"

    ''' <summary>
    ''' Fills the hunterdogs form's ten criteria pickers with the greyhound criteria.
    ''' </summary>
    Public Sub adddogcriteria(form As hunter)
        For Each c As DevComponents.DotNetBar.Controls.ComboBoxEx In {form.c1, form.c2, form.c3, form.c4, form.c5, form.c6, form.c7, form.c8, form.c9, form.c10}
            c.Items.Clear()
            c.Items.AddRange(numericalarraydogs)
            c.Items.AddRange(stringarraydogs)
            c.SelectedIndex = 0
        Next
    End Sub

    ''' <summary>
    ''' The "&filter=Column,op,value" terms of the enabled slots, from the form's controls or, for a
    ''' scheduled run, from hunterholdingvariablesdogs. LIST(AND) and NOT LIST(AND) send one cs or
    ''' ncs filter per listed value.
    ''' </summary>
    Function dogfilters(form As hunter, usedisplay As Boolean) As String
        Dim used As Boolean() = {f1vdogs, f2vdogs, f3vdogs, f4vdogs, f5vdogs, f6vdogs, f7vdogs, f8vdogs, f9vdogs, f10vdogs}
        Dim criteria As String() = {c1vdogs, c2vdogs, c3vdogs, c4vdogs, c5vdogs, c6vdogs, c7vdogs, c8vdogs, c9vdogs, c10vdogs}
        Dim ops As String() = {o1vdogs, o2vdogs, o3vdogs, o4vdogs, o5vdogs, o6vdogs, o7vdogs, o8vdogs, o9vdogs, o10vdogs}
        Dim stringops As String() = {s1vdogs, s2vdogs, s3vdogs, s4vdogs, s5vdogs, s6vdogs, s7vdogs, s8vdogs, s9vdogs, s10vdogs}
        Dim values As String() = {v1vdogs, v2vdogs, v3vdogs, v4vdogs, v5vdogs, v6vdogs, v7vdogs, v8vdogs, v9vdogs, v10vdogs}
        If usedisplay = True Then
            used = {form.f1.Checked, form.f2.Checked, form.f3.Checked, form.f4.Checked, form.f5.Checked, form.f6.Checked, form.f7.Checked, form.f8.Checked, form.f9.Checked, form.f10.Checked}
            criteria = {form.c1.SelectedItem, form.c2.SelectedItem, form.c3.SelectedItem, form.c4.SelectedItem, form.c5.SelectedItem, form.c6.SelectedItem, form.c7.SelectedItem, form.c8.SelectedItem, form.c9.SelectedItem, form.c10.SelectedItem}
            ops = {form.o1.SelectedItem, form.o2.SelectedItem, form.o3.SelectedItem, form.o4.SelectedItem, form.o5.SelectedItem, form.o6.SelectedItem, form.o7.SelectedItem, form.o8.SelectedItem, form.o9.SelectedItem, form.o10.SelectedItem}
            stringops = {form.s1.SelectedItem, form.s2.SelectedItem, form.s3.SelectedItem, form.s4.SelectedItem, form.s5.SelectedItem, form.s6.SelectedItem, form.s7.SelectedItem, form.s8.SelectedItem, form.s9.SelectedItem, form.s10.SelectedItem}
            values = {form.v1.Text, form.v2.Text, form.v3.Text, form.v4.Text, form.v5.Text, form.v6.Text, form.v7.Text, form.v8.Text, form.v9.Text, form.v10.Text}
        End If

        Dim filters As String = ""
        For n As Integer = 0 To 9
            If used(n) = False Then Continue For
            Dim column As String = criteria(n)
            Dim op As String = returnop(ops(n))
            If numericalfieldsdogs.ContainsKey(criteria(n)) Then column = numericalfieldsdogs(criteria(n))
            If stringfieldsdogs.ContainsKey(criteria(n)) Then
                column = stringfieldsdogs(criteria(n))
                op = returnop(stringops(n))
            End If
            Dim value As String = encodeamp(values(n))
            If op = "LIST(AND)" Or op = "NOT LIST(AND)" Then
                For Each item As String In value.Split(",")
                    filters &= "&filter=" & column & "," & If(op = "LIST(AND)", "cs", "ncs") & "," & item
                Next
            Else
                filters &= "&filter=" & column & "," & op & "," & value
            End If
        Next
        Return filters
    End Function

    ''' <summary>
    ''' Today's greyhound runners (UK date) that meet the enabled slots, Dog first.
    ''' </summary>
    Public Function runquerydogs(form As hunter, usedisplay As Boolean) As DataTable
        Dim todaysdate As Date = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")
        Dim url As String = dogcardsurl & "?filter=RaceDate,eq," & todaysdate.ToString("yyyy-MM-dd") & dogfilters(form, usedisplay)
        Return getdogs(form, url & "&include=" & dogcolumns, "0")
    End Function

    ''' <summary>
    ''' The back-test of the form's slots over past greyhound races between its two dates, within
    ''' its odds and favourite-rank limits, with the level-stake win and place profit of each runner
    ''' (after the form's commission) as runqueryback works them out for horses.
    ''' </summary>
    Public Function runquerybackdogs(form As hunter, usedisplay As Boolean) As DataTable
        Dim url As String = dogresultsurl & "?filter=DateTime,le," & form.DateTimePicker2.Value.AddDays(1).ToString("yyyy-MM-dd")
        url &= "&filter=DateTime,ge," & form.DateTimePicker1.Value.ToString("yyyy-MM-dd") & dogfilters(form, usedisplay)
        url &= "&include=" & dogcolumns & ",result,win,result_place,place,FavRank"
        url &= "&filter=win,nis&filter=win,bt," & form.minodds.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & form.maxodds.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        If form.useplacec.Checked = True Then url &= "&filter=place,bt," & form.minodds2.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & form.maxodds2.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        For Each fav As Object() In {New Object() {form.userfavop.SelectedItem, form.userfavrank.Value}, New Object() {form.userfavop2.SelectedItem, form.userfavrank2.Value}}
            url &= "&filter=FavRank," & If(fav(0) = "=", "eq", If(fav(0) = "<=", "le", "ge")) & "," & fav(1)
        Next
        url &= "&order=DateTime,asc&size=2000"

        Dim dt As DataTable = getdogs(form, url, "1")
        If dt.Rows.Count > 0 Then
            dt.Columns.Add("£1_Profit", GetType(Double))
            dt.Columns.Add("£1_Profit Place", GetType(Double))
            For Each row As DataRow In dt.Rows
                row("£1_Profit") = levelprofit(row("win"), row("result"), form.comvalue.Value)
                row("£1_Profit Place") = levelprofit(row("place"), row("result_place"), form.comvalue.Value)
            Next
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Shows today's greyhound runners on the form's results grid, with the Add tick column first
    ''' as finaldisplay has it for horses.
    ''' </summary>
    Public Sub showdogs(form As hunter, dt As DataTable)
        form.resultsgrid.DataSource = Nothing
        If form.resultsgrid.Columns.Count > 0 Then form.resultsgrid.Columns.Clear()
        form.resultsgrid.DataSource = dt.DefaultView
        form.count.Text = CStr(form.resultsgrid.Rows.Count)
        If form.resultsgrid.Rows.Count <= 0 Then Exit Sub
        Dim checkBoxColumn As New DataGridViewCheckBoxColumn()
        form.resultsgrid.Columns.Add(checkBoxColumn)
        checkBoxColumn.HeaderText = "Add"
        checkBoxColumn.Name = "chk"
        checkBoxColumn.DisplayIndex = 0
        checkBoxColumn.Width = 35
    End Sub

    ''' <summary>
    ''' Shows a greyhound back-test as finaldisplayback does for horses: win and place profit,
    ''' strike rate (rows with a positive win profit), the cumulative profit graph and the grid.
    ''' </summary>
    Public Sub showbacktestdogs(form As hunter, dt As DataTable)
        Dim profitlist As New List(Of Double)
        Dim profitcum, profitcumplace As Double
        Dim strikecount As Integer = 0
        For Each row As DataRow In dt.Rows
            profitcum += row("£1_Profit")
            profitcumplace += row("£1_Profit Place")
            If row("£1_Profit") > 0 Then strikecount += 1
            profitlist.Add(profitcum)
        Next
        form.winprofit.Text = Math.Round(profitcum, 2)
        form.placeprofitl.Text = Math.Round(profitcumplace, 2)
        form.strike.Text = Math.Round(100 / dt.Rows.Count * strikecount, 2) & "%"
        Try
            form.populategraph(profitlist.ToArray)
        Catch
            form.zg2.Visible = False
        End Try
        form.resultsgridback.DataSource = Nothing
        If form.resultsgridback.Columns.Count > 0 Then form.resultsgridback.Columns.Clear()
        form.resultsgridback.DataSource = dt.DefaultView
        form.countback.Text = form.resultsgridback.Rows.Count
    End Sub

    ''' <summary>
    ''' A £1 bet at the price: the winnings less the commission percentage when the result is 1,
    ''' -1 for any other result, 0 with no price or no result.
    ''' </summary>
    Function levelprofit(price As Object, result As Object, commission As Double) As Double
        If IsDBNull(price) Or IsDBNull(result) Then Return 0
        If result <> 1 Then Return -1
        Dim winnings As Double = CDbl(price) - 1
        Return Math.Round(winnings - (winnings / 100 * commission), 2)
    End Function

    ''' <summary>
    ''' Sends a greyhound query with the race-card API's headers (TYPE 0 cards, 1 results) and
    ''' reads the runners, Dog first. A failure shows the hunter's notice and gives an empty table.
    ''' </summary>
    Function getdogs(form As hunter, url As String, type As String) As DataTable
        Dim dt As New DataTable
        Try
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim req As WebRequest = WebRequest.Create(url)
            req.Headers.Add("Authorization", "Basic " + Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(appvariables.apiuser & ":" & appvariables.apikey)))
            req.Headers("USER") = appvariables.email
            req.Headers("SERIALID") = appvariables.serialid
            req.Headers("TYPE") = type
            req.Timeout = 5000
            Using sr As New StreamReader(req.GetResponse().GetResponseStream())
                dt = form.updateschema(GetDataTableFromJsonStringRaceCards(sr.ReadToEnd()))
            End Using
            If dt.Columns.Contains("Dog") Then dt.Columns("Dog").SetOrdinal(0)
        Catch ex As Exception
            savelog("Greyhound Hunter query error - " & ex.Message)
            DevComponents.DotNetBar.ToastNotification.Show(form, "Hunter Selections Error. Try again shortly.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' IDs of the greyhound schedules already run in their minute.
    ''' </summary>
    Dim schedulesdonedogs As New List(Of String)

    ''' <summary>
    ''' Runs each active greyhound schedule once in its minute (UK clock), as checkforautoschedule
    ''' does for horses; for registered users only.
    ''' </summary>
    Public Sub checkforautoscheduledogs()
        checkforautoschedule(scheduletabledogs, schedulesdonedogs, hunterdogs)
    End Sub

End Module
