Imports System.Data.SQLite
Imports System.Text.RegularExpressions
Imports DevComponents.DotNetBar

''' <summary>
''' The rest of the Selection Hunter's handlers: the saved groups and queries of uhunter.db3 (add,
''' rename, copy, delete, update, load, run, XML export and import), the auto schedule, the results
''' tick boxes and the hand-over of ticked runners to the systems' conditions lists, the back-test
''' settings (reset, notes tokens, data set), the exports and graphs of the back-test, and the forms
''' the hunter opens (analysis, additional breakdown, presets, search strings, race cards). The
''' greyhound hunter (hunterdogs) is this form, so every handler serves it too, with its own table,
''' runner column and forms.
''' </summary>
Partial Public Class hunter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The uhunter.db3 table holding this form's saved queries.
    ''' </summary>
    ReadOnly Property querytable As String
        Get
            Return If(TypeOf Me Is hunterdogs, "hunterdogs", "hunter")
        End Get
    End Property

    ''' <summary>
    ''' The column naming the runner in the cards and results.
    ''' </summary>
    ReadOnly Property runnercolumn As String
        Get
            Return If(TypeOf Me Is hunterdogs, "Dog", "Horse")
        End Get
    End Property

    ''' <summary>
    ''' Criterion slot control n of a kind: f (use), c (criterion), o, s, t (operators), v (value).
    ''' </summary>
    Function slot(kind As String, n As Integer) As Object
        Return Controls.Find(kind & n, True)(0)
    End Function

    Function askname(prompt As String, title As String, Optional current As String = "") As String
        Return InputBox(prompt, title, current).Trim
    End Function

    Function selectedgroup() As String
        If ListBox1.SelectedIndex = -1 Then Return ""
        Return ListBox1.SelectedItem.ToString
    End Function

    Function selectedquery() As String
        If ListBox2.SelectedIndex = -1 Then Return ""
        Return ListBox2.SelectedItem.ToString
    End Function

    ''' <summary>
    ''' Reloads both lists and selects the group and query given where they still exist.
    ''' </summary>
    Sub reloadlists(group As String, query As String)
        loadsettingslist()
        If ListBox1.Items.Contains(group) Then ListBox1.SelectedItem = group
        If ListBox1.SelectedIndex = -1 And ListBox1.Items.Count > 0 Then ListBox1.SelectedIndex = 0
        If ListBox2.Items.Contains(query) Then ListBox2.SelectedItem = query
    End Sub

    ''' <summary>
    ''' The saved row(s) of a group (all queries when query is Nothing) with every column.
    ''' </summary>
    Function readquery(group As String, Optional query As String = Nothing) As DataTable
        Dim dt As New DataTable(querytable)
        Using conn As New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")
            Dim cmd As New SQLiteCommand("SELECT * FROM " & querytable & " WHERE name=@name" & If(query Is Nothing, "", " AND subname=@subname") & " ORDER BY UPPER(subname) ASC", conn)
            cmd.Parameters.AddWithValue("@name", group)
            cmd.Parameters.AddWithValue("@subname", query)
            Try
                Dim da As New SQLiteDataAdapter(cmd)
                da.Fill(dt)
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Writes every column of row but the keys into the saved query uniquename.
    ''' </summary>
    Sub writequery(uniquename As String, row As DataRow)
        Using conn As New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")
            Dim cmd As New SQLiteCommand("", conn)
            Dim sets As New List(Of String)
            For Each col As DataColumn In row.Table.Columns
                If col.ColumnName = "uniquename" Or col.ColumnName = "name" Or col.ColumnName = "subname" Then Continue For
                sets.Add("`" & col.ColumnName & "`=@p" & sets.Count)
                cmd.Parameters.AddWithValue("@p" & (sets.Count - 1), row(col))
            Next
            cmd.CommandText = "UPDATE " & querytable & " SET " & String.Join(",", sets) & " WHERE uniquename=@uniquename"
            cmd.Parameters.AddWithValue("@uniquename", uniquename)
            Try
                conn.Open()
                cmd.ExecuteNonQuery()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Shows a saved query's slots and notes (ss1) on the form.
    ''' </summary>
    Sub showquery(row As DataRow)
        For Each col As DataColumn In row.Table.Columns
            Dim m As Match = Regex.Match(col.ColumnName, "^([fcostv])(\d+)$")
            If IsDBNull(row(col)) Then Continue For
            If m.Success Then
                Dim control As Object = slot(m.Groups(1).Value, m.Groups(2).Value)
                If m.Groups(1).Value = "f" Then
                    control.Checked = CBool(row(col))
                ElseIf m.Groups(1).Value = "v" Then
                    control.Text = row(col).ToString
                Else
                    control.SelectedItem = row(col).ToString
                End If
            ElseIf col.ColumnName = "ss1" Then
                notes.Text = row(col).ToString
            End If
        Next
    End Sub

    ''' <summary>
    ''' The reverse of showquery: the form's slots and notes into a saved query's row.
    ''' </summary>
    Sub fillquery(row As DataRow)
        For Each col As DataColumn In row.Table.Columns
            Dim m As Match = Regex.Match(col.ColumnName, "^([fcostv])(\d+)$")
            If m.Success Then
                Dim control As Object = slot(m.Groups(1).Value, m.Groups(2).Value)
                If m.Groups(1).Value = "f" Then
                    row(col) = control.Checked.ToString
                ElseIf m.Groups(1).Value = "v" Then
                    row(col) = control.Text
                Else
                    row(col) = If(control.SelectedItem, "").ToString
                End If
            ElseIf col.ColumnName = "ss1" Then
                row(col) = notes.Text
            End If
        Next
    End Sub

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles ButtonItem1.Click
        Dim group As String = askname("Name of the new group :", "Add New Group")
        If group = "" Then Exit Sub
        If ListBox1.Items.Contains(group) Then
            MessageBox.Show("A group with this name already exists.")
            Exit Sub
        End If
        ' A new group starts with one query, "1", as the Default group does.
        addhunter(group & "1", group, "1", querytable)
        reloadlists(group, "1")
    End Sub

    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        Dim group As String = selectedgroup()
        If group = "" Then Exit Sub
        If MessageBox.Show("Delete the group '" & group & "' and all of its queries ?", "Delete Selected Group", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        deletegroup(group, querytable)
        ' The Default group comes back when the last group has gone.
        addhunterdefaultrowstart("Default1", "Default", "1", querytable)
        reloadlists("", "")
    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        Dim group As String = selectedgroup()
        If group = "" Then
            MessageBox.Show("Select a group first.")
            Exit Sub
        End If
        Dim query As String = askname("Name of the new query in '" & group & "' :", "Add New Query")
        If query = "" Then Exit Sub
        If ListBox2.Items.Contains(query) OrElse addhunter(group & query, group, query, querytable) = False Then
            MessageBox.Show("A query with this name already exists.")
            Exit Sub
        End If
        reloadlists(group, query)
    End Sub

    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        Dim dt As DataTable = readquery(selectedgroup(), selectedquery())
        If dt.Rows.Count = 0 Then Exit Sub
        If MessageBox.Show("Delete the query '" & selectedquery() & "' ?", "Delete Selected Query", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        Dim group As String = selectedgroup()
        deletehunter(dt.Rows(0)("uniquename").ToString, querytable)
        addhunterdefaultrowstart("Default1", "Default", "1", querytable)
        reloadlists(group, "")
    End Sub

    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        Dim group As String = selectedgroup()
        Dim dt As DataTable = readquery(group, selectedquery())
        If dt.Rows.Count = 0 Then Exit Sub
        Dim query As String = askname("New name of the query :", "Rename Selected Query", selectedquery())
        If query = "" Or query = selectedquery() Then Exit Sub
        If ListBox2.Items.Contains(query) OrElse renamehunter(dt.Rows(0)("uniquename").ToString, group, selectedquery(), group & query, query, querytable) = False Then
            MessageBox.Show("A query with this name already exists.")
            Exit Sub
        End If
        reloadlists(group, query)
    End Sub

    Private Sub ButtonItem15_Click(sender As Object, e As EventArgs) Handles ButtonItem15.Click
        Dim group As String = selectedgroup()
        Dim dt As DataTable = readquery(group, selectedquery())
        If dt.Rows.Count = 0 Then Exit Sub
        Dim query As String = askname("Name of the copy :", "Copy Selected Query", selectedquery() & " Copy")
        If query = "" Then Exit Sub
        If ListBox2.Items.Contains(query) OrElse addhunter(group & query, group, query, querytable) = False Then
            MessageBox.Show("A query with this name already exists.")
            Exit Sub
        End If
        writequery(group & query, dt.Rows(0))
        reloadlists(group, query)
    End Sub

    ''' <summary>
    ''' Update Selected Query: the form's criteria and notes into the query selected.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        Dim dt As DataTable = readquery(selectedgroup(), selectedquery())
        If dt.Rows.Count = 0 Then
            MessageBox.Show("Select a query to update first.")
            Exit Sub
        End If
        fillquery(dt.Rows(0))
        writequery(dt.Rows(0)("uniquename").ToString, dt.Rows(0))
        ToastNotification.Show(Me, "Query Updated", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.MiddleCenter)
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Dim dt As DataTable = readquery(selectedgroup(), selectedquery())
        If dt.Rows.Count = 0 Then
            MessageBox.Show("Select a query to load first.")
            Exit Sub
        End If
        showquery(dt.Rows(0))
    End Sub

    Private Sub ButtonX10_Click(sender As Object, e As EventArgs) Handles ButtonX10.Click
        If selectedquery() = "" Then
            MessageBox.Show("Select a query to run first.")
            Exit Sub
        End If
        runsaved(New List(Of String) From {selectedquery()})
    End Sub

    Private Sub ButtonX9_Click(sender As Object, e As EventArgs) Handles ButtonX9.Click
        If ListBox2.Items.Count = 0 Then
            MessageBox.Show("Select a group first.")
            Exit Sub
        End If
        runsaved(ListBox2.Items.Cast(Of Object).Select(Function(q) q.ToString).ToList)
    End Sub

    ''' <summary>
    ''' Runs saved queries of the selected group as the schedule does (loaded into the holding
    ''' variables, usedisplay False), as cards or, with the back-test switch on, as a back-test, and
    ''' shows their hits together; the back-test's Duplicates Remove box drops a runner found again
    ''' in the same race.
    ''' </summary>
    Sub runsaved(queries As List(Of String))
        If appvariables.isregistered = False Then
            MessageBox.Show("This feature is only available to active LANTAVAN subscribers.")
            Exit Sub
        End If
        Dim hits As New DataTable
        For Each query As String In queries
            If loadhunterquery(selectedgroup(), query, querytable) = False Then Continue For
            hits.Merge(If(backswitch.Value, runqueryback(False), runquery(False)), False, MissingSchemaAction.Add)
        Next
        If dupc.Checked And hits.Columns.Contains(runnercolumn) And hits.Columns.Contains("DateTime") Then
            Dim seen As New List(Of String)
            For Each row As DataRow In hits.Select()
                Dim key As String = row(runnercolumn).ToString & "|" & row("DateTime").ToString
                If seen.Contains(key) Then hits.Rows.Remove(row) Else seen.Add(key)
            Next
        End If
        If backswitch.Value = False Then
            temptable = hits
            finaldisplay(temptable)
        Else
            temptableback = hits
            If whichdata.SelectedIndex = 0 Then finaldisplayback(temptableback) Else finaldisplaybackabbrev(temptableback)
        End If
        If hits.Rows.Count = 0 Then
            ToastNotification.Show(Me, "No Records Returned", Nothing, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End If
    End Sub

    Private Sub ButtonItem13_Click(sender As Object, e As EventArgs) Handles ButtonItem13.Click
        Dim dt As DataTable = readquery(selectedgroup())
        If dt.Rows.Count = 0 Then
            MessageBox.Show("Select a group to export first.")
            Exit Sub
        End If
        dt.TableName = "Hunter"
        SaveFileDialog1.Filter = "XML files (*.xml)|*.xml"
        SaveFileDialog1.FileName = selectedgroup() & ".xml"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        dt.WriteXml(SaveFileDialog1.FileName, XmlWriteMode.WriteSchema)
        ToastNotification.Show(Me, "Group Exported", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.MiddleCenter)
    End Sub

    ''' <summary>
    ''' Adds the queries of an exported group; a query already saved under that group is kept.
    ''' </summary>
    Private Sub ButtonItem12_Click(sender As Object, e As EventArgs) Handles ButtonItem12.Click
        Dim group As String = ""
        Using dialog As New OpenFileDialog
            dialog.Filter = "XML files (*.xml)|*.xml"
            If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            Try
                Dim ds As New DataSet
                ds.ReadXml(dialog.FileName)
                Dim skipped As Integer = 0
                For Each row As DataRow In ds.Tables("Hunter").Rows
                    group = row("name").ToString
                    If addhunter(group & row("subname").ToString, group, row("subname").ToString, querytable) Then
                        writequery(group & row("subname").ToString, row)
                    Else
                        skipped += 1
                    End If
                Next
                If skipped > 0 Then MessageBox.Show(skipped & " queries already saved were not imported.")
            Catch ex As Exception
                MessageBox.Show("The file is not an exported Selection Hunter group.")
            End Try
        End Using
        reloadlists(group, "")
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        Using schedule As New hunterschedule(If(TypeOf Me Is hunterdogs, "scheduledogs", "schedule"))
            schedule.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Reset Settings Below: the criteria slots and notes back to blank.
    ''' </summary>
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        If TypeOf Me Is hunterdogs Then adddogcriteria(Me) Else addcriteria()
        addoperator()
        addstringoperator()
        addtruefalse()
        clearlast()
    End Sub

    ''' <summary>
    ''' Reset Below: the back-test's additional criteria to their first values.
    ''' </summary>
    Private Sub ButtonX14_Click(sender As Object, e As EventArgs) Handles ButtonX14.Click
        DateTimePicker1.Value = DateTimePicker1.MinDate
        DateTimePicker2.Value = DateTimePicker2.MaxDate
        minodds.Value = 1.01
        maxodds.Value = 1000
        useplacec.Checked = False
        minodds2.Value = 1.01
        maxodds2.Value = 1000
        userfavop.SelectedIndex = 1
        userfavrank.Value = 100
        userfavop2.SelectedIndex = 1
        userfavrank2.Value = 100
        comvalue.Value = 1
        dupc.Checked = False
    End Sub

    ''' <summary>
    ''' Writes the back-test's odds, place and favourite settings into the notes as the tokens the
    ''' online presets read back (presets.updatedisplay): #MIN, #MAX, #FAV, #OP, #2FAV, #2OP, #PMIN,
    ''' #PMAX and #PUSE.
    ''' </summary>
    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        Dim op As String() = {"EQ", "LT", "GT"}
        notes.Text = "#MIN" & minodds.Value & ",#MAX" & maxodds.Value &
            ",#FAV" & userfavrank.Value & ",#OP" & op(Math.Max(userfavop.SelectedIndex, 0)) &
            ",#2FAV" & userfavrank2.Value & ",#2OP" & op(Math.Max(userfavop2.SelectedIndex, 0)) &
            ",#PMIN" & minodds2.Value & ",#PMAX" & maxodds2.Value & ",#PUSE" & If(useplacec.Checked, 1, 0)
    End Sub

    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        tickall(True)
    End Sub

    Private Sub ButtonX12_Click(sender As Object, e As EventArgs) Handles ButtonX12.Click
        tickall(False)
    End Sub

    Sub tickall(value As Boolean)
        If Not resultsgrid.Columns.Contains("chk") Then Exit Sub
        For Each row As DataGridViewRow In resultsgrid.Rows
            row.Cells("chk").Value = value
        Next
    End Sub

    ''' <summary>
    ''' Adds the ticked runners to the user-conditions lists of the ticked systems, normalised and
    ''' with the full odds range as the Selections form's single add does.
    ''' </summary>
    Private Sub ButtonX13_Click(sender As Object, e As EventArgs) Handles ButtonX13.Click
        resultsgrid.EndEdit()
        Dim systems As CheckBox() = {u1, u2, u3, u4, u5, u6, u7, u8}
        Dim lists As Dictionary(Of String, String)() = {userconditions1, userconditions2, userconditions3, userconditions4, userconditions5, userconditions6, userconditions7, userconditions8}
        If Not systems.Any(Function(u) u.Checked) Then
            MessageBox.Show("Tick the systems to add the selections to.")
            Exit Sub
        End If
        Dim added As Integer = 0
        If resultsgrid.Columns.Contains("chk") Then
            For Each row As DataGridViewRow In resultsgrid.Rows
                If row.IsNewRow OrElse Not CBool(If(row.Cells("chk").Value, False)) Then Continue For
                Dim name As String = row.Cells(runnercolumn).Value.ToString.ToUpper.Replace("'", "").Replace("’", "").Replace("‘", "").Trim
                For s As Integer = 0 To 7
                    If systems(s).Checked And Not lists(s).ContainsKey(name) Then lists(s).Add(name, 1 & "~" & 1000)
                Next
                added += 1
            Next
        End If
        If added = 0 Then
            MessageBox.Show("No rows are ticked.")
            Exit Sub
        End If
        ToastNotification.Show(Me, added & " Selections Added", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.MiddleCenter)
    End Sub

    ''' <summary>
    ''' Keeps the systems ticked and the back-test settings for the next opening (the reverse of
    ''' loadlastused and loadbackdatasettings).
    ''' </summary>
    Private Sub hunter_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        hunterholdingvariables.u1v = u1.Checked
        hunterholdingvariables.u2v = u2.Checked
        hunterholdingvariables.u3v = u3.Checked
        hunterholdingvariables.u4v = u4.Checked
        hunterholdingvariables.u5v = u5.Checked
        hunterholdingvariables.u6v = u6.Checked
        hunterholdingvariables.u7v = u7.Checked
        hunterholdingvariables.u8v = u8.Checked
        hunterholdingvariables.date1v = DateTimePicker1.Value
        hunterholdingvariables.date2v = DateTimePicker2.Value
        hunterholdingvariables.minv = minodds.Value
        hunterholdingvariables.maxv = maxodds.Value
        hunterholdingvariables.useminmax2v = useplacec.Checked
        hunterholdingvariables.minv2 = minodds2.Value
        hunterholdingvariables.maxv2 = maxodds2.Value
        hunterholdingvariables.favopv = userfavop.SelectedIndex
        hunterholdingvariables.favv = userfavrank.Value
        hunterholdingvariables.favopv2 = userfavop2.SelectedIndex
        hunterholdingvariables.favv2 = userfavrank2.Value
        hunterholdingvariables.comv = comvalue.Value
        hunterholdingvariables.dupv = dupc.Checked
    End Sub

    ''' <summary>
    ''' The back-test switch shows the tab its results go to.
    ''' </summary>
    Private Sub backswitch_ValueChanged(sender As Object, e As EventArgs) Handles backswitch.ValueChanged
        SuperTabControl1.SelectedTabIndex = If(backswitch.Value, 1, 0)
    End Sub

    ''' <summary>
    ''' The data set picked sets the back-test's date range and its row limit: the last six months
    ''' in full (2000 rows), or an abbreviated period (15000 rows).
    ''' </summary>
    Private Sub whichdata_SelectedIndexChanged(sender As Object, e As EventArgs) Handles whichdata.SelectedIndexChanged
        Dim yesterday As Date = Date.Now.AddDays(-1).Date
        Select Case whichdata.SelectedIndex
            Case 0
                limitamount = "2000"
                For Each picker As DateTimePicker In {DateTimePicker1, DateTimePicker2}
                    picker.MinDate = DateTimePicker.MinimumDateTime
                    picker.MaxDate = DateTimePicker.MaximumDateTime
                Next
                loadbackdatasettings()
                Exit Sub
            Case 1
                setdaterange(#1/1/2023#, yesterday)
            Case 2
                setdaterange(#1/1/2021#, #12/31/2022#)
            Case 3
                setdaterange(#10/1/2019#, #12/31/2020#)
        End Select
        limitamount = "15000"
    End Sub

    Sub setdaterange(first As Date, last As Date)
        For Each picker As DateTimePicker In {DateTimePicker1, DateTimePicker2}
            picker.MinDate = DateTimePicker.MinimumDateTime
            picker.MaxDate = DateTimePicker.MaximumDateTime
            picker.MinDate = first
            picker.MaxDate = last
        Next
        DateTimePicker1.Value = first
        DateTimePicker2.Value = last
    End Sub

    ' The value box's right-click menu.
    Function menubox() As TextBox
        Return TryCast(ContextMenuStrip1.SourceControl, TextBox)
    End Function

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        If menubox() Is Nothing OrElse menubox().Text = "" Then Exit Sub
        menubox().SelectAll()
        menubox().Cut()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        If menubox() Is Nothing OrElse menubox().Text = "" Then Exit Sub
        menubox().SelectAll()
        menubox().Copy()
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        If menubox() IsNot Nothing Then menubox().Paste()
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        If menubox() IsNot Nothing Then menubox().Clear()
    End Sub

    ''' <summary>
    ''' Opens the search string generator with the race meetings, jockeys, trainers and going of
    ''' the latest results (today's cards, or else the back-test) and the race types the criteria
    ''' know.
    ''' </summary>
    Private Sub opensearchstring(sender As Object, e As EventArgs) Handles ButtonItem9.Click, SearchStringGeneratorToolStripMenuItem.Click
        Dim source As DataTable = If(temptable.Rows.Count > 0, temptable, temptableback)
        Dim lists As CheckedListBox() = {searchstring.incracemeet, searchstring.incjockey, searchstring.inctrainers, searchstring.incground}
        Dim columns As String() = {"RaceMeet", "Jockey", "Trainer", "RaceGround"}
        For i As Integer = 0 To 3
            lists(i).Items.Clear()
            If source.Columns.Contains(columns(i)) Then
                lists(i).Items.AddRange(source.Rows.Cast(Of DataRow).Select(Function(r) r(columns(i)).ToString).Where(Function(v) v <> "").Distinct.OrderBy(Function(v) v).ToArray)
            End If
        Next
        searchstring.inctype.Items.Clear()
        searchstring.inctype.Items.AddRange(truefalsearray.Where(Function(t) t.StartsWith("RaceType ")).Select(Function(t) t.Substring(9)).ToArray)
        searchstring.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The hot list: the back-test broken down by trainer (or jockey) in the additional breakdown,
    ''' whose Copy to Clipboard gives the list for a value box.
    ''' </summary>
    Private Sub openhotlist(sender As Object, e As EventArgs) Handles ButtonItem10.Click, HotListGeneratorToolStripMenuItem.Click
        If temptableback.Rows.Count = 0 Then
            MessageBox.Show("Run a back test first. The hot list is made from its results.")
            Exit Sub
        End If
        hunterresultsvariables.resultsexportedbycourse = expandresults(temptableback, runnercolumn, True, comvalue.Value, 0, 1000, 0, 0, 0)
        Using breakdown As New huntercourse
            breakdown.combo.SelectedIndex = 2
            breakdown.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Analysis: the back-test in the expanded results view.
    ''' </summary>
    Private Sub ButtonX11_Click(sender As Object, e As EventArgs) Handles ButtonX11.Click
        If temptableback.Rows.Count = 0 Then
            MessageBox.Show("Run a back test first.")
            Exit Sub
        End If
        If TypeOf Me Is hunterdogs Then
            Using results As New hunterresultsdogs
                results.backtest = temptableback
                results.ShowDialog(Me)
            End Using
        Else
            Using results As New hunterresults
                results.backtest = temptableback
                results.ShowDialog(Me)
            End Using
        End If
    End Sub

    Private Sub ButtonItem16_Click(sender As Object, e As EventArgs) Handles ButtonItem16.Click
        If TypeOf Me Is hunterdogs Then presetsdogs.ShowDialog(Me) Else presets.ShowDialog(Me)
    End Sub

    Private Sub ButtonItem11_Click(sender As Object, e As EventArgs) Handles ButtonItem11.Click
        If TypeOf Me Is hunterdogs Then racecardsdog.Show() Else racecards.Show()
    End Sub

    Private Sub ButtonItem7_Click(sender As Object, e As EventArgs) Handles ButtonItem7.Click
        Process.Start("https://www.vendor.example/docs/LANTAVAN.html")
    End Sub

    ' The back-test's exports and graphs: the grid as shown (xlsx, csv), the whole table (all).
    Private Sub ButtonX18_Click(sender As Object, e As EventArgs) Handles ButtonX18.Click
        exportxlsx(shownrows(resultsgridback), SaveFileDialog1)
    End Sub

    Private Sub ButtonX15_Click(sender As Object, e As EventArgs) Handles ButtonX15.Click
        exportcsv(shownrows(resultsgridback), SaveFileDialog1)
    End Sub

    Private Sub exportall_Click(sender As Object, e As EventArgs) Handles exportall.Click
        exportxlsx(temptableback, SaveFileDialog1)
    End Sub

    Private Sub ButtonItem6_Click(sender As Object, e As EventArgs) Handles ButtonItem6.Click
        graphmarket("£1_Profit")
    End Sub

    Private Sub ButtonItem8_Click(sender As Object, e As EventArgs) Handles ButtonItem8.Click
        graphmarket("£1_Profit Place")
    End Sub

    Sub graphmarket(column As String)
        If Not temptableback.Columns.Contains(column) Then Exit Sub
        Dim total As Double = 0
        Dim values As New List(Of Double)
        For Each row As DataRow In temptableback.Rows
            If Not IsDBNull(row(column)) Then total += CDbl(row(column))
            values.Add(total)
        Next
        populategraph(values.ToArray)
    End Sub

End Class
