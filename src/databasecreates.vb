Imports System.Data.SQLite

''' <summary>
''' The settings read at start-up (profilesettings1 and the eight systems' staking variables), and
''' the folders, databases and tables that mainscreen_Load makes before it reads them. Every table
''' is created with IF NOT EXISTS, so the routines are safe on every start. On a new database the
''' column checks stop at checkformissingcolumns67, so each create string here already holds the
''' columns that the later ALTERs add to older databases.
''' </summary>
Module databasecreates

    Public profilesettings1 As New profilevariables

    Public system1variables As New stakingvar
    Public system2variables As New stakingvar
    Public system3variables As New stakingvar
    Public system4variables As New stakingvar
    Public system5variables As New stakingvar
    Public system6variables As New stakingvar
    Public system7variables As New stakingvar
    Public system8variables As New stakingvar

    ''' <summary>
    ''' The settings of System n, 1 to 8; Nothing for any other n.
    ''' </summary>
    Public Function systemvariables(n As Integer) As stakingvar
        If n < 1 Or n > 8 Then Return Nothing
        Return {system1variables, system2variables, system3variables, system4variables, system5variables, system6variables, system7variables, system8variables}(n - 1)
    End Function

    ''' <summary>
    ''' The bet log of history\data.db3, and the same table in history\dataarchive.db3. Rows are
    ''' found by BetRef. Date is text 'yyyy-MM-dd HH:mm:ss', compared as text. Odds and Stake are
    ''' REAL so that comparisons with quoted numbers are numeric.
    ''' </summary>
    Public createlogtable As String = "CREATE TABLE IF NOT EXISTS `log` (
    `Profile` TEXT,
    `Date` TEXT,
    `System` TEXT,
    `RaceDets` TEXT,
    `MarketID` TEXT,
    `Batch` TEXT,
    `BetRef` TEXT,
    `Type` TEXT,
    `Selection` TEXT,
    `Odds` REAL,
    `Stake` REAL,
    `Result` TEXT,
    `BetType` TEXT,
    `Notes` TEXT,
    `Notes2` TEXT,
    `Unix` INTEGER,
    `Gruss` INTEGER DEFAULT '0',
    `Mastersystem` TEXT,
    `Winners` INTEGER DEFAULT 0
    );"

    ''' <summary>
    ''' The second staking table, joined to Ustaking on profile2 and system2 by getsettings. It has
    ''' no profile or system column, or that join would become ambiguous.
    ''' </summary>
    Public createsettingstable2 As String = "CREATE TABLE IF NOT EXISTS `Ustaking2` (
    `profile2` TEXT DEFAULT 'Default',
    `system2` TEXT DEFAULT 'System1',
    `uniquev` TEXT DEFAULT 'Default-System1' PRIMARY KEY,

    `autodrifttickon` TEXT DEFAULT FALSE,
    `autodriftpercenton` TEXT DEFAULT FALSE,
    `autodrifttick` INTEGER DEFAULT 5,
    `autodriftpercent` INTEGER DEFAULT 5,
    `autosteamtickon` TEXT DEFAULT FALSE,
    `autosteampercenton` TEXT DEFAULT FALSE,
    `autosteamtick` INTEGER DEFAULT 5,
    `autosteampercent` INTEGER DEFAULT 5,
    `usteamon` TEXT DEFAULT FALSE,
    `usteamop` INTEGER DEFAULT 0,
    `usteam` INTEGER DEFAULT 5,
    `usteamticks` INTEGER DEFAULT 0,
    `autoglobalsteamon` TEXT DEFAULT FALSE,
    `autoglobalsteamop` INTEGER DEFAULT 0,
    `autoglobalsteam` INTEGER DEFAULT 5,
    `autoglobalsteamticks` INTEGER DEFAULT 0,
    `jsonsteamon` TEXT DEFAULT FALSE,
    `jsonsteamop` INTEGER DEFAULT 0,
    `jsonsteam` INTEGER DEFAULT 5,
    `jsonsteamticks` INTEGER DEFAULT 0,

    `multicheck100` TEXT DEFAULT FALSE,
    `multicheck101` TEXT DEFAULT FALSE,
    `multiselections1` INTEGER DEFAULT 0,
    `multiselections2` INTEGER DEFAULT 1,
    `multiselections1v` INTEGER DEFAULT 2,
    `multiselections2v` INTEGER DEFAULT 2,
    `consectargetc` TEXT DEFAULT FALSE,
    `consectargetv` INTEGER DEFAULT 5,
    `consecstopc` TEXT DEFAULT FALSE,
    `consecstopv` INTEGER DEFAULT 5,
    `day1` TEXT DEFAULT TRUE,
    `day2` TEXT DEFAULT TRUE,
    `day3` TEXT DEFAULT TRUE,
    `day4` TEXT DEFAULT TRUE,
    `day5` TEXT DEFAULT TRUE,
    `day6` TEXT DEFAULT TRUE,
    `day7` TEXT DEFAULT TRUE,
    `day1t` TEXT DEFAULT TRUE,
    `day2t` TEXT DEFAULT TRUE,
    `day3t` TEXT DEFAULT TRUE,
    `day4t` TEXT DEFAULT TRUE,
    `day5t` TEXT DEFAULT TRUE,
    `day6t` TEXT DEFAULT TRUE,
    `day7t` TEXT DEFAULT TRUE,
    `autousesearch` TEXT DEFAULT FALSE,
    `autosearch` TEXT DEFAULT None,
    `autocheckuser1` TEXT DEFAULT FALSE,
    `autocheckuser2` TEXT DEFAULT FALSE,
    `autochecktipster` TEXT DEFAULT FALSE,
    `autousetime` TEXT DEFAULT FALSE,
    `autotime1` INTEGER DEFAULT 0,
    `autotime2` INTEGER DEFAULT 23,
    `autousetime2` TEXT DEFAULT FALSE,
    `autotime3` INTEGER DEFAULT 0,
    `autotime4` INTEGER DEFAULT 23,
    `jsonusetime` TEXT DEFAULT FALSE,
    `jsontime1` INTEGER DEFAULT 0,
    `jsontime2` INTEGER DEFAULT 23,
    `jsonusetime2` TEXT DEFAULT FALSE,
    `jsontime3` INTEGER DEFAULT 0,
    `jsontime4` INTEGER DEFAULT 23,
    `winningbetstargetc` TEXT DEFAULT FALSE,
    `winningbetstargetv` INTEGER DEFAULT 2
    );"

    Public Sub createbetlogsfolderifnotexists()
        If Not IO.Directory.Exists(dblink & "\betlogs") Then IO.Directory.CreateDirectory(dblink & "\betlogs")
    End Sub

    Public Sub createdatabasefolderifnotexist()
        If Not IO.Directory.Exists(dblink & "\history") Then IO.Directory.CreateDirectory(dblink & "\history")
    End Sub

    Public Sub createdatabasefolderifnotexist2()
        If Not IO.Directory.Exists(dblink & "\settings") Then IO.Directory.CreateDirectory(dblink & "\settings")
    End Sub

    Public Sub createdatatableifnotexist()
        createtable("\history\data.db3", createlogtable)
    End Sub

    Public Sub createdatatablearchiveifnotexist()
        createtable("\history\dataarchive.db3", createlogtable)
    End Sub

    Public Sub createusertableifnotexist()
        createtable("\settings\usersettings.db3", createusertable)
    End Sub

    Public Sub createdatatableifnotexist3()
        createtable("\history\data.db3", createflagtable)
    End Sub

    Public Sub createdatatableifnotexist4()
        createtable("\settings\ustaking.db3", createsettingstable)
    End Sub

    Public Sub createdatatableifnotexist5()
        createtable("\settings\ustaking.db3", createsettingstable2)
    End Sub

    ''' <summary>
    ''' Runs one create string on a database file under dblink; SQLite makes the file if it is
    ''' missing. Errors are shown to the user, as for the hunter tables.
    ''' </summary>
    Private Sub createtable(file As String, sql As String)
        Dim conn As New SQLiteConnection("Data Source=" & dblink & file & ";Version=3;")
        Dim cmd As New SQLiteCommand(sql, conn)
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
    End Sub

End Module
