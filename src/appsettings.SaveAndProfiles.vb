Imports System.Data.SQLite

''' <summary>
''' The global settings' Save, the colour and currency previews, the connection defaults, the
''' start of the betting day, and the Profiles page: each profile button opens its own hidden tab
''' (the profile list is locked while it shows) and that tab's buttons do the work or go back.
''' </summary>
Partial Public Class appsettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The reverse of loaddisplay: the page's values into profilesettings1, saved for the profile.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        ' Each control is copied into profilesettings1 before savesettings runs at the end, so a
        ' setting with no line here is saved with whatever profilesettings1 already held.
        profilesettings1.grussrefresh = daily1check.Checked
        profilesettings1.grusstimehours = grusshours.Value
        profilesettings1.grusstimeminutes = grussminutes.Value
        profilesettings1.grusstimehours2 = grusshours2.Value
        profilesettings1.grusstimeminutes2 = grussminutes2.Value
        profilesettings1.grussgmt = bettingdayvalue.Value
        ' The raw SelectedIndex is stored, so an empty picker saves -1. The preview handlers below
        ' show -1 as choice 0, but they do not change the stored value.
        profilesettings1.pendingcolour = choose.SelectedIndex
        profilesettings1.targetcolour = choose2.SelectedIndex
        profilesettings1.stoplosscolour = choose3.SelectedIndex
        profilesettings1.ip = ipbox.Text
        profilesettings1.port = portbox.Text
        profilesettings1.ipbetdaq = ipboxbetdaq.Text
        profilesettings1.portbetdaq = portboxbetdaq.Text
        profilesettings1.checkdaysprofit = useglobaltargetcheck.Checked
        profilesettings1.checkdaysstoploss = useglobalstopcheck.Checked
        profilesettings1.daystarget = daytargetvalue.Value
        profilesettings1.daysstoploss = daystopvalue.Value
        profilesettings1.useupdateglobaltarget = useupdateglobaltargetc.Checked
        profilesettings1.useupdateglobalstoploss = useupdateglobalstoplossc.Checked
        profilesettings1.updateglobalhours = updateglobalhoursv.Value
        profilesettings1.updateglobalminutes = updateglobalminutesv.Value
        profilesettings1.globaluse1 = use1v.Checked
        profilesettings1.globaluse2 = use2v.Checked
        profilesettings1.globaluse3 = use3v.Checked
        profilesettings1.globaluse4 = use4v.Checked
        profilesettings1.globaluse5 = use5v.Checked
        profilesettings1.globaluse6 = use6v.Checked
        profilesettings1.globaluse7 = use7v.Checked
        profilesettings1.globaluse8 = use8v.Checked
        profilesettings1.globalpercent = totalperv.Value
        profilesettings1.globalpercentloss = totalpervloss.Value
        profilesettings1.currency = lselect.SelectedIndex
        profilesettings1.truebsp = truebspc.Checked
        ' The three one-click radio buttons are stored as one number. For example, oneclickc2
        ' checked gives 1, and with neither oneclickc1 nor oneclickc2 checked the value is 2.
        profilesettings1.oneclick1 = If(oneclickc1.Checked, 0, If(oneclickc2.Checked, 1, 2))
        profilesettings1.autorefresh = autorefreshv.Value
        profilesettings1.autoearly = autoearlyv.Value
        profilesettings1.fastresults = fastresultscheck.Checked
        ' The image is stored one-based: the first list item (index 0) saves as 1. With nothing
        ' selected, the earlier targetimage is kept.
        If ListViewEx1.SelectedIndices.Count > 0 Then profilesettings1.targetimage = ListViewEx1.SelectedIndices(0) + 1
        savesettings(profilesettings1, profile)
        savelog("Global Settings Saved")
        Me.Close()
    End Sub

    Private Sub choose_SelectedIndexChanged(sender As Object, e As EventArgs) Handles choose.SelectedIndexChanged
        ' Math.Max turns -1 (nothing chosen) into 0, the default text colour. The four-entry array
        ' covers picker indices 0 to 3; for example, index 2 gives OrangeRed text.
        pending.ForeColor = {Control.DefaultForeColor, Color.Maroon, Color.OrangeRed, Color.DarkGreen}(Math.Max(choose.SelectedIndex, 0))
    End Sub

    Private Sub choose2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles choose2.SelectedIndexChanged
        Dim i As Integer = Math.Max(choose2.SelectedIndex, 0)
        ' The back and fore colour arrays line up by index. For example, index 1 gives white text
        ' on DarkGreen, and index 0 gives a transparent back with the default text colour.
        targettext.BackColor = {Color.Transparent, Color.DarkGreen, Color.LimeGreen, Color.PaleGreen}(i)
        targettext.ForeColor = {Control.DefaultForeColor, Color.White, Color.White, Color.Black}(i)
    End Sub

    Private Sub choose3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles choose3.SelectedIndexChanged
        Dim i As Integer = Math.Max(choose3.SelectedIndex, 0)
        ' Every non-zero choice puts white text on its red shade, so only index 0 keeps the
        ' default text colour.
        stoptext.BackColor = {Color.Transparent, Color.Red, Color.DarkRed, Color.IndianRed}(i)
        stoptext.ForeColor = {Control.DefaultForeColor, Color.White, Color.White, Color.White}(i)
    End Sub

    ''' <summary>
    ''' The account currency's sign and the least BSP back stake and lay liability placethebets
    ''' uses for it (getminbackthreshold, getminlaythreshold).
    ''' </summary>
    Private Sub lselect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lselect.SelectedIndexChanged
        ' Without this exit, the -1 of an emptied picker would index past the sign array below.
        If lselect.SelectedIndex < 0 Then Exit Sub
        ' The eleven signs are matched to lselect by position, and the same index goes to the
        ' threshold functions. For example, index 1 gives "€", so l3 reads "€" followed by
        ' getminbackthreshold(1).
        l1.Text = {"£", "€", "$", "HK$", "A$", "C$", "kr", "kr", "kr", "S$", "lei"}(lselect.SelectedIndex)
        ' This reads l1.Text as just set, so the sign line has to run first.
        l3.Text = l1.Text & getminbackthreshold(lselect.SelectedIndex)
        l4.Text = l1.Text & getminlaythreshold(lselect.SelectedIndex)
    End Sub

    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        ' This only fills the boxes. The address and port reach the profile only when ButtonX4
        ' saves them.
        ipbox.Text = "127.0.0.1"
        portbox.Text = "8000"
    End Sub

    Private Sub ButtonX9_Click(sender As Object, e As EventArgs) Handles ButtonX9.Click
        ' This is the same local address as ButtonX7, but with port 9000 for the betdaq fields.
        ipboxbetdaq.Text = "127.0.0.1"
        portboxbetdaq.Text = "9000"
    End Sub

    ''' <summary>
    ''' The start of the betting day, from which the main screen's record counts today's bets.
    ''' </summary>
    Private Sub ButtonX10_Click(sender As Object, e As EventArgs) Handles ButtonX10.Click
        ' Date.Now.Date is midnight today, while ButtonX14 passes the current time. At 14:35, this
        ' button gives 00:00 and ButtonX14 gives 14:35.
        setbettingday(Date.Now.Date)
    End Sub

    Private Sub ButtonX14_Click(sender As Object, e As EventArgs) Handles ButtonX14.Click
        setbettingday(Date.Now)
    End Sub

    Private Sub setbettingday(start As Date)
        ' The text shows only minutes, but bettingdaystart keeps the full value passed in. The log
        ' reuses the shown text, and updaterec runs last so the main screen recounts with the new
        ' start.
        bettingdaystart = start
        bettingdaytext.Text = bettingdaystart.ToString("dd-MM-yyyy HH:mm")
        savelog("Start of Betting Day set to " & bettingdaytext.Text)
        mainscreen.updaterec()
    End Sub

    ' Profiles page. Tabs: 1 Delete, 2 Create New, 3 Rename, 4 Duplicate, 5 Export, 6 Import.

    Private Sub opentab(tab As Integer)
        ' Create New (tab 2) needs no highlighted profile. Every other tab opens only with one
        ' highlighted, otherwise the click does nothing. Locking the list keeps that highlight
        ' fixed, because each tab's buttons read ListBox1.SelectedItem again without checking it.
        If tab <> 2 And ListBox1.SelectedItem Is Nothing Then Exit Sub
        ListBox1.Enabled = False
        SuperTabControl1.SelectedTabIndex = tab
    End Sub

    Private Sub backtomain()
        ' Tab 0 is the list page. The list is unlocked only here, so each tab leaves through this
        ' call.
        SuperTabControl1.SelectedTabIndex = 0
        ListBox1.Enabled = True
    End Sub

    Private Sub ButtonX15_Click(sender As Object, e As EventArgs) Handles ButtonX15.Click
        opentab(1)
    End Sub

    Private Sub ButtonX12_Click(sender As Object, e As EventArgs) Handles ButtonX12.Click
        ' The name box is cleared so a name typed on an earlier visit is not offered again.
        TextBox1.Text = ""
        opentab(2)
    End Sub

    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        TextBox2.Text = ""
        opentab(3)
    End Sub

    Private Sub ButtonX18_Click(sender As Object, e As EventArgs) Handles ButtonX18.Click
        duplicatename.Text = ""
        opentab(4)
    End Sub

    Private Sub ButtonX21_Click(sender As Object, e As EventArgs) Handles ButtonX21.Click
        opentab(5)
    End Sub

    Private Sub ButtonX22_Click(sender As Object, e As EventArgs) Handles ButtonX22.Click
        TextBox3.Text = ""
        opentab(6)
    End Sub

    ''' <summary>
    ''' Six buttons share this handler. Each returns to the list without writing anything.
    ''' </summary>
    Private Sub cancel_Click(sender As Object, e As EventArgs) Handles ButtonX13.Click, ButtonX26.Click, ButtonX3.Click, ButtonX17.Click, ButtonX27.Click, ButtonX29.Click
        backtomain()
    End Sub

    ''' <summary>
    ''' A new profile name must be given and not be one of the profiles listed.
    ''' </summary>
    Private Function newprofilename(box As TextBox) As String
        ' Trim turns "  Main " into "Main" before the check. ListBox Contains compares strings
        ' exactly, so a name that differs from a listed one only in letter case passes.
        Dim name As String = box.Text.Trim
        If name = "" Or ListBox1.Items.Contains(name) Then
            MessageBox.Show("Please enter a unique New Profile Name.")
            ' Callers test for Nothing and stay on their tab, so the user can correct the name.
            Return Nothing
        End If
        Return name
    End Function

    Private Sub addprofile(name As String)
        ' This creates the default flag, staking, second-staking and settings rows for the name.
        ' Create and Duplicate both call it before writing anything else for that name.
        addflagdefaultrow(name)
        addstakingdefaultrows(name)
        addstakingdefaultrows2(name)
        addsettingsdefaultrow(name)
    End Sub

    Private Sub ButtonX23_Click(sender As Object, e As EventArgs) Handles ButtonX23.Click
        Dim name As String = newprofilename(TextBox1)
        If name Is Nothing Then Exit Sub
        addprofile(name)
        savelog("Profile Created - " & name)
        ' Reloading the list makes the new name count in the next uniqueness check.
        reloadlist()
        backtomain()
    End Sub

    ''' <summary>
    ''' The whole program moves to the highlighted profile; the systems are switched off first, as
    ''' for a profile import.
    ''' </summary>
    Private Sub ButtonX24_Click(sender As Object, e As EventArgs) Handles ButtonX24.Click
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        ' All eight main-screen system switches are turned off before the profile changes, in the
        ' same way as ButtonX30 does before an import.
        For Each switch As DevComponents.DotNetBar.Controls.SwitchButton In {mainscreen.switch1, mainscreen.switch2, mainscreen.switch3, mainscreen.switch4, mainscreen.switch5, mainscreen.switch6, mainscreen.switch7, mainscreen.switch8}
            switch.Value = False
        Next
        changeprof(ListBox1.SelectedItem.ToString)
        savelog("Profile Changed to " & profile)
        ' loaddisplay runs with firstload True, and the flag is cleared straight after, so it is
        ' True only during this reload.
        firstload = True
        loaddisplay()
        firstload = False
    End Sub

    ''' <summary>
    ''' The profile in use cannot be deleted.
    ''' </summary>
    Private Sub ButtonX11_Click(sender As Object, e As EventArgs) Handles ButtonX11.Click
        ' No null check is made here, because opentab(1) only opens with a profile highlighted and
        ' the list locked.
        Dim name As String = ListBox1.SelectedItem.ToString
        If name = profile Then
            MessageBox.Show("The profile in use cannot be deleted. Switch to another profile first.")
            backtomain()
            Exit Sub
        End If
        ' This removes the rows from the same four stores that addprofile fills. Unlike a rename,
        ' no log rows are touched.
        deleteflagprofile(name)
        deletestakingprofile(name)
        deletestakingprofile2(name)
        delsettingsprofile(name)
        savelog("Profile Deleted - " & name)
        reloadlist()
        backtomain()
    End Sub

    ''' <summary>
    ''' Renames the highlighted profile everywhere, its bets included; the program follows a rename
    ''' of the profile in use.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Dim name As String = newprofilename(TextBox2)
        If name Is Nothing Then Exit Sub
        ' The old name is read only after the new one has passed newprofilename. A rejected name
        ' leaves every store unchanged.
        Dim old As String = ListBox1.SelectedItem.ToString
        renameflagprofile(old, name)
        renamestakingprofile(old, name)
        renamestakingprofile2(old, name)
        renamesettingsprofile(old, name)
        renamelogprofile(old, name)
        savelog("Profile Renamed - " & old & " to " & name)
        ' Without this line, later saves of the profile in use would go to the old name, which no
        ' longer has rows.
        If old = profile Then profile = name
        reloadlist()
        backtomain()
    End Sub

    ''' <summary>
    ''' A new profile with the highlighted profile's system and global settings (the rows a profile
    ''' export holds).
    ''' </summary>
    Private Sub ButtonX16_Click(sender As Object, e As EventArgs) Handles ButtonX16.Click
        Dim name As String = newprofilename(duplicatename)
        If name Is Nothing Then Exit Sub
        ' The source rows are read before addprofile writes anything, so the copy comes from the
        ' highlighted profile as it stood.
        Dim ds As DataSet = profiledata(ListBox1.SelectedItem.ToString)
        addprofile(name)
        ' One connection serves every row write and is closed in Finally. An SQLiteException stops
        ' the remaining writes, but the log, list reload and return still run.
        Dim conn As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Try
            conn.Open()
            For Each row As DataRow In ds.Tables("Ustaking").Rows
                ' writeprofilerow gets each table's own key columns: Ustaking rows match on
                ' profile and system, Usettings only on profile, and Ustaking2 on profile2 and
                ' system2.
                writeprofilerow(conn, "Ustaking", row, "profile = @profile AND system = @system", name)
            Next
            For Each row As DataRow In ds.Tables("Usettings").Rows
                writeprofilerow(conn, "Usettings", row, "profile = @profile", name)
            Next
            For Each row As DataRow In ds.Tables("Ustaking2").Rows
                writeprofilerow(conn, "Ustaking2", row, "profile2 = @profile AND system2 = @system", name)
            Next
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        savelog("Profile Duplicated - " & ListBox1.SelectedItem.ToString & " to " & name)
        reloadlist()
        backtomain()
    End Sub

    ''' <summary>
    ''' The file importprofiledata reads: the profile's Ustaking rows, its Usettings row and its
    ''' Ustaking2 rows.
    ''' </summary>
    Private Sub ButtonX25_Click(sender As Object, e As EventArgs) Handles ButtonX25.Click
        Dim dialog As New SaveFileDialog
        dialog.Filter = "Profile files (*.PROF)|*.PROF"
        ' The profile's name is offered as the file name. Cancelling the dialog exits and leaves
        ' the Export tab open.
        dialog.FileName = ListBox1.SelectedItem.ToString & ".PROF"
        If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' WriteSchema puts the table layout into the file with the rows, so the reader can rebuild
        ' the three tables with their column types.
        profiledata(ListBox1.SelectedItem.ToString).WriteXml(dialog.FileName, XmlWriteMode.WriteSchema)
        savelog("Profile Exported - " & ListBox1.SelectedItem.ToString & " to " & dialog.FileName)
        MessageBox.Show("Profile exported to " & dialog.FileName & ".")
        backtomain()
    End Sub

    Private Function profiledata(name As String) As DataSet
        Dim ds As New DataSet
        Dim conn As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Try
            For Each table As String In {"Ustaking", "Usettings", "Ustaking2"}
                ' Only Ustaking2 names its key column profile2. The table name comes from the
                ' fixed list above, and the profile name goes in as a parameter.
                Dim command As New SQLiteCommand("SELECT * FROM " & table & " WHERE " & If(table = "Ustaking2", "profile2", "profile") & " = @profile", conn)
                command.Parameters.AddWithValue("@profile", name)
                Dim da As New SQLiteDataAdapter(command)
                ' Each DataTable takes the SQL table's name, which is how callers find
                ' ds.Tables("Usettings") and the others. On an SQLiteException, the DataSet is
                ' still returned, holding only the tables filled before the error.
                da.Fill(ds, table)
            Next
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' As ButtonX28 (import into a new profile), over the highlighted profile.
    ''' </summary>
    Private Sub ButtonX30_Click(sender As Object, e As EventArgs) Handles ButtonX30.Click
        ' An import is refused outright while connected, before any switch is touched.
        If con = True Then
            MessageBox.Show("You are currently connected to Gruss. Please disconnect from Gruss BEFORE Importing Profiles.")
            Exit Sub
        End If
        For Each switch As DevComponents.DotNetBar.Controls.SwitchButton In {mainscreen.switch1, mainscreen.switch2, mainscreen.switch3, mainscreen.switch4, mainscreen.switch5, mainscreen.switch6, mainscreen.switch7, mainscreen.switch8}
            switch.Value = False
        Next
        importprofiledata(False)
        reloadlist()
        firstload = True
        ' As after a profile change, loaddisplay runs with firstload True so the page shows the
        ' imported settings. The flag is then cleared.
        loaddisplay()
        firstload = False
        backtomain()
    End Sub

End Class
