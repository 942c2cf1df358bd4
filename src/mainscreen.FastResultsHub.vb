Imports Microsoft.AspNet.SignalR.Client

''' <summary>
''' Fast Results: the handlers connectAsync (mainscreen.FastResultsTimer.vb) gives the SimpleHub connection. A
''' result ("AddResult") settles the matching bets still awaiting their result as Assume Won or
''' Assume Lost, before the exchange reports; a message ("AddMessage") is shown as the latest
''' update. The message form is under "Fast Results messages" in stubs/services/README.md.
''' </summary>
Partial Public Class mainscreen
    Inherits Form

    ''' <summary>
    ''' Keeps the flags fastresultstimer_Tick reads: connected once, and disconnected since, so the
    ''' next tick connects again. Runs on the SignalR client's thread.
    ''' </summary>
    Private Sub HubConnection_StateChanged(change As StateChange)
        If change.NewState = Microsoft.AspNet.SignalR.Client.ConnectionState.Connected Then
            FastResultsVariables.hasbeenconnected = True
            FastResultsVariables.hasbeendisconnected = False
            writeToLog("Connected to Fast Results Server")
        ElseIf change.NewState = Microsoft.AspNet.SignalR.Client.ConnectionState.Disconnected Then
            FastResultsVariables.hasbeendisconnected = True
            writeToLog("Disconnected from Fast Results Server")
        End If
    End Sub

    ''' <summary>
    ''' A notice from the Fast Results server, shown on the FastResults form and kept in the log.
    ''' </summary>
    Private Sub processmessage(data As String)
        writeToLog(data)
    End Sub

    ''' <summary>
    ''' A result "Selection,Position" (Position 1 for the winner, 0 for unplaced). Each bet on that
    ''' selection still awaiting its result (getoutstandingfastresults) whose master system uses
    ''' Fast Results is settled: the runner won its market when it finished within the market's
    ''' number of winners, a back bet then wins and a lay bet loses. A repeat of a runner's result
    ''' the same day is ignored. The settlement recalculates stakes shown on this form, so the call
    ''' is moved to its thread.
    ''' </summary>
    Private Sub processresult(data As String)
        If InvokeRequired Then
            BeginInvoke(New Action(Of String)(AddressOf processresult), data)
            Exit Sub
        End If

        Dim parts() As String = data.Split(",")
        Dim position As Integer
        If parts.Length < 2 OrElse Not Integer.TryParse(parts(1).Trim, position) Then
            writeToLog("Result not understood - " & data)
            Exit Sub
        End If
        Dim selection As String = parts(0).Trim
        If FastResultsVariables.fastresultsdictionary.ContainsKey(selection.ToUpper) Then Exit Sub
        FastResultsVariables.fastresultsdictionary.Add(selection.ToUpper, position)

        Dim outstanding As New ArrayList
        outstanding = getoutstandingfastresults(outstanding)
        Dim settled As Integer = 0
        For Each entry As String In outstanding
            ' Selection, Type, Betref, System, Unix, Mastersystem, BetType, Winners
            Dim bet() As String = entry.Split(",")
            If bet(0).ToUpper <> selection.ToUpper Then Continue For
            If systemsettings(bet(5)).systemfastresults = False Then Continue For
            Dim winners As Integer = Math.Max(1, CInt(Val(bet(7))))
            Dim runnerwon As Boolean = position >= 1 And position <= winners
            Dim betwon As Boolean = If(bet(1) = "LAY", Not runnerwon, runnerwon)
            If updatefastresult(bet(2), If(betwon, "Assume Won", "Assume Lost"), bet(3), bet(5)) Then settled += 1
        Next

        If FastResultsVariables.fastresultstable.Columns.Count = 0 Then
            FastResultsVariables.fastresultstable.Columns.Add("Time")
            FastResultsVariables.fastresultstable.Columns.Add("Selection")
            FastResultsVariables.fastresultstable.Columns.Add("Position", GetType(Integer))
            FastResultsVariables.fastresultstable.Columns.Add("Bets Settled", GetType(Integer))
        End If
        FastResultsVariables.fastresultstable.Rows.Add(DateTime.Now.ToString("HH:mm:ss"), selection, position, settled)
        writeToLog("Result - " & selection & " - Position " & position & " - " & settled & " Bet(s) Settled")
        If settled > 0 Then updaterec()
    End Sub

End Class
