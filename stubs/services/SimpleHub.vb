' Stand-in for the Fast Results server: an ASP.NET SignalR 2 hub named SimpleHub on
' www.fastresults.example, served over the long-polling transport (negotiate, connect, start,
' poll, reconnect, abort) that Microsoft.AspNet.SignalR.Client 2.4.2 falls back to. It pushes
' AddResult and AddMessage to every connected client with the string a user or a test gives it:
'   POST https://www.fastresults.example/push/AddResult   (body: the string)
'   POST https://www.fastresults.example/push/AddMessage  (body: the string)
'   GET  https://www.fastresults.example/push/clients     (number of connected clients)
Imports System.Text.Json
Imports System.Threading

Module SimpleHub
    Private ReadOnly gate As New Object
    ' Every pushed hub message, in order; a client's cursor is the count it has already had.
    Private ReadOnly messages As New List(Of String)
    Private arrived As New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)
    ' Connection token -> last time the client was heard from.
    Private ReadOnly clients As New Dictionary(Of String, DateTime)
    Private Const PollHoldSeconds As Integer = 20

    Public Async Function HandleAsync(ctx As HttpContext, p As String, q As List(Of KeyValuePair(Of String, String))) As Task(Of Boolean)
        Dim token As String = Lookup(q, "connectionToken")
        Select Case p.Substring(p.LastIndexOf("/"c) + 1)
            Case "negotiate"
                Dim id As String = Guid.NewGuid().ToString()
                Await Json(ctx, New Dictionary(Of String, Object) From {
                    {"Url", p.Substring(0, p.LastIndexOf("/"c))}, {"ConnectionToken", id}, {"ConnectionId", id},
                    {"KeepAliveTimeout", 20.0}, {"DisconnectTimeout", 30.0}, {"ConnectionTimeout", 110.0},
                    {"TryWebSockets", False}, {"ProtocolVersion", If(Lookup(q, "clientProtocol"), "1.5")},
                    {"TransportConnectTimeout", 5.0}, {"LongPollDelay", 0.0}})
            Case "connect", "reconnect", "poll"
                If Lookup(q, "transport") <> "longPolling" Then
                    ' Only long polling is served; the client then falls back to it.
                    ctx.Response.StatusCode = 400
                    Return True
                End If
                Dim cursor As Integer
                SyncLock gate
                    clients(token) = DateTime.Now
                    If Not Integer.TryParse(Lookup(q, "messageId"), cursor) OrElse cursor > messages.Count Then cursor = messages.Count
                End SyncLock
                If p.EndsWith("connect") AndAlso Not p.EndsWith("reconnect") Then
                    Await Json(ctx, New Dictionary(Of String, Object) From {{"C", cursor.ToString()}, {"S", 1}, {"M", New String() {}}})
                    Return True
                End If
                Dim until As DateTime = DateTime.Now.AddSeconds(PollHoldSeconds)
                Do
                    Dim waitFor As Task
                    SyncLock gate
                        If Not clients.ContainsKey(token) OrElse messages.Count > cursor OrElse DateTime.Now >= until Then Exit Do
                        waitFor = arrived.Task
                    End SyncLock
                    Await Task.WhenAny(waitFor, Task.Delay(TimeSpan.FromTicks(Math.Max(0, (until - DateTime.Now).Ticks)), ctx.RequestAborted))
                    If ctx.RequestAborted.IsCancellationRequested Then Return True
                Loop
                Dim batch As List(Of JsonElement)
                SyncLock gate
                    batch = messages.Skip(cursor).Select(Function(m) JsonDocument.Parse(m).RootElement).ToList()
                    cursor = messages.Count
                    If clients.ContainsKey(token) Then clients(token) = DateTime.Now
                End SyncLock
                Await Json(ctx, New Dictionary(Of String, Object) From {{"C", cursor.ToString()}, {"M", batch}})
            Case "start"
                Await Json(ctx, New Dictionary(Of String, Object) From {{"Response", "started"}})
            Case "abort"
                SyncLock gate
                    clients.Remove(token)
                    Signal()
                End SyncLock
            Case "AddResult", "AddMessage"
                If ctx.Request.Method <> "POST" OrElse Not p.StartsWith("/push/") Then Return False
                Dim text As String = Await New StreamReader(ctx.Request.Body).ReadToEndAsync()
                Dim hubMessage = JsonSerializer.Serialize(New Dictionary(Of String, Object) From {{"H", "SimpleHub"}, {"M", p.Substring(6)}, {"A", New String() {text}}})
                SyncLock gate
                    messages.Add(hubMessage)
                    Signal()
                End SyncLock
                Await Reply(ctx, "Pushed to " & ConnectedCount() & " client(s)", "text/plain")
            Case "clients"
                If Not p.StartsWith("/push/") Then Return False
                Await Reply(ctx, ConnectedCount().ToString(), "text/plain")
            Case Else
                Return False
        End Select
        Return True
    End Function

    ''' <summary>Wakes every held poll. Called under the gate.</summary>
    Private Sub Signal()
        arrived.TrySetResult(True)
        arrived = New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)
    End Sub

    Private Function ConnectedCount() As Integer
        SyncLock gate
            Return clients.Values.Where(Function(t) t > DateTime.Now.AddSeconds(-(PollHoldSeconds + 30))).Count()
        End SyncLock
    End Function

    Private Function Json(ctx As HttpContext, value As Object) As Task
        Return Reply(ctx, JsonSerializer.Serialize(value), "application/json")
    End Function
End Module
