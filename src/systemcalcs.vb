' Turns one system's logged bets into a staking decision and pushes the outcome onto the screens.
' updatenextstakes reads the log rows for the current profile, system and series from the SQLite
' history database. It folds the legs that share a Batch value into one display row with a
' combined price and an overall result, then passes that table to the staking routine picked by
' the plan name. The calculatecombined helpers derive each combined price by spreading a fixed
' notional stake across the legs and turning the net outcome back into decimal odds. The plan
' routine's answers come back in the returned table's ExtendedProperties, and are copied into
' module-level per-system variables and into labels on mainscreen and universal.
Imports System.Data.SQLite

Module systemcalcs
    ''' <summary>
    ''' Module-wide table shared with the rest of the program; its columns exist only after
    ''' createuniversaltable has run.
    ''' </summary>
    Public systembets As New DataTable

    ''' <summary>
    ''' Clears the columns before adding them, so calling this again rebuilds the same twelve-column
    ''' schema instead of failing on Columns.Add with a name that already exists.
    ''' </summary>
    Public Sub createuniversaltable()

        systembets.Columns.Clear()
        systembets.Rows.Clear()
        systembets.Columns.Add("No.", GetType(Integer))
        systembets.Columns.Add("Date", GetType(DateTime))
        systembets.Columns.Add("System", GetType(String))
        systembets.Columns.Add("Race Dets", GetType(String))
        systembets.Columns.Add("Selection", GetType(String))
        systembets.Columns.Add("Bet Ref", GetType(String))
        systembets.Columns.Add("Odds", GetType(Double))
        systembets.Columns.Add("Stake", GetType(Double))
        systembets.Columns.Add("Result", GetType(String))
        systembets.Columns.Add("Flag", GetType(String))
        systembets.Columns.Add("Profit", GetType(Double))
        systembets.Columns.Add("C.Profit", GetType(Double))

    End Sub
    ''' <summary>
    ''' A plain case-sensitive substring test, so "Lay Kelly" and "Lay % Rec Liab" give True and
    ''' "Level/Perc." gives False. True selects the lay formulas further down.
    ''' </summary>
    Public Function backorlaysystemscalcs(plan As String) As Boolean
        If plan.Contains("Lay") Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Returns the plan routine's result table, with "plan" added to its ExtendedProperties, or an
    ''' empty table if the database read fails. Along the way it writes the per-system row count,
    ''' session start, next stake, cumulative profit and session values, and updates the labels for
    ''' the given system.
    ''' </summary>
    Public Function updatenextstakes(system As String, settings As stakingvar, plan As String, seriesnumber As Integer, odds As Double) As DataTable

        Dim dt As New DataTable
        ' The database file sits under the history folder of the path held in dblink; the
        ' connection is opened only inside the Try below.
        Dim sqlConnection1 As New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")
        Dim sqlcmd As SQLiteCommand

        Dim includecancel As String = ""

        If settings.includecancel = True Then
            ' With includecancel on, CANCEL, VOID and LAPSED legs are kept only when they have
            ' non-zero odds and a Batch containing '#', so tagged multi-leg batches keep all their
            ' legs. Rows come back oldest first, so the legs of each batch are gathered below
            ' in date order.
            includecancel = "SELECT * FROM log WHERE Profile = @profile AND Mastersystem=@system AND Notes=@notes AND ((Result='Won' OR Result='Lost' OR Result='Awaits' or Result='Assume Won' or Result='Assume Lost') OR ((Result='CANCEL' OR Result='VOID' OR Result ='LAPSED') AND Odds <> 0 AND Batch LIKE '%#%')) ORDER BY DateTime(Date) ASC"
        Else
            ' Without includecancel, CANCEL, VOID and LAPSED legs never reach the grouping below.
            ' A batch with one cancelled leg is then priced from its remaining legs only.
            includecancel = "SELECT * FROM log WHERE Profile = @profile AND Mastersystem=@system AND Notes=@notes AND (Result='Won' OR Result='Lost' OR Result='Awaits' or Result='Assume Won' or Result='Assume Lost') ORDER BY Datetime(Date) ASC"
        End If

        sqlcmd = New SQLiteCommand(includecancel, sqlConnection1)
        ' profile is module-level state, so the rows returned depend on whichever profile is
        ' current when this runs.
        sqlcmd.Parameters.AddWithValue("@profile", profile)
        sqlcmd.Parameters.AddWithValue("@system", system)
        ' Notes is matched as text, so series 3 is looked up as "3".
        sqlcmd.Parameters.AddWithValue("@notes", CStr(seriesnumber))

        Dim da As New SQLiteDataAdapter


        Try
            sqlConnection1.Open()
            sqlcmd.ExecuteNonQuery()
            da.SelectCommand = sqlcmd
            da.Fill(dt)


        Catch ex As SQLiteException
            ' On a database error the failure is logged and an empty table is returned, so the
            ' stored stakes and screens keep their last values; the Finally closes the connection either way.
            savelog("Unable to get data for System - " & system & "-" & ex.Message() & " Time -" & Date.Now.ToLongTimeString())
            Return New DataTable

        Finally
            sqlConnection1.Close()
        End Try

        ' Counts raw log legs before grouping, so a batch of three legs adds 3 here but only one
        ' row to the display table.
        Dim totalrows As Integer = dt.Rows.Count
        If system = "System1" Then system1rows = totalrows
        If system = "System2" Then system2rows = totalrows
        If system = "System3" Then system3rows = totalrows
        If system = "System4" Then system4rows = totalrows
        If system = "System5" Then system5rows = totalrows
        If system = "System6" Then system6rows = totalrows
        If system = "System7" Then system7rows = totalrows
        If system = "System8" Then system8rows = totalrows

        ' Fixed once per call from the plan name; it picks between the back and lay pricing
        ' branches further down.
        Dim backorlay As Boolean = backorlaysystemscalcs(plan)

        Dim backhistory As New ArrayList

        ' Holds one row per batch. Its Selection column gets the tag prefix plus the joined
        ' selection names, BetRef gets the joined bet references, and RaceDets takes the RaceDets
        ' text of the batch's first leg.
        Dim backlaydtdisplay As New DataTable

        backlaydtdisplay.Columns.Add("Date", GetType(DateTime))
        backlaydtdisplay.Columns.Add("RaceDets", GetType(String))
        backlaydtdisplay.Columns.Add("BetRef", GetType(String))
        backlaydtdisplay.Columns.Add("Selection", GetType(String))
        backlaydtdisplay.Columns.Add("MarketID", GetType(String))
        backlaydtdisplay.Columns.Add("Batch", GetType(String))
        backlaydtdisplay.Columns.Add("BetType", GetType(String))
        backlaydtdisplay.Columns.Add("Odds", GetType(Double))
        backlaydtdisplay.Columns.Add("Result", GetType(String))





        Dim cnt As Integer = 0

        ' Walks the logged legs in date order and emits at most one display row per distinct Batch
        ' value. cnt counts the rows absorbed into batches, separately from this For
        ' Each.
        For Each dr As DataRow In dt.Rows

            ' These defaults are overwritten straight away from the current row, so each display
            ' row takes its Date, RaceDets and MarketID from the first leg of its batch in query
            ' order, which is the earliest by date.
            Dim marketID As String = "0"

            Dim date1 As Date = "01-01-2000"

            Dim selection As String = ""

            Dim betref As String = ""

            Dim allbetrefs As String = ""

            Dim newcumtotal As Double = 0

            Dim fincomment As String = "Lost"

            Dim batch As String = ""

            marketID = dr("MarketID").ToString
            ' CDate needs a real date here; a null Date in any returned row would throw and end
            ' the whole call.
            date1 = CDate(dr("Date"))
            selection = dr("RaceDets").ToString
            ' A null Batch reads as an empty string, so every leg without a batch falls into one
            ' shared group keyed by "".
            batch = dr("Batch").ToString
            Dim bettype As String = dr("BetType").ToString

            'Add the bets in batch into arraylist
            If Not backhistory.Contains(batch) Then

                ' The batch is marked as seen before the all-cancelled check below. A skipped
                ' batch is therefore not gathered again when its later legs come round in the
                ' outer loop.
                backhistory.Add(batch)

                ' The five lists run in parallel: index i in each refers to the same leg. The
                ' result and pricing code relies on that alignment.
                Dim arbds As New ArrayList
                Dim arbodds As New ArrayList
                Dim arbresults As New ArrayList
                Dim arbbetrefs As New ArrayList
                Dim arbbettypes As New ArrayList

                'NEED TO PULL ALL BATCH NUMBERS OTHERWISE LARGER REFINES NOT WORKING ON LARGE ONES.

                Dim forcnt As Integer = 0
                ' Collects every row whose Batch equals this one, scanning all rows in query
                ' order, so legs of a batch are gathered even when other batches' legs sit
                ' between them.
                For forcnt = 0 To dt.Rows.Count - 1
                    If forcnt > dt.Rows.Count - 1 Then
                        cnt = cnt + 1
                        Exit For
                    End If

                    ' Batch keys are compared as exact strings, so "12" and "12 " would form
                    ' separate groups.
                    If batch = dt.Rows(forcnt)("Batch").ToString Then
                        arbds.Add(dt.Rows(forcnt)("Selection"))
                        arbodds.Add(dt.Rows(forcnt)("Odds"))
                        arbresults.Add(dt.Rows(forcnt)("Result"))
                        arbbetrefs.Add(dt.Rows(forcnt)("BetRef"))
                        arbbettypes.Add(dt.Rows(forcnt)("BetType"))

                        cnt = cnt + 1

                    Else
                        Continue For

                    End If

                Next

                ' The current row always matches its own batch, so there is at least one leg. The
                ' skip below fires only when every leg is CANCEL, VOID or LAPSED, which can happen
                ' only with includecancel on.
                Dim numberbets As Integer = arbresults.Count
                Dim numbercancels As Integer = 0

                For Each res As String In arbresults
                    If res = "CANCEL" Or res = "VOID" Or res = "LAPSED" Then
                        numbercancels = numbercancels + 1

                    End If

                Next

                ' A fully cancelled batch gets no display row at all, so it adds nothing to the
                ' history the plan routine sees.
                If numberbets = numbercancels Then
                    Continue For
                End If

                'For each market add the row

                If InStr(batch, "#DS") > 0 Then
                    betref = "#DS-"

                End If
                If InStr(batch, "#DP") > 0 Then
                    betref = "#DP-"

                End If
                If InStr(batch, "#SBP") > 0 Then
                    betref = "#SBP-"

                End If
                If InStr(batch, "#SBE") > 0 Then
                    betref = "#SBE-"

                End If

                ' Split-bet batches can use this leg-order walk when quickresultsplit is set;
                ' every other batch, and split batches with the setting off, take the simpler rule
                ' in the Else.
                If settings.quickresultsplit = True And (betref = "#SBP-" Or betref = "#SBE-") Then
                    Dim resultsplit As String = "Lost"
                    Dim winfound As Boolean = False
                    ' Walks the legs in date order. A WIN leg that awaits settles the batch as
                    ' Awaits; a WIN leg that lost or won sets Lost or Won. Example: legs [WIN Won,
                    ' PLACE Awaits] set Won and winfound first. The PLACE leg is then rewritten to
                    ' Won, and the batch is Won.
                    For x = 0 To arbresults.Count - 1
                        If arbbettypes(x) = "WIN" And arbresults(x) = "Awaits" Then

                            'check all results and if second bet not yet settled then remove the lost and set as awaits
                            'Also ammend the results
                            'Explanation is there could be a 2 win, 1 lose setup which momentarily would be a lost, so make awaits until result in full


                            resultsplit = "Awaits"
                            Exit For
                        ElseIf arbbettypes(x) = "WIN" And (arbresults(x) = "Lost" Or arbresults(x) = "Assume Lost") Then
                            resultsplit = "Lost"
                        ElseIf arbbettypes(x) = "WIN" And (arbresults(x) = "Won" Or arbresults(x) = "Assume Won") Then
                            resultsplit = "Won"
                            winfound = True
                        Else

                            ' The rewrite changes arbresults itself, so the pricing functions
                            ' below count this leg as a winner even though the log still says
                            ' Awaits or Assume Lost.
                            If winfound And (arbresults(x) = "Awaits" Or arbresults(x) = "Assume Lost") Then
                                arbresults(x) = "Won"
                                Exit For
                            End If

                            ' Without an earlier winning WIN leg, a non-WIN leg can still decide
                            ' the result. Example: [PLACE Won, WIN Lost] first sets Won, then the
                            ' WIN leg sets Lost, so the batch ends Lost; leg order matters.
                            If arbresults(x) = "Awaits" Then
                                resultsplit = "Awaits"
                                Exit For
                            ElseIf arbresults(x) = "Won" Or arbresults(x) = "Assume Won" Then
                                resultsplit = "Won"
                            End If
                        End If
                    Next
                    fincomment = resultsplit

                Else

                    ' Any Awaits leg makes the whole batch Awaits; otherwise one Won or Assume Won
                    ' leg makes it Won; otherwise it stays Lost. Example: [Lost, Assume Won] gives
                    ' Won, and [Won, Awaits] gives Awaits.
                    Dim bigdycomment As String = "Lost"

                    For Each comm As String In arbresults
                        If comm = "Awaits" Then
                            bigdycomment = "Awaits"
                            Exit For
                        ElseIf comm = "Won" Or comm = "Assume Won" Then
                            bigdycomment = "Won"

                        End If
                    Next

                    fincomment = bigdycomment

                End If

                Dim count As Integer = 0

                ' Appends the selections to the tag prefix with "/" between them and none after
                ' the last. Example: a #DS batch with selections A and B gives "#DS-A/B", an
                ' untagged single leg gives just its selection.
                For Each ds As String In arbds
                    If count <> arbds.Count - 1 Then
                        betref = betref & ds & "/"
                    Else
                        betref = betref & ds
                    End If
                    count = count + 1

                Next

                ' On the back side, pending and lost batches all get the dutched price from
                ' calculatecombinedodds. Only won batches are priced by their tag.
                If backorlay = False Then
                    If fincomment = "Awaits" Or fincomment = "Lost" Then
                        newcumtotal = calculatecombinedodds(arbodds, arbresults)
                    Else


                        If InStr(batch, "#DS") > 0 Then
                            newcumtotal = calculatecombinedoddsplatinum(arbodds, arbresults)
                        ElseIf InStr(batch, "#SBP") > 0 Then
                            newcumtotal = calculatecombinedoddsplitplace(arbodds, arbresults, arbbettypes, settings.criteria5split)

                        ElseIf InStr(batch, "#SBE") > 0 Then
                            newcumtotal = calculatecombinedoddsplitplace(arbodds, arbresults, arbbettypes, settings.criteria11split)
                        ElseIf InStr(batch, "#DP") > 0 Then
                            newcumtotal = calculatecombinedodds(arbodds, arbresults)


                        Else
                            ' An untagged won batch uses the first leg's odds as its price,
                            ' whatever the number of legs.
                            newcumtotal = arbodds(0)

                        End If

                    End If

                Else
                    ' On the lay side, pending and lost batches are priced by spreading an equal
                    ' liability. The "Lay Liability" plan sends won #DS batches to the x2 variant,
                    ' and other lay plans send them to the equal-liability one.
                    If fincomment = "Awaits" Or fincomment = "Lost" Then
                        newcumtotal = calculatecombinedoddslayequalliab(arbodds, arbresults)
                    Else

                        If InStr(batch, "#DS") > 0 And plan = "Lay Liability" Then
                            newcumtotal = calculatecombinedoddslayequalliabx2(arbodds, arbresults)

                        ElseIf InStr(batch, "#DS") > 0 Then
                            newcumtotal = calculatecombinedoddslayequalliab(arbodds, arbresults)

                        ElseIf InStr(batch, "#SBP") > 0 Then
                            newcumtotal = calculatecombinedoddsplitplacelay(arbodds, arbresults, arbbettypes, settings.criteria5split)

                        ElseIf InStr(batch, "#SBE") > 0 Then
                            newcumtotal = calculatecombinedoddsplitplacelay(arbodds, arbresults, arbbettypes, settings.criteria11split)
                        ElseIf InStr(batch, "#DP") > 0 Then
                            newcumtotal = calculatecombinedoddslayequalstakes(arbodds, arbresults)

                        Else
                            newcumtotal = arbodds(0)

                        End If

                    End If

                End If

                Dim count1 As Integer = 0

                ' Joins the legs' bet references with "/" in the same leg order as the selections,
                ' e.g. "R1/R2" for a two-leg batch.
                For Each reff As String In arbbetrefs
                    If count1 <> arbbetrefs.Count - 1 Then
                        allbetrefs = allbetrefs & reff & "/"
                    Else
                        allbetrefs = allbetrefs & reff
                    End If
                    count1 = count1 + 1

                Next

                Dim newrow As DataRow

                ' Odds carries the combined price and Result the batch-level result, not the raw
                ' log values, so the plan routine sees each batch as one bet.
                newrow = backlaydtdisplay.NewRow()
                newrow("Date") = date1
                newrow("RaceDets") = selection
                newrow("BetRef") = allbetrefs
                newrow("MarketID") = marketID
                newrow("Batch") = batch
                newrow("Selection") = betref
                newrow("Odds") = newcumtotal
                newrow("Result") = fincomment
                backlaydtdisplay.Rows.Add(newrow)

            End If

        Next

        ' lastrow is -1 when no batch survived grouping, so the session start below becomes 1 in
        ' that case.
        Dim lastrow As Integer = backlaydtdisplay.Rows.Count - 1

        ' With five display rows, lastrow is 4 and the start becomes 6, the 1-based number the
        ' next row would take. The per-system flag is cleared in the same step, so later calls
        ' leave the start alone while that flag stays False.
        If system = "System1" And system1 = True And getsessionstart1 = True Then
            system1start = lastrow + 2
            getsessionstart1 = False

        ElseIf system = "System2" And system2 = True And getsessionstart2 = True Then
            system2start = lastrow + 2
            getsessionstart2 = False

        ElseIf system = "System3" And system3 = True And getsessionstart3 = True Then
            system3start = lastrow + 2
            getsessionstart3 = False

        ElseIf system = "System4" And system4 = True And getsessionstart4 = True Then
            system4start = lastrow + 2
            getsessionstart4 = False

        ElseIf system = "System5" And system5 = True And getsessionstart5 = True Then
            system5start = lastrow + 2
            getsessionstart5 = False

        ElseIf system = "System6" And system6 = True And getsessionstart6 = True Then
            system6start = lastrow + 2
            getsessionstart6 = False

        ElseIf system = "System7" And system7 = True And getsessionstart7 = True Then
            system7start = lastrow + 2
            getsessionstart7 = False

        ElseIf system = "System8" And system8 = True And getsessionstart8 = True Then
            system8start = lastrow + 2
            getsessionstart8 = False


        End If


        ' live is True only when the system's own flag is set. It is handed to the plan routine
        ' and also decides whether the session values are copied back below.
        Dim live As Boolean = False
        If system = "System1" And system1 = True Then

            live = True
        End If

        If system = "System2" And system2 = True Then

            live = True
        End If

        If system = "System3" And system3 = True Then

            live = True
        End If

        If system = "System4" And system4 = True Then

            live = True
        End If

        If system = "System5" And system5 = True Then

            live = True
        End If

        If system = "System6" And system6 = True Then

            live = True
        End If

        If system = "System7" And system7 = True Then

            live = True
        End If

        If system = "System8" And system8 = True Then

            live = True
        End If

        Dim planresult As New DataTable


        ' Plan names must match exactly, case included. A name that matches no branch leaves planresult
        ' as an empty table. Each ExtendedProperties read below then yields Nothing, which
        ' converts to 0 for the numeric locals.
        If plan = "Level/Perc." Then
            planresult = runbackpercentage(system, backlaydtdisplay, settings, live)

        ElseIf plan = "D alembert" Then
            planresult = runbackdalembert(system, backlaydtdisplay, settings, live)

        ElseIf plan = "Parlay" Then
            planresult = runbackparlay(system, backlaydtdisplay, settings, live)
        ElseIf plan = "Pro" Then
            planresult = runbackpro(system, backlaydtdisplay, settings, live)

        ElseIf plan = "Secure" Then
            planresult = runbacksecure(system, backlaydtdisplay, settings, live, odds)
        ElseIf plan = "Fixed" Then
            planresult = runbackfixed(system, backlaydtdisplay, settings, live, odds)
        ElseIf plan = "Kelly" Then
            planresult = runbackkelly(system, backlaydtdisplay, settings, live, odds)

        ElseIf plan = "Square Root" Then
            planresult = runbacksquareroot(system, backlaydtdisplay, settings, live)

        ElseIf plan = "Labouchere" Then
            planresult = runbacklabouchere(system, backlaydtdisplay, settings, live)
        ElseIf plan = "Retirement" Then
            planresult = runbackretirement(system, backlaydtdisplay, settings, live)

        ElseIf plan = "Bookies Bank" Then
            planresult = runbackbookies(system, backlaydtdisplay, settings, live)

        ElseIf plan = "Bookies Bank V2" Then
            planresult = runbackbookies2(system, backlaydtdisplay, settings, live, odds)


        ElseIf plan = "XYZ" Then
            planresult = runbackxyz(system, backlaydtdisplay, settings, live)

        ElseIf plan = "Up X Down Y" Then
            planresult = runbackupxdowny(system, backlaydtdisplay, settings, live)
        ElseIf plan = "LP 28" Then
            planresult = runbacklp28(system, backlaydtdisplay, settings, live)


        ElseIf plan = "Recovery" Then
            planresult = runbackrecovery(system, backlaydtdisplay, settings, live)
        ElseIf plan = "Recovery Type 2" Then
            planresult = runbackrecovery2(system, backlaydtdisplay, settings, live)
        ElseIf plan = "Recovery Type 3" Then
            planresult = runbackrecovery3(system, backlaydtdisplay, settings, live, odds)

        ElseIf plan = "SAW" Then
            planresult = runbacksaw(system, backlaydtdisplay, settings, live, odds)


        ElseIf plan = "Rolling Doubles" Then
            planresult = runbackrolling(system, backlaydtdisplay, settings, live)


        ElseIf plan = "Coup Master" Then
            planresult = runbackcoup(system, backlaydtdisplay, settings, live)

        ElseIf plan = "1 Point" Then
            planresult = runback1point(system, backlaydtdisplay, settings, live)
        ElseIf plan = "i-TSM Plan" Then
            planresult = runbackitsm(system, backlaydtdisplay, settings, live)
        ElseIf plan = "Lay Level/Perc." Then
            planresult = runlaylevel(system, backlaydtdisplay, settings, live)
        ElseIf plan = "Lay Liability" Then
            planresult = runlayliability(system, backlaydtdisplay, settings, live, odds)

        ElseIf plan = "Lay Mixed" Then
            planresult = runlaymixed(system, backlaydtdisplay, settings, live, odds)
        ElseIf plan = "Lay Maria" Then
            planresult = runlaymaria(system, backlaydtdisplay, settings, live, odds)
        ElseIf plan = "Lay Ladder" Then
            planresult = runlayladder(system, backlaydtdisplay, settings, live)
        ElseIf plan = "Lay Kelly" Then
            planresult = runlaykelly(system, backlaydtdisplay, settings, live, odds)

        ElseIf plan = "Lay 1-4" Then
            planresult = runlay14(system, backlaydtdisplay, settings, live)


        ElseIf plan = "Lay HiPro86 SP4" Then
            planresult = runlayhipro(system, backlaydtdisplay, settings, live)


        ElseIf plan = "Lay % Recovery" Then
            planresult = runlayperrecovery(system, backlaydtdisplay, settings, live)
        ElseIf plan = "Lay % Rec Liab" Then
            planresult = runlayperrecoveryliab(system, backlaydtdisplay, settings, live, odds)
        ElseIf plan = "Lay XYZ" Then
            planresult = runlayxyz(system, backlaydtdisplay, settings, live)

        ElseIf plan = "Lay % Up Down" Then
            planresult = runlayupdown(system, backlaydtdisplay, settings, live)
        ElseIf plan = "Lay Goff" Then
            planresult = runlaygoff(system, backlaydtdisplay, settings, live)

        ElseIf plan = "Lay 1 Point" Then
            planresult = runlay1point(system, backlaydtdisplay, settings, live)
        End If

        ' A next stake of 0 means no stake can be given yet and shows "Pending Result". The value
        ' -10 shows "Awaits Odds", and any other value is shown as the stake.
        Dim nne As Double = planresult.ExtendedProperties.Item("nextstake")
        If nne = 0 Then
            If system = "System1" Then system1nextstake = 0
            If system = "System2" Then system2nextstake = 0
            If system = "System3" Then system3nextstake = 0
            If system = "System4" Then system4nextstake = 0
            If system = "System5" Then system5nextstake = 0
            If system = "System6" Then system6nextstake = 0
            If system = "System7" Then system7nextstake = 0
            If system = "System8" Then system8nextstake = 0

            If system = "System1" Then mainscreen.system1next.Text = "Pending Result"
            If system = "System2" Then mainscreen.system2next.Text = "Pending Result"
            If system = "System3" Then mainscreen.system3next.Text = "Pending Result"
            If system = "System4" Then mainscreen.system4next.Text = "Pending Result"
            If system = "System5" Then mainscreen.system5next.Text = "Pending Result"
            If system = "System6" Then mainscreen.system6next.Text = "Pending Result"
            If system = "System7" Then mainscreen.system7next.Text = "Pending Result"
            If system = "System8" Then mainscreen.system8next.Text = "Pending Result"

            Dim monitorColor As Color = Control.DefaultForeColor

            ' pendingcolour 0 keeps the default colour, 1 gives maroon, 2 gives orange-red, and
            ' any other value, negatives included, gives dark green.
            If profilesettings1.pendingcolour = 0 Then
                monitorColor = Control.DefaultForeColor

            ElseIf profilesettings1.pendingcolour = 1 Then
                monitorColor = Color.Maroon

            ElseIf profilesettings1.pendingcolour = 2 Then
                monitorColor = Color.OrangeRed

            Else
                monitorColor = Color.DarkGreen

            End If

            If system = "System1" Then mainscreen.system1next.ForeColor = monitorColor
            If system = "System2" Then mainscreen.system2next.ForeColor = monitorColor
            If system = "System3" Then mainscreen.system3next.ForeColor = monitorColor
            If system = "System4" Then mainscreen.system4next.ForeColor = monitorColor
            If system = "System5" Then mainscreen.system5next.ForeColor = monitorColor
            If system = "System6" Then mainscreen.system6next.ForeColor = monitorColor
            If system = "System7" Then mainscreen.system7next.ForeColor = monitorColor
            If system = "System8" Then mainscreen.system8next.ForeColor = monitorColor

            ' The universal form shows one system at a time, so its label changes only when
            ' selectedsystemview equals the number in the system name.
            If system = "System1" And selectedsystemview = 1 Then universal.nextl.Text = "Pending"
            If system = "System2" And selectedsystemview = 2 Then universal.nextl.Text = "Pending"
            If system = "System3" And selectedsystemview = 3 Then universal.nextl.Text = "Pending"
            If system = "System4" And selectedsystemview = 4 Then universal.nextl.Text = "Pending"
            If system = "System5" And selectedsystemview = 5 Then universal.nextl.Text = "Pending"
            If system = "System6" And selectedsystemview = 6 Then universal.nextl.Text = "Pending"
            If system = "System7" And selectedsystemview = 7 Then universal.nextl.Text = "Pending"
            If system = "System8" And selectedsystemview = 8 Then universal.nextl.Text = "Pending"


        Else
            ' The -10 marker is stored in the per-system next stake as it is, so anything reading
            ' those variables must treat -10 as "awaiting odds" and not as a stake.
            If system = "System1" Then system1nextstake = nne
            If system = "System2" Then system2nextstake = nne
            If system = "System3" Then system3nextstake = nne
            If system = "System4" Then system4nextstake = nne
            If system = "System5" Then system5nextstake = nne
            If system = "System6" Then system6nextstake = nne
            If system = "System7" Then system7nextstake = nne
            If system = "System8" Then system8nextstake = nne


            If system = "System1" And nne = -10 Then
                mainscreen.system1next.Text = "Awaits Odds"
                If selectedsystemview = 1 Then universal.nextl.Text = "Awaits Odds"

            ElseIf system = "System1" Then
                mainscreen.system1next.Text = system1nextstake
                If selectedsystemview = 1 Then universal.nextl.Text = system1nextstake

            End If
            If system = "System2" And nne = -10 Then
                mainscreen.system2next.Text = "Awaits Odds"
                If selectedsystemview = 2 Then universal.nextl.Text = "Awaits Odds"

            ElseIf system = "System2" Then
                mainscreen.system2next.Text = system2nextstake
                If selectedsystemview = 2 Then universal.nextl.Text = system2nextstake


            End If
            If system = "System3" And nne = -10 Then
                mainscreen.system3next.Text = "Awaits Odds"
                If selectedsystemview = 3 Then universal.nextl.Text = "Awaits Odds"

            ElseIf system = "System3" Then
                mainscreen.system3next.Text = system3nextstake
                If selectedsystemview = 3 Then universal.nextl.Text = system3nextstake


            End If
            If system = "System4" And nne = -10 Then
                mainscreen.system4next.Text = "Awaits Odds"
                If selectedsystemview = 4 Then universal.nextl.Text = "Awaits Odds"

            ElseIf system = "System4" Then
                mainscreen.system4next.Text = system4nextstake
                If selectedsystemview = 4 Then universal.nextl.Text = system4nextstake


            End If
            If system = "System5" And nne = -10 Then
                mainscreen.system5next.Text = "Awaits Odds"
                If selectedsystemview = 5 Then universal.nextl.Text = "Awaits Odds"

            ElseIf system = "System5" Then
                mainscreen.system5next.Text = system5nextstake
                If selectedsystemview = 5 Then universal.nextl.Text = system5nextstake


            End If
            If system = "System6" And nne = -10 Then
                mainscreen.system6next.Text = "Awaits Odds"
                If selectedsystemview = 6 Then universal.nextl.Text = "Awaits Odds"

            ElseIf system = "System6" Then
                mainscreen.system6next.Text = system6nextstake
                If selectedsystemview = 6 Then universal.nextl.Text = system6nextstake


            End If
            If system = "System7" And nne = -10 Then
                mainscreen.system7next.Text = "Awaits Odds"
                If selectedsystemview = 7 Then universal.nextl.Text = "Awaits Odds"

            ElseIf system = "System7" Then
                mainscreen.system7next.Text = system7nextstake
                If selectedsystemview = 7 Then universal.nextl.Text = system7nextstake


            End If
            If system = "System8" And nne = -10 Then
                mainscreen.system8next.Text = "Awaits Odds"
                If selectedsystemview = 8 Then universal.nextl.Text = "Awaits Odds"

            ElseIf system = "System8" Then
                mainscreen.system8next.Text = system8nextstake
                If selectedsystemview = 8 Then universal.nextl.Text = system8nextstake

            End If

            ' Clears any pending colour left from an earlier call once a real stake or the awaits
            ' marker is shown.
            If system = "System1" Then mainscreen.system1next.ForeColor = Control.DefaultForeColor
            If system = "System2" Then mainscreen.system2next.ForeColor = Control.DefaultForeColor
            If system = "System3" Then mainscreen.system3next.ForeColor = Control.DefaultForeColor
            If system = "System4" Then mainscreen.system4next.ForeColor = Control.DefaultForeColor
            If system = "System5" Then mainscreen.system5next.ForeColor = Control.DefaultForeColor
            If system = "System6" Then mainscreen.system6next.ForeColor = Control.DefaultForeColor
            If system = "System7" Then mainscreen.system7next.ForeColor = Control.DefaultForeColor
            If system = "System8" Then mainscreen.system8next.ForeColor = Control.DefaultForeColor

        End If

        ' These three figures come from the plan routine. The cumulative profit is stored for
        ' every system, but the universal form's summary labels change only for the selected
        ' system.
        Dim totalbets As Integer = planresult.ExtendedProperties.Item("totalbets")
        Dim strikerate As Double = planresult.ExtendedProperties.Item("strikerate")
        Dim cprofit As Double = planresult.ExtendedProperties.Item("cprofit")


        'Option for other bit of screen, strike and general option for separate summary
        If system = "System1" Then system1cumtotal = cprofit
        If system = "System2" Then system2cumtotal = cprofit
        If system = "System3" Then system3cumtotal = cprofit
        If system = "System4" Then system4cumtotal = cprofit
        If system = "System5" Then system5cumtotal = cprofit
        If system = "System6" Then system6cumtotal = cprofit
        If system = "System7" Then system7cumtotal = cprofit
        If system = "System8" Then system8cumtotal = cprofit

        If system = "System1" And selectedsystemview = 1 Then
            universal.betstext.Text = totalbets
            ' The strike rate is shown as received with a percent sign appended, so a value of
            ' 42.5 reads "42.5%".
            universal.striketext.Text = strikerate & "%"
            universal.cumtext.Text = cprofit

        ElseIf system = "System2" And selectedsystemview = 2 Then
            universal.betstext.Text = totalbets
            universal.striketext.Text = strikerate & "%"
            universal.cumtext.Text = cprofit

        ElseIf system = "System3" And selectedsystemview = 3 Then
            universal.betstext.Text = totalbets
            universal.striketext.Text = strikerate & "%"
            universal.cumtext.Text = cprofit

        ElseIf system = "System4" And selectedsystemview = 4 Then
            universal.betstext.Text = totalbets
            universal.striketext.Text = strikerate & "%"
            universal.cumtext.Text = cprofit

        ElseIf system = "System5" And selectedsystemview = 5 Then
            universal.betstext.Text = totalbets
            universal.striketext.Text = strikerate & "%"
            universal.cumtext.Text = cprofit

        ElseIf system = "System6" And selectedsystemview = 6 Then
            universal.betstext.Text = totalbets
            universal.striketext.Text = strikerate & "%"
            universal.cumtext.Text = cprofit

        ElseIf system = "System7" And selectedsystemview = 7 Then
            universal.betstext.Text = totalbets
            universal.striketext.Text = strikerate & "%"
            universal.cumtext.Text = cprofit

        ElseIf system = "System8" And selectedsystemview = 8 Then
            universal.betstext.Text = totalbets
            universal.striketext.Text = strikerate & "%"
            universal.cumtext.Text = cprofit

        End If

        ' Session figures are copied back only for a live system, so an inactive system keeps its
        ' earlier session values.
        If system = "System1" Then
            If live = True Then
                system1bets = planresult.ExtendedProperties.Item("systembets")
                system1sessionstrike = planresult.ExtendedProperties.Item("systemsessionstrike")
                system1sessioncount = planresult.ExtendedProperties.Item("systemsessioncount")
                system1sessionstop = planresult.ExtendedProperties.Item("systemsessionstop")
                system1sessionwinners = planresult.ExtendedProperties.Item("systemsessionwinners")
                system1sessionprofit = planresult.ExtendedProperties.Item("systemprofit")
                system1sessionprofitatstart = planresult.ExtendedProperties.Item("systemprofitatstart")
                system1sessionwinrow = planresult.ExtendedProperties.Item("systemsessionwinrow")
                system1sessionloserow = planresult.ExtendedProperties.Item("systemsessionloserow")

            End If
            ' The Coup Master odds are refreshed only under that plan; other plans leave the
            ' stored value as it was.
            If plan = "Coup Master" Then
                coupodds1 = planresult.ExtendedProperties.Item("coupodds")
            End If
            ' This runs for whichever system was processed, not only the selected one. The spare
            ' labels on the universal form reflect the most recent call.
            setextralabels(plan, coupodds1)

        ElseIf system = "System2" Then
            If live = True Then
                system2bets = planresult.ExtendedProperties.Item("systembets")
                system2sessionstrike = planresult.ExtendedProperties.Item("systemsessionstrike")
                system2sessioncount = planresult.ExtendedProperties.Item("systemsessioncount")
                system2sessionstop = planresult.ExtendedProperties.Item("systemsessionstop")
                system2sessionwinners = planresult.ExtendedProperties.Item("systemsessionwinners")
                system2sessionprofit = planresult.ExtendedProperties.Item("systemprofit")
                system2sessionprofitatstart = planresult.ExtendedProperties.Item("systemprofitatstart")
                system2sessionwinrow = planresult.ExtendedProperties.Item("systemsessionwinrow")
                system2sessionloserow = planresult.ExtendedProperties.Item("systemsessionloserow")

            End If
            If plan = "Coup Master" Then
                coupodds2 = planresult.ExtendedProperties.Item("coupodds")
            End If
            setextralabels(plan, coupodds2)

        ElseIf system = "System3" Then
            If live = True Then
                system3bets = planresult.ExtendedProperties.Item("systembets")
                system3sessionstrike = planresult.ExtendedProperties.Item("systemsessionstrike")
                system3sessioncount = planresult.ExtendedProperties.Item("systemsessioncount")
                system3sessionstop = planresult.ExtendedProperties.Item("systemsessionstop")
                system3sessionwinners = planresult.ExtendedProperties.Item("systemsessionwinners")
                system3sessionprofit = planresult.ExtendedProperties.Item("systemprofit")
                system3sessionprofitatstart = planresult.ExtendedProperties.Item("systemprofitatstart")
                system3sessionwinrow = planresult.ExtendedProperties.Item("systemsessionwinrow")
                system3sessionloserow = planresult.ExtendedProperties.Item("systemsessionloserow")

            End If
            If plan = "Coup Master" Then
                coupodds3 = planresult.ExtendedProperties.Item("coupodds")
            End If
            setextralabels(plan, coupodds3)

        ElseIf system = "System4" Then
            If live = True Then
                system4bets = planresult.ExtendedProperties.Item("systembets")
                system4sessionstrike = planresult.ExtendedProperties.Item("systemsessionstrike")
                system4sessioncount = planresult.ExtendedProperties.Item("systemsessioncount")
                system4sessionstop = planresult.ExtendedProperties.Item("systemsessionstop")
                system4sessionwinners = planresult.ExtendedProperties.Item("systemsessionwinners")
                system4sessionprofit = planresult.ExtendedProperties.Item("systemprofit")
                system4sessionprofitatstart = planresult.ExtendedProperties.Item("systemprofitatstart")
                system4sessionwinrow = planresult.ExtendedProperties.Item("systemsessionwinrow")
                system4sessionloserow = planresult.ExtendedProperties.Item("systemsessionloserow")

            End If
            If plan = "Coup Master" Then
                coupodds4 = planresult.ExtendedProperties.Item("coupodds")
            End If
            setextralabels(plan, coupodds4)

        ElseIf system = "System5" Then
            If live = True Then
                system5bets = planresult.ExtendedProperties.Item("systembets")
                system5sessionstrike = planresult.ExtendedProperties.Item("systemsessionstrike")
                system5sessioncount = planresult.ExtendedProperties.Item("systemsessioncount")
                system5sessionstop = planresult.ExtendedProperties.Item("systemsessionstop")
                system5sessionwinners = planresult.ExtendedProperties.Item("systemsessionwinners")
                system5sessionprofit = planresult.ExtendedProperties.Item("systemprofit")
                system5sessionprofitatstart = planresult.ExtendedProperties.Item("systemprofitatstart")
                system5sessionwinrow = planresult.ExtendedProperties.Item("systemsessionwinrow")
                system5sessionloserow = planresult.ExtendedProperties.Item("systemsessionloserow")


            End If
            If plan = "Coup Master" Then
                coupodds5 = planresult.ExtendedProperties.Item("coupodds")
            End If
            setextralabels(plan, coupodds5)

        ElseIf system = "System6" Then
            If live = True Then
                system6bets = planresult.ExtendedProperties.Item("systembets")
                system6sessionstrike = planresult.ExtendedProperties.Item("systemsessionstrike")
                system6sessioncount = planresult.ExtendedProperties.Item("systemsessioncount")
                system6sessionstop = planresult.ExtendedProperties.Item("systemsessionstop")
                system6sessionwinners = planresult.ExtendedProperties.Item("systemsessionwinners")
                system6sessionprofit = planresult.ExtendedProperties.Item("systemprofit")
                system6sessionprofitatstart = planresult.ExtendedProperties.Item("systemprofitatstart")
                system6sessionwinrow = planresult.ExtendedProperties.Item("systemsessionwinrow")
                system6sessionloserow = planresult.ExtendedProperties.Item("systemsessionloserow")


            End If
            If plan = "Coup Master" Then
                coupodds6 = planresult.ExtendedProperties.Item("coupodds")
            End If
            setextralabels(plan, coupodds6)

        ElseIf system = "System7" Then
            If live = True Then
                system7bets = planresult.ExtendedProperties.Item("systembets")
                system7sessionstrike = planresult.ExtendedProperties.Item("systemsessionstrike")
                system7sessioncount = planresult.ExtendedProperties.Item("systemsessioncount")
                system7sessionstop = planresult.ExtendedProperties.Item("systemsessionstop")
                system7sessionwinners = planresult.ExtendedProperties.Item("systemsessionwinners")
                system7sessionprofit = planresult.ExtendedProperties.Item("systemprofit")
                system7sessionprofitatstart = planresult.ExtendedProperties.Item("systemprofitatstart")
                system7sessionwinrow = planresult.ExtendedProperties.Item("systemsessionwinrow")
                system7sessionloserow = planresult.ExtendedProperties.Item("systemsessionloserow")


            End If
            If plan = "Coup Master" Then
                coupodds7 = planresult.ExtendedProperties.Item("coupodds")
            End If
            setextralabels(plan, coupodds7)

        ElseIf system = "System8" Then
            If live = True Then
                system8bets = planresult.ExtendedProperties.Item("systembets")
                system8sessionstrike = planresult.ExtendedProperties.Item("systemsessionstrike")
                system8sessioncount = planresult.ExtendedProperties.Item("systemsessioncount")
                system8sessionstop = planresult.ExtendedProperties.Item("systemsessionstop")
                system8sessionwinners = planresult.ExtendedProperties.Item("systemsessionwinners")
                system8sessionprofit = planresult.ExtendedProperties.Item("systemprofit")
                system8sessionprofitatstart = planresult.ExtendedProperties.Item("systemprofitatstart")
                system8sessionwinrow = planresult.ExtendedProperties.Item("systemsessionwinrow")
                system8sessionloserow = planresult.ExtendedProperties.Item("systemsessionloserow")

            End If
            If plan = "Coup Master" Then
                coupodds8 = planresult.ExtendedProperties.Item("coupodds")
            End If
            setextralabels(plan, coupodds8)

        End If

        ' Add is used rather than assignment, so the table returned by the plan routine must not
        ' already hold a "plan" key or this line throws.
        planresult.ExtendedProperties.Add("plan", plan)


        Return planresult

    End Function

    ''' <summary>
    ''' Shows the two spare labels only for Coup Master, with extra1 as the minimum odds text. Every
    ''' other plan hides both labels, so switching plans clears them.
    ''' </summary>
    Public Sub setextralabels(plan As String, extra1 As Double)
        If plan = "Coup Master" Then
            universal.spare1.Text = "Min Odds For Target : "
            universal.spare2.Text = extra1

            universal.spare1.Visible = True
            universal.spare2.Visible = True

        Else
            universal.spare1.Visible = False
            universal.spare2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Prices a back batch as one dutched bet. Each leg's share of a 100-unit stake is proportional
    ''' to 1/odds, and the net return is turned back into a decimal price. With no winning leg it
    ''' returns only the dutched price.
    ''' </summary>
    Public Function calculatecombinedodds(odds As ArrayList, result As ArrayList) As Double

        Dim allodds As New ArrayList
        Dim allstakes As New ArrayList
        Dim totalaggr As Double = 0

        Dim cnt As Integer = 0
        For cnt = 0 To odds.Count - 1
            ' Zero odds become 1.01 in the caller's list itself, which keeps 1/odds finite; the
            ' caller's arbodds is changed in place.
            If CDbl(odds(cnt)) = 0 Then
                odds(cnt) = 1.01
            End If
            allodds.Add(odds(cnt))
            allstakes.Add(0)
            allstakes(cnt) = 1 / CDbl(allodds(cnt))
            totalaggr = totalaggr + CDbl(allstakes(cnt))
        Next

        Dim liay As Double
        ' The dutched price is 1 divided by the sum of the reciprocals. Example: odds 2 and 4 give
        ' 0.5 + 0.25 = 0.75, so liay is 1.33.
        liay = Math.Round((1 / totalaggr), 2)

        ' Only "Won" and "Assume Won" count as winners here. A batch with neither, whether pending
        ' or lost, returns the dutched price without working out a return.
        If result.Contains("Won") Or result.Contains("Assume Won") Then

        Else
            Return liay
        End If

        ' Scales the shares to 100 units and rounds each to pennies, with 0.01 as the floor.
        ' Example: odds 2 and 4 give 66.67 and 33.33.
        For cnt = 0 To odds.Count - 1
            allstakes(cnt) = allstakes(cnt) / totalaggr
            allstakes(cnt) = Math.Round(CDbl(allstakes(cnt)) * 100, 2)
            If CDbl(allstakes(cnt)) = 0 Then
                allstakes(cnt) = 0.01
            End If

        Next

        Dim totalbets As Double = 0
        Dim aggrbets As Double = 0
        Dim cnt1 As Integer = 0

        ' Each winning leg adds stake × (odds − 1) and each other leg loses its stake. Example:
        ' odds 2 won and 4 lost give 66.67 − 33.33 = 33.34 over 100 staked.
        For cnt1 = 0 To odds.Count - 1
            Dim bets As Double = 0
            If CStr(result(cnt1)) = "Won" Or CStr(result(cnt1)) = "Assume Won" Then
                bets = (allstakes(cnt1) * CDbl(odds(cnt1)) - allstakes(cnt1))
            Else
                bets = -allstakes(cnt1)
            End If
            totalbets = totalbets + bets
            aggrbets = aggrbets + allstakes(cnt1)
        Next

        ' Net return over total stake plus one is the equivalent single price. Example: 33.34 /
        ' 100 + 1 = 1.3334, rounded to 1.33, matching the dutched price when one leg wins.
        Dim totodds As Double = totalbets / aggrbets + 1
        totodds = Math.Round(totodds, 2)
        If totodds = 0 Then
            totodds = 0.01
        End If

        Return totodds


    End Function


    ''' <summary>
    ''' Prices a lay batch by splitting a liability of 10 across the legs in proportion to 1/odds
    ''' and turning the net result into a price. A single leg simply returns its own odds.
    ''' </summary>
    Public Function calculatecombinedoddslayequalliab(odds As ArrayList, result As ArrayList) As Double

        Dim totodds As Double = 0

        If odds.Count = 1 Then
            totodds = odds(0)
            Return totodds
        End If


        ' The liability of 10 is notional. The result is net over 10 plus one, so any other
        ' constant would give the same price apart from rounding.
        Dim liab As Double = 10

        Dim allodds As New ArrayList
        Dim allstakes As New ArrayList
        Dim totalaggr As Double = 0

        Dim cnt As Integer = 0
        For cnt = 0 To odds.Count - 1
            allodds.Add(odds(cnt))
            allstakes.Add(0)
            allstakes(cnt) = 1 / CDbl(allodds(cnt))
            totalaggr = totalaggr + CDbl(allstakes(cnt))
        Next
        ' Example: odds 2 and 4 split the 10 into 6.67 and 3.33, rounded to pennies with a 0.01
        ' floor.
        For cnt = 0 To odds.Count - 1
            allstakes(cnt) = CDbl(allstakes(cnt)) / totalaggr
            allstakes(cnt) = Math.Round(CDbl(allstakes(cnt)) * liab, 2)
            If CDbl(allstakes(cnt)) = 0 Then
                allstakes(cnt) = 0.01
            End If

        Next

        Dim totalbets As Double = 0
        Dim liabx As Double = 10
        Dim cnt1 As Integer = 0

        ' Only the exact text "Won" adds the leg's stake; every other result, Assume Won included,
        ' costs stake × (odds − 1). Example: odds 2 not Won and odds 4 Won give −6.67 + 3.33 =
        ' −3.34.
        For cnt1 = 0 To odds.Count - 1
            Dim bets As Double = 0
            If CStr(result(cnt1)) = "Won" Then
                bets = CDbl(allstakes(cnt1))
            Else
                bets = -(((CDbl(allstakes(cnt1)) * CDbl(odds(cnt1))) - CDbl(allstakes(cnt1))))
            End If
            totalbets = totalbets + bets
        Next

        ' Example: −3.34 / 10 + 1 = 0.666, rounded to 0.67. Both legs Won would give 10 / 10 + 1 =
        ' 2.
        totodds = totalbets / liabx + 1
        totodds = Math.Round(totodds, 2)
        If totodds = 0 Then
            totodds = 0.01
        End If

        Return totodds


    End Function

    ''' <summary>
    ''' Same equal-liability pricing as calculatecombinedoddslayequalliab, with two differences: any
    ''' zero odds returns 0 at once, and a price of exactly 2 is swapped for the dutched price.
    ''' </summary>
    Public Function calculatecombinedoddslayequalliabx2(odds As ArrayList, result As ArrayList) As Double

        Dim totodds As Double = 0

        If odds.Count = 1 Then
            totodds = odds(0)
            Return totodds
        End If


        Dim allodds As New ArrayList
        Dim allstakes As New ArrayList
        Dim totalaggr As Double = 0

        Dim cnt As Integer = 0
        For cnt = 0 To odds.Count - 1
            If CDbl(odds(cnt)) = 0 Then
                Return 0
            End If
            allodds.Add(odds(cnt))
            allstakes.Add(0)
            allstakes(cnt) = 1 / CDbl(allodds(cnt))
            totalaggr = totalaggr + CDbl(allstakes(cnt))
        Next

        Dim liay As Double
        ' liay is the dutched price of the legs, 1 over the sum of reciprocals; it is kept only
        ' for the swap at the end.
        liay = Math.Round((1 / totalaggr), 2)

        Dim liab As Double = 10
        totalaggr = 0

        For cnt = 0 To odds.Count - 1

            allodds.Add(odds(cnt))
            allstakes.Add(0)
            allstakes(cnt) = 1 / CDbl(allodds(cnt))
            totalaggr = totalaggr + CDbl(allstakes(cnt))
        Next


        For cnt = 0 To odds.Count - 1
            allstakes(cnt) = CDbl(allstakes(cnt)) / totalaggr
            allstakes(cnt) = Math.Round(CDbl(allstakes(cnt)) * liab, 2)
            If CDbl(allstakes(cnt)) = 0 Then
                allstakes(cnt) = 0.01
            End If

        Next

        Dim totalbets As Double = 0
        Dim liabx As Double = 10
        Dim cnt1 As Integer = 0

        ' As in the equal-liability version, only "Won" adds the stake; every other result costs
        ' stake × (odds − 1).
        For cnt1 = 0 To odds.Count - 1
            Dim bets As Double = 0
            If CStr(result(cnt1)) = "Won" Then
                bets = CDbl(allstakes(cnt1))
            Else
                bets = -(((CDbl(allstakes(cnt1)) * CDbl(odds(cnt1))) - CDbl(allstakes(cnt1))))
            End If
            totalbets = totalbets + bets
        Next

        totodds = totalbets / liabx + 1
        totodds = Math.Round(totodds, 2)

        If totodds = 0 Then
            totodds = 0.01
        End If

        ' A price of exactly 2 after rounding arises when every leg is Won. The dutched price is
        ' returned instead, so odds 2 and 4 all Won give 1.33, not 2.
        If totodds = 2 Then
            totodds = liay


        End If

        Return totodds


    End Function

    ''' <summary>
    ''' Prices a lay batch with 100 units split equally across the legs as lay stakes. Unlike the
    ''' liability versions, the stakes do not depend on the odds.
    ''' </summary>
    Public Function calculatecombinedoddslayequalstakes(odds As ArrayList, result As ArrayList) As Double

        Dim stake As Double = 100

        ' Example: two legs stake 50 each, three legs 33.33 each.
        stake = Math.Round(stake / odds.Count, 2)

        Dim totalbets As Double = 0
        Dim totalstake As Double = 0


        Dim cnt As Integer = 0
        Dim totodds As Double

        ' A Won leg adds its stake; any other result costs stake × (odds − 1). Example: odds 3 Won
        ' and odds 5 not Won give 50 − 200 = −150.
        For cnt = 0 To odds.Count - 1
            Dim bets As Double = 0
            If CStr(result(cnt)) = "Won" Then
                bets = stake
            Else
                bets = -(((stake * CDbl(odds(cnt))) - stake))
            End If
            totalbets = totalbets + bets
            totalstake = 100
        Next

        ' The divisor is the full 100 whatever the leg count. The price can fall below zero: the
        ' −150 example gives −150 / 100 + 1 = −0.5.
        totodds = totalbets / totalstake + 1
        totodds = Math.Round(totodds, 2)

        Return totodds

    End Function

    ''' <summary>
    ''' Prices a back batch where each leg carries the same 10-unit stake, unlike the reciprocal
    ''' split of calculatecombinedodds. Winners pay stake × (odds − 1) and losers lose the stake.
    ''' </summary>
    Public Function calculatecombinedoddsplatinum(odds As ArrayList, result As ArrayList) As Double

        Dim hiliab As Double = 10

        Dim totodds As Double = 0
        Dim totalbets As Double = 0
        Dim totalhiliab As Double = 0

        Dim cnt As Integer = 0

        For cnt = 0 To odds.Count - 1
            Dim bets As Double = 0
            If CStr(result(cnt)) = "Won" Or CStr(result(cnt)) = "Assume Won" Then
                bets = hiliab * CDbl(odds(cnt)) - hiliab
            Else
                bets = -(hiliab)

            End If
            totalbets = totalbets + bets
            totalhiliab = totalhiliab + hiliab
        Next

        ' Net loss equal to everything staked means no leg won, and 0 is returned in place of a
        ' price. Example: two lost legs give −20 against 20 staked.
        If totalbets <= -totalhiliab Then
            Return 0
        End If

        ' Example: odds 3 won and 5 lost give 20 − 10 = 10 over 20 staked, so 10 / 20 + 1 = 1.5.
        totodds = totalbets / totalhiliab + 1
        totodds = Math.Round(totodds, 2)

        Return totodds


    End Function

    ''' <summary>
    ''' Same equal-stake working as calculatecombinedoddsplatinum, but with a stricter cut-off
    ''' below.
    ''' </summary>
    Public Function calculatecombinedoddsplatinumlay(odds As ArrayList, result As ArrayList) As Double

        Dim hiliab As Double = 10


        Dim totodds As Double = 0
        Dim totalbets As Double = 0
        Dim totalhiliab As Double = 0


        Dim cnt As Integer = 0

        For cnt = 0 To odds.Count - 1
            Dim bets As Double = 0
            If CStr(result(cnt)) = "Won" Or CStr(result(cnt)) = "Assume Won" Then
                bets = hiliab * CDbl(odds(cnt)) - hiliab
            Else
                bets = -(hiliab)

            End If
            totalbets = totalbets + bets
            totalhiliab = totalhiliab + hiliab
        Next

        ' Any net loss at all returns 0, not only a total loss. Example: odds 1.5 won and 3 lost
        ' give 5 − 10 = −5, so 0.
        If totalbets < 0 Then
            Return 0
        End If


        totodds = totalbets / totalhiliab + 1
        totodds = Math.Round(totodds, 2)

        Return totodds


    End Function

    ''' <summary>
    ''' Prices a back win/place split batch. winratio is the percentage of 100 units put on WIN
    ''' legs, and the remainder goes on every other leg type.
    ''' </summary>
    Public Function calculatecombinedoddsplitplace(odds As ArrayList, result As ArrayList, type As ArrayList, winratio As Double) As Double

        ' Example: winratio 40 gives 40 on WIN legs and 60 on place legs.
        Dim winstake As Double = 100 * winratio / 100
        Dim placestake As Double = 100 * (100 - winratio) / 100


        Dim totalbets As Double = 0
        Dim totalhiliab As Double = 0

        Dim cnt As Integer = 0
        Dim totodds As Double

        ' Leg type decides which stake a leg uses; any type text other than "WIN" takes the place
        ' stake. Example: WIN won at 5 gives 160, and PLACE won at 1.5 gives 30.
        For cnt = 0 To odds.Count - 1
            Dim bets As Double = 0
            If CStr(result(cnt)) = "Won" Or CStr(result(cnt)) = "Assume Won" Then
                If CStr(type(cnt)) = "WIN" Then
                    bets = winstake * CDbl(odds(cnt)) - winstake
                Else
                    bets = placestake * CDbl(odds(cnt)) - placestake

                End If
            Else
                If CStr(type(cnt)) = "WIN" Then
                    bets = -(winstake)
                Else
                    bets = -(placestake)

                End If

            End If
            totalbets = totalbets + bets
            totalhiliab = 100
        Next

        ' The divisor stays 100 whatever the leg count. Example: 160 + 30 = 190 gives 190 / 100 +
        ' 1 = 2.9.
        totodds = totalbets / totalhiliab + 1
        totodds = Math.Round(totodds, 2)

        Return totodds


    End Function

    ''' <summary>
    ''' Lay version of calculatecombinedoddsplitplace, with the same WIN and place stake split out
    ''' of 100 units.
    ''' </summary>
    Public Function calculatecombinedoddsplitplacelay(odds As ArrayList, result As ArrayList, type As ArrayList, winratio As Double) As Double

        Dim winstake As Double = 100 * winratio / 100
        Dim placestake As Double = 100 * (100 - winratio) / 100

        Dim totalbets As Double = 0
        Dim totaltake As Double = 0

        Dim cnt As Integer = 0
        Dim totodds As Double

        ' A Won leg adds its stake; any other result costs stake × (odds − 1). Only the exact text
        ' "Won" counts, so Assume Won is treated as a loss here.
        For cnt = 0 To odds.Count - 1
            Dim bets As Double = 0
            If CStr(result(cnt)) = "Won" Then
                If CStr(type(cnt)) = "WIN" Then
                    bets = winstake
                Else
                    bets = placestake

                End If
            Else
                If CStr(type(cnt)) = "WIN" Then
                    bets = -(winstake * CDbl(odds(cnt)) - winstake)
                Else
                    bets = -(placestake * CDbl(odds(cnt)) - placestake)

                End If

            End If
            totalbets = totalbets + bets
            totaltake = 100
        Next

        ' Example: winratio 40, a WIN leg Won and a PLACE leg at 1.5 not Won give 40 − 30 = 10, so
        ' 10 / 100 + 1 = 1.1.
        totodds = totalbets / totaltake + 1
        totodds = Math.Round(totodds, 2)

        Return totodds


    End Function


End Module
