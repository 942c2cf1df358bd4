' The main screen's menus and link buttons, the global settings and profiles, the series & settings
' window and the staking-plan editor, through their controls, on a fresh program folder as a
' registered user.
Imports System.Data.SQLite
Imports System.Reflection

''' <summary>
''' Works the main screen's menus and link buttons and the settings, profile, series and staking
''' windows through their controls. It checks what lands in the globals and in the settings and
''' history databases under dblink. Every test starts from a fresh program folder with the main
''' screen shown and the Default profile active. Dialogs are answered by actions handed to
''' AnswerDialogs before the click that opens them. Tests that switch systems or the connection on
''' put them back off in Finally blocks, so a failure does not carry over.
''' </summary>
Public Class SettingsAndSeriesTests

    ''' <summary>
    ''' This is the shared default instance of the main screen, shown once for each test.
    ''' </summary>
    Private ReadOnly screen As mainscreen

    Public Sub New()
        FreshProgramFolder()
        ' Made after ProgramSetup has kept the runner's synchronization context.
        screen = Global.LANTAVAN.My.MyProject.Forms.mainscreen
        screen.Show()
        ' Default is made the active profile, which Stored's queries and the saved-profile checks
        ' below rely on.
        changeprof("Default")
    End Sub

    Private Shared Function SayYes() As Action(Of Form)
        ' Setting DialogResult on the modal form closes it with Yes.
        Return Sub(f) f.DialogResult = DialogResult.Yes
    End Function

    ''' <summary>
    ''' Answers a file dialog (Mono's own form) as a user would: the file's folder, its name, then
    ''' Save or Open. Mono opens the dialog in the last folder it used, else a Desktop that a new
    ''' machine lacks, and refuses to save or open from a folder that is not there.
    ''' </summary>
    Private Shared Function ChooseFile(file As String) As Action(Of Form)
        Return Sub(f)
                   ' The dialog form keeps its FileDialog in a private "owner" field. Its file
                   ' view, name box and Open/Save button are private fields of FileDialog, reached
                   ' by reflection.
                   Dim dialog As Object = f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
                   Dim part As Func(Of String, Object) = Function(name) GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)
                   Dim view As Object = part("mwfFileView")
                   ' Moving the view to the file's folder first avoids the starting folder, which
                   ' may not exist.
                   view.GetType().GetMethod("ChangeDirectory", {GetType(Object), GetType(String)}).Invoke(view, {Nothing, Path.GetDirectoryName(file)})
                   ' The full path is typed, not just the file's name.
                   DirectCast(part("fileNameComboBox"), ComboBox).Text = file
                   DirectCast(part("openSaveButton"), Button).PerformClick()
               End Sub
    End Function

    Private Shared Function Stored(sql As String) As Object
        Using conn As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
            conn.Open()
            ' ExecuteScalar gives the first column of the first row, or Nothing when there is no
            ' row.
            Return New SQLiteCommand(sql, conn).ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub MainScreenMenusOpenTheirWindowsAndKeepTheDatabases()
        ' The list gathers the title of each dialog answered, in order.
        Dim titles As List(Of String) = AnswerDialogs(CloseIt)
        screen.ButtonX1.PerformClick()
        Assert.Equal({"Historical Bet Ledger"}, titles)
        ClickItem(screen.ButtonItem17)
        Assert.True(Global.LANTAVAN.My.MyProject.Forms.FastResults.Visible)
        ClickItem(screen.ButtonItem27)
        Assert.True(Global.LANTAVAN.My.MyProject.Forms.highlow.Visible)
        Global.LANTAVAN.My.MyProject.Forms.FastResults.Close()
        Global.LANTAVAN.My.MyProject.Forms.highlow.Close()
        screen.ButtonX24.PerformClick()
        ' ButtonX24 and ButtonX23 switch the main tab control to index 1 and back to 0.
        Assert.Equal(1, screen.TabControl1.SelectedTabIndex)
        screen.ButtonX23.PerformClick()
        Assert.Equal(0, screen.TabControl1.SelectedTabIndex)

        ' Database Management: each backup is a dated copy beside its database, and Reset ALL puts
        ' every profile's systems back to their defaults.
        ClickItem(screen.ButtonItem1)
        ' Each of these menu clicks is expected to leave one backup of every database checked
        ' below.
        ClickItem(screen.ButtonItem2)
        ClickItem(screen.ButtonItem26)
        For Each name In {"settings\ustaking", "history\data", "history\dataarchive", "settings\uhunter"}
            ' The backslash paths are turned to "/" so Path can split them on Mono. For example,
            ' "history\dataarchive" gives the folder history and the pattern "dataarchive backup
            ' *.db3". Assert.Single requires exactly one match.
            Assert.Single(Directory.GetFiles(Path.Combine(dblink, Path.GetDirectoryName(name.Replace("\", "/"))), Path.GetFileName(name.Replace("\", "/")) & " backup *.db3"))
        Next
        system3variables.systemalias = "Evening"
        ' An alias is saved first, so the reset has something to undo.
        savealias("System3", system3variables, "Default")
        AnswerDialogs(SayYes())
        ClickItem(screen.ButtonItem3)
        ' After Reset ALL, the stored alias, the in-memory alias and the main screen label are all
        ' back at their defaults.
        Assert.Equal("None", Stored("SELECT systemalias FROM Ustaking WHERE profile = 'Default' AND system = 'System3'"))
        Assert.Equal("None", system3variables.systemalias)
        Assert.Equal("System 3", screen.system3l.Text)
    End Sub

    <Fact>
    Public Sub SystemLinksToAnotherAndUnlinks()
        ' The first dialog is the link picker, answered by choosing System3 and confirming. The
        ' second is closed.
        Dim titles As List(Of String) = AnswerDialogs(Sub(f)
                                                   Dim picker As linkselect = DirectCast(f, linkselect)
                                                   picker.systemlist.SelectedItem = "System3"
                                                   picker.okbutton.PerformClick()
                                               End Sub, CloseIt)
        screen.l2.PerformClick()
        Assert.Equal("System3", system2variables.mastersystem)
        Assert.Equal("System3", Stored("SELECT mastersystem FROM Ustaking WHERE profile = 'Default' AND system = 'System2'"))
        ' Linking collapses the system's own panel and shows the linked one.
        Assert.True(screen.NonFlickerSplitContainer2.Panel1Collapsed)
        Assert.False(screen.NonFlickerSplitContainer2.Panel2Collapsed)
        Assert.Equal("System3", screen.master2l.Text)
        ' The linked panel's Selections opens the linked system's own selections.
        screen.ButtonX42.PerformClick()
        Assert.Equal({"Link System 2 To", "Selections for System 2"}, titles)

        screen.ButtonX35.PerformClick()
        ' Unlinking stores the system's own name as its master system, and the panels swap back.
        Assert.Equal("System2", Stored("SELECT mastersystem FROM Ustaking WHERE profile = 'Default' AND system = 'System2'"))
        Assert.False(screen.NonFlickerSplitContainer2.Panel1Collapsed)
        Assert.True(screen.NonFlickerSplitContainer2.Panel2Collapsed)

        ' A system switched on is not linked: only the lockdown notice shows.
        system2 = True
        titles = AnswerDialogs(CloseIt)
        screen.l2.PerformClick()
        ' The flag is cleared before the assertions, so a failed assertion cannot leave system 2
        ' on.
        system2 = False
        Assert.Equal({"Select Linked Staking Plan"}, titles)
        ' The link picker never opened, so the link is unchanged.
        Assert.Equal("System2", system2variables.mastersystem)
    End Sub

    <Fact>
    Public Sub GlobalSettingsAreSavedForTheProfile()
        Using form As New appsettings
            form.Show()
            ' The form opens showing the profile's saved hour.
            Assert.Equal(profilesettings1.grusstimehours, form.grusshours.Value)
            form.daily1check.Checked = True
            form.grusshours.Value = 7
            form.grussminutes2.Value = 45
            form.choose2.SelectedIndex = 2
            ' Choosing colour index 2 recolours the sample text box at once.
            Assert.Equal(System.Drawing.Color.LimeGreen, form.targettext.BackColor)
            form.lselect.SelectedIndex = 1
            ' Currency index 1 shows the euro sign.
            Assert.Equal("€1", form.l3.Text)
            form.SideNavItem5.Checked = True
            form.portbox.Text = "1234"
            form.ButtonX7.PerformClick()
            form.ButtonX4.PerformClick()
        End Using
        Dim saved As profilevariables = getautosettings("Default")
        Assert.True(saved.grussrefresh)
        Assert.Equal({7, 45, 2, 1}, {saved.grusstimehours, saved.grusstimeminutes2, saved.targetcolour, saved.currency})
        ' The typed port "1234" is not what the test expects to be saved; the stored port stays
        ' "8000".
        Assert.Equal("8000", saved.port)
    End Sub

    <Fact>
    Public Sub ProfilesAreCreatedDuplicatedRenamedDeletedAndSwitchedTo()
        ' Default is saved with currency 3, so the copy made from it carries 3, and switching to
        ' the copy restores it.
        profilesettings1.currency = 3
        savesettings(profilesettings1, "Default")
        Using form As New appsettings
            form.Show()
            form.SideNavItem3.Checked = True
            form.ButtonX12.PerformClick()
            form.TextBox1.Text = "Second"
            form.ButtonX23.PerformClick()
            form.ListBox1.SelectedItem = "Default"
            form.ButtonX18.PerformClick()
            ' The list stays disabled while a duplicate name is being entered, and it is enabled
            ' again by the end.
            Assert.False(form.ListBox1.Enabled)
            form.duplicatename.Text = "Copy"
            form.ButtonX16.PerformClick()
            form.ListBox1.SelectedItem = "Second"
            form.ButtonX6.PerformClick()
            form.TextBox2.Text = "Renamed"
            form.ButtonX2.PerformClick()
            Assert.Equal({"Copy", "Default", "Renamed"}, form.ListBox1.Items.Cast(Of String).ToArray())
            form.ListBox1.SelectedItem = "Renamed"
            ' ButtonX15 followed by ButtonX11 deletes the selected profile.
            form.ButtonX15.PerformClick()
            form.ButtonX11.PerformClick()
            Assert.Equal({"Copy", "Default"}, form.ListBox1.Items.Cast(Of String).ToArray())
            Assert.True(form.ListBox1.Enabled)
            form.ListBox1.SelectedItem = "Copy"
            form.ButtonX24.PerformClick()
            form.Close()
        End Using
        ' The active profile and its loaded settings now come from Copy.
        Assert.Equal("Copy", profile)
        Assert.Equal(3, profilesettings1.currency)
        ' The copied profile has eight rows in Ustaking2.
        Assert.Equal(8L, Stored("SELECT COUNT(*) FROM Ustaking2 WHERE profile2 = 'Copy'"))
    End Sub

    <Fact>
    Public Sub ProfileCopiesKeepTheSystemsDailyRefreshDays()
        ' System 2 of Default restarts on weekdays only (Series & Settings ▸ Daily Refresh).
        selectedsystemview = 2
        Using series As New universal
            series.Show()
            ' Series & Settings saves for the system chosen above. day1 and day7 are unticked, and
            ' ButtonX20 stores the change.
            series.SuperTabControl1.SelectedTab = series.SuperTabItem4
            series.day1c.Checked = False
            series.day7c.Checked = False
            series.ButtonX20.PerformClick()
        End Using
        ' The export file goes straight into dblink, a folder that exists, which ChooseFile needs.
        Dim file As String = Path.Combine(dblink, "Default.PROF")
        Using form As New appsettings
            form.Show()
            form.SideNavItem3.Checked = True
            form.ListBox1.SelectedItem = "Default"
            form.ButtonX18.PerformClick()
            form.duplicatename.Text = "Copy"
            form.ButtonX16.PerformClick()
            ' Exported, then imported as a new profile.
            form.ListBox1.SelectedItem = "Default"
            form.ButtonX21.PerformClick()
            ' The file dialog gets the export path, and the notice that follows is closed.
            AnswerDialogs(ChooseFile(file), CloseIt)
            form.ButtonX25.PerformClick()
            form.ButtonX22.PerformClick()
            form.TextBox3.Text = "Imported"
            AnswerDialogs(ChooseFile(file), CloseIt)
            form.ButtonX28.PerformClick()
            Assert.Equal({"Copy", "Default", "Imported"}, form.ListBox1.Items.Cast(Of String).ToArray())
        End Using
        ' Both the duplicate and the import keep day1 and day7 off and day2 on for System2.
        Assert.Equal("Copy False|True|False, Imported False|True|False", Stored("SELECT group_concat(profile2 || ' ' || day1 || '|' || day2 || '|' || day7, ', ') FROM Ustaking2 WHERE profile2 IN ('Copy', 'Imported') AND system2 = 'System2'"))
    End Sub

    <Fact>
    Public Sub SeriesWindowSavesTheSystemsSettingsAliasAndResetsThem()
        selectedsystemview = 2
        Using form As New universal
            form.Show()
            ' ButtonX8 saves bet placement 45 and BSP on to the System2 row.
            form.betplacement.Value = 45
            form.bspcheck.Checked = True
            form.ButtonX8.PerformClick()
            Assert.Equal({"45", "True"}, {CStr(Stored("SELECT betplacement FROM Ustaking WHERE profile = 'Default' AND system = 'System2'")), CStr(Stored("SELECT bsp FROM Ustaking WHERE profile = 'Default' AND system = 'System2'"))})
            form.SuperTabControl1.SelectedTab = form.SuperTabItem4
            form.day1c.Checked = False
            form.ButtonX20.PerformClick()
            Assert.Equal("False", CStr(Stored("SELECT day1 FROM Ustaking2 WHERE profile2 = 'Default' AND system2 = 'System2'")))
            form.SuperTabControl1.SelectedTab = form.SuperTabItem3
            form.aliasbox.Text = "Evening"
            ' The alias shows at once in the main screen label and in the form's title.
            form.ButtonX11.PerformClick()
            Assert.Equal("Evening", screen.system2l.Text)
            Assert.Equal("Evening Series and Settings", form.Text)

            ' The tab strip opens the system's own windows.
            Dim titles As List(Of String) = AnswerDialogs(CloseIt, CloseIt)
            ' Each tab-strip item opens one of the system's own windows, whose titles are checked
            ' in order.
            ClickItem(form.ButtonItem4)
            ClickItem(form.ButtonItem2)
            Assert.Equal({"System 2 Dutch Bets Advanced Settings", "Session Targets & Stop Loss"}, titles)

            AnswerDialogs(SayYes())
            ' After Yes, the reset puts back the default alias "None" and a bet placement of 30.
            form.ButtonX21.PerformClick()
            Assert.Equal("None", system2variables.systemalias)
            Assert.Equal(30, system2variables.betplacement)
            Assert.Equal("System 2", screen.system2l.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ArchiveButtonsStartANewSeriesForTheSystemInView()
        selectedsystemview = 2
        Using form As New universal
            form.Show()
            form.SuperTabControl1.SelectedTab = form.SuperTabItem2
            ' A lost bet of 2 in each series of a Level/Perc. plan with a start bank of 100.
            For Each archive As DevComponents.DotNetBar.ButtonX In {form.ButtonX4, form.ButtonX17}
                ' AddLostBet records a losing stake of 2 at odds 4, as
                ' ManualBetIsRecordedForItsSystem shows. loadup reloads the grid.
                AddLostBet("System2", "Quiet Storm", 4)
                form.loadup()
                Assert.Equal(1, DirectCast(form.systembetsgrid.DataSource, DataView).Count)
                Dim series As Integer = system2flag
                ' Archiving empties the grid and adds one to the series number, both in the global
                ' and in the form. The day's bet log records the change.
                archive.PerformClick()
                Assert.Equal(0, DirectCast(form.systembetsgrid.DataSource, DataView).Count)
                Assert.Equal({series + 1, series + 1}, {system2flag, CInt(form.seriesnumbertext.Text)})
                Assert.Contains("System 2 Series increased from " & series & " to " & (series + 1), File.ReadAllText(Path.Combine(dblink, "betlogs", DateTime.Now.ToString("yyyy-MM-dd") & ".txt")))
                ' Only ButtonX17 makes the old series' cumulative total the start bank.
                Assert.Equal(If(archive Is form.ButtonX17, 98.0, 100.0), getsettings("Default", "System2").percentagestart)
            Next
            ' Switched on after three lost bets, its session starts at the fourth row; after an archive
            ' the new series' first bet, one row, is still taken.
            Try
                screen.connection.Value = True
                ' Loading the races asks the licence server again, which refuses here.
                appvariables.isregistered = True
                ' A second apart: manual bets added within one second share a batch, one row.
                For Each bet As Integer In {1, 2, 3}
                    ' A pause of one second between bets keeps them in separate batches, one row
                    ' each.
                    Threading.Thread.Sleep(1000)
                    AddLostBet("System2", "Quiet Storm", 4)
                Next
                screen.switch2.Value = True
                Assert.True(system2)
                form.ButtonX4.PerformClick()
                AddLostBet("System2", "Quiet Storm", 4)
                form.loadup()
                ' Only the bet added after the archive is shown, not the three from before it.
                Assert.Equal(1, DirectCast(form.systembetsgrid.DataSource, DataView).Count)
            Finally
                ' Both switches are put back off even if an assertion failed.
                screen.switch2.Value = False
                screen.connection.Value = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DailyRefreshArchivesOnlyASeriesThatHasBets()
        ' System 3 restarts this minute and archives its series, leaving its start bank as it is; it
        ' has no bets, while the table last shown was System 2's.
        Dim uk As Date = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time")
        ' If fewer than ten seconds of the minute are left, the test waits into the next minute.
        ' For example, at second 55 it sleeps 6 s and resumes near second 1. The hour and minute
        ' set below then still match when checkfordailyresume runs.
        If uk.Second > 50 Then Threading.Thread.Sleep((61 - uk.Second) * 1000)
        uk = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time")
        With system3variables
            .resumerefresh = True
            .resumearchive = True
            .resumeupdate = False
            .grusstimehours = uk.Hour
            .grusstimeminutes = uk.Minute
            ' All seven days are on, so today's weekday cannot keep the refresh from running.
            .day1 = True : .day2 = True : .day3 = True : .day4 = True : .day5 = True : .day6 = True : .day7 = True
        End With
        AddLostBet("System2", "Quiet Storm", 4)
        Dim series As Integer = system3flag
        Try
            screen.connection.Value = True
            ' Loading the races asks the licence server again, which refuses here.
            appvariables.isregistered = True
            ' System 2's bet and next stakes make its table the last one shown. The archive
            ' decision must still look at System 3's own bets.
            systembets = updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
            screen.checkfordailyresume()
            Assert.True(system3)
            ' System 3 was switched on, but it had no bets, so its series number is unchanged.
            Assert.Equal(series, system3flag)
        Finally
            system3variables.resumerefresh = False
            screen.switch3.Value = False
            screen.connection.Value = False
        End Try
    End Sub

    <Fact>
    Public Sub PlanEditorShowsAndSavesTheSystemsPlan()
        selectedsystemview = 4
        system4variables.percentagestart = 150
        Using form As New editstaking
            form.Show()
            ' The editor loads the system's start bank and plan, and ButtonX4 saves the new value
            ' back to System4.
            Assert.Equal(150.0, form.lpercentagestart.Value)
            Assert.Equal("Level/Perc.", form.listplans.SelectedItem)
            form.lpercentagestart.Value = 200
            form.ButtonX4.PerformClick()
        End Using
        Assert.Equal(200.0, getsettings("Default", "System4").percentagestart)
    End Sub

    <Fact>
    Public Sub MarketPlacementShowsTheSystemsDutchBetInTheOpenMarket()
        selectarray = {"Bold Harrier", "Copper Lantern", "Misty Vale"}
        backoddsarray = {3.2, 4.5, 6.0}
        suitable1.Clear()
        ' Only the two runners in suitable1 form the Dutch bet. Misty Vale is left out.
        suitable1.AddRange({"Copper Lantern", "Bold Harrier"})
        screen.mp1.PerformClick()
        Dim info As betinfo = Global.LANTAVAN.My.MyProject.Forms.betinfo
        ' The combined odds are 1 / (1/3.2 + 1/4.5) = 1 / 0.5347 = 1.87.
        Assert.Equal({"System 1 Selections =", "2", "1.87", "1.87"}, {info.title.Text, info.number.Text, info.odds.Text, info.odds2.Text})
        ' Its button opens the system's Dutch bet settings.
        Dim titles As List(Of String) = AnswerDialogs(CloseIt)
        info.ButtonX2.PerformClick()
        Assert.Equal({"System 1 Dutch Bets Advanced Settings"}, titles)
        suitable1.Clear()
        ' The shared market is cleared again for later tests.
        selectarray = Nothing
    End Sub

    <Fact>
    Public Sub ManualBetIsRecordedForItsSystem()
        AddLostBet("System5", "Quiet Storm", 4)
        Using conn As New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")
            conn.Open()
            ' The row holds odds 4 and stake 2, and the system is unlinked, so its master system
            ' is itself.
            Assert.Equal("System5|Quiet Storm|4.0|2.0|Lost|System5", New SQLiteCommand("SELECT System || '|' || Selection || '|' || CAST(Odds AS REAL) || '|' || CAST(Stake AS REAL) || '|' || Result || '|' || Mastersystem FROM log", conn).ExecuteScalar())
        End Using
        ' In the record table, the lost stake shows as a profit of -2.
        Assert.Contains(recordtable.Rows.Cast(Of DataRow), Function(r) CStr(r("Selection")) = "Quiet Storm" And CDbl(r("Profit")) = -2)
    End Sub
End Class
