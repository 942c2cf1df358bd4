' Settles outstanding assumed bets in four steps. It builds a SQL filter from which of the eight
' systems have their bet timer update flag set, then loads the matching open records. It fetches
' their results from one of two sources picked by whichgruss and writes each outcome back through
' updateresult. It refreshes the main screen at the end. Nothing runs unless con is True and at
' least one flag is set.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Module fetchingassumed

    Public Sub checkassumedresults()
        If con = False Then
        Else
            Dim assumedlist As New ArrayList
            Dim strsystemarray As String
            strsystemarray = ""
            ' Each set flag adds an OR term inside a parenthesised clause, and the leading 'None'
            ' term gives the ORs something to follow; with System1 and System3 set the string
            ' becomes " AND (System= 'None' OR System = 'System1'OR System= 'System3')".
            If system1variables.bettimerupdate = True Or system2variables.bettimerupdate = True Or system3variables.bettimerupdate = True Or system4variables.bettimerupdate = True Or system5variables.bettimerupdate = True Or system6variables.bettimerupdate = True Or system7variables.bettimerupdate = True Or system8variables.bettimerupdate = True Then
                strsystemarray = strsystemarray & " AND (System= 'None' "
                If system1variables.bettimerupdate = True Then
                    strsystemarray = strsystemarray & "OR System = 'System1'"
                End If
                If system2variables.bettimerupdate = True Then
                    strsystemarray = strsystemarray & "OR System= 'System2'"
                End If
                If system3variables.bettimerupdate = True Then
                    strsystemarray = strsystemarray & "OR System= 'System3'"
                End If
                If system4variables.bettimerupdate = True Then
                    strsystemarray = strsystemarray & "OR System= 'System4'"
                End If
                If system5variables.bettimerupdate = True Then
                    strsystemarray = strsystemarray & "OR System= 'System5'"
                End If
                If system6variables.bettimerupdate = True Then
                    strsystemarray = strsystemarray & "OR System= 'System6'"
                End If
                If system7variables.bettimerupdate = True Then
                    strsystemarray = strsystemarray & "OR System= 'System7'"
                End If
                If system8variables.bettimerupdate = True Then
                    strsystemarray = strsystemarray & "OR System= 'System8'"
                End If
                strsystemarray = strsystemarray & ")"
            Else
                strsystemarray = ""
            End If

            If strsystemarray = "" Then
                Exit Sub
            End If
            assumedlist = getoutstandingassumed(assumedlist, strsystemarray, whichgruss)
            Dim assumedlist2 As New ArrayList
            If assumedlist.Count > 0 Then
                ' A whichgruss of 0 picks the first result fetcher; any other value picks the
                ' second.
                If whichgruss = 0 Then
                    assumedlist2 = getresultsbetfair(assumedlist)
                Else
                    assumedlist2 = getresultsbetdaq(assumedlist)
                End If

            End If
            ' assumedlist2 stays empty when no records were found, so this exit also covers that
            ' case.
            If assumedlist2.Count = 0 Then Exit Sub
            Dim intcount As Integer
            Dim list As String
            intcount = 0
            For intcount = 0 To assumedlist2.Count - 1
                list = assumedlist2(intcount)
                ' Each result is a comma-separated record; fields 0, 1, 3, 5 and 6 go straight to
                ' updateresult, field 8 holds a status letter, field 7 a side letter and field 4 a
                ' signed amount.
                Dim parts() As String = Split(list, ",")
                If parts.Length > 4 Then
                    ' Status letters V, C and L are recorded as VOID, CANCEL and LAPSE without
                    ' looking at the amount.
                    If parts(8) = "V" Then
                        Call updateresult(parts(0), "VOID", parts(5), parts(6), parts(1), parts(3))
                    ElseIf parts(8) = "C" Then
                        Call updateresult(parts(0), "CANCEL", parts(5), parts(6), parts(1), parts(3))
                    ElseIf parts(8) = "L" Then
                        Call updateresult(parts(0), "LAPSE", parts(5), parts(6), parts(1), parts(3))
                    Else
                        Dim strnewoutcome As String = ""
                        If parts(4) > 0 Then
                            If parts(7) = "B" Then
                                ' The price is rebuilt as field 4 over field 6 plus one, rounded
                                ' to two places; for example 15 and 10 give 2.5, which then
                                ' replaces field 5.
                                Dim newprice As Double = Math.Round(((parts(4) / parts(6)) + 1), 2)
                                If newprice <> parts(5) Then
                                    parts(5) = newprice
                                End If
                                strnewoutcome = "Won"
                            End If

                            If parts(7) = "L" Then
                                Dim newprice As Double = Math.Round(CDbl(parts(5)), 2)
                                If newprice <> parts(5) Then
                                    parts(5) = newprice
                                End If
                                strnewoutcome = "Won"
                            End If
                        Else
                            ' A zero amount counts as Won and a negative one as Lost; a positive
                            ' amount with a side letter other than B or L leaves the outcome
                            ' empty.
                            If parts(4) = 0 Then
                                strnewoutcome = "Won"
                            Else
                                strnewoutcome = "Lost"
                            End If

                        End If

                        Call updateresult(parts(0), strnewoutcome, parts(5), parts(6), parts(1), parts(3))
                    End If
                End If
            Next
            ' The screen refresh runs once, after all records are written.
            Call mainscreen.updaterec()
        End If
    End Sub

End Module
