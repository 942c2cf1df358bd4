Imports System.Data.SQLite
Module hunterdatabasework

    ''' <summary>
    ''' DDL for the profile table, keyed by uniquename. Each row holds ten numbered columns in each
    ''' of the groups f, c, o, s, t and v, plus five si and five ss columns. Inserts in this module
    ''' supply only uniquename, name and subname, so every other column takes the default written
    ''' here. For example, f1 starts TRUE while f2 to f10 start FALSE. Because of IF NOT EXISTS,
    ''' running this against an existing table changes nothing, so columns added here later will not
    ''' appear in an older file.
    ''' </summary>
    Public createhuntertable As String = "CREATE TABLE IF NOT EXISTS `hunter` (
    `uniquename`	VARCHAR DEFAULT 'Default1'	PRIMARY KEY,			
    `name`	VARCHAR DEFAULT 'Default',
    `subname`	VARCHAR DEFAULT '1',
    `f1` TEXT DEFAULT TRUE,
    `f2` TEXT DEFAULT FALSE,
    `f3` TEXT DEFAULT FALSE,
    `f4` TEXT DEFAULT FALSE,
    `f5` TEXT DEFAULT FALSE,
    `f6` TEXT DEFAULT FALSE,
    `f7` TEXT DEFAULT FALSE,
    `f8` TEXT DEFAULT FALSE,
    `f9` TEXT DEFAULT FALSE,
    `f10` TEXT DEFAULT FALSE,

	`c1` TEXT DEFAULT 'Racing Post Rating',
    `c2` TEXT DEFAULT 'Racing Post Rating',
    `c3` TEXT DEFAULT 'Racing Post Rating',
    `c4` TEXT DEFAULT 'Racing Post Rating',
    `c5` TEXT DEFAULT 'Racing Post Rating',
    `c6` TEXT DEFAULT 'Racing Post Rating',
    `c7` TEXT DEFAULT 'Racing Post Rating',    
    `c8` TEXT DEFAULT 'Racing Post Rating',
    `c9` TEXT DEFAULT 'Racing Post Rating',
    `c10` TEXT DEFAULT 'Racing Post Rating',

    `o1` TEXT DEFAULT '>',
    `o2` TEXT DEFAULT '>',
    `o3` TEXT DEFAULT '>',
    `o4` TEXT DEFAULT '>',
    `o5` TEXT DEFAULT '>',
    `o6` TEXT DEFAULT '>',
    `o7` TEXT DEFAULT '>',    
    `o8` TEXT DEFAULT '>',
    `o9` TEXT DEFAULT '>',
    `o10` TEXT DEFAULT '>',

    `s1` TEXT DEFAULT 'LIKE',
    `s2` TEXT DEFAULT 'LIKE',
    `s3` TEXT DEFAULT 'LIKE',
    `s4` TEXT DEFAULT 'LIKE',
    `s5` TEXT DEFAULT 'LIKE',
    `s6` TEXT DEFAULT 'LIKE',
    `s7` TEXT DEFAULT 'LIKE',    
    `s8` TEXT DEFAULT 'LIKE',
    `s9` TEXT DEFAULT 'LIKE',
    `s10` TEXT DEFAULT 'LIKE',

    `t1` TEXT DEFAULT 'TRUE',
    `t2` TEXT DEFAULT 'TRUE',
    `t3` TEXT DEFAULT 'TRUE',
    `t4` TEXT DEFAULT 'TRUE',
    `t5` TEXT DEFAULT 'TRUE',
    `t6` TEXT DEFAULT 'TRUE',
    `t7` TEXT DEFAULT 'TRUE',    
    `t8` TEXT DEFAULT 'TRUE',
    `t9` TEXT DEFAULT 'TRUE',
    `t10` TEXT DEFAULT 'TRUE',

    `v1` TEXT DEFAULT '',
    `v2` TEXT DEFAULT '',
    `v3` TEXT DEFAULT '',
    `v4` TEXT DEFAULT '',
    `v5` TEXT DEFAULT '',
    `v6` TEXT DEFAULT '',
    `v7` TEXT DEFAULT '',    
    `v8` TEXT DEFAULT '',
    `v9` TEXT DEFAULT '',
    `v10` TEXT DEFAULT '',

    `si1` INTEGER DEFAULT 0,
    `si2` INTEGER DEFAULT 0,
    `si3` INTEGER DEFAULT 0,
    `si4` INTEGER DEFAULT 0,
    `si5` INTEGER DEFAULT 0,

   `ss1` TEXT DEFAULT 'None',
   `ss2` TEXT DEFAULT 'None',
   `ss3` TEXT DEFAULT 'None',
   `ss4` TEXT DEFAULT 'None',
   `ss5` TEXT DEFAULT 'None'
   );	"

    ''' <summary>
    ''' DDL for the schedule table. The AUTOINCREMENT ID is what loadinitialschedules sorts on, so
    ''' the order it loads matches the order the rows were inserted.
    ''' </summary>
    Public createhunterschedule As String = "CREATE TABLE IF NOT EXISTS `schedule` (
    `ID` INTEGER PRIMARY KEY AUTOINCREMENT,		
    `Active` VARCHAR DEFAULT FALSE, 
    `Profile` VARCHAR DEFAULT 'Default',
    `_Group`	VARCHAR DEFAULT 'Default',
    `Hours` INTEGER DEFAULT 0,
    `Minutes` INTEGER DEFAULT 0,
    `System1` TEXT DEFAULT FALSE,
    `System2` TEXT DEFAULT FALSE,
    `System3` TEXT DEFAULT FALSE,
    `System4` TEXT DEFAULT FALSE,
    `System5` TEXT DEFAULT FALSE,
    `System6` TEXT DEFAULT FALSE,
    `System7` TEXT DEFAULT FALSE,
    `System8` TEXT DEFAULT FALSE
     );	"

    ''' <summary>
    ''' Runs create when a statement is passed and falls back to createhuntertable when create is
    ''' Nothing, so callers can reuse this method for other DDL against the same file.
    ''' </summary>
    Public Sub createhuntertableifnotexist(Optional create As String = Nothing)

        Dim conn As SQLiteConnection

        conn = New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")

        Dim stm As String = If(create, createhuntertable)

        Dim cmd As SQLiteCommand = New SQLiteCommand(stm, conn)

        Try
            conn.Open()

            cmd.ExecuteNonQuery()
            conn.Close()

        Catch ex As SQLiteException

            ' Only SQLiteException is caught and shown. Any other exception type propagates to the
            ' caller after Finally has closed the connection.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            conn.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Same flow as createhuntertableifnotexist, but always runs the schedule DDL.
    ''' </summary>
    Public Sub createhunterscheduletableifnotexist()

        Dim conn As SQLiteConnection

        conn = New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")

        Dim stm As String = createhunterschedule

        Dim cmd As SQLiteCommand = New SQLiteCommand(stm, conn)

        Try
            conn.Open()

            cmd.ExecuteNonQuery()
            conn.Close()

        Catch ex As SQLiteException

            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            conn.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Seeds a first row only when the table is empty. With 0 rows the insert runs; with 3 rows
    ''' nothing is written. The table name is concatenated into the SQL text because identifiers
    ''' cannot be bound as parameters.
    ''' </summary>
    Public Sub addhunterdefaultrowstart(ByVal uniquename As String, ByVal name As String, ByVal subname As String, Optional table As String = "hunter")
        Dim conn As SQLiteConnection
        conn = New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")
        Dim count As Integer = 0
        Dim cmd As SQLiteCommand
        Dim stm As String = "Select COUNT(*)" & " " & "As count" & " " & "FROM " & table
        cmd = New SQLiteCommand(stm, conn)
        Try
            conn.Open()
            ' If the COUNT query fails, count stays 0 after the message box, so the insert below
            ' is still attempted.
            count = Convert.ToInt32(cmd.ExecuteScalar())
            conn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try

        If count = 0 Then

            ' OR IGNORE means a clashing uniquename is skipped without an error being raised.
            Dim stmi As String = "INSERT OR IGNORE INTO " & table & " (uniquename,name,subname) VALUES (@uniquename,@name,@subname)"
            ' Reuses the same connection object, which was closed above and is reopened for the
            ' insert.
            Dim cmdi As SQLiteCommand = New SQLiteCommand(stmi, conn)
            cmdi.Parameters.AddWithValue("@uniquename", uniquename)
            cmdi.Parameters.AddWithValue("@name", name)
            cmdi.Parameters.AddWithValue("@subname", subname)
            Try
                conn.Open()
                cmdi.ExecuteNonQuery()
                conn.Close()


            Catch ex As SQLiteException

                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally

                conn.Close()

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Unlike addhunterdefaultrowstart, this always targets the hunter table and never checks the
    ''' row count. If the uniquename already exists, the existing row is left untouched.
    ''' </summary>
    Public Sub addhunterdefaultrow(ByVal uniquename As String, ByVal name As String, ByVal subname As String)

        Dim conn As SQLiteConnection

        conn = New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")

        Dim stm As String = "INSERT OR IGNORE INTO hunter (uniquename,name,subname) VALUES (@uniquename,@name,@subname)"

        Dim cmd As SQLiteCommand = New SQLiteCommand(stm, conn)
        cmd.Parameters.AddWithValue("@uniquename", uniquename)
        cmd.Parameters.AddWithValue("@name", name)
        cmd.Parameters.AddWithValue("@subname", subname)

        Try
            conn.Open()

            cmd.ExecuteNonQuery()
            conn.Close()

        Catch ex As SQLiteException

            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            conn.Close()

        End Try

    End Sub

    ''' <summary>
    ''' A plain INSERT, so a duplicate uniquename violates the primary key. That raises
    ''' SQLiteException, which is logged, and the function returns False. All columns not named here
    ''' take their DDL defaults.
    ''' </summary>
    Public Function addhunter(ByVal uniquename As String, ByVal name As String, ByVal subname As String, Optional table As String = "hunter") As Boolean

        Dim returner As Boolean = True
        Dim conn As SQLiteConnection

        conn = New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")

        Dim stm As String = "INSERT INTO " & table & " (uniquename,name,subname) values(@uniquename,@name,@subname)"

        Dim cmd As SQLiteCommand = New SQLiteCommand(stm, conn)
        cmd.Parameters.AddWithValue("@uniquename", uniquename)
        cmd.Parameters.AddWithValue("@name", name)
        cmd.Parameters.AddWithValue("@subname", subname)

        Try
            conn.Open()
            cmd.ExecuteNonQuery()

            ' Logs the statement text with its @ placeholders, not the bound values.
            savelog("New Row added to hunter database - " & stm)

        Catch ex As SQLiteException
            returner = False
            savelog("Add Row Error - ErrorCode = " & ex.ErrorCode & " - Message = " & ex.Message & " - Inner Exception = " & ex.Message & " - Query - " & stm)
        Finally
            conn.Close()
        End Try

        conn.Close()

        Return returner

    End Function

    ''' <summary>
    ''' Moves a row to newuniquename and writes newname into the subname column; the name column is
    ''' not changed. If no row matches uniquename, nothing is updated and the result is still True.
    ''' If newuniquename is already taken, the primary key fails and the result is False.
    ''' </summary>
    Public Function renamehunter(ByVal uniquename As String, ByVal name As String, subname As String, newuniquename As String, newname As String, Optional table As String = "hunter") As Boolean

        Dim returner As Boolean = True
        Dim conn As SQLiteConnection

        conn = New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")

        Dim stm As String = "UPDATE " & table & " SET uniquename =@newuniquename, subname=@newname WHERE uniquename =@uniquename"

        Dim cmd As SQLiteCommand = New SQLiteCommand(stm, conn)
        cmd.Parameters.AddWithValue("@newuniquename", newuniquename)
        cmd.Parameters.AddWithValue("@newname", newname)
        cmd.Parameters.AddWithValue("@uniquename", uniquename)

        Try
            conn.Open()
            cmd.ExecuteNonQuery()


            savelog("New Row added to hunter database - " & stm)

        Catch ex As SQLiteException
            returner = False
            savelog("Add Row Error - ErrorCode = " & ex.ErrorCode & " - Message = " & ex.Message & " - Inner Exception = " & ex.Message & " - Query - " & stm)

        Finally
            conn.Close()
        End Try

        conn.Close()

        Return returner

    End Function

    ''' <summary>
    ''' Deletes the row whose uniquename matches. The affected-row count is not checked, so a
    ''' missing row still returns True.
    ''' </summary>
    Public Function deletehunter(ByVal uniquename As String, Optional table As String = "hunter") As Boolean

        Dim returner As Boolean = True
        Dim conn As SQLiteConnection

        conn = New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")

        Dim stm As String = "delete from " & table & " where uniquename = @uniquename"

        Dim cmd As SQLiteCommand = New SQLiteCommand(stm, conn)
        cmd.Parameters.AddWithValue("@uniquename", uniquename)

        Try
            conn.Open()
            cmd.ExecuteNonQuery()

            savelog("Bet Deleted from database - query = " & stm)

        Catch ex As SQLiteException

            returner = False

            savelog("Delete Row Error - ErrorCode = " & ex.ErrorCode & " - Message = " & ex.Message & " - Inner Exception = " & ex.Message & " - Query - " & stm)

        Finally

            conn.Close()

        End Try

        conn.Close()

        Return returner

    End Function
    ''' <summary>
    ''' Removes every row whose name column equals group. With rows (A,g1), (B,g1) and (C,g2),
    ''' deletegroup("g1") removes A and B and keeps C.
    ''' </summary>
    Public Function deletegroup(ByVal group As String, Optional table As String = "hunter") As Boolean

        Dim returner As Boolean = True
        Dim conn As SQLiteConnection

        conn = New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")

        Dim stm As String = "delete from " & table & " where name = @group"

        Dim cmd As SQLiteCommand = New SQLiteCommand(stm, conn)
        cmd.Parameters.AddWithValue("@group", group)

        Try
            conn.Open()
            cmd.ExecuteNonQuery()

            savelog("Group Deleted from database - query = " & stm)

        Catch ex As SQLiteException

            returner = False

            savelog("Delete Row Error - ErrorCode = " & ex.ErrorCode & " - Message = " & ex.Message & " - Inner Exception = " & ex.Message & " - Query - " & stm)

        Finally

            conn.Close()

        End Try

        conn.Close()

        Return returner

    End Function

    ''' <summary>
    ''' Fills a DataTable with all rows of the table, ordered by ID. When schedules is Nothing, the
    ''' module-level scheduletable is filled instead.
    ''' </summary>
    Public Sub loadinitialschedules(Optional table As String = "schedule", Optional schedules As DataTable = Nothing)

        Dim conn As SQLiteConnection

        conn = New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")

        Dim stm As String = "SELECT * FROM " & table & " "
        stm = stm + "ORDER by ID ASC"
        Dim cmd As SQLiteCommand = New SQLiteCommand(stm, conn)
        Dim da As SQLiteDataAdapter = New SQLiteDataAdapter
        If schedules Is Nothing Then schedules = scheduletable
        ' Clearing before the query means the table afterwards holds only the current rows. If the
        ' query fails, the table is left empty rather than stale.
        schedules.Clear()
        Try
            conn.Open()
            ' The SELECT is executed here and its result is discarded; Fill below runs the same
            ' command again to read the rows.
            cmd.ExecuteNonQuery()

            da.SelectCommand = cmd

            ' Fill appends the rows and, if the DataTable has no columns yet, creates them from
            ' the result's schema.
            da.Fill(schedules)

        Catch ex As SQLiteException

            ' Shows the full exception text, including the stack trace, rather than just the
            ' message.
            MessageBox.Show(ex.ToString)

        Finally

            conn.Close()

        End Try

    End Sub
End Module
