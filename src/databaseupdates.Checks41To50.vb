Imports System.Data.SQLite

Partial Module databaseupdates

    ''' <summary>
    ''' Decides whether ustaking2 needs filling by comparing counts, not by finding which profiles
    ''' lack rows. Example: 12 rows in ustaking and 9 in ustaking2 differ, so every profile is
    ''' passed on, not only the absent ones. Counts of 12 and 12, or 0 and 0, do nothing.
    ''' </summary>
    Public Sub addanymissingdefaultrows()
        Dim SQLconnect25 As SQLite.SQLiteConnection
        Dim SQLcommand25 As SQLiteCommand
        Dim SQLcommand252 As SQLiteCommand

        ' COUNT(uniquev) counts only rows whose uniquev is not null, so rows with a null uniquev
        ' take no part in the comparison.
        Dim sSQL25 As String = "SELECT COUNT(uniquev) FROM ustaking;"
        Dim sSQL252 As String = "SELECT COUNT(uniquev) FROM ustaking2;"

        ' Both count commands share this connection, so the two counts are read during a single
        ' Open.
        SQLconnect25 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand25 = New SQLiteCommand(sSQL25, SQLconnect25)
        SQLcommand252 = New SQLiteCommand(sSQL252, SQLconnect25)

        ' Both counters start at 0 and keep that value if a query fails. If the first query fails,
        ' the second never runs, both stay 0 and nothing is added. If only the ustaking2 count
        ' fails while ustaking has rows, the mismatch branch runs.
        Dim counter25 As Integer = 0
        Dim counter252 As Integer = 0

        Try
            SQLconnect25.Open()
            counter25 = Convert.ToInt32(SQLcommand25.ExecuteScalar)
            counter252 = Convert.ToInt32(SQLcommand252.ExecuteScalar)

            ' Closing here and again in Finally is harmless, since Close on an already closed
            ' ADO.NET connection does nothing. The Finally call is the one that covers the error
            ' path.
            SQLconnect25.Close()

        Catch ex As SQLiteException
            ' Only SQLiteException is caught. Any other exception type leaves the method once
            ' Finally has closed the connection.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect25.Close()

        End Try

        ' The empty Then branch means matching counts leave both tables untouched.
        If counter25 = counter252 Then
        Else
            Dim profiles As New ArrayList

            ' Any exception, whether from getallprofiles or from one profile, ends the loop.
            ' Profiles handled before it keep their rows, and the user sees one generic message
            ' without the error text.
            Try
                profiles = getallprofiles()
                Dim loop8 As Integer

                ' An empty profile list makes this loop run zero times.
                For loop8 = 0 To profiles.Count - 1
                    ' Each item goes through CStr, so a Nothing entry would arrive as an empty
                    ' string.
                    addstakingdefaultrows2(CStr(profiles.Item(loop8)))
                Next

            Catch ex As Exception
                MessageBox.Show("Issue Creating 2nd Settings Database", "Issue", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' autorefresh is the marker for both columns below. autoearly is only ever added in the same
    ''' run as autorefresh, so its presence is inferred from the marker and never checked on its
    ''' own.
    ''' </summary>
    Public Sub checkformissingcolumns41()

        'this column will be added all the time
        'this is a temp solution, once the first column exists niether should. just preserve this

        Dim SQLconnect152 As SQLite.SQLiteConnection
        Dim SQLcommand152 As SQLiteCommand
        Dim sSQL152 As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='autorefresh';"

        SQLconnect152 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand152 = New SQLiteCommand(sSQL152, SQLconnect152)
        Dim counter152 As Integer = 0

        Try
            SQLconnect152.Open()
            ' A failure here leaves counter152 at 0, which sends control to the ALTER branch. If
            ' the column does exist, SQLite then rejects the ALTER with a duplicate column name
            ' error, shown in the message box.
            counter152 = Convert.ToInt32(SQLcommand152.ExecuteScalar)
            SQLconnect152.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect152.Close()

        End Try

        ' Any count above 0 means present. A column name cannot appear twice in one table, so the
        ' value is 0 or 1.
        If counter152 > 0 Then
            updatescomplete = True
        Else
            ' SQLite gives existing rows the DEFAULT, so after this runs every current Usettings
            ' row reads 10 for autorefresh and 300 for autoearly.
            Dim sSQL152X As String = " ALTER TABLE Usettings ADD COLUMN `autorefresh` INTEGER DEFAULT 10;"
            Dim sSQL153X As String = " ALTER TABLE Usettings ADD COLUMN `autoearly` INTEGER DEFAULT 300;"

            Dim SQLcommand153Y As SQLiteCommand = New SQLiteCommand(sSQL152X, SQLconnect152)
            Dim SQLcommand153Z As SQLiteCommand = New SQLiteCommand(sSQL153X, SQLconnect152)

            Try
                ' The same connection object, closed after the first phase, is reopened for the
                ' second.
                SQLconnect152.Open()
                ' The statements run without a transaction, so each one commits on its own. If
                ' autorefresh is added and autoearly then fails, the next run finds the marker and
                ' never retries autoearly.
                SQLcommand153Y.ExecuteNonQuery()
                SQLcommand153Z.ExecuteNonQuery()

                SQLconnect152.Close()

            Catch ex As SQLiteException
                ' The message box blocks until the user dismisses it. Finally then closes the
                ' connection and the routine returns normally to its caller.
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                SQLconnect152.Close()
            End Try


        End If
    End Sub

    ''' <summary>
    ''' Uses ukdogsdistancelist as the marker for four columns: the UK and Australian lists plus
    ''' their x counterparts. The other three are never checked on their own.
    ''' </summary>
    Public Sub checkformissingcolumns42()

        'this column will be added all the time
        'this is a temp solution, once the first column exists niether should. just preserve this

        Dim SQLconnect152 As SQLite.SQLiteConnection
        Dim SQLcommand152 As SQLiteCommand
        Dim sSQL152 As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='ukdogsdistancelist';"

        SQLconnect152 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand152 = New SQLiteCommand(sSQL152, SQLconnect152)
        Dim counter152 As Integer = 0

        Try
            SQLconnect152.Open()
            counter152 = Convert.ToInt32(SQLcommand152.ExecuteScalar)
            SQLconnect152.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect152.Close()

        End Try

        If counter152 > 0 Then
            updatescomplete = True
        Else
            ' The default is a comma-separated list of 23 distances, 0200m to 1300m in 50m steps,
            ' followed by NK, making 24 entries. The Australian column gets the same list.
            Dim sSQL152X As String = " ALTER TABLE Usettings ADD COLUMN `ukdogsdistancelist` TEXT DEFAULT '0200m,0250m,0300m,0350m,0400m,0450m,0500m,0550m,0600m,0650m,0700m,0750m,0800m,0850m,0900m,0950m,1000m,1050m,1100m,1150m,1200m,1250m,1300m,NK';"
            ' Existing rows get an empty string rather than null in the x columns.
            Dim sSQL152X2 As String = " ALTER TABLE Usettings ADD COLUMN `ukdogsdistancelistx` TEXT DEFAULT '';"
            Dim sSQL153X As String = " ALTER TABLE Usettings ADD COLUMN `ausdogsdistancelist` TEXT DEFAULT '0200m,0250m,0300m,0350m,0400m,0450m,0500m,0550m,0600m,0650m,0700m,0750m,0800m,0850m,0900m,0950m,1000m,1050m,1100m,1150m,1200m,1250m,1300m,NK';"
            Dim sSQL153X2 As String = " ALTER TABLE Usettings ADD COLUMN `ausdogsdistancelistx` TEXT DEFAULT '';"

            Dim SQLcommand153Y As SQLiteCommand = New SQLiteCommand(sSQL152X, SQLconnect152)
            Dim SQLcommand154Y As SQLiteCommand = New SQLiteCommand(sSQL152X2, SQLconnect152)
            Dim SQLcommand153Z As SQLiteCommand = New SQLiteCommand(sSQL153X, SQLconnect152)
            Dim SQLcommand154Z As SQLiteCommand = New SQLiteCommand(sSQL153X2, SQLconnect152)

            Try
                SQLconnect152.Open()
                ' Order matters for recovery. A failure after this first statement leaves the
                ' marker in place, so the later columns would not be retried on the next run.
                SQLcommand153Y.ExecuteNonQuery()
                SQLcommand154Y.ExecuteNonQuery()
                SQLcommand153Z.ExecuteNonQuery()
                SQLcommand154Z.ExecuteNonQuery()

                SQLconnect152.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                SQLconnect152.Close()
            End Try


        End If
    End Sub

    Public Sub checkformissingcolumns43()

        'this column will be added all the time
        'this is a temp solution, once the first column exists niether should. just preserve this

        Dim SQLconnect152 As SQLite.SQLiteConnection
        Dim SQLcommand152 As SQLiteCommand
        ' The marker lives in Ustaking2, the table counted as ustaking2 above. SQLite matches
        ' table names without regard to case.
        Dim sSQL152 As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking2') WHERE name='multicheck100';"

        SQLconnect152 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand152 = New SQLiteCommand(sSQL152, SQLconnect152)
        Dim counter152 As Integer = 0

        Try
            SQLconnect152.Open()
            counter152 = Convert.ToInt32(SQLcommand152.ExecuteScalar)
            SQLconnect152.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect152.Close()

        End Try

        If counter152 > 0 Then
            ' Unlike the other checks in this module, finding the marker here sets updatescomplete
            ' to False. Code that reads the flag right after this routine sees False whenever
            ' multicheck100 already exists.
            updatescomplete = False
        Else
            ' FALSE is SQLite's keyword for the integer 0, used here as the default of a TEXT
            ' column. multicheck101 gets the same default.
            Dim sSQL152X As String = " ALTER TABLE Ustaking2 ADD COLUMN `multicheck100` TEXT DEFAULT FALSE;"
            Dim sSQL152X2 As String = " ALTER TABLE Ustaking2 ADD COLUMN `multicheck101` TEXT DEFAULT FALSE;"

            ' The four multiselections columns are INTEGER. The first pair defaults to 0 and 1,
            ' and both v columns default to 2.
            Dim sSQL153X As String = " ALTER TABLE Ustaking2 ADD COLUMN `multiselections1` INTEGER DEFAULT 0;"
            Dim sSQL153X2 As String = " ALTER TABLE Ustaking2 ADD COLUMN `multiselections2` INTEGER DEFAULT 1;"

            Dim sSQL163X As String = " ALTER TABLE Ustaking2 ADD COLUMN `multiselections1v` INTEGER DEFAULT 2;"
            Dim sSQL163X2 As String = " ALTER TABLE Ustaking2 ADD COLUMN `multiselections2v` INTEGER DEFAULT 2;"

            Dim SQLcommand153Y As SQLiteCommand = New SQLiteCommand(sSQL152X, SQLconnect152)
            Dim SQLcommand155Y As SQLiteCommand = New SQLiteCommand(sSQL152X2, SQLconnect152)

            Dim SQLcommand154Y As SQLiteCommand = New SQLiteCommand(sSQL153X, SQLconnect152)
            Dim SQLcommand156Y As SQLiteCommand = New SQLiteCommand(sSQL153X2, SQLconnect152)

            Dim SQLcommand164Y As SQLiteCommand = New SQLiteCommand(sSQL163X, SQLconnect152)
            Dim SQLcommand165Y As SQLiteCommand = New SQLiteCommand(sSQL163X2, SQLconnect152)

            ' All six ALTERs run in declaration order on one open connection: the multicheck pair
            ' first, then multiselections1 and 2, then the v pair.
            Try
                SQLconnect152.Open()
                SQLcommand153Y.ExecuteNonQuery()
                SQLcommand155Y.ExecuteNonQuery()

                SQLcommand154Y.ExecuteNonQuery()
                SQLcommand156Y.ExecuteNonQuery()

                SQLcommand164Y.ExecuteNonQuery()
                SQLcommand165Y.ExecuteNonQuery()

                SQLconnect152.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                SQLconnect152.Close()
            End Try


        End If
    End Sub

    ''' <summary>
    ''' onepointneg is both the marker and the only column added, so the check alone decides whether
    ''' any work is left.
    ''' </summary>
    Public Sub checkformissingcolumns44()

        'this column added for 1 x point neg problems

        Dim SQLconnect152 As SQLite.SQLiteConnection
        Dim SQLcommand152 As SQLiteCommand
        ' Targets Ustaking, the table counted as ustaking in addanymissingdefaultrows.
        Dim sSQL152 As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='onepointneg';"

        SQLconnect152 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand152 = New SQLiteCommand(sSQL152, SQLconnect152)
        Dim counter152 As Integer = 0

        Try
            SQLconnect152.Open()
            counter152 = Convert.ToInt32(SQLcommand152.ExecuteScalar)
            SQLconnect152.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect152.Close()

        End Try

        If counter152 > 0 Then
            updatescomplete = True
        Else
            ' Existing rows take FALSE, SQLite's 0, as their value for the new column.
            Dim sSQL152X As String = " ALTER TABLE Ustaking ADD COLUMN `onepointneg` TEXT DEFAULT FALSE;"

            Dim SQLcommand153Y As SQLiteCommand = New SQLiteCommand(sSQL152X, SQLconnect152)

            Try
                SQLconnect152.Open()
                SQLcommand153Y.ExecuteNonQuery()

                SQLconnect152.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                SQLconnect152.Close()
            End Try


        End If
    End Sub

    ''' <summary>
    ''' Same single-column pattern as checkformissingcolumns44, here for layonepointneg in Ustaking.
    ''' </summary>
    Public Sub checkformissingcolumns45()

        'this column added for 1 x point neg problems

        Dim SQLconnect152 As SQLite.SQLiteConnection
        Dim SQLcommand152 As SQLiteCommand
        ' This marker string must match the name in the ALTER below exactly. Otherwise the count
        ' stays 0 on every run, and each run after the first fails its ALTER as a duplicate
        ' column.
        Dim sSQL152 As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='layonepointneg';"

        SQLconnect152 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand152 = New SQLiteCommand(sSQL152, SQLconnect152)
        Dim counter152 As Integer = 0

        Try
            SQLconnect152.Open()
            counter152 = Convert.ToInt32(SQLcommand152.ExecuteScalar)
            SQLconnect152.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect152.Close()

        End Try

        If counter152 > 0 Then
            updatescomplete = True
        Else
            Dim sSQL152X As String = " ALTER TABLE Ustaking ADD COLUMN `layonepointneg` TEXT DEFAULT FALSE;"

            Dim SQLcommand153Y As SQLiteCommand = New SQLiteCommand(sSQL152X, SQLconnect152)

            Try
                SQLconnect152.Open()
                SQLcommand153Y.ExecuteNonQuery()

                SQLconnect152.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                SQLconnect152.Close()
            End Try


        End If
    End Sub

    ''' <summary>
    ''' Single-column check for parlaydaily in Ustaking, following the pattern of
    ''' checkformissingcolumns44.
    ''' </summary>
    Public Sub checkformissingcolumns46()

        'this column added for daily parlay

        Dim SQLconnect152 As SQLite.SQLiteConnection
        Dim SQLcommand152 As SQLiteCommand
        Dim sSQL152 As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='parlaydaily';"

        SQLconnect152 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand152 = New SQLiteCommand(sSQL152, SQLconnect152)
        Dim counter152 As Integer = 0

        Try
            SQLconnect152.Open()
            counter152 = Convert.ToInt32(SQLcommand152.ExecuteScalar)
            SQLconnect152.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect152.Close()

        End Try

        If counter152 > 0 Then
            updatescomplete = True
        Else
            ' Existing rows get FALSE, SQLite's 0, for parlaydaily.
            Dim sSQL152X As String = " ALTER TABLE Ustaking ADD COLUMN `parlaydaily` TEXT DEFAULT FALSE;"

            Dim SQLcommand153Y As SQLiteCommand = New SQLiteCommand(sSQL152X, SQLconnect152)

            Try
                SQLconnect152.Open()
                SQLcommand153Y.ExecuteNonQuery()

                SQLconnect152.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                SQLconnect152.Close()
            End Try


        End If
    End Sub

    ''' <summary>
    ''' Single-column check for resumeupdateprofit in Ustaking.
    ''' </summary>
    Public Sub checkformissingcolumns47()

        'this column added for resume after continue

        Dim SQLconnect152 As SQLite.SQLiteConnection
        Dim SQLcommand152 As SQLiteCommand
        ' Each routine opens its own connection for the check and, when needed, reopens it for the
        ' ALTER. It does not depend on any other check in this module having run first.
        Dim sSQL152 As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='resumeupdateprofit';"

        SQLconnect152 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand152 = New SQLiteCommand(sSQL152, SQLconnect152)
        Dim counter152 As Integer = 0

        Try
            SQLconnect152.Open()
            counter152 = Convert.ToInt32(SQLcommand152.ExecuteScalar)
            SQLconnect152.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect152.Close()

        End Try

        If counter152 > 0 Then
            updatescomplete = True
        Else
            Dim sSQL152X As String = " ALTER TABLE Ustaking ADD COLUMN `resumeupdateprofit` TEXT DEFAULT FALSE;"

            Dim SQLcommand153Y As SQLiteCommand = New SQLiteCommand(sSQL152X, SQLconnect152)

            Try
                SQLconnect152.Open()
                SQLcommand153Y.ExecuteNonQuery()

                SQLconnect152.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                SQLconnect152.Close()
            End Try


        End If
    End Sub

    ''' <summary>
    ''' parlaytargetc marks five Ustaking columns: target and stop, each as a TEXT flag with a REAL
    ''' value, plus parlayignore.
    ''' </summary>
    Public Sub checkformissingcolumns48()

        'this column added for parlay target and stop

        Dim SQLconnect152 As SQLite.SQLiteConnection
        Dim SQLcommand152 As SQLiteCommand
        Dim sSQL152 As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='parlaytargetc';"

        SQLconnect152 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand152 = New SQLiteCommand(sSQL152, SQLconnect152)
        Dim counter152 As Integer = 0

        Try
            SQLconnect152.Open()
            counter152 = Convert.ToInt32(SQLcommand152.ExecuteScalar)
            SQLconnect152.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect152.Close()

        End Try

        If counter152 > 0 Then
            updatescomplete = True
        Else
            Dim sSQL152X As String = " ALTER TABLE Ustaking ADD COLUMN `parlaytargetc` TEXT DEFAULT FALSE;"
            ' The REAL value columns default to 5, so existing rows read 5 for both parlaytargetv
            ' and parlaystopv.
            Dim sSQL153X As String = " ALTER TABLE Ustaking ADD COLUMN `parlaytargetv` REAL DEFAULT 5;"
            Dim sSQL154X As String = " ALTER TABLE Ustaking ADD COLUMN `parlaystopc` TEXT DEFAULT FALSE;"
            Dim sSQL155X As String = " ALTER TABLE Ustaking ADD COLUMN `parlaystopv` REAL DEFAULT 5;"
            Dim sSQL156X As String = " ALTER TABLE Ustaking ADD COLUMN `parlayignore` TEXT DEFAULT FALSE;"

            Dim SQLcommand153Y As SQLiteCommand = New SQLiteCommand(sSQL152X, SQLconnect152)
            Dim SQLcommand154Y As SQLiteCommand = New SQLiteCommand(sSQL153X, SQLconnect152)
            Dim SQLcommand155Y As SQLiteCommand = New SQLiteCommand(sSQL154X, SQLconnect152)
            Dim SQLcommand156Y As SQLiteCommand = New SQLiteCommand(sSQL155X, SQLconnect152)
            Dim SQLcommand157Y As SQLiteCommand = New SQLiteCommand(sSQL156X, SQLconnect152)


            Try
                SQLconnect152.Open()
                ' These are five separate commits. A failure at parlaystopv, say, leaves
                ' parlaytargetc, parlaytargetv and parlaystopc added and parlaystopv and
                ' parlayignore absent. The marker check then skips them on every later run.
                SQLcommand153Y.ExecuteNonQuery()
                SQLcommand154Y.ExecuteNonQuery()
                SQLcommand155Y.ExecuteNonQuery()
                SQLcommand156Y.ExecuteNonQuery()
                SQLcommand157Y.ExecuteNonQuery()

                SQLconnect152.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                SQLconnect152.Close()
            End Try


        End If
    End Sub

    ''' <summary>
    ''' parlaybespokec marks itself and parlaylistv, which are added together in one run.
    ''' </summary>
    Public Sub checkformissingcolumns49()

        Dim SQLconnect152 As SQLite.SQLiteConnection
        Dim SQLcommand152 As SQLiteCommand
        Dim sSQL152 As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='parlaybespokec';"

        SQLconnect152 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand152 = New SQLiteCommand(sSQL152, SQLconnect152)
        Dim counter152 As Integer = 0

        Try
            SQLconnect152.Open()
            counter152 = Convert.ToInt32(SQLcommand152.ExecuteScalar)
            SQLconnect152.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect152.Close()

        End Try

        If counter152 > 0 Then
            updatescomplete = True
        Else
            Dim sSQL152X As String = " ALTER TABLE Ustaking ADD COLUMN `parlaybespokec` TEXT DEFAULT FALSE;"
            ' The default holds ten values, 5 to 50 in steps of 5, stored as one comma-separated
            ' TEXT value.
            Dim sSQL153X As String = " ALTER TABLE Ustaking ADD COLUMN `parlaylistv` TEXT DEFAULT '5,10,15,20,25,30,35,40,45,50';"
            Dim SQLcommand153Y As SQLiteCommand = New SQLiteCommand(sSQL152X, SQLconnect152)
            Dim SQLcommand154Y As SQLiteCommand = New SQLiteCommand(sSQL153X, SQLconnect152)

            Try
                SQLconnect152.Open()
                SQLcommand153Y.ExecuteNonQuery()
                SQLcommand154Y.ExecuteNonQuery()

                SQLconnect152.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                SQLconnect152.Close()
            End Try


        End If
    End Sub

    ''' <summary>
    ''' Single-column check for parlayretainstakec in Ustaking.
    ''' </summary>
    Public Sub checkformissingcolumns50()

        Dim SQLconnect152 As SQLite.SQLiteConnection
        Dim SQLcommand152 As SQLiteCommand
        Dim sSQL152 As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='parlayretainstakec';"

        SQLconnect152 = New SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        SQLcommand152 = New SQLiteCommand(sSQL152, SQLconnect152)
        Dim counter152 As Integer = 0

        Try
            SQLconnect152.Open()
            counter152 = Convert.ToInt32(SQLcommand152.ExecuteScalar)
            SQLconnect152.Close()

        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SQLconnect152.Close()

        End Try

        If counter152 > 0 Then
            updatescomplete = True
        Else
            ' Existing rows get FALSE, SQLite's 0, for the new column.
            Dim sSQL152X As String = " ALTER TABLE Ustaking ADD COLUMN `parlayretainstakec` TEXT DEFAULT FALSE;"

            Dim SQLcommand153Y As SQLiteCommand = New SQLiteCommand(sSQL152X, SQLconnect152)

            Try
                SQLconnect152.Open()
                SQLcommand153Y.ExecuteNonQuery()

                SQLconnect152.Close()

            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                SQLconnect152.Close()
            End Try


        End If

    End Sub


End Module
