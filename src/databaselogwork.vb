''' <summary>
''' Records bets in the log table of data.db3, which sits in the history folder under
''' databasestrings.dblink, and reads back rows that are still waiting for a result; editbet and
''' deleterowarchive can work on dataarchive.db3 in the same folder instead. Each method opens its
''' own connection, closes it in Finally, and catches SQLiteException, logging it through savelog,
''' so a database error shows up as a False return or a short list rather than an exception. addrow
''' and the methods that change a row's result, odds or selection then call updatenextstakes for the
''' system whose name equals master, so next stakes follow the log. Rows are found by Betref and
''' scoped by the shared profile value, and each outstanding reader clears the list it is given,
''' refills it and returns that same instance.
''' </summary>
Module databaselogwork
    ''' <summary>
    ''' Each selection bet on, with the market's runner names at the time (selectarray).
    ''' </summary>
    Public allbetsplaced As New Dictionary(Of String, String())


    ''' <summary>
    ''' Inserts one bet row and returns False only when SQLite raises an error. The allbetsplaced
    ''' update and the stake recalculation below run whether or not the insert succeeded. Profile is
    ''' not an argument, because the shared profile value is stored with every row.
    ''' </summary>
    Function addrow(datestring As String, system As String, racedets As String, marketid As String, batch As String, betref As String, type As String,
                    selection As String, odds As Double, stake As Double, result As String, bettype As String,
                    notes As String, notes2 As String, logsettings As String, unixtime As Integer, gruss As Integer,
                    master As String, Winners As Integer) As Boolean
        Dim success = True

        ' Apostrophes are removed before binding, so the stored Selection, the allbetsplaced key
        ' and any later match against them all use the stripped text; for example Jack's Rock is
        ' stored as Jacks Rock.
        selection = selection.Replace("'", "")
        racedets = racedets.Replace("'", "")

        'INSERT TEXT

        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")
        ' Columns and placeholders pair up in order, and all nineteen placeholders are bound
        ' below, @profile included.
        Dim sql = "insert into log (Profile, Date, System, RaceDets, MarketID, Batch, BetRef, Type, Selection, Odds, Stake, Result, BetType, Notes, Notes2, Unix, Gruss, Mastersystem,Winners) values(@profile,@date,@system,@racedets,@marketid,@batch,@betref,@type,@selection,@odds,@stake,@result,@bettype,@notes,@notes2,@unix,@gruss,@master,@winners)"
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@profile", profile)
        comm.Parameters.AddWithValue("@date", datestring)
        comm.Parameters.AddWithValue("@system", system)
        comm.Parameters.AddWithValue("@racedets", racedets)
        comm.Parameters.AddWithValue("@marketid", marketid)
        comm.Parameters.AddWithValue("@batch", batch)
        comm.Parameters.AddWithValue("@betref", betref)
        comm.Parameters.AddWithValue("@type", type)
        comm.Parameters.AddWithValue("@selection", selection)
        ' Odds and stake are passed as numbers so the current culture does not affect the stored
        ' values.
        comm.Parameters.AddWithValue("@odds", odds)
        comm.Parameters.AddWithValue("@stake", stake)
        comm.Parameters.AddWithValue("@result", result)
        comm.Parameters.AddWithValue("@bettype", bettype)
        comm.Parameters.AddWithValue("@notes", notes)
        comm.Parameters.AddWithValue("@notes2", notes2)
        ' Unix, Gruss and Winners are bound as text made by CStr, so an Integer 0 goes in as "0";
        ' getoutstanding binds gruss the same way for its filter.
        comm.Parameters.AddWithValue("@unix", CStr(unixtime))
        comm.Parameters.AddWithValue("@gruss", CStr(gruss))
        comm.Parameters.AddWithValue("@master", master)
        comm.Parameters.AddWithValue("@winners", CStr(Winners))

        ' sql holds only placeholders, so the log line records the statement's shape and not the
        ' bound values; logsettings is appended only to the success line.
        Try
            conn.Open()
            comm.ExecuteNonQuery()
            savelog("Bet Added to database - query = " & sql & logsettings)
        Catch sqlError As SQLite.SQLiteException
            success = False
            savelog("AddRow Error - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()
        ' The first bet on a selection keeps its entry, and a later addrow for the same stripped
        ' selection leaves the stored selectarray in place. The Contains check avoids the
        ' duplicate-key exception that Dictionary.Add would throw. The entry is added even if the
        ' insert failed.
        If allbetsplaced.Keys.Contains(selection) Then
        Else
            allbetsplaced.Add(selection, selectarray)
        End If

        'RECALC NEXT STAKES
        If master = system1n Then
            ' The chain compares master with system1n to system8n in order and recalculates only
            ' the first match, passing that system's variables, its selected plan, its flag and 0.
            ' A master that matches none of the names triggers no recalculation.
            updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
        ElseIf master = system2n Then
            updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
        ElseIf master = system3n Then
            updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
        ElseIf master = system4n Then
            updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
        ElseIf master = system5n Then
            updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
        ElseIf master = system6n Then
            updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
        ElseIf master = system7n Then
            updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
        ElseIf master = system8n Then
            updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
        End If

        ' success reflects only the insert, and the recalculation above does not change it.
        Return success
    End Function

    ''' <summary>
    ''' Runs the same insert as addrow, with the same parameters and the same log text, but leaves
    ''' allbetsplaced and next stakes untouched, so the log line alone cannot tell the two apart.
    ''' </summary>
    Function addfakerow(datestring As String, system As String, racedets As String, marketid As String, batch As String, betref As String, type As String,
                    selection As String, odds As Double, stake As Double, result As String, bettype As String,
                    notes As String, notes2 As String, logsettings As String, unixtime As Integer, gruss As Integer,
                    master As String, Winners As Integer) As Boolean
        Dim success = True

        selection = selection.Replace("'", "")
        racedets = racedets.Replace("'", "")

        'INSERT TEXT

        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")
        Dim sql = "insert into log (Profile, Date, System, RaceDets, MarketID, Batch, BetRef, Type, Selection, Odds, Stake, Result, BetType, Notes, Notes2, Unix, Gruss, Mastersystem,Winners) values(@profile,@date,@system,@racedets,@marketid,@batch,@betref,@type,@selection,@odds,@stake,@result,@bettype,@notes,@notes2,@unix,@gruss,@master,@winners)"
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@profile", profile)
        comm.Parameters.AddWithValue("@date", datestring)
        comm.Parameters.AddWithValue("@system", system)
        comm.Parameters.AddWithValue("@racedets", racedets)
        comm.Parameters.AddWithValue("@marketid", marketid)
        comm.Parameters.AddWithValue("@batch", batch)
        comm.Parameters.AddWithValue("@betref", betref)
        comm.Parameters.AddWithValue("@type", type)
        comm.Parameters.AddWithValue("@selection", selection)
        comm.Parameters.AddWithValue("@odds", odds)
        comm.Parameters.AddWithValue("@stake", stake)
        comm.Parameters.AddWithValue("@result", result)
        comm.Parameters.AddWithValue("@bettype", bettype)
        comm.Parameters.AddWithValue("@notes", notes)
        comm.Parameters.AddWithValue("@notes2", notes2)
        comm.Parameters.AddWithValue("@unix", CStr(unixtime))
        comm.Parameters.AddWithValue("@gruss", CStr(gruss))
        comm.Parameters.AddWithValue("@master", master)
        comm.Parameters.AddWithValue("@winners", CStr(Winners))

        Try
            conn.Open()
            comm.ExecuteNonQuery()
            savelog("Bet Added to database - query = " & sql & logsettings)
        Catch sqlError As SQLite.SQLiteException
            success = False
            savelog("AddRow Error - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        Return success
    End Function

    ''' <summary>
    ''' Replaces Notes on every row of data.db3 whose Betref matches. The affected row count is not
    ''' checked, so an unknown betref still returns True, and only a SQLite error returns False.
    ''' </summary>
    Function updatenotes(betref As String, notes As String) As Boolean
        Dim success As Boolean = True

        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")
        Dim sql As String = "UPDATE log SET Notes=@notes WHERE Betref = @betref"
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@notes", notes)
        comm.Parameters.AddWithValue("@betref", betref)

        Try
            conn.Open()
            comm.ExecuteNonQuery()
            savelog("Bet Updated in database - query = " & sql)
        Catch sqlError As SQLite.SQLiteException
            success = False
            savelog("UpdateRow Error - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        ' end update code
        Return success
    End Function

    ''' <summary>
    ''' Writes a new result for a bet and chooses whether odds and stake are overwritten as well.
    ''' flag starts True and takes the updateodds value of the system whose name equals master, so
    ''' if master matches no system the odds are still updated.
    ''' </summary>
    Function updateresult(betref As String, result As String, odds As Double, stake As Double, system As String, master As String) As Boolean

        Dim flag = True
        'CHECK NEW BET IS THE LATEST FOR THE CURRENT PLANS
        If master = system1n Then
            flag = system1variables.updateodds
        ElseIf master = system2n Then
            flag = system2variables.updateodds
        ElseIf master = system3n Then
            flag = system3variables.updateodds
        ElseIf master = system4n Then
            flag = system4variables.updateodds
        ElseIf master = system5n Then
            flag = system5variables.updateodds
        ElseIf master = system6n Then
            flag = system6variables.updateodds
        ElseIf master = system7n Then
            flag = system7variables.updateodds
        ElseIf master = system8n Then
            flag = system8variables.updateodds
        End If

        Dim sql = ""
        'IF odds is latest then update stake and odds
        If flag = True Then
            ' Cancelled, void and lapsed results write Stake but never Odds, in both branches, so
            ' the recorded price is kept.
            If result = "CANCEL" Or result = "VOID" Or result = "LAPSE" Then
                sql = "UPDATE log SET Betref =@betref, Result=@result, Stake=@stake WHERE Betref =@betref"
            ElseIf stake = "0" Then
                sql = "UPDATE log SET Betref =@betref, Result=@result, Odds=@odds WHERE Betref =@betref"
            Else
                sql = "UPDATE log SET Betref =@betref, Result=@result, Odds=@odds, Stake=@stake WHERE Betref =@betref"
            End If
        Else
            ' When updateodds is off, Odds is never rewritten. Only Result changes, together with
            ' Stake when the stake is nonzero or the result is cancel, void or lapse.
            If result = "CANCEL" Or result = "VOID" Or result = "LAPSE" Then
                sql = "UPDATE log SET Betref =@betref, Result=@result, Stake=@stake WHERE Betref =@betref"
            ElseIf stake = "0" Then
                sql = "UPDATE log SET Betref =@betref, Result=@result WHERE Betref =@betref"
            Else
                sql = "UPDATE log SET Betref =@betref, Result=@result, Stake=@stake WHERE Betref =@betref"
            End If
        End If


        Dim success As Boolean = True

        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@betref", betref)
        comm.Parameters.AddWithValue("@result", result)
        ' Parameters are bound only for placeholders the chosen statement contains; odds and
        ' stake go in as numbers.
        If sql.Contains("@odds") Then comm.Parameters.AddWithValue("@odds", odds)
        If sql.Contains("@stake") Then comm.Parameters.AddWithValue("@stake", stake)

        Try
            conn.Open()
            comm.ExecuteNonQuery()
            savelog("Bet Result Updated in database - query = " & sql & " - UpdateOdds = " & flag)
        Catch sqlError As SQLite.SQLiteException
            success = False
            savelog("Update Result Error - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql & " - UpdateOdds = " & flag)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        'RECALC NEXT STAKES
        If master = system1n Then
            ' Stakes are recalculated after the update attempt even when it failed, so next stakes
            ' are rebuilt from whatever the log now holds.
            updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
        ElseIf master = system2n Then
            updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
        ElseIf master = system3n Then
            updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
        ElseIf master = system4n Then
            updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
        ElseIf master = system5n Then
            updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
        ElseIf master = system6n Then
            updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
        ElseIf master = system7n Then
            updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
        ElseIf master = system8n Then
            updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
        End If

        ' As in addrow, the returned value reports only the SQL update.
        Return success
    End Function


    ''' <summary>
    ''' Sets only Result, leaving Odds and Stake as they were inserted, and then recalculates stakes
    ''' for master in the same way as updateresult.
    ''' </summary>
    Function updatetempresult(betref As String, result As String, system As String, master As String) As Boolean
        Dim sql = "UPDATE log SET Betref =@betref, Result=@result WHERE Betref =@betref"
        Dim success As Boolean = True
        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@betref", betref)
        comm.Parameters.AddWithValue("@result", result)

        Try
            conn.Open()
            comm.ExecuteNonQuery()
            savelog("Assumed Bet Result Updated in database - query = " & sql)
        Catch sqlError As SQLite.SQLiteException
            success = False
            savelog("Assumed Bet Result Update Error - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()


        'RECALC NEXT STAKES
        If master = system1n Then
            updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
        ElseIf master = system2n Then
            updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
        ElseIf master = system3n Then
            updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
        ElseIf master = system4n Then
            updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
        ElseIf master = system5n Then
            updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
        ElseIf master = system6n Then
            updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
        ElseIf master = system7n Then
            updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
        ElseIf master = system8n Then
            updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
        End If


        Return success
    End Function

    ''' <summary>
    ''' Rewrites Selection, Odds and Result for a betref. It edits dataarchive.db3 when archived is
    ''' exactly "1" and data.db3 for any other value, with apostrophes stripped from selection as in
    ''' addrow.
    ''' </summary>
    Function editbet(betref As String, system As String, selection As String, odds As Double, result As String, archived As String, master As String) As Boolean

        selection = selection.Replace("'", "")

        Dim sql = "UPDATE log SET Selection=@selection, Odds=@odds, Result=@result WHERE Betref =@betref"
        Dim success As Boolean = True
        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")

        ' The first connection is replaced before it is ever opened, so only the chosen file is
        ' opened.
        If archived = "1" Then
            'EDIT DB WORK
            conn = New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\dataarchive.db3;Version=3;")
        End If

        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@selection", selection)
        comm.Parameters.AddWithValue("@odds", odds)
        comm.Parameters.AddWithValue("@result", result)
        comm.Parameters.AddWithValue("@betref", betref)

        Try
            conn.Open()
            comm.ExecuteNonQuery()
            savelog("Bet Edited in database - query = " & sql)
        Catch sqlError As SQLite.SQLiteException
            success = False
            savelog("Update Result Error - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        'RECALC NEXT STAKES
        If master = "N/A" Then
            ' A master of "N/A" falls back to the row's own system name, so a bet with no master
            ' still recalculates the system it belongs to. This runs for archived edits as well.
            master = system
        End If
        If master = system1n Then
            updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
        ElseIf master = system2n Then
            updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
        ElseIf master = system3n Then
            updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
        ElseIf master = system4n Then
            updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
        ElseIf master = system5n Then
            updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
        ElseIf master = system6n Then
            updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
        ElseIf master = system7n Then
            updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
        ElseIf master = system8n Then
            updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
        End If

        Return success
    End Function

    ''' <summary>
    ''' Removes every row with this Betref from data.db3 only. No stake recalculation follows in
    ''' this method.
    ''' </summary>
    Function deleterow(betref As String) As Boolean

        Dim success As Boolean = True

        'DELETE DB WORK
        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")
        Dim sql As String = "delete from log where Betref = @betref"
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@betref", betref)

        Try
            conn.Open()
            comm.ExecuteNonQuery()
            savelog("Bet Deleted from database - query = " & sql)
        Catch sqlError As SQLite.SQLiteException
            success = False
            savelog("Delete Row Error - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        Return success
    End Function

    ''' <summary>
    ''' Runs the same delete against dataarchive.db3, so a bet stored in both files needs both
    ''' deleterow and deleterowarchive.
    ''' </summary>
    Function deleterowarchive(betref As String) As Boolean

        Dim success As Boolean = True

        'DELETE DB WORK
        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\dataarchive.db3;Version=3;")
        Dim sql As String = "delete from log where Betref = @betref"
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@betref", betref)

        Try
            conn.Open()
            comm.ExecuteNonQuery()
            savelog("Bet Deleted from database - query = " & sql)
        Catch sqlError As SQLite.SQLiteException
            success = False
            savelog("Delete Row Error - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        Return success
    End Function


    ''' <summary>
    ''' Loads every row for the current profile and gruss value whose Result is 'Awaits', each entry
    ''' as "Betref,System,Unix,Mastersystem", for example "R1,S1,100,N/A". A caller that splits on
    ''' commas gets four fields only while no value contains a comma.
    ''' </summary>
    Function getoutstanding(allawaits As ArrayList, gruss As Integer) As ArrayList
        'GET POPULATED AT LOGIN

        allawaits.Clear()

        ' Because the caller's list was cleared first, a SQLite error leaves it holding only the
        ' rows read before the error, possibly none.
        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")
        Dim sql As String = "SELECT Betref,System,Unix,Mastersystem FROM log WHERE Profile=@profile AND Result='Awaits' AND Gruss=@gruss"
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@profile", profile)
        comm.Parameters.AddWithValue("@gruss", CStr(gruss))

        Try
            conn.Open()
            Using reader As SQLite.SQLiteDataReader = comm.ExecuteReader
                While reader.Read()
                    allawaits.Add(reader.Item("Betref").ToString & "," & reader.Item("System").ToString & "," & reader.Item("Unix").ToString & "," & reader.Item("Mastersystem").ToString)
                End While
            End Using
        Catch sqlError As SQLite.SQLiteException
            savelog("Get Outstanding - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        Return allawaits

    End Function


    ''' <summary>
    ''' Returns rows in the same four-field format as getoutstanding, for rows whose Result is
    ''' 'Assume Won' or 'Assume Lost' and whose Date falls within the last 30 days. The sql argument
    ''' is appended as raw text right after the Gruss condition, so it must be empty or a valid
    ''' continuation of the WHERE clause, such as text that starts with a space and AND.
    ''' </summary>
    Function getoutstandingassumed(allawaits As ArrayList, sql As String, gruss As Integer) As ArrayList
        'GET POPULATED AT LOGIN
        Dim fromdate As Date = Date.Now.AddDays(-30)
        Dim todate As Date = Date.Now
        allawaits.Clear()

        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")
        Dim sqlQuery As String = "SELECT Betref,System,Unix,Mastersystem FROM log WHERE Profile=@profile AND (Result='Assume Won' OR Result ='Assume Lost') AND Gruss=@gruss"
        sqlQuery = sqlQuery & sql
        ' The window is a text comparison that runs from 'yyyy-MM-dd 00:00' thirty days ago to
        ' 'yyyy-MM-dd 23:59' today, both taken from the local clock. It therefore matches only
        ' when Date is stored with the same leading yyyy-MM-dd layout.
        sqlQuery = sqlQuery & " AND (Date BETWEEN '" & fromdate.ToString("yyyy-MM-dd") & " 00:00' AND '" & todate.ToString("yyyy-MM-dd") & " 23:59')"
        Dim comm As New SQLite.SQLiteCommand(sqlQuery, conn)
        comm.Parameters.AddWithValue("@profile", profile)
        comm.Parameters.AddWithValue("@gruss", CStr(gruss))

        Try
            conn.Open()
            Using reader As SQLite.SQLiteDataReader = comm.ExecuteReader
                While reader.Read()
                    allawaits.Add(reader.Item("Betref").ToString & "," & reader.Item("System").ToString & "," & reader.Item("Unix").ToString & "," & reader.Item("Mastersystem").ToString)
                End While
            End Using
        Catch sqlError As SQLite.SQLiteException
            savelog("Get Outstanding Assumed - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sqlQuery)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        Return allawaits

    End Function

    ''' <summary>
    ''' Collects 'Awaits' rows for the profile across every gruss value, with eight comma-joined
    ''' fields in the order Selection, Type, Betref, System, Unix, Mastersystem, BetType, Winners.
    ''' Callers that split on commas depend on this order.
    ''' </summary>
    Function getoutstandingfastresults(allawaits As ArrayList) As ArrayList
        'GET POPULATED AT LOGIN
        Dim fromdate As Date = Date.Now.AddDays(-1)
        Dim todate As Date = Date.Now
        allawaits.Clear()

        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")
        Dim sql As String = "SELECT Selection,Type,Betref,System,Unix,Mastersystem, BetType,Winners FROM log WHERE Profile=@profile AND Result ='Awaits'"
        ' AddDays(-1) combined with the 00:00 start opens the window at midnight at the start of
        ' yesterday and closes it at 23:59 today, which is 47 hours 59 minutes of clock time
        ' across two calendar days.
        sql = sql & " AND (Date BETWEEN '" & fromdate.ToString("yyyy-MM-dd") & " 00:00' AND '" & todate.ToString("yyyy-MM-dd") & " 23:59')"
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@profile", profile)

        Try
            conn.Open()
            Using reader As SQLite.SQLiteDataReader = comm.ExecuteReader
                While reader.Read()
                    allawaits.Add(reader.Item("Selection").ToString & "," & reader.Item("Type").ToString & "," & reader.Item("Betref").ToString & "," & reader.Item("System").ToString & "," & reader.Item("Unix").ToString & "," & reader.Item("Mastersystem").ToString & "," & reader.Item("BetType").ToString & "," & reader.Item("Winners").ToString)
                End While
            End Using
        Catch sqlError As SQLite.SQLiteException
            savelog("Get Outstanding - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        Return allawaits

    End Function


    ''' <summary>
    ''' Sets only Result by Betref, as updatetempresult does, but logs the change as a FastResults
    ''' update, and then recalculates stakes for master.
    ''' </summary>
    Function updatefastresult(betref As String, result As String, system As String, master As String) As Boolean

        Dim sql = ""

        sql = "UPDATE log SET Result=@result WHERE Betref =@betref"

        Dim success As Boolean = True
        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@result", result)
        comm.Parameters.AddWithValue("@betref", betref)

        Try
            conn.Open()
            comm.ExecuteNonQuery()
            savelog("Bet Result Updated in database via FastResults - query = " & sql)
        Catch sqlError As SQLite.SQLiteException
            success = False
            savelog("Update FastResult Error - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        'RECALC NEXT STAKES
        If master = system1n Then
            updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
        ElseIf master = system2n Then
            updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
        ElseIf master = system3n Then
            updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
        ElseIf master = system4n Then
            updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
        ElseIf master = system5n Then
            updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
        ElseIf master = system6n Then
            updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
        ElseIf master = system7n Then
            updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
        ElseIf master = system8n Then
            updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
        End If

        Return success

    End Function

    ''' <summary>
    ''' Writes newvalue into the Uflags column of the system whose name equals system, on every
    ''' Uflags row of the current profile. The value replaces what is stored and is not added to it,
    ''' so newvalue 3 with system equal to system3n gives system3flag ='3'.
    ''' </summary>
    Function incrementflag(system As String, newvalue As Integer) As Boolean
        Dim success = True


        'UPDATE DB WORK
        Dim conn As New SQLite.SQLiteConnection("Data Source=" & databasestrings.dblink & "\history\data.db3;Version=3;")

        Dim sql As String = "UPDATE Uflags SET "

        ' These are separate If blocks rather than ElseIf, so every system name equal to the
        ' argument appends its own assignment.
        If system = system1n Then
            sql = sql & "system1flag ='" & newvalue & "'"
        End If
        If system = system2n Then
            sql = sql & "system2flag ='" & newvalue & "'"
        End If
        If system = system3n Then
            sql = sql & "system3flag ='" & newvalue & "'"
        End If
        If system = system4n Then
            sql = sql & "system4flag ='" & newvalue & "'"
        End If
        If system = system5n Then
            sql = sql & "system5flag ='" & newvalue & "'"
        End If
        If system = system6n Then
            sql = sql & "system6flag ='" & newvalue & "'"
        End If
        If system = system7n Then
            sql = sql & "system7flag ='" & newvalue & "'"
        End If
        If system = system8n Then
            sql = sql & "system8flag ='" & newvalue & "'"
        End If
        ' Only profile is bound as a parameter. A column name cannot be a parameter, so it is
        ' picked from the fixed list above, and newvalue is written into the text as a quoted
        ' literal.
        sql = sql & " WHERE profile=@profile"
        Dim comm As New SQLite.SQLiteCommand(sql, conn)
        comm.Parameters.AddWithValue("@profile", profile)

        Try
            conn.Open()
            comm.ExecuteNonQuery()
            savelog("Increment updated in database - query = " & sql)
        Catch sqlError As SQLite.SQLiteException
            success = False
            savelog("Increment Flag Error - ErrorCode = " & sqlError.ErrorCode & " - Message = " & sqlError.Message & " - Inner Exception = " & sqlError.Message & " - Query - " & sql)
        Finally
            comm.Dispose()
            conn.Close()
        End Try

        conn.Close()

        Return success
    End Function


End Module
