Imports System.Data.SQLite

Module databaserenameprofiles
    ''' <summary>
    ''' Renames every Uflags row of the old profile in history\data.db3. Nothing checks that the new
    ''' name is unused, so renaming onto an existing profile merges both sets of rows under one
    ''' name.
    ''' </summary>
    Public Sub renameflagprofile(oldprofile As String, newprofile As String)

        Dim myConnection As SQLiteConnection
        ' dblink serves as the base folder for the database path. A new connection is built on
        ' every call and is never reused.
        myConnection = New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")

        Dim sqlcommand As String
        sqlcommand = "UPDATE Uflags SET "

        ' The names go in as parameters rather than into the SQL text, so a name that contains a
        ' quote cannot break or change the statement.
        sqlcommand = sqlcommand & "profile = @newprofile"
        sqlcommand = sqlcommand & " WHERE profile = @oldprofile"

        sqlcommand = sqlcommand & ";"

        Dim myCommand As SQLiteCommand = New SQLiteCommand(sqlcommand, myConnection)
        ' Nothing becomes an empty string, so a missing old name matches rows whose profile is
        ' empty rather than matching no rows.
        myCommand.Parameters.AddWithValue("@newprofile", If(newprofile, ""))
        ' Worked case: old "main" with new Nothing moves every "main" row to the profile "", where
        ' those rows mix with any rows that already have an empty name.
        myCommand.Parameters.AddWithValue("@oldprofile", If(oldprofile, ""))

        Try
            ' If the database file is missing, the provider creates an empty one by default. The
            ' UPDATE then fails on the missing table and ends up in the Catch.
            myConnection.Open()
            ' The affected-row count is discarded, so an old name that matches no rows finishes
            ' silently, just like a successful rename.
            myCommand.ExecuteNonQuery()
            myConnection.Close()
        Catch myerror As SQLiteException
            ' Only SQLiteException is caught and shown. Any other exception still closes the
            ' connection in Finally and then propagates to the caller.
            MessageBox.Show(myerror.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Closing an already closed connection does nothing, so this covers both the success
            ' and failure paths.
            myConnection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Applies the same update as the flags rename to the Ustaking table's profile column. Rows
    ''' already stored under the new name get merged with the renamed ones.
    ''' </summary>
    Public Sub renamestakingprofile(oldprofile As String, newprofile As String)

        Dim myConnection As SQLiteConnection
        myConnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcommand As String
        sqlcommand = "UPDATE Ustaking SET "

        sqlcommand = sqlcommand & "profile = @newprofile"
        sqlcommand = sqlcommand & " WHERE profile = @oldprofile"

        sqlcommand = sqlcommand & ";"

        Dim myCommand As SQLiteCommand = New SQLiteCommand(sqlcommand, myConnection)
        myCommand.Parameters.AddWithValue("@newprofile", If(newprofile, ""))
        myCommand.Parameters.AddWithValue("@oldprofile", If(oldprofile, ""))

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
            myConnection.Close()
        Catch myerror As SQLiteException
            MessageBox.Show(myerror.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Renames rows of Ustaking2, the second staking table in ustaking.db3. It keeps the same
    ''' Nothing-to-empty rule and error handling as the other subs.
    ''' </summary>
    Public Sub renamestakingprofile2(oldprofile As String, newprofile As String)

        Dim myConnection As SQLiteConnection
        myConnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcommand As String
        sqlcommand = "UPDATE Ustaking2 SET "

        ' Ustaking2 keys on the profile2 column, not profile.
        sqlcommand = sqlcommand & "profile2 = @newprofile"
        sqlcommand = sqlcommand & " WHERE profile2 = @oldprofile"

        sqlcommand = sqlcommand & ";"

        Dim myCommand As SQLiteCommand = New SQLiteCommand(sqlcommand, myConnection)
        myCommand.Parameters.AddWithValue("@newprofile", If(newprofile, ""))
        myCommand.Parameters.AddWithValue("@oldprofile", If(oldprofile, ""))

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
            myConnection.Close()
        Catch myerror As SQLiteException
            MessageBox.Show(myerror.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Renames the profile's rows in Usettings. Like the other subs, it reports errors in a message
    ''' box instead of returning a result, so callers cannot tell success from failure.
    ''' </summary>
    Public Sub renamesettingsprofile(oldprofile As String, newprofile As String)

        Dim myConnection As SQLiteConnection
        ' Usettings lives in the same ustaking.db3 file as the staking tables.
        myConnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")

        Dim sqlcommand As String
        sqlcommand = "UPDATE Usettings SET "

        sqlcommand = sqlcommand & "profile = @newprofile"
        sqlcommand = sqlcommand & " WHERE profile = @oldprofile"

        sqlcommand = sqlcommand & ";"

        Dim myCommand As SQLiteCommand = New SQLiteCommand(sqlcommand, myConnection)
        myCommand.Parameters.AddWithValue("@newprofile", If(newprofile, ""))
        myCommand.Parameters.AddWithValue("@oldprofile", If(oldprofile, ""))

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
            myConnection.Close()
        Catch myerror As SQLiteException
            MessageBox.Show(myerror.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Renames the profile's entries in the log table of history\data.db3.
    ''' </summary>
    Public Sub renamelogprofile(oldprofile As String, newprofile As String)

        Dim myConnection As SQLiteConnection
        myConnection = New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")

        Dim sqlcommand As String
        sqlcommand = "UPDATE log SET "

        sqlcommand = sqlcommand & "profile = @newprofile"
        sqlcommand = sqlcommand & " WHERE profile = @oldprofile"

        sqlcommand = sqlcommand & ";"

        Dim myCommand As SQLiteCommand = New SQLiteCommand(sqlcommand, myConnection)
        myCommand.Parameters.AddWithValue("@newprofile", If(newprofile, ""))
        myCommand.Parameters.AddWithValue("@oldprofile", If(oldprofile, ""))

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
            myConnection.Close()
        Catch myerror As SQLiteException
            MessageBox.Show(myerror.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
        End Try

    End Sub
End Module
