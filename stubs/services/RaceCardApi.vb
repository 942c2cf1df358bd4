' Stand-in for the race-card and race-data record API (records/daily, records/H082020, ...) that
' the Selection Hunter queries (hunter.RunQuery.vb, hunter.RunQueryBack.vb). The records are the "records" array of
' data/records/<table>.json; each request's parameters are evaluated over them:
'   filter=Col,op,value   every plain "filter" must hold;
'   filterN=Col,op,value  numbered filters hold together per number, and one number must hold;
'   op: eq lt le ge gt cs in bt is, each negated with a leading "n" (nis, ncs, nin, ...);
'       bt takes "low,high", in takes "a,b,c"; a null value matches only "is";
'   order=Col,asc|desc (repeatable), size=N, include=Col1,Col2 (columns to return, repeatable).
' Values compare as numbers when both are numbers, as dates when both are dates, else as text
' without regard to case.
Imports System.Globalization
Imports System.Text.Json.Nodes

Module RaceCardApi

    Public Function Query(json As String, q As List(Of KeyValuePair(Of String, String))) As String
        Dim records = JsonNode.Parse(json)("records").AsArray().Select(Function(n) n.AsObject()).ToList()

        Dim plain As New List(Of String)
        Dim numbered As New SortedDictionary(Of String, List(Of String))
        For Each kv In q
            If kv.Key = "filter" Then
                plain.Add(kv.Value)
            ElseIf kv.Key.StartsWith("filter") AndAlso kv.Key.Substring(6).All(AddressOf Char.IsDigit) Then
                If Not numbered.ContainsKey(kv.Key) Then numbered(kv.Key) = New List(Of String)
                numbered(kv.Key).Add(kv.Value)
            End If
        Next
        Dim selected As IEnumerable(Of JsonObject) = records.Where(
            Function(r) plain.All(Function(f) Matches(r, f)) AndAlso
                        (numbered.Count = 0 OrElse numbered.Values.Any(Function(g) g.All(Function(f) Matches(r, f))))).ToList()

        Dim orders = q.Where(Function(kv) kv.Key = "order").Select(Function(kv) kv.Value.Split(","c)).ToList()
        If orders.Count > 0 Then
            Dim sorted = selected.ToList()
            sorted.Sort(Function(a, b)
                            For Each o In orders
                                Dim c As Integer = CompareValues(Field(a, o(0)), Field(b, o(0)))
                                If o.Length > 1 AndAlso o(1).Equals("desc", StringComparison.OrdinalIgnoreCase) Then c = -c
                                If c <> 0 Then Return c
                            Next
                            Return 0
                        End Function)
            selected = sorted
        End If
        Dim size As String = Lookup(q, "size")
        If size IsNot Nothing Then selected = selected.Take(CInt(size))

        Dim includes = q.Where(Function(kv) kv.Key = "include").SelectMany(Function(kv) kv.Value.Split(","c)).ToArray()
        Dim columns As String() = If(includes.Length = 0, Nothing, includes)
        Dim result As New JsonArray
        For Each r In selected
            Dim copy As New JsonObject
            For Each kv In r
                If columns Is Nothing OrElse columns.Contains(kv.Key, StringComparer.OrdinalIgnoreCase) Then
                    copy(kv.Key) = If(kv.Value Is Nothing, Nothing, kv.Value.DeepClone())
                End If
            Next
            result.Add(copy)
        Next
        Return New JsonObject From {{"records", result}}.ToJsonString()
    End Function

    ''' <summary>The record's value of a column (name without regard to case) as text, or
    ''' Nothing when it is null or absent.</summary>
    Private Function Field(r As JsonObject, column As String) As String
        For Each kv In r
            If kv.Key.Equals(column, StringComparison.OrdinalIgnoreCase) Then
                If kv.Value Is Nothing Then Return Nothing
                Return If(kv.Value.GetValueKind() = Text.Json.JsonValueKind.String, kv.Value.GetValue(Of String)(), kv.Value.ToJsonString())
            End If
        Next
        Return Nothing
    End Function

    Private Function Matches(r As JsonObject, filter As String) As Boolean
        Dim parts = filter.Split(","c, 3)
        If parts.Length < 2 Then Return True
        Dim op As String = parts(1).ToLowerInvariant()
        Dim negate As Boolean = op.Length > 2 AndAlso op.StartsWith("n")
        If negate Then op = op.Substring(1)
        Dim arg As String = If(parts.Length > 2, parts(2), "")
        Dim value As String = Field(r, parts(0))
        Dim result As Boolean
        If op = "is" Then
            result = value Is Nothing
        ElseIf value Is Nothing Then
            Return False
        Else
            Select Case op
                Case "eq" : result = CompareValues(value, arg) = 0
                Case "lt" : result = CompareValues(value, arg) < 0
                Case "le" : result = CompareValues(value, arg) <= 0
                Case "ge" : result = CompareValues(value, arg) >= 0
                Case "gt" : result = CompareValues(value, arg) > 0
                Case "cs" : result = value.IndexOf(arg, StringComparison.OrdinalIgnoreCase) >= 0
                Case "in" : result = arg.Split(","c).Any(Function(a) CompareValues(value, a) = 0)
                Case "bt"
                    Dim range = arg.Split(","c)
                    result = range.Length = 2 AndAlso CompareValues(value, range(0)) >= 0 AndAlso CompareValues(value, range(1)) <= 0
                Case Else : Return False
            End Select
        End If
        Return result Xor negate
    End Function

    ''' <summary>Orders two values; Nothing (null) comes first.</summary>
    Private Function CompareValues(a As String, b As String) As Integer
        If a Is Nothing OrElse b Is Nothing Then Return If(a Is Nothing, If(b Is Nothing, 0, -1), 1)
        Dim x, y As Double
        If Double.TryParse(a, NumberStyles.Float, CultureInfo.InvariantCulture, x) AndAlso Double.TryParse(b, NumberStyles.Float, CultureInfo.InvariantCulture, y) Then
            Return x.CompareTo(y)
        End If
        Dim d, e As Date
        Dim formats As String() = {"yyyy-MM-dd", "yyyy-MM-dd HH:mm", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-ddTHH:mm", "yyyy-MM-ddTHH:mm:ss"}
        If Date.TryParseExact(a, formats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) AndAlso Date.TryParseExact(b, formats, CultureInfo.InvariantCulture, DateTimeStyles.None, e) Then
            Return d.CompareTo(e)
        End If
        Return String.Compare(a, b, StringComparison.OrdinalIgnoreCase)
    End Function
End Module
