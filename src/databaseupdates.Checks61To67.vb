Imports System.Data.SQLite

Partial Module databaseupdates

    ''' <summary>
    ''' Runs on every start: once lastrefresh exists only the count query runs, so no ALTER is
    ''' repeated. dblink must already hold the data folder.
    ''' </summary>
    Public Sub checkformissingcolumns61() 'Fix to add new table type Uuser - add lastrefresh
        'Setup the connection and temp dataset
        Dim cheddarConn As New System.Data.SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\usersettings.db3;Version=3;")
        Dim cheddarDB As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Uuser') WHERE name='lastrefresh';"
        Dim cheddarDA As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarDB, cheddarConn)
        ' Stays 0 if the count query throws, so the ALTER is still tried; on an existing column it
        ' fails with a duplicate column error shown to the user.
        Dim thereturncheck As Integer = 0

        'Create and execute Sql
        Try
            cheddarConn.Open()
            thereturncheck = Convert.ToInt32(cheddarDA.ExecuteScalar)
            cheddarConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Closes the connection when Open or the query throws; after the Close in the Try it
            ' has no further effect.
            cheddarConn.Close()
        End Try

        ' Existing rows take the DEFAULT below, so every user row gets a lastrefresh value without
        ' an UPDATE.
        If thereturncheck > 0 Then
            updatescomplete = True
        Else
            'Alter the table to add column lastrefresh
            Dim cheddarsql As String = " ALTER TABLE Uuser ADD COLUMN `lastrefresh` INTEGER DEFAULT 1672531200;"  'default date ID 1672531200 = 1-1-23

            Dim cheddarcommand As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarsql, cheddarConn)

            Try
                cheddarConn.Open()
                cheddarcommand.ExecuteNonQuery()
                cheddarConn.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                cheddarConn.Close()
            End Try
        End If
    End Sub

    Public Sub checkformissingcolumns62() 'Fix to add new table type Ustaking - add treatloss settings
        'Setup the connection and temp dataset
        Dim cheddarConn As New System.Data.SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        ' Only the first of the two new columns is checked, so both ALTERs below must stay
        ' together and in this order.
        Dim cheddarDB As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='lay14treatloss';"
        Dim cheddarDA As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarDB, cheddarConn)
        Dim thereturncheck As Integer = 0

        'Create and execute Sql
        Try
            cheddarConn.Open()
            thereturncheck = Convert.ToInt32(cheddarDA.ExecuteScalar)
            cheddarConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cheddarConn.Close()
        End Try

        If thereturncheck > 0 Then
            updatescomplete = True
        Else
            'Alter the table to add column lay14treatloss and lay1pointtreatloss
            Dim cheddarsql As String = " ALTER TABLE Ustaking ADD COLUMN `lay14treatloss` TEXT DEFAULT FALSE;" 'default setting TRUE sets the treat as loss value - false |we compute (1/odds) X (2% of bank)
            Dim cheddarsql2 As String = " ALTER TABLE Ustaking ADD COLUMN `lay1pointtreatloss` TEXT DEFAULT FALSE;" 'default setting TRUE sets the treat as loss value - false |we compute (1.09/odds) X (pts %odds of bank)

            Dim cheddarcommand As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarsql, cheddarConn)
            Dim cheddarcommand2 As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarsql2, cheddarConn)

            Try
                cheddarConn.Open()
                ' If this ALTER throws, the second one is skipped. If only the second throws,
                ' lay14treatloss now exists, so later starts never retry lay1pointtreatloss.
                cheddarcommand.ExecuteNonQuery()
                cheddarcommand2.ExecuteNonQuery()
                cheddarConn.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                cheddarConn.Close()
            End Try
        End If
    End Sub

    Public Sub checkformissingcolumns63() 'Fix to add new table type Ustaking2 - add winningbettarget toggle and value
        'Setup the connection and temp dataset
        Dim cheddarConn As New System.Data.SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        ' Presence of winningbetstargetc alone stands for both columns added below.
        Dim cheddarDB As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking2') WHERE name='winningbetstargetc';"
        Dim cheddarDA As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarDB, cheddarConn)
        Dim thereturncheck As Integer = 0

        'Create and execute Sql
        Try
            cheddarConn.Open()
            thereturncheck = Convert.ToInt32(cheddarDA.ExecuteScalar)
            cheddarConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cheddarConn.Close()
        End Try

        If thereturncheck > 0 Then
            updatescomplete = False
        Else
            'Alter the table to add column winningbetstargetc and winningbetstargetv
            Dim cheddarsql As String = " ALTER TABLE Ustaking2 ADD COLUMN `winningbetstargetc` TEXT DEFAULT FALSE;" 'default setting FALSE - toggle for tracking only winning lay bets based on value
            Dim cheddarsql2 As String = " ALTER TABLE Ustaking2 ADD COLUMN `winningbetstargetv` INTEGER DEFAULT 2;" 'default target value 2 for winning lay bets

            Dim cheddarcommand As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarsql, cheddarConn)
            Dim cheddarcommand2 As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarsql2, cheddarConn)

            Try
                cheddarConn.Open()
                ' Same pairing as check 62: a failure on the second ALTER is not retried, because
                ' the checked column already exists.
                cheddarcommand.ExecuteNonQuery()
                cheddarcommand2.ExecuteNonQuery()
                cheddarConn.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                cheddarConn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' data.db3 and dataarchive.db3 each hold a log table, and check 65 adds the same column to the
    ''' archive, so both checks must run.
    ''' </summary>
    Public Sub checkformissingcolumns64() 'Fix to add new table type data.log - add new Winners Column
        'Setup the connection and temp dataset
        Dim cheddarConn As New System.Data.SQLite.SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")
        Dim cheddarDB As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('log') WHERE name='Winners';"
        Dim cheddarDA As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarDB, cheddarConn)
        Dim thereturncheck As Integer = 0

        'Create and execute Sql
        Try
            cheddarConn.Open()
            thereturncheck = Convert.ToInt32(cheddarDA.ExecuteScalar)
            cheddarConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cheddarConn.Close()
        End Try

        If thereturncheck > 0 Then
            updatescomplete = True
        Else
            'Alter the table to add column Winners
            Dim cheddarsql As String = " ALTER TABLE log ADD COLUMN `Winners` INTEGER DEFAULT 0;"  'default value when winners recorded is null then 0 value added to previous totals

            Dim cheddarcommand As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarsql, cheddarConn)

            Try
                cheddarConn.Open()
                cheddarcommand.ExecuteNonQuery()
                cheddarConn.Close()
            Catch ex As SQLiteException
                MessageBox.Show("Error updating database. Contact Support with a copy of the Daily Bet Log. Error - " & ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' This check also writes the error to the log, besides showing it, so a failed
                ' history upgrade can be traced later.
                logging.savelog("Error Check64 - " & ex.Message)
            Finally
                cheddarConn.Close()
            End Try
        End If
    End Sub

    Public Sub checkformissingcolumns65() 'Fix to add new table type dataarchive.log - add new Winners Column
        'Setup the connection and temp dataset
        Dim cheddarConn As New System.Data.SQLite.SQLiteConnection("Data Source=" & dblink & "\history\dataarchive.db3;Version=3;")
        Dim cheddarDB As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('log') WHERE name='Winners';"
        Dim cheddarDA As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarDB, cheddarConn)
        Dim thereturncheck As Integer = 0

        'Create and execute Sql
        Try
            cheddarConn.Open()
            thereturncheck = Convert.ToInt32(cheddarDA.ExecuteScalar)
            cheddarConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cheddarConn.Close()
        End Try

        If thereturncheck > 0 Then
            updatescomplete = True
        Else
            'Alter the table to add column Winners
            Dim cheddarsql As String = " ALTER TABLE log ADD COLUMN `Winners` INTEGER DEFAULT 0;"  'default value when winners recorded is null then 0 value added to previous totals

            Dim cheddarcommand As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarsql, cheddarConn)

            Try
                cheddarConn.Open()
                cheddarcommand.ExecuteNonQuery()
                cheddarConn.Close()
            Catch ex As SQLiteException
                MessageBox.Show("Error updating database. Contact Support with a copy of the Daily Bet Log. Error - " & ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                logging.savelog("Error Check66 - " & ex.Message)
            Finally
                cheddarConn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Usettings is read from ustaking.db3, not from usersettings.db3.
    ''' </summary>
    Public Sub checkformissingcolumns66() 'Fix to add new table type Usettings - add fastresults
        'Setup the connection and temp dataset
        Dim cheddarConn As New System.Data.SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim cheddarDB As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Usettings') WHERE name='fastresults';"
        Dim cheddarDA As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarDB, cheddarConn)
        Dim thereturncheck As Integer = 0

        'Create and execute Sql
        Try
            cheddarConn.Open()
            thereturncheck = Convert.ToInt32(cheddarDA.ExecuteScalar)
            cheddarConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cheddarConn.Close()
        End Try

        If thereturncheck > 0 Then
            updatescomplete = True
        Else
            'Alter the table to add column fastresults
            Dim cheddarsql As String = " ALTER TABLE Usettings ADD COLUMN `fastresults` TEXT DEFAULT FALSE;" 'default setting false = recording results at the settings result checks

            ' Only SQLiteException is caught in these checks; any other exception passes to the
            ' caller.
            Dim cheddarcommand As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarsql, cheddarConn)

            Try
                cheddarConn.Open()
                cheddarcommand.ExecuteNonQuery()
                cheddarConn.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                cheddarConn.Close()
            End Try
        End If
    End Sub

    Public Sub checkformissingcolumns67() 'Fix to add new table type Ustaking - add systemfastresults
        'Setup the connection and temp dataset
        Dim cheddarConn As New System.Data.SQLite.SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim cheddarDB As String = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='systemfastresults';"
        Dim cheddarDA As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarDB, cheddarConn)
        Dim thereturncheck As Integer = 0

        'Create and execute Sql
        Try
            cheddarConn.Open()
            thereturncheck = Convert.ToInt32(cheddarDA.ExecuteScalar)
            cheddarConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cheddarConn.Close()
        End Try

        If thereturncheck > 0 Then
            updatescomplete = True
        Else
            'Alter the table to add column systemfastresults
            Dim cheddarsql As String = " ALTER TABLE Ustaking ADD COLUMN `systemfastresults` TEXT DEFAULT FALSE;" 'default setting FALSE sets the option to not save results at first save

            Dim cheddarcommand As System.Data.SQLite.SQLiteCommand = New SQLiteCommand(cheddarsql, cheddarConn)

            Try
                cheddarConn.Open()
                cheddarcommand.ExecuteNonQuery()
                cheddarConn.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                cheddarConn.Close()
            End Try
        End If
    End Sub

End Module
