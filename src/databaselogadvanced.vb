' Updates or deletes rows of the SQLite log table, matched on Betref, in the database file whose
' path is passed as connectionstring. Each function opens its own connection, runs one
' parameterised statement, writes the outcome to logging.savelog and returns False only when
' SQLite throws.
Imports System.Data.SQLite

Module databaselogadvanced

    Public Function editbetadvanced(betref As String, system As String, selection As String, odds As Double, result As String, connectionstring As String) As Boolean
        Dim operationsuccessful As Boolean = True


        ' The argument is a file path placed after Data Source=, not a full connection string;
        ' Version=3 selects the SQLite 3 file format.
        Dim m_dbconn = New SQLite.SQLiteConnection("Data Source=" + connectionstring + ";Version=3;")

        ' Every row with this Betref is changed; a Betref that matches no row changes nothing and
        ' still returns True, because the affected row count is not checked.
        Dim sql As String = "UPDATE log SET Selection=@selection, Odds=@odds, Result=@result WHERE Betref =@betref"
        Dim command As SQLite.SQLiteCommand = New SQLite.SQLiteCommand(sql, m_dbconn)
        command.Parameters.AddWithValue("@selection", selection)
        ' Odds are passed as a number so the current culture does not affect the stored value.
        command.Parameters.AddWithValue("@odds", odds)
        command.Parameters.AddWithValue("@result", result)
        command.Parameters.AddWithValue("@betref", betref)

        Try
            m_dbconn.Open()
            command.ExecuteNonQuery()
            logging.savelog("Bet Edited in database - query = " & sql)

        Catch ex As SQLite.SQLiteException
            ' Handle the error
            operationsuccessful = False
            ' Only SQLiteException is caught, so any other exception reaches the caller with no
            ' log entry.
            logging.savelog("Update Result Error - ErrorCode = " & ex.ErrorCode & " - Message = " & ex.Message & " - Inner Exception = " & ex.Message & " - Query - " & sql)
        Finally
            ' The Finally block disposes the command and closes the connection on both the success
            ' and the error path.
            command.Dispose()
            m_dbconn.Close()
        End Try

        m_dbconn.Close()

        Return operationsuccessful
    End Function

    Public Function deleterowadvanced(betref As String, connectionstring As String) As Boolean
        Dim operationsuccessful As Boolean = True


        Dim m_dbconn = New SQLite.SQLiteConnection("Data Source=" + connectionstring + ";Version=3;")

        ' All rows sharing the Betref are removed, and a missing Betref still counts as success.
        Dim sql As String = "delete from log where Betref = @betref"
        Dim command As SQLite.SQLiteCommand = New SQLite.SQLiteCommand(sql, m_dbconn)
        command.Parameters.AddWithValue("@betref", betref)

        Try
            m_dbconn.Open()
            command.ExecuteNonQuery()
            logging.savelog("Bet Deleted from database - query = " & sql)
        Catch ex As SQLite.SQLiteException
            ' Handle the error
            operationsuccessful = False
            logging.savelog("Delete Row Error - ErrorCode = " & ex.ErrorCode & " - Message = " & ex.Message & " - Inner Exception = " & ex.Message & " - Query - " & sql)
        Finally
            command.Dispose()
            m_dbconn.Close()
        End Try

        m_dbconn.Close()

        Return operationsuccessful
    End Function

End Module
