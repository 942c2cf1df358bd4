' Rebuilds the usettings table in the settings database under dblink so that it takes the schema
' held in createautosettingstable while keeping its data. The old table is renamed to usettings2,
' a new usettings is created, the shared columns are copied across and usettings2 is dropped. Each
' step opens its own connection to the same file, so the steps do not run in one transaction and a
' failure part way leaves the earlier steps in place.
Imports System.Data.SQLite

Module databasepruning


    ''' <summary>
    ''' The order matters. The rename frees the name usettings, the create builds the new schema,
    ''' the copy fills it and the drop removes the old copy. A failed step shows a message box but
    ''' does not stop the later ones, except that the drop runs only after a successful copy.
    ''' </summary>
    Public Sub pruneautosettings()

        renamecurrentautotable()
        createnewautosettingstable()
        If copyovertonewautosettingstable() Then
            dropoldtable()
        End If

    End Sub

    ''' <summary>
    ''' Errors only show a message box, so the caller cannot tell whether usettings2 was removed.
    ''' </summary>
    Public Sub dropoldtable()
        Dim dataBase As SQLiteConnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sql As String = "DROP TABLE usettings2;"

        Dim command As SQLiteCommand = New SQLiteCommand(sql, dataBase)

        Try
            dataBase.Open()
            command.ExecuteNonQuery()
            dataBase.Close()
        Catch ex As SQLiteException
            ' Handle the error
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dataBase.Close()
        End Try

    End Sub

    Public Sub renamecurrentautotable()
        Dim dataBase As SQLiteConnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        ' If a usettings2 table is already present, the rename fails and shows a message box.
        Dim sql As String = "ALTER TABLE usettings RENAME TO usettings2;"

        Dim command As SQLiteCommand = New SQLiteCommand(sql, dataBase)

        Try
            dataBase.Open()
            command.ExecuteNonQuery()
            dataBase.Close()
        Catch ex As SQLiteException
            ' Handle the error
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dataBase.Close()
        End Try
    End Sub

    Public Sub createnewautosettingstable()
        Dim dataBase As SQLiteConnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        ' createautosettingstable holds the SQL for the new table, and its columns decide which
        ' old columns are copied.
        Dim sql As String = createautosettingstable

        Dim command As SQLiteCommand = New SQLiteCommand(sql, dataBase)

        Try
            dataBase.Open()
            command.ExecuteNonQuery()
            dataBase.Close()
        Catch ex As SQLiteException
            ' Handle the error
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dataBase.Close()
        End Try

    End Sub

    Public Function copyovertonewautosettingstable() As Boolean
        ' Called after the rename, this reads the columns of the new usettings, so old columns
        ' missing from the new schema are left behind; a new column that usettings2 lacks makes
        ' the SELECT fail and the function return False.
        Dim columnnames As String = getcurrentcolumnnames()

        Dim sql2 As String = "INSERT INTO usettings(" & columnnames & ") SELECT " & columnnames & " FROM usettings2;"

        Dim dataBase2 As SQLiteConnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim command2 As SQLiteCommand = New SQLiteCommand(sql2, dataBase2)

        Try
            dataBase2.Open()
            command2.ExecuteNonQuery()
            dataBase2.Close()
            Return True
        Catch ex As SQLiteException
            ' Handle the error
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dataBase2.Close()
        End Try
        ' Reached only after a caught SQLiteException, since the Return True inside Try leaves the
        ' function once its Finally block has run.
        Return False
    End Function

    Public Function getcurrentcolumnnames() As String

        Dim namesstring As String = ""

        Dim dataBase As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Dim dataTable1 As DataSet = New DataSet
        Dim sSQLStmt As String
        Dim i As Integer

        ' The WHERE clause limits only the rows read; the column list comes from the result
        ' schema, which Fill builds even when no Default row exists.
        sSQLStmt = "SELECT * FROM usettings WHERE profile='Default';"

        ' There is no Catch, so a failure here propagates out of copyovertonewautosettingstable,
        ' because that call sits outside its Try.
        Try
            dataBase.Open()
            Dim command As SQLite.SQLiteCommand = New SQLiteCommand(sSQLStmt, dataBase)
            Using da As SQLiteDataAdapter = New SQLiteDataAdapter(command)
                da.Fill(dataTable1)
            End Using
        Finally
            dataBase.Close()
        End Try

        i = 0
        ' Builds a comma-separated list, so columns profile, a and b give "profile, a, b"; the
        ' counter i keeps the separator off the first name.
        For Each Column As DataColumn In dataTable1.Tables(0).Columns
            If Not (i = 0) Then
                namesstring = namesstring & ", "
            End If
            namesstring = namesstring & Column.ColumnName
            i = i + 1
        Next Column


        Return namesstring
    End Function

End Module
