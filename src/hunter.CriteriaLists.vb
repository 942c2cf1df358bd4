' Fills the hunter form's search-criteria controls and saved-setting lists, and runs a search when
' ButtonX1 is clicked. Saved settings come from the SQLite file under dblink: loadsettingslist
' fills ListBox1 with distinct names from the table named by querytable. Selecting a name fires
' ListBox1_SelectedIndexChanged, which fills ListBox2 with that name's subnames, so reloading the
' first list also refreshes the second. The add routines reset the ten c, o, s and t combo boxes
' from shared arrays. The click handler picks the forward or back query through backswitch,
' displays the rows and warns when a result count cap is reached.
Imports System.Data.SQLite
Imports DevComponents.DotNetBar

Partial Public Class hunter
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' When Tag is 0, the eight u checkboxes are restored from the states kept in
    ''' hunterholdingvariables. Any other Tag checks at most one box: Tag 3 checks u3 and clears the
    ''' other seven. A Tag outside 0 to 8 leaves every box unchecked.
    ''' </summary>
    Sub loadlastused()
        If Me.Tag = 0 Then
            If hunterholdingvariables.u1v = True Then u1.Checked = True Else u1.Checked = False
            If hunterholdingvariables.u2v = True Then u2.Checked = True Else u2.Checked = False
            If hunterholdingvariables.u3v = True Then u3.Checked = True Else u3.Checked = False
            If hunterholdingvariables.u4v = True Then u4.Checked = True Else u4.Checked = False
            If hunterholdingvariables.u5v = True Then u5.Checked = True Else u5.Checked = False
            If hunterholdingvariables.u6v = True Then u6.Checked = True Else u6.Checked = False
            If hunterholdingvariables.u7v = True Then u7.Checked = True Else u7.Checked = False
            If hunterholdingvariables.u8v = True Then u8.Checked = True Else u8.Checked = False
        Else
            If Me.Tag = 1 Then u1.Checked = True Else u1.Checked = False
            If Me.Tag = 2 Then u2.Checked = True Else u2.Checked = False
            If Me.Tag = 3 Then u3.Checked = True Else u3.Checked = False
            If Me.Tag = 4 Then u4.Checked = True Else u4.Checked = False
            If Me.Tag = 5 Then u5.Checked = True Else u5.Checked = False
            If Me.Tag = 6 Then u6.Checked = True Else u6.Checked = False
            If Me.Tag = 7 Then u7.Checked = True Else u7.Checked = False
            If Me.Tag = 8 Then u8.Checked = True Else u8.Checked = False
        End If

    End Sub


    Sub loadsettingslist()
        ' "None" marks that nothing was selected. The current item is saved before Items.Clear,
        ' because clearing the list discards the selection.
        Dim desiredcurrent As String = "None"
        If Not ListBox1.SelectedIndex = -1 Then
            desiredcurrent = ListBox1.SelectedItem
        End If
        ListBox1.Items.Clear()

        ' Table names cannot be bound as parameters, so querytable is joined into the SQL text.
        Dim connection As SQLiteConnection = New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")
        Dim sql As String = "SELECT DISTINCT name FROM " & querytable & " ORDER BY UPPER(name) ASC"

        sql = sql & ";"

        Dim cmd As SQLiteCommand
        cmd = New SQLiteCommand(sql, connection)
        Try
            connection.Open()
            ' DISTINCT collapses rows that share a name. Sorting on UPPER(name) makes the order
            ' ignore case, so "alpha" and "Beta" sort as a, b.
            Dim reader As SQLiteDataReader = cmd.ExecuteReader()
            While reader.Read()
                ListBox1.Items.Add(reader("name"))
            End While
            reader.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        ' The earlier name is reselected if it still exists, otherwise "Default". Changing the
        ' selection raises SelectedIndexChanged, which reloads ListBox2. If the assignment throws,
        ' the first entry is selected instead.
        If ListBox1.Items.Count > 0 Then
            Try
                If Not desiredcurrent = "None" Then
                    If ListBox1.Items.Contains(desiredcurrent) = True Then
                        ListBox1.SelectedItem = desiredcurrent
                    Else
                        ListBox1.SelectedItem = "Default"
                    End If
                Else
                    ListBox1.SelectedItem = "Default"
                End If

            Catch ex As Exception
                ListBox1.SelectedIndex = 0
            End Try
        End If

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' SelectedItem is Nothing when no row is selected. In that case an empty string is bound
        ' for @name below, and ListBox2 ends up empty unless some row has an empty name.
        Dim cursetting As String = ListBox1.SelectedItem

        ListBox2.Items.Clear()

        Dim connection As SQLiteConnection =
            New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")
        ' The setting name is passed as a parameter, and the subnames are sorted
        ' case-insensitively like the names.
        Dim sql As String = "SELECT subname FROM " & querytable & " WHERE name=@name ORDER BY UPPER(subname) ASC"

        sql = sql & ";"

        Dim cmd As SQLiteCommand
        cmd = New SQLiteCommand(sql, connection)
        cmd.Parameters.AddWithValue("@name", If(cursetting, ""))
        Try
            connection.Open()
            Dim reader As SQLiteDataReader = cmd.ExecuteReader()
            While reader.Read()
                ListBox2.Items.Add(reader("subname"))
            End While
            reader.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        ' The first subname is preselected. Any exception raised by that selection, including one
        ' from handlers it triggers, is silently ignored.
        If ListBox2.Items.Count > 0 Then
            Try

                ListBox2.SelectedIndex = 0

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each c box is cleared first, so repeated calls do not duplicate items. Each box then
    ''' receives numericalarray, truefalsearray, stringarray and stringarrayspecial in that order.
    ''' With arrays of 3, 2, 4 and 1 entries, indexes 0 to 2 are numerical, 3 and 4 true/false, 5 to
    ''' 8 string and 9 special.
    ''' </summary>
    Sub addcriteria()

        c1.Items.Clear()
        c2.Items.Clear()
        c3.Items.Clear()
        c4.Items.Clear()
        c5.Items.Clear()
        c6.Items.Clear()
        c7.Items.Clear()
        c8.Items.Clear()
        c9.Items.Clear()
        c10.Items.Clear()

        c1.Items.AddRange(numericalarray)
        c2.Items.AddRange(numericalarray)
        c3.Items.AddRange(numericalarray)
        c4.Items.AddRange(numericalarray)
        c5.Items.AddRange(numericalarray)
        c6.Items.AddRange(numericalarray)
        c7.Items.AddRange(numericalarray)
        c8.Items.AddRange(numericalarray)
        c9.Items.AddRange(numericalarray)
        c10.Items.AddRange(numericalarray)

        c1.Items.AddRange(truefalsearray)
        c2.Items.AddRange(truefalsearray)
        c3.Items.AddRange(truefalsearray)
        c4.Items.AddRange(truefalsearray)
        c5.Items.AddRange(truefalsearray)
        c6.Items.AddRange(truefalsearray)
        c7.Items.AddRange(truefalsearray)
        c8.Items.AddRange(truefalsearray)
        c9.Items.AddRange(truefalsearray)
        c10.Items.AddRange(truefalsearray)

        c1.Items.AddRange(stringarray)
        c2.Items.AddRange(stringarray)
        c3.Items.AddRange(stringarray)
        c4.Items.AddRange(stringarray)
        c5.Items.AddRange(stringarray)
        c6.Items.AddRange(stringarray)
        c7.Items.AddRange(stringarray)
        c8.Items.AddRange(stringarray)
        c9.Items.AddRange(stringarray)
        c10.Items.AddRange(stringarray)

        c1.Items.AddRange(stringarrayspecial)
        c2.Items.AddRange(stringarrayspecial)
        c3.Items.AddRange(stringarrayspecial)
        c4.Items.AddRange(stringarrayspecial)
        c5.Items.AddRange(stringarrayspecial)
        c6.Items.AddRange(stringarrayspecial)
        c7.Items.AddRange(stringarrayspecial)
        c8.Items.AddRange(stringarrayspecial)
        c9.Items.AddRange(stringarrayspecial)
        c10.Items.AddRange(stringarrayspecial)

        ' Index 0 is the first entry of the combined list. Setting it throws if all four arrays
        ' are empty.
        c1.SelectedIndex = 0
        c2.SelectedIndex = 0
        c3.SelectedIndex = 0
        c4.SelectedIndex = 0
        c5.SelectedIndex = 0
        c6.SelectedIndex = 0
        c7.SelectedIndex = 0
        c8.SelectedIndex = 0
        c9.SelectedIndex = 0
        c10.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Same clear, fill and select-first pattern for the o boxes, using oparray. oparray must have
    ''' at least one entry, or the SelectedIndex assignments throw.
    ''' </summary>
    Sub addoperator()
        o1.Items.Clear()
        o2.Items.Clear()
        o3.Items.Clear()
        o4.Items.Clear()
        o5.Items.Clear()
        o6.Items.Clear()
        o7.Items.Clear()
        o8.Items.Clear()
        o9.Items.Clear()
        o10.Items.Clear()

        o1.Items.AddRange(oparray)
        o2.Items.AddRange(oparray)
        o3.Items.AddRange(oparray)
        o4.Items.AddRange(oparray)
        o5.Items.AddRange(oparray)
        o6.Items.AddRange(oparray)
        o7.Items.AddRange(oparray)
        o8.Items.AddRange(oparray)
        o9.Items.AddRange(oparray)
        o10.Items.AddRange(oparray)

        o1.SelectedIndex = 0
        o2.SelectedIndex = 0
        o3.SelectedIndex = 0
        o4.SelectedIndex = 0
        o5.SelectedIndex = 0
        o6.SelectedIndex = 0
        o7.SelectedIndex = 0
        o8.SelectedIndex = 0
        o9.SelectedIndex = 0
        o10.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' The s boxes are refilled from stringoparray in the same way and reset to its first entry.
    ''' </summary>
    Sub addstringoperator()
        s1.Items.Clear()
        s2.Items.Clear()
        s3.Items.Clear()
        s4.Items.Clear()
        s5.Items.Clear()
        s6.Items.Clear()
        s7.Items.Clear()
        s8.Items.Clear()
        s9.Items.Clear()
        s10.Items.Clear()

        s1.Items.AddRange(stringoparray)
        s2.Items.AddRange(stringoparray)
        s3.Items.AddRange(stringoparray)
        s4.Items.AddRange(stringoparray)
        s5.Items.AddRange(stringoparray)
        s6.Items.AddRange(stringoparray)
        s7.Items.AddRange(stringoparray)
        s8.Items.AddRange(stringoparray)
        s9.Items.AddRange(stringoparray)
        s10.Items.AddRange(stringoparray)

        s1.SelectedIndex = 0
        s2.SelectedIndex = 0
        s3.SelectedIndex = 0
        s4.SelectedIndex = 0
        s5.SelectedIndex = 0
        s6.SelectedIndex = 0
        s7.SelectedIndex = 0
        s8.SelectedIndex = 0
        s9.SelectedIndex = 0
        s10.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The t boxes are refilled from trueoparray and reset to its first entry. Clearing first keeps
    ''' repeated calls from stacking duplicate items.
    ''' </summary>
    Sub addtruefalse()
        t1.Items.Clear()
        t2.Items.Clear()
        t3.Items.Clear()
        t4.Items.Clear()
        t5.Items.Clear()
        t6.Items.Clear()
        t7.Items.Clear()
        t8.Items.Clear()
        t9.Items.Clear()
        t10.Items.Clear()

        t1.Items.AddRange(trueoparray)
        t2.Items.AddRange(trueoparray)
        t3.Items.AddRange(trueoparray)
        t4.Items.AddRange(trueoparray)
        t5.Items.AddRange(trueoparray)
        t6.Items.AddRange(trueoparray)
        t7.Items.AddRange(trueoparray)
        t8.Items.AddRange(trueoparray)
        t9.Items.AddRange(trueoparray)
        t10.Items.AddRange(trueoparray)

        t1.SelectedIndex = 0
        t2.SelectedIndex = 0
        t3.SelectedIndex = 0
        t4.SelectedIndex = 0
        t5.SelectedIndex = 0
        t6.SelectedIndex = 0
        t7.SelectedIndex = 0
        t8.SelectedIndex = 0
        t9.SelectedIndex = 0
        t10.SelectedIndex = 0
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

        ' Unregistered users get a message and nothing is queried.
        If appvariables.isregistered = False Then
            MessageBox.Show("This feature is only available to active LANTAVAN subscribers.")
            Exit Sub
        End If
        ' When backswitch is off, the forward query runs. The old temptable is cleared, then
        ' replaced with the table returned by runquery(True), and finaldisplay shows it.
        If backswitch.Value = False Then
            temptable.Clear()
            temptable = runquery(True)
            finaldisplay(temptable)
            ' A red toast appears for three seconds in the middle of the form when no rows are
            ' returned.
            If temptable.Rows.Count = 0 Then
                ToastNotification.Show(Me, "No Records Returned",
                                                    Nothing, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
            End If
        Else
            ' The back path does the same with temptableback and runqueryback.
            temptableback.Clear()
            temptableback = runqueryback(True)
            ' whichdata index 0 selects the full display; any other index selects the abbreviated
            ' display.
            If whichdata.SelectedIndex = 0 Then
                finaldisplayback(temptableback)
            Else
                finaldisplaybackabbrev(temptableback)
            End If

            If temptableback.Rows.Count = 0 Then
                ToastNotification.Show(Me, "No Records Returned",
                                                    Nothing, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
            End If

            ' The 2000-row warning applies only to the full view and fires only when the count
            ' equals 2000 exactly: 2000 rows in the full view warns, 1999 does not. The Using
            ' block disposes centeredMessageBox after the dialog closes.
            If temptableback.Rows.Count = 2000 And whichdata.SelectedIndex = 0 Then
                Dim result As DialogResult
                Using centeredMessageBox = New Centered_MessageBox(Me)
                    result = MessageBox.Show("Maximum Results is limited to 2000. Tighten the criteria OR narrow the date range to see all results", "Maximum Results !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End Using
            End If

            ' The 15000-row notice is checked for either view, again by exact equality.
            If temptableback.Rows.Count = 15000 Then
                MessageBox.Show("Maximum Results is limited to 15000. Tighten the criteria OR narrow the date range to see all results.")
            End If

        End If

    End Sub


End Class
