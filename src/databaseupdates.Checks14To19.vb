Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Data.Common
Imports Microsoft.AspNet.SignalR.Client
Imports System.Security.Cryptography
Imports Newtonsoft
Imports Newtonsoft.Json
Partial Module databaseupdates


    Sub checkformissingcolumns14()

        Dim myconnection As SQLiteConnection
        Dim mytransaction As SQLiteTransaction


        Dim myadd7command As SQLiteCommand
        Dim checkhistory As Integer


        Dim commandText As String
        ' The path is built by plain concatenation, so dblink must be a folder path without a
        ' trailing backslash, or the result holds a doubled separator.
        myconnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")


        commandText = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='sel1on2c';"


        myadd7command = New SQLiteCommand(commandText, myconnection)

        ' Preset to 0 so that a failed check leaves the routine on the add branch instead of
        ' treating the schema as current.
        checkhistory = 0

        Try
            myconnection.Open()
            ' COUNT(*) comes back from SQLite as a 64-bit integer, so it is converted before being
            ' stored in the Integer.
            checkhistory = Convert.ToInt32(myadd7command.ExecuteScalar())
            myconnection.Close()
        Catch ex As SQLiteException
            ' Only SQLiteException is caught here; any other exception type, such as one from
            ' opening a bad path, propagates to the caller.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Close on an already closed connection does nothing, so calling it here again after
            ' the close inside the Try is harmless.
            myconnection.Close()
        End Try


        ' One marker column stands for the whole batch. This holds because the batch below is
        ' added inside a single transaction, so either every column exists or none does.
        If checkhistory > 0 Then
            updatescomplete = True
        Else

            Try
                ' A second connection object is built from myconnection's settings, so it points
                ' at the same ustaking.db3. The Using block disposes it even when an ALTER throws.
                Using connection As New SQLiteConnection(myconnection)

                    connection.Open()
                    ' All 69 ALTER statements share this transaction. If it is disposed without
                    ' Commit, SQLite rolls every added column back.
                    Dim transaction As SQLiteTransaction = connection.BeginTransaction()
                    Using transaction


                        Using command As New SQLiteCommand(connection)

                            ' Each ALTER must be tied to the open transaction, or it would run
                            ' outside it and escape the rollback.
                            command.Transaction = transaction
                            ' Existing rows take each new column's default. Here the default is
                            ' the unquoted keyword FALSE, stored in a TEXT column.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN    `sel1on2c`  TEXT DEFAULT FALSE"
                            command.ExecuteNonQuery()

                            ' The market, op and place columns in every group are INTEGER with
                            ' default 0.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1market1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1market2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1op1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1op2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            ' The odds columns in every group are REAL with default 1.01, not 0.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1odds1v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1odds2v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1place1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1place2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            ' The second half of each group starts at on4c and repeats the market,
                            ' op and odds pattern with indexes 3 and 4, plus place3v.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1on4c`  TEXT DEFAULT FALSE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1market3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1market4v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1op3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1op4v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1odds3v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1odds4v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel1place3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()


                            ' The sel2 group repeats the 17-column sel1 layout in the same order
                            ' and with the same defaults.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2on2c`  TEXT DEFAULT FALSE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2market1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2market2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2op1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2op2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2odds1v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2odds2v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2place1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2place2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2on4c`  TEXT DEFAULT FALSE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2market3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2market4v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2op3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2op4v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2odds3v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2odds4v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel2place3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()


                            ' The sel3 group, with the same 17-column layout.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3on2c` TEXT DEFAULT FALSE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3market1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3market2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3op1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3op2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3odds1v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3odds2v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3place1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3place2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3on4c`  TEXT DEFAULT FALSE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3market3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3market4v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3op3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3op4v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3odds3v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3odds4v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel3place3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()


                            ' The sel4 group, with the same 17-column layout.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4on2c`  TEXT DEFAULT FALSE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4market1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4market2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4op1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4op2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4odds1v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4odds2v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4place1v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4place2v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4on4c`  TEXT DEFAULT FALSE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4market3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4market4v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4op3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4op4v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4odds3v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4odds4v` REAL DEFAULT 1.01"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel4place3v` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            ' Only one sel5 column is added.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `sel5placev`  INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()


                        End Using
                        ' Reached only when all ALTERs succeeded. If any one throws, control
                        ' leaves the Using blocks before this line, the uncommitted transaction is
                        ' rolled back on dispose, and the next run finds sel1on2c missing and
                        ' tries the whole batch again.
                        transaction.Commit()
                    End Using
                    connection.Close()
                End Using
            Catch ex As SQLiteException
                ' This message appears after the rollback, so the table is left exactly as it was
                ' before the batch.
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' myconnection was already closed after the check, and the work above used the
                ' separate connection, so this call has no effect.
                myconnection.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds 21 multisingle columns to Ustaking in one transaction. It uses multisinglenobet1 as the
    ''' marker and follows the same check-then-alter pattern as checkformissingcolumns14.
    ''' </summary>
    Sub checkformissingcolumns15()

        Dim myconnection As SQLiteConnection
        Dim mytransaction As SQLiteTransaction


        Dim myadd7command As SQLiteCommand
        Dim checkhistory As Integer


        Dim commandText As String
        myconnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")


        ' The marker is also the first column added below. Because the batch is transactional, its
        ' presence implies all 21 columns exist.
        commandText = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='multisinglenobet1';"


        myadd7command = New SQLiteCommand(commandText, myconnection)

        checkhistory = 0

        Try
            myconnection.Open()
            checkhistory = Convert.ToInt32(myadd7command.ExecuteScalar())
            myconnection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myconnection.Close()
        End Try


        ' The flag is set only when the marker is found. On the add branch, updatescomplete is
        ' left as it was.
        If checkhistory > 0 Then
            updatescomplete = True
        Else

            Try
                ' A separate connection is built from myconnection's settings, so the commit or
                ' rollback stays on that connection.
                Using connection As New SQLiteConnection(myconnection)

                    connection.Open()
                    Dim transaction As SQLiteTransaction = connection.BeginTransaction()
                    Using transaction


                        Using command As New SQLiteCommand(connection)


                            command.Transaction = transaction


                            ' The nobet and check columns are TEXT with the unquoted keyword TRUE
                            ' or FALSE as their default.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN    `multisinglenobet1` TEXT DEFAULT TRUE"
                            command.ExecuteNonQuery()


                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN     `multisinglecheck3` TEXT DEFAULT TRUE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN    `multisinglecheck4` TEXT DEFAULT FALSE"
                            command.ExecuteNonQuery()

                            ' Within each pair of indexes the defaults differ: op3 and op5 default
                            ' to 1, op4 and op6 to 0, odds3 and odds5 to 1000, and odds4 and odds6
                            ' to 10.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN     `multisinglemarket3` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()


                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `multisinglemarket4` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `multisingleop3` INTEGER DEFAULT 1"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN       `multisingleop4` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `multisingleodds3` REAL DEFAULT 1000"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN     `multisingleodds4` REAL DEFAULT 10"
                            command.ExecuteNonQuery()

                            ' The domarket columns are REAL with default 0, unlike the INTEGER
                            ' market columns.
                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN       `multisingledomarket2` REAL DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN       `multisinglenobet2` TEXT DEFAULT TRUE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `multisinglecheck5` TEXT DEFAULT TRUE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `multisinglecheck6` TEXT DEFAULT FALSE"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN     `multisinglemarket5` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `multisinglemarket6` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN     `multisingleop5` INTEGER DEFAULT 1"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN     `multisingleop6` INTEGER DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `multisingleodds5` REAL DEFAULT 1000"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN      `multisingleodds6` REAL DEFAULT 10"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN       `multisingledomarket3` REAL DEFAULT 0"
                            command.ExecuteNonQuery()

                            command.CommandText = " ALTER TABLE Ustaking ADD COLUMN       `multisinglenobet3` TEXT DEFAULT TRUE"
                            command.ExecuteNonQuery()

                        End Using
                        ' Commits all 21 columns at once. A failure on any ALTER skips this line
                        ' and the transaction rolls back on dispose.
                        transaction.Commit()
                    End Using
                    connection.Close()
                End Using
            Catch ex As SQLiteException
                ' After a rollback, multisinglenobet1 is still missing, so the next call retries
                ' the full batch.
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                myconnection.Close()
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Adds a Gruss column to the log table of history\dataarchive.db3 as a single ALTER, with no
    ''' transaction.
    ''' </summary>
    Sub checkformissingcolumns16()

        Dim myconnection As SQLiteConnection
        Dim mytransaction As SQLiteTransaction


        Dim myadd7command, myupdatecommand As SQLiteCommand
        Dim checkhistory As Integer


        Dim commandText As String

        ' This routine targets the archive database, while checkformissingcolumns17 makes the same
        ' change to history\data.db3.
        myconnection = New SQLiteConnection("Data Source=" & dblink & "\history\dataarchive.db3;Version=3;")


        ' Counts log's columns named Gruss, giving 0 or 1. A missing log table also yields 0.
        commandText = "Select COUNT(*) As CNTREC FROM pragma_table_info('log') WHERE name='Gruss';"


        myadd7command = New SQLiteCommand(commandText, myconnection)

        checkhistory = 0

        Try
            myconnection.Open()
            checkhistory = Convert.ToInt32(myadd7command.ExecuteScalar())
            myconnection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myconnection.Close()
        End Try


        ' When Gruss exists nothing happens, and unlike the other routines updatescomplete is not
        ' set here.
        If checkhistory > 0 Then

        Else

            ' The quoted '0' goes into an INTEGER column, and SQLite's INTEGER affinity stores it
            ' as the number 0 in existing rows.
            commandText = " ALTER TABLE log ADD COLUMN `Gruss` INTEGER DEFAULT '0';"

            ' The check command is replaced by reusing the same variable and the same, now closed,
            ' connection, which is reopened just below.
            myadd7command = New SQLiteCommand(commandText, myconnection)

            Try
                ' A single ALTER commits on its own, so no transaction is needed for
                ' all-or-nothing behavior.
                myconnection.Open()
                myadd7command.ExecuteNonQuery()
                myconnection.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                myconnection.Close()
            End Try


        End If
    End Sub
    ''' <summary>
    ''' Adds Gruss to the log table of history\data.db3. When it was missing, it also overwrites the
    ''' usahorselist setting in ustaking.db3. The second step runs only on the add branch, so it
    ''' happens once per database that lacked the column.
    ''' </summary>
    Sub checkformissingcolumns17()

        Dim myconnection As SQLiteConnection
        Dim mytransaction As SQLiteTransaction


        Dim myadd7command, myupdatecommand As SQLiteCommand
        Dim checkhistory As Integer


        Dim commandText As String

        ' This routine checks data.db3, a different file from the dataarchive.db3 used by
        ' checkformissingcolumns16.
        myconnection = New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")


        commandText = "Select COUNT(*) As CNTREC FROM pragma_table_info('log') WHERE name='Gruss';"


        myadd7command = New SQLiteCommand(commandText, myconnection)

        checkhistory = 0

        Try
            myconnection.Open()
            checkhistory = Convert.ToInt32(myadd7command.ExecuteScalar())
            myconnection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myconnection.Close()
        End Try


        If checkhistory > 0 Then
            ' If Gruss is already present, the Usettings update below is skipped as well.
            updatescomplete = True
        Else
            ' The same statement as in checkformissingcolumns16: the quoted default becomes the
            ' integer 0 under INTEGER affinity.
            commandText = " ALTER TABLE log ADD COLUMN `Gruss` INTEGER DEFAULT '0';"

            myadd7command = New SQLiteCommand(commandText, myconnection)

            Try
                myconnection.Open()
                myadd7command.ExecuteNonQuery()
                myconnection.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                myconnection.Close()
            End Try


            Dim commandText2 As String

            ' myconnection is reassigned to a new connection on the settings database. The
            ' previous one was closed in the Finally above.
            myconnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")


            ' No WHERE clause, so every row of Usettings gets this list and any value already
            ' stored is replaced. The list holds 15 comma-separated entries, and some of them,
            ' such as Mdn Claim, contain spaces.
            commandText2 = "UPDATE Usettings SET usahorselist = 'Mdn,Mdn Claim,Claim,Allw,Hcap,Trial,Stks,Grd1,Grd2,Grd3,Grd4,Grp1,Grp2,Grp3,Grp4';"


            Dim myupdate2command = New SQLiteCommand(commandText2, myconnection)

            ' This update runs even when the ALTER above failed, because that failure is caught
            ' and shown without leaving the routine.
            Try
                myconnection.Open()
                myupdate2command.ExecuteNonQuery()
                myconnection.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                myconnection.Close()
            End Try

        End If
    End Sub

    Sub checkformissingcolumns18()

        Dim myconnection As SQLiteConnection
        Dim mytransaction As SQLiteTransaction


        Dim myadd7command As SQLiteCommand
        Dim checkhistory As Integer


        Dim commandText As String
        myconnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")


        ' The count is 1 when userclear exists and 0 otherwise, so the ALTER below runs only when
        ' the column is absent.
        commandText = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='userclear';"


        myadd7command = New SQLiteCommand(commandText, myconnection)

        checkhistory = 0

        Try
            myconnection.Open()
            checkhistory = Convert.ToInt32(myadd7command.ExecuteScalar())
            myconnection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myconnection.Close()
        End Try


        If checkhistory > 0 Then
            updatescomplete = True
        Else
            ' A trailing semicolon is accepted here. Existing rows get the unquoted keyword TRUE
            ' as their default.
            commandText = " ALTER TABLE Ustaking ADD COLUMN `userclear`  TEXT DEFAULT TRUE;"

            myadd7command = New SQLiteCommand(commandText, myconnection)

            Try
                myconnection.Open()
                myadd7command.ExecuteNonQuery()
                myconnection.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                myconnection.Close()
            End Try


        End If
    End Sub

    ''' <summary>
    ''' Adds autofavop and autofavrank to Ustaking. The first of these is the marker, and the two
    ''' statements run without a transaction.
    ''' </summary>
    Sub checkformissingcolumns19()

        Dim myconnection As SQLiteConnection
        Dim mytransaction As SQLiteTransaction


        Dim myadd7command, myadd8command As SQLiteCommand
        Dim checkhistory As Integer


        Dim commandText As String
        myconnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")


        ' Only autofavop is checked, and autofavrank is assumed to be present whenever autofavop
        ' is.
        commandText = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='autofavop';"


        myadd7command = New SQLiteCommand(commandText, myconnection)

        checkhistory = 0

        Try
            myconnection.Open()
            checkhistory = Convert.ToInt32(myadd7command.ExecuteScalar())
            myconnection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myconnection.Close()
        End Try


        If checkhistory > 0 Then
            updatescomplete = True
        Else


            ' The defaults are autofavop 1 and autofavrank 20, and every existing row takes these
            ' values.
            Dim commandText8 As String = " ALTER TABLE Ustaking ADD COLUMN `autofavop`  INTEGER DEFAULT 1;"
            Dim commandText9 As String = " ALTER TABLE Ustaking ADD COLUMN `autofavrank` INTEGER DEFAULT 20;"

            ' Both commands share myconnection, so a single Open below serves both.
            myadd7command = New SQLiteCommand(commandText8, myconnection)
            myadd8command = New SQLiteCommand(commandText9, myconnection)

            Try
                ' If Open throws an SQLiteException, neither ALTER runs and the message box
                ' reports the error.
                myconnection.Open()

                ' Each ALTER commits by itself, in this order. If the second one fails, autofavop
                ' stays added, and the next call sees the marker and skips this branch.
                myadd7command.ExecuteNonQuery()
                myadd8command.ExecuteNonQuery()


                myconnection.Close()
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                myconnection.Close()
            End Try

        End If
    End Sub


End Module
