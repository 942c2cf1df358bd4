' Builds the main form and, on load, prepares the local database, applies schema upgrades, reads
' the active profile's settings, and lays out the eight system panels and the registration state.
' The Load handler runs in a strict order: tables, then default rows, then column checks, then
' settings, then display. The display steps read the system1variables to system8variables values
' loaded just before them. A background worker checks the outstanding selections from the store
' and leaves its answer in the shared thereareresults field.
Imports System.Globalization
Imports AutoUpdaterDotNET

Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    Public column1 As New DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn

    Public showlay As Boolean = False
    Public paused As Boolean = False
    Public xcol As Integer = 0

    Private failedmatchcount As Integer = 0

    ''' <summary>
    ''' Written only by BackgroundWorker1_DoWork, and every path through that method leaves it set:
    ''' True as soon as any result is found, False on an early exit, an exception or a full pass
    ''' with nothing found.
    ''' </summary>
    Dim thereareresults As Boolean = False
    Dim recordtablebreak As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub mainscreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'set up datagridview
        Dim dgtype As Type = marketdata.GetType()
        ' DoubleBuffered is a non-public property of the grid, so it is found and set through
        ' reflection rather than assigned directly; GetProperty returns Nothing if the name or
        ' binding flags do not match.
        Dim dgpropinfo As System.Reflection.PropertyInfo = dgtype.GetProperty("DoubleBuffered", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
        dgpropinfo.SetValue(marketdata, True, Nothing)

        ' The count includes this process, so more than one process with the same name means
        ' another copy is already running, and customdia2 is then shown modally before setup
        ' continues.
        If Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName).Length > 1 Then
            customdia2.ShowDialog()
        End If

        ' The settings after Start hide the skip and remind-later buttons and give the update form
        ' a fixed 600 by 400 size.
        AutoUpdater.Start("https://updates.example/download/TBMupdate.xml")
        AutoUpdater.ShowSkipButton = False
        AutoUpdater.ShowRemindLaterButton = False

        AutoUpdater.UpdateFormSize = New System.Drawing.Size(600, 400)

        ' The culture name is recorded before the thread culture is replaced, so the machine's own
        ' culture can still be found later.
        setculturevb.originalculture = CultureInfo.CurrentCulture.Name
        ' Both branches do the same thing. Either way the thread gets a fresh
        ' setculturevb.defaultculture culture with two decimal digits, so number formatting does
        ' not depend on the machine's settings.
        If System.Threading.Thread.CurrentThread.CurrentCulture.Name <> setculturevb.defaultculture Then
            System.Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo(setculturevb.defaultculture)
            System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalDigits = 2
        Else
            System.Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo(setculturevb.defaultculture)
            System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalDigits = 2
        End If
        'do we have logfolder?
        createbetlogsfolderifnotexists()
        'do we have database?
        'databasework
        createdatabasefolderifnotexist()
        ' Tables are created before their default rows are added, so each add call has a table to
        ' write to; the order of the create and add pairs follows that rule throughout.
        createdatatableifnotexist()
        databasecreates.createdatatablearchiveifnotexist()
        createdatabasefolderifnotexist2()
        createnewautosettingstable()
        addsettingsdefaultrow("Default")
        createusertableifnotexist()
        adduserfirstrow()
        createdatatableifnotexist3()
        addflagdefaultrow("Default")
        createdatatableifnotexist4()
        addstakingdefaultrows("Default")
        createdatatableifnotexist5()
        addstakingdefaultrows2("Default")
        ' Runs after all the settings, user, flag and staking tables and their defaults, so it
        ' sees every table these calls have just made.
        addanymissingdefaultrows()
        'hunters
        createhuntertableifnotexist()
        createhunterscheduletableifnotexist()
        ' Each hunter table pair, normal and dogs, gets a starting row keyed with the same
        ' "Default1", "Default" and "1" values before any schedule is loaded from it.
        addhunterdefaultrowstart("Default1", "Default", "1")
        'dogs
        createhuntertableifnotexistdogs()
        createhunterscheduletableifnotexistdogs()
        addhunterdefaultrowstartdogs("Default1", "Default", "1")
        'load the initial schedules
        loadinitialschedules()
        loadinitialschedulesdogs()
        'check we have reqd columns
        checkformissingcolumns67()
        If Not updatescomplete Then
            checkformissingcolumns66()
        End If
        If Not updatescomplete Then
            checkformissingcolumns65()
        End If
        If Not updatescomplete Then
            checkformissingcolumns64()
        End If
        If Not updatescomplete Then
            checkformissingcolumns63()
        End If
        If Not updatescomplete Then
            checkformissingcolumns62()
        End If
        If Not updatescomplete Then
            checkformissingcolumns61()
        End If
        If Not updatescomplete Then
            checkformissingcolumns60()
        End If
        If Not updatescomplete Then
            checkformissingcolumns59()
        End If
        If Not updatescomplete Then
            checkformissingcolumns58()
        End If
        If Not updatescomplete Then
            checkformissingcolumns57()
        End If
        If Not updatescomplete Then
            checkformissingcolumns56()
        End If
        If Not updatescomplete Then
            checkformissingcolumns55()
        End If
        If Not updatescomplete Then
            checkformissingcolumns54()
        End If
        If Not updatescomplete Then
            checkformissingcolumns53()
        End If
        If Not updatescomplete Then
            checkformissingcolumns52()
        End If
        If Not updatescomplete Then
            checkformissingcolumns51()
        End If
        If Not updatescomplete Then
            checkformissingcolumns50()
        End If
        If Not updatescomplete Then
            checkformissingcolumns49()
        End If
        If Not updatescomplete Then
            checkformissingcolumns48()
        End If
        If Not updatescomplete Then
            checkformissingcolumns47()
        End If
        If Not updatescomplete Then
            checkformissingcolumns46()
        End If
        If Not updatescomplete Then
            checkformissingcolumns45()
        End If
        If Not updatescomplete Then
            checkformissingcolumns44()
        End If
        If Not updatescomplete Then
            checkformissingcolumns43()
        End If
        If Not updatescomplete Then
            checkformissingcolumns42()
        End If
        If Not updatescomplete Then
            checkformissingcolumns41()
        End If
        If Not updatescomplete Then
            checkformissingcolumns40()
        End If
        If Not updatescomplete Then
            checkformissingcolumns39()
        End If
        If Not updatescomplete Then
            checkformissingcolumns38()
        End If
        If Not updatescomplete Then
            checkformissingcolumns37()
        End If
        If Not updatescomplete Then
            checkformissingcolumns36()
        End If
        If Not updatescomplete Then
            checkformissingcolumns35()
        End If
        If Not updatescomplete Then
            checkformissingcolumns34()
        End If
        If Not updatescomplete Then
            checkformissingcolumns33()
        End If
        If Not updatescomplete Then
            checkformissingcolumns32()
        End If
        If Not updatescomplete Then
            checkformissingcolumns31()
        End If
        If Not updatescomplete Then
            checkformissingcolumns30()
        End If
        If Not updatescomplete Then
            checkformissingcolumns29()
        End If
        If Not updatescomplete Then
            checkformissingcolumns28()
        End If
        If Not updatescomplete Then
            checkformissingcolumns27()
        End If
        If Not updatescomplete Then
            checkformissingcolumns26()
        End If
        If Not updatescomplete Then
            checkformissingcolumns25()
        End If
        If Not updatescomplete Then
            checkformissingcolumns24()
        End If
        If Not updatescomplete Then
            checkformissingcolumns23()
        End If
        If Not updatescomplete Then
            checkformissingcolumns22()
        End If
        If Not updatescomplete Then
            checkformissingcolumns21()
        End If
        If Not updatescomplete Then
            checkformissingcolumns20()
        End If
        If Not updatescomplete Then
            checkformissingcolumns19()
        End If
        If Not updatescomplete Then
            checkformissingcolumns18()
        End If
        If Not updatescomplete Then
            checkformissingcolumns17()
        End If
        If Not updatescomplete Then
            checkformissingcolumns16()
        End If
        If Not updatescomplete Then
            checkformissingcolumns15()
        End If
        If Not updatescomplete Then
            checkformissingcolumns14()
        End If
        If Not updatescomplete Then
            checkformissingcolumns13()
        End If
        If Not updatescomplete Then
            checkformissingcolumns12()
        End If
        If Not updatescomplete Then
            checkformissingcolumns11()
        End If
        If Not updatescomplete Then
            checkformissingcolumns10()
        End If
        If Not updatescomplete Then
            checkformissingcolumns9()
        End If
        If Not updatescomplete Then
            checkformissingcolumns8()
        End If
        If Not updatescomplete Then
            checkformissingcolumns7()
        End If
        If Not updatescomplete Then
            checkformissingcolumns6()
        End If
        If Not updatescomplete Then
            checkformissingcolumns5()
        End If
        If Not updatescomplete Then
            checkformissingcolumns4()
        End If
        If Not updatescomplete Then
            checkformissingcolumns3()
        End If
        If Not updatescomplete Then
            checkformissingcolumns2()
        End If
        If Not updatescomplete Then
            checkformissingcolumns()
        End If
        'load parameters
        profilesettings1 = getautosettings(profile)
        ' Settings are read only after the tables, default rows and column checks are in place.
        ' Each of the eight system variable sets is fetched for the same profile under its own
        ' "System1" to "System8" key.
        getuserstuff()
        getflags(profile)
        system1variables = getsettings(profile, "System1")
        system2variables = getsettings(profile, "System2")
        system3variables = getsettings(profile, "System3")
        system4variables = getsettings(profile, "System4")
        system5variables = getsettings(profile, "System5")
        system6variables = getsettings(profile, "System6")
        system7variables = getsettings(profile, "System7")
        system8variables = getsettings(profile, "System8")
        'universal table
        createuniversaltable()
        'set master buttons
        updatebuttontitles()
        'set aliases
        updatealiasnames()
        'set general variables display
        updateallstakes()
        'set record table
        setuprecord()
        ' The record tables are set up before displaydata, prepareraces and displayraces.
        setuprecord2()
        'set market data table
        displaydata()
        'start loading the markets
        prepareraces()
        displayraces()
        'reset progress bar
        ProgressBar1.Value = 0
        'combo to select one
        ComboBoxEx1.SelectedIndex = 0
        ' After the combo is forced to its first entry, PerformClick runs ButtonX23's Click
        ' handlers as if the user had clicked it.
        ButtonX23.PerformClick()
        'set betting day start
        setbettingdaystart()
        'work out which rows to save
        updaterec()
        'set the colours
        setcolours()
        'get the com variable set up
        setcom()
        'get the users id
        liveuserid = getuserid()
        'the live user is also registered, set true/false for not getting ums
        If prime2(serialid) Then
            If merlin(liveuserid) Then
                isregistered = True
            Else
                isregistered = False
            End If
        Else
            isregistered = False
        End If
        ' Called after isregistered is set, so the display reflects the result just worked out.
        regdisplay()
        setupinitiallinkdisplay()
        ' The button is only ever made visible here, never hidden, so when elevated returns False
        ' it keeps whatever visibility it already had.
        If mastermodule.elevated(email, userid) Then
            huntercheckbutton.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Every label, panel, button and status colour is first put into the stand-alone state, and
    ''' each one is then changed only for systems that are linked. A system counts as its own master
    ''' when its mastersystem text equals its own name. For example, system2variables.mastersystem =
    ''' "System1" makes master2l show "System1", switches container 2 to Panel2 and disables mp2.
    ''' With "System2", container 2 keeps Panel1 and mp2 stays enabled.
    ''' </summary>
    Sub setupinitiallinkdisplay()
        ' Each label shows the master system's name as stored, including its own name when the
        ' system is not linked.
        master1l.Text = system1variables.mastersystem
        master2l.Text = system2variables.mastersystem
        master3l.Text = system3variables.mastersystem
        master4l.Text = system4variables.mastersystem
        master5l.Text = system5variables.mastersystem
        master6l.Text = system6variables.mastersystem
        master7l.Text = system7variables.mastersystem
        master8l.Text = system8variables.mastersystem
        ' Every system shows its own panel (Panel1) first, and a linked system then shows its
        ' linked panel (Panel2) instead. Both panels are set, since under Mono a SplitContainer
        ' can have both collapsed.
        NonFlickerSplitContainer1.Panel1Collapsed = False
        NonFlickerSplitContainer2.Panel1Collapsed = False
        NonFlickerSplitContainer3.Panel1Collapsed = False
        NonFlickerSplitContainer4.Panel1Collapsed = False
        NonFlickerSplitContainer5.Panel1Collapsed = False
        NonFlickerSplitContainer6.Panel1Collapsed = False
        NonFlickerSplitContainer7.Panel1Collapsed = False
        NonFlickerSplitContainer8.Panel1Collapsed = False
        NonFlickerSplitContainer1.Panel2Collapsed = True
        NonFlickerSplitContainer2.Panel2Collapsed = True
        NonFlickerSplitContainer3.Panel2Collapsed = True
        NonFlickerSplitContainer4.Panel2Collapsed = True
        NonFlickerSplitContainer5.Panel2Collapsed = True
        NonFlickerSplitContainer6.Panel2Collapsed = True
        NonFlickerSplitContainer7.Panel2Collapsed = True
        NonFlickerSplitContainer8.Panel2Collapsed = True
        If system1variables.mastersystem <> "System1" Then
            NonFlickerSplitContainer1.Panel1Collapsed = True
            NonFlickerSplitContainer1.Panel2Collapsed = False
        End If
        If system2variables.mastersystem <> "System2" Then
            NonFlickerSplitContainer2.Panel1Collapsed = True
            NonFlickerSplitContainer2.Panel2Collapsed = False
        End If
        If system3variables.mastersystem <> "System3" Then
            NonFlickerSplitContainer3.Panel1Collapsed = True
            NonFlickerSplitContainer3.Panel2Collapsed = False
        End If
        If system4variables.mastersystem <> "System4" Then
            NonFlickerSplitContainer4.Panel1Collapsed = True
            NonFlickerSplitContainer4.Panel2Collapsed = False
        End If
        If system5variables.mastersystem <> "System5" Then
            NonFlickerSplitContainer5.Panel1Collapsed = True
            NonFlickerSplitContainer5.Panel2Collapsed = False
        End If
        If system6variables.mastersystem <> "System6" Then
            NonFlickerSplitContainer6.Panel1Collapsed = True
            NonFlickerSplitContainer6.Panel2Collapsed = False
        End If
        If system7variables.mastersystem <> "System7" Then
            NonFlickerSplitContainer7.Panel1Collapsed = True
            NonFlickerSplitContainer7.Panel2Collapsed = False
        End If
        If system8variables.mastersystem <> "System8" Then
            NonFlickerSplitContainer8.Panel1Collapsed = True
            NonFlickerSplitContainer8.Panel2Collapsed = False
        End If
        ' All eight mp buttons are enabled first, so the checks below only need to disable those
        ' of linked systems.
        mp1.Enabled = True
        mp2.Enabled = True
        mp3.Enabled = True
        mp4.Enabled = True
        mp5.Enabled = True
        mp6.Enabled = True
        mp7.Enabled = True
        mp8.Enabled = True
        If system1variables.mastersystem <> "System1" Then mp1.Enabled = False
        If system2variables.mastersystem <> "System2" Then mp2.Enabled = False
        If system3variables.mastersystem <> "System3" Then mp3.Enabled = False
        If system4variables.mastersystem <> "System4" Then mp4.Enabled = False
        If system5variables.mastersystem <> "System5" Then mp5.Enabled = False
        If system6variables.mastersystem <> "System6" Then mp6.Enabled = False
        If system7variables.mastersystem <> "System7" Then mp7.Enabled = False
        If system8variables.mastersystem <> "System8" Then mp8.Enabled = False
        ' Each status indicator starts with the value 0 and the flag True, whether its system is
        ' linked or not.
        updatestatuscolour(system1status, 0, True)
        updatestatuscolour(system2status, 0, True)
        updatestatuscolour(system3status, 0, True)
        updatestatuscolour(system4status, 0, True)
        updatestatuscolour(system5status, 0, True)
        updatestatuscolour(system6status, 0, True)
        updatestatuscolour(system7status, 0, True)
        updatestatuscolour(system8status, 0, True)
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and reports only through thereareresults. It first checks each
    ''' stored outstanding selection locally. Only if none gives an answer does it ask the exchange
    ''' picked by whichgruss for results and look at the returned rows.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        'check if there are outstanding results or loses
        thereareresults = False
        ' With con False nothing is checked and the flag stays False from the line above.
        If con = False Then
            Exit Sub
        End If
        Try
            Dim outstandingresultsandloses As New ArrayList
            ' Each entry in the returned list is one comma-separated selection, which is split
            ' into fields for the time and result check.
            outstandingresultsandloses = getoutstanding(outstandingresultsandloses, whichgruss)
            'now we have a string of outstanding results/loses, check what sort - V,C,L or result
            Dim selections() As String
            Dim l2 As Integer = 0
            For l2 = 0 To outstandingresultsandloses.Count - 1
                selections = Split(outstandingresultsandloses(l2), ",")
                'get the event time
                thereareresults = checkforresults.checktimeandresultbackground(selections)
                If thereareresults Then
                    Exit Sub
                End If
            Next
            Dim scancheck As New ArrayList
            ' whichgruss 0 asks the Betfair lookup and any other value asks the Betdaq lookup.
            ' With no outstanding selections scancheck stays empty, and the worker exits below
            ' with the flag False.
            If outstandingresultsandloses.Count > 0 Then
                If whichgruss = 0 Then
                    scancheck = getresultsbetfair(outstandingresultsandloses)
                Else
                    scancheck = getresultsbetdaq(outstandingresultsandloses)
                End If
            End If
            If scancheck.Count = 0 Then
                Exit Sub
            End If
            'check scancheck for v c l
            Dim l21 As Integer = 0
            For l21 = 0 To scancheck.Count - 1
                Dim selections1() As String = Split(scancheck(l21), ",")
                ' Only rows with more than four fields are examined; shorter rows are skipped. Any
                ' examined row sets the flag True and exits, whether field 8 is missing, "V", "C",
                ' "L" or anything else. For example, "a,b,c,d,e" has five fields, so it fires even
                ' without a field 8.
                If selections1.Length > 4 Then
                    ' OrElse keeps selections1(8) from being read when the row has fewer than nine
                    ' fields, so an index error cannot occur there.
                    If selections1.Length < 9 OrElse selections1(8) = "V" Then
                        thereareresults = True
                        Exit Sub
                    ElseIf selections1(8) = "C" Then
                        thereareresults = True
                        Exit Sub
                    ElseIf selections1(8) = "L" Then
                        thereareresults = True
                        Exit Sub
                    Else
                        thereareresults = True
                        Exit Sub
                    End If
                End If
            Next
        Catch ex As Exception
            ' A failure anywhere in the check is logged with its message and treated as no
            ' results.
            savelog("Error checking background results - " & ex.Message)
            thereareresults = False
        End Try
        ' Reached only when no examined row fired, so a full pass with nothing found reports
        ' False.
        thereareresults = False
    End Sub

End Class
