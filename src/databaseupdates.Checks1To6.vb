Imports System.Data.SQLite

Partial Module databaseupdates

    ' The six oldest column checks. They run only on a database that lacks the column of
    ' checkformissingcolumns7 (the chain stops at the newest check that finds its column), and what
    ' they added is the part of each table's create string that the later checks do not add. Each
    ' therefore brings its tables up to their create strings: a column the string holds and the
    ' table lacks is added with the string's type and default.

    Public Sub checkformissingcolumns6()
        addmissingcolumns("\settings\ustaking.db3", "Ustaking", createsettingstable)
        addmissingcolumns("\settings\ustaking.db3", "Ustaking2", createsettingstable2)
    End Sub

    Public Sub checkformissingcolumns5()
        addmissingcolumns("\settings\ustaking.db3", "usettings", createautosettingstable)
    End Sub

    Public Sub checkformissingcolumns4()
        addmissingcolumns("\history\data.db3", "Uflags", createflagtable)
    End Sub

    Public Sub checkformissingcolumns3()
        addmissingcolumns("\settings\usersettings.db3", "Uuser", createusertable)
    End Sub

    Public Sub checkformissingcolumns2()
        addmissingcolumns("\history\dataarchive.db3", "log", createlogtable)
    End Sub

    Public Sub checkformissingcolumns()
        addmissingcolumns("\history\data.db3", "log", createlogtable)
    End Sub

    ''' <summary>
    ''' The wanted columns are read from the create string run on an empty in-memory database. A
    ''' table that does not exist is left to its create routine.
    ''' </summary>
    Private Sub addmissingcolumns(file As String, table As String, createstring As String)
        Dim columnsql As String = "SELECT name, type, dflt_value FROM pragma_table_info(@table);"
        Dim wanted As New DataTable
        Dim present As New DataTable
        Dim conn As New SQLiteConnection("Data Source=" & dblink & file & ";Version=3;")
        Try
            Using memory As New SQLiteConnection("Data Source=:memory:;Version=3;")
                memory.Open()
                Using create As New SQLiteCommand(createstring, memory)
                    create.ExecuteNonQuery()
                End Using
                Using read As New SQLiteCommand(columnsql, memory)
                    read.Parameters.AddWithValue("@table", table)
                    wanted.Load(read.ExecuteReader())
                End Using
            End Using
            conn.Open()
            Using read As New SQLiteCommand(columnsql, conn)
                read.Parameters.AddWithValue("@table", table)
                present.Load(read.ExecuteReader())
            End Using
            If present.Rows.Count = 0 Then Exit Sub
            Dim names As New List(Of String)
            For Each row As DataRow In present.Rows
                names.Add(row("name").ToString.ToLower)
            Next
            For Each row As DataRow In wanted.Rows
                If names.Contains(row("name").ToString.ToLower) Then Continue For
                Dim sql As String = "ALTER TABLE `" & table & "` ADD COLUMN `" & row("name").ToString & "` " & row("type").ToString
                If Not row("dflt_value") Is DBNull.Value Then sql &= " DEFAULT " & row("dflt_value").ToString
                Using alter As New SQLiteCommand(sql & ";", conn)
                    alter.ExecuteNonQuery()
                End Using
            Next
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
    End Sub

End Module
