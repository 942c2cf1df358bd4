Imports System.Data.SQLite
''' <summary>
''' The Selection Hunter's query building and its auto schedule. The helpers turn a slot's criterion,
''' operators and value into the race-card API's "filter=Column,op,value" terms for runquery and
''' runqueryback (hunter.RunQuery.vb, hunter.RunQueryBack.vb). The schedule runs the saved queries of the `schedule`
''' table at their time through runquery(False) and adds the runners found to the chosen systems.
''' </summary>
Module autoschedulemodule

    ''' <summary>
    ''' IDs of the schedules already run in their minute, so repeated calls during that minute run
    ''' each once. An ID is dropped again once the clock has left its minute.
    ''' </summary>
    Dim schedulesdone As New List(Of String)

    ''' <summary>
    ''' The race-card API answers {"records":[…]}; the rows are read as for the tipster feeds.
    ''' </summary>
    Public Function GetDataTableFromJsonStringRaceCards(json As String) As DataTable
        Return jsonselections.GetDataTableFromJsonString(json)
    End Function

    ''' <summary>
    ''' The value goes into a hand-built query string, where an ampersand would start a new
    ''' parameter. Commas are kept: they separate list items.
    ''' </summary>
    Public Function encodeamp(text As String) As String
        Return text.Replace("&", "%26")
    End Function

    ''' <summary>
    ''' Shown criterion name to race-card column. A true/false criterion is its own marker
    ''' ("RaceType Handicap"), which runquery reads as the value, so it is returned as it is.
    ''' </summary>
    Public Function returncriteria(criterion As String) As String
        If criterion IsNot Nothing Then
            If numericalfields.ContainsKey(criterion) Then Return numericalfields(criterion)
            If stringfields.ContainsKey(criterion) Then Return stringfields(criterion)
        End If
        Return criterion
    End Function

    ''' <summary>
    ''' Of a slot's three operator pickers, the one that applies to its criterion.
    ''' </summary>
    Public Function whichop(criterion As String, op As String, stringop As String, trueop As String) As String
        If truefalsearray.Contains(criterion) Then Return trueop
        If stringarray.Contains(criterion) Or stringarrayspecial.Contains(criterion) Then Return stringop
        Return op
    End Function

    ''' <summary>
    ''' Shown operator to the API's token. LIST(AND) and NOT LIST(AND) are returned as they are:
    ''' runquery sends one cs or ncs filter per list item for them.
    ''' </summary>
    Public Function returnop(op As String) As String
        Select Case op
            Case ">" : Return "gt"
            Case ">=" : Return "ge"
            Case "=", "TRUE" : Return "eq"
            Case "<=" : Return "le"
            Case "<" : Return "lt"
            Case "BETWEEN" : Return "bt"
            Case "LIKE" : Return "cs"
            Case "NOT LIKE" : Return "ncs"
            Case "LIST(OR)" : Return "in"
            Case "NOT LIST(OR)" : Return "nin"
            Case "FALSE" : Return "neq"
        End Select
        Return op
    End Function

    ''' <summary>
    ''' RaceType marker (RaceName holds the type): a positive token (TRUE, =, LIKE, LIST(OR)) gives
    ''' "in", which runquery sends as RaceName containing each listed type; a negative one "nin".
    ''' </summary>
    Public Function whichop2(op As String) As String
        Select Case op
            Case "eq", "cs", "in" : Return "in"
            Case "neq", "ncs", "nin" : Return "nin"
        End Select
        Return op
    End Function

    ''' <summary>
    ''' RaceCountry marker (RaceClass 0): equal or not equal.
    ''' </summary>
    Public Function whichop3(op As String) As String
        Select Case op
            Case "eq", "cs", "in" : Return "eq"
            Case "neq", "ncs", "nin" : Return "neq"
        End Select
        Return op
    End Function

    ''' <summary>
    ''' RaceSurface marker (AW in the RaceMeet name, e.g. "Kempton (AW)"): contains or not.
    ''' </summary>
    Public Function whichop4(op As String) As String
        Select Case op
            Case "eq", "cs", "in" : Return "cs"
            Case "neq", "ncs", "nin" : Return "ncs"
        End Select
        Return op
    End Function

    ''' <summary>
    ''' Asks for the columns finaldisplay lays out (hunter.FinalDisplay.vb); each must come back.
    ''' </summary>
    Public Function addincludes(url As String) As String
        Return url & "&include=Horse,RaceMeet,DateTime,Jockey,Trainer,Number,Stall,Age,WeightLBs,Claiming,DSLR,Sex,Form,C,Di,CD,BF," &
            "PriceD,ProvRank,POFF,RPR,OR,TS,MerlinR,MR2,RPRRank,ORRank,TSRank,MerlinRank,MR2Rank,RPRGap,ORGap,TSGap,MRGap,MR2Gap," &
            "DailyMRRank,DailyMR2Rank,DailyRPRRank,DailyORRank,DailyTSRank,Predicted,Pred_Rank,RPRRZ,ORRZ,TSRZ,MerlinRZ," &
            "RaceRPR,RaceOR,RaceTS,MerlinO,MR2Odds,P_1,P_2,P_3,Tips,J_WinRatio,T_WinRatio,JT_WinRatio,J_PlaceRatio,T_PlaceRatio,JT_PlaceRatio," &
            "AVEPositionalScore_L6,AVEPositionalScore_L6_Rank,SUMPositionalScore_L6,SUMPositionalScore_L6_Rank," &
            "H_14D,H_30D,H_365D,J_14D,J_30D,J_365D,T_14D,T_30D,T_365D,JT_14D,JT_30D,JT_365D," &
            "RaceLength,DistanceChange,RaceClass,Class_1,Class_2,Class_3,ClassChange,RaceRunners,RaceGround,RaceName,daynumber,monthnumber"
    End Function

    ''' <summary>
    ''' The full back-test set: what finaldisplayback lays out (hunter.FinalDisplayBack.vb), with the win, place,
    ''' result and result_place columns the profit loop of runqueryback reads.
    ''' </summary>
    Public Function addincludesback(parameterstring As String) As String
        Return addincludes(parameterstring) & ",result,win,result_place,place,FavRank"
    End Function

    ''' <summary>
    ''' The abbreviated back-test set finaldisplaybackabbrev lays out (hunter.SchemaAndGraph.vb).
    ''' </summary>
    Public Function addincludesbackabbrev(parameterstring As String) As String
        Return parameterstring & "&include=Horse,DateTime,RaceMeet,result,win,result_place,place,Jockey,Trainer,Age,RaceRunners," &
            "RaceLength,RaceClass,FavRank,RPR,OR,TS,MerlinR,MR2,SUMPositionalScore_L6_Rank,AVEPositionalScore_L6_Rank,Pred_Rank,ProvRank," &
            "RaceName,RPRRank,ORRank,TSRank,MerlinRank,MR2Rank,Tips"
    End Function

    ''' <summary>
    ''' Runs each active schedule once in its minute (UK clock, Hours and Minutes of its row), as
    ''' the daily refreshes of mainscreen.DailyRefresh.vb do. Meant to be called repeatedly from the main
    ''' screen's timer. Like the hunter's Run button, it works for registered users only.
    ''' </summary>
    Public Sub checkforautoschedule()
        checkforautoschedule(scheduletable, schedulesdone, hunter)
    End Sub

    ''' <summary>
    ''' The same for a schedule table (scheduletable, scheduletabledogs), the IDs already run in their
    ''' minute (done) and the hunter form whose saved queries they run (hunter, hunterdogs).
    ''' </summary>
    Public Sub checkforautoschedule(schedules As DataTable, done As List(Of String), form As hunter)
        If appvariables.isregistered = False Then Exit Sub
        Dim ukDatetime As DateTime = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")
        For Each row As DataRow In schedules.Rows
            Dim id As String = row("ID").ToString
            If ukDatetime.Hour <> CInt(row("Hours")) Or ukDatetime.Minute <> CInt(row("Minutes")) Then
                done.Remove(id)
            ElseIf CBool(row("Active")) = True And Not done.Contains(id) Then
                done.Add(id)
                runschedule(row, form)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs one schedule row: its saved query (group _Group, query Profile) goes through the
    ''' form's runquery(False), and every runner found is added, upper-cased as the other selection
    ''' sources add them, to the selection list of each ticked system that does not hold it yet.
    ''' </summary>
    Public Sub runschedule(row As DataRow, form As hunter)
        Dim group As String = row("_Group").ToString
        Dim query As String = row("Profile").ToString
        Dim title As String = If(TypeOf form Is hunterdogs, "Greyhound Hunter", "Hunter")
        If loadhunterquery(group, query, form.querytable) = False Then
            savelog(title & " Auto Schedule - saved query " & group & " / " & query & " not found")
            Exit Sub
        End If
        Dim hits As DataTable = form.runquery(False)
        Dim lists As ArrayList() = {userselections1, userselections2, userselections3, userselections4,
                                    userselections5, userselections6, userselections7, userselections8}
        For s As Integer = 1 To 8
            If CBool(row("System" & s)) = True And hits.Columns.Contains(form.runnercolumn) Then
                For Each hit As DataRow In hits.Rows
                    Dim bek As String = hit(form.runnercolumn).ToString.ToUpper
                    If Not lists(s - 1).Contains(bek) Then lists(s - 1).Add(bek)
                Next
            End If
        Next
        savelog(title & " Auto Schedule - " & group & " / " & query & " found " & hits.Rows.Count & " selections")
    End Sub

    ''' <summary>
    ''' Copies a saved query of the hunter table into hunterholdingvariables, ready for
    ''' runquery(False): column f1 goes to f1v, c1 to c1v and so on; of the hunterdogs table into
    ''' hunterholdingvariablesdogs (f1 to f1vdogs). False when there is no row with that group name
    ''' and subname.
    ''' </summary>
    Public Function loadhunterquery(group As String, subname As String, Optional table As String = "hunter") As Boolean
        Dim dogs As Boolean = table = "hunterdogs"
        Dim dt As New DataTable
        Dim conn As New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")
        Dim cmd As New SQLiteCommand("SELECT * FROM " & table & " WHERE name=@name AND subname=@subname", conn)
        cmd.Parameters.AddWithValue("@name", group)
        cmd.Parameters.AddWithValue("@subname", subname)
        Try
            conn.Open()
            Dim da As New SQLiteDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As SQLiteException
            savelog(If(dogs, "Greyhound Hunter", "Hunter") & " Auto Schedule - load error - " & ex.Message)
        Finally
            conn.Close()
        End Try
        If dt.Rows.Count = 0 Then Return False
        For Each col As DataColumn In dt.Columns
            Dim field = If(dogs, GetType(hunterholdingvariablesdogs).GetField(col.ColumnName & "vdogs"), GetType(hunterholdingvariables).GetField(col.ColumnName & "v"))
            If field IsNot Nothing AndAlso Not IsDBNull(dt.Rows(0)(col)) Then
                field.SetValue(Nothing, CTypeDynamic(dt.Rows(0)(col), field.FieldType))
            End If
        Next
        Return True
    End Function

End Module
