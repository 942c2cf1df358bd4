' Event handlers and save routines for the automation, copy/paste, schedule and export settings of
' the masterselections form. Most handlers read the form's controls into the settings object of
' the system picked by selectedsystemview (1 to 8) and write it back through a per-system save
' routine keyed "System1" to "System8" together with profile, then show a green toast. The four
' automated-master switches behave as a pick-one group, and saveautomaster stores the choice as a
' number in autotypemaster. Two export handlers turn combinedtable into a CSV file or
' tab-separated clipboard text, leaving out rows whose column 1 marks them as tipster selections.
' While firstload or filterfirstload is True, the guarded handlers return at once, so controls can
' be filled from code without saving or redrawing.
Imports DevComponents.DotNetBar
Imports System.IO

Partial Public Class masterselections
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turning this switch on clears the other three so at most one master type stays selected,
    ''' then saves. Clearing astringmaster and asteamermaster from here raises their handlers, but
    ''' those see afavmaster still True, fail the all-off test and so do not save a second time.
    ''' </summary>
    Private Sub afavmaster_ValueChanged(sender As Object, e As EventArgs) Handles afavmaster.ValueChanged
        ' firstload guard: while the form is loading values into the switches, no save happens.
        If firstload = True Then Exit Sub
        If afavmaster.Value = True Then
            agreymaster.Value = False
            astringmaster.Value = False
            asteamermaster.Value = False
        End If
        If afavmaster.Value = True Then saveautomaster()

        ' Reached when the user turns this switch off and leaves the whole group empty;
        ' saveautomaster then stores the "none" code 4.
        If agreymaster.Value = False And afavmaster.Value = False And astringmaster.Value = False And asteamermaster.Value = False Then
            saveautomaster()
        End If

    End Sub
    ''' <summary>
    ''' Same pick-one logic as afavmaster_ValueChanged, with astringmaster as the switch that stays
    ''' on and is saved as code 2.
    ''' </summary>
    Private Sub astringmaster_ValueChanged(sender As Object, e As EventArgs) Handles astringmaster.ValueChanged
        If firstload = True Then Exit Sub
        If astringmaster.Value = True Then
            agreymaster.Value = False
            afavmaster.Value = False
            asteamermaster.Value = False
        End If
        If astringmaster.Value = True Then saveautomaster()

        ' Saves only when every switch in the group is off, so clearing this switch as a side
        ' effect of another switch turning on does not save.
        If agreymaster.Value = False And afavmaster.Value = False And astringmaster.Value = False And asteamermaster.Value = False Then
            saveautomaster()
        End If
    End Sub

    ''' <summary>
    ''' Same pick-one logic for asteamermaster; when it is turned on, saveautomaster records code 5.
    ''' </summary>
    Private Sub asteamermaster_ValueChanged(sender As Object, e As EventArgs) Handles asteamermaster.ValueChanged
        If firstload = True Then Exit Sub
        If asteamermaster.Value = True Then
            agreymaster.Value = False
            afavmaster.Value = False
            astringmaster.Value = False
        End If
        If asteamermaster.Value = True Then saveautomaster()

        If agreymaster.Value = False And afavmaster.Value = False And astringmaster.Value = False And asteamermaster.Value = False Then
            saveautomaster()
        End If

    End Sub

    ''' <summary>
    ''' Encodes the master switches as autotypemaster for the current system and persists it with
    ''' saveautoinput. The If/ElseIf order sets priority when more than one switch is on: favourite
    ''' 0, grey 1, string 2, steamer 5, and 4 when none is on. Example: selectedsystemview = 3 with
    ''' only astringmaster on sets system3variables.autotypemaster = 2 and calls
    ''' saveautoinput("System3", system3variables, profile). For a selectedsystemview outside 1 to 8
    ''' no branch runs, yet the toast still appears.
    ''' </summary>
    Sub saveautomaster()

        If selectedsystemview = 1 Then

            If afavmaster.Value = True Then
                system1variables.autotypemaster = 0
            ElseIf agreymaster.Value = True Then
                system1variables.autotypemaster = 1
            ElseIf astringmaster.Value = True Then
                system1variables.autotypemaster = 2
            ElseIf asteamermaster.Value = True Then
                system1variables.autotypemaster = 5
            Else
                system1variables.autotypemaster = 4
            End If
            ' Section name, settings object and profile must all refer to the same system; the
            ' seven blocks below repeat this pattern for systems 2 to 8.
            saveautoinput("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then

            If afavmaster.Value = True Then
                system2variables.autotypemaster = 0
            ElseIf agreymaster.Value = True Then
                system2variables.autotypemaster = 1
            ElseIf astringmaster.Value = True Then
                system2variables.autotypemaster = 2
            ElseIf asteamermaster.Value = True Then
                system2variables.autotypemaster = 5
            Else
                system2variables.autotypemaster = 4
            End If
            saveautoinput("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            If afavmaster.Value = True Then
                system3variables.autotypemaster = 0
            ElseIf agreymaster.Value = True Then
                system3variables.autotypemaster = 1
            ElseIf astringmaster.Value = True Then
                system3variables.autotypemaster = 2
            ElseIf asteamermaster.Value = True Then
                system3variables.autotypemaster = 5
            Else
                system3variables.autotypemaster = 4
            End If
            saveautoinput("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            If afavmaster.Value = True Then
                system4variables.autotypemaster = 0
            ElseIf agreymaster.Value = True Then
                system4variables.autotypemaster = 1
            ElseIf astringmaster.Value = True Then
                system4variables.autotypemaster = 2
            ElseIf asteamermaster.Value = True Then
                system4variables.autotypemaster = 5
            Else
                system4variables.autotypemaster = 4
            End If
            saveautoinput("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            If afavmaster.Value = True Then
                system5variables.autotypemaster = 0
            ElseIf agreymaster.Value = True Then
                system5variables.autotypemaster = 1
            ElseIf astringmaster.Value = True Then
                system5variables.autotypemaster = 2
            ElseIf asteamermaster.Value = True Then
                system5variables.autotypemaster = 5
            Else
                system5variables.autotypemaster = 4
            End If
            saveautoinput("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then

            If afavmaster.Value = True Then
                system6variables.autotypemaster = 0
            ElseIf agreymaster.Value = True Then
                system6variables.autotypemaster = 1
            ElseIf astringmaster.Value = True Then
                system6variables.autotypemaster = 2
            ElseIf asteamermaster.Value = True Then
                system6variables.autotypemaster = 5
            Else
                system6variables.autotypemaster = 4
            End If
            saveautoinput("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then

            If afavmaster.Value = True Then
                system7variables.autotypemaster = 0
            ElseIf agreymaster.Value = True Then
                system7variables.autotypemaster = 1
            ElseIf astringmaster.Value = True Then
                system7variables.autotypemaster = 2
            ElseIf asteamermaster.Value = True Then
                system7variables.autotypemaster = 5
            Else
                system7variables.autotypemaster = 4
            End If
            saveautoinput("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then

            If afavmaster.Value = True Then
                system8variables.autotypemaster = 0
            ElseIf agreymaster.Value = True Then
                system8variables.autotypemaster = 1
            ElseIf astringmaster.Value = True Then
                system8variables.autotypemaster = 2
            ElseIf asteamermaster.Value = True Then
                system8variables.autotypemaster = 5
            Else
                system8variables.autotypemaster = 4
            End If
            saveautoinput("System8", system8variables, profile)
        End If
        ' Runs after whichever branch was taken.
        ToastNotification.Show(Me, "Automated Selection Systems Settings Updated.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.MiddleCenter)
    End Sub
    ''' <summary>
    ''' Writes both copy/paste flags (userdetect and userconddetect) from their checkboxes, so the
    ''' conditional checkbox's current state is saved alongside this one, then persists the pair
    ''' with savedetect for the current system.
    ''' </summary>
    Private Sub userdetectcheck_CheckedChanged(sender As Object, e As EventArgs) Handles userdetectcheck.CheckedChanged
        If firstload = True Then Exit Sub
        If selectedsystemview = 1 Then
            system1variables.userdetect = userdetectcheck.Checked
            system1variables.userconddetect = userconddetectcheck.Checked
            savedetect("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            system2variables.userdetect = userdetectcheck.Checked
            system2variables.userconddetect = userconddetectcheck.Checked
            savedetect("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            system3variables.userdetect = userdetectcheck.Checked
            system3variables.userconddetect = userconddetectcheck.Checked
            savedetect("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            system4variables.userdetect = userdetectcheck.Checked
            system4variables.userconddetect = userconddetectcheck.Checked
            savedetect("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            system5variables.userdetect = userdetectcheck.Checked
            system5variables.userconddetect = userconddetectcheck.Checked
            savedetect("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then
            system6variables.userdetect = userdetectcheck.Checked
            system6variables.userconddetect = userconddetectcheck.Checked
            savedetect("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then
            system7variables.userdetect = userdetectcheck.Checked
            system7variables.userconddetect = userconddetectcheck.Checked
            savedetect("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then
            system8variables.userdetect = userdetectcheck.Checked
            system8variables.userconddetect = userconddetectcheck.Checked
            savedetect("System8", system8variables, profile)
        End If

        ' Runs after the branch chain, even when selectedsystemview matched none of 1 to 8.
        ToastNotification.Show(Me, "Copy/Paste Settings Updated.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.MiddleCenter)
    End Sub
    ''' <summary>
    ''' Either filter change redraws the record list through finalrecorddisplay, except while
    ''' filterfirstload is True during initial population of the filter lists.
    ''' </summary>
    Private Sub filter1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles filter1.SelectedIndexChanged
        If filterfirstload = True Then Exit Sub
        finalrecorddisplay()
    End Sub

    Private Sub filter2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles filter2.SelectedIndexChanged
        If filterfirstload = True Then Exit Sub
        finalrecorddisplay()
    End Sub
    ''' <summary>
    ''' Passes the current system number to hunter through its Tag and shows it modally. Because
    ''' ShowDialog blocks, the conditions box, the count label and the master selections are
    ''' refreshed only after hunter closes, picking up any changes it made to userconditionsarray.
    ''' </summary>
    Private Sub ButtonX22_Click(sender As Object, e As EventArgs) Handles ButtonX22.Click
        hunter.Tag = selectedsystemview
        hunter.ShowDialog()

        ' userconditionstotal shows the array's Count, converted implicitly to text.
        loadconditionsbox(userconditionsarray)
        userconditionstotal.Text = userconditionsarray.Count
        refreshmasterselections()

    End Sub
    ''' <summary>
    ''' Exports combinedtable to a CSV file chosen by the user. A first pass counts rows whose
    ''' column 1 does not contain "JSON or XML"; those rows are counted as exportable, and the
    ''' others only set tipsterskip. Example: three rows with one tipster row gives savedsum = 2 and
    ''' tipsterskip = True, so a warning is shown and two rows are written. Zero exportable rows
    ''' abort with a message.
    ''' </summary>
    Private Sub ButtonX24_Click(sender As Object, e As EventArgs) Handles ButtonX24.Click
        If combinedtable.Rows.Count = 0 Then
            MessageBox.Show("No Data To Export")
            Exit Sub
        End If

        Dim savedsum As Integer = 0
        Dim tipsterskip As Boolean = False
        ' If reading column 1 throws for any row, the counts are reset so that all rows are
        ' treated as exportable and no tipster warning is shown.
        Try
            For i As Integer = 0 To combinedtable.Rows.Count - 1
                If combinedtable.Rows(i).Item(1).contains("JSON or XML") Then
                    savedsum = savedsum
                    tipsterskip = True
                Else
                    savedsum = savedsum + 1
                End If
            Next
        Catch
            tipsterskip = False
            savedsum = combinedtable.Rows.Count
        End Try
        If savedsum = 0 Then
            MessageBox.Show("Copying/Exporting Tipster Selections is prohibited. No data To Export")
            Exit Sub
        Else
            If savedsum > 0 And tipsterskip = True Then
                MessageBox.Show("Copying/Exporting Tipster Selections is prohibited. These selections will not included.")
            End If
        End If

        Dim SeparatorValue As String = ""

        ' The culture's list separator is used instead of a fixed comma, so the file matches what
        ' a spreadsheet on this machine expects; in cultures where the decimal mark is a comma it
        ' is usually a semicolon.
        SeparatorValue = System.Globalization.CultureInfo.CurrentCulture.TextInfo.ListSeparator

        SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"
        If SaveFileDialog1.ShowDialog = DialogResult.Cancel Then
            MessageBox.Show("Save Cancelled")
            Exit Sub
        Else
            ' An empty FileName after a non-cancelled dialog ends with the "No File Saved!"
            ' message.
            If SaveFileDialog1.FileName <> "" Then
                Dim swr As StreamWriter = Nothing
                Try
                    ' Only an IOException while creating the file is caught; the user is told and
                    ' nothing is written.
                    swr = New StreamWriter(SaveFileDialog1.FileName)
                Catch ex As IOException
                    MessageBox.Show("Unable To Save File.")
                    Exit Sub
                End Try

                ' Header line: each column name followed by the separator, so the line ends with a
                ' trailing separator; data lines follow the same pattern.
                For Each column As DataColumn In combinedtable.Columns
                    swr.Write(column.ColumnName)
                    swr.Write(SeparatorValue)
                Next
                swr.Write(swr.NewLine)
                For Each row As DataRow In combinedtable.Rows
                    ' Rows whose column 1 text contains "JSON" are left out of the file, and so is
                    ' any row where this check throws.
                    Try
                        If row.Item(1).ToString.Contains("JSON") Then
                            Continue For
                        End If
                    Catch
                        Continue For
                    End Try

                    ' Writes every column of the row by index; DBNull becomes an empty field, and
                    ' other values pass through csvfield together with the separator.
                    Dim x As Integer = row.ItemArray.Count - 1
                    Dim ii As Integer = 0
                    For ii = 0 To x
                        If Not Convert.IsDBNull(row(ii)) Then
                            swr.Write(csvfield(row(ii).ToString, SeparatorValue))
                        Else
                            swr.Write("")
                        End If
                        swr.Write(SeparatorValue)
                    Next
                    swr.Write(swr.NewLine)
                Next
                ' Closing flushes the buffered text to disk before the file is opened below.
                swr.Close()
                MessageBox.Show("Selection List Saved Succesfully !")
                Try
                    ' Opens the saved file with the application registered for .CSV and minimises
                    ' this form so that application is visible.
                    Process.Start(SaveFileDialog1.FileName)
                    Me.WindowState = FormWindowState.Minimized
                Catch
                    MessageBox.Show("Unable To Save File.")
                End Try

            Else
                MessageBox.Show("No File Saved!")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Copies combinedtable to the clipboard as tab-separated text, one line per row, with the same
    ''' tipster count, warning and abort rules as the CSV export in ButtonX24_Click.
    ''' </summary>
    Private Sub ButtonX25_Click(sender As Object, e As EventArgs) Handles ButtonX25.Click
        If combinedtable.Rows.Count = 0 Then
            MessageBox.Show("No Data To Export")
            Exit Sub
        End If

        Dim savedsum As Integer = 0
        Dim tipsterskip As Boolean = False
        Try
            For i As Integer = 0 To combinedtable.Rows.Count - 1
                If combinedtable.Rows(i).Item(1).contains("JSON or XML") Then
                    savedsum = savedsum
                    tipsterskip = True
                Else
                    savedsum = savedsum + 1
                End If
            Next
        Catch
            tipsterskip = False
            savedsum = combinedtable.Rows.Count
        End Try
        If savedsum = 0 Then
            MessageBox.Show("Copying/Exporting Tipster Selections is prohibited. No data To Export")
            Exit Sub
        Else
            If savedsum > 0 And tipsterskip = True Then
                MessageBox.Show("Copying/Exporting Tipster Selections is prohibited. These selections will not included.")
            End If
        End If

        Dim csfinaldata = ""

        ' Same row filter as the file export: column 1 containing "JSON" skips the row, and so
        ' does an exception while checking.
        For Each row As DataRow In combinedtable.Rows
            Try
                If row.Item(1).ToString.Contains("JSON") Then
                    Continue For
                End If
            Catch
                Continue For
            End Try

            Dim x As Integer = row.ItemArray.Count - 1
            Dim ii As Integer = 0
            ' Values are joined as plain text without csvfield; each field, even the last, is
            ' followed by a tab, and DBNull adds nothing before its tab. Example: a row ("A",
            ' DBNull, 3) becomes "A", tab, tab, "3", tab, then a new line.
            For ii = 0 To x
                If Not Convert.IsDBNull(row(ii)) Then
                    csfinaldata = csfinaldata & row(ii)
                Else
                    csfinaldata = csfinaldata & ""
                End If
                csfinaldata = csfinaldata & vbTab
            Next
            csfinaldata = csfinaldata & vbNewLine
        Next

        ' Replaces the clipboard contents with the built text.
        Clipboard.SetText(csfinaldata)
        ToastNotification.Show(Me, "Selections Copied to Clipboard !", Nothing, 3000, eToastGlowColor.Green, eToastPosition.MiddleCenter)
    End Sub


    ''' <summary>
    ''' Saves the clear-selections option (userclearu) for the current system through savedetect,
    ''' the same routine used for the copy/paste flags.
    ''' </summary>
    Private Sub clearselu_CheckedChanged(sender As Object, e As EventArgs) Handles clearselu.CheckedChanged
        If firstload = True Then Exit Sub
        If selectedsystemview = 1 Then
            system1variables.userclearu = clearselu.Checked
            savedetect("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then

            system2variables.userclearu = clearselu.Checked
            savedetect("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then

            system3variables.userclearu = clearselu.Checked
            savedetect("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then

            system4variables.userclearu = clearselu.Checked
            savedetect("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then

            system5variables.userclearu = clearselu.Checked
            savedetect("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then

            system6variables.userclearu = clearselu.Checked
            savedetect("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then

            system7variables.userclearu = clearselu.Checked
            savedetect("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then

            system8variables.userclearu = clearselu.Checked
            savedetect("System8", system8variables, profile)
        End If
        ToastNotification.Show(Me, "Clear Selections Daily Updated.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.MiddleCenter)
    End Sub

    ''' <summary>
    ''' Delegates to savejsonextra, which is declared elsewhere in the class.
    ''' </summary>
    Private Sub ButtonX26_Click(sender As Object, e As EventArgs) Handles ButtonX26.Click

        savejsonextra()

    End Sub

    ''' <summary>
    ''' The reverse checkbox for automated favourites is shown only while favsettingstab is the
    ''' selected tab and hidden for every other tab.
    ''' </summary>
    Private Sub SuperTabControl3_SelectedTabChanged(sender As Object, e As SuperTabStripSelectedTabChangedEventArgs) Handles SuperTabControl3.SelectedTabChanged

        If favsettingstab.IsSelected Then
            autofavreversecheck.Visible = True
        Else
            autofavreversecheck.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Checks SideNavItem10 on the appsettings form before showing it modally, so the dialog opens
    ''' on that page; ButtonX14, ButtonX28 and ButtonX29 do the same.
    ''' </summary>
    Private Sub ButtonX13_Click(sender As Object, e As EventArgs) Handles ButtonX13.Click
        appsettings.SideNavItem10.Checked = True
        appsettings.ShowDialog()

    End Sub

    Private Sub ButtonX14_Click(sender As Object, e As EventArgs) Handles ButtonX14.Click
        appsettings.SideNavItem10.Checked = True
        appsettings.ShowDialog()

    End Sub

    Private Sub ButtonX28_Click(sender As Object, e As EventArgs) Handles ButtonX28.Click
        appsettings.SideNavItem10.Checked = True
        appsettings.ShowDialog()


    End Sub

    Private Sub ButtonX29_Click(sender As Object, e As EventArgs) Handles ButtonX29.Click
        appsettings.SideNavItem10.Checked = True
        appsettings.ShowDialog()

    End Sub

    ''' <summary>
    ''' Saves the JSON/XML schedule day checkboxes for the current system.
    ''' </summary>
    Private Sub ButtonX31_Click(sender As Object, e As EventArgs) Handles ButtonX31.Click
        savejsonschedule()


    End Sub


    ''' <summary>
    ''' Copies the seven day checkboxes day1c to day7c into day1t to day7t of the current system's
    ''' settings and persists them with saveback2. Example: with selectedsystemview = 5, only day3c
    ''' and day6c checked gives system5variables.day3t and day6t True, all other days False, saved
    ''' under "System5".
    ''' </summary>
    Sub savejsonschedule()

        If selectedsystemview = 1 Then
            system1variables.day1t = day1c.Checked
            system1variables.day2t = day2c.Checked
            system1variables.day3t = day3c.Checked
            system1variables.day4t = day4c.Checked
            system1variables.day5t = day5c.Checked
            system1variables.day6t = day6c.Checked
            system1variables.day7t = day7c.Checked
            saveback2("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            system2variables.day1t = day1c.Checked
            system2variables.day2t = day2c.Checked
            system2variables.day3t = day3c.Checked
            system2variables.day4t = day4c.Checked
            system2variables.day5t = day5c.Checked
            system2variables.day6t = day6c.Checked
            system2variables.day7t = day7c.Checked
            saveback2("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            system3variables.day1t = day1c.Checked
            system3variables.day2t = day2c.Checked
            system3variables.day3t = day3c.Checked
            system3variables.day4t = day4c.Checked
            system3variables.day5t = day5c.Checked
            system3variables.day6t = day6c.Checked
            system3variables.day7t = day7c.Checked
            saveback2("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            system4variables.day1t = day1c.Checked
            system4variables.day2t = day2c.Checked
            system4variables.day3t = day3c.Checked
            system4variables.day4t = day4c.Checked
            system4variables.day5t = day5c.Checked
            system4variables.day6t = day6c.Checked
            system4variables.day7t = day7c.Checked
            saveback2("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            system5variables.day1t = day1c.Checked
            system5variables.day2t = day2c.Checked
            system5variables.day3t = day3c.Checked
            system5variables.day4t = day4c.Checked
            system5variables.day5t = day5c.Checked
            system5variables.day6t = day6c.Checked
            system5variables.day7t = day7c.Checked
            saveback2("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then
            system6variables.day1t = day1c.Checked
            system6variables.day2t = day2c.Checked
            system6variables.day3t = day3c.Checked
            system6variables.day4t = day4c.Checked
            system6variables.day5t = day5c.Checked
            system6variables.day6t = day6c.Checked
            system6variables.day7t = day7c.Checked
            saveback2("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then
            system7variables.day1t = day1c.Checked
            system7variables.day2t = day2c.Checked
            system7variables.day3t = day3c.Checked
            system7variables.day4t = day4c.Checked
            system7variables.day5t = day5c.Checked
            system7variables.day6t = day6c.Checked
            system7variables.day7t = day7c.Checked
            saveback2("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then
            system8variables.day1t = day1c.Checked
            system8variables.day2t = day2c.Checked
            system8variables.day3t = day3c.Checked
            system8variables.day4t = day4c.Checked
            system8variables.day5t = day5c.Checked
            system8variables.day6t = day6c.Checked
            system8variables.day7t = day7c.Checked
            saveback2("System8", system8variables, profile)
        End If
        ' Shown after the branch chain, whether or not selectedsystemview matched a system.
        ToastNotification.Show(Me, "JSON/XML Schedule Options Updated.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.MiddleCenter)
    End Sub
End Class
