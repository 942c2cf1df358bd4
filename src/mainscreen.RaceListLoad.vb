' Rebuilds the form's race and market list from the comma-separated selections saved in
' profilesettings1.dailyqplchecked. loadallwin first runs three guards: an internet check, a
' registration re-check and the con connection flag. It then stops comtimer and snapshots allraces
' into allracesbackup before clearraces empties the list. Next it may run a throttled
' ba.refreshmarkets. Each selected label then calls its betfair or betdaq loader, chosen by
' whichgruss, and advances ProgressBar1. displayraces runs last, and comtimer is restarted in the
' Finally whether loading succeeded or threw.
Imports Microsoft.AspNet.SignalR.Client
Imports System.Data.SQLite
Imports System.Threading
Imports System.Drawing.Text
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data.OleDb
Imports BettingAssistantCom
Imports BettingAssistantBetdaqCom
Imports Application = System.Windows.Forms.Application
Imports ZedGraph
Imports AutoUpdaterDotNET
Imports DevComponents.DotNetBar


Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Only the internet and con guards abort the method. A failed registration check just flips
    ''' isregistered and lets loading continue. Every exit taken before the outer Try leaves
    ''' comtimer and the existing list untouched.
    ''' </summary>
    Public Sub loadallwin()

        ' This check runs before anything is stopped or cleared, so a failed connection test
        ' leaves the current race list and timer exactly as they were.
        If ConnectedToInternet() = False Then
            ToastNotification.Show(Me, "Unable to Verify Internet Connection. Markets Refresh Aborted.",
                               Nothing, 5000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
            savelog("Internet Connection Test Failed. Markets Refresh Aborted.")
            Exit Sub
        End If

        ' The re-check is skipped while doingintelrefresh is True. whichgruss 0 selects merlin2
        ' and any other value selects merlin3. On failure only isregistered and the registration
        ' display change.
        If isregistered = True Then
            If doingintelrefresh = False Then
                If whichgruss = 0 Then
                    If merlin2(liveuserid) = False Then
                        isregistered = False
                        regdisplay()
                    End If
                Else
                    If merlin3(liveuserid) = False Then
                        isregistered = False
                        regdisplay()
                    End If
                End If
            End If
        End If


        ' Exiting here, outside the Try, means the Finally never runs, so comtimer is neither
        ' stopped nor restarted.
        If con = False Then
            customdia.desc.Text = "LANTAVAN-Gruss Not connected. Connect before loading markets"
            customdia.ShowDialog()
            Exit Sub
        End If

        Try
            ' comtimer is stopped before the lists are cleared so its ticks cannot run against a
            ' half-built list. The Finally on the outer Try restarts it on success and on error.
            comtimer.Stop()
            prepareraces()
            Dim whichraces() As String
            Try
                ' The snapshot is taken before clearraces, so allracesbackup keeps the list as it
                ' stood before this reload. The old backup's rows are cleared and the variable
                ' then points to a fresh DataTable.Copy holding allraces' structure and data.
                allracesbackup.Rows.Clear()
                allracesbackup = allraces.Copy
                ' Fields within a row are joined with " ; ", and rows are joined with a newline
                ' plus tab after a leading tab. Rows (A,1) and (B,2) become tab "A ; 1", newline,
                ' tab "B ; 2". With zero rows the result is a lone tab, which the next test uses
                ' to log just the count.
                Dim showcollection As String = vbTab & String.Join(Environment.NewLine & vbTab, allracesbackup.Rows.OfType(Of DataRow)().[Select](Function(x) String.Join(" ; ", x.ItemArray)))
                If showcollection = vbTab Then
                    savelog("All Races Backup - Total Rows = " & allracesbackup.Rows.Count)
                Else
                    savelog("All Races Backup - Total Rows = " & allracesbackup.Rows.Count & Environment.NewLine & showcollection)
                End If
            Catch
                ' A failure while copying or logging is swallowed. The backup is emptied and the
                ' reload carries on.
                savelog("Error logging All Races Backup Datatable")
                allracesbackup.Rows.Clear()
            End Try

            clearraces()
            ' Unbinding racelist means the grid shows no stale rows while the loaders rebuild the
            ' data.
            racelist.DataSource = Nothing

            ' Labels are matched below with whole-string Contains, so a saved label must equal the
            ' tested text exactly, including case and spacing. An empty setting still splits into
            ' one empty element, so racecount is 1.
            whichraces = Split(profilesettings1.dailyqplchecked, ",")
            Dim racecount As Integer = whichraces.Count

            ProgressBar1.Minimum = 0
            ProgressBar1.Step = 1
            ProgressBar1.Value = 0
            ' One step is reserved for the market-refresh stage, plus one step per saved label.
            ' With three labels Maximum is 4 and Value is 1 after the next line, reaching 4 once
            ' each label's block has incremented. A saved label that no block tests leaves the bar
            ' short of its maximum.
            ProgressBar1.Maximum = racecount + 1
            ProgressBar1.Increment(1)

            ' The loaders run on the UI thread, so DoEvents is what lets the bar and wait
            ' indicator repaint. It also processes any other queued input mid-load.
            Application.DoEvents()

            Try
                grusswait.Visible = True
                Application.DoEvents()
                ' The full refresh runs only when checkforlastbigrefresh(60) returns False.
                ' updatelastbigrefresh is called only after refreshmarkets returns normally, so a
                ' throwing refresh is retried on the next load.
                If checkforlastbigrefresh(60) = False Then
                    ba.refreshmarkets()
                    updatelastbigrefresh()
                Else
                End If


                grusswait.Visible = False
            Catch ex As Exception
                ' A refresh failure is shown and logged but does not abort; the loaders below
                ' still run against whatever market data is present.
                ToastNotification.Show(Me, "Unable to Refresh Gruss Markets",
                           Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
                savelog("Unable to Refresh Gruss Markets - Error Message Reads" & ex.Message)
            Finally
                grusswait.Visible = False
                ' lastgrussrefresh is stamped in the Finally, so it changes on every pass,
                ' including when the refresh was skipped or failed. The big-refresh timestamp
                ' changes only after a successful refresh.
                lastgrussrefresh = Date.Now
            End Try
            Application.DoEvents()


            ' Every category block follows the same pattern. whichgruss 0 calls the betfair loader
            ' and any other value calls the betdaq loader, then exactly one progress step is
            ' taken.
            If whichraces.Contains("All UK Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loadallUkwinbetfair()
                Else
                    loadallUkwinbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All IRE Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loadallirewinbetfair()
                Else
                    loadallirewinbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All USA Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loadUSRacesbetfair()
                Else
                    loadUSRacesbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All AUS Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loadausRacesbetfair()
                Else
                    loadausRacesbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All NZL Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loadnzRacesbetfair()
                Else
                    loadnzRacesbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All FRA Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loadFrRacesbetfair()
                Else
                    loadFrRacesbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All GER Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loadGerRacesbetfair()
                Else
                    loadGerRacesbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All RSA Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loadrsaRacesbetfair()
                Else
                    loadrsaRacesbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All UAE Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loaduaeRacesbetfair()
                Else
                    loaduaeRacesbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All SIN Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loadsinRacesbetfair()
                Else
                    loadsinRacesbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All SWE Markets (Horse Racing)") = True Then
                If whichgruss = 0 Then
                    loadsweRacesbetfair()
                Else
                    loadsweRacesbetdaq()
                End If

                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If


            ' This label controls only ordering. When it is set, the UK forecast greyhound loads
            ' run before the UK win greyhound loads; otherwise they run after. The same selections
            ' trigger the same loaders in both branches.
            If whichraces.Contains("Display UK Greyhound F/C Before UK Win") = True Then
                If whichraces.Contains("All UK Markets (F/C Greyhound) RPGTV Only") = True Then
                    If whichgruss = 0 Then
                        loadukforecastgreyhoundbetfairrpgtv()
                    Else
                        loadukforecastgreyhoundbetdaqrpgtv()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (F/C Greyhound) SIS Only") = True Then
                    If whichgruss = 0 Then
                        loadukforecastgreyhoundbetfairsis()
                    Else
                        loadukforecastgreyhoundbetdaqsis()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (F/C Greyhound) TRP Only") = True Then
                    If whichgruss = 0 Then
                        loadukforecastgreyhoundbetfairtrp()
                        ' With whichgruss 0 this label runs two loaders in sequence but still
                        ' advances the bar by one step, matching its single entry in racecount.
                        loadukforecastgreyhoundbetfairtrp2()
                    Else
                        loadukforecastgreyhoundbetdaqtrp()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (F/C Greyhound) PGR Only") = True Then
                    ' With any nonzero whichgruss no loader runs for this label, yet the bar still
                    ' advances so the count stays aligned with racecount.
                    If whichgruss = 0 Then
                        loadukforecastgreyhoundbetfairpgr()
                    Else

                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (Greyhound) RPGTV Only") = True Then
                    If whichgruss = 0 Then
                        loadgreyhoundRaces1betfair()
                    Else
                        loadgreyhoundRaces1betdaq()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (Greyhound) SIS Only") = True Then
                    If whichgruss = 0 Then
                        loadgreyhoundRaces2betfair()
                    Else
                        loadgreyhoundRaces2betdaq()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (Greyhound) TRP Only") = True Then
                    If whichgruss = 0 Then
                        loadgreyhoundRaces3betfair()
                        ' As with the forecast TRP label, the whichgruss 0 path calls two loaders
                        ' here but takes only one progress step.
                        loadgreyhoundRaces4betfair()
                    Else
                        loadgreyhoundRaces3betdaq()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (Greyhound) PGR Only") = True Then
                    If whichgruss = 0 Then
                        loadgreyhoundRacespgrbetfair()
                    Else

                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If
            Else

                ' This branch checks the same eight greyhound labels as the branch above but in
                ' reverse group order, so each selected label still contributes exactly one step.
                If whichraces.Contains("All UK Markets (Greyhound) RPGTV Only") = True Then
                    If whichgruss = 0 Then
                        loadgreyhoundRaces1betfair()
                    Else
                        loadgreyhoundRaces1betdaq()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (Greyhound) SIS Only") = True Then
                    If whichgruss = 0 Then
                        loadgreyhoundRaces2betfair()
                    Else
                        loadgreyhoundRaces2betdaq()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (Greyhound) TRP Only") = True Then
                    If whichgruss = 0 Then
                        loadgreyhoundRaces3betfair()
                        loadgreyhoundRaces4betfair()
                    Else
                        loadgreyhoundRaces3betdaq()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (Greyhound) PGR Only") = True Then
                    If whichgruss = 0 Then
                        ' As above, the nonzero whichgruss path loads nothing for PGR but still
                        ' takes its progress step.
                        loadgreyhoundRacespgrbetfair()
                    Else

                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (F/C Greyhound) RPGTV Only") = True Then
                    If whichgruss = 0 Then
                        loadukforecastgreyhoundbetfairrpgtv()
                    Else
                        loadukforecastgreyhoundbetdaqrpgtv()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (F/C Greyhound) SIS Only") = True Then
                    If whichgruss = 0 Then
                        loadukforecastgreyhoundbetfairsis()
                    Else
                        loadukforecastgreyhoundbetdaqsis()
                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (F/C Greyhound) TRP Only") = True Then
                    If whichgruss = 0 Then
                        loadukforecastgreyhoundbetfairtrp()
                        loadukforecastgreyhoundbetfairtrp2()
                    Else
                        loadukforecastgreyhoundbetdaqtrp()
                    End If

                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If whichraces.Contains("All UK Markets (F/C Greyhound) PGR Only") = True Then
                    If whichgruss = 0 Then
                        loadukforecastgreyhoundbetfairpgr()
                    Else

                    End If


                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

            End If


            ' The AUS and NZL greyhound blocks sit outside the ordering branch, so they always run
            ' after both UK greyhound groups.
            If whichraces.Contains("All AUS Markets (Greyhound)") = True Then
                If whichgruss = 0 Then
                    loadausgreyhoundbetfair()
                Else
                    loadausgreyhoundbetdaq()
                End If


                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If whichraces.Contains("All NZL Markets (Greyhound)") = True Then
                If whichgruss = 0 Then
                    loadnzlgreyhoundbetfair()
                Else
                    loadnzlgreyhoundbetdaq()
                End If


                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            ' Any one of the four soccer labels triggers a single soccer loader call. The bar is
            ' then advanced once per selected soccer label, because each label counted separately
            ' in racecount. Selecting all four calls the loader once but takes four steps.
            If whichraces.Contains("All Soccer Matches (All Match Odds Only)") = True Or whichraces.Contains("All Soccer Matches (All Both Teams To Score)") = True Or whichraces.Contains("All Soccer Matches (All Over/Under 1.5 Goals)") = True Or whichraces.Contains("All Soccer Matches (All Over/Under 2.5 Goals)") = True Then
                If whichgruss = 0 Then
                    loadsoccermarketsbetfair()
                Else
                    loadsoccermarketsbetdaq()
                End If


                If whichraces.Contains("All Soccer Matches (All Match Odds Only)") = True Then
                    ProgressBar1.Increment(1)
                End If

                If whichraces.Contains("All Soccer Matches (All Both Teams To Score)") = True Then
                    ProgressBar1.Increment(1)
                End If

                If whichraces.Contains("All Soccer Matches (All Over/Under 1.5 Goals)") = True Then
                    ProgressBar1.Increment(1)
                End If

                If whichraces.Contains("All Soccer Matches (All Over/Under 2.5 Goals)") = True Then
                    ProgressBar1.Increment(1)
                End If

                Application.DoEvents()
            End If


            ' Tennis is the last loader block; displayraces only runs after it returns normally.
            If whichraces.Contains("All Tennis Matches (All Match Odds Only)") = True Then
                If whichgruss = 0 Then
                    loadtennismarketsbetfair()
                Else
                    loadtennismarketsbetdaq()
                End If


                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            ' This is reached only if every loader returned normally. An exception in any of them
            ' skips the remaining loads and displayraces, and is reported and logged before the Finally.
            displayraces()
            ' Focus moves to the list only on a fully successful load.
            racelist.Focus()
            ' The bar is reset only on success. After an exception it keeps the partial value
            ' reached by the last completed block.
            ProgressBar1.Value = 0

            savelog("Initial Race List Loaded")

        Catch ex As Exception
            ' Any exception from the snapshot-clearing steps, a loader or displayraces lands here.
            ' It is reported to the user and its message is appended to the log text with no
            ' separator.
            ToastNotification.Show(Me, "Unable to Load Race List",
                       Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
            savelog("Unable to Load Race List - Error Message Reads" & ex.Message)
        Finally
            ' Restarting here pairs with the Stop at the top of the Try, so the timer runs again
            ' on both the success and failure paths.
            comtimer.Start()
        End Try

    End Sub

End Class
