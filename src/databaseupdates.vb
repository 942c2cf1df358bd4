Partial Module databaseupdates
    ''' <summary>
    ''' Set to True only on the early-exit path, when a method finds its marker column already
    ''' present. No method here resets it to False, and a method that adds columns leaves it
    ''' unchanged.
    ''' </summary>
    Public updatescomplete As Boolean

    ''' <summary>
    ''' Adds userdetect and userconddetect to Ustaking. Only userdetect is probed, so if it exists,
    ''' userconddetect is taken to exist as well.
    ''' </summary>
    Public Sub checkformissingcolumns7()
        ' The file path comes from concatenating dblink with a fixed relative folder. Every method
        ' in the module builds this same string, so all of them open the same database file.
        Dim msconstr As String = "Data Source=" & dblink & "\settings\ustaking.db3;Version=3;"
        Dim msconn As System.Data.SQLite.SQLiteConnection
        Dim mscomd As System.Data.SQLite.SQLiteCommand
        Dim msstr As String
        Dim sqlstring As String
        Dim sqlcomm As System.Data.SQLite.SQLiteCommand
        Dim sqlstring2 As String
        Dim sqlcomm2 As System.Data.SQLite.SQLiteCommand
        Dim curr As Integer = 0
        msconn = New System.Data.SQLite.SQLiteConnection(msconstr)
        msstr = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='userdetect';"
        mscomd = New System.Data.SQLite.SQLiteCommand(msstr, msconn)
        Try
            msconn.Open()
            ' ExecuteScalar returns the single COUNT value. If Open or the query throws an
            ' SQLiteException, curr keeps its initial 0 and the method goes on to attempt the
            ' ALTER statements.
            curr = Convert.ToInt32(mscomd.ExecuteScalar)
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
        ' With curr = 1 the method stops here, so running it again on an updated database never
        ' repeats the ALTERs. Those would fail, because SQLite rejects adding a column name that
        ' already exists.
        If curr > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        ' ALTER TABLE in SQLite adds one column per statement, so each new column needs its own
        ' command. Existing rows take the DEFAULT value.
        sqlstring = " ALTER TABLE Ustaking ADD COLUMN `userdetect` TEXT DEFAULT TRUE;"
        sqlcomm = New System.Data.SQLite.SQLiteCommand(sqlstring, msconn)
        sqlstring2 = " ALTER TABLE Ustaking ADD COLUMN `userconddetect` TEXT DEFAULT TRUE;"
        sqlcomm2 = New System.Data.SQLite.SQLiteCommand(sqlstring2, msconn)
        ' The statements run without a transaction. If the second one throws, the first column
        ' stays added, and a later run finds the marker and exits before retrying the second.
        Try
            msconn.Open()
            sqlcomm.ExecuteNonQuery()
            sqlcomm2.ExecuteNonQuery()
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds four Usettings columns for a host, a port and a pair of hour/minute values. The
    ''' presence of ipbetdaq alone decides whether all four are skipped.
    ''' </summary>
    Public Sub checkformissingcolumns8()
        Dim msconstr As String = "Data Source=" & dblink & "\settings\ustaking.db3;Version=3;"
        Dim msconn As System.Data.SQLite.SQLiteConnection
        Dim mscomd As System.Data.SQLite.SQLiteCommand
        Dim msstr As String
        Dim sqlstring As String
        Dim sqlcomm As System.Data.SQLite.SQLiteCommand
        Dim sqlstring2 As String
        Dim sqlcomm2 As System.Data.SQLite.SQLiteCommand
        Dim sqlstring3 As String
        Dim sqlcomm3 As System.Data.SQLite.SQLiteCommand
        Dim sqlstring4 As String
        Dim sqlcomm4 As System.Data.SQLite.SQLiteCommand

        Dim curr As Integer = 0
        msconn = New System.Data.SQLite.SQLiteConnection(msconstr)
        msstr = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='ipbetdaq';"
        mscomd = New System.Data.SQLite.SQLiteCommand(msstr, msconn)
        Try
            msconn.Open()
            curr = Convert.ToInt32(mscomd.ExecuteScalar)
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
        If curr > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        ' The host and port are stored as TEXT with quoted defaults, so readers of these columns
        ' get strings, not numbers.
        sqlstring = " ALTER TABLE Usettings ADD COLUMN `ipbetdaq` TEXT DEFAULT '127.0.0.1';"
        sqlcomm = New System.Data.SQLite.SQLiteCommand(sqlstring, msconn)
        sqlstring2 = " ALTER TABLE Usettings ADD COLUMN `portbetdaq` TEXT DEFAULT '9000';"
        sqlcomm2 = New System.Data.SQLite.SQLiteCommand(sqlstring2, msconn)
        ' The hour and minute columns are INTEGER with defaults of 16 and 0. The literal 00 in the
        ' next statement is read by SQLite as the integer 0.
        sqlstring3 = " ALTER TABLE Usettings ADD COLUMN `grusstimehours2` INTEGER DEFAULT 16;"
        sqlcomm3 = New System.Data.SQLite.SQLiteCommand(sqlstring3, msconn)
        sqlstring4 = " ALTER TABLE Usettings ADD COLUMN `grusstimeminutes2` INTEGER DEFAULT 00;"
        sqlcomm4 = New System.Data.SQLite.SQLiteCommand(sqlstring4, msconn)
        ' All four ALTERs share one Try. The first failure skips the remaining statements but
        ' keeps any already applied.
        Try
            msconn.Open()
            sqlcomm.ExecuteNonQuery()
            sqlcomm2.ExecuteNonQuery()
            sqlcomm3.ExecuteNonQuery()
            sqlcomm4.ExecuteNonQuery()
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds the grussgmt column to Usettings. Only on the run that adds it, the method also
    ''' overwrites usahorselist.
    ''' </summary>
    Public Sub checkformissingcolumns9()
        Dim msconstr As String = "Data Source=" & dblink & "\settings\ustaking.db3;Version=3;"
        Dim msconn As System.Data.SQLite.SQLiteConnection
        Dim mscomd As System.Data.SQLite.SQLiteCommand
        Dim msstr As String
        Dim sqlstring As String
        Dim sqlcomm As System.Data.SQLite.SQLiteCommand
        Dim curr As Integer = 0

        msconn = New System.Data.SQLite.SQLiteConnection(msconstr)
        msstr = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='grussgmt';"
        mscomd = New System.Data.SQLite.SQLiteCommand(msstr, msconn)
        Try
            msconn.Open()
            curr = Convert.ToInt32(mscomd.ExecuteScalar)
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
        If curr > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        ' The default '0' is a quoted string, but INTEGER column affinity makes SQLite store it as
        ' the integer 0.
        sqlstring = " ALTER TABLE Usettings ADD COLUMN `grussgmt` INTEGER DEFAULT '0';"
        sqlcomm = New System.Data.SQLite.SQLiteCommand(sqlstring, msconn)
        Try
            msconn.Open()
            sqlcomm.ExecuteNonQuery()
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try

        ' This block sits in its own Try after the ALTER, so the UPDATE still runs even when the
        ' ALTER above failed and showed an error.
        Dim sqlstring2 As String
        Dim sqlcomm2 As System.Data.SQLite.SQLiteCommand
        ' The UPDATE has no WHERE clause, so every Usettings row gets this exact comma-separated
        ' list, replacing whatever it held.
        sqlstring2 = "UPDATE Usettings SET usahorselist = 'Mdn,Mdn Claim,Claim,Allw,Hcap,Trial';"
        sqlcomm2 = New System.Data.SQLite.SQLiteCommand(sqlstring2, msconn)
        Try
            msconn.Open()
            sqlcomm2.ExecuteNonQuery()
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern as checkformissingcolumns9, with sparesetting as the marker. Its
    ''' list adds a seventh entry, Stks.
    ''' </summary>
    Public Sub checkformissingcolumns10()
        Dim msconstr As String = "Data Source=" & dblink & "\settings\ustaking.db3;Version=3;"
        Dim msconn As System.Data.SQLite.SQLiteConnection
        Dim mscomd As System.Data.SQLite.SQLiteCommand
        Dim msstr As String
        Dim sqlstring As String
        Dim sqlcomm As System.Data.SQLite.SQLiteCommand
        Dim curr As Integer = 0

        msconn = New System.Data.SQLite.SQLiteConnection(msconstr)
        ' The probe runs against Usettings, the same table the ALTER below changes. Marker and
        ' change always refer to one table in each method.
        msstr = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='sparesetting';"
        mscomd = New System.Data.SQLite.SQLiteCommand(msstr, msconn)
        Try
            msconn.Open()
            curr = Convert.ToInt32(mscomd.ExecuteScalar)
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
        If curr > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        ' As with grussgmt, the quoted '0' default ends up stored as the integer 0 under INTEGER
        ' affinity.
        sqlstring = " ALTER TABLE Usettings ADD COLUMN `sparesetting` INTEGER DEFAULT '0';"
        sqlcomm = New System.Data.SQLite.SQLiteCommand(sqlstring, msconn)
        Try
            msconn.Open()
            sqlcomm.ExecuteNonQuery()
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try

        Dim sqlstring2 As String
        Dim sqlcomm2 As System.Data.SQLite.SQLiteCommand
        ' This runs only on the pass that adds sparesetting, so it overwrites usahorselist once
        ' per database. On later runs the early exit leaves user edits untouched.
        sqlstring2 = "UPDATE Usettings SET usahorselist = 'Mdn,Mdn Claim,Claim,Allw,Hcap,Trial,Stks';"
        sqlcomm2 = New System.Data.SQLite.SQLiteCommand(sqlstring2, msconn)
        Try
            msconn.Open()
            sqlcomm2.ExecuteNonQuery()
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds seven Ustaking columns, with updateodds as the sole marker. The remaining six are
    ''' assumed present whenever updateodds exists.
    ''' </summary>
    Public Sub checkformissingcolumns11()
        Dim msconstr As String = "Data Source=" & dblink & "\settings\ustaking.db3;Version=3;"
        Dim msconn As System.Data.SQLite.SQLiteConnection
        Dim mscomd As System.Data.SQLite.SQLiteCommand
        Dim msstr As String
        Dim sqlstring As String
        Dim sqlcomm As System.Data.SQLite.SQLiteCommand
        Dim sqlstring2 As String
        Dim sqlcomm2 As System.Data.SQLite.SQLiteCommand
        Dim sqlstring3 As String
        Dim sqlcomm3 As System.Data.SQLite.SQLiteCommand
        Dim sqlstring4 As String
        Dim sqlcomm4 As System.Data.SQLite.SQLiteCommand
        Dim sqlstring5 As String
        Dim sqlcomm5 As System.Data.SQLite.SQLiteCommand
        Dim sqlstring6 As String
        Dim sqlcomm6 As System.Data.SQLite.SQLiteCommand
        Dim curr As Integer = 0

        msconn = New System.Data.SQLite.SQLiteConnection(msconstr)
        ' The marker is the first column added below. Probing a later one could let a partial
        ' earlier run look incomplete, and the ALTER would then fail on updateodds.
        msstr = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='updateodds';"
        mscomd = New System.Data.SQLite.SQLiteCommand(msstr, msconn)
        Try
            msconn.Open()
            curr = Convert.ToInt32(mscomd.ExecuteScalar)
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
        If curr > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        ' The TEXT flag columns use bare TRUE/FALSE defaults, unlike the quoted string defaults
        ' used for the Usettings text columns.
        sqlstring = " ALTER TABLE Ustaking ADD COLUMN `updateodds` TEXT DEFAULT TRUE;"
        sqlcomm = New System.Data.SQLite.SQLiteCommand(sqlstring, msconn)
        sqlstring2 = " ALTER TABLE Ustaking ADD COLUMN `multicheck3` TEXT DEFAULT FALSE;"
        sqlcomm2 = New System.Data.SQLite.SQLiteCommand(sqlstring2, msconn)
        sqlstring3 = " ALTER TABLE Ustaking ADD COLUMN `multicheck4` TEXT DEFAULT FALSE;"
        sqlcomm3 = New System.Data.SQLite.SQLiteCommand(sqlstring3, msconn)
        sqlstring4 = " ALTER TABLE Ustaking ADD COLUMN `multimin2` INTEGER DEFAULT 1;"
        sqlcomm4 = New System.Data.SQLite.SQLiteCommand(sqlstring4, msconn)
        ' The REAL defaults here and in sqlstring7 are both 1000, and the INTEGER defaults of the
        ' other two numeric columns are both 1.
        sqlstring5 = " ALTER TABLE Ustaking ADD COLUMN `multiminodds2` REAL DEFAULT 1000;"
        sqlcomm5 = New System.Data.SQLite.SQLiteCommand(sqlstring5, msconn)
        sqlstring6 = " ALTER TABLE Ustaking ADD COLUMN `multiminequal2` INTEGER DEFAULT 1;"
        sqlcomm6 = New System.Data.SQLite.SQLiteCommand(sqlstring6, msconn)
        Dim sqlstring7 As String
        Dim sqlcomm7 As System.Data.SQLite.SQLiteCommand
        sqlstring7 = " ALTER TABLE Ustaking ADD COLUMN `multiminequalodds2` REAL DEFAULT 1000;"
        sqlcomm7 = New System.Data.SQLite.SQLiteCommand(sqlstring7, msconn)
        ' The commands run in declaration order, from sqlcomm through sqlcomm7. A failure part way
        ' through leaves the earlier columns added and the later ones absent.
        Try
            msconn.Open()
            sqlcomm.ExecuteNonQuery()
            sqlcomm2.ExecuteNonQuery()
            sqlcomm3.ExecuteNonQuery()
            sqlcomm4.ExecuteNonQuery()
            sqlcomm5.ExecuteNonQuery()
            sqlcomm6.ExecuteNonQuery()
            sqlcomm7.ExecuteNonQuery()
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds a TEXT flag and a REAL value to Ustaking, checking only for sawstoppercheck.
    ''' </summary>
    Public Sub checkformissingcolumns12()
        Dim msconstr As String = "Data Source=" & dblink & "\settings\ustaking.db3;Version=3;"
        Dim msconn As System.Data.SQLite.SQLiteConnection
        Dim mscomd As System.Data.SQLite.SQLiteCommand
        Dim msstr As String
        Dim sqlstring As String
        Dim sqlcomm As System.Data.SQLite.SQLiteCommand
        Dim sqlstring2 As String
        Dim sqlcomm2 As System.Data.SQLite.SQLiteCommand

        Dim curr As Integer = 0
        msconn = New System.Data.SQLite.SQLiteConnection(msconstr)
        ' The probed name matches the first ALTER below. The extra spaces before TEXT in that
        ' ALTER do not affect the stored column name.
        msstr = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='sawstoppercheck';"
        mscomd = New System.Data.SQLite.SQLiteCommand(msstr, msconn)
        Try
            msconn.Open()
            curr = Convert.ToInt32(mscomd.ExecuteScalar)
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
        If curr > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        sqlstring = " ALTER TABLE Ustaking ADD COLUMN `sawstoppercheck`  TEXT DEFAULT FALSE;"
        sqlcomm = New System.Data.SQLite.SQLiteCommand(sqlstring, msconn)
        ' The value column defaults to 35 as a REAL, so existing rows read back 35.0.
        sqlstring2 = " ALTER TABLE Ustaking ADD COLUMN `sawstoppervalue` REAL DEFAULT 35;"
        sqlcomm2 = New System.Data.SQLite.SQLiteCommand(sqlstring2, msconn)
        Try
            msconn.Open()
            sqlcomm.ExecuteNonQuery()
            sqlcomm2.ExecuteNonQuery()
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds a single includecancel flag to Ustaking. This is the smallest member of the series,
    ''' with one probe and one ALTER.
    ''' </summary>
    Public Sub checkformissingcolumns13()
        Dim msconstr As String = "Data Source=" & dblink & "\settings\ustaking.db3;Version=3;"
        Dim msconn As System.Data.SQLite.SQLiteConnection
        Dim mscomd As System.Data.SQLite.SQLiteCommand
        Dim msstr As String
        Dim sqlstring As String
        Dim sqlcomm As System.Data.SQLite.SQLiteCommand

        Dim curr As Integer = 0
        msconn = New System.Data.SQLite.SQLiteConnection(msconstr)
        ' Because only one column is added, the probe fully decides whether this method's change
        ' is present.
        msstr = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='includecancel';"
        mscomd = New System.Data.SQLite.SQLiteCommand(msstr, msconn)
        Try
            msconn.Open()
            curr = Convert.ToInt32(mscomd.ExecuteScalar)
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
        If curr > 0 Then
            updatescomplete = True
            Exit Sub
        End If

        ' Existing rows get FALSE as their default. New inserts that omit the column get the same
        ' value.
        sqlstring = " ALTER TABLE Ustaking ADD COLUMN `includecancel`  TEXT DEFAULT FALSE;"
        sqlcomm = New System.Data.SQLite.SQLiteCommand(sqlstring, msconn)
        ' Close runs here and again in Finally. Whichever path is taken, the connection is closed
        ' before the method returns.
        Try
            msconn.Open()
            sqlcomm.ExecuteNonQuery()
            msconn.Close()
        Catch sqlex As System.Data.SQLite.SQLiteException
            System.Windows.Forms.MessageBox.Show(sqlex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            msconn.Close()
        End Try
    End Sub

End Module
