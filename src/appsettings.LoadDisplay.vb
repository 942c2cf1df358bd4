' Fills the settings form from profilesettings1 and the shared system totals, then lists the
' available target images and the stored profile names. On Load, loaddisplay runs first, then
' reloadlist, then loadlistview, and firstload is cleared last. Most groups of settings are copied
' inside a Try; if reading or assigning them fails, the Catch writes default values back into
' profilesettings1 itself and shows those defaults. addtotals turns the eight system totals into a
' combined sum and percentage-based target and stop values. It runs once at the end of loaddisplay
' and again from the change handlers once firstload is False.
Imports System.Data.SQLite

Partial Public Class appsettings
    Inherits Form

    ''' <summary>
    ''' Runs each time the form loads. Each step fills a different part of the form, and the
    ''' firstload flag is cleared only after all of them have finished.
    ''' </summary>
    Private Sub appsettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        closingscreen = False
        displayviewed = False
        ProgressBar1.Value = 0
        loaddisplay()
        reloadlist()
        loadlistview()
        SuperTabControl1.SelectedTabIndex = 0
        ' Cleared last because filling use1v..use8v and totalperv raises their change events.
        ' Until this point those handlers exit early, so addtotals runs once from loaddisplay
        ' instead of once per control.
        firstload = False
    End Sub

    ''' <summary>
    ''' Copies every saved setting into its control. Colour settings 0 to 3 choose both a colour
    ''' scheme and the matching combo entry. A colour value outside 0 to 3 changes neither the
    ''' colour nor the combo selection.
    ''' </summary>
    Sub loaddisplay()
        bettingdaytext.Text = bettingdaystart.ToString("dd-MM-yyyy HH:mm")
        daily1check.Checked = profilesettings1.grussrefresh
        grusshours.Value = profilesettings1.grusstimehours
        grussminutes.Value = profilesettings1.grusstimeminutes

        grusshours2.Value = profilesettings1.grusstimehours2
        grussminutes2.Value = profilesettings1.grusstimeminutes2

        bettingdayvalue.Value = profilesettings1.grussgmt

        ' Index 0 restores the system default text colour. Indexes 1 to 3 each pick a fixed
        ' colour, and the combo shows the same index.
        If profilesettings1.pendingcolour = 0 Then
            CType(Me.pending, Control).ForeColor = Control.DefaultForeColor
            CType(Me.choose, ComboBox).SelectedIndex = 0
        ElseIf profilesettings1.pendingcolour = 1 Then
            CType(Me.pending, Control).ForeColor = Color.Maroon
            CType(Me.choose, ComboBox).SelectedIndex = 1
        ElseIf profilesettings1.pendingcolour = 2 Then
            CType(Me.pending, Control).ForeColor = Color.OrangeRed
            CType(Me.choose, ComboBox).SelectedIndex = 2
        ElseIf profilesettings1.pendingcolour = 3 Then
            CType(Me.pending, Control).ForeColor = Color.DarkGreen
            CType(Me.choose, ComboBox).SelectedIndex = 3
        End If

        ' Each target option sets a background and a foreground colour that reads on it. Index 0
        ' is a transparent background with the default text colour.
        If profilesettings1.targetcolour = 0 Then
            CType(Me.targettext, Control).BackColor = Color.Transparent
            CType(Me.targettext, Control).ForeColor = Control.DefaultForeColor
            CType(Me.choose2, ComboBox).SelectedIndex = 0
        ElseIf profilesettings1.targetcolour = 1 Then
            CType(Me.targettext, Control).BackColor = Color.DarkGreen
            CType(Me.targettext, Control).ForeColor = Color.White
            CType(Me.choose2, ComboBox).SelectedIndex = 1
        ElseIf profilesettings1.targetcolour = 2 Then
            CType(Me.targettext, Control).BackColor = Color.LimeGreen
            CType(Me.targettext, Control).ForeColor = Color.White
            CType(Me.choose2, ComboBox).SelectedIndex = 2
        ElseIf profilesettings1.targetcolour = 3 Then
            CType(Me.targettext, Control).BackColor = Color.PaleGreen
            CType(Me.targettext, Control).ForeColor = Color.Black
            CType(Me.choose2, ComboBox).SelectedIndex = 3
        End If

        ' Follows the same scheme as the target colours, using red shades for the stop-loss
        ' preview.
        If profilesettings1.stoplosscolour = 0 Then
            CType(Me.stoptext, Control).BackColor = Color.Transparent
            CType(Me.stoptext, Control).ForeColor = Control.DefaultForeColor
            CType(Me.choose3, ComboBox).SelectedIndex = 0
        ElseIf profilesettings1.stoplosscolour = 1 Then
            CType(Me.stoptext, Control).BackColor = Color.Red
            CType(Me.stoptext, Control).ForeColor = Color.White
            CType(Me.choose3, ComboBox).SelectedIndex = 1
        ElseIf profilesettings1.stoplosscolour = 2 Then
            CType(Me.stoptext, Control).BackColor = Color.DarkRed
            CType(Me.stoptext, Control).ForeColor = Color.White
            CType(Me.choose3, ComboBox).SelectedIndex = 2
        ElseIf profilesettings1.stoplosscolour = 3 Then
            CType(Me.stoptext, Control).BackColor = Color.IndianRed
            CType(Me.stoptext, Control).ForeColor = Color.White
            CType(Me.choose3, ComboBox).SelectedIndex = 3
        End If

        ' If either assignment throws, both the IP and the port are reset together. The defaults
        ' are stored in profilesettings1 as well as shown in the boxes.
        Try
            ipbox.Text = profilesettings1.ip
            portbox.Text = profilesettings1.port
        Catch
            profilesettings1.ip = "127.0.0.1"
            profilesettings1.port = "8000"
            ipbox.Text = profilesettings1.ip
            portbox.Text = profilesettings1.port
        End Try

        ' Same fallback as above, but for the second connection, whose default port differs.
        Try
            ipboxbetdaq.Text = profilesettings1.ipbetdaq
            portboxbetdaq.Text = profilesettings1.portbetdaq
        Catch
            profilesettings1.ipbetdaq = "127.0.0.1"
            profilesettings1.portbetdaq = "9000"
            ipboxbetdaq.Text = profilesettings1.ipbetdaq
            portboxbetdaq.Text = profilesettings1.portbetdaq
        End Try

        useglobaltargetcheck.Checked = profilesettings1.checkdaysprofit
        useglobalstopcheck.Checked = profilesettings1.checkdaysstoploss

        ' A NumericUpDown throws when Value falls outside its Minimum and Maximum. In that case
        ' both the target and the stop are reset, even if only the second one failed.
        Try
            daytargetvalue.Value = profilesettings1.daystarget
            daystopvalue.Value = profilesettings1.daysstoploss
        Catch
            profilesettings1.daystarget = 10
            profilesettings1.daysstoploss = 100
            daytargetvalue.Value = profilesettings1.daystarget
            daystopvalue.Value = profilesettings1.daysstoploss
        End Try


        ' One failure resets all four update settings: both checkboxes off, and the time set to 11
        ' hours and 15 minutes.
        Try
            useupdateglobaltargetc.Checked = profilesettings1.useupdateglobaltarget
            useupdateglobalstoplossc.Checked = profilesettings1.useupdateglobalstoploss

            updateglobalhoursv.Value = profilesettings1.updateglobalhours
            updateglobalminutesv.Value = profilesettings1.updateglobalminutes
        Catch
            profilesettings1.useupdateglobaltarget = False
            profilesettings1.useupdateglobalstoploss = False
            profilesettings1.updateglobalhours = 11
            profilesettings1.updateglobalminutes = 15
            useupdateglobaltargetc.Checked = profilesettings1.useupdateglobaltarget
            useupdateglobalstoplossc.Checked = profilesettings1.useupdateglobalstoploss

            updateglobalhoursv.Value = profilesettings1.updateglobalhours
            updateglobalminutesv.Value = profilesettings1.updateglobalminutes
        End Try

        ' The numeric totals are converted implicitly to text. If any conversion fails, all eight
        ' labels show "Error" instead of a partial set.
        Try
            tot1v.Text = system1cumtotal
            tot2v.Text = system2cumtotal
            tot3v.Text = system3cumtotal
            tot4v.Text = system4cumtotal
            tot5v.Text = system5cumtotal
            tot6v.Text = system6cumtotal
            tot7v.Text = system7cumtotal
            tot8v.Text = system8cumtotal
        Catch
            tot1v.Text = "Error"
            tot2v.Text = "Error"
            tot3v.Text = "Error"
            tot4v.Text = "Error"
            tot5v.Text = "Error"
            tot6v.Text = "Error"
            tot7v.Text = "Error"
            tot8v.Text = "Error"
        End Try

        ' On failure every system is included and both percentages become 1. The defaults are then
        ' pushed back to the controls.
        Try
            use1v.Checked = profilesettings1.globaluse1
            use2v.Checked = profilesettings1.globaluse2
            use3v.Checked = profilesettings1.globaluse3
            use4v.Checked = profilesettings1.globaluse4
            use5v.Checked = profilesettings1.globaluse5
            use6v.Checked = profilesettings1.globaluse6
            use7v.Checked = profilesettings1.globaluse7
            use8v.Checked = profilesettings1.globaluse8
            totalperv.Value = profilesettings1.globalpercent
            totalpervloss.Value = profilesettings1.globalpercentloss
        Catch
            profilesettings1.globaluse1 = True
            profilesettings1.globaluse2 = True
            profilesettings1.globaluse3 = True
            profilesettings1.globaluse4 = True
            profilesettings1.globaluse5 = True
            profilesettings1.globaluse6 = True
            profilesettings1.globaluse7 = True
            profilesettings1.globaluse8 = True
            profilesettings1.globalpercent = 1
            profilesettings1.globalpercentloss = 1

            use1v.Checked = profilesettings1.globaluse1
            use2v.Checked = profilesettings1.globaluse2
            use3v.Checked = profilesettings1.globaluse3
            use4v.Checked = profilesettings1.globaluse4
            use5v.Checked = profilesettings1.globaluse5
            use6v.Checked = profilesettings1.globaluse6
            use7v.Checked = profilesettings1.globaluse7
            use8v.Checked = profilesettings1.globaluse8
            totalperv.Value = profilesettings1.globalpercent
            totalpervloss.Value = profilesettings1.globalpercentloss
        End Try

        ' The currency value is used directly as the combo index, so an index the combo does not
        ' contain throws and falls back to entry 0.
        Try
            CType(Me.lselect, ComboBox).SelectedIndex = profilesettings1.currency
            truebspc.Checked = profilesettings1.truebsp
        Catch
            profilesettings1.currency = 0
            profilesettings1.truebsp = False

            CType(Me.lselect, ComboBox).SelectedIndex = profilesettings1.currency
            truebspc.Checked = profilesettings1.truebsp
        End Try

        ' 0 selects the first radio button and 1 the second. Any other value, including negative
        ' ones, selects the third.
        Try
            If profilesettings1.oneclick1 = 0 Then
                oneclickc1.Checked = True
            ElseIf profilesettings1.oneclick1 = 1 Then
                oneclickc2.Checked = True
            Else
                oneclickc3.Checked = True
            End If

        Catch
            ' After the reset, the same chain runs again, so the first option is checked.
            profilesettings1.oneclick1 = 0

            If profilesettings1.oneclick1 = 0 Then
                oneclickc1.Checked = True
            ElseIf profilesettings1.oneclick1 = 1 Then
                oneclickc2.Checked = True
            Else
                oneclickc3.Checked = True
            End If

        End Try


        Try
            autorefreshv.Value = profilesettings1.autorefresh
            autoearlyv.Value = profilesettings1.autoearly
        Catch
            profilesettings1.autorefresh = 10
            profilesettings1.autoearly = 600
            autorefreshv.Value = profilesettings1.autorefresh
            autoearlyv.Value = profilesettings1.autoearly
        End Try


        Try
            fastresultscheck.Checked = profilesettings1.fastresults
        Catch
            profilesettings1.fastresults = False
            fastresultscheck.Checked = profilesettings1.fastresults
        End Try

        ' Called explicitly because the checkbox and percentage handlers skip recalculation while
        ' firstload is still True.
        addtotals()

    End Sub

    ''' <summary>
    ''' Sums the totals of the checked systems, rounds the sum to 2 places, then takes totalperv and
    ''' totalpervloss as percentages of it. Example: with only systems 1 and 2 checked at 150.456
    ''' and 49.5, the sum 199.956 rounds to 199.96. With totalperv at 5, 199.96/100*5 = 9.998, which
    ''' rounds to 10. With totalpervloss at 2, the result is 3.9992, which shows as 4.
    ''' </summary>
    Sub addtotals()
        Dim tot As Double = 0
        If use1v.Checked = True Then
            tot += system1cumtotal
        End If

        If use2v.Checked = True Then
            tot += system2cumtotal
        End If

        If use3v.Checked = True Then
            tot += system3cumtotal
        End If

        If use4v.Checked = True Then
            tot += system4cumtotal
        End If

        If use5v.Checked = True Then
            tot += system5cumtotal
        End If

        If use6v.Checked = True Then
            tot += system6cumtotal
        End If

        If use7v.Checked = True Then
            tot += system7cumtotal
        End If

        If use8v.Checked = True Then
            tot += system8cumtotal
        End If

        ' Rounded before the percentages are taken, so the target and stop derive from the sum
        ' that is displayed.
        tot = Math.Round(tot, 2)

        totsumv.Text = tot

        Dim tot2 As Double = 0
        ' The division comes first, so the percentage applies to the rounded sum; a value of 100
        ' returns the sum itself.
        tot2 = tot / 100 * totalperv.Value
        totvalv.Text = Math.Round(tot2, 2)

        Dim tot3 As Double = 0
        tot3 = tot / 100 * totalpervloss.Value
        totalvloss.Text = Math.Round(tot3, 2)

    End Sub

    ''' <summary>
    ''' One handler serves all eight include checkboxes, so any toggle recomputes the sum and both
    ''' derived values.
    ''' </summary>
    Private Sub use1v_CheckedChanged(sender As Object, e As EventArgs) Handles use1v.CheckedChanged, use3v.CheckedChanged, use2v.CheckedChanged, use4v.CheckedChanged, use5v.CheckedChanged, use6v.CheckedChanged, use7v.CheckedChanged, use8v.CheckedChanged
        If firstload = True Then Exit Sub
        addtotals()

    End Sub

    ''' <summary>
    ''' Copies the computed target into the day target. The IsNumeric check keeps text like "Error"
    ''' from being assigned.
    ''' </summary>
    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        If IsNumeric(totvalv.Text) Then daytargetvalue.Value = totvalv.Text
    End Sub

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        ' Copies the computed stop value into the day stop-loss, with the same numeric check.
        If IsNumeric(totalvloss.Text) Then daystopvalue.Value = totalvloss.Text
    End Sub

    ''' <summary>
    ''' Recomputes when the target percentage changes, but not during the initial load.
    ''' </summary>
    Private Sub totalperv_ValueChanged(sender As Object, e As EventArgs) Handles totalperv.ValueChanged
        If firstload = True Then Exit Sub
        addtotals()
    End Sub

    ''' <summary>
    ''' Builds one list item per image in the main screen's image list. Each item is labelled with
    ''' its 1-based position and shows the image at the same 0-based index.
    ''' </summary>
    Sub loadlistview()

        ListViewEx1.LargeImageList = mainscreen.ImageList1
        ListViewEx1.Items.Clear()
        For i As Integer = 0 To mainscreen.ImageList1.Images.Count - 1 'Load the Listview
            Dim itm As New ListViewItem(New String() {CStr(i + 1)}, i)
            ListViewEx1.Items.Add(itm)
        Next

        Try
            ' targetimage is 1-based, so a stored 3 selects item index 2. A value of 0 or one past
            ' the last image throws, and the first item is selected instead.
            ListViewEx1.Items(profilesettings1.targetimage - 1).Selected = True
            ' Gives the list focus so the selection is shown as active.
            ListViewEx1.Select()
        Catch
            ListViewEx1.Items(0).Selected = True
            ListViewEx1.Select()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the distinct profile names from the Ustaking table in the settings database under
    ''' dblink. UPPER in ORDER BY makes the sort ignore case, so "alpha" and "Beta" sort
    ''' alphabetically rather than by character code.
    ''' </summary>
    Sub reloadlist()
        ListBox1.Items.Clear()
        Dim sql As String
        Dim con As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sql = "SELECT DISTINCT profile FROM Ustaking ORDER BY UPPER(profile) ASC"
        sql = sql & ";"
        Dim cmd As New SQLiteCommand(sql, con)


        Try
            con.Open()
            ' Each row adds one name. An SQLiteException is shown in a message box, and Finally
            ' closes the connection whether or not the read succeeded.
            Dim reader As SQLiteDataReader = cmd.ExecuteReader()
            While reader.Read()
                ListBox1.Items.Add(reader("profile"))
            End While
            reader.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try

        ' Only tries to select an entry when at least one profile was read. It selects the entry
        ' equal to the current profile name and falls back to the first entry if the selection
        ' throws.
        If ListBox1.Items.Count > 0 Then
            Try
                If profile = "Default" Then
                    ListBox1.SelectedItem = "Default"
                Else
                    ListBox1.SelectedItem = profile
                End If
            Catch
                ListBox1.SelectedIndex = 0
            End Try

        End If

    End Sub

End Class
