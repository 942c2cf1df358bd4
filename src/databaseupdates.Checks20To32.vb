Imports System.Data.SQLite

Partial Module databaseupdates

    ''' <summary>
    ''' Probes Ustaking for seriestargetdo and, when it is absent, adds it together with
    ''' autofavreverse, so the second column is assumed missing whenever the first one is.
    ''' </summary>
    Public Sub checkformissingcolumns20()

        ' The path is rebuilt from dblink on every call, and the one connection object is opened
        ' and closed twice: once for the probe and once for the changes.
        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='seriestargetdo';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)

        ' CNT starts at 0, so a probe that throws falls through to the add branch and the ALTER is
        ' attempted anyway.
        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            ' ExecuteScalar returns the count as a 64-bit integer, which Convert.ToInt32 narrows;
            ' with one matching row the result 1L becomes 1.
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            ' Only SQLiteException is caught here; the error text is shown and CNT keeps its
            ' initial 0.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Closing in Finally also covers the path where Open or ExecuteScalar threw before the
            ' Close inside the Try was reached.
            dbconn1.Close()
        End Try

        ' Example: a database that already has seriestargetdo gives CNT = 1, so nothing is altered
        ' and updatescomplete becomes True; a database without it gives CNT = 0 and both columns
        ' are added.
        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Ustaking ADD COLUMN `seriestargetdo`  TEXT DEFAULT FALSE;"
            ' Rows that already exist take the DEFAULT value of a newly added column, so every
            ' current Ustaking row receives the FALSE default for both flags.
            Dim SQL2 = " ALTER TABLE Ustaking ADD COLUMN `autofavreverse`  TEXT DEFAULT FALSE;"

            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)
            Dim dcom3 As SQLiteCommand
            dcom3 = New SQLiteCommand(SQL2, dbconn1)
            ' The add branch reuses dbconn1, which the Finally above has closed, so this Open
            ' starts a new session on the same file.
            Try
                dbconn1.Open()
                ' The statements run in order on one open connection; if the first ALTER throws,
                ' the second is never run and the Catch shows the message.
                dcom2.ExecuteNonQuery()
                dcom3.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same probe, add and report sequence as the check above, but on the Usettings table and
    ''' adding the single altrace column.
    ''' </summary>
    Public Sub checkformissingcolumns21()

        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        ' Only the exact name altrace counts; a column spelled with different case would give CNT
        ' = 0, and the ALTER would then fail because SQLite treats column names in statements
        ' without regard to case.
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='altrace';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)


        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Usettings ADD COLUMN `altrace` TEXT DEFAULT FALSE;"

            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Adds three Ustaking columns but probes only for perprofitcheck, the first of them.
    ''' </summary>
    Public Sub checkformissingcolumns22()

        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='perprofitcheck';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)

        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Ustaking ADD COLUMN `perprofitcheck` TEXT DEFAULT FALSE;"
            ' perprofitvalue is the only REAL column added here, and existing rows receive 1
            ' rather than a FALSE flag.
            Dim SQL2 = " ALTER TABLE Ustaking ADD COLUMN `perprofitvalue` REAL DEFAULT 1;"
            Dim SQL3 = " ALTER TABLE Ustaking ADD COLUMN `permincheck` TEXT DEFAULT FALSE;"

            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)

            Dim dcom3 As SQLiteCommand
            dcom3 = New SQLiteCommand(SQL2, dbconn1)

            Dim dcom4 As SQLiteCommand
            dcom4 = New SQLiteCommand(SQL3, dbconn1)

            ' No transaction wraps the three statements, so each ALTER takes effect as it runs,
            ' and a later probe sees perprofitcheck as soon as the first statement has succeeded.
            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                dcom3.ExecuteNonQuery()
                dcom4.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Single-column check on Ustaking for layladdertreatloss, following the same probe, add and
    ''' report sequence.
    ''' </summary>
    Public Sub checkformissingcolumns23()

        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='layladdertreatloss';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)


        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Ustaking ADD COLUMN `layladdertreatloss` TEXT DEFAULT FALSE;"
            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Adds pendingcolour to Usettings as an INTEGER, so existing settings rows read 0.
    ''' </summary>
    Public Sub checkformissingcolumns24()

        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        ' The probe runs against Usettings rather than Ustaking; both tables are in the same
        ' settings file opened above.
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='pendingcolour';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)

        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Usettings ADD COLUMN `pendingcolour` INTEGER DEFAULT 0;"
            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Adds comdaily to Usettings as a REAL column, so existing rows start at 0.
    ''' </summary>
    Public Sub checkformissingcolumns25()

        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='comdaily';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)

        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Usettings ADD COLUMN `comdaily` REAL DEFAULT 0;"
            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Adds userclearu to Ustaking; unlike the other flags in this set, its default is TRUE, so
    ''' existing rows receive TRUE rather than FALSE.
    ''' </summary>
    Public Sub checkformissingcolumns26()

        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='userclearu';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)

        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Ustaking ADD COLUMN `userclearu` TEXT DEFAULT TRUE;"
            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    Public Sub checkformissingcolumns27()

        'update history db
        ' Create new connection to History Database
        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")
        ' This check works on the log table of history\data.db3 instead of the settings file; the
        ' next check repeats the same change for the archive file.
        Dim dcom1 As SQLiteCommand
        ' The probe uses the capitalised name Mastersystem, matching the spelling given in the
        ' ALTER below.
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('log') WHERE name='Mastersystem';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)

        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE log ADD COLUMN `Mastersystem` TEXT;"
            ' Copies each row's system value into the new column so that existing history rows are
            ' not left NULL; this must run after the ALTER on the same open connection, because
            ' the column does not exist before it, and the lowercase name still resolves to
            ' Mastersystem.
            Dim SQL2 = " UPDATE log SET mastersystem = system;"
            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)
            Dim dcom4 As SQLiteCommand
            dcom4 = New SQLiteCommand(SQL2, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                ' The UPDATE has no WHERE clause, so every log row is overwritten with its own
                ' system value, including any rows already holding a mastersystem value.
                dcom4.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show("Error updating database. Contact Support with a copy of the Daily Bet Log. Error - " & ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Besides the message box, failures here are written through savelog with a tag
                ' naming the check, so the log records which schema step failed.
                savelog("Error Check27 - " & ex.Message)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Identical to the previous check but aimed at history\dataarchive.db3, so both history files
    ''' end up with the same log table layout.
    ''' </summary>
    Public Sub checkformissingcolumns28()

        'update history db
        ' Create new connection to History Database
        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\history\dataarchive.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('log') WHERE name='Mastersystem';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)

        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE log ADD COLUMN `Mastersystem` TEXT;"
            ' The copy touches every row of the archive log, so its running time grows with the
            ' archive's size.
            Dim SQL2 = " UPDATE log SET mastersystem = system;"
            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)
            Dim dcom4 As SQLiteCommand
            dcom4 = New SQLiteCommand(SQL2, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                dcom4.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show("Error updating database. Contact Support with a copy of the Daily Bet Log. Error - " & ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Tagged Check28 so that log entries from the archive file can be told apart from
                ' those of data.db3.
                savelog("Error Check28 - " & ex.Message)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Adds mastersystem to Ustaking in the settings file and fills it from the system column,
    ''' following the same two steps as the history checks.
    ''' </summary>
    Public Sub checkformissingcolumns29()

        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        ' Here both the probe and the ALTER use the lowercase spelling mastersystem, so the
        ' exact-case probe matches the column this check creates.
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='mastersystem';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)

        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Ustaking ADD COLUMN `mastersystem` TEXT;"
            Dim SQL2 = " UPDATE Ustaking SET mastersystem = system;"
            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)
            Dim dcom4 As SQLiteCommand
            dcom4 = New SQLiteCommand(SQL2, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                ' Runs only after the ALTER has succeeded; if the ALTER throws, the copy is
                ' skipped and the Catch below reports it.
                dcom4.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show("Error updating database. Contact Support with a copy of the Daily Bet Log. Error - " & ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Tagged Check29 in the log, which keeps it distinct from the Check27 and Check28
                ' entries of the history checks.
                savelog("Error Check29 - " & ex.Message)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Single-column check on Ustaking for hiprotreatloss, with a TEXT flag defaulting to FALSE.
    ''' </summary>
    Public Sub checkformissingcolumns30()

        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='hiprotreatloss';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)


        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Ustaking ADD COLUMN `hiprotreatloss` TEXT DEFAULT FALSE;"
            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Adds three INTEGER columns to Usettings but probes only for targetcolour, the first of them.
    ''' </summary>
    Public Sub checkformissingcolumns31()

        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='targetcolour';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)

        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Usettings ADD COLUMN `targetcolour` INTEGER DEFAULT 0;"
            Dim SQL2 = " ALTER TABLE Usettings ADD COLUMN `stoplosscolour` INTEGER DEFAULT 0;"
            ' looptime defaults to 0 for existing rows, as do the two colour columns above.
            Dim SQL3 = " ALTER TABLE Usettings ADD COLUMN `looptime` INTEGER DEFAULT 0;"
            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)

            Dim dcom3 As SQLiteCommand
            dcom3 = New SQLiteCommand(SQL2, dbconn1)

            Dim dcom4 As SQLiteCommand
            dcom4 = New SQLiteCommand(SQL3, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                dcom3.ExecuteNonQuery()
                ' A failure on any of the three statements skips the ones after it, and statements
                ' that have already run stay applied.
                dcom4.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' The last check in this set; it probes Ustaking for perrectreatloss and adds it as a TEXT
    ''' flag defaulting to FALSE.
    ''' </summary>
    Public Sub checkformissingcolumns32()

        Dim dbconn1 As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dcom1 As SQLiteCommand
        Dim SQL5 = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='perrectreatloss';"
        dcom1 = New SQLiteCommand(SQL5, dbconn1)

        Dim CNT As Integer = 0

        Try
            dbconn1.Open()
            CNT = Convert.ToInt32(dcom1.ExecuteScalar())
            dbconn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbconn1.Close()
        End Try

        ' As in every check here, updatescomplete is set only on this branch, when the marker
        ' column was already present.
        If CNT > 0 Then
            updatescomplete = True
        Else
            'add missing column
            Dim SQL1 = " ALTER TABLE Ustaking ADD COLUMN `perrectreatloss` TEXT DEFAULT FALSE;"
            Dim dcom2 As SQLiteCommand
            dcom2 = New SQLiteCommand(SQL1, dbconn1)

            Try
                dbconn1.Open()
                dcom2.ExecuteNonQuery()
                dbconn1.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                dbconn1.Close()
            End Try
        End If

    End Sub

End Module
