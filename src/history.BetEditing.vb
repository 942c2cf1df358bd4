' Handles editing and export for the bet-history form. A content click in column 0 of the grid
' copies that bet into the edit panel (editbetdets). From there the bet is updated through editbet
' or deleted through deleterow or deleterowarchive, after which updaterec refreshes the grid. The
' panel's Tag carries an archive flag, "0" or "1", from the click handler to the save and delete
' handlers, so a bet has to be loaded by a click before either acts on it. Two handlers write the
' grid's current DataView to disk, one as a three-column TSM file and one as a culture-delimited
' CSV of every column. A date-preset combo fills the two date pickers, and closing the form
' refreshes the main screen and saves two settings to the current profile.
Imports DevComponents.DotNetBar.Controls
Imports System.Math
Partial Public Class history
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the grid's rows to a .TSM file: a header line "Selection,Odds,Result", then one
    ''' comma-separated line per row of the grid's DataView. Only the rows the view currently
    ''' exposes are written, in its order. The grid's DataSource must be a DataView; that cast
    ''' happens before the Try, so any other source throws uncaught.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs)

        ' An empty grid stops here before any file dialog is shown.
        If record.RowCount = 0 Then
            ' The message is shown inside a Using of Centered_MessageBox(Me), which is disposed as
            ' soon as the dialog closes; most messages in this file follow the same pattern.
            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("No Data to Save")
            End Using
            Exit Sub
        End If

        Dim dt As DataView = DirectCast(record.DataSource, DataView)

        SaveFileDialog1.Filter = "TSM files (*.TSM)|*.TSM"

        ' Cancel and an empty file name are told apart so each gets its own message; nothing is
        ' written in either case.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("Save Cancelled")
            End Using
            Exit Sub
        End If

        If SaveFileDialog1.FileName = "" Then
            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("No File Saved!")
            End Using
            Exit Sub
        End If

        Try
        ' Any exception from opening the file or writing to it lands in the Catch below, which
        ' shows one generic failure message.
        Dim textoutput As New System.IO.StreamWriter(SaveFileDialog1.FileName)
        textoutput.Write("Selection")
        textoutput.Write(",")
        textoutput.Write("Odds")
        textoutput.Write(",")
        textoutput.Write("Result")
        textoutput.Write(textoutput.NewLine)

        ' Each row's first field packs three columns into one: with Selection "S", Date "D" and
        ' Race Dets "R" the line starts S<Spare1>D</Spare1><Spare2>R</Spare2>, followed by
        ' ",odds,result". A row whose cells are all null writes
        ' <Spare1></Spare1><Spare2></Spare2>,, and then a newline.
        For Each row As DataRowView In dt
            Dim myRow As DataRow = row.Row
            ' The three strings are reset for every row, so a null cell never carries over text
            ' from the previous row.
            Dim valStr As String = ""
            Dim valStr2 As String = ""
            Dim valStr3 As String = ""
            If Not Convert.IsDBNull(myRow("Selection")) Then
                valStr = myRow("Selection").ToString
            End If
            If Not Convert.IsDBNull(myRow("Date")) Then
                valStr2 = myRow("Date").ToString
            End If
            If Not Convert.IsDBNull(myRow("Race Dets")) Then
                valStr3 = myRow("Race Dets").ToString
            End If

            Dim output As String = ""
            output = valStr & "<Spare1>" & valStr2 & "</Spare1>"
            output = output & "<Spare2>" & valStr3 & "</Spare2>"
            textoutput.Write(output)
            textoutput.Write(",")

            ' valStr is reused here and is overwritten only when Odds is not null. The Else branch
            ' writes nothing, so a null leaves an empty field between the commas.
            If Not Convert.IsDBNull(myRow("Odds")) Then
                valStr = myRow("Odds").ToString
                textoutput.Write(valStr)
            Else
                textoutput.Write("")
            End If
            textoutput.Write(",")
            If Not Convert.IsDBNull(myRow("Result")) Then
                valStr = myRow("Result").ToString
                textoutput.Write(valStr)
            Else
                textoutput.Write("")
            End If
            textoutput.Write(textoutput.NewLine)

        Next

        ' Closing flushes the buffered text to the file before the success message is shown.
        textoutput.Close()
        Using centered_messagebox = New Centered_MessageBox(Me)
            MessageBox.Show("Bet Record Saved Succesfully !")
        End Using
        Catch
            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("Unable To Save File.")
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Touching either date picker puts the preset combo back on index 0, marking the range as
    ''' chosen by hand. The change handler returns at once for index 0, so the dates just picked are
    ''' not overwritten.
    ''' </summary>
    Private Sub input1_Click(sender As Object, e As EventArgs) Handles input1.Click

        If ComboBoxEx1.SelectedIndex <> 0 Then ComboBoxEx1.SelectedIndex = 0

    End Sub

    Private Sub input2_Click(sender As Object, e As EventArgs) Handles input2.Click

        If ComboBoxEx1.SelectedIndex <> 0 Then ComboBoxEx1.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Maps a preset index to a date range. Indexes 1 to 4 set both pickers to the same day: today
    ''' minus 0, 1, 2 or 3 days. Indexes 5 to 9 run from 7, 30, 100, 200 or 365 days back up to now.
    ''' For example, index 6 sets input1 to Date.Now minus 30 days and input2 to Date.Now. Index 0
    ''' and any index above 9 leave the pickers unchanged.
    ''' </summary>
    Private Sub ComboBoxEx1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEx1.SelectedIndexChanged

        ' Index 0 is the manual state set by the picker click handlers; returning here keeps those
        ' edits.
        If ComboBoxEx1.SelectedIndex = 0 Then Exit Sub

        If ComboBoxEx1.SelectedIndex = 1 Then
            'today
            input1.Value = Date.Now
            input2.Value = Date.Now
        ElseIf ComboBoxEx1.SelectedIndex = 2 Then
            'yesterday
            input1.Value = Date.Now.AddDays(-1)
            input2.Value = Date.Now.AddDays(-1)
        ElseIf ComboBoxEx1.SelectedIndex = 3 Then
            'day before
            input1.Value = Date.Now.AddDays(-2)
            input2.Value = Date.Now.AddDays(-2)
        ElseIf ComboBoxEx1.SelectedIndex = 4 Then
            input1.Value = Date.Now.AddDays(-3)
            input2.Value = Date.Now.AddDays(-3)
        ElseIf ComboBoxEx1.SelectedIndex = 5 Then
            'this week
            input1.Value = Date.Now.AddDays(-7)
            input2.Value = Date.Now
        ElseIf ComboBoxEx1.SelectedIndex = 6 Then
            'this month
            input1.Value = Date.Now.AddDays(-30)
            input2.Value = Date.Now
        ElseIf ComboBoxEx1.SelectedIndex = 7 Then
            input1.Value = Date.Now.AddDays(-100)
            input2.Value = Date.Now
        ElseIf ComboBoxEx1.SelectedIndex = 8 Then
            input1.Value = Date.Now.AddDays(-200)
            input2.Value = Date.Now
        ElseIf ComboBoxEx1.SelectedIndex = 9 Then
            input1.Value = Date.Now.AddDays(-365)
            input2.Value = Date.Now
        End If

    End Sub

    ''' <summary>
    ''' Loads the clicked bet into the edit panel. Only content clicks in column 0 count, and
    ''' RowIndex &gt; -1 leaves out the header row.
    ''' </summary>
    Private Sub record_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles record.CellContentClick

        If e.ColumnIndex = 0 And e.RowIndex > -1 Then

            ' Editing is blocked when the profile selected in profilelist differs from the running
            ' instance's profile. Bets of another profile can be viewed but not loaded for change.
            If othervariables.profile <> profilelist.SelectedItem Then
                Using centered_messagebox = New Centered_MessageBox(Me)
                    Dim result As DialogResult = MessageBox.Show("Historical Bet Ledger is currently in Read Only Mode. This is because your LANTAVAN Instance Profile (" & othervariables.profile & ") is different to the Profile (" & profilelist.SelectedItem & ") bets that are you are viewing.", "Read Only Mode !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End Using
                Exit Sub
            End If

            Dim t As Integer
            't is row
            t = e.RowIndex
            Try
                ' The archive flag is "1" when the Archive cell's text is numeric and "0"
                ' otherwise; for example, an empty cell gives "0". It is kept in editbetdets.Tag,
                ' and the delete handler uses it to choose deleterowarchive over deleterow.
                Dim archive As String = "0"
                If IsNumeric(record.Rows(e.RowIndex).Cells("Archive").Value.ToString) = True Then archive = "1"
                ' A missing column or a Nothing cell value makes ToString throw. The Catch below
                ' reports this before the panel is expanded, so the panel stays closed.
                Dim betref As String = record.Rows(e.RowIndex).Cells("Bet Ref").Value.ToString
                Dim systemname As String = record.Rows(e.RowIndex).Cells("System").Value.ToString
                ' The Linked value goes into mastersystemtext; the delete handler uses it in place
                ' of the bet's own system unless it reads "N/A".
                Dim masterbetref As String = record.Rows(e.RowIndex).Cells("Linked").Value.ToString
                Dim selectiontex As String = record.Rows(e.RowIndex).Cells("Selection").Value.ToString
                Dim oddstex As String = record.Rows(e.RowIndex).Cells("Odds").Value.ToString

                Dim resulttex As String = record.Rows(e.RowIndex).Cells("Result").Value.ToString

                betreftext.Text = betref
                systemtext.Text = systemname
                mastersystemtext.Text = masterbetref


                selectiontext.Text = selectiontex
                oddstext.Text = oddstex

                editbetdets.Tag = archive

                ' The list is rebuilt each time with the bet's current result first, so
                ' SelectedIndex 0 preselects it and saving without a choice keeps the result
                ' unchanged. If that result is one of the fixed values, it appears twice.
                updateresult.Items.Clear()
                updateresult.Items.Add(resulttex)
                updateresult.Items.Add("Won")
                updateresult.Items.Add("Lost")
                updateresult.Items.Add("Awaits")
                updateresult.Items.Add("VOID")
                updateresult.Items.Add("CANCEL")
                updateresult.Items.Add("LAPSED")
                updateresult.Items.Add("Assume Won")
                updateresult.Items.Add("Assume Lost")
                updateresult.SelectedIndex = 0
                editbetdets.Expanded = True
            Catch
                Windows.Forms.MessageBox.Show("Error retreiving bet details")
            End Try


        End If

    End Sub

    ''' <summary>
    ''' Saves edits from the panel through editbet. The checks run in order: empty selection text,
    ''' then non-numeric odds, then odds of exactly 0.01, which needs an OK before going on.
    ''' </summary>
    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click

        If String.IsNullOrEmpty(selectiontext.Text) Then
            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("Selection Text is empty. Unable to Update Bet Data")
            End Using
            Exit Sub
        End If

        If IsNumeric(oddstext.Value) = False Then
            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("Odds Text is not numeric. Unable to Update Bet Data")
            End Using
            Exit Sub
        End If

        ' The prompt treats 0.01 as the minimum used when no odds were found; Cancel leaves the
        ' bet untouched.
        If oddstext.Value = 0.01 Then

            Dim response = MsgBox("No Odds Value was detected. Min Value of 0.01 will be used. Do you want to continue or cancel the changes ?", vbOKCancel, "Odds Value")
            If response = MsgBoxResult.Cancel Then
                Exit Sub
            End If

        End If

        Dim result As String
        Dim archive As String


        ' The result is the selected item's text, which on a freshly loaded bet is its current
        ' result at index 0.
        result = updateresult.SelectedItem.ToString
        ' Tag holds the "0" or "1" flag set when the row was clicked.
        archive = editbetdets.Tag

        Dim updatebet As Boolean

        ' editbet receives the odds as the control's Text. Its Boolean return decides which of the
        ' two messages below is shown.
        updatebet = editbet(betreftext.Text, systemtext.Text, selectiontext.Text, oddstext.Text, result, archive, mastersystemtext.Text)

        If updatebet = True Then

            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("Bet Data updated. Staking Plans will be recalculated when the History Screen is closed.")
            End Using

            editbetdets.Expanded = False
            ' On success the panel is collapsed and updaterec refreshes this grid. The
            ' recalculation the message mentions belongs to closing, where the closing handler
            ' calls mainscreen.updaterec.
            updaterec()
            Exit Sub
        End If

        Using centered_messagebox = New Centered_MessageBox(Me)
            MessageBox.Show("There was an error updating the bet data")
        End Using

    End Sub

    ''' <summary>
    ''' Deletes the loaded bet, choosing deleterow or deleterowarchive by the archive flag in
    ''' editbetdets.Tag. The bet's system name, or the linked master's when one is set, is compared
    ''' against system1n to system8n in that order. The first name whose matching flag is True gets
    ''' a stronger warning and, after Yes, has its main-screen switch turned off and back on. A bet
    ''' of no live system gets a plain confirmation and no switch change. Answering No ends the
    ''' handler with no message, and the empty Catch swallows any exception without a message.
    ''' </summary>
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click

        Dim deletebet As Boolean = False
        Dim systemname As String = ""
        Dim mastersystem As String = ""
        Dim betref As String = ""
        Dim archive As Integer = 0

        Try

            betref = betreftext.Text
            systemname = systemtext.Text
            mastersystem = mastersystemtext.Text
            ' Tag holds "0" or "1" as a string, which this assignment converts to Integer.
            archive = editbetdets.Tag
            ' A linked bet is judged by its master's system. With System "A" and Linked "B",
            ' systemname becomes "B" and the live checks use B; with Linked "N/A", "A" is kept.
            If systemname <> mastersystem And mastersystem <> "N/A" Then systemname = mastersystem

            ' The branch needs both the name to match and that system's flag to be True; And
            ' evaluates both sides.
            If systemname = othervariables.system1n And othervariables.system1 Then
                Using centered_messagebox = New Centered_MessageBox(Me)
                    Dim result As DialogResult = MessageBox.Show(othervariables.system1n & " Automated Betting is currently live. Session Stats for this system will be reset if this bet is deleted. Are you sure you want to delete this bet from the records ? This can not be undeleted !", "Delete Bet", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = Windows.Forms.DialogResult.Yes Then
                        If archive = 0 Then
                            deletebet = deleterow(betref)
                        Else
                            deletebet = deleterowarchive(betref)
                        End If
                        ' The switch is set off and back on right after the delete, whether or not
                        ' the delete succeeded. The prompt above says this resets the system's
                        ' session stats.
                        mainscreen.switch1.Value = False
                        mainscreen.switch1.Value = True
                        If deletebet = True Then

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("Bet Data updated")
                            End Using

                            editbetdets.Expanded = False
                            updaterec()
                        Else

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("There was an error updating the bet data")
                            End Using

                        End If

                    Else
                        Exit Sub
                    End If
                End Using
            ElseIf systemname = othervariables.system2n And othervariables.system2 Then
                Using centered_messagebox = New Centered_MessageBox(Me)
                    Dim result As DialogResult = MessageBox.Show(othervariables.system2n & " Automated Betting is currently live. Session Stats for this system will be reset if this bet is deleted. Are you sure you want to delete this bet from the records ? This can not be undeleted !", "Delete Bet", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = Windows.Forms.DialogResult.Yes Then
                        If archive = 0 Then
                            deletebet = deleterow(betref)
                        Else
                            deletebet = deleterowarchive(betref)
                        End If
                        mainscreen.switch2.Value = False
                        mainscreen.switch2.Value = True
                        If deletebet = True Then

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("Bet Data updated")
                            End Using

                            editbetdets.Expanded = False
                            updaterec()
                        Else

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("There was an error updating the bet data")
                            End Using

                        End If

                    Else
                        Exit Sub
                    End If
                End Using
            ElseIf systemname = othervariables.system3n And othervariables.system3 Then
                Using centered_messagebox = New Centered_MessageBox(Me)
                    Dim result As DialogResult = MessageBox.Show(othervariables.system3n & " Automated Betting is currently live. Session Stats for this system will be reset if this bet is deleted. Are you sure you want to delete this bet from the records ? This can not be undeleted !", "Delete Bet", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = Windows.Forms.DialogResult.Yes Then
                        If archive = 0 Then
                            deletebet = deleterow(betref)
                        Else
                            deletebet = deleterowarchive(betref)
                        End If
                        mainscreen.switch3.Value = False
                        mainscreen.switch3.Value = True
                        If deletebet = True Then

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("Bet Data updated")
                            End Using

                            editbetdets.Expanded = False
                            updaterec()
                        Else

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("There was an error updating the bet data")
                            End Using

                        End If

                    Else
                        Exit Sub
                    End If
                End Using
            ElseIf systemname = othervariables.system4n And othervariables.system4 Then
                Using centered_messagebox = New Centered_MessageBox(Me)
                    Dim result As DialogResult = MessageBox.Show(othervariables.system4n & " Automated Betting is currently live. Session Stats for this system will be reset if this bet is deleted. Are you sure you want to delete this bet from the records ? This can not be undeleted !", "Delete Bet", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = Windows.Forms.DialogResult.Yes Then
                        If archive = 0 Then
                            deletebet = deleterow(betref)
                        Else
                            deletebet = deleterowarchive(betref)
                        End If
                        mainscreen.switch4.Value = False
                        mainscreen.switch4.Value = True
                        If deletebet = True Then

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("Bet Data updated")
                            End Using

                            editbetdets.Expanded = False
                            updaterec()
                        Else

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("There was an error updating the bet data")
                            End Using

                        End If

                    Else
                        Exit Sub
                    End If
                End Using
            ElseIf systemname = othervariables.system5n And othervariables.system5 Then
                Using centered_messagebox = New Centered_MessageBox(Me)
                    Dim result As DialogResult = MessageBox.Show(othervariables.system5n & " Automated Betting is currently live. Session Stats for this system will be reset if this bet is deleted. Are you sure you want to delete this bet from the records ? This can not be undeleted !", "Delete Bet", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = Windows.Forms.DialogResult.Yes Then
                        If archive = 0 Then
                            deletebet = deleterow(betref)
                        Else
                            deletebet = deleterowarchive(betref)
                        End If
                        mainscreen.switch5.Value = False
                        mainscreen.switch5.Value = True
                        If deletebet = True Then

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("Bet Data updated")
                            End Using

                            editbetdets.Expanded = False
                            updaterec()
                        Else

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("There was an error updating the bet data")
                            End Using

                        End If

                    Else
                        Exit Sub
                    End If
                End Using
            ElseIf systemname = othervariables.system6n And othervariables.system6 Then
                Using centered_messagebox = New Centered_MessageBox(Me)
                    Dim result As DialogResult = MessageBox.Show(othervariables.system6n & " Automated Betting is currently live. Session Stats for this system will be reset if this bet is deleted. Are you sure you want to delete this bet from the records ? This can not be undeleted !", "Delete Bet", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = Windows.Forms.DialogResult.Yes Then
                        If archive = 0 Then
                            deletebet = deleterow(betref)
                        Else
                            deletebet = deleterowarchive(betref)
                        End If
                        mainscreen.switch6.Value = False
                        mainscreen.switch6.Value = True
                        If deletebet = True Then

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("Bet Data updated")
                            End Using

                            editbetdets.Expanded = False
                            updaterec()
                        Else

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("There was an error updating the bet data")
                            End Using

                        End If

                    Else
                        Exit Sub
                    End If
                End Using
            ElseIf systemname = othervariables.system7n And othervariables.system7 Then
                Using centered_messagebox = New Centered_MessageBox(Me)
                    Dim result As DialogResult = MessageBox.Show(othervariables.system7n & " Automated Betting is currently live. Session Stats for this system will be reset if this bet is deleted. Are you sure you want to delete this bet from the records ? This can not be undeleted !", "Delete Bet", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = Windows.Forms.DialogResult.Yes Then
                        If archive = 0 Then
                            deletebet = deleterow(betref)
                        Else
                            deletebet = deleterowarchive(betref)
                        End If
                        mainscreen.switch7.Value = False
                        mainscreen.switch7.Value = True
                        If deletebet = True Then

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("Bet Data updated")
                            End Using

                            editbetdets.Expanded = False
                            updaterec()
                        Else

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("There was an error updating the bet data")
                            End Using

                        End If

                    Else
                        Exit Sub
                    End If
                End Using
            ElseIf systemname = othervariables.system8n And othervariables.system8 Then
                Using centered_messagebox = New Centered_MessageBox(Me)
                    Dim result As DialogResult = MessageBox.Show(othervariables.system8n & " Automated Betting is currently live. Session Stats for this system will be reset if this bet is deleted. Are you sure you want to delete this bet from the records ? This can not be undeleted !", "Delete Bet", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = Windows.Forms.DialogResult.Yes Then
                        If archive = 0 Then
                            deletebet = deleterow(betref)
                        Else
                            deletebet = deleterowarchive(betref)
                        End If
                        mainscreen.switch8.Value = False
                        mainscreen.switch8.Value = True
                        If deletebet = True Then

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("Bet Data updated")
                            End Using

                            editbetdets.Expanded = False
                            updaterec()
                        Else

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("There was an error updating the bet data")
                            End Using

                        End If

                    Else
                        Exit Sub
                    End If
                End Using

            Else

                ' Reached when the name matches no live system: the delete goes ahead after
                ' confirmation, but no main-screen switch is touched.
                Using centered_messagebox = New Centered_MessageBox(Me)
                    Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this bet from the records ? This can not be undeleted !", "Delete Bet", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = Windows.Forms.DialogResult.Yes Then
                        If archive = 0 Then
                            deletebet = deleterow(betref)
                        Else
                            deletebet = deleterowarchive(betref)
                        End If
                        If deletebet = True Then

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("Bet Data updated")
                            End Using

                            editbetdets.Expanded = False
                            updaterec()
                        Else

                            Using centered_messagebox2 = New Centered_MessageBox(Me)
                                MessageBox.Show("There was an error updating the bet data")
                            End Using

                        End If

                    Else
                        Exit Sub
                    End If
                End Using

            End If

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Closes the edit panel without saving; the fields keep their values until the next row click
    ''' replaces them.
    ''' </summary>
    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click

        editbetdets.Expanded = False

    End Sub

    ''' <summary>
    ''' Runs on every close. The main screen refreshes first, then the two history settings are
    ''' copied into profilesettings1 before savesettings writes it under the current profile, so the
    ''' copy has to come before the save.
    ''' </summary>
    Private Sub history_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        mainscreen.updaterec()
        profilesettings1.comhistory = comm.Value
        profilesettings1.comswitchhistory = comcheck.Checked
        savesettings(profilesettings1, othervariables.profile)

    End Sub

    ''' <summary>
    ''' Checks eight of the check boxes; CheckBoxX4 and CheckBoxX9 are left as they are, matching
    ''' the clear handler below.
    ''' </summary>
    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        CheckBoxX1.Checked = True
        CheckBoxX2.Checked = True
        CheckBoxX3.Checked = True
        CheckBoxX5.Checked = True
        CheckBoxX6.Checked = True
        CheckBoxX7.Checked = True
        CheckBoxX8.Checked = True
        CheckBoxX10.Checked = True
    End Sub

    ''' <summary>
    ''' Clears the same eight boxes that ButtonX8 checks.
    ''' </summary>
    Private Sub ButtonX9_Click(sender As Object, e As EventArgs) Handles ButtonX9.Click
        CheckBoxX1.Checked = False
        CheckBoxX2.Checked = False
        CheckBoxX3.Checked = False
        CheckBoxX5.Checked = False
        CheckBoxX6.Checked = False
        CheckBoxX7.Checked = False
        CheckBoxX8.Checked = False
        CheckBoxX10.Checked = False
    End Sub
    ''' <summary>
    ''' Exports every column of the grid's current view to CSV, one line per row, using the
    ''' culture's list separator as the delimiter. It then opens the file and minimizes this form.
    ''' </summary>
    Private Sub ButtonX15_Click(sender As Object, e As EventArgs) Handles ButtonX15.Click
        If record.RowCount = 0 Then
            MessageBox.Show("No Data to Save")
            Exit Sub
        End If

        ' As in the TSM export, the grid's DataSource has to be a DataView.
        Dim dt As DataView = DirectCast(record.DataSource, DataView)
        Dim dt2 As New DataTable
        ' ToTable copies the view's visible rows, in view order, into a new table, so the file
        ' matches what the view shows rather than the whole underlying table.
        dt2 = dt.ToTable()
        ' The list separator depends on the user's culture, for example a comma under en-US and a
        ' semicolon under many European cultures. Spreadsheet tools set to that culture then split
        ' the columns where expected.
        Dim delimiter As String = System.Globalization.CultureInfo.CurrentCulture.TextInfo.ListSeparator

        SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("Save Cancelled")
            End Using
            Exit Sub
        End If

        If SaveFileDialog1.FileName = "" Then
            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("No File Saved!")
            End Using
            Exit Sub
        End If

        ' Declared outside the Try so it stays in scope afterwards. Only an IOException while
        ' opening is caught here; once the file is open, write errors are not handled in this
        ' method.
        Dim textoutput As System.IO.StreamWriter = Nothing
        Try
            textoutput = New System.IO.StreamWriter(SaveFileDialog1.FileName)
        Catch ex As System.IO.IOException
            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("Unable To Save File.")
            End Using
            Exit Sub
        End Try


        ' Write labels per column, separated by delimiter:
        For Each column As DataColumn In dt2.Columns
            ' Every name, including the last, is followed by the delimiter, so each line ends with
            ' one. Data rows follow the same pattern, which keeps header and fields aligned.
            textoutput.Write(column.ColumnName)
            textoutput.Write(delimiter)
        Next

        ' Insert a carriage return:
        textoutput.Write(textoutput.NewLine)

        ' Write rows per value, separated by delimiter:
        For Each row As DataRow In dt2.Rows

            ' ItemArray.Count equals the table's column count, so the loop visits each field by
            ' index in the same order as the header.
            Dim fieldcount As Integer = row.ItemArray.Count
            Dim a As Integer = 0

            For a = 0 To fieldcount - 1


                ' Non-null values go through csvfield together with the delimiter. A DBNull field
                ' writes nothing and leaves an empty field between separators.
                If Not Convert.IsDBNull(row.Item(a)) Then
                    ' The value's text formats numbers and dates in the current culture, as the
                    ' same separator choice assumes.
                    textoutput.Write(csvfield(row.Item(a).ToString, delimiter))
                Else
                    textoutput.Write("")
                End If

                textoutput.Write(delimiter)

            Next

            ' Insert a carriage return:
            textoutput.Write(textoutput.NewLine)
        Next

        ' Release resources:
        textoutput.Close()
        ' The writer was closed just above, so the file is complete by the time it is opened
        ' below.
        Using centered_messagebox = New Centered_MessageBox(Me)
            MessageBox.Show("Bet Record Saved Succesfully !")
        End Using

        Try
            ' Process.Start opens the saved file with the program associated with its extension.
            ' The form is minimized only if that call returns without throwing.
            Process.Start(SaveFileDialog1.FileName)
            Me.WindowState = FormWindowState.Minimized
        Catch
            Using centered_messagebox = New Centered_MessageBox(Me)
                MessageBox.Show("Unable To Save File.")
            End Using
        End Try
    End Sub

End Class
