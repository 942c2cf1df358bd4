Imports System.Data.SQLite

Module databasedeleteprofiles
    ''' <summary>
    ''' The profile name is bound as a parameter, so quotes in it need no escaping. A name that
    ''' matches no row deletes nothing and raises no error.
    ''' </summary>
    Public Sub deleteflagprofile(delprofile As String)
        Dim dbConn As New SQLiteConnection("Data Source=" + dblink & "\history\data.db3;Version=3;")
        Dim sql As String = "DELETE FROM Uflags WHERE profile=@profile"
        Dim cmd As New SQLiteCommand(sql, dbConn)
        cmd.Parameters.AddWithValue("@profile", delprofile)
        Try
            dbConn.Open()
            cmd.ExecuteNonQuery()
            dbConn.Close()
        Catch ex As SQLiteException
            ' Only SQLiteException is caught here. Other exception types still propagate, after
            ' the Finally block has closed the connection.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Finally closes the connection whether or not the DELETE threw. Calling Close on a
            ' connection that is already closed is harmless.
            dbConn.Close()
        End Try
    End Sub

    Public Sub deletestakingprofile(delprofile As String)
        Dim dbConn As New SQLiteConnection("Data Source=" + dblink & "\settings\ustaking.db3;Version=3;")
        Dim sql As String = "DELETE FROM Ustaking WHERE profile=@profile"
        Dim cmd As New SQLiteCommand(sql, dbConn)
        cmd.Parameters.AddWithValue("@profile", delprofile)
        Try
            dbConn.Open()
            cmd.ExecuteNonQuery()
            dbConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbConn.Close()
        End Try
    End Sub

    Public Sub deletestakingprofile2(delprofile As String)
        Dim dbConn As New SQLiteConnection("Data Source=" + dblink & "\settings\ustaking.db3;Version=3;")
        ' Ustaking2 stores its profile in the column profile2, not profile, although the bound
        ' parameter is still named @profile.
        Dim sql As String = "DELETE FROM Ustaking2 WHERE profile2=@profile"
        Dim cmd As New SQLiteCommand(sql, dbConn)
        cmd.Parameters.AddWithValue("@profile", delprofile)
        Try
            dbConn.Open()
            cmd.ExecuteNonQuery()
            dbConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbConn.Close()
        End Try
    End Sub

    Public Sub delsettingsprofile(delprofile As String)
        Dim dbConn As New SQLiteConnection("Data Source=" + dblink & "\settings\ustaking.db3;Version=3;")
        Dim sql As String = "DELETE FROM Usettings WHERE profile=@profile"
        Dim cmd As New SQLiteCommand(sql, dbConn)
        cmd.Parameters.AddWithValue("@profile", delprofile)
        Try
            dbConn.Open()
            cmd.ExecuteNonQuery()
            dbConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbConn.Close()
        End Try
    End Sub

End Module
