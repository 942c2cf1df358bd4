' Set-up shared by the tests: the program's databases in a folder of their
' own (made by the program's own start-up routines), and the web-service stand-ins
' (stubs/services/start.sh) serving a copy of their example data with the race cards these tests
' write for today.
Imports System.Data.SQLite
Imports Newtonsoft.Json.Linq

Friend Module ProgramSetup
    ' Under Mono a new control replaces the test runner's synchronization context with the Windows
    ' Forms one, which nothing pumps once the test returns: the runner's own awaits would then hang.
    Sub New()
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

    Private ReadOnly started As New Lazy(Of Boolean)(AddressOf StartServices)

    ''' <summary>The data folder the stand-ins serve to these tests.</summary>
    Public ReadOnly DataDir As String = Path.Combine(Path.GetTempPath(), "lantavan-tests-hunter-data")

    Private Function RepoDir() As String
        ' The tests' build folder lies inside the repository, unless LANTAVAN_REPO names it.
        Dim dir As String = If(Environment.GetEnvironmentVariable("LANTAVAN_REPO"), AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(dir, "stubs", "services", "start.sh"))
            dir = Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Return dir
    End Function

    Private Function StartServices() As Boolean
        Dim example As String = Path.Combine(RepoDir(), "stubs", "services", "data")
        For Each file As String In Directory.GetFiles(example, "*", SearchOption.AllDirectories)
            Dim target As String = Path.Combine(DataDir, file.Substring(example.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            IO.File.Copy(file, target, True)
        Next
        Dim info As New ProcessStartInfo("bash", Path.Combine(RepoDir(), "stubs", "services", "start.sh")) With {.UseShellExecute = False}
        info.EnvironmentVariables("LANTAVAN_STUB_DATA") = DataDir
        Using p = Process.Start(info)
            p.WaitForExit()
            Return p.ExitCode = 0
        End Using
    End Function

    ''' <summary>Starts the stand-ins (once), serving a copy of their example data.</summary>
    Public Sub StartStandIns()
        Assert.True(started.Value, "stubs/services/start.sh failed")
    End Sub

    ''' <summary>Starts the stand-ins (once) with the given race-card tables written as TABLE.json.</summary>
    Public Sub ServeRecords(tables As Dictionary(Of String, JArray))
        ' Started first: starting copies the example data over the folder.
        StartStandIns()
        Directory.CreateDirectory(Path.Combine(DataDir, "records"))
        For Each t In tables
            File.WriteAllText(Path.Combine(DataDir, "records", t.Key & ".json"), New JObject From {{"records", t.Value}}.ToString())
        Next
    End Sub

    ''' <summary>Today's date on UK clocks, as the hunter asks for it.</summary>
    Public Function UkNow() As Date
        Return TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")
    End Function

    ''' <summary>
    ''' A race-card record with every column of the given include list (text columns "x", the rest
    ''' 0), then the given values.
    ''' </summary>
    Public Function Card(includes As String, values As Object(,)) As JObject
        Dim textcolumns As String() = {"Horse", "Dog", "RaceMeet", "DateTime", "RaceDate", "Jockey", "Trainer", "Sex", "Form", "C", "Di", "CD", "BF", "RaceGround", "RaceName", "RaceGrade"}
        Dim record As New JObject
        For Each column As String In includes.Substring(includes.IndexOf("include=") + 8).Split(","c)
            record(column) = If(textcolumns.Contains(column), CType("x", JToken), CType(0, JToken))
        Next
        For i As Integer = 0 To values.GetUpperBound(0)
            record(CStr(values(i, 0))) = JToken.FromObject(values(i, 1))
        Next
        Return record
    End Function

    ''' <summary>
    ''' Points the program at a new empty folder and makes its databases there as its start-up
    ''' does (mainscreen.FormLoad.vb), and lets it past the licence check as a registered user.
    ''' </summary>
    Public Sub FreshProgramFolder()
        dblink = Path.Combine(Path.GetTempPath(), "lantavan-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dblink)
        createdatabasefolderifnotexist()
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
        createhuntertableifnotexist()
        createhunterscheduletableifnotexist()
        addhunterdefaultrowstart("Default1", "Default", "1")
        createhuntertableifnotexistdogs()
        createhunterscheduletableifnotexistdogs()
        addhunterdefaultrowstartdogs("Default1", "Default", "1")
        appvariables.isregistered = True
    End Sub

    ''' <summary>Runs one statement on settings\uhunter.db3 with named values.</summary>
    Public Sub HunterDb(sql As String, ParamArray values As Object())
        Using conn As New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")
            conn.Open()
            Using cmd As New SQLiteCommand(sql, conn)
                For i As Integer = 0 To values.Length - 1 Step 2
                    cmd.Parameters.AddWithValue(CStr(values(i)), values(i + 1))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Clicks a DotNetBar menu item (its PerformClick is the stand-in's own).</summary>
    Public Sub ClickItem(item As DevComponents.DotNetBar.BaseItem)
        GetType(DevComponents.DotNetBar.BaseItem).GetMethod("PerformClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(item, Nothing)
    End Sub

    ''' <summary>Gives the next window of the type, once shown, to the action (which closes it).</summary>
    Public Sub Answer(Of T As Form)(action As Action(Of T))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As T = Application.OpenForms.OfType(Of T).LastOrDefault(Function(f) f.Visible)
                If dialog Is Nothing Then Exit Sub
                timer.Dispose()
                action(dialog)
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Handles the next modal windows in turn as a user would: each is given to the next action
    ''' (which closes it), and its title is kept.
    ''' </summary>
    Public Function AnswerDialogs(ParamArray actions As Action(Of Form)()) As List(Of String)
        Dim titles As New List(Of String)
        Dim queue As New Queue(Of Action(Of Form))(actions)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal And f.Visible)
                If dialog Is Nothing OrElse queue.Count = 0 Then Exit Sub
                titles.Add(dialog.Text.Trim)
                queue.Dequeue()(dialog)
                If queue.Count = 0 Then timer.Dispose()
            End Sub
        timer.Start()
        Return titles
    End Function

    Public ReadOnly CloseIt As Action(Of Form) = Sub(f) f.Close()

    ''' <summary>Adds a lost bet of 2 at the given odds through Help ▸ Add Manual Bet.</summary>
    Public Sub AddLostBet(system As String, selection As String, odds As Double)
        Using form As New manualbet
            form.Show()
            form.systembox.SelectedItem = system
            form.selectionbox.Text = selection
            form.oddsbox.Value = odds
            form.stakebox.Value = 2
            form.resultbox.SelectedItem = "Lost"
            form.addbutton.PerformClick()
        End Using
    End Sub

    ''' <summary>Lets the form's queued events run until the condition holds or the time is up.</summary>
    Public Function PumpUntil(condition As Func(Of Boolean), seconds As Integer) As Boolean
        Dim until As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return True
    End Function
End Module
