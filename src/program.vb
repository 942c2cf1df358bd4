' Rebuilds the main form's race and market list from the comma-separated choices in
' profilesettings1.dailyqplchecked, keeps the connected-time and adjusted-clock labels current,
' and paints status controls in colours chosen in the profile. quickracelistreset pauses comtimer,
' clears and unbinds racelist, then works through a fixed sequence of market checks. For each
' ticked choice it calls a loader on loadmarketsbetfair when whichgruss is 0 and on
' loadmarketsbetdaq otherwise, steps ProgressBar1 and pumps messages, and finally displayraces
' fills the list again. calculatesessionlength measures from the shared sessionstarttime.
' updatestatuscolour maps the targetcolour and stoplosscolour codes to colour pairs.
Imports System.Runtime.CompilerServices
Imports DevComponents.DotNetBar
Imports System.Threading
Imports System.Net.Sockets
Imports Microsoft.AspNet.SignalR.Client
Imports Newtonsoft.Json
Imports BettingAssistant
Imports System.Data.SQLite
Imports AutoUpdaterDotNET
Imports DevComponents.DotNetBar.Charting

Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Timer that quickracelistreset pauses for the whole reload and restarts only if it was
    ''' running on entry.
    ''' </summary>
    Friend WithEvents comtimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Label that calculatesessionlength fills with the current time shifted by
    ''' profilesettings1.grussgmt hours.
    ''' </summary>
    Friend WithEvents zoneadjust As DevComponents.DotNetBar.LabelX

    ''' <summary>
    ''' Reloads the market list in one pass on the UI thread. Each block tests one exact choice
    ''' string, so loaders run in the order of the blocks below, not the order of the saved setting,
    ''' and a choice that matches no block is ignored.
    ''' </summary>
    Sub quickracelistreset()


        Dim newtimer As Boolean = False

        ' Captured before the stop below, because afterwards Enabled is always False and the state
        ' on entry would be lost.
        If comtimer.Enabled = True Then
            newtimer = True
        End If

        If comtimer.Enabled = True Then
            ' Stopping matters because the Application.DoEvents calls below process queued
            ' messages, which would otherwise let comtimer's Tick handler run in the middle of a
            ' half-built list.
            comtimer.Stop()
        End If


        Try
            prepareraces()
            clearraces()
            ' The grid stays unbound until displayraces runs at the end.
            racelist.DataSource = Nothing


            ' Matching is exact and case-sensitive against whole entries, so a space after a comma
            ' or a reworded label makes that choice match nothing.
            Dim queryarray() As String = Split(profilesettings1.dailyqplchecked, ",")
            Dim a As Integer
            a = queryarray.Count
            ProgressBar1.Minimum = 0
            ProgressBar1.Step = 1
            ProgressBar1.Value = 0
            ' There is one slot per saved entry plus one for the step just below. For example,
            ' with two entries, UK horse racing and tennis, Maximum is 3: the first step gives 1,
            ' the UK load gives 2 and the tennis load gives 3. An entry that triggers no load,
            ' such as the greyhound display-order flag, takes a slot but never fills it, so the
            ' bar can finish short of full.
            ProgressBar1.Maximum = a + 1
            ProgressBar1.Increment(1)
            ' Lets the form repaint the bar. It also handles clicks and other input, so other
            ' handlers can run between loads.
            Application.DoEvents()

            ' Every block has the same shape: whichgruss 0 picks the loadmarketsbetfair loader and
            ' any other value the loadmarketsbetdaq one, then the bar advances one step.
            If queryarray.Contains("All UK Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadallUkwinbetfair()
                Else
                    loadmarketsbetdaq.loadallUkwinbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All IRE Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadallirewinbetfair()
                Else
                    loadmarketsbetdaq.loadallirewinbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All USA Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadUSRacesbetfair()
                Else
                    loadmarketsbetdaq.loadUSRacesbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All AUS Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadausRacesbetfair()
                Else
                    loadmarketsbetdaq.loadausRacesbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All NZL Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadnzRacesbetfair()
                Else
                    loadmarketsbetdaq.loadnzRacesbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All FRA Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadFrRacesbetfair()
                Else
                    loadmarketsbetdaq.loadFrRacesbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All GER Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadGerRacesbetfair()
                Else
                    loadmarketsbetdaq.loadGerRacesbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All RSA Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadrsaRacesbetfair()
                Else
                    loadmarketsbetdaq.loadrsaRacesbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All UAE Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loaduaeRacesbetfair()
                Else
                    loadmarketsbetdaq.loaduaeRacesbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All SIN Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadsinRacesbetfair()
                Else
                    loadmarketsbetdaq.loadsinRacesbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All SWE Markets (Horse Racing)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadsweRacesbetfair()
                Else
                    loadmarketsbetdaq.loadsweRacesbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            'All UK Markets (Greyhound)
            If queryarray.Contains("Display UK Greyhound F/C Before UK Win") Then
                ' Both branches run the same eight greyhound checks with the same loaders. The
                ' flag only decides whether the four forecast (F/C) checks run before the four win
                ' checks, as here, or after them, as in the Else branch.
                If queryarray.Contains("All UK Markets (F/C Greyhound) RPGTV Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadukforecastgreyhoundbetfairrpgtv()
                    Else
                        loadmarketsbetdaq.loadukforecastgreyhoundbetdaqrpgtv()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (F/C Greyhound) SIS Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadukforecastgreyhoundbetfairsis()
                    Else
                        loadmarketsbetdaq.loadukforecastgreyhoundbetdaqsis()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (F/C Greyhound) TRP Only") Then
                    If whichgruss = 0 Then
                        ' This choice needs two loader calls when whichgruss is 0 but one
                        ' otherwise; the bar still advances a single step.
                        loadmarketsbetfair.loadukforecastgreyhoundbetfairtrp()
                        loadmarketsbetfair.loadukforecastgreyhoundbetfairtrp2()
                    Else
                        loadmarketsbetdaq.loadukforecastgreyhoundbetdaqtrp()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (F/C Greyhound) PGR Only") Then
                    ' PGR has a loader only for whichgruss 0. For any other value nothing is
                    ' loaded, yet the step is still counted.
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadukforecastgreyhoundbetfairpgr()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (Greyhound) RPGTV Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadgreyhoundRaces1betfair()
                    Else
                        loadmarketsbetdaq.loadgreyhoundRaces1betdaq()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (Greyhound) SIS Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadgreyhoundRaces2betfair()
                    Else
                        loadmarketsbetdaq.loadgreyhoundRaces2betdaq()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (Greyhound) TRP Only") Then
                    If whichgruss = 0 Then
                        ' As with the forecast TRP block, there are two loaders here and one on
                        ' the other side.
                        loadmarketsbetfair.loadgreyhoundRaces3betfair()
                        loadmarketsbetfair.loadgreyhoundRaces4betfair()
                    Else
                        loadmarketsbetdaq.loadgreyhoundRaces3betdaq()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (Greyhound) PGR Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadgreyhoundRacespgrbetfair()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If
            Else

                ' Win checks come first here, then forecast. This mirrors the block above, so a
                ' change to any loader call must be made in both branches.
                If queryarray.Contains("All UK Markets (Greyhound) RPGTV Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadgreyhoundRaces1betfair()
                    Else
                        loadmarketsbetdaq.loadgreyhoundRaces1betdaq()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (Greyhound) SIS Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadgreyhoundRaces2betfair()
                    Else
                        loadmarketsbetdaq.loadgreyhoundRaces2betdaq()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (Greyhound) TRP Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadgreyhoundRaces3betfair()
                        loadmarketsbetfair.loadgreyhoundRaces4betfair()
                    Else
                        loadmarketsbetdaq.loadgreyhoundRaces3betdaq()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (Greyhound) PGR Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadgreyhoundRacespgrbetfair()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (F/C Greyhound) RPGTV Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadukforecastgreyhoundbetfairrpgtv()
                    Else
                        loadmarketsbetdaq.loadukforecastgreyhoundbetdaqrpgtv()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (F/C Greyhound) SIS Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadukforecastgreyhoundbetfairsis()
                    Else
                        loadmarketsbetdaq.loadukforecastgreyhoundbetdaqsis()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (F/C Greyhound) TRP Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadukforecastgreyhoundbetfairtrp()
                        loadmarketsbetfair.loadukforecastgreyhoundbetfairtrp2()
                    Else
                        loadmarketsbetdaq.loadukforecastgreyhoundbetdaqtrp()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

                If queryarray.Contains("All UK Markets (F/C Greyhound) PGR Only") Then
                    If whichgruss = 0 Then
                        loadmarketsbetfair.loadukforecastgreyhoundbetfairpgr()
                    End If
                    ProgressBar1.Increment(1)
                    Application.DoEvents()
                End If

            End If

            If queryarray.Contains("All AUS Markets (Greyhound)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadausgreyhoundbetfair()
                Else
                    loadmarketsbetdaq.loadausgreyhoundbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            If queryarray.Contains("All NZL Markets (Greyhound)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadnzlgreyhoundbetfair()
                Else
                    loadmarketsbetdaq.loadnzlgreyhoundbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            ' One loader call covers all four soccer choices and runs once however many of them
            ' are ticked. The bar then steps once per ticked choice, so each still fills its own
            ' slot. With Match Odds and Both Teams To Score ticked, the loader runs once and the
            ' bar moves two steps.
            If queryarray.Contains("All Soccer Matches (All Match Odds Only)") Or queryarray.Contains("All Soccer Matches (All Both Teams To Score)") Or queryarray.Contains("All Soccer Matches (All Over/Under 1.5 Goals)") Or queryarray.Contains("All Soccer Matches (All Over/Under 2.5 Goals)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadsoccermarketsbetfair()
                Else
                    loadmarketsbetdaq.loadsoccermarketsbetdaq()
                End If
                If queryarray.Contains("All Soccer Matches (All Match Odds Only)") Then
                    ProgressBar1.Increment(1)
                End If
                If queryarray.Contains("All Soccer Matches (All Both Teams To Score)") Then
                    ProgressBar1.Increment(1)
                End If
                If queryarray.Contains("All Soccer Matches (All Over/Under 1.5 Goals)") Then
                    ProgressBar1.Increment(1)
                End If
                If queryarray.Contains("All Soccer Matches (All Over/Under 2.5 Goals)") Then
                    ProgressBar1.Increment(1)
                End If

                Application.DoEvents()
            End If

            If queryarray.Contains("All Tennis Matches (All Match Odds Only)") Then
                If whichgruss = 0 Then
                    loadmarketsbetfair.loadtennismarketsbetfair()
                Else
                    loadmarketsbetdaq.loadtennismarketsbetdaq()
                End If
                ProgressBar1.Increment(1)
                Application.DoEvents()
            End If

            ' Reached only when every loader returned normally.
            displayraces()
            racelist.Focus()
            ' The bar is emptied both here and in the Catch, so it never stays part-filled after a
            ' reload.
            ProgressBar1.Value = 0
        Catch ex As Exception
            ProgressBar1.Value = 0
            ToastNotification.Show(Me, "Unable to Load Race List",
                       Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
            ' The log entry carries only the exception message, not its stack trace.
            savelog("Unable to Load Race List - Error Message Reads" & ex.Message)
        End Try

        ' This sits outside the Try, so the timer is restarted whether loading completed or threw.
        ' A thrown exception also skips displayraces, leaving the grid unbound; the bar is
        ' cleared, and the error is shown without a modal box (this runs from the betting loop)
        ' and logged.
        If newtimer = True Then
            comtimer.Start()
        End If

    End Sub

    ''' <summary>
    ''' Takes one Date.Now reading and uses it for both the elapsed session time and the clock
    ''' label, so the two agree.
    ''' </summary>
    Sub calculatesessionlength()
        Dim sessionendtime As Date = Date.Now
        Dim elapsed As TimeSpan = (sessionendtime - sessionstarttime)
        ' Fix truncates the fractional total, so whole days fold into the hour count while Minutes
        ' and Seconds are the remainders. For example, 1 day 2 h 5 min 9 s elapsed gives
        ' TotalHours of about 26.09, shown as 26:05:09. D2 pads to two digits but does not cap, so
        ' 100 hours or more show three.
        Dim hours As Integer = CInt(Fix(elapsed.TotalHours))
        Dim minutes As Integer = elapsed.Minutes
        Dim seconds As Integer = elapsed.Seconds

        timelabel.Text = "Time Connected - " + hours.ToString("D2") + ":" + minutes.ToString("D2") + ":" + seconds.ToString("D2")
        ' Local time moved by grussgmt hours, where a negative value moves it back. At 14:30:00
        ' with a value of 1, the label reads 15:30:00, in 24-hour form with a two-digit year.
        zoneadjust.Text = sessionendtime.AddHours(profilesettings1.grussgmt).ToString("dd-MM-yy HH:mm:ss")

    End Sub

    ''' <summary>
    ''' Colours a control for a reached target (type 0) or a stop loss (any other type). When reset
    ''' is True, type and the settings are ignored and the plain look is restored. A setting outside
    ''' 0 to 3 leaves the control's colours as they were.
    ''' </summary>
    Sub updatestatuscolour(ByVal name As Control, ByVal type As Integer, ByVal reset As Boolean)
        If reset = False Then
            If type = 0 Then ' target
                ' Code 0 means no highlight. Codes 1 to 3 are dark, lime and pale green, and only
                ' the pale one uses black text.
                If profilesettings1.targetcolour = 0 Then
                    name.BackColor = Color.Transparent
                    name.ForeColor = System.Windows.Forms.Control.DefaultForeColor
                ElseIf profilesettings1.targetcolour = 1 Then
                    name.BackColor = Color.DarkGreen
                    name.ForeColor = Color.White
                ElseIf profilesettings1.targetcolour = 2 Then
                    name.BackColor = Color.LimeGreen
                    name.ForeColor = Color.White
                ElseIf profilesettings1.targetcolour = 3 Then
                    name.BackColor = Color.PaleGreen
                    name.ForeColor = Color.Black
                End If
            Else ' stop loss
                ' The same codes apply to stop loss: 0 is plain, then red, dark red and indian
                ' red, all with white text.
                If profilesettings1.stoplosscolour = 0 Then
                    name.BackColor = Color.Transparent
                    name.ForeColor = System.Windows.Forms.Control.DefaultForeColor
                ElseIf profilesettings1.stoplosscolour = 1 Then
                    name.BackColor = Color.Red
                    name.ForeColor = Color.White
                ElseIf profilesettings1.stoplosscolour = 2 Then
                    name.BackColor = Color.DarkRed
                    name.ForeColor = Color.White
                ElseIf profilesettings1.stoplosscolour = 3 Then
                    name.BackColor = Color.IndianRed
                    name.ForeColor = Color.White
                End If
            End If
        Else
            ' The same plain look as code 0, whatever the settings hold.
            name.BackColor = Color.Transparent
            name.ForeColor = System.Windows.Forms.Control.DefaultForeColor
        End If
    End Sub

End Class
