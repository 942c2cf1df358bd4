Imports Microsoft.AspNet.SignalR.Client

''' <summary>
''' State of the Fast Results SignalR client (mainscreen.FastResultsTimer.vb) shared with the FastResults form.
''' </summary>
Module FastResultsVariables
    ''' <summary>
    ''' The Fast Results server. New HubConnection(url) adds the default "signalr/" path, so the
    ''' hub is reached at https://www.fastresults.example/signalr/.
    ''' </summary>
    Public url As String = "https://www.fastresults.example/"
    Public _signalRConnection As HubConnection
    Public _hubProxy As IHubProxy
    Public hasbeenconnected As Boolean = False
    Public hasbeendisconnected As Boolean = False
    Public fastresultstable As New DataTable
    Public latestupdate As String = ""
    ''' <summary>The day's results already received (selection in upper case to position), cleared at midnight.</summary>
    Public fastresultsdictionary As New Dictionary(Of String, Integer)
End Module
