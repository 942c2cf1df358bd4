' The main screen's start-up (mainscreen_Load, mainscreen.FormLoad.vb) on a fresh folder: it makes the five
' databases with their tables (databasecreates and its siblings), seeds the Default profile and reads
' the settings back into profilesettings1 and the eight systems' variables.
Imports System.Data.SQLite

Public Class StartupDatabaseTests

    ''' <summary>
    ''' Runs once, before either test builds a form, so the setting already holds when mainscreen is
    ''' constructed in both tests.
    ''' </summary>
    Shared Sub New()
        ' The runner keeps its own synchronization context (see ProgramSetup).
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

    ''' <summary>
    ''' Lists every table in the SQLite file, lower-cased so the checks ignore the case used at
    ''' creation; the table made as "Uuser" in the second test would compare as "uuser".
    ''' </summary>
    Private Shared Function Tables(file As String) As List(Of String)
        Dim names As New List(Of String)
        Using conn As New SQLiteConnection("Data Source=" & file & ";Version=3;")
            conn.Open()
            Using read = New SQLiteCommand("SELECT name FROM sqlite_master WHERE type='table';", conn).ExecuteReader()
                While read.Read()
                    names.Add(read.GetString(0).ToLower)
                End While
            End Using
        End Using
        Return names
    End Function

    Private Shared Function Columns(file As String, table As String) As List(Of String)
        Dim names As New List(Of String)
        Using conn As New SQLiteConnection("Data Source=" & file & ";Version=3;")
            conn.Open()
            Dim cmd As New SQLiteCommand("SELECT name FROM pragma_table_info(@table);", conn)
            cmd.Parameters.AddWithValue("@table", table)
            Using read = cmd.ExecuteReader()
                While read.Read()
                    names.Add(read.GetString(0))
                End While
            End Using
        End Using
        Return names
    End Function

    <Fact>
    Public Sub MainScreenStartUpMakesTheFiveDatabasesAndReadsTheSettingsBack()
        ' A fresh GUID ("N" gives 32 hex digits without dashes) makes the folder empty on every
        ' run, so start-up finds no databases and must create them all.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "lantavan-startup-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' Set before the form is created, so the form's start-up builds its paths under the
        ' temporary folder.
        databasestrings.dblink = folder
        Dim screen As New mainscreen
        Try
            screen.Show()
            ' Lets pending window messages run after Show raises Load, before anything is checked.
            Application.DoEvents()

            Assert.True(Directory.Exists(Path.Combine(folder, "betlogs")))
            Dim data = Path.Combine(folder, "history", "data.db3")
            Dim archive = Path.Combine(folder, "history", "dataarchive.db3")
            Dim staking = Path.Combine(folder, "settings", "ustaking.db3")
            Dim user = Path.Combine(folder, "settings", "usersettings.db3")
            Dim hunter = Path.Combine(folder, "settings", "uhunter.db3")
            ' Superset passes when the file holds at least these tables; extra tables do not fail
            ' the check.
            Assert.Superset(New HashSet(Of String)({"log", "uflags"}), New HashSet(Of String)(Tables(data)))
            Assert.Contains("log", Tables(archive))
            Assert.Superset(New HashSet(Of String)({"usettings", "ustaking", "ustaking2"}), New HashSet(Of String)(Tables(staking)))
            Assert.Contains("uuser", Tables(user))
            Assert.Superset(New HashSet(Of String)({"hunter", "schedule"}), New HashSet(Of String)(Tables(hunter)))
            ' The log tables already hold the columns the later checks add to older databases.
            For Each file In {data, archive}
                Assert.Superset(New HashSet(Of String)({"Gruss", "Mastersystem", "Winners"}), New HashSet(Of String)(Columns(file, "log")))
            Next

            ' Read back from usettings, Ustaking and Ustaking2: these are the tables' defaults, not
            ' the classes' (port, selectedplan, bettimervalue and day1 start as Nothing, 0 or False).
            Assert.Equal("8000", profilesettings1.port)
            ' Each check reads a different system's variables, so one assertion per table default
            ' covers several of the eight systems.
            Assert.Equal("Level/Perc.", system1variables.selectedplan)
            Assert.Equal("System8", system8variables.mastersystem)
            Assert.Equal(600, system5variables.bettimervalue)
            Assert.True(system3variables.day1)
            Assert.Equal(23, system2variables.jsontime2)
        Finally
            ' Dispose, not Close: closing asks whether to shut the program down.
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OldestColumnChecksBringOldTablesUpToTheirCreateStrings()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "lantavan-oldcolumns-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "history"))
        Directory.CreateDirectory(Path.Combine(folder, "settings"))
        databasestrings.dblink = folder
        Dim data = Path.Combine(folder, "history", "data.db3")
        Dim user = Path.Combine(folder, "settings", "usersettings.db3")
        Using conn As New SQLiteConnection("Data Source=" & data & ";Version=3;")
            conn.Open()
            ' An old-shape log with only three columns and one existing row, so the checks must
            ' add columns to a table that already holds data.
            Call New SQLiteCommand("CREATE TABLE log (Profile TEXT, Date TEXT, BetRef TEXT); INSERT INTO log VALUES ('Default', '2024-01-01 10:00:00', 'B1');", conn).ExecuteNonQuery()
        End Using
        Using conn As New SQLiteConnection("Data Source=" & user & ";Version=3;")
            conn.Open()
            Call New SQLiteCommand("CREATE TABLE Uuser (profile TEXT PRIMARY KEY); INSERT INTO Uuser VALUES ('Default');", conn).ExecuteNonQuery()
        End Using

        ' Called directly, without opening the main screen.
        checkformissingcolumns3()
        checkformissingcolumns()

        ' 19 columns means the checks added 16 to the three created above.
        Assert.Equal(19, Columns(data, "log").Count)
        ' The four missing columns are appended after profile, in this order.
        Assert.Equal({"profile", "email", "userid", "serialid", "lastrefresh"}, Columns(user, "Uuser").ToArray())
        Using conn As New SQLiteConnection("Data Source=" & data & ";Version=3;")
            conn.Open()
            ' The row written before the upgrade reads Winners as 0, filled from the added
            ' column's default; SQLite returns integers as Int64, hence 0L.
            Assert.Equal(0L, New SQLiteCommand("SELECT Winners FROM log WHERE BetRef='B1';", conn).ExecuteScalar())
        End Using
    End Sub

End Class
