''' <summary>
''' The daily bet log: one text file per day in the betlogs folder beside the databases. The
''' module is named Logging so that calls written logging.savelog bind here, ahead of the
''' imported Microsoft.VisualBasic.Logging namespace. Calls come from the UI thread, background
''' workers and the Fast Results callbacks, so writes are locked, and a failed write is dropped
''' rather than thrown at the caller.
''' </summary>
Module Logging
    Private ReadOnly loglock As New Object

    Public Sub savelog(ByVal message As String)
        writeline("", message)
    End Sub

    ''' <summary>
    ''' A Fast Results status message: shown as the latest update on the FastResults form and kept
    ''' in the daily log.
    ''' </summary>
    Public Sub writeToLog(ByVal message As String)
        FastResultsVariables.latestupdate = DateTime.Now.ToString("HH:mm:ss") & " - " & message
        savelog("Fast Results - " & message)
    End Sub

    ''' <summary>
    ''' writeToLog2 and writeToLog3 keep their own daily files, apart from the bet log.
    ''' </summary>
    Public Sub writeToLog2(ByVal message As String)
        writeline(" log2", message)
    End Sub

    Public Sub writeToLog3(ByVal message As String)
        writeline(" log3", message)
    End Sub

    Private Sub writeline(ByVal suffix As String, ByVal message As String)
        SyncLock loglock
            Try
                Dim folder As String = dblink & "\betlogs"
                If Not IO.Directory.Exists(folder) Then IO.Directory.CreateDirectory(folder)
                IO.File.AppendAllText(folder & "\" & DateTime.Now.ToString("yyyy-MM-dd") & suffix & ".txt",
                                      DateTime.Now.ToString("HH:mm:ss") & " - " & message & Environment.NewLine)
            Catch
            End Try
        End SyncLock
    End Sub
End Module
