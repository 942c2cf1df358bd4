' Stand-in for the betting host (the COM servers BettingAssistantCom and BettingAssistantBetdaqCom).
' This file is the part both exchanges share. It serves what a user of the host would see from a
' data file that a user or a test writes (bahost.xml beside this file shows its form), found at
' %BAHOST_DATA%, else bahost.xml in the current directory, else bahost.xml beside this dll. The file
' is read again whenever it changes. Bets placed through the stand-in are kept in <data file
' name>.bets.xml beside it. Nothing here makes up a price or a result.

Namespace BettingAssistantStandIn

    Friend Class Runner
        Public Name As String
        Public Back, Lay, Matched, Bsp As Double
    End Class

    ''' <summary>A node of the event tree; a market when IsMarket.</summary>
    Friend Class Node
        Public Id As Integer
        Public Name As String
        Public Start As Date
        Public IsMarket As Boolean
        Public Bsp As String = "N"
        Public NumberOfWinners As Integer
        Public InPlay, Suspended, Closed As Boolean
        ''' <summary>The winners' names; empty while the market has no result.</summary>
        Public Result As String() = {}
        Public Parent As Node
        Public Children As New List(Of Node)
        Public Runners As New List(Of Runner)
    End Class

    ''' <summary>One exchange's section of the data file.</summary>
    Friend Class Exchange
        Public Version, Port As String
        Public Top As New Node
        Public Ids As New Dictionary(Of Integer, Node)
    End Class

    Friend Class Bet
        Public Ref, Exchange, Selection, Side As String
        Public MarketId, Flag As Integer
        Public Price, Stake, MatchedPrice As Double
        Public Placed As Date
    End Class

    Friend Module DataFile
        Public ReadOnly Lock As New Object
        ''' <summary>Start times written "+minutes" count from the minute this process first read the file.</summary>
        Public ReadOnly BaseTime As Date = Date.Today.AddMinutes(Math.Floor(Date.Now.TimeOfDay.TotalMinutes))
        Public Bets As New List(Of Bet)
        Private loadedPath, loadedStamp, betsPath As String
        Private exchanges As New Dictionary(Of String, Exchange)

        Function Locate() As String
            Dim p As String = Environment.GetEnvironmentVariable("BAHOST_DATA")
            If Not String.IsNullOrEmpty(p) Then Return p
            p = Path.Combine(Environment.CurrentDirectory, "bahost.xml")
            If File.Exists(p) Then Return p
            Return Path.Combine(Path.GetDirectoryName(GetType(Exchange).Assembly.Location), "bahost.xml")
        End Function

        ''' <summary>
        ''' The exchange's section of the data file, read again when the file has changed (always
        ''' when force is set). Nothing when the file or the section is missing.
        ''' </summary>
        Function GetExchange(section As String, force As Boolean) As Exchange
            Dim p As String = Locate()
            If Not File.Exists(p) Then Return Nothing
            Dim info As New FileInfo(p)
            Dim stamp As String = info.LastWriteTimeUtc.Ticks & "/" & info.Length
            If force OrElse p <> loadedPath OrElse stamp <> loadedStamp Then
                Try
                    exchanges = Parse(XDocument.Load(p))
                    loadedPath = p
                    loadedStamp = stamp
                Catch When p = loadedPath
                    ' A file caught half written keeps the last good read until the next call.
                End Try
            End If
            If Path.ChangeExtension(p, ".bets.xml") <> betsPath Then LoadBets(Path.ChangeExtension(p, ".bets.xml"))
            Dim ex As Exchange = Nothing
            exchanges.TryGetValue(section, ex)
            Return ex
        End Function

        Private Function Parse(doc As XDocument) As Dictionary(Of String, Exchange)
            Dim found As New Dictionary(Of String, Exchange)
            For Each x As XElement In doc.Root.Elements()
                Dim ex As New Exchange With {.Version = Attr(x, "version"), .Port = Attr(x, "port")}
                AddChildren(ex, ex.Top, x)
                found(x.Name.LocalName.ToLowerInvariant()) = ex
            Next
            Return found
        End Function

        Private Sub AddChildren(ex As Exchange, parent As Node, x As XElement)
            For Each c As XElement In x.Elements()
                If c.Name.LocalName = "runner" Then
                    parent.Runners.Add(New Runner With {.Name = Attr(c, "name"), .Back = Num(c, "back"), .Lay = Num(c, "lay"), .Matched = Num(c, "matched"), .Bsp = Num(c, "bsp")})
                    Continue For
                End If
                Dim n As New Node With {.Id = Integer.Parse(Attr(c, "id"), CultureInfo.InvariantCulture), .Name = Attr(c, "name"), .Parent = parent,
                    .IsMarket = c.Name.LocalName = "market", .Start = ParseStart(Attr(c, "start")), .NumberOfWinners = CInt(Num(c, "numberOfWinners", 1)),
                    .InPlay = Attr(c, "inPlay") = "true", .Suspended = Attr(c, "suspended") = "true", .Closed = Attr(c, "closed") = "true",
                    .Result = Attr(c, "result").Split(";"c).Select(Function(s) s.Trim()).Where(Function(s) s <> "").ToArray()}
                If Attr(c, "bsp") = "Y" Then n.Bsp = "Y"
                ex.Ids(n.Id) = n
                parent.Children.Add(n)
                AddChildren(ex, n, c)
                ' A node without a start of its own takes the earliest start below it.
                If n.Start = Date.MinValue AndAlso n.Children.Count > 0 Then n.Start = n.Children.Min(Function(k) If(k.Start = Date.MinValue, Date.MaxValue, k.Start))
                If n.Start = Date.MaxValue Then n.Start = Date.MinValue
            Next
        End Sub

        Private Function Attr(x As XElement, name As String) As String
            Dim a As XAttribute = x.Attribute(name)
            Return If(a Is Nothing, "", a.Value.Trim())
        End Function

        Private Function Num(x As XElement, name As String, Optional missing As Double = 0) As Double
            Dim v As String = Attr(x, name)
            Return If(v = "", missing, Double.Parse(v, CultureInfo.InvariantCulture))
        End Function

        ''' <summary>"+20" is twenty minutes after BaseTime; anything else is a date and/or time ("14:30" is today).</summary>
        Private Function ParseStart(v As String) As Date
            If v = "" Then Return Date.MinValue
            If v.StartsWith("+") OrElse v.StartsWith("-") Then Return BaseTime.AddMinutes(Double.Parse(v, CultureInfo.InvariantCulture))
            Return Date.Parse(v, CultureInfo.InvariantCulture)
        End Function

        Private Sub LoadBets(p As String)
            betsPath = p
            Bets = New List(Of Bet)
            If Not File.Exists(p) Then Return
            For Each x As XElement In XDocument.Load(p).Root.Elements("bet")
                Bets.Add(New Bet With {.Ref = Attr(x, "ref"), .Exchange = Attr(x, "exchange"), .MarketId = CInt(Num(x, "market")),
                    .Selection = Attr(x, "selection"), .Side = Attr(x, "side"), .Price = Num(x, "price"), .Stake = Num(x, "stake"),
                    .Flag = CInt(Num(x, "flag")), .MatchedPrice = Num(x, "matchedPrice"), .Placed = Date.Parse(Attr(x, "placed"), CultureInfo.InvariantCulture)})
            Next
        End Sub

        Sub SaveBets()
            Dim ic As CultureInfo = CultureInfo.InvariantCulture
            Dim doc As New XDocument(New XElement("bets", Bets.Select(Function(b) New XElement("bet",
                New XAttribute("ref", b.Ref), New XAttribute("exchange", b.Exchange), New XAttribute("market", b.MarketId),
                New XAttribute("selection", b.Selection), New XAttribute("side", b.Side), New XAttribute("price", b.Price.ToString(ic)),
                New XAttribute("stake", b.Stake.ToString(ic)), New XAttribute("flag", b.Flag), New XAttribute("matchedPrice", b.MatchedPrice.ToString(ic)),
                New XAttribute("placed", b.Placed.ToString("s", ic))))))
            doc.Save(betsPath)
        End Sub
    End Module

    ''' <summary>
    ''' The host's COM class for one exchange; each exchange's ComClass names its section of the
    ''' data file, its version and its own BfEvent, Price and BetDetail types.
    ''' </summary>
    Public Class Host(Of TEvent As New, TPrice As New, TBet As New)
        Private ReadOnly section, version As String
        Private ip, port As String
        ''' <summary>The market opened in each tab.</summary>
        Private ReadOnly tabs As New Dictionary(Of Integer, Integer)

        Protected Sub New(section As String, version As String)
            Me.section = section
            Me.version = version
        End Sub

        Public Property tabIndex As Integer

        ''' <summary>Like the host's proxy, this only notes the address; the first call connects.</summary>
        Public Sub setIPAddress(ip As String, port As String)
            Me.ip = ip
            Me.port = port
        End Sub

        Public ReadOnly Property baVersion As String
            Get
                SyncLock Lock
                    Dim ex As Exchange = Data(False)
                    Return If(ex.Version <> "", ex.Version, version)
                End SyncLock
            End Get
        End Property

        Public Sub refreshmarkets()
            SyncLock Lock
                Data(True)
            End SyncLock
        End Sub

        ''' <summary>
        ''' The children of a node; a market gives one event with eventId 0; an unknown id gives none.
        ''' </summary>
        Public Function getEvents(eventId As Integer) As Object()
            SyncLock Lock
                Dim n As Node = Nothing
                If Not Data(False).Ids.TryGetValue(eventId, n) Then Return New Object() {}
                If n.IsMarket Then Return New Object() {MakeEvent(0, n)}
                Return n.Children.Select(Function(c) MakeEvent(c.Id, c)).ToArray()
            End SyncLock
        End Function

        Public Sub openMarket(marketId As Integer, exchangeId As Integer)
            SyncLock Lock
                Dim n As Node = Nothing
                If Not Data(False).Ids.TryGetValue(marketId, n) OrElse Not n.IsMarket Then Throw New ArgumentException("There is no market " & marketId & ".")
                tabs(tabIndex) = marketId
            End SyncLock
        End Sub

        Public Function getPrices() As Object()
            SyncLock Lock
                Dim m As Node = Current()
                If m Is Nothing Then Return New Object() {}
                Return m.Runners.Select(Function(r) MakePrice(m, r)).ToArray()
            End SyncLock
        End Function

        Public ReadOnly Property marketId As Integer
            Get
                SyncLock Lock
                    Dim m As Node = Current()
                    Return If(m Is Nothing, 0, m.Id)
                End SyncLock
            End Get
        End Property

        Public ReadOnly Property marketName As String
            Get
                SyncLock Lock
                    Dim m As Node = Current()
                    If m Is Nothing Then Return ""
                    Return If(String.IsNullOrEmpty(m.Parent.Name), m.Name, m.Parent.Name & " - " & m.Name)
                End SyncLock
            End Get
        End Property

        Public ReadOnly Property starttime As Date
            Get
                SyncLock Lock
                    Dim m As Node = Current()
                    Return If(m Is Nothing, Date.MinValue, m.Start)
                End SyncLock
            End Get
        End Property

        ''' <summary>
        ''' Places a bet on the runner at row (in getPrices order) of the current tab's market.
        ''' flag 6 takes the starting price now (price 0; for a lay the amount is the liability);
        ''' with any other flag the price is a limit: a back matches at the runner's back price when
        ''' that is at least the price, a lay at its lay price when that is at most the price. With
        ''' flag 2 a part left unmatched takes the starting price at the off, where the market has one.
        ''' Returns the bet's reference, or the status code of a refusal.
        ''' </summary>
        Public Function placeBet(row As Integer, side As String, price As Double, stake As Double, option5 As Boolean, text6 As String, Optional option7 As Object = Nothing, Optional flag As Integer = 2) As String
            SyncLock Lock
                Dim m As Node = Current()
                If m Is Nothing Then Return "EVENT_INACTIVE"
                If m.Closed OrElse m.Result.Length > 0 Then Return "EVENT_CLOSED"
                If m.Suspended Then Return "EVENT_SUSPENDED"
                If row < 0 OrElse row >= m.Runners.Count Then Return "INVALID_SELECTION"
                Dim r As Runner = m.Runners(row)
                If r.Name.Contains("(NR)") Then Return "SELECTION_REMOVED"
                If (side <> "B" AndAlso side <> "L") OrElse stake <= 0 Then Return "UNKNOWN_ERROR"
                If flag = 6 Then
                    If price <> 0 OrElse m.Bsp <> "Y" Then Return "UNKNOWN_ERROR"
                ElseIf price < 1.01 OrElse price > 1000 Then
                    Return "UNKNOWN_ERROR"
                End If
                Dim matched As Double = 0
                If flag <> 6 AndAlso side = "B" AndAlso r.Back >= price Then matched = r.Back
                If flag <> 6 AndAlso side = "L" AndAlso r.Lay > 0 AndAlso r.Lay <= price Then matched = r.Lay
                Dim ref As Long = 100000000
                For Each b As Bet In Bets
                    ref = Math.Max(ref, CLng(b.Ref))
                Next
                Bets.Add(New Bet With {.Ref = CStr(ref + 1), .Exchange = section, .MarketId = m.Id, .Selection = r.Name, .Side = side,
                    .Price = price, .Stake = stake, .Flag = flag, .MatchedPrice = matched, .Placed = Date.Now})
                SaveBets()
                Return CStr(ref + 1)
            End SyncLock
        End Function

        ''' <summary>
        ''' The bet's detail: status "M" with no profit or loss while its market has no result, then
        ''' "S" settled with its profit or loss, "L" lapsed (never matched), or "V" void (non-runner).
        ''' An unknown reference gives status "U".
        ''' </summary>
        Public Function getBet(betRef As String, Optional option2 As Integer = 1) As TBet
            SyncLock Lock
                Dim ex As Exchange = Data(False)
                Dim d As Object = New TBet()
                d.ref = betRef
                Dim b As Bet = Bets.FirstOrDefault(Function(x) x.Ref = betRef AndAlso x.Exchange = section)
                If b Is Nothing Then
                    d.betStatus = "U"
                    Return d
                End If
                d.betType = b.Side
                Dim m As Node = Nothing
                ex.Ids.TryGetValue(b.MarketId, m)
                Dim r As Runner = Nothing
                If m IsNot Nothing Then r = m.Runners.FirstOrDefault(Function(x) Plain(x.Name) = Plain(b.Selection))
                Dim price As Double = b.MatchedPrice
                Dim size As Double = If(price > 0, b.Stake, 0)
                If m Is Nothing OrElse m.Result.Length = 0 Then
                    d.betStatus = "M"
                ElseIf r Is Nothing OrElse r.Name.Contains("(NR)") Then
                    d.betStatus = "V"
                    size = 0
                Else
                    If price = 0 AndAlso (b.Flag = 6 OrElse b.Flag = 2) AndAlso m.Bsp = "Y" AndAlso r.Bsp > 1 Then
                        price = r.Bsp
                        size = If(b.Flag = 6 AndAlso b.Side = "L", b.Stake / (price - 1), b.Stake)
                    End If
                    If price = 0 Then
                        d.betStatus = "L"
                    Else
                        Dim won As Boolean = m.Result.Any(Function(w) Plain(w) = Plain(r.Name))
                        Dim pl As Double = If(won, size * (price - 1), -size)
                        d.profitAndLoss = Math.Round(If(b.Side = "B", pl, -pl), 2)
                        d.betStatus = "S"
                    End If
                End If
                d.avgPrice = price
                d.matchedSize = Math.Round(size, 2)
                Return d
            End SyncLock
        End Function

        ''' <summary>
        ''' The data of this exchange. Like a host that is not running, a missing data file or
        ''' section, an address not on this machine or another port than the file names refuses.
        ''' </summary>
        Private Function Data(force As Boolean) As Exchange
            Dim ex As Exchange = GetExchange(section, force)
            If ex Is Nothing OrElse Not IsThisMachine(ip) OrElse (ex.Port <> "" AndAlso ex.Port <> port) Then
                Throw New Exception("No connection could be made because the target machine actively refused it " & ip & ":" & port)
            End If
            Return ex
        End Function

        Private Shared Function IsThisMachine(address As String) As Boolean
            If String.IsNullOrEmpty(address) Then Return False
            If address = "localhost" OrElse address.Equals(Environment.MachineName, StringComparison.OrdinalIgnoreCase) Then Return True
            Dim a As Net.IPAddress = Nothing
            If Not Net.IPAddress.TryParse(address, a) Then Return False
            Return Net.IPAddress.IsLoopback(a) OrElse Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().Any(
                Function(n) n.GetIPProperties().UnicastAddresses.Any(Function(u) u.Address.Equals(a)))
        End Function

        Private Function Current() As Node
            Dim id As Integer, m As Node = Nothing
            If tabs.TryGetValue(tabIndex, id) AndAlso Data(False).Ids.TryGetValue(id, m) AndAlso m.IsMarket Then Return m
            Return Nothing
        End Function

        Private Shared Function Plain(name As String) As String
            Return name.Replace("(NR)", "").Trim().ToUpperInvariant()
        End Function

        Private Shared Function MakeEvent(id As Integer, n As Node) As Object
            Dim e As Object = New TEvent()
            e.eventId = id
            e.eventName = n.Name
            e.startTime = n.Start
            e.bspMarket = n.Bsp
            Return e
        End Function

        Private Shared Function MakePrice(m As Node, r As Runner) As Object
            Dim p As Object = New TPrice()
            p.marketId = m.Id
            p.selection = r.Name
            p.backOdds1 = r.Back
            p.layOdds1 = r.Lay
            p.totalMatched = r.Matched
            p.inPlay = m.InPlay
            p.suspended = m.Suspended
            p.closed = m.Closed OrElse m.Result.Length > 0
            p.numberOfWinners = m.NumberOfWinners
            Return p
        End Function
    End Class

End Namespace
