Imports DevComponents.DotNetBar
Imports System.Data.SQLite

''' <summary>
''' The series and settings window's buttons: the tab strip's Selections, Market Placement,
''' Targets &amp; Stop Loss and Bet Result/Timer open those windows for the system in view; the Bet
''' Placement and Daily Refresh settings, the alias, the system's import, export and reset, the
''' series archive, and the series grid's scroll, CSV and colours.
''' </summary>
Partial Public Class universal
    Inherits System.Windows.Forms.Form

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles ButtonItem1.Click
        masterselections.ShowDialog()
        loadup()
    End Sub

    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        Multiplebetsadv.ShowDialog()
        loadup()
    End Sub

    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        sessionstats2.ShowDialog()
        loadup()
    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        betresults.ShowDialog()
        loadup()
    End Sub

    ''' <summary>
    ''' Bet Placement: what loadup shows of it goes back into the system in view and is saved
    ''' (savegeneral).
    ''' </summary>
    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        Dim settings As stakingvar = systemvariables(selectedsystemview)
        If settings Is Nothing Then Exit Sub
        settings.bsp = bspcheck.Checked
        settings.useteststake = test.Checked
        settings.teststake = teststakeamount.Value
        settings.betplacement = betplacement.Value
        settings.usemaxstakeback = usemaxstakeback.Checked
        settings.usemaxstakelay = usemaxstakelay.Checked
        settings.maxstakeback = maxstakeback.Value
        settings.maxstakelay = maxstakelay.Value
        savegeneral("System" & selectedsystemview, settings, profile)
        mainscreen.updatetestmodedot()
        ToastNotification.Show(Me, "Settings Saved.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.TopCenter)
    End Sub

    ''' <summary>
    ''' Daily Refresh: the daily restart, its time and days, saved for the system in view
    ''' (savegeneral, savedaysrefresh).
    ''' </summary>
    Private Sub ButtonX20_Click(sender As Object, e As EventArgs) Handles ButtonX20.Click
        Dim settings As stakingvar = systemvariables(selectedsystemview)
        If settings Is Nothing Then Exit Sub
        settings.resumerefresh = resumecheck.Value
        settings.resumearchive = resumearchive.Checked
        settings.resumeupdate = resumeupdate.Checked
        settings.resumeupdateprofit = resumeupdateprofit.Checked
        settings.grusstimehours = grusshours.Value
        settings.grusstimeminutes = grussminutes.Value
        settings.day1 = day1c.Checked
        settings.day2 = day2c.Checked
        settings.day3 = day3c.Checked
        settings.day4 = day4c.Checked
        settings.day5 = day5c.Checked
        settings.day6 = day6c.Checked
        settings.day7 = day7c.Checked
        savegeneral("System" & selectedsystemview, settings, profile)
        savedaysrefresh("System" & selectedsystemview, settings, profile)
        ToastNotification.Show(Me, "Daily Refresh Settings Saved.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.TopCenter)
    End Sub

    ''' <summary>
    ''' The system's alias, shown on the main screen in place of its name (at most 12 characters;
    ''' empty for none).
    ''' </summary>
    Private Sub ButtonX11_Click(sender As Object, e As EventArgs) Handles ButtonX11.Click
        Dim settings As stakingvar = systemvariables(selectedsystemview)
        If settings Is Nothing Then Exit Sub
        Dim name As String = aliasbox.Text.Trim
        If name.Length > 12 Then
            Using New Centered_MessageBox(Me)
                MessageBox.Show("The System Alias can be at most 12 characters long.")
            End Using
            Exit Sub
        End If
        settings.systemalias = If(name = "", "None", name)
        savealias("System" & selectedsystemview, settings, profile)
        mainscreen.updatealiasnames()
        loadup()
        ToastNotification.Show(Me, "System Alias Saved.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.TopCenter)
    End Sub

    ''' <summary>
    ''' A file ButtonX13 exported: its System table is imported into the system in view, keeping
    ''' the file's link (importdata, comefrom 2).
    ''' </summary>
    Private Sub ButtonX12_Click(sender As Object, e As EventArgs) Handles ButtonX12.Click
        Dim dialog As New OpenFileDialog
        dialog.Filter = "System settings files (*.xml)|*.xml"
        If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim ds As New DataSet
        Try
            ds.ReadXml(dialog.FileName)
        Catch ex As Exception
        End Try
        If ds.Tables("System") Is Nothing OrElse ds.Tables("System").Rows.Count = 0 Then
            Using New Centered_MessageBox(Me)
                MessageBox.Show("This file holds no System Settings.")
            End Using
            Exit Sub
        End If
        importdata(ds.Tables("System"), selectedsystemview, 2)
    End Sub

    ''' <summary>
    ''' The system in view as importdata reads it: one row "System" with its Ustaking and Ustaking2
    ''' columns.
    ''' </summary>
    Private Sub ButtonX13_Click(sender As Object, e As EventArgs) Handles ButtonX13.Click
        SaveFileDialog1.Filter = "System settings files (*.xml)|*.xml"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim ds As New DataSet
        Dim conn As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim command As New SQLiteCommand("SELECT * FROM Ustaking JOIN Ustaking2 ON Ustaking2.profile2 = Ustaking.profile AND Ustaking2.system2 = Ustaking.system WHERE Ustaking.profile = @profile AND Ustaking.system = @system", conn)
        command.Parameters.AddWithValue("@profile", profile)
        command.Parameters.AddWithValue("@system", "System" & selectedsystemview)
        Try
            Dim da As New SQLiteDataAdapter(command)
            da.Fill(ds, "System")
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            conn.Close()
        End Try
        ds.WriteXml(SaveFileDialog1.FileName, XmlWriteMode.WriteSchema)
        savelog("System" & selectedsystemview & " Settings Exported to " & SaveFileDialog1.FileName)
        ToastNotification.Show(Me, "System Settings Exported.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.TopCenter)
    End Sub

    Private Sub ButtonX16_Click(sender As Object, e As EventArgs) Handles ButtonX16.Click
        importsystem.ShowDialog()
        loadup()
    End Sub

    ''' <summary>
    ''' The system in view back to its defaults: importdata with no columns keeps only its two resets
    ''' (resetstakingplansettings, reseteverythingelse) and saves them.
    ''' </summary>
    Private Sub ButtonX21_Click(sender As Object, e As EventArgs) Handles ButtonX21.Click
        If MsgBox("Reset all the Settings of System " & selectedsystemview & " back to Default ?", MsgBoxStyle.YesNo, "Reset Settings ?") = MsgBoxResult.No Then Exit Sub
        importdata(New DataTable, selectedsystemview, 1)
        savelog("System " & selectedsystemview & " Settings Reset to Default")
    End Sub

    ''' <summary>
    ''' The series grid's rows as a CSV file, columns split by the culture's list separator (as the
    ''' ledger's CSV export).
    ''' </summary>
    Private Sub ButtonX15_Click(sender As Object, e As EventArgs) Handles ButtonX15.Click
        If systembetsgrid.RowCount = 0 Then
            MessageBox.Show("No Data to Save")
            Exit Sub
        End If
        SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim table As DataTable = DirectCast(systembetsgrid.DataSource, DataView).ToTable()
        Dim delimiter As String = System.Globalization.CultureInfo.CurrentCulture.TextInfo.ListSeparator
        Try
            Using output As New IO.StreamWriter(SaveFileDialog1.FileName)
                output.WriteLine(String.Join(delimiter, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each row As DataRow In table.Rows
                    output.WriteLine(String.Join(delimiter, row.ItemArray.Select(Function(v) If(Convert.IsDBNull(v), "", csvfield(v.ToString, delimiter)))))
                Next
            End Using
        Catch ex As IO.IOException
            MessageBox.Show("Unable To Save File.")
            Exit Sub
        End Try
        Using New Centered_MessageBox(Me)
            MessageBox.Show("Series Saved Succesfully !")
        End Using
    End Sub

    ''' <summary>
    ''' Archive Series: the system in view moves on to a new series as its daily refresh archives it
    ''' (mainscreen.checkfordailyresume); the old series' bets stay in the ledger. ButtonX17 first
    ''' makes the old series' cumulative total the plan's start bank (updatestartbankrefresh).
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click, ButtonX17.Click
        Dim settings As stakingvar = systemvariables(selectedsystemview)
        If settings Is Nothing Then Exit Sub
        Dim system As String = "System" & selectedsystemview
        systembets = updatenextstakes(system, settings, settings.selectedplan, getflag(system), 0)
        If systembets.Rows.Count = 0 Then Exit Sub
        If sender Is ButtonX17 Then
            Dim startbank As Double = Math.Round(CDbl(systembets.Rows(systembets.Rows.Count - 1).Item("C.Profit")), 2)
            If startbank < 10 Then
                savelog("Start Bank cannot be Less Than or Equal to 10. The Start Bank will not be updated")
            Else
                mainscreen.updatestartbankrefresh(settings.selectedplan, selectedsystemview, startbank, 0)
                savelog("Update Start Bank Refresh - Previous Cumulative Total = " & startbank)
                saveback(system, settings, profile)
            End If
        End If
        Dim flag As Integer = getflag(system) + 1
        If incrementflag(system, flag) Then
            getflags(profile)
            savelog("System " & selectedsystemview & " Series increased from " & flag - 1 & " to " & flag)
        Else
            savelog("Error updating System " & selectedsystemview & " Series Number from " & flag - 1 & " to " & flag)
        End If
        loadup()
        ToastNotification.Show(Me, "Series Archived.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.TopCenter)
    End Sub

    Private Sub topscroll_Click(sender As Object, e As EventArgs) Handles topscroll.Click
        Try
            systembetsgrid.CurrentCell = systembetsgrid.Item(0, 0)
        Catch
        End Try
    End Sub

    Private Sub bottomscroll_Click(sender As Object, e As EventArgs) Handles bottomscroll.Click
        Try
            systembetsgrid.CurrentCell = systembetsgrid.Item(0, systembetsgrid.Rows.Count - 1)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Profit and cumulative profit by their sign, as the main screen's day profit.
    ''' </summary>
    Private Sub systembetsgrid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles systembetsgrid.CellFormatting
        Dim name As String = systembetsgrid.Columns(e.ColumnIndex).Name
        If (name = "Profit" Or name = "C.Profit") AndAlso IsNumeric(e.Value) Then
            e.CellStyle.ForeColor = If(CDbl(e.Value) < 0, Color.Maroon, Color.Navy)
        End If
    End Sub

End Class
