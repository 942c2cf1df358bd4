' Stand-in for the outside web services LANTAVAN calls by host name over https: the licence
' server, the mail relay, the tipster service, the preset server, the settings templates, the
' race-card and race-data APIs, the update feed and the Fast Results SignalR hub (SimpleHub.vb).
' setup.sh points each host name at 127.0.0.1 and makes the certificate served here; start.sh
' builds and starts this program. Answers come from the data files under data/ (or
' $LANTAVAN_STUB_DATA), read again on every request; what the program sends is written to
' $LANTAVAN_STUB_OUT (mail.log, requests.log).
Imports System.Net
Imports System.Security.Cryptography.X509Certificates
Imports Microsoft.AspNetCore.Builder
Imports Microsoft.AspNetCore.Hosting
Imports Microsoft.Extensions.Logging

Module Program
    Public DataDir As String
    Public OutDir As String
    Private ReadOnly logLock As New Object

    Sub Main(args As String())
        DataDir = Path.GetFullPath(If(Environment.GetEnvironmentVariable("LANTAVAN_STUB_DATA"), Path.Combine(AppContext.BaseDirectory, "data")))
        OutDir = Path.GetFullPath(If(Environment.GetEnvironmentVariable("LANTAVAN_STUB_OUT"), "/tmp/lantavan-services"))
        Directory.CreateDirectory(OutDir)
        Dim certDir As String = If(Environment.GetEnvironmentVariable("LANTAVAN_STUB_CERTS"), "/etc/lantavan-stubs")
        Dim port As Integer = CInt(If(Environment.GetEnvironmentVariable("LANTAVAN_STUB_PORT"), "443"))
        Dim cert = X509Certificate2.CreateFromPemFile(Path.Combine(certDir, "server.crt"), Path.Combine(certDir, "server.key"))
        ' Exported and read back so the key is usable for TLS on every platform.
        cert = X509CertificateLoader.LoadPkcs12(cert.Export(X509ContentType.Pkcs12), Nothing)

        Dim builder = WebApplication.CreateBuilder(args)
        builder.Logging.ClearProviders()
        builder.WebHost.ConfigureKestrel(Sub(o) o.Listen(IPAddress.Loopback, port, Sub(l) l.UseHttps(cert)))
        Dim app = builder.Build()
        RunExtensions.Run(app, AddressOf HandleAsync)
        System.Console.WriteLine("LANTAVAN services on https://127.0.0.1:" & port & ", data " & DataDir & ", out " & OutDir)
        app.Run()
    End Sub

    Async Function HandleAsync(ctx As HttpContext) As Task
        Dim host As String = ctx.Request.Host.Host.ToLowerInvariant()
        Dim p As String = ctx.Request.Path.Value
        Dim q = ParseQuery(ctx.Request.QueryString.Value)
        AppendOut("requests.log", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & ctx.Request.Method & " " & host & p & ctx.Request.QueryString.Value & vbLf)
        Try
            Select Case host
                Case "www.licensing.example", "licensing.example"
                    ' Every licence check and unlock is refused: a well-formed answer with no "OK".
                    If p.EndsWith("/unlock.php") Then
                        Await Reply(ctx, "<response><result>NO MATCHING EMAIL</result></response>", "text/xml")
                        Return
                    ElseIf p = "/unlock/check.php" OrElse p = "/unlock/check2.php" OrElse p = "/unlock/check3.php" Then
                        Await Reply(ctx, "<response><result>NOT LICENSED</result></response>", "text/xml")
                        Return
                    End If
                Case "www.mailrelay.example"
                    If p = "/email/send.php" AndAlso ctx.Request.Method = "POST" Then
                        Dim form = Await ctx.Request.ReadFormAsync()
                        AppendOut("mail.log", "=== " & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & vbLf &
                                  "Email: " & form("Email").ToString() & vbLf & "Token: " & form("Token").ToString() & vbLf &
                                  "Subject: " & form("Subject").ToString() & vbLf & "Comments:" & vbLf & form("Comments").ToString() & vbLf)
                        Await Reply(ctx, "Email sent!", "text/plain")
                        Return
                    End If
                Case "www.tipsterservice.example"
                    If p = "/app/tipsters/getsubscribed.php" Then
                        Await Reply(ctx, Subscribed(Lookup(q, "email")), "text/xml")
                        Return
                    ElseIf p = "/app/tipsters/gettipsters.php" Then
                        If Await SendFile(ctx, Path.Combine(DataDir, "tipsters", "tipsters.xml"), "text/xml") Then Return
                    ElseIf p.StartsWith("/app/tipsters/feeds/") Then
                        If Await SendFile(ctx, Path.Combine(DataDir, "tipsters", "feeds", Path.GetFileName(p)), "application/json") Then Return
                    End If
                Case "www.presetserver.example"
                    Select Case p
                        Case "/LANTAVAN/presets/showall2.php" : Await Reply(ctx, ListRows("presets/presets.xml", "Preset", False), "text/xml") : Return
                        Case "/LANTAVAN/presets/showall3.php" : Await Reply(ctx, ListRows("presets/presets.xml", "Preset", True), "text/xml") : Return
                        Case "/LANTAVAN/presets/showall2dogs.php" : Await Reply(ctx, ListRows("presets/presetsdogs.xml", "Preset", False), "text/xml") : Return
                        Case "/LANTAVAN/presets/showone.php" : Await Reply(ctx, OneRow("presets/presets.xml", "Preset", Lookup(q, "number")), "text/xml") : Return
                        Case "/LANTAVAN/presets/showonedogs.php" : Await Reply(ctx, OneRow("presets/presetsdogs.xml", "Preset", Lookup(q, "number")), "text/xml") : Return
                    End Select
                Case "www.settings-templates.example"
                    Select Case p
                        Case "/LANTAVAN/templates/showall2.php" : Await Reply(ctx, ListRows("templates/templates.xml", "Template", False), "text/xml") : Return
                        Case "/LANTAVAN/templates/showone.php" : Await Reply(ctx, OneRow("templates/templates.xml", "Template", Lookup(q, "number")), "text/xml") : Return
                    End Select
                Case "www.racecards.example", "www.racedata.example"
                    Const prefix As String = "/RaceCards/api.php/records/"
                    If p.StartsWith(prefix) Then
                        Dim file As String = Path.Combine(DataDir, "records", Path.GetFileName(p.Substring(prefix.Length)) & ".json")
                        If IO.File.Exists(file) Then
                            Await Reply(ctx, RaceCardApi.Query(IO.File.ReadAllText(file), q), "application/json")
                            Return
                        End If
                    End If
                Case "updates.example"
                    If p.StartsWith("/download/") Then
                        If Await SendFile(ctx, Path.Combine(DataDir, "updates", Path.GetFileName(p)), "text/xml") Then Return
                    End If
                Case "www.fastresults.example"
                    If Await SimpleHub.HandleAsync(ctx, p, q) Then Return
            End Select
            ctx.Response.StatusCode = 404
            Await Reply(ctx, "Not found", "text/plain")
        Catch ex As Exception
            AppendOut("requests.log", "  error: " & ex.Message & vbLf)
            ctx.Response.StatusCode = 500
        End Try
    End Function

    Public Function Reply(ctx As HttpContext, body As String, contentType As String) As Task
        ctx.Response.ContentType = contentType & "; charset=utf-8"
        Return ctx.Response.WriteAsync(body)
    End Function

    Private Async Function SendFile(ctx As HttpContext, file As String, contentType As String) As Task(Of Boolean)
        If Not IO.File.Exists(file) Then Return False
        Await Reply(ctx, IO.File.ReadAllText(file), contentType)
        Return True
    End Function

    Public Sub AppendOut(name As String, text As String)
        SyncLock logLock
            IO.File.AppendAllText(Path.Combine(OutDir, name), text)
        End SyncLock
    End Sub

    ''' <summary>Query parameters in order, repeats kept; "+" and %xx decoded.</summary>
    Public Function ParseQuery(query As String) As List(Of KeyValuePair(Of String, String))
        Dim result As New List(Of KeyValuePair(Of String, String))
        For Each part In If(query, "").TrimStart("?"c).Split("&"c)
            If part = "" Then Continue For
            Dim i As Integer = part.IndexOf("="c)
            Dim k As String = If(i < 0, part, part.Substring(0, i))
            Dim v As String = If(i < 0, "", part.Substring(i + 1))
            result.Add(New KeyValuePair(Of String, String)(Uri.UnescapeDataString(k.Replace("+", " ")), Uri.UnescapeDataString(v.Replace("+", " "))))
        Next
        Return result
    End Function

    Public Function Lookup(q As List(Of KeyValuePair(Of String, String)), key As String) As String
        Return q.Where(Function(kv) kv.Key.Equals(key, StringComparison.OrdinalIgnoreCase)).Select(Function(kv) kv.Value).FirstOrDefault()
    End Function

    ' Preset and template files are DataSet XML: a root holding one row element per item. The
    ' lists leave out the nested settings, which only the single-item answer carries.
    Private ReadOnly itemOnlyFields As String() = {"Settings", "System_Settings", "xmldata"}

    Private Function ListRows(file As String, rowName As String, withDiscarded As Boolean) As String
        Dim root = XDocument.Load(Path.Combine(DataDir, file)).Root
        Dim result As New XElement(root.Name)
        For Each row In root.Elements(rowName)
            If Not withDiscarded AndAlso CStr(row.Element("Discarded")) = "YES" Then Continue For
            Dim copy As New XElement(row)
            copy.Elements().Where(Function(e) itemOnlyFields.Contains(e.Name.LocalName)).Remove()
            result.Add(copy)
        Next
        Return result.ToString(SaveOptions.DisableFormatting)
    End Function

    Private Function OneRow(file As String, rowName As String, number As String) As String
        Dim root = XDocument.Load(Path.Combine(DataDir, file)).Root
        Return New XElement(root.Name, root.Elements(rowName).Where(Function(r) CStr(r.Element("Number")) = number).Take(1)).ToString(SaveOptions.DisableFormatting)
    End Function

    ''' <summary>The first Tipster element of data/tipsters/subscriptions.xml whose email
    ''' attribute is the caller's email, or "*"; an empty root when none fits.</summary>
    Private Function Subscribed(email As String) As String
        Dim root = XDocument.Load(Path.Combine(DataDir, "tipsters", "subscriptions.xml")).Root
        Dim found = root.Elements("Tipster").FirstOrDefault(Function(t) String.Equals(CStr(t.Attribute("email")), If(email, ""), StringComparison.OrdinalIgnoreCase))
        If found Is Nothing Then found = root.Elements("Tipster").FirstOrDefault(Function(t) CStr(t.Attribute("email")) = "*")
        Return New XElement("root", found).ToString(SaveOptions.DisableFormatting)
    End Function
End Module
