Imports System.Data.SQLite

Partial Module databaseupdates
    ''' <summary>
    ''' Adds the two streak target and two streak stop columns to Ustaking2 as one batch. The batch
    ''' is guarded by probing only its first column, consectargetc.
    ''' </summary>
    Public Sub checkformissingcolumns51()
        'ustaking
        Dim connection As SQLiteConnection
        ' If no file exists at this path, System.Data.SQLite creates an empty database by default.
        ' The probe then counts 0, and the ALTER statements fail with a missing-table error that
        ' is shown to the user.
        connection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcolexist As String
        sqlcolexist = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking2') WHERE name='consectargetc';"
        Dim commandcolexist As SQLiteCommand
        ' The probe command is bound to the same connection object that the ALTER commands reuse
        ' later. The connection is closed after the probe and opened again for the ALTERs, which
        ' SQLiteConnection allows.
        commandcolexist = New SQLiteCommand(sqlcolexist, connection)
        Dim colexists As Integer
        ' Stays 0 when the probe throws, which sends control into the ALTER branch. Adding a
        ' column that already exists then fails with a duplicate column error shown to the user.
        colexists = 0
        Try
            ' If Open itself raises an SQLiteException, control goes straight to the same Catch,
            ' and the count is never read.
            connection.Open()
            ' COUNT(*) always returns exactly one row, so ExecuteScalar has a value to convert
            ' here.
            colexists = Convert.ToInt32(commandcolexist.ExecuteScalar())
            connection.Close()
        Catch ex As SQLiteException
            ' Only SQLiteException is caught, so any other exception propagates to the caller.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Finally also closes the connection on the error path. Close on an already closed
            ' connection does nothing.
            connection.Close()
        End Try
        ' Column names within one table are unique, so an exact name match gives a count of 0 or
        ' 1. Any value above zero is taken to mean the whole batch is already applied.
        If (colexists > 0) Then

            ' When the column is found, the schema is left untouched and False is written to the
            ' shared updatescomplete flag. The ALTER branch below never assigns that flag on
            ' either success or failure.
            updatescomplete = False
        Else

            ' Four separate statements are needed because an SQLite ALTER TABLE adds only one
            ' column per statement.
            Dim sql As String
            Dim sql2 As String
            Dim sql3 As String
            Dim sql4 As String

            ' The probed column must stay the first statement. Once it succeeds, every later run
            ' skips this whole batch, even if a following ALTER failed.
            sql = " ALTER TABLE Ustaking2 ADD COLUMN `consectargetc` TEXT DEFAULT FALSE;"
            ' The two value columns are INTEGER with default 5, so existing rows read 5 for
            ' consectargetv and consecstopv. Their paired TEXT switch columns get the FALSE
            ' default.
            sql2 = " ALTER TABLE Ustaking2 ADD COLUMN `consectargetv` INTEGER DEFAULT 5;"
            sql3 = " ALTER TABLE Ustaking2 ADD COLUMN `consecstopc` TEXT DEFAULT FALSE;"
            sql4 = " ALTER TABLE Ustaking2 ADD COLUMN `consecstopv` INTEGER DEFAULT 5;"

            Dim command As SQLiteCommand
            command = New SQLiteCommand(sql, connection)
            Dim command2 As SQLiteCommand
            command2 = New SQLiteCommand(sql2, connection)
            Dim command3 As SQLiteCommand
            command3 = New SQLiteCommand(sql3, connection)
            Dim command4 As SQLiteCommand
            command4 = New SQLiteCommand(sql4, connection)
            Try
                ' This reopens the connection that was closed after the probe. If this Open throws
                ' an SQLiteException, none of the four columns are added and the error dialog is
                ' shown.
                connection.Open()
                ' There is no transaction, so each statement commits on its own. If one throws,
                ' the columns added before it remain and the rest are not attempted. SQLite
                ' appends the new columns in this order.
                command.ExecuteNonQuery()
                command2.ExecuteNonQuery()
                command3.ExecuteNonQuery()
                command4.ExecuteNonQuery()
                ' Reaching this Close means all four ALTERs succeeded. The Finally below then
                ' closes the connection again, which has no effect.
                connection.Close()

            Catch ex As SQLiteException
                ' The error is reported only through this dialog. The Sub has no return value and
                ' sets no flag on this path, so the caller carries on once the user dismisses it.
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                connection.Close()
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Adds day1 to day7 to Ustaking2, guarded by day1 alone.
    ''' </summary>
    Public Sub checkformissingcolumns52()
        'ustaking
        Dim connection As SQLiteConnection
        ' The path is built by plain concatenation, so dblink must be the folder that holds the
        ' settings subfolder containing ustaking.db3.
        connection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcolexist As String
        ' Only day1 is probed. For example, a run that added day1 to day3 and then failed on day4
        ' leaves a count of 1 here, so later runs never retry day4 to day7.
        sqlcolexist = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking2') WHERE name='day1';"
        Dim commandcolexist As SQLiteCommand
        commandcolexist = New SQLiteCommand(sqlcolexist, connection)
        Dim colexists As Integer
        colexists = 0
        Try
            connection.Open()
            ' ExecuteScalar returns the COUNT as a 64-bit integer, and Convert.ToInt32 narrows it.
            ' A count of 0 or 1 always fits.
            colexists = Convert.ToInt32(commandcolexist.ExecuteScalar())
            connection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        If (colexists > 0) Then

            ' As in check 51, a present column only writes False to updatescomplete and returns
            ' without opening the connection again.
            updatescomplete = False
        Else

            ' Seven statements are needed, one per column. They run from day1 to day7, so day1,
            ' the probed column, is always the first of the batch to exist.
            Dim sql As String
            Dim sql2 As String
            Dim sql3 As String
            Dim sql4 As String
            Dim sql5 As String
            Dim sql6 As String
            Dim sql7 As String

            ' ALTER ADD COLUMN with a constant default gives every existing row that value, so all
            ' seven switches read TRUE for rows already stored.
            sql = " ALTER TABLE Ustaking2 ADD COLUMN `day1` TEXT DEFAULT TRUE;"
            sql2 = " ALTER TABLE Ustaking2 ADD COLUMN `day2` TEXT DEFAULT TRUE;"
            sql3 = " ALTER TABLE Ustaking2 ADD COLUMN `day3` TEXT DEFAULT TRUE;"
            sql4 = " ALTER TABLE Ustaking2 ADD COLUMN `day4` TEXT DEFAULT TRUE;"
            sql5 = " ALTER TABLE Ustaking2 ADD COLUMN `day5` TEXT DEFAULT TRUE;"
            sql6 = " ALTER TABLE Ustaking2 ADD COLUMN `day6` TEXT DEFAULT TRUE;"
            sql7 = " ALTER TABLE Ustaking2 ADD COLUMN `day7` TEXT DEFAULT TRUE;"

            Dim command As SQLiteCommand
            ' Every command is created before the connection is opened. Creating a command does
            ' not touch the database, so nothing runs until ExecuteNonQuery.
            command = New SQLiteCommand(sql, connection)
            Dim command2 As SQLiteCommand
            command2 = New SQLiteCommand(sql2, connection)
            Dim command3 As SQLiteCommand
            command3 = New SQLiteCommand(sql3, connection)
            Dim command4 As SQLiteCommand
            command4 = New SQLiteCommand(sql4, connection)
            Dim command5 As SQLiteCommand
            command5 = New SQLiteCommand(sql5, connection)
            Dim command6 As SQLiteCommand
            command6 = New SQLiteCommand(sql6, connection)
            Dim command7 As SQLiteCommand
            command7 = New SQLiteCommand(sql7, connection)

            Try
                ' If this Open fails, all seven columns stay missing, and the next run's probe
                ' returns 0 and tries the whole batch again.
                connection.Open()
                command.ExecuteNonQuery()
                command2.ExecuteNonQuery()
                command3.ExecuteNonQuery()
                command4.ExecuteNonQuery()
                command5.ExecuteNonQuery()
                command6.ExecuteNonQuery()
                ' When execution reaches the Close after this line, all seven day columns exist
                ' with the TRUE default.
                command7.ExecuteNonQuery()
                connection.Close()

            Catch ex As SQLiteException
                ' Each ALTER commits on its own, so the columns added before the failing statement
                ' remain after this dialog.
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                connection.Close()
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Same pattern as checkformissingcolumns52 for day1t to day7t, guarded by day1t alone.
    ''' </summary>
    Public Sub checkformissingcolumns53()
        'ustaking
        Dim connection As SQLiteConnection
        connection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcolexist As String
        ' day1t is probed on its own, separately from day1. This batch is applied whenever day1t
        ' is missing, whether or not check 52 has already run.
        sqlcolexist = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking2') WHERE name='day1t';"
        Dim commandcolexist As SQLiteCommand
        commandcolexist = New SQLiteCommand(sqlcolexist, connection)
        Dim colexists As Integer
        colexists = 0
        Try
            ' The probe uses the same open, read, close sequence as check 52, and its error dialog
            ' leaves colexists at 0.
            connection.Open()
            colexists = Convert.ToInt32(commandcolexist.ExecuteScalar())
            connection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        If (colexists > 0) Then

            updatescomplete = False
        Else

            Dim sql As String
            Dim sql2 As String
            Dim sql3 As String
            Dim sql4 As String
            Dim sql5 As String
            Dim sql6 As String
            Dim sql7 As String

            ' These columns repeat the day1 to day7 layout with the same TRUE default, so every
            ' existing row gets all seven set to that default.
            sql = " ALTER TABLE Ustaking2 ADD COLUMN `day1t` TEXT DEFAULT TRUE;"
            sql2 = " ALTER TABLE Ustaking2 ADD COLUMN `day2t` TEXT DEFAULT TRUE;"
            sql3 = " ALTER TABLE Ustaking2 ADD COLUMN `day3t` TEXT DEFAULT TRUE;"
            sql4 = " ALTER TABLE Ustaking2 ADD COLUMN `day4t` TEXT DEFAULT TRUE;"
            sql5 = " ALTER TABLE Ustaking2 ADD COLUMN `day5t` TEXT DEFAULT TRUE;"
            sql6 = " ALTER TABLE Ustaking2 ADD COLUMN `day6t` TEXT DEFAULT TRUE;"
            sql7 = " ALTER TABLE Ustaking2 ADD COLUMN `day7t` TEXT DEFAULT TRUE;"

            Dim command As SQLiteCommand
            command = New SQLiteCommand(sql, connection)
            Dim command2 As SQLiteCommand
            command2 = New SQLiteCommand(sql2, connection)
            Dim command3 As SQLiteCommand
            command3 = New SQLiteCommand(sql3, connection)
            Dim command4 As SQLiteCommand
            command4 = New SQLiteCommand(sql4, connection)
            Dim command5 As SQLiteCommand
            command5 = New SQLiteCommand(sql5, connection)
            Dim command6 As SQLiteCommand
            command6 = New SQLiteCommand(sql6, connection)
            Dim command7 As SQLiteCommand
            command7 = New SQLiteCommand(sql7, connection)

            Try
                connection.Open()
                ' day1t is executed first, so once it succeeds this check treats the batch as
                ' done, even if a later day column fails.
                command.ExecuteNonQuery()
                command2.ExecuteNonQuery()
                command3.ExecuteNonQuery()
                command4.ExecuteNonQuery()
                command5.ExecuteNonQuery()
                command6.ExecuteNonQuery()
                command7.ExecuteNonQuery()
                connection.Close()

            Catch ex As SQLiteException
                ' A failure here shows the SQLite message, and the columns added before the
                ' failing statement stay in the table.
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                connection.Close()
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Targets Ustaking, not Ustaking2. The probe and the ALTER must name the same table, or the
    ''' count will not reflect the column being added.
    ''' </summary>
    Public Sub checkformissingcolumns54()
        'ustaking
        Dim connection As SQLiteConnection
        connection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcolexist As String
        ' If the Ustaking table is missing, the probe also returns 0, which leads to the ALTER and
        ' a missing-table error dialog.
        sqlcolexist = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='seriesstopdo';"
        Dim commandcolexist As SQLiteCommand
        commandcolexist = New SQLiteCommand(sqlcolexist, connection)
        Dim colexists As Integer
        colexists = 0
        Try
            connection.Open()
            colexists = Convert.ToInt32(commandcolexist.ExecuteScalar())
            connection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        If (colexists > 0) Then

            ' From this check onward, an already present column sets the flag True rather than
            ' False.
            updatescomplete = True
        Else

            Dim sql As String

            ' With a single column there is no ordering concern. If this ALTER fails, the column
            ' stays absent, and the next run's probe returns 0 and retries it.
            sql = " ALTER TABLE Ustaking ADD COLUMN `seriesstopdo` TEXT DEFAULT FALSE;"

            Dim command As SQLiteCommand
            command = New SQLiteCommand(sql, connection)

            Try
                connection.Open()
                ' This one statement commits as soon as it succeeds, and no other change in this
                ' check depends on it.
                command.ExecuteNonQuery()
                connection.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                connection.Close()
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Adds autousesearch and autosearch to Ustaking2. Only autousesearch is probed, so it must be
    ''' added first.
    ''' </summary>
    Public Sub checkformissingcolumns55()
        'ustaking
        Dim connection As SQLiteConnection
        connection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcolexist As String
        ' autousesearch is the only column probed for this pair. Whether autosearch exists is
        ' inferred from it and never checked.
        sqlcolexist = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking2') WHERE name='autousesearch';"
        Dim commandcolexist As SQLiteCommand
        commandcolexist = New SQLiteCommand(sqlcolexist, connection)
        Dim colexists As Integer
        colexists = 0
        Try
            connection.Open()
            colexists = Convert.ToInt32(commandcolexist.ExecuteScalar())
            connection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        If (colexists > 0) Then

            ' For this check, a present column writes True to updatescomplete, in line with check
            ' 54.
            updatescomplete = True
        Else

            Dim sql As String
            Dim sql2 As String

            sql = " ALTER TABLE Ustaking2 ADD COLUMN `autousesearch` TEXT DEFAULT FALSE;"
            ' The DEFAULT clause is passed to SQLite exactly as written. Existing rows read back
            ' whatever default SQLite records for autosearch.
            sql2 = " ALTER TABLE Ustaking2 ADD COLUMN `autosearch` TEXT DEFAULT None;"

            Dim command As SQLiteCommand
            command = New SQLiteCommand(sql, connection)
            Dim command2 As SQLiteCommand
            command2 = New SQLiteCommand(sql2, connection)

            Try
                connection.Open()
                ' If this first ALTER throws, autosearch is not attempted and both columns stay
                ' missing, so the next run retries the whole pair.
                command.ExecuteNonQuery()
                command2.ExecuteNonQuery()
                connection.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                connection.Close()
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Adds autocheckuser1, autocheckuser2 and autochecktipster to Ustaking2, guarded by
    ''' autocheckuser1.
    ''' </summary>
    Public Sub checkformissingcolumns56()
        'ustaking
        Dim connection As SQLiteConnection
        connection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcolexist As String
        ' autocheckuser1 stands in for all three columns, and it is added first so the probe
        ' agrees with a batch that has at least started.
        sqlcolexist = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking2') WHERE name='autocheckuser1';"
        Dim commandcolexist As SQLiteCommand
        commandcolexist = New SQLiteCommand(sqlcolexist, connection)
        Dim colexists As Integer
        colexists = 0
        Try
            connection.Open()
            colexists = Convert.ToInt32(commandcolexist.ExecuteScalar())
            connection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        If (colexists > 0) Then

            updatescomplete = True
        Else

            Dim sql As String
            Dim sql2 As String
            Dim sql3 As String


            ' All three are TEXT columns defaulting to FALSE, so every existing row starts with
            ' the same FALSE value in each of them.
            sql = " ALTER TABLE Ustaking2 ADD COLUMN `autocheckuser1` TEXT DEFAULT FALSE;"
            sql2 = " ALTER TABLE Ustaking2 ADD COLUMN `autocheckuser2` TEXT DEFAULT FALSE;"
            sql3 = " ALTER TABLE Ustaking2 ADD COLUMN `autochecktipster` TEXT DEFAULT FALSE;"


            Dim command As SQLiteCommand
            command = New SQLiteCommand(sql, connection)
            Dim command2 As SQLiteCommand
            command2 = New SQLiteCommand(sql2, connection)
            Dim command3 As SQLiteCommand
            command3 = New SQLiteCommand(sql3, connection)


            Try
                connection.Open()
                command.ExecuteNonQuery()
                command2.ExecuteNonQuery()
                ' If autocheckuser2 fails, autocheckuser1 is already committed. Later runs then
                ' see a count of 1, and autochecktipster is never attempted by this check.
                command3.ExecuteNonQuery()

                connection.Close()

            Catch ex As SQLiteException
                ' The message comes from the SQLiteException raised by whichever statement failed,
                ' so it names that statement's problem only.
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                connection.Close()
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Adds two switch and window sets: autousetime with autotime1 and autotime2, and autousetime2
    ''' with autotime3 and autotime4. Only autousetime is probed.
    ''' </summary>
    Public Sub checkformissingcolumns57()
        'ustaking
        Dim connection As SQLiteConnection
        connection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcolexist As String
        ' Probing autousetime alone stands for all six columns, including the second set, whose
        ' switch is autousetime2.
        sqlcolexist = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking2') WHERE name='autousetime';"
        Dim commandcolexist As SQLiteCommand
        commandcolexist = New SQLiteCommand(sqlcolexist, connection)
        Dim colexists As Integer
        colexists = 0
        Try
            connection.Open()
            colexists = Convert.ToInt32(commandcolexist.ExecuteScalar())
            connection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        If (colexists > 0) Then

            ' A present autousetime writes True to updatescomplete and skips every ALTER below.
            updatescomplete = True
        Else

            Dim sql As String
            Dim sql2 As String
            Dim sql3 As String
            Dim sql4 As String
            Dim sql5 As String
            Dim sql6 As String

            ' Existing rows receive these defaults, so both sets start switched off with windows
            ' of 0 to 23.
            sql = " ALTER TABLE Ustaking2 ADD COLUMN `autousetime` TEXT DEFAULT FALSE;"
            sql2 = " ALTER TABLE Ustaking2 ADD COLUMN `autotime1` INTEGER DEFAULT 0;"
            sql3 = " ALTER TABLE Ustaking2 ADD COLUMN `autotime2` INTEGER DEFAULT 23;"
            ' The second set runs after the first three statements. A failure there leaves the
            ' first set in place and the probe satisfied.
            sql4 = " ALTER TABLE Ustaking2 ADD COLUMN `autousetime2` TEXT DEFAULT FALSE;"
            sql5 = " ALTER TABLE Ustaking2 ADD COLUMN `autotime3` INTEGER DEFAULT 0;"
            sql6 = " ALTER TABLE Ustaking2 ADD COLUMN `autotime4` INTEGER DEFAULT 23;"

            Dim command As SQLiteCommand
            command = New SQLiteCommand(sql, connection)
            Dim command2 As SQLiteCommand
            command2 = New SQLiteCommand(sql2, connection)
            Dim command3 As SQLiteCommand
            command3 = New SQLiteCommand(sql3, connection)
            Dim command4 As SQLiteCommand
            command4 = New SQLiteCommand(sql4, connection)
            Dim command5 As SQLiteCommand
            command5 = New SQLiteCommand(sql5, connection)
            Dim command6 As SQLiteCommand
            command6 = New SQLiteCommand(sql6, connection)

            Try
                connection.Open()
                ' The statements run in declaration order: the first set's switch and its two
                ' bounds, then the second set's switch and its two bounds.
                command.ExecuteNonQuery()
                command2.ExecuteNonQuery()
                command3.ExecuteNonQuery()
                command4.ExecuteNonQuery()
                command5.ExecuteNonQuery()
                command6.ExecuteNonQuery()

                connection.Close()

            Catch ex As SQLiteException
                ' The six ALTERs are not wrapped in a transaction, so this dialog can follow a
                ' partial schema change.
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                connection.Close()
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Mirrors checkformissingcolumns57 for the json columns, guarded by jsonusetime.
    ''' </summary>
    Public Sub checkformissingcolumns58()
        'ustaking
        Dim connection As SQLiteConnection
        connection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcolexist As String
        ' jsonusetime is probed independently of autousetime, so this batch runs even on a
        ' database where check 57 has already been applied.
        sqlcolexist = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking2') WHERE name='jsonusetime';"
        Dim commandcolexist As SQLiteCommand
        commandcolexist = New SQLiteCommand(sqlcolexist, connection)
        Dim colexists As Integer
        colexists = 0
        Try
            connection.Open()
            colexists = Convert.ToInt32(commandcolexist.ExecuteScalar())
            connection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        If (colexists > 0) Then

            updatescomplete = True
        Else

            Dim sql As String
            Dim sql2 As String
            Dim sql3 As String
            Dim sql4 As String
            Dim sql5 As String
            Dim sql6 As String

            ' The defaults match check 57: TEXT switches set to FALSE and INTEGER pairs of 0 and
            ' 23, applied to every existing row.
            sql = " ALTER TABLE Ustaking2 ADD COLUMN `jsonusetime` TEXT DEFAULT FALSE;"
            sql2 = " ALTER TABLE Ustaking2 ADD COLUMN `jsontime1` INTEGER DEFAULT 0;"
            sql3 = " ALTER TABLE Ustaking2 ADD COLUMN `jsontime2` INTEGER DEFAULT 23;"
            sql4 = " ALTER TABLE Ustaking2 ADD COLUMN `jsonusetime2` TEXT DEFAULT FALSE;"
            sql5 = " ALTER TABLE Ustaking2 ADD COLUMN `jsontime3` INTEGER DEFAULT 0;"
            sql6 = " ALTER TABLE Ustaking2 ADD COLUMN `jsontime4` INTEGER DEFAULT 23;"

            Dim command As SQLiteCommand
            command = New SQLiteCommand(sql, connection)
            Dim command2 As SQLiteCommand
            command2 = New SQLiteCommand(sql2, connection)
            Dim command3 As SQLiteCommand
            command3 = New SQLiteCommand(sql3, connection)
            Dim command4 As SQLiteCommand
            command4 = New SQLiteCommand(sql4, connection)
            Dim command5 As SQLiteCommand
            command5 = New SQLiteCommand(sql5, connection)
            Dim command6 As SQLiteCommand
            command6 = New SQLiteCommand(sql6, connection)

            Try
                connection.Open()
                ' jsonusetime must succeed first. Once it exists, the probe skips the whole batch,
                ' whatever happened to the five columns after it.
                command.ExecuteNonQuery()
                command2.ExecuteNonQuery()
                command3.ExecuteNonQuery()
                command4.ExecuteNonQuery()
                command5.ExecuteNonQuery()
                command6.ExecuteNonQuery()

                connection.Close()

            Catch ex As SQLiteException
                ' Any SQLiteException from Open or from one of the six statements ends up in this
                ' same dialog.
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                connection.Close()
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Works on Usettings in the same ustaking.db3 file, guarded by useupdateglobaltarget.
    ''' </summary>
    Public Sub checkformissingcolumns59()
        'ustaking
        Dim connection As SQLiteConnection
        connection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcolexist As String
        ' Usettings lives in the same ustaking.db3 file, so the connection string is unchanged. If
        ' Usettings is absent, the count is 0 and the first ALTER fails with a missing-table
        ' error.
        sqlcolexist = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='useupdateglobaltarget';"
        Dim commandcolexist As SQLiteCommand
        commandcolexist = New SQLiteCommand(sqlcolexist, connection)
        Dim colexists As Integer
        colexists = 0
        Try
            connection.Open()
            colexists = Convert.ToInt32(commandcolexist.ExecuteScalar())
            connection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        If (colexists > 0) Then

            ' A present useupdateglobaltarget writes True to updatescomplete, and none of the five
            ' Usettings columns is checked individually.
            updatescomplete = True
        Else

            Dim sql As String
            Dim sql2 As String
            Dim sql3 As String
            Dim sql4 As String
            Dim sql5 As String

            ' The two switch columns are TEXT with a FALSE default, like the switches in the other
            ' checks.
            sql = " ALTER TABLE Usettings ADD COLUMN `useupdateglobaltarget` TEXT DEFAULT FALSE;"
            sql2 = " ALTER TABLE Usettings ADD COLUMN `useupdateglobalstoploss` TEXT DEFAULT FALSE;"
            ' updateglobalhours and updateglobalminutes are separate INTEGER columns, so existing
            ' rows get 11 and 15 stored as two numbers rather than one combined value.
            sql3 = " ALTER TABLE Usettings ADD COLUMN `updateglobalhours` INTEGER DEFAULT 11;"
            sql4 = " ALTER TABLE Usettings ADD COLUMN `updateglobalminutes` INTEGER DEFAULT 15;"
            ' The REAL column takes its default with REAL affinity, so existing rows read 1.0.
            sql5 = " ALTER TABLE Usettings ADD COLUMN `globalpercentloss` REAL DEFAULT 1;"


            Dim command As SQLiteCommand
            command = New SQLiteCommand(sql, connection)
            Dim command2 As SQLiteCommand
            command2 = New SQLiteCommand(sql2, connection)
            Dim command3 As SQLiteCommand
            command3 = New SQLiteCommand(sql3, connection)
            Dim command4 As SQLiteCommand
            command4 = New SQLiteCommand(sql4, connection)
            Dim command5 As SQLiteCommand
            command5 = New SQLiteCommand(sql5, connection)


            Try
                connection.Open()
                command.ExecuteNonQuery()
                command2.ExecuteNonQuery()
                command3.ExecuteNonQuery()
                command4.ExecuteNonQuery()
                ' globalpercentloss runs last. Any earlier failure leaves it out, while a
                ' committed useupdateglobaltarget keeps later runs skipping this batch.
                command5.ExecuteNonQuery()

                connection.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                connection.Close()
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Adds quickresultsplit to Ustaking. This batch has one column, so the probe covers everything
    ''' it adds.
    ''' </summary>
    Public Sub checkformissingcolumns60()
        'ustaking
        Dim connection As SQLiteConnection
        connection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcolexist As String
        ' quickresultsplit is probed on Ustaking, the same table the ALTER below changes.
        sqlcolexist = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='quickresultsplit';"
        Dim commandcolexist As SQLiteCommand
        commandcolexist = New SQLiteCommand(sqlcolexist, connection)
        Dim colexists As Integer
        colexists = 0
        Try
            connection.Open()
            colexists = Convert.ToInt32(commandcolexist.ExecuteScalar())
            connection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try
        If (colexists > 0) Then

            ' Here, as in checks 54 to 59, finding the column sets the flag True, while the ALTER
            ' path leaves it unchanged.
            updatescomplete = True
        Else

            Dim sql As String


            sql = " ALTER TABLE Ustaking ADD COLUMN `quickresultsplit` TEXT DEFAULT FALSE;"


            Dim command As SQLiteCommand
            command = New SQLiteCommand(sql, connection)


            Try
                connection.Open()
                ' A failure here leaves quickresultsplit absent, so the next run's probe returns 0
                ' and the ALTER is tried again.
                command.ExecuteNonQuery()


                connection.Close()

            Catch ex As SQLiteException
                ' Only SQLiteException is caught. An exception of another type from Open or
                ' ExecuteNonQuery still runs the Finally close and then reaches the caller.
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                connection.Close()
            End Try

        End If
    End Sub
End Module
