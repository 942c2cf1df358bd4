Imports System.Data.SQLite

Partial Module databaseupdates


    ''' <summary>
    ''' Adds seven columns to Ustaking, using autotick as the marker. Example: on an older database
    ''' without autotick the count is 0, so all seven ALTER statements run. On the next call the
    ''' count is 1, so the method only sets updatescomplete and returns.
    ''' </summary>
    Public Sub checkformissingcolumns33()

        Dim SQLconnectionPS As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim strpsSQL As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='autotick';"
        Dim SQLcommandPS As New SQLiteCommand(strpsSQL, SQLconnectionPS)
        ' Stays 0 when the check throws, so a failed check is treated the same as a missing column
        ' and the ALTER phase is still attempted.
        Dim intRecordsPS As Integer = 0
        ' Try block to check for existance of record.
        Try
            SQLconnectionPS.Open() 'Open the SQLite database.
            ' Count the records found from the select statement.
            intRecordsPS = Convert.ToInt32(SQLcommandPS.ExecuteScalar)
            ' The Finally block repeats this close so the connection is also released after an
            ' exception. A second Close on a closed connection has no effect.
            SQLconnectionPS.Close() 'Close the database.
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try

        ' Any positive count means the marker column is present, so the whole step is treated as
        ' already applied. autotick is the first column added below, so once it exists the method
        ' skips all seven statements, even if a later one failed on an earlier run.
        If intRecordsPS > 0 Then
            ' updatescomplete is set only on this skip path; the path that adds columns leaves it
            ' unchanged.
            updatescomplete = True
            Exit Sub
        End If

        'otherwise begin follows:------------------------------------------------------------------------------------------------------

        Dim autotick As String = " ALTER TABLE Ustaking ADD COLUMN `autotick` INTEGER DEFAULT 50;"
        Dim utick As String = " ALTER TABLE Ustaking ADD COLUMN `utick` INTEGER DEFAULT 50;"
        Dim jsonminrunner As String = " ALTER TABLE Ustaking ADD COLUMN `jsonminrunner` INTEGER DEFAULT 1;"
        Dim jsonmaxrunner As String = " ALTER TABLE Ustaking ADD COLUMN `jsonmaxrunner` INTEGER DEFAULT 100;"
        ' Flag-like columns in this file are declared TEXT with a TRUE or FALSE default, whereas
        ' numeric settings are INTEGER or REAL.
        Dim jsonamountcheck As String = " ALTER TABLE Ustaking ADD COLUMN `jsonamountcheck` TEXT DEFAULT FALSE;"
        Dim jsonamount As String = " ALTER TABLE Ustaking ADD COLUMN `jsonamount` INTEGER DEFAULT 100;"
        Dim jsontick As String = " ALTER TABLE Ustaking ADD COLUMN `jsontick` INTEGER DEFAULT 100;"


        ' Commands are bound to the connection while it is closed. They execute only after Open
        ' succeeds in the Try below.
        Dim autotickcmd As New SQLiteCommand(autotick, SQLconnectionPS)
        Dim utickcmd As New SQLiteCommand(utick, SQLconnectionPS)
        Dim jsonminrunnercmd As New SQLiteCommand(jsonminrunner, SQLconnectionPS)
        Dim jsonmaxrunnercmd As New SQLiteCommand(jsonmaxrunner, SQLconnectionPS)
        Dim jsonamountcheckcmd As New SQLiteCommand(jsonamountcheck, SQLconnectionPS)
        Dim jsonamountcmd As New SQLiteCommand(jsonamount, SQLconnectionPS)
        Dim jsontickcmd As New SQLiteCommand(jsontick, SQLconnectionPS)

        Try
            SQLconnectionPS.Open()

            ' Statements run in this order, and each commits on its own because no transaction is
            ' opened. If one raises, for example because a column of that name already exists,
            ' control jumps to the Catch. Columns added before it remain, and the later statements
            ' are not attempted.
            autotickcmd.ExecuteNonQuery()
            utickcmd.ExecuteNonQuery()
            jsonminrunnercmd.ExecuteNonQuery()
            jsonmaxrunnercmd.ExecuteNonQuery()
            jsonamountcheckcmd.ExecuteNonQuery()
            jsonamountcmd.ExecuteNonQuery()
            jsontickcmd.ExecuteNonQuery()

            SQLconnectionPS.Close()
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds the remrunner flag to Usettings rather than Ustaking, in the same database file. The
    ''' marker and the only added column are the same, so after one successful run the next call
    ''' takes the skip path.
    ''' </summary>
    Public Sub checkformissingcolumns34()

        Dim SQLconnectionPS As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        ' Checks Usettings instead of Ustaking. The query returns 0 or 1 just as in the other
        ' steps.
        Dim strpsSQL As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='remrunner';"
        Dim SQLcommandPS As New SQLiteCommand(strpsSQL, SQLconnectionPS)
        Dim intRecordsPS As Integer = 0
        ' Try block to check for existance of record.
        Try
            SQLconnectionPS.Open() 'Open the SQLite database.
            ' Count the records found from the select statement.
            intRecordsPS = Convert.ToInt32(SQLcommandPS.ExecuteScalar)
            SQLconnectionPS.Close() 'Close the database.
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try

        ' As in each step here, an existing column sets updatescomplete and ends the method before
        ' any ALTER command is built.
        If intRecordsPS > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        'otherwise begin follows:------------------------------------------------------------------------------------------------------

        Dim remrunner As String = " ALTER TABLE Usettings ADD COLUMN `remrunner` TEXT DEFAULT FALSE;"

        Dim remrunnercmd As New SQLiteCommand(remrunner, SQLconnectionPS)

        Try
            SQLconnectionPS.Open()

            ' A single statement, so nothing is left half applied: either remrunner is added, or
            ' the error is shown and the table is unchanged.
            remrunnercmd.ExecuteNonQuery()

            SQLconnectionPS.Close()
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds six columns to Ustaking: ufavop2, ufavrank2, autofavop2, autofavrankx2, jsonfavop2 and
    ''' jsonfavrank2. Each op column defaults to 1 and each rank column defaults to 50.
    ''' </summary>
    Public Sub checkformissingcolumns35()

        Dim SQLconnectionPS As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        ' checkformissingcolumns35through42 uses this same marker, so whichever of the two runs
        ' first on a database decides what the other does. After one of them adds ufavop2, the
        ' other returns at its check.
        Dim strpsSQL As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='ufavop2';"
        Dim SQLcommandPS As New SQLiteCommand(strpsSQL, SQLconnectionPS)
        Dim intRecordsPS As Integer = 0
        ' Try block to check for existance of record.
        Try
            SQLconnectionPS.Open() 'Open the SQLite database.
            ' Count the records found from the select statement.
            intRecordsPS = Convert.ToInt32(SQLcommandPS.ExecuteScalar)
            SQLconnectionPS.Close() 'Close the database.
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try

        If intRecordsPS > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        'otherwise begin follows:------------------------------------------------------------------------------------------------------

        Dim ufavop2 As String = " ALTER TABLE Ustaking ADD COLUMN `ufavop2` INTEGER DEFAULT 1;"
        Dim ufavrank2 As String = " ALTER TABLE Ustaking ADD COLUMN `ufavrank2` INTEGER DEFAULT 50;"
        Dim autofavop2 As String = " ALTER TABLE Ustaking ADD COLUMN `autofavop2` INTEGER DEFAULT 1;"
        Dim autofavrankx2 As String = " ALTER TABLE Ustaking ADD COLUMN `autofavrankx2` INTEGER DEFAULT 50;"
        ' The tab between the column name and its type is ordinary whitespace to the SQLite
        ' parser.
        Dim jsonfavop2 As String = " ALTER TABLE Ustaking ADD COLUMN `jsonfavop2`	INTEGER DEFAULT 1;"
        Dim jsonfavrank2 As String = " ALTER TABLE Ustaking ADD COLUMN `jsonfavrank2` INTEGER DEFAULT 50;"

        Dim ufavop2cmd As New SQLiteCommand(ufavop2, SQLconnectionPS)
        Dim ufavrank2cmd As New SQLiteCommand(ufavrank2, SQLconnectionPS)
        Dim autofavop2cmd As New SQLiteCommand(autofavop2, SQLconnectionPS)
        Dim autofavrankx2cmd As New SQLiteCommand(autofavrankx2, SQLconnectionPS)
        Dim jsonfavop2cmd As New SQLiteCommand(jsonfavop2, SQLconnectionPS)
        Dim jsonfavrank2cmd As New SQLiteCommand(jsonfavrank2, SQLconnectionPS)

        Try
            SQLconnectionPS.Open()

            ' Runs in declaration order. If, say, ufavrank2 already exists, ufavop2 is added, the
            ' error for ufavrank2 is shown, and the remaining four are skipped.
            ufavop2cmd.ExecuteNonQuery()
            ufavrank2cmd.ExecuteNonQuery()
            autofavop2cmd.ExecuteNonQuery()
            autofavrankx2cmd.ExecuteNonQuery()
            jsonfavop2cmd.ExecuteNonQuery()
            jsonfavrank2cmd.ExecuteNonQuery()

            SQLconnectionPS.Close()
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Combined step with nineteen ALTER statements on one connection. It adds the six columns of
    ''' checkformissingcolumns35, the ten perrec columns of checkformissingcolumns36, currency and
    ''' truebsp in Usettings, and parlayratchet in Ustaking. It is gated only on ufavop2. When that
    ''' column already exists, none of the other eighteen are checked or added here; steps 36 to 39,
    ''' whose markers match their own columns, cover them.
    ''' </summary>
    Public Sub checkformissingcolumns35through42()

        Dim SQLconnectionPS As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        ' Example: if ufavop2 and the perrec columns are missing but step 37 has already added
        ' currency, the run below adds the first sixteen columns. It then stops at the currency
        ' error, leaving truebsp and parlayratchet to steps 38 and 39.
        Dim strpsSQL As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='ufavop2';"
        Dim SQLcommandPS As New SQLiteCommand(strpsSQL, SQLconnectionPS)
        Dim intRecordsPS As Integer = 0
        ' Try block to check for existance of record.
        Try
            SQLconnectionPS.Open() 'Open the SQLite database.
            ' Count the records found from the select statement.
            intRecordsPS = Convert.ToInt32(SQLcommandPS.ExecuteScalar)
            SQLconnectionPS.Close() 'Close the database.
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try

        If intRecordsPS > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        'otherwise begin follows:------------------------------------------------------------------------------------------------------

        Dim ufavop2 As String = " ALTER TABLE Ustaking ADD COLUMN `ufavop2` INTEGER DEFAULT 1;"
        Dim ufavrank2 As String = " ALTER TABLE Ustaking ADD COLUMN `ufavrank2` INTEGER DEFAULT 50;"
        Dim autofavop2 As String = " ALTER TABLE Ustaking ADD COLUMN `autofavop2` INTEGER DEFAULT 1;"
        Dim autofavrankx2 As String = " ALTER TABLE Ustaking ADD COLUMN `autofavrankx2` INTEGER DEFAULT 50;"
        Dim jsonfavop2 As String = " ALTER TABLE Ustaking ADD COLUMN `jsonfavop2`	INTEGER DEFAULT 1;"
        Dim jsonfavrank2 As String = " ALTER TABLE Ustaking ADD COLUMN `jsonfavrank2` INTEGER DEFAULT 50;"

        ' REAL is used for the amount, percent and start columns, INTEGER for the bets and cycle
        ' columns, and TEXT for the remaining flags. perrectype is the only one here with a TRUE
        ' default.
        Dim perrecamountliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrecamountliab` REAL DEFAULT 100;"
        Dim perrecbetsliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrecbetsliab` INTEGER DEFAULT 4;"
        Dim perreccomliab As String = " ALTER TABLE Ustaking ADD COLUMN `perreccomliab` TEXT DEFAULT FALSE;"
        Dim perreccycleliab As String = " ALTER TABLE Ustaking ADD COLUMN `perreccycleliab` INTEGER DEFAULT 2;"
        Dim perrecinitialstakeliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrecinitialstakeliab` TEXT DEFAULT FALSE;"
        Dim perreclinkliab As String = " ALTER TABLE Ustaking ADD COLUMN `perreclinkliab` TEXT DEFAULT FALSE;"
        Dim perrecpercentliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrecpercentliab` REAL DEFAULT 2;"
        Dim perrecstartliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrecstartliab` REAL DEFAULT 100;"
        Dim perrectreatlossliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrectreatlossliab` TEXT DEFAULT FALSE;"
        Dim perrectype As String = " ALTER TABLE Ustaking ADD COLUMN `perrectype` TEXT DEFAULT TRUE;"

        ' These two target Usettings, while the statements around them target Ustaking. Both
        ' tables live in the same file, so one connection serves all nineteen statements.
        Dim currency As String = " ALTER TABLE Usettings ADD COLUMN `currency` INTEGER DEFAULT 0;"
        Dim truebsp As String = " ALTER TABLE Usettings ADD COLUMN `truebsp` TEXT DEFAULT FALSE;"
        Dim parlayratchet As String = " ALTER TABLE Ustaking ADD COLUMN `parlayratchet` TEXT DEFAULT FALSE;"

        Dim ufavop2cmd As New SQLiteCommand(ufavop2, SQLconnectionPS)
        Dim ufavrank2cmd As New SQLiteCommand(ufavrank2, SQLconnectionPS)
        Dim autofavop2cmd As New SQLiteCommand(autofavop2, SQLconnectionPS)
        Dim autofavrankx2cmd As New SQLiteCommand(autofavrankx2, SQLconnectionPS)
        Dim jsonfavop2cmd As New SQLiteCommand(jsonfavop2, SQLconnectionPS)
        Dim jsonfavrank2cmd As New SQLiteCommand(jsonfavrank2, SQLconnectionPS)

        Dim perrecamountliabcmd As New SQLiteCommand(perrecamountliab, SQLconnectionPS)
        Dim perrecbetsliabcmd As New SQLiteCommand(perrecbetsliab, SQLconnectionPS)
        Dim perreccomliabcmd As New SQLiteCommand(perreccomliab, SQLconnectionPS)
        Dim perreccycleliabcmd As New SQLiteCommand(perreccycleliab, SQLconnectionPS)
        Dim perrecinitialstakeliabcmd As New SQLiteCommand(perrecinitialstakeliab, SQLconnectionPS)
        Dim perreclinkliabcmd As New SQLiteCommand(perreclinkliab, SQLconnectionPS)
        Dim perrecpercentliabcmd As New SQLiteCommand(perrecpercentliab, SQLconnectionPS)
        Dim perrecstartliabcmd As New SQLiteCommand(perrecstartliab, SQLconnectionPS)
        Dim perrectreatlossliabcmd As New SQLiteCommand(perrectreatlossliab, SQLconnectionPS)
        Dim perrectypecmd As New SQLiteCommand(perrectype, SQLconnectionPS)

        Dim currencycmd As New SQLiteCommand(currency, SQLconnectionPS)
        Dim truebspcmd As New SQLiteCommand(truebsp, SQLconnectionPS)
        Dim parlayratchetcmd As New SQLiteCommand(parlayratchet, SQLconnectionPS)
        Try
            SQLconnectionPS.Open()

            ' Execution order is the six fav columns, then the ten perrec columns, then currency,
            ' truebsp and parlayratchet. A failure partway keeps everything before it and skips
            ' everything after. Because ufavop2 comes first, a later call sees the marker and does
            ' not retry the skipped statements.
            ufavop2cmd.ExecuteNonQuery()
            ufavrank2cmd.ExecuteNonQuery()
            autofavop2cmd.ExecuteNonQuery()
            autofavrankx2cmd.ExecuteNonQuery()
            jsonfavop2cmd.ExecuteNonQuery()
            jsonfavrank2cmd.ExecuteNonQuery()

            perrecamountliabcmd.ExecuteNonQuery()
            perrecbetsliabcmd.ExecuteNonQuery()
            perreccomliabcmd.ExecuteNonQuery()
            perreccycleliabcmd.ExecuteNonQuery()
            perrecinitialstakeliabcmd.ExecuteNonQuery()
            perreclinkliabcmd.ExecuteNonQuery()
            perrecpercentliabcmd.ExecuteNonQuery()
            perrecstartliabcmd.ExecuteNonQuery()
            perrectreatlossliabcmd.ExecuteNonQuery()
            perrectypecmd.ExecuteNonQuery()

            currencycmd.ExecuteNonQuery()
            truebspcmd.ExecuteNonQuery()
            parlayratchetcmd.ExecuteNonQuery()

            SQLconnectionPS.Close()
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds the ten perrec columns to Ustaking, gated on perrecamountliab. That column is also the
    ''' first one added, so the check and the first ALTER agree on whether the step has begun.
    ''' </summary>
    Public Sub checkformissingcolumns36()

        Dim SQLconnectionPS As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        ' If checkformissingcolumns35through42 has already added these columns, this count is 1
        ' and the step only sets updatescomplete.
        Dim strpsSQL As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='perrecamountliab';"
        Dim SQLcommandPS As New SQLiteCommand(strpsSQL, SQLconnectionPS)
        Dim intRecordsPS As Integer = 0
        ' Try block to check for existance of record.
        Try
            SQLconnectionPS.Open() 'Open the SQLite database.
            ' Count the records found from the select statement.
            intRecordsPS = Convert.ToInt32(SQLcommandPS.ExecuteScalar)
            SQLconnectionPS.Close() 'Close the database.
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try

        If intRecordsPS > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        'otherwise begin follows:------------------------------------------------------------------------------------------------------

        Dim perrecamountliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrecamountliab` REAL DEFAULT 100;"
        Dim perrecbetsliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrecbetsliab` INTEGER DEFAULT 4;"
        Dim perreccomliab As String = " ALTER TABLE Ustaking ADD COLUMN `perreccomliab` TEXT DEFAULT FALSE;"
        Dim perreccycleliab As String = " ALTER TABLE Ustaking ADD COLUMN `perreccycleliab` INTEGER DEFAULT 2;"
        Dim perrecinitialstakeliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrecinitialstakeliab` TEXT DEFAULT FALSE;"
        Dim perreclinkliab As String = " ALTER TABLE Ustaking ADD COLUMN `perreclinkliab` TEXT DEFAULT FALSE;"
        Dim perrecpercentliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrecpercentliab` REAL DEFAULT 2;"
        Dim perrecstartliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrecstartliab` REAL DEFAULT 100;"
        Dim perrectreatlossliab As String = " ALTER TABLE Ustaking ADD COLUMN `perrectreatlossliab` TEXT DEFAULT FALSE;"
        Dim perrectype As String = " ALTER TABLE Ustaking ADD COLUMN `perrectype` TEXT DEFAULT TRUE;"

        Dim perrecamountliabcmd As New SQLiteCommand(perrecamountliab, SQLconnectionPS)
        Dim perrecbetsliabcmd As New SQLiteCommand(perrecbetsliab, SQLconnectionPS)
        Dim perreccomliabcmd As New SQLiteCommand(perreccomliab, SQLconnectionPS)
        Dim perreccycleliabcmd As New SQLiteCommand(perreccycleliab, SQLconnectionPS)
        Dim perrecinitialstakeliabcmd As New SQLiteCommand(perrecinitialstakeliab, SQLconnectionPS)
        Dim perreclinkliabcmd As New SQLiteCommand(perreclinkliab, SQLconnectionPS)
        Dim perrecpercentliabcmd As New SQLiteCommand(perrecpercentliab, SQLconnectionPS)
        Dim perrecstartliabcmd As New SQLiteCommand(perrecstartliab, SQLconnectionPS)
        Dim perrectreatlossliabcmd As New SQLiteCommand(perrectreatlossliab, SQLconnectionPS)
        Dim perrectypecmd As New SQLiteCommand(perrectype, SQLconnectionPS)

        Try
            SQLconnectionPS.Open()

            ' Ten statements in declaration order. A duplicate-column or other SQLite error at any
            ' point keeps the earlier columns and abandons the rest.
            perrecamountliabcmd.ExecuteNonQuery()
            perrecbetsliabcmd.ExecuteNonQuery()
            perreccomliabcmd.ExecuteNonQuery()
            perreccycleliabcmd.ExecuteNonQuery()
            perrecinitialstakeliabcmd.ExecuteNonQuery()
            perreclinkliabcmd.ExecuteNonQuery()
            perrecpercentliabcmd.ExecuteNonQuery()
            perrecstartliabcmd.ExecuteNonQuery()
            perrectreatlossliabcmd.ExecuteNonQuery()
            perrectypecmd.ExecuteNonQuery()


            SQLconnectionPS.Close()
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds the INTEGER currency column to Usettings with default 0, gated on that same column.
    ''' </summary>
    Public Sub checkformissingcolumns37()

        Dim SQLconnectionPS As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        ' checkformissingcolumns35through42 adds the same column, so if that method added it, this
        ' one skips.
        Dim strpsSQL As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='currency';"
        Dim SQLcommandPS As New SQLiteCommand(strpsSQL, SQLconnectionPS)
        Dim intRecordsPS As Integer = 0
        ' Try block to check for existance of record.
        Try
            SQLconnectionPS.Open() 'Open the SQLite database.
            ' Count the records found from the select statement.
            intRecordsPS = Convert.ToInt32(SQLcommandPS.ExecuteScalar)
            SQLconnectionPS.Close() 'Close the database.
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try

        If intRecordsPS > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        'otherwise begin follows:------------------------------------------------------------------------------------------------------

        Dim currency As String = " ALTER TABLE Usettings ADD COLUMN `currency` INTEGER DEFAULT 0;"

        Dim currencycmd As New SQLiteCommand(currency, SQLconnectionPS)
        ' Only SQLiteException is caught. Any other exception type from Open or ExecuteNonQuery
        ' propagates to the caller after Finally closes the connection.
        Try
            SQLconnectionPS.Open()

            currencycmd.ExecuteNonQuery()

            SQLconnectionPS.Close()
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds the truebsp flag to Usettings as TEXT with a FALSE default. The column is both the
    ''' marker and the only change.
    ''' </summary>
    Public Sub checkformissingcolumns38()

        Dim SQLconnectionPS As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        ' With the column missing, the scalar is 0 and execution falls through to the ALTER. With
        ' it present, the scalar is 1 and the method returns at the If below.
        Dim strpsSQL As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='truebsp';"
        Dim SQLcommandPS As New SQLiteCommand(strpsSQL, SQLconnectionPS)
        Dim intRecordsPS As Integer = 0
        ' Try block to check for existance of record.
        Try
            SQLconnectionPS.Open() 'Open the SQLite database.
            ' Count the records found from the select statement.
            intRecordsPS = Convert.ToInt32(SQLcommandPS.ExecuteScalar)
            SQLconnectionPS.Close() 'Close the database.
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try

        If intRecordsPS > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        'otherwise begin follows:------------------------------------------------------------------------------------------------------

        Dim truebsp As String = " ALTER TABLE Usettings ADD COLUMN `truebsp` TEXT DEFAULT FALSE;"

        Dim truebspcmd As New SQLiteCommand(truebsp, SQLconnectionPS)
        Try
            SQLconnectionPS.Open()

            truebspcmd.ExecuteNonQuery()

            SQLconnectionPS.Close()
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds parlayratchet to Ustaking. It is the last column in the combined list, so after a
    ''' complete combined run this step finds it and skips.
    ''' </summary>
    Public Sub checkformissingcolumns39()

        Dim SQLconnectionPS As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim strpsSQL As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='parlayratchet';"
        Dim SQLcommandPS As New SQLiteCommand(strpsSQL, SQLconnectionPS)
        Dim intRecordsPS As Integer = 0
        ' Try block to check for existance of record.
        Try
            SQLconnectionPS.Open() 'Open the SQLite database.
            ' Count the records found from the select statement.
            intRecordsPS = Convert.ToInt32(SQLcommandPS.ExecuteScalar)
            SQLconnectionPS.Close() 'Close the database.
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try

        If intRecordsPS > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        'otherwise begin follows:------------------------------------------------------------------------------------------------------

        Dim parlayratchet As String = " ALTER TABLE Ustaking ADD COLUMN `parlayratchet` TEXT DEFAULT FALSE;"

        Dim parlayratchetcmd As New SQLiteCommand(parlayratchet, SQLconnectionPS)
        Try
            SQLconnectionPS.Open()

            ' Existing Ustaking rows get the FALSE default for parlayratchet, because ADD COLUMN
            ' applies the DEFAULT to rows already in the table.
            parlayratchetcmd.ExecuteNonQuery()

            SQLconnectionPS.Close()
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds the INTEGER oneclick1 column to Usettings with default 0. No other method in this file
    ''' adds it, so this step alone creates it here.
    ''' </summary>
    Public Sub checkformissingcolumns40()

        Dim SQLconnectionPS As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        ' Same check pattern against Usettings: 0 leads to the ALTER below, 1 leads to
        ' updatescomplete and an early return.
        Dim strpsSQL As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='oneclick1';"
        Dim SQLcommandPS As New SQLiteCommand(strpsSQL, SQLconnectionPS)
        Dim intRecordsPS As Integer = 0
        ' Try block to check for existance of record.
        Try
            SQLconnectionPS.Open() 'Open the SQLite database.
            ' Count the records found from the select statement.
            intRecordsPS = Convert.ToInt32(SQLcommandPS.ExecuteScalar)
            SQLconnectionPS.Close() 'Close the database.
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try

        If intRecordsPS > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        'otherwise begin follows:------------------------------------------------------------------------------------------------------

        Dim oneclick1 As String = " ALTER TABLE Usettings ADD COLUMN `oneclick1` INTEGER DEFAULT 0;"

        Dim oneclick1cmd As New SQLiteCommand(oneclick1, SQLconnectionPS)
        Try
            SQLconnectionPS.Open()

            ' Existing Usettings rows read 0 for oneclick1 afterwards, because SQLite fills the
            ' new column with its DEFAULT.
            oneclick1cmd.ExecuteNonQuery()

            SQLconnectionPS.Close()
        Catch ex As SQLiteException
            ' Display a message.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnectionPS.Close()
        End Try
    End Sub

End Module
