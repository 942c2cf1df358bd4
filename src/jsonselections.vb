' Refreshes up to eight per-system selection lists from remote JSON feeds, with each system gated
' by its own flags, a caller flag and a weekday schedule. getxmlselections drives the run. For
' each enabled system it calls getdata, which downloads the feed and returns a DataTable tagged
' with a Status extended property, and then getmatches, which merges that table's Selection column
' into the module-level list for that system. getmatches rewrites the time part of some entries
' with timeconvert or timeconvertdogs, which turn a UTC time into the machine's local time.
' GetDataTableFromJsonString flattens the first JSON array in a reply into rows, and the
' loadingselections form shows progress and is closed when the run ends.
Imports System.Net
Imports System.Data
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Module jsonselections
    ''' <summary>
    ''' Selection lists for systems 1 to 8, holding the upper-cased strings built by getmatches.
    ''' getxmlselections replaces a list on a successful fetch, clears it when the feed is None or
    ''' today is not scheduled, and leaves it untouched when the fetch returns Fail.
    ''' </summary>
    Public jsonselections1 As New ArrayList
    Public jsonselections2 As New ArrayList
    Public jsonselections3 As New ArrayList
    Public jsonselections4 As New ArrayList
    Public jsonselections5 As New ArrayList
    Public jsonselections6 As New ArrayList
    Public jsonselections7 As New ArrayList
    Public jsonselections8 As New ArrayList
    Public jsonselections1convert As New ArrayList
    Public jsonselections2convert As New ArrayList
    Public jsonselections3convert As New ArrayList
    Public jsonselections4convert As New ArrayList
    Public jsonselections5convert As New ArrayList
    Public jsonselections6convert As New ArrayList
    Public jsonselections7convert As New ArrayList
    Public jsonselections8convert As New ArrayList
    ''' <summary>
    ''' Last table returned by getdata for each system, overwritten on every fetch whatever its
    ''' Status is.
    ''' </summary>
    Public jsontable1 As New DataTable
    Public jsontable2 As New DataTable
    Public jsontable3 As New DataTable
    Public jsontable4 As New DataTable
    Public jsontable5 As New DataTable
    Public jsontable6 As New DataTable
    Public jsontable7 As New DataTable
    Public jsontable8 As New DataTable

    ''' <summary>
    ''' Caption prefix for the progress form, set once per run from calledfrom and reused by every
    ''' system block.
    ''' </summary>
    Private titlestring As String = ""
    ''' <summary>
    ''' Runs the refresh for each system whose systemN argument is True, in the fixed order 1 to 8.
    ''' A system is processed only if its autosystem5 or autochecktipster flag is set and its
    ''' jsonrefresh flag is True. calledfrom = 1 changes only the caption text, not the work done.
    ''' </summary>
    Public Sub getxmlselections(calledfrom As Integer, system1 As Boolean, system2 As Boolean, system3 As Boolean, system4 As Boolean, system5 As Boolean, system6 As Boolean, system7 As Boolean, system8 As Boolean)
        If calledfrom = 1 Then
            titlestring = "Hourly Refresh - Loading Tipster Selections......."
        Else
            titlestring = "Loading Tipster Selections......."
        End If

        Try
            ' tottorefresh is the number of systems expected to report progress. totrefreshed
            ' counts the blocks completed so far and feeds the caption.
            Dim tottorefresh As Integer = 0
            Dim totrefreshed As Integer = 0

            ' A system is counted only when autosystem5, jsonrefresh and the caller's matching
            ' argument are all True.
            If databasecreates.system1variables.autosystem5 = True And databasecreates.system1variables.jsonrefresh = True And system1 = True Then
                tottorefresh = tottorefresh + 1
            End If
            If databasecreates.system2variables.autosystem5 = True And databasecreates.system2variables.jsonrefresh = True And system2 = True Then
                tottorefresh = tottorefresh + 1
            End If
            If databasecreates.system3variables.autosystem5 = True And databasecreates.system3variables.jsonrefresh = True And system3 = True Then
                tottorefresh = tottorefresh + 1
            End If
            If databasecreates.system4variables.autosystem5 = True And databasecreates.system4variables.jsonrefresh = True And system4 = True Then
                tottorefresh = tottorefresh + 1
            End If
            If databasecreates.system5variables.autosystem5 = True And databasecreates.system5variables.jsonrefresh = True And system5 = True Then
                tottorefresh = tottorefresh + 1
            End If
            If databasecreates.system6variables.autosystem5 = True And databasecreates.system6variables.jsonrefresh = True And system6 = True Then
                tottorefresh = tottorefresh + 1
            End If
            If databasecreates.system7variables.autosystem5 = True And databasecreates.system7variables.jsonrefresh = True And system7 = True Then
                tottorefresh = tottorefresh + 1
            End If
            If databasecreates.system8variables.autosystem5 = True And databasecreates.system8variables.jsonrefresh = True And system8 = True Then
                tottorefresh = tottorefresh + 1
            End If

            ' The progress form is shown only when two or more systems are counted. Maximum is one
            ' above the count and the bar is advanced once straight away, so with 3 systems the
            ' bar sits at 1 of 4 here and reaches 4 of 4 after the third block. With zero or one
            ' system the form stays hidden, though the blocks below still set its text and bar and
            ' the Finally still closes it.
            If tottorefresh > 1 Then
                loadingselections.bar.Maximum = tottorefresh + 1
                loadingselections.bar.Minimum = 0
                loadingselections.bar.Value = 0
                ' Example: with 3 systems and calledfrom 1 the caption is the hourly title
                ' followed by " 0 / 3".
                loadingselections.Text = titlestring + " 0 / " + tottorefresh.ToString
                loadingselections.Show()
                loadingselections.BringToFront()
                loadingselections.bar.Increment(1)
            End If

            ' The weekday test uses the current time in the Windows zone "GMT Standard Time", the
            ' UK clock with its summer offset, rather than the machine's local zone. The schedule
            ' therefore follows UK days wherever the program runs.
            Dim utcTime = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")

            ' Block for system 1. The seven blocks that follow repeat it with their own variables,
            ' table and list.
            If (databasecreates.system1variables.autosystem5 Or databasecreates.system1variables.autochecktipster) And databasecreates.system1variables.jsonrefresh = True And system1 = True Then
                ' today becomes True only when the flag for the current weekday is set, with day1t
                ' for Sunday through day7t for Saturday. A Tuesday run, for example, checks only
                ' day3t.
                Dim today As Boolean = False
                If utcTime.DayOfWeek = DayOfWeek.Sunday And databasecreates.system1variables.day1t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Monday And databasecreates.system1variables.day2t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Tuesday And databasecreates.system1variables.day3t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Wednesday And databasecreates.system1variables.day4t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Thursday And databasecreates.system1variables.day5t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Friday And databasecreates.system1variables.day6t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Saturday And databasecreates.system1variables.day7t = True Then today = True

                If today = True Then
                    ' getdata returns a table carrying a Status extended property. None means no
                    ' URL is configured, so the list is emptied. Fail leaves the previous list in
                    ' place and only logs. Any other value sends the table to getmatches.
                    jsontable1 = getdata(databasecreates.system1variables.jsonurl, 1)
                    If jsontable1.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections1.Clear()
                    ElseIf jsontable1.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 1 - Fail")
                    Else
                        ' The returned list replaces the module field. Whether the old entries
                        ' survive depends on jsondynamic.
                        jsonselections1 = getmatches(jsonselections1, databasecreates.system1variables.jsondynamic, jsontable1)
                        savelog("Selections Refresh Attempted for System 1")
                    End If

                    ' Progress advances once for each processed system, whatever the fetch outcome
                    ' was.
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                Else
                    ' An unscheduled day empties the list so that no earlier selections remain in
                    ' use. The system still counts toward progress.
                    jsonselections1.Clear()
                    savelog("Selections Refresh for System 1 Ignored as Schedule Unchecked for today.")
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                End If
            End If

            ' System 2 block. Its day checks, fetch and list handling mirror system 1, using
            ' system2variables, jsontable2 and jsonselections2.
            If (databasecreates.system2variables.autosystem5 Or databasecreates.system2variables.autochecktipster) And databasecreates.system2variables.jsonrefresh = True And system2 = True Then
                Dim today As Boolean = False
                If utcTime.DayOfWeek = DayOfWeek.Sunday And databasecreates.system2variables.day1t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Monday And databasecreates.system2variables.day2t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Tuesday And databasecreates.system2variables.day3t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Wednesday And databasecreates.system2variables.day4t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Thursday And databasecreates.system2variables.day5t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Friday And databasecreates.system2variables.day6t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Saturday And databasecreates.system2variables.day7t = True Then today = True

                If today = True Then
                    ' The second argument to getdata appears only in toast messages, so each block
                    ' passes its own system number.
                    jsontable2 = getdata(databasecreates.system2variables.jsonurl, 2)
                    If jsontable2.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections2.Clear()
                    ElseIf jsontable2.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 2 - Fail")
                    Else
                        jsonselections2 = getmatches(jsonselections2, databasecreates.system2variables.jsondynamic, jsontable2)
                        savelog("Selections Refresh Attempted for System 2")
                    End If
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)

                Else
                    jsonselections2.Clear()
                    savelog("Selections Refresh for System 2 Ignored as Schedule Unchecked for today.")
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                End If

            End If

            ' System 3 block, with the same structure. jsontable3 is replaced even when the fetch
            ' returns Fail or None.
            If (databasecreates.system3variables.autosystem5 Or databasecreates.system3variables.autochecktipster) And databasecreates.system3variables.jsonrefresh = True And system3 = True Then
                Dim today As Boolean = False
                If utcTime.DayOfWeek = DayOfWeek.Sunday And databasecreates.system3variables.day1t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Monday And databasecreates.system3variables.day2t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Tuesday And databasecreates.system3variables.day3t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Wednesday And databasecreates.system3variables.day4t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Thursday And databasecreates.system3variables.day5t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Friday And databasecreates.system3variables.day6t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Saturday And databasecreates.system3variables.day7t = True Then today = True

                If today = True Then
                    jsontable3 = getdata(databasecreates.system3variables.jsonurl, 3)
                    If jsontable3.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections3.Clear()
                    ElseIf jsontable3.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 3 - Fail")
                    Else
                        jsonselections3 = getmatches(jsonselections3, databasecreates.system3variables.jsondynamic, jsontable3)
                        savelog("Selections Refresh Attempted for System 3")
                    End If
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                Else
                    jsonselections3.Clear()
                    savelog("Selections Refresh for System 3 Ignored as Schedule Unchecked for today.")
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                End If
            End If

            ' System 4 block. totrefreshed rises by one in both branches, which keeps the caption
            ' count in step with the blocks that ran.
            If (databasecreates.system4variables.autosystem5 Or databasecreates.system4variables.autochecktipster) And databasecreates.system4variables.jsonrefresh = True And system4 = True Then
                Dim today As Boolean = False
                If utcTime.DayOfWeek = DayOfWeek.Sunday And databasecreates.system4variables.day1t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Monday And databasecreates.system4variables.day2t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Tuesday And databasecreates.system4variables.day3t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Wednesday And databasecreates.system4variables.day4t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Thursday And databasecreates.system4variables.day5t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Friday And databasecreates.system4variables.day6t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Saturday And databasecreates.system4variables.day7t = True Then today = True

                If today = True Then
                    jsontable4 = getdata(databasecreates.system4variables.jsonurl, 4)
                    If jsontable4.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections4.Clear()
                    ElseIf jsontable4.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 4 - Fail")
                    Else
                        jsonselections4 = getmatches(jsonselections4, databasecreates.system4variables.jsondynamic, jsontable4)
                        savelog("Selections Refresh Attempted for System 4")
                    End If
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                Else
                    jsonselections4.Clear()
                    savelog("Selections Refresh for System 4 Ignored as Schedule Unchecked for today.")
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                End If

            End If

            ' System 5 block, with the same structure as system 1 but using system5variables,
            ' jsontable5 and jsonselections5.
            If (databasecreates.system5variables.autosystem5 Or databasecreates.system5variables.autochecktipster) And databasecreates.system5variables.jsonrefresh = True And system5 = True Then
                Dim today As Boolean = False
                If utcTime.DayOfWeek = DayOfWeek.Sunday And databasecreates.system5variables.day1t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Monday And databasecreates.system5variables.day2t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Tuesday And databasecreates.system5variables.day3t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Wednesday And databasecreates.system5variables.day4t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Thursday And databasecreates.system5variables.day5t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Friday And databasecreates.system5variables.day6t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Saturday And databasecreates.system5variables.day7t = True Then today = True

                If today = True Then
                    jsontable5 = getdata(databasecreates.system5variables.jsonurl, 5)
                    If jsontable5.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections5.Clear()
                    ElseIf jsontable5.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 5 - Fail")
                    Else
                        jsonselections5 = getmatches(jsonselections5, databasecreates.system5variables.jsondynamic, jsontable5)
                        savelog("Selections Refresh Attempted for System 5")
                    End If
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                Else
                    jsonselections5.Clear()
                    savelog("Selections Refresh for System 5 Ignored as Schedule Unchecked for today.")
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                End If

            End If

            ' System 6 block, with the same structure. A Fail result here still advances the
            ' progress bar.
            If (databasecreates.system6variables.autosystem5 Or databasecreates.system6variables.autochecktipster) And databasecreates.system6variables.jsonrefresh = True And system6 = True Then
                Dim today As Boolean = False
                If utcTime.DayOfWeek = DayOfWeek.Sunday And databasecreates.system6variables.day1t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Monday And databasecreates.system6variables.day2t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Tuesday And databasecreates.system6variables.day3t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Wednesday And databasecreates.system6variables.day4t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Thursday And databasecreates.system6variables.day5t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Friday And databasecreates.system6variables.day6t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Saturday And databasecreates.system6variables.day7t = True Then today = True

                If today = True Then
                    jsontable6 = getdata(databasecreates.system6variables.jsonurl, 6)
                    If jsontable6.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections6.Clear()
                    ElseIf jsontable6.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 6 - Fail")
                    Else
                        jsonselections6 = getmatches(jsonselections6, databasecreates.system6variables.jsondynamic, jsontable6)
                        savelog("Selections Refresh Attempted for System 6")
                    End If
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                Else
                    jsonselections6.Clear()
                    savelog("Selections Refresh for System 6 Ignored as Schedule Unchecked for today.")
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                End If
            End If

            ' System 7 block, with the same structure. An unscheduled day clears jsonselections7
            ' and logs the skip.
            If (databasecreates.system7variables.autosystem5 Or databasecreates.system7variables.autochecktipster) And databasecreates.system7variables.jsonrefresh = True And system7 = True Then
                Dim today As Boolean = False
                If utcTime.DayOfWeek = DayOfWeek.Sunday And databasecreates.system7variables.day1t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Monday And databasecreates.system7variables.day2t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Tuesday And databasecreates.system7variables.day3t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Wednesday And databasecreates.system7variables.day4t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Thursday And databasecreates.system7variables.day5t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Friday And databasecreates.system7variables.day6t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Saturday And databasecreates.system7variables.day7t = True Then today = True

                If today = True Then
                    jsontable7 = getdata(databasecreates.system7variables.jsonurl, 7)
                    If jsontable7.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections7.Clear()
                    ElseIf jsontable7.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 7 - Fail")
                    Else
                        jsonselections7 = getmatches(jsonselections7, databasecreates.system7variables.jsondynamic, jsontable7)
                        savelog("Selections Refresh Attempted for System 7")
                    End If
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                Else
                    jsonselections7.Clear()
                    savelog("Selections Refresh for System 7 Ignored as Schedule Unchecked for today.")
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                End If
            End If

            ' System 8 block, the last one. After it, control passes to the Finally, which closes
            ' the form.
            If (databasecreates.system8variables.autosystem5 Or databasecreates.system8variables.autochecktipster) And databasecreates.system8variables.jsonrefresh = True And system8 = True Then
                Dim today As Boolean = False
                If utcTime.DayOfWeek = DayOfWeek.Sunday And databasecreates.system8variables.day1t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Monday And databasecreates.system8variables.day2t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Tuesday And databasecreates.system8variables.day3t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Wednesday And databasecreates.system8variables.day4t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Thursday And databasecreates.system8variables.day5t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Friday And databasecreates.system8variables.day6t = True Then today = True
                If utcTime.DayOfWeek = DayOfWeek.Saturday And databasecreates.system8variables.day7t = True Then today = True

                If today = True Then
                    jsontable8 = getdata(databasecreates.system8variables.jsonurl, 8)
                    If jsontable8.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections8.Clear()
                    ElseIf jsontable8.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 8 - Fail")
                    Else
                        jsonselections8 = getmatches(jsonselections8, databasecreates.system8variables.jsondynamic, jsontable8)
                        savelog("Selections Refresh Attempted for System 8")
                    End If
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                Else
                    jsonselections8.Clear()
                    savelog("Selections Refresh for System 8 Ignored as Schedule Unchecked for today.")
                    totrefreshed = totrefreshed + 1
                    loadingselections.Text = titlestring + totrefreshed.ToString + " / " + tottorefresh.ToString
                    loadingselections.BringToFront()
                    loadingselections.bar.Increment(1)
                End If
            End If


        Catch

        Finally

            ' This runs both on normal completion and after any exception. The Catch sits outside
            ' all eight blocks and does nothing, so an exception inside one block skips every
            ' later system and is not logged here.
            loadingselections.Close()

        End Try


    End Sub

    ''' <summary>
    ''' Builds the new selection list for one system from the Selection column of thetable. With
    ''' dynamic True it starts empty, so only this fetch's selections remain. Otherwise it starts
    ''' with current's items and adds new ones, so entries build up across refreshes. Each value is
    ''' normalised with timeconvert when it contains "#", then with timeconvertdogs when it contains
    ''' "/", and is upper-cased before the duplicate check.
    ''' </summary>
    Public Function getmatches(ByVal current As ArrayList, ByVal dynamic As Boolean, ByVal thetable As DataTable) As ArrayList
        Dim newselections As New ArrayList


        If dynamic = True Then

        Else
            ' AddRange copies the items into the new list, so current itself is not modified here.
            newselections.AddRange(current)

        End If

        ' An empty table, or one without a Selection column, returns the starting list as it is.
        ' For a dynamic system that is an empty list.
        If thetable.Rows.Count = 0 Then
            Return newselections

        End If

        If thetable.Columns.Contains("Selection") Then
        Else
            Return newselections
        End If

        For Each row As DataRow In thetable.Rows

            ' A DBNull cell becomes an empty string through ToString, and that empty string is
            ' then added like any other selection, once.
            Dim temp As String = row("Selection").ToString
            ' Both checks run on the same variable. A value containing "#" is converted first, and
            ' the "/" check then sees the converted text.
            If temp.Contains("#") Then temp = timeconvert(temp)
            If temp.Contains("/") Then temp = timeconvertdogs(temp)
            ' The duplicate test compares the upper-cased text case-sensitively. Feed rows "Dog"
            ' and "DOG" both become "DOG" and are added once. Items carried over from current are
            ' compared exactly as they are stored.
            If newselections.Contains(temp.ToUpper) Then
            Else
                newselections.Add(temp.ToUpper)
            End If

        Next

        Return newselections

    End Function

    ''' <summary>
    ''' Rewrites the middle field of a string shaped "a#b#c". It treats b as a UTC date and time and
    ''' replaces it with the local time formatted yyyy-MM-dd HH:mm, keeping the other fields and the
    ''' separators. The string comes back unchanged unless splitting on "#" gives exactly three
    ''' parts with a non-empty third part and CDate can parse b.
    ''' </summary>
    Public Function timeconvert(ByVal temp As String) As String

        ' The local zone is looked up again by its Id on each call, which gives the same zone as
        ' TimeZoneInfo.Local.
        Dim ianaTimeZoneName As String = TimeZoneInfo.Local.Id
        Dim tzi As TimeZoneInfo = TimeZoneInfo.FindSystemTimeZoneById(ianaTimeZoneName)

        ' Example: "x#y" gives two parts and "x#y#" has an empty third part, so both are returned
        ' as passed in. "x#y#z#w" gives four parts and is also left unchanged.
        Dim whitespace As String() = Split(temp, "#")

        If whitespace.Length = 3 Then
            If whitespace(2) <> "" Then
                Try
                    ' CDate parses with the current culture, so the forms accepted for the middle
                    ' field depend on the machine's regional settings. A parse or conversion error
                    ' is caught, and temp keeps its original text.
                    whitespace(1) = TimeZoneInfo.ConvertTimeFromUtc(CDate(whitespace(1)), tzi).ToString("yyyy-MM-dd HH:mm")
                    temp = String.Join("#", whitespace)
                Catch

                End Try
            End If
        End If

        Return temp

    End Function

    ''' <summary>
    ''' Performs the same conversion as timeconvert, but the fields are separated by "/". A middle
    ''' field that itself contains "/" would split into more than three parts, so such a string is
    ''' returned unchanged.
    ''' </summary>
    Public Function timeconvertdogs(ByVal temp As String) As String

        Dim ianaTimeZoneName As String = TimeZoneInfo.Local.Id
        Dim tzi As TimeZoneInfo = TimeZoneInfo.FindSystemTimeZoneById(ianaTimeZoneName)

        Dim whitespace As String() = Split(temp, "/")

        If whitespace.Length = 3 Then
            If whitespace(2) <> "" Then
                Try
                    ' The converted middle field uses dashes and a colon, so the rebuilt string
                    ' still has exactly two "/" separators.
                    whitespace(1) = TimeZoneInfo.ConvertTimeFromUtc(CDate(whitespace(1)), tzi).ToString("yyyy-MM-dd HH:mm")
                    temp = String.Join("/", whitespace)

                Catch

                End Try
            End If
        End If

        Return temp
    End Function

    ''' <summary>
    ''' Downloads the feed at jsonurl and returns it as a DataTable whose ExtendedProperties holds
    ''' Status set to None, Fail or Success. Errors inside the Try show a toast, on masterselections
    ''' when it is visible and on mainscreen otherwise, and return a Fail table instead of
    ''' propagating. Callers therefore read only Status, and system is used only in the messages.
    ''' </summary>
    Public Function getdata(ByVal jsonurl As String, system As Integer) As DataTable

        Dim incomingtable As New DataTable

        ' The literal URL "None" marks a system with no feed, and the method returns before any
        ' network setup.
        If jsonurl = "None" Then
            incomingtable.ExtendedProperties.Add("Status", "None")
            Return incomingtable
        End If

        Try
            ' SecurityProtocol is a process-wide static setting, so this forces TLS 1.2 for later
            ' connections made anywhere in the program, not just for this request.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            Dim newUrl = jsonurl

            Dim matchstring As String = "http(s)?://([\w+?\.\w+])+([a-zA-Z0-9\~\!\@\#\$\%\^\&\*\(\)_\-\=\+\\\/\?\.\:\;\'\,]*)?"
            If Text.RegularExpressions.Regex.IsMatch(newUrl, matchstring) Then
            Else
                If masterselections.Visible = True Then
                    DevComponents.DotNetBar.ToastNotification.Show(masterselections, "Invalid URL for one of the Tipster Selection Refresh. Check the Daily Log for more information", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
                Else
                    DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "Invalid URL for one of the Tipster Selection Refresh. Check the Daily Log for more information", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
                End If
                savelog("Invalid URL - " + newUrl)

                incomingtable.ExtendedProperties.Add("Status", "Fail")

                Return incomingtable
            End If

            Dim request As WebRequest = Nothing
            Dim response As WebResponse = Nothing

            request = WebRequest.Create(newUrl)

            ' The request carries two custom headers taken from appvariables. Timeout is in
            ' milliseconds, so GetResponse gives up after 6 seconds, and the exception it throws
            ' is handled by the timeout branch of the Catch.
            request.Headers("USER") = appvariables.email
            request.Headers("SERIALID") = appvariables.serialid
            request.Timeout = 6000

            ' A non-success HTTP status makes GetResponse throw a WebException whose message
            ' starts "The remote server returned an error: ". The Catch reports that case as there
            ' being no selections.
            response = request.GetResponse()

            Dim docs As String = ""
            ' The inner Finally closes the response even if reading the stream fails. That
            ' exception still reaches the outer Catch.
            Try
                Dim reader As IO.StreamReader = New IO.StreamReader(response.GetResponseStream())
                docs = reader.ReadToEnd()
                reader.Close()
            Finally
                response.Close()
            End Try

            ' Two plain-text replies are checked before any JSON parsing. An exact "API access not
            ' authorised" body is logged with the URL, while a body that merely contains "No
            ' selections found" only shows a toast. Both return Fail.
            If docs = "API access not authorised" Then
                If masterselections.Visible = True Then
                    DevComponents.DotNetBar.ToastNotification.Show(masterselections, "You do not have access to this selection service.  A copy of any errors has been written to the daily log.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                Else
                    DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "You do not have access to this selection service.  A copy of any errors has been written to the daily log.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                End If
                savelog("Selection Refresh Failed - " + newUrl)
                incomingtable.ExtendedProperties.Add("Status", "Fail")
                Return incomingtable
            End If

            If docs.ToString.Contains("No selections found") Then
                If masterselections.Visible = True Then
                    DevComponents.DotNetBar.ToastNotification.Show(masterselections, "No Selections found for System " + system.ToString + ". Try again later.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                Else
                    DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "No Selections found for System " + system.ToString + ". Try again later.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                End If
                incomingtable.ExtendedProperties.Add("Status", "Fail")
                Return incomingtable
            End If

            ' A body that is not a JSON object, or that holds no array, throws inside
            ' GetDataTableFromJsonString and ends in the Catch with Fail.
            incomingtable = GetDataTableFromJsonString(docs)
            ' Status is added here and later changed through the indexer for an empty table,
            ' because calling Add again with the same key on this collection would throw.
            incomingtable.ExtendedProperties.Add("Status", "Success")

            ' Zero rows is treated as a failure, so getxmlselections keeps the previous list
            ' instead of calling getmatches with nothing.
            If incomingtable.Rows.Count() = 0 Then
                If masterselections.Visible = True Then
                    DevComponents.DotNetBar.ToastNotification.Show(masterselections, "No Selections found for System " + system.ToString + ". Try again later.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                Else
                    DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "No Selections found for System " + system.ToString + ". Try again later.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                End If
                incomingtable.ExtendedProperties("Status") = "Fail"

            End If
            Return incomingtable

        Catch ex As Exception

            ' The Catch sorts errors by their message text: HTTP error replies first, then
            ' timeouts matched case-insensitively, then everything else. Each path shows its own
            ' toast and writes ex.Message to the log.
            If ex.Message.Contains("The remote server returned an error: ") Then
                If masterselections.Visible = True Then
                    DevComponents.DotNetBar.ToastNotification.Show(masterselections, "It looks like there are no selections for System " + system.ToString + ". Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                Else
                    DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "It looks like there are no selections for System " + system.ToString + ". Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                End If

                savelog("Selection Refresh Failed - Remote Server Returned an Error" + ex.Message)
            ElseIf ex.Message.IndexOf("The Operation Has Timed Out", StringComparison.OrdinalIgnoreCase) >= 0 Then
                If masterselections.Visible = True Then
                    DevComponents.DotNetBar.ToastNotification.Show(masterselections, "Fetching the selections timed out for System " + system.ToString + ". Server may be down or overloaded. Try again later.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                Else
                    DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "Fetching the selections timed out for System " + system.ToString + ". Server may be down or overloaded. Try again later.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                End If

                savelog("Selection Refresh Failed - Time Out - " + ex.Message)
            Else
                If masterselections.Visible = True Then
                    DevComponents.DotNetBar.ToastNotification.Show(masterselections, "It looks like there is an error when retreiving the selections for System " + system.ToString + ". Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                Else
                    DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "It looks like there is an error when retreiving the selections for System " + system.ToString + ". Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                End If

                savelog("Selection Refresh Failed - Error -" + ex.Message)
            End If

            ' Fail here makes getxmlselections keep that system's current list and only log the
            ' attempt.
            incomingtable.ExtendedProperties.Add("Status", "Fail")
            Return incomingtable
        End Try

        Return incomingtable

    End Function

    ''' <summary>
    ''' Turns a JSON reply into a flat DataTable. The root must be a JSON object, and the first
    ''' JArray found among its descendants, in document order and at any depth, supplies the rows.
    ''' Each object element keeps only its scalar properties, so nested objects and arrays are
    ''' dropped before Newtonsoft builds the table. Example:
    ''' {"x":1,"items":[{"Selection":"A","tags":["t"]}]} yields one row with a single Selection
    ''' column.
    ''' </summary>
    Function GetDataTableFromJsonString(json As String) As DataTable
        Dim jsonObj As JObject = JObject.Parse(json)
        ' First throws when the object contains no array at all, which getdata reports through its
        ' general error branch.
        Dim arr As JToken = jsonObj.Descendants().Where(Function(d) TypeOf d Is JArray).First
        Dim cleanedJson As New JArray

        ' Children(Of JObject) skips array elements that are not objects, such as bare strings or
        ' numbers, so they produce no rows.
        For Each item As JObject In arr.Children(Of JObject)()
            'reconstruct all values that are not multivalue object into new Json
            Dim cleanedItem As New JObject

            For Each prop As JProperty In item.Properties()
                ' A JSON null is also a JValue, so properties with null values are kept and can
                ' become columns.
                If TypeOf prop.Value Is JValue Then
                    cleanedItem.Add(prop.Name, prop.Value)
                End If
            Next
            cleanedJson.Add(cleanedItem)
        Next
        Dim data As DataTable

        ' An empty array produces a table with no rows, which getdata then marks as Fail.
        data = JsonConvert.DeserializeObject(Of DataTable)(cleanedJson.ToString)

        Return data
    End Function

End Module
