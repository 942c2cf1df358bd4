' Manages the Fast Results SignalR connection from a timer. When the profile setting is off after
' a connection was made, the connection is torn down. When it is on and no connection was made
' yet, or the disconnect flag is set, connectAsync runs. Once connected, ticks slow to two
' minutes. connectAsync replaces any idle connection, routes hub "AddResult" and "AddMessage"
' strings to processresult and processmessage, sends identity headers and starts it; all state
' lives in FastResultsVariables.
Imports Microsoft.AspNet.SignalR.Client

Partial Public Class mainscreen
    Inherits Form

    Private Async Sub fastresultstimer_Tick(sender As Object, e As EventArgs) Handles fastresultstimer.Tick
        If isregistered = False Then Exit Sub

        If profilesettings1.fastresults = False And FastResultsVariables.hasbeenconnected = False Then Exit Sub
        Try
            ' The feature was switched off after a connection, so close it and return.
            ' Stop/Dispose errors are swallowed. hasbeenconnected is not reset here, so later
            ' ticks re-enter this branch, where the Nothing check makes them no-ops.
            If profilesettings1.fastresults = False And FastResultsVariables.hasbeenconnected = True Then
                Try
                    If FastResultsVariables._signalRConnection IsNot Nothing Then
                        FastResultsVariables._signalRConnection.Stop()
                        FastResultsVariables._signalRConnection.Dispose()
                        FastResultsVariables._signalRConnection = Nothing
                    End If
                Catch
                End Try
                Exit Sub
            End If
        Catch
        End Try


        Try
            If profilesettings1.fastresults = True And FastResultsVariables.hasbeenconnected = False Then
                ' connectAsync logs its own Start failures, so this catch only sees errors from
                ' building the connection.
                Await connectAsync()
                Exit Sub
            End If
        Catch ex As Exception
            logging.savelog("Initial connection to Fast Results Server Error - " & ex.Message)
        End Try

        Try
            If profilesettings1.fastresults = True And FastResultsVariables.hasbeendisconnected = True Then
                Await connectAsync()
                Exit Sub
            End If
        Catch ex As Exception
            logging.savelog("Re-connecting to Fast Results Server Error - " & ex.Message)
        End Try

        If profilesettings1.fastresults = True And FastResultsVariables.hasbeenconnected = True Then
            ' 120000 ms is two minutes, and the interval is only written when it differs.
            If Not fastresultstimer.Interval = 120000 Then fastresultstimer.Interval = 120000
        End If

    End Sub


    Private Async Function connectAsync() As Task

        If FastResultsVariables._signalRConnection IsNot Nothing Then
            ' A connection still starting (a tick comes every 5 s) is left to finish; stopping it
            ' would abort every start that takes longer than a tick.
            If FastResultsVariables._signalRConnection.State = Microsoft.AspNet.SignalR.Client.ConnectionState.Connecting Then Exit Function
            ' The handler is removed before Stop so the old connection's state changes no longer
            ' reach HubConnection_StateChanged.
            RemoveHandler FastResultsVariables._signalRConnection.StateChanged, AddressOf HubConnection_StateChanged
            Try
                FastResultsVariables._signalRConnection.Stop()
                FastResultsVariables._signalRConnection.Dispose()
            Catch
            End Try
        End If

        ' The field is set before Start, so a tick during the start finds it Connecting and leaves
        ' it alone.
        FastResultsVariables._signalRConnection = New HubConnection(FastResultsVariables.url)

        AddHandler FastResultsVariables._signalRConnection.StateChanged, AddressOf HubConnection_StateChanged
        FastResultsVariables._hubProxy = FastResultsVariables._signalRConnection.CreateHubProxy("SimpleHub")
        FastResultsVariables._hubProxy.[On](Of String)("AddResult", Sub(adddata)
                                                                        processresult(adddata)
                                                                    End Sub)
        FastResultsVariables._hubProxy.[On](Of String)("AddMessage", Sub(adddata)
                                                                         processmessage(adddata)
                                                                     End Sub)

        Try
            ' The headers are added before Start so they go with the connect request. Each attempt
            ' builds a fresh connection, so the keys are never added twice.
            FastResultsVariables._signalRConnection.Headers.Add("Email", email)
            FastResultsVariables._signalRConnection.Headers.Add("UserID", liveuserid)
            FastResultsVariables._signalRConnection.Headers.Add("SerialID", serialid)

            Await FastResultsVariables._signalRConnection.Start()
            ' This is cleared only on success. After a failure the flag stays set and the next
            ' tick retries.
            FastResultsVariables.hasbeendisconnected = False
        Catch ex As Exception
            If ex.Message.Contains("Unauthorized") Then
                writeToLog("You are not authorized to use Fast Results")
            Else
                writeToLog("Error Writing Status Update - " & ex.Message)
            End If
        End Try

    End Function

End Class
