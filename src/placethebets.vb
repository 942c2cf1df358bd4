''' <summary>
''' Decides and places exchange bets for up to eight betting systems on the current market.
''' checkplacebets merges each master system's chosen runners with those of systems that name it as
''' master, through combineslave, then calls placebetssystem for each enabled system.
''' placebetssystem drops runners the system has already bet, gathers their win, place and extra
''' prices, and sizes stakes. It uses a dutch, split or treat-as-single multi-bet through checkodds
''' and the stake helpers, or otherwise a single bet. Each leg then goes through placesinglebet,
''' which adjusts the limit price with the tick functions. Accepted legs are recorded in the shared
''' selectionsplaced lists and written with addrow; refused ones go to savelog.
''' </summary>
Module placethebets
    ''' <summary>
    ''' Runners that system 1 has an accepted WIN bet on; placebetssystem adds to it after each
    ''' accepted win leg and skips any runner already in it. Each numbered pair of lists serves its
    ''' own system in the same way.
    ''' </summary>
    Public selectionsplaced1 As New ArrayList
    ''' <summary>
    ''' Runners with an accepted PLACE or EXTRA bet for system 1. Both market types share this one
    ''' list, so a place bet also blocks a later extra bet on the same runner for the same system.
    ''' </summary>
    Public selectionsplaced1b As New ArrayList
    Public selectionsplaced2 As New ArrayList
    Public selectionsplaced2b As New ArrayList
    Public selectionsplaced3 As New ArrayList
    Public selectionsplaced3b As New ArrayList
    Public selectionsplaced4 As New ArrayList
    Public selectionsplaced4b As New ArrayList
    Public selectionsplaced5 As New ArrayList
    Public selectionsplaced5b As New ArrayList
    Public selectionsplaced6 As New ArrayList
    Public selectionsplaced6b As New ArrayList
    Public selectionsplaced7 As New ArrayList
    Public selectionsplaced7b As New ArrayList
    Public selectionsplaced8 As New ArrayList
    Public selectionsplaced8b As New ArrayList
    ''' <summary>
    ''' The runners of the current market that each system's sources select, read by combineslave.
    ''' </summary>
    Public suitable1 As New ArrayList
    Public suitable2 As New ArrayList
    Public suitable3 As New ArrayList
    Public suitable4 As New ArrayList
    Public suitable5 As New ArrayList
    Public suitable6 As New ArrayList
    Public suitable7 As New ArrayList
    Public suitable8 As New ArrayList
    ''' <summary>
    ''' Set once a bet has been placed and recorded.
    ''' </summary>
    Public betplaced As Boolean = False

    ''' <summary>
    ''' Empties all sixteen placed-runner lists at once. After this, placebetssystem no longer
    ''' filters out any runner as already bet, so every system may bet on it again.
    ''' </summary>
    Public Sub clearplacedselections()
        selectionsplaced1.Clear()
        selectionsplaced1b.Clear()
        selectionsplaced2.Clear()
        selectionsplaced2b.Clear()
        selectionsplaced3.Clear()
        selectionsplaced3b.Clear()
        selectionsplaced4.Clear()
        selectionsplaced4b.Clear()
        selectionsplaced5.Clear()
        selectionsplaced5b.Clear()
        selectionsplaced6.Clear()
        selectionsplaced6b.Clear()
        selectionsplaced7.Clear()
        selectionsplaced7b.Clear()
        selectionsplaced8.Clear()
        selectionsplaced8b.Clear()

    End Sub

    ''' <summary>
    ''' Adds to tsuitable every runner picked by each system whose mastersystem equals master,
    ''' mapping runner to that system's name, and returns the same dictionary object. Systems are
    ''' visited 1 to 8 and an existing key is never overwritten, so a runner picked by several
    ''' systems keeps the first one's name. For example, if System1 and System3 both have master
    ''' System1 and both pick runner A, the entry is A → System1. The stored name later becomes
    ''' filtersetuse in the bet record.
    ''' </summary>
    Function combineslave(ByVal tsuitable As Dictionary(Of String, String), ByVal master As String) As Dictionary(Of String, String)
        ' A system joins only the dictionary of the system it names as master; a system whose
        ' mastersystem names itself feeds its own dictionary. The system's enable switch is not
        ' checked here, so a disabled system still feeds its master.
        If system1variables.mastersystem = master Then

            For Each h In suitable1

                ' Runners already present are skipped, so Add cannot throw on a duplicate key and
                ' the earlier system keeps the runner.
                If tsuitable.Keys.Contains(h) Then
                Else
                    tsuitable.Add(h, "System1")
                End If


            Next
        End If

        If system2variables.mastersystem = master Then

            For Each h In suitable2

                If tsuitable.Keys.Contains(h) Then
                Else
                    tsuitable.Add(h, "System2")
                End If

            Next
        End If

        If system3variables.mastersystem = master Then

            For Each h In suitable3

                If tsuitable.Keys.Contains(h) Then
                Else
                    tsuitable.Add(h, "System3")
                End If


            Next
        End If
        If system4variables.mastersystem = master Then

            For Each h In suitable4

                If tsuitable.Keys.Contains(h) Then
                Else
                    tsuitable.Add(h, "System4")
                End If


            Next
        End If
        If system5variables.mastersystem = master Then

            For Each h In suitable5

                If tsuitable.Keys.Contains(h) Then
                Else
                    tsuitable.Add(h, "System5")
                End If


            Next
        End If
        If system6variables.mastersystem = master Then

            For Each h In suitable6

                If tsuitable.Keys.Contains(h) Then
                Else
                    tsuitable.Add(h, "System6")
                End If


            Next
        End If


        If system7variables.mastersystem = master Then

            For Each h In suitable7

                If tsuitable.Keys.Contains(h) Then
                Else
                    tsuitable.Add(h, "System7")
                End If


            Next
        End If
        If system8variables.mastersystem = master Then

            For Each h In suitable8

                If tsuitable.Keys.Contains(h) Then
                Else
                    tsuitable.Add(h, "System8")
                End If


            Next
        End If
        Return tsuitable
    End Function


    ''' <summary>
    ''' Builds one merged runner dictionary per system name, then hands each enabled system its own.
    ''' All eight merges finish before any bet is placed, so a system's runners reach its master's
    ''' dictionary whatever order the systems bet in. Systems then place bets in order 1 to 8. Each
    ''' works on a separate dictionary and its own placed lists.
    ''' </summary>
    Public Sub checkplacebets()
        Dim tsuitable1 As New Dictionary(Of String, String)
        Dim tsuitable2 As New Dictionary(Of String, String)
        Dim tsuitable3 As New Dictionary(Of String, String)
        Dim tsuitable4 As New Dictionary(Of String, String)
        Dim tsuitable5 As New Dictionary(Of String, String)
        Dim tsuitable6 As New Dictionary(Of String, String)
        Dim tsuitable7 As New Dictionary(Of String, String)
        Dim tsuitable8 As New Dictionary(Of String, String)
        ' Fresh, empty dictionaries are filled on every call, so merged selections never carry
        ' over between calls; placebetssystem removes already-bet runners from them.
        tsuitable1 = combineslave(tsuitable1, "System1")
        tsuitable2 = combineslave(tsuitable2, "System2")
        tsuitable3 = combineslave(tsuitable3, "System3")
        tsuitable4 = combineslave(tsuitable4, "System4")
        tsuitable5 = combineslave(tsuitable5, "System5")
        tsuitable6 = combineslave(tsuitable6, "System6")
        tsuitable7 = combineslave(tsuitable7, "System7")
        tsuitable8 = combineslave(tsuitable8, "System8")

        ' system1 to system8 are the enable switches. systemNnextstake is the plan's current
        ' stake, and a zero stake makes placebetssystem return at once.
        If system1 = True Then
            placebetssystem(system1variables, system1nextstake, tsuitable1, 1, system1n)
        End If
        If system2 = True Then
            placebetssystem(system2variables, system2nextstake, tsuitable2, 2, system2n)
        End If
        If system3 = True Then
            placebetssystem(system3variables, system3nextstake, tsuitable3, 3, system3n)
        End If
        If system4 = True Then
            placebetssystem(system4variables, system4nextstake, tsuitable4, 4, system4n)
        End If
        If system5 = True Then
            placebetssystem(system5variables, system5nextstake, tsuitable5, 5, system5n)
        End If
        If system6 = True Then
            placebetssystem(system6variables, system6nextstake, tsuitable6, 6, system6n)
        End If
        If system7 = True Then
            placebetssystem(system7variables, system7nextstake, tsuitable7, 7, system7n)
        End If
        If system8 = True Then
            placebetssystem(system8variables, system8nextstake, tsuitable8, 8, system8n)
        End If

    End Sub

    ''' <summary>
    ''' Moves a price up by five ticks. Each tick is sized by the band the price is currently in,
    ''' and the price is rounded to two decimals after each step. Example: 2.98 steps to 3.00 (band
    ''' 2 to 3 adds 0.02), then 3.05, 3.10, 3.15 and 3.20. Prices below 1 come back unchanged apart
    ''' from rounding, and there is no upper cap. placesinglebet uses it for lay prices when
    ''' whichgruss is 0.
    ''' </summary>
    Public Function addticks(ByVal b As Double) As Double
        If b >= 100 Then
            b = b + 10
        ElseIf b >= 50 Then
            b = b + 5
        ElseIf b >= 30 Then
            b = b + 2
        ElseIf b >= 20 Then
            b = b + 1
        ElseIf b >= 10 Then
            b = b + 0.5
        ElseIf b >= 6 Then
            b = b + 0.2
        ElseIf b >= 4 Then
            b = b + 0.1
        ElseIf b >= 3 Then
            b = b + 0.05
        ElseIf b >= 2 Then
            b = b + 0.02
        ElseIf b >= 1 Then
            b = b + 0.01
        End If
        ' Rounding between steps keeps floating error, such as 2.9999999, from landing the next
        ' step in the lower band.
        b = Math.Round(b, 2)
        If b >= 100 Then
            b = b + 10
        ElseIf b >= 50 Then
            b = b + 5
        ElseIf b >= 30 Then
            b = b + 2
        ElseIf b >= 20 Then
            b = b + 1
        ElseIf b >= 10 Then
            b = b + 0.5
        ElseIf b >= 6 Then
            b = b + 0.2
        ElseIf b >= 4 Then
            b = b + 0.1
        ElseIf b >= 3 Then
            b = b + 0.05
        ElseIf b >= 2 Then
            b = b + 0.02
        ElseIf b >= 1 Then
            b = b + 0.01
        End If
        b = Math.Round(b, 2)
        If b >= 100 Then
            b = b + 10
        ElseIf b >= 50 Then
            b = b + 5
        ElseIf b >= 30 Then
            b = b + 2
        ElseIf b >= 20 Then
            b = b + 1
        ElseIf b >= 10 Then
            b = b + 0.5
        ElseIf b >= 6 Then
            b = b + 0.2
        ElseIf b >= 4 Then
            b = b + 0.1
        ElseIf b >= 3 Then
            b = b + 0.05
        ElseIf b >= 2 Then
            b = b + 0.02
        ElseIf b >= 1 Then
            b = b + 0.01
        End If
        b = Math.Round(b, 2)
        If b >= 100 Then
            b = b + 10
        ElseIf b >= 50 Then
            b = b + 5
        ElseIf b >= 30 Then
            b = b + 2
        ElseIf b >= 20 Then
            b = b + 1
        ElseIf b >= 10 Then
            b = b + 0.5
        ElseIf b >= 6 Then
            b = b + 0.2
        ElseIf b >= 4 Then
            b = b + 0.1
        ElseIf b >= 3 Then
            b = b + 0.05
        ElseIf b >= 2 Then
            b = b + 0.02
        ElseIf b >= 1 Then
            b = b + 0.01
        End If
        b = Math.Round(b, 2)
        If b >= 100 Then
            b = b + 10
        ElseIf b >= 50 Then
            b = b + 5
        ElseIf b >= 30 Then
            b = b + 2
        ElseIf b >= 20 Then
            b = b + 1
        ElseIf b >= 10 Then
            b = b + 0.5
        ElseIf b >= 6 Then
            b = b + 0.2
        ElseIf b >= 4 Then
            b = b + 0.1
        ElseIf b >= 3 Then
            b = b + 0.05
        ElseIf b >= 2 Then
            b = b + 0.02
        ElseIf b >= 1 Then
            b = b + 0.01
        End If
        b = Math.Round(b, 2)
        If b >= 100 Then
            b = b + 10
        ElseIf b >= 50 Then
            b = b + 5
        ElseIf b >= 30 Then
            b = b + 2
        ElseIf b >= 20 Then
            b = b + 1
        ElseIf b >= 10 Then
            b = b + 0.5
        ElseIf b >= 6 Then
            b = b + 0.2
        ElseIf b >= 4 Then
            b = b + 0.1
        ElseIf b >= 3 Then
            b = b + 0.05
        ElseIf b >= 2 Then
            b = b + 0.02
        ElseIf b >= 1 Then
            b = b + 0.01
        End If
        b = Math.Round(b, 2)
        ' The result has had five band-sized increments; a price crossing a band edge mid-way
        ' takes the larger increments for the remaining steps.
        Return b
    End Function

    ''' <summary>
    ''' Raises a lay price by a number of ticks that depends on its starting band. For w = 0 To ot
    ''' runs ot plus one times: 16 steps at or below 3, 11 up to 4, 6 up to 10 and 4 above that.
    ''' Example: 2.50 takes 16 steps of 0.01 to 2.66. Results above 1000 are cut to 1000.
    ''' placesinglebet uses it when whichgruss is not 0.
    ''' </summary>
    Public Function addticksbetdaq(ByVal b As Double) As Double

        ' This default applies to prices above 1000; they still take four steps and are then
        ' capped.
        Dim ot As Integer = 3

        If b <= 3 Then
            ot = 15
        ElseIf b <= 4 Then
            ot = 10
        ElseIf b <= 10 Then
            ot = 5
        ElseIf b <= 20 Then
            ot = 3
        ElseIf b <= 50 Then
            ot = 3
        ElseIf b <= 200 Then
            ot = 3
        ElseIf b <= 1000 Then
            ot = 3
        End If


        ' The step table here has fewer bands than addticks: 0.01 below 3, 0.05 to 4, 0.1 to 10,
        ' 0.5 to 20, 1 to 50, 2 to 200 and 5 from 200 upward.
        For w = 0 To ot

            If b >= 200 Then
                b = b + 5
            ElseIf b >= 50 Then
                b = b + 2
            ElseIf b >= 20 Then
                b = b + 1
            ElseIf b >= 10 Then
                b = b + 0.5
            ElseIf b >= 4 Then
                b = b + 0.1
            ElseIf b >= 3 Then
                b = b + 0.05
            ElseIf b >= 1 Then
                b = b + 0.01
            End If
            b = Math.Round(b, 2)
        Next


        ' Cap so the price never goes past 1000, whatever the start.
        If b > 1000 Then
            b = 1000
        End If

        Return b
    End Function

    ''' <summary>
    ''' Returns a price 25 percent above the input, snapped to a multiple of its band's increment
    ''' and capped at 1000. placesinglebet uses it as the back price for a bsp-flagged back bet when
    ''' whichgruss is 1. CInt rounds halves to even: 100 becomes 125, 125 / 2 = 62.5 rounds to 62,
    ''' and the result is 124. An input of 8 gives 10.0.
    ''' </summary>
    Public Function addticksbetdaq2(ByVal b As Double) As Double


        b = (b / 100) * 125

        ' Below 3 only two-decimal rounding is applied. A result of 1000 or more skips snapping
        ' and is only capped.
        If b < 3 Then
            b = Math.Round(b, 2)
        ElseIf b < 4 Then
            b = Math.Round(CInt(b / 0.05) * 0.05, 2)
        ElseIf b < 10 Then
            b = Math.Round(CInt(b / 0.1) * 0.1, 1)
        ElseIf b < 20 Then
            b = Math.Round(CInt(b / 0.5) * 0.5, 1)
        ElseIf b < 50 Then
            b = Math.Round(CInt(b / 1) * 1, 0)
        ElseIf b < 200 Then
            b = Math.Round(CInt(b / 2) * 2, 0)
        ElseIf b < 1000 Then
            b = Math.Round(CInt(b / 5) * 5, 0)
        End If


        ' For example, 900 times 1.25 is 1125, which is cut to 1000.
        If b > 1000 Then
            b = 1000
        End If

        Return b
    End Function

    ''' <summary>
    ''' Lowers a back price by ot plus one ticks: 11 steps at or below 4, 16 up to 20 and 21 up to
    ''' 1000. Above 1000 the loop matches no band and leaves the price as it is. Each step subtracts
    ''' the increment of the band the price is in, tested with &lt;=, so a price sitting on a band
    ''' edge uses the smaller increment below it. Example: 5.00 falls by 0.1 ten times to 4.00, then
    ''' by 0.05 six times to 3.70.
    ''' </summary>
    Public Function decreaseticks(ByVal b As Double) As Double


        Dim ot As Integer = 3

        If b <= 2 Then
            ot = 10
        ElseIf b <= 3 Then
            ot = 10
        ElseIf b <= 4 Then
            ot = 10
        ElseIf b <= 6 Then
            ot = 15
        ElseIf b <= 10 Then
            ot = 15
        ElseIf b <= 20 Then
            ot = 15
        ElseIf b <= 30 Then
            ot = 20
        ElseIf b <= 50 Then
            ot = 20
        ElseIf b <= 100 Then
            ot = 20
        ElseIf b <= 1000 Then
            ot = 20
        End If

        ' The step is chosen afresh each pass, so a long run crosses bands: the count comes from
        ' the starting price and the size from the current one.
        For w = 0 To ot
            If b <= 2 Then
                b = Math.Round(b - 0.01, 2)
            ElseIf b <= 3 Then
                b = Math.Round(b - 0.02, 2)
            ElseIf b <= 4 Then
                b = Math.Round(b - 0.05, 2)
            ElseIf b <= 6 Then
                b = Math.Round(b - 0.1, 2)
            ElseIf b <= 10 Then
                b = Math.Round(b - 0.2, 2)
            ElseIf b <= 20 Then
                b = Math.Round(b - 0.5, 2)
            ElseIf b <= 30 Then
                b = Math.Round(b - 1, 2)
            ElseIf b <= 50 Then
                b = Math.Round(b - 2, 2)
            ElseIf b <= 100 Then
                b = Math.Round(b - 5, 2)
            ElseIf b <= 1000 Then
                b = Math.Round(b - 10, 2)
            End If
        Next
        ' Floor at 1.01. For example, 1.05 less eleven 0.01 steps is 0.94, which is returned as
        ' 1.01.
        If b < 1.01 Then
            b = 1.01
        End If

        Return b
    End Function

    ''' <summary>
    ''' Same approach as decreaseticks with its own table. There are 6 steps at or below 2, 9 up to
    ''' 3 and 11 above that up to 1000; above 1000 no band applies and the price is unchanged. Steps
    ''' are 0.01 to 3, 0.05 to 4, 0.1 to 10, 0.5 to 20, 1 to 50, 2 to 200 and 5 to 1000. Example:
    ''' 2.00 falls six times by 0.01 to 1.94.
    ''' </summary>
    Public Function decreaseticksbetdaq(ByVal b As Double) As Double


        Dim ot As Integer = 3

        If b <= 2 Then
            ot = 5
        ElseIf b <= 3 Then
            ot = 8
        ElseIf b <= 4 Then
            ot = 10
        ElseIf b <= 10 Then
            ot = 10
        ElseIf b <= 20 Then
            ot = 10
        ElseIf b <= 50 Then
            ot = 10
        ElseIf b <= 200 Then
            ot = 10
        ElseIf b <= 1000 Then
            ot = 10
        End If

        For w = 0 To ot
            If b <= 3 Then
                b = Math.Round(b - 0.01, 2)
            ElseIf b <= 4 Then
                b = Math.Round(b - 0.05, 2)
            ElseIf b <= 10 Then
                b = Math.Round(b - 0.1, 2)
            ElseIf b <= 20 Then
                b = Math.Round(b - 0.5, 2)
            ElseIf b <= 50 Then
                b = Math.Round(b - 1, 2)
            ElseIf b <= 200 Then
                b = Math.Round(b - 2, 2)
            ElseIf b <= 1000 Then
                b = Math.Round(b - 5, 2)
            End If
        Next
        ' Same 1.01 floor as decreaseticks.
        If b < 1.01 Then
            b = 1.01
        End If

        Return b
    End Function

    ''' <summary>
    ''' Returns the minimum back stake for the currency index in profilesettings1.currency, covering
    ''' indices 0 to 10. Any other index gives 999999, which no stake reaches, so placesinglebet
    ''' never takes the truebsp back route for it.
    ''' </summary>
    Function getminbackthreshold(ByVal pcurrency As Integer) As Integer

        Dim minthreshold As Integer = 999999
        If pcurrency = 0 Then
            minthreshold = 1

        ElseIf pcurrency = 1 Then
            minthreshold = 1
        ElseIf pcurrency = 2 Then
            minthreshold = 1
        ElseIf pcurrency = 3 Then
            minthreshold = 10
        ElseIf pcurrency = 4 Then
            minthreshold = 5
        ElseIf pcurrency = 5 Then
            minthreshold = 2
        ElseIf pcurrency = 6 Then
            minthreshold = 15
        ElseIf pcurrency = 7 Then
            minthreshold = 10
        ElseIf pcurrency = 8 Then
            minthreshold = 30
        ElseIf pcurrency = 9 Then
            minthreshold = 2
        ElseIf pcurrency = 10 Then
            minthreshold = 5
        End If

        Return minthreshold

    End Function

    ''' <summary>
    ''' Same lookup for the minimum lay liability, that is stake times (odds minus 1), checked
    ''' before placesinglebet sends a lay on the truebsp route. Unknown indices again give 999999.
    ''' </summary>
    Function getminlaythreshold(ByVal pcurrency As Integer) As Integer

        Dim minthreshold As Integer = 999999
        If pcurrency = 0 Then
            minthreshold = 10
        ElseIf pcurrency = 1 Then
            minthreshold = 20
        ElseIf pcurrency = 2 Then
            minthreshold = 20
        ElseIf pcurrency = 3 Then
            minthreshold = 125
        ElseIf pcurrency = 4 Then
            minthreshold = 30
        ElseIf pcurrency = 5 Then
            minthreshold = 30
        ElseIf pcurrency = 6 Then
            minthreshold = 150
        ElseIf pcurrency = 7 Then
            minthreshold = 150
        ElseIf pcurrency = 8 Then
            minthreshold = 150
        ElseIf pcurrency = 9 Then
            minthreshold = 30
        ElseIf pcurrency = 10 Then
            minthreshold = 40
        End If

        Return minthreshold

    End Function

    ''' <summary>
    ''' Sends one bet through grussconnection.ba and returns the reply text, which testbetref then
    ''' judges. It selects the tab, then computes an adjusted limit price: lays go up with addticks
    ''' or addticksbetdaq, backs come down with decreaseticks or decreaseticksbetdaq, depending on
    ''' whichgruss. One of three routes follows: truebsp, with price 0 and last argument 6;
    ''' bsp-flagged, with last argument 2 and special prices; or an ordinary bet. Only the ordinary
    ''' route uses the adjusted price.
    ''' </summary>
    Public Function placesinglebet(rowid As Integer, selection As String, stake As Double, tab As Integer, bsp As Integer, islay As Boolean, actualodds As Double) As String
        Dim answer As String = ""
        ' The tab is set first because rowid is the runner's position in the selection array of
        ' that same tab, as looked up by placebetssystem.
        grussconnection.ba.tabIndex = tab
        Dim side As String = "B"
        Dim odds As Double = 1.01
        If islay = True Then
            side = "L"

        End If

        ' Lays are offered above the current price and backs below it, so the order tolerates some
        ' price movement. Example: a back at 5.00 with whichgruss 0 is sent at 3.70.
        If whichgruss = 0 Then
            If islay = True Then
                odds = addticks(actualodds)
            End If
            If islay = False Then
                odds = decreaseticks(actualodds)
            End If
        Else
            If islay = True Then
                odds = addticksbetdaq(actualodds)
            End If
            If islay = False Then
                odds = decreaseticksbetdaq(actualodds)
            End If
        End If


        ' truebsp route: requires whichgruss 0, a bsp-flagged leg and profilesettings1.truebsp. A
        ' stake under the currency minimum falls through to the bsp=2 route below instead of
        ' returning.
        If whichgruss = 0 And bsp = 2 And profilesettings1.truebsp = True Then
            If side = "B" Then

                If stake >= getminbackthreshold(profilesettings1.currency) Then

                    ' A back on this route goes at price 0 with the plain stake.
                    answer = grussconnection.ba.placebet(rowid, side, 0, stake, True, "", , 6)
                    Return answer
                End If
            Else

                ' For lays the minimum is tested on liability, and the amount sent is that
                ' liability rounded to two decimals. Example: stake 5 at 4.00 gives 15.00, which
                ' passes the threshold of 10 for currency 0.
                If stake * (actualodds - 1) >= getminlaythreshold(profilesettings1.currency) Then
                    Dim stakeadjust As Double = Math.Round((stake * (actualodds - 1)), 2)

                    answer = grussconnection.ba.placebet(rowid, side, 0, stakeadjust, True, "", , 6)
                    Return answer
                End If
            End If

        End If
        ' bsp-flagged route: lays go at the unadjusted actualodds. Backs use 1000 when whichgruss
        ' is 0, or actualodds plus 25 percent through addticksbetdaq2 otherwise.
        If bsp = 2 Then

            If islay = True Then
                answer = grussconnection.ba.placebet(rowid, side, actualodds, stake, True, "", , 2)
                Return answer
            Else
                If whichgruss = 1 Then
                    odds = addticksbetdaq2(actualodds)
                Else
                    odds = 1000
                End If
                answer = grussconnection.ba.placeBet(rowid, side, odds, stake, True, "", , 2)

                Return answer
            End If

        Else
            ' Ordinary route, at the adjusted price from above.
            answer = grussconnection.ba.placeBet(rowid, side, odds, stake, True, "", , 2)
            Return answer
        End If
    End Function

    ''' <summary>
    ''' True when the plan name contains "Lay" (case-sensitive), so each "Lay ..." plan is a lay
    ''' system and names such as "Kelly" or "Fixed" are backs. placebetssystem reads this once per
    ''' call into splay.
    ''' </summary>
    Public Function backorlay(ByVal plan As String) As Boolean
        If plan.Contains("Lay") = True Then


            Return True
        Else


            Return False
        End If
    End Function

    ''' <summary>
    ''' Places one system's bets on the current market from its merged runner dictionary. The order
    ''' is: guard exits, pick the system's placed lists, drop runners already bet, build parallel
    ''' price lists, choose stakes by the multi-runner or single-runner rules, then place each leg.
    ''' Every rejection of the whole set happens before the placement loop, so a rejected set places
    ''' no legs. After updatenextstakes the local stake is reloaded from the global
    ''' systemNnextstake, so the stake reflects the price actually chosen.
    ''' </summary>
    Public Sub placebetssystem(ByVal settings As stakingvar, ByVal systemnextstake As Double, ByVal suitable As Dictionary(Of String, String), ByVal system As Integer, ByVal systemname As String)


        ' A zero stake means there is nothing to bet for this system.
        If systemnextstake = 0 Then
            Exit Sub
        End If

        ' Bets go on only once the seconds left have fallen to the system's betplacement setting.
        ' For example, with betplacement 60 a call at 90 seconds returns and one at 45 proceeds.
        If secondstilloff > settings.betplacement Then
            Exit Sub
        End If

        If suitable.Count = 0 Then

            Exit Sub
        End If
        ' sp1 and sp1b are about to point at this system's shared module lists, not copies, so the
        ' Add calls after an accepted bet update the record that later calls check.
        Dim sp1 As New ArrayList
        Dim sp1b As New ArrayList
        ' splay decides throughout whether lay or back prices are read and which stake helpers are
        ' used.
        Dim splay As Boolean = backorlay(settings.selectedplan)
        Dim multichecksingle As Boolean = False


        ' Set only for "Coup Master"; it is compared with the place and extra prices in the
        ' override further down.
        Dim optimumodds As Double = 0



        Dim numberofbets As Integer = 0
        If system = 1 Then
            sp1 = selectionsplaced1
            sp1b = selectionsplaced1b


            If settings.selectedplan = "Coup Master" Then
                optimumodds = coupodds1
            End If

        ElseIf system = 2 Then


            sp1 = selectionsplaced2
            sp1b = selectionsplaced2b

            If settings.selectedplan = "Coup Master" Then
                optimumodds = coupodds2
            End If
        ElseIf system = 3 Then


            sp1 = selectionsplaced3
            sp1b = selectionsplaced3b

            If settings.selectedplan = "Coup Master" Then
                optimumodds = coupodds3
            End If
        ElseIf system = 4 Then


            sp1 = selectionsplaced4
            sp1b = selectionsplaced4b

            If settings.selectedplan = "Coup Master" Then
                optimumodds = coupodds4
            End If
        ElseIf system = 5 Then


            sp1 = selectionsplaced5
            sp1b = selectionsplaced5b

            If settings.selectedplan = "Coup Master" Then
                optimumodds = coupodds5
            End If
        ElseIf system = 6 Then


            sp1 = selectionsplaced6
            sp1b = selectionsplaced6b

            If settings.selectedplan = "Coup Master" Then
                optimumodds = coupodds6
            End If
        ElseIf system = 7 Then


            sp1 = selectionsplaced7
            sp1b = selectionsplaced7b

            If settings.selectedplan = "Coup Master" Then
                optimumodds = coupodds7
            End If

        ElseIf system = 8 Then


            sp1 = selectionsplaced8
            sp1b = selectionsplaced8b

            If settings.selectedplan = "Coup Master" Then
                optimumodds = coupodds8
            End If
        End If

        ' Runners already bet on either list are removed from the dictionary, which is the
        ' caller's own object, so they are not offered again. Removing them first also makes
        ' suitable.Count, later passed to checkodds, the count of runners not yet bet.
        Dim we As Integer = 0
        For we = 0 To sp1.Count - 1
            If suitable.Keys.Contains(sp1(we)) Then
                suitable.Remove(sp1(we))
            End If
        Next
        For we = 0 To sp1b.Count - 1
            If suitable.Keys.Contains(sp1b(we)) Then
                suitable.Remove(sp1b(we))
            End If
        Next

        ' A test stake, when enabled, replaces the plan stake; the same choice is repeated after
        ' each staking update below.
        Dim stake As Double = 0
        If settings.useteststake = True Then
            stake = settings.teststake
        Else
            stake = systemnextstake
        End If
        Dim betsplaced As New ArrayList
        Dim selections As New ArrayList
        Dim backodds As New ArrayList
        Dim betsplacedodds As New ArrayList
        Dim backodds2 As New ArrayList
        Dim backodds3 As New ArrayList
        Dim layodds As New ArrayList
        Dim betsplacedlayodds As New ArrayList
        Dim layodds2 As New ArrayList
        Dim layodds3 As New ArrayList
        Dim markettab As New ArrayList
        Dim winplace As New ArrayList
        Dim tsmbatch As New ArrayList
        ' One timestamp is shared by every leg of this call and becomes its batch id. It is later
        ' tagged with #DP, #DS, #SBP or #SBE, or numbered, so the recorded legs can be grouped.
        Dim t As String = getunixtimestamp()

        ' Walks the market's runner array in its own order, so every list built here is parallel.
        ' Index i in selections, backodds, layodds, markettab, winplace and the rest describes the
        ' same runner. Each leg starts as a WIN bet on tab1 with stake 0 until a rule assigns a
        ' stake.
        For yui As Integer = 0 To selectarray.Count - 1
            If suitable.Keys.Contains(selectarray(yui)) Then
                selections.Add(selectarray(yui))
                ' betsplacedodds starts as the win back price and is overwritten with the price of
                ' whichever market and side is finally chosen.
                betsplacedodds.Add(backoddsarray(yui))
                backodds.Add(backoddsarray(yui))
                backodds2.Add(backoddsarray2(yui))
                backodds3.Add(backoddsarray3(yui))

                layodds.Add(layoddsarray(yui))
                betsplacedlayodds.Add(layoddsarray(yui))
                layodds2.Add(layoddsarray2(yui))
                layodds3.Add(layoddsarray3(yui))
                betsplaced.Add(0)
                markettab.Add(tab1)
                winplace.Add("WIN")
                tsmbatch.Add(t)
            End If
        Next

        Dim dutchprofit As Double = 0

        ' No runner of the market matched the dictionary.
        If selections.Count = 0 Then

            Exit Sub
        ElseIf selections.Count > 1 Then

            'multiple selections

            Dim singleselection As String = ""
            Dim multibettodo As Boolean = False

            ' Sets of several runners are bet only when the system allows multi bets.
            If settings.multibetscheck = False Then

                Exit Sub
            End If

            Dim dutchodds As Double = 0

            Try


                ' numbers and names are sorted copies, used only to rank each runner by win price;
                ' the original lists keep market order.
                Dim numbers(backodds.Count - 1) As Double

                Dim names(selections.Count - 1) As String

                betsplacedodds.CopyTo(numbers, 0)
                selections.CopyTo(names, 0)


                Dim hj As Integer = 0
                ' A zero price is ranked as 1000 so unpriced runners sort last.
                For hj = 0 To numbers.Count - 1
                    If numbers(hj) = "0" Then
                        numbers(hj) = "1000"
                    End If
                Next

                ' Sorts names along with numbers, ascending by price, so position 0 holds the
                ' shortest-priced runner.
                Array.Sort(numbers, names)

                Dim i As Integer = 0
                For i = 0 To selections.Count - 1

                    Dim counter As Integer = 0

                    ' index is the runner's price rank. Ranks 0 to 3 each have their own market
                    ' check, and rank 4 and beyond share checkwhichmarketdutch5. Example: win
                    ' prices 6.0, 2.5 and 4.0 in market order give ranks 2, 0 and 1.
                    Dim index As Integer = Array.IndexOf(names, selections(i))
                    If index = -1 Then
                        Exit Sub
                    End If

                    If index = 0 Then
                        ' The check returns 1, 2 or 3 to bet this runner on the win, place or
                        ' extra market; any other value rejects the whole multi-bet. Choosing
                        ' place or extra sets multibettodo, which some plans use below to refuse
                        ' the set.
                        counter = checkwhichmarketdutch1(selections(i), backodds(i), backodds2(i), backodds3(i), 0, settings)
                        If counter = 1 Then

                            markettab(i) = tab1
                            winplace(i) = "WIN"
                            If splay = False Then
                                betsplacedodds(i) = backodds(i)
                            Else

                                ' Lays use the lay price of the chosen market; for the win market
                                ' that is the copy kept in betsplacedlayodds.
                                betsplacedodds(i) = betsplacedlayodds(i)
                            End If

                        ElseIf counter = 2 Then
                            markettab(i) = tab2
                            winplace(i) = "PLACE"
                            If splay = False Then
                                betsplacedodds(i) = backodds2(i)
                            Else
                                betsplacedodds(i) = layodds2(i)
                            End If
                            multibettodo = True
                        ElseIf counter = 3 Then
                            markettab(i) = tab3
                            winplace(i) = "EXTRA"
                            If splay = False Then
                                betsplacedodds(i) = backodds3(i)
                            Else
                                betsplacedodds(i) = layodds3(i)
                            End If
                            multibettodo = True
                        Else
                            Exit Sub
                        End If
                    End If

                    ' Same handling as rank 0, with the check for the second-shortest runner.
                    If index = 1 Then
                        counter = checkwhichmarketdutch2(selections(i), backodds(i), backodds2(i), backodds3(i), 0, settings)
                        If counter = 1 Then

                            markettab(i) = tab1
                            winplace(i) = "WIN"
                            If splay = False Then
                                betsplacedodds(i) = backodds(i)
                            Else
                                betsplacedodds(i) = betsplacedlayodds(i)
                            End If

                        ElseIf counter = 2 Then
                            markettab(i) = tab2
                            winplace(i) = "PLACE"
                            If splay = False Then
                                betsplacedodds(i) = backodds2(i)
                            Else
                                betsplacedodds(i) = layodds2(i)
                            End If
                            multibettodo = True
                        ElseIf counter = 3 Then
                            markettab(i) = tab3
                            winplace(i) = "EXTRA"
                            If splay = False Then
                                betsplacedodds(i) = backodds3(i)
                            Else
                                betsplacedodds(i) = layodds3(i)
                            End If
                            multibettodo = True
                        Else
                            Exit Sub
                        End If
                    End If

                    If index = 2 Then
                        counter = checkwhichmarketdutch3(selections(i), backodds(i), backodds2(i), backodds3(i), 0, settings)
                        If counter = 1 Then

                            markettab(i) = tab1
                            winplace(i) = "WIN"
                            If splay = False Then
                                betsplacedodds(i) = backodds(i)
                            Else
                                betsplacedodds(i) = betsplacedlayodds(i)
                            End If

                        ElseIf counter = 2 Then
                            markettab(i) = tab2
                            winplace(i) = "PLACE"
                            If splay = False Then
                                betsplacedodds(i) = backodds2(i)
                            Else
                                betsplacedodds(i) = layodds2(i)
                            End If
                            multibettodo = True
                        ElseIf counter = 3 Then
                            markettab(i) = tab3
                            winplace(i) = "EXTRA"
                            If splay = False Then
                                betsplacedodds(i) = backodds3(i)
                            Else
                                betsplacedodds(i) = layodds3(i)
                            End If
                            multibettodo = True
                        Else
                            Exit Sub
                        End If
                    End If
                    If index = 3 Then
                        counter = checkwhichmarketdutch4(selections(i), backodds(i), backodds2(i), backodds3(i), 0, settings)
                        If counter = 1 Then

                            markettab(i) = tab1
                            winplace(i) = "WIN"
                            If splay = False Then
                                betsplacedodds(i) = backodds(i)
                            Else
                                betsplacedodds(i) = betsplacedlayodds(i)
                            End If

                        ElseIf counter = 2 Then
                            markettab(i) = tab2
                            winplace(i) = "PLACE"
                            If splay = False Then
                                betsplacedodds(i) = backodds2(i)
                            Else
                                betsplacedodds(i) = layodds2(i)
                            End If
                            multibettodo = True
                        ElseIf counter = 3 Then
                            markettab(i) = tab3
                            winplace(i) = "EXTRA"
                            If splay = False Then
                                betsplacedodds(i) = backodds3(i)
                            Else
                                betsplacedodds(i) = layodds3(i)
                            End If
                            multibettodo = True
                        Else
                            Exit Sub
                        End If
                    End If
                    ' Every runner ranked fifth or lower shares this check.
                    If index >= 4 Then
                        counter = checkwhichmarketdutch5(selections(i), backodds(i), backodds2(i), backodds3(i), 0, settings)
                        If counter = 1 Then

                            markettab(i) = tab1
                            winplace(i) = "WIN"
                            If splay = False Then
                                betsplacedodds(i) = backodds(i)
                            Else
                                betsplacedodds(i) = betsplacedlayodds(i)
                            End If

                        ElseIf counter = 2 Then
                            markettab(i) = tab2
                            winplace(i) = "PLACE"
                            If splay = False Then
                                betsplacedodds(i) = backodds2(i)
                            Else
                                betsplacedodds(i) = layodds2(i)
                            End If
                            multibettodo = True

                        ElseIf counter = 3 Then
                            markettab(i) = tab3
                            winplace(i) = "EXTRA"
                            If splay = False Then
                                betsplacedodds(i) = backodds3(i)
                            Else
                                betsplacedodds(i) = layodds3(i)
                            End If
                            multibettodo = True

                        Else
                            Exit Sub
                        End If
                    End If

                Next

                ' Combined price of the chosen prices: 1 divided by the sum of their reciprocals.
                ' Any exception in the ranking above, such as a value that fails conversion, sets
                ' it to 0.
                dutchodds = calculatecombined(betsplacedodds)
            Catch
                dutchodds = 0
            End Try

            ' checkodds tests the win prices and the combined price against the system's
            ' multi-runner filters. It returns the combined price, or 0 if any filter rejects;
            ' lays test their win lay prices.
            If splay = False Then
                dutchprofit = checkodds(backodds, system, dutchodds, suitable.Count)
            Else
                dutchprofit = checkodds(betsplacedlayodds, system, dutchodds, suitable.Count)
            End If


            ' A nonzero result means the set passed, and multidutch picks the mode: 0 dutch, 1
            ' split, 2 treat each as single. A zero result falls through to the single-selection
            ' fallback below.
            If dutchprofit <> 0 Then

                ' Dutch mode: the listed lay plans refuse it, and the listed staking plans refuse
                ' it when any runner was moved off the win market.
                If settings.multidutch = 0 Then

                    If settings.selectedplan = "Lay Liability" Or settings.selectedplan = "Lay Mixed" Or settings.selectedplan = "Lay Maria" Or settings.selectedplan = "Lay Kelly" Or settings.selectedplan = "Lay % Rec Liab" Then
                        Exit Sub
                    End If

                    If settings.selectedplan = "Secure" Or settings.selectedplan = "Fixed" Or settings.selectedplan = "Kelly" Or settings.selectedplan = "Bookies Bank V2" Or settings.selectedplan = "Recovery Type 3" Or settings.selectedplan = "SAW" Then
                        If multibettodo = True Then
                            Exit Sub
                        End If
                    End If

                    ' For these plans the next stake is recalculated using the combined price as
                    ' the odds, then the stake is reloaded.
                    If settings.selectedplan = "Secure" Or settings.selectedplan = "Fixed" Or settings.selectedplan = "Kelly" Or settings.selectedplan = "Bookies Bank V2" Or settings.selectedplan = "Recovery Type 3" Or settings.selectedplan = "SAW" Then
                        If system = 1 Then
                            updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, dutchprofit)
                            systemnextstake = system1nextstake
                        ElseIf system = 2 Then
                            updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, dutchprofit)
                            systemnextstake = system2nextstake
                        ElseIf system = 3 Then
                            updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, dutchprofit)
                            systemnextstake = system3nextstake
                        ElseIf system = 4 Then
                            updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, dutchprofit)
                            systemnextstake = system4nextstake
                        ElseIf system = 5 Then
                            updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, dutchprofit)
                            systemnextstake = system5nextstake
                        ElseIf system = 6 Then
                            updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, dutchprofit)
                            systemnextstake = system6nextstake
                        ElseIf system = 7 Then
                            updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, dutchprofit)
                            systemnextstake = system7nextstake
                        ElseIf system = 8 Then
                            updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, dutchprofit)
                            systemnextstake = system8nextstake
                        End If

                        ' useteststake overrides whatever updatenextstakes produced.
                        If settings.useteststake = True Then
                            stake = settings.teststake
                        Else
                            stake = systemnextstake
                        End If
                    End If

                    ' Backs are dutched so each leg returns about the same amount; lays are split
                    ' evenly. calculatedutchstakes returns Nothing when the combined price is
                    ' under 1.05, which ends the call at the Nothing check below.
                    If splay = False Then
                        betsplaced = calculatedutchstakes(betsplacedodds, stake)
                    Else
                        betsplaced = calculatesplitstakeslay(betsplacedodds, stake)
                    End If
                    ' #DP also makes every leg of this set skip BSP in the placement loop.
                    tsmbatch = appendtobatch(tsmbatch, "#DP")

                ElseIf settings.multidutch = 1 Then

                    ' Split mode refuses every listed plan except "Lay Liability". That plan still
                    ' refuses when a runner was moved off the win market; otherwise it
                    ' recalculates its stake from the combined price.
                    If settings.selectedplan = "Secure" Or settings.selectedplan = "Fixed" Or settings.selectedplan = "Kelly" Or settings.selectedplan = "Bookies Bank V2" Or settings.selectedplan = "Recovery Type 3" Or settings.selectedplan = "SAW" Or settings.selectedplan = "Lay Mixed" Or settings.selectedplan = "Lay Kelly" Or settings.selectedplan = "Lay % Rec Liab" Then
                        Exit Sub
                    End If

                    If settings.selectedplan = "Lay Maria" Then
                        Exit Sub
                    End If

                    If settings.selectedplan = "Lay Liability" Or settings.selectedplan = "Lay Mixed" Or settings.selectedplan = "Lay Maria" Or settings.selectedplan = "Lay Kelly" Or settings.selectedplan = "Lay % Rec Liab" Then
                        If multibettodo = True Then
                            Exit Sub
                        End If
                    End If

                    If settings.selectedplan = "Lay Liability" Or settings.selectedplan = "Lay Mixed" Or settings.selectedplan = "Lay Maria" Or settings.selectedplan = "Lay Kelly" Or settings.selectedplan = "Lay % Rec Liab" Then
                        If system = 1 Then
                            updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, dutchprofit)
                            systemnextstake = system1nextstake
                        ElseIf system = 2 Then
                            updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, dutchprofit)
                            systemnextstake = system2nextstake
                        ElseIf system = 3 Then
                            updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, dutchprofit)
                            systemnextstake = system3nextstake
                        ElseIf system = 4 Then
                            updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, dutchprofit)
                            systemnextstake = system4nextstake
                        ElseIf system = 5 Then
                            updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, dutchprofit)
                            systemnextstake = system5nextstake
                        ElseIf system = 6 Then
                            updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, dutchprofit)
                            systemnextstake = system6nextstake
                        ElseIf system = 7 Then
                            updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, dutchprofit)
                            systemnextstake = system7nextstake
                        ElseIf system = 8 Then
                            updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, dutchprofit)
                            systemnextstake = system8nextstake
                        End If

                        If settings.useteststake = True Then
                            stake = settings.teststake
                        Else
                            stake = systemnextstake
                        End If
                    End If

                    ' In split mode backs share the stake evenly and lays are dutched by price
                    ' through calculatedutchstakeslay, which has no 1.05 cut-off. Example: a back
                    ' stake of 10 on two runners gives 5.00 each.
                    If splay = False Then
                        betsplaced = calculatesplitstakes(betsplacedodds, stake)
                    Else
                        betsplaced = calculatedutchstakeslay(betsplacedodds, stake)
                    End If
                    tsmbatch = appendtobatch(tsmbatch, "#DS")

                ElseIf settings.multidutch = 2 Then

                    ' Treat-as-single refuses all listed plans. Each runner then gets the full
                    ' stake on its own, and each batch id gets its position appended so the legs
                    ' are recorded separately.
                    If settings.selectedplan = "Secure" Or settings.selectedplan = "Fixed" Or settings.selectedplan = "Kelly" Or settings.selectedplan = "Bookies Bank V2" Or settings.selectedplan = "Recovery Type 3" Or settings.selectedplan = "SAW" Or settings.selectedplan = "Lay Liability" Or settings.selectedplan = "Lay Mixed" Or settings.selectedplan = "Lay Maria" Or settings.selectedplan = "Lay Kelly" Or settings.selectedplan = "Lay % Rec Liab" Then
                        Exit Sub
                    End If

                    betsplaced = calculatetreatassingle(betsplaced, stake)
                    tsmbatch = calculatebatchnumbers(tsmbatch)
                End If

            Else

                ' The multi-runner filters rejected the set: either give up or, when multinobet is
                ' off, bet one runner from it as a single.
                If settings.multinobet = True Then


                    Exit Sub
                End If


                ' multidosingleoptions 0 picks the runner with the lowest win price; any other
                ' value picks the highest.
                singleselection = getchosenselection(settings.multidosingleoptions, selections, backodds)


                Dim bo As Double = 0
                Dim bo2 As Double = 0
                Dim bo3 As Double = 0
                Dim bo4 As Double = 0
                Dim bo5 As Double = 0
                Dim bo6 As Double = 0

                ' Copies the chosen runner's prices. Entries are compared as text because
                ' ArrayList items are Objects.
                For i As Integer = 0 To selections.Count - 1

                    If selections(i).ToString = singleselection Then
                        bo = backodds(i)
                        bo2 = backodds2(i)
                        bo3 = backodds3(i)
                        bo4 = betsplacedlayodds(i)
                        bo5 = layodds2(i)
                        bo6 = layodds3(i)
                    End If

                Next

                ' The lists are cut down to the chosen runner so the single-bet logic below can
                ' read index 0. tsmbatch keeps its entries, which all hold the shared timestamp.
                selections.Clear()
                betsplacedodds.Clear()
                backodds2.Clear()
                backodds3.Clear()
                layodds.Clear()
                layodds2.Clear()
                layodds3.Clear()
                betsplaced.Clear()
                markettab.Clear()
                winplace.Clear()
                selections.Add(singleselection)
                betsplacedodds.Add(bo)
                backodds2.Add(bo2)
                backodds3.Add(bo3)
                layodds.Add(bo4)
                layodds2.Add(bo5)
                layodds3.Add(bo6)

                betsplaced.Add(0)
                markettab.Add(tab1)
                winplace.Add("WIN")

                ' Makes the single path use checkwhichmarket2 instead of checkwhichmarket.
                multichecksingle = True
            End If

        ElseIf selections.Count = 1 Then

            ' Single-runner sets are bet only when the system allows single bets.
            If settings.singlebetcheck = False Then


                Exit Sub
            End If

        End If

        ' Single-runner path, reached for one runner or for a multi set reduced to one. lq is a
        ' market code whose last digit picks the bet: 0 none, 1 win, 2 place, 3 extra, 4 split win
        ' and place, 5 split win and extra. Tens digits 0, 1 and 2 are handled alike here.
        If dutchprofit = 0 Then

            Dim lq As Integer
            If multichecksingle = True Then
                lq = whichmarkets.checkwhichmarket2(selections(0), betsplacedodds(0), backodds2(0), backodds3(0), 0, settings)
            Else
                lq = whichmarkets.checkwhichmarket(selections(0), betsplacedodds(0), backodds2(0), backodds3(0), 0, settings)
            End If

            ' lq2 is the price of the single market chosen, on this side; split codes leave it at
            ' 0.
            Dim lq2 As Double = 0
            If lq = 0 Or lq = 10 Or lq = 20 Then
                Exit Sub
            ElseIf lq = 1 Or lq = 11 Or lq = 21 Then 'win
                If splay = False Then
                    lq2 = betsplacedodds(0)
                Else
                    lq2 = layodds(0)
                End If

            ElseIf lq = 2 Or lq = 12 Or lq = 22 Then 'place
                If splay = False Then
                    lq2 = backodds2(0)
                Else
                    lq2 = layodds2(0)
                End If
            ElseIf lq = 3 Or lq = 13 Or lq = 23 Then 'extra

                If splay = False Then
                    lq2 = backodds3(0)
                Else
                    lq2 = layodds3(0)
                End If

            Else
                lq2 = 0
            End If

            ' The Coup Master override switches to extra when optimumodds is below the extra back
            ' price, or else to place when it is below the place price. For example, optimumodds
            ' 3.0 with place 2.5 and extra 3.4 gives extra. lq2 keeps the price picked before.
            If settings.override1 = True Then
                If settings.selectedplan = "Coup Master" Then

                    If optimumodds < CDbl(backodds3(0)) Then
                        lq = 3
                    ElseIf optimumodds < CDbl(backodds2(0)) Then
                        lq = 2
                    End If
                End If
            End If


            Dim top As Boolean = False
            ' The staking plans listed here size the stake from one price, so a zero lq2, which
            ' includes every split code, ends the call. Otherwise the plan's next stake is
            ' recalculated from lq2, and top records that this happened.
            If settings.selectedplan = "Secure" Or settings.selectedplan = "Fixed" Or settings.selectedplan = "Kelly" Or settings.selectedplan = "Bookies Bank V2" Or settings.selectedplan = "Recovery Type 3" Or settings.selectedplan = "SAW" Or settings.selectedplan = "Lay Liability" Or settings.selectedplan = "Lay Mixed" Or settings.selectedplan = "Lay Maria" Or settings.selectedplan = "Lay Kelly" Or settings.selectedplan = "Lay % Rec Liab" Then

                If lq2 <= 0 Then
                    Exit Sub
                End If
                If system = 1 Then
                    updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, lq2)
                    systemnextstake = system1nextstake
                    top = True
                ElseIf system = 2 Then
                    updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, lq2)
                    systemnextstake = system2nextstake
                    top = True
                ElseIf system = 3 Then
                    updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, lq2)
                    systemnextstake = system3nextstake
                    top = True
                ElseIf system = 4 Then
                    updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, lq2)
                    systemnextstake = system4nextstake
                    top = True
                ElseIf system = 5 Then
                    updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, lq2)
                    systemnextstake = system5nextstake
                    top = True
                ElseIf system = 6 Then
                    updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, lq2)
                    systemnextstake = system6nextstake
                    top = True
                ElseIf system = 7 Then
                    updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, lq2)
                    systemnextstake = system7nextstake
                    top = True
                ElseIf system = 8 Then
                    updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, lq2)
                    systemnextstake = system8nextstake
                    top = True
                End If


                If settings.useteststake = True Then
                    stake = settings.teststake
                Else
                    stake = systemnextstake
                End If

            End If

            If lq = 0 Or lq = 10 Or lq = 20 Then
                Exit Sub
            End If

            ' Lays start from the win lay price; the place and extra branches replace it.
            If splay = True Then
                betsplacedodds(0) = layodds(0)
            End If
            ' Single win, place or extra: the whole stake, rounded to two decimals, goes on one
            ' leg.
            If lq = 1 Or lq = 11 Or lq = 21 Then 'win
                betsplaced(0) = Math.Round(stake, 2)
                markettab(0) = tab1
                winplace(0) = "WIN"
                If splay = False Then
                Else
                    betsplacedodds(0) = layodds(0)
                End If
            ElseIf lq = 2 Or lq = 12 Or lq = 22 Then 'place
                betsplaced(0) = Math.Round(stake, 2)
                markettab(0) = tab2
                winplace(0) = "PLACE"
                If splay = False Then
                    betsplacedodds(0) = backodds2(0)
                Else
                    betsplacedodds(0) = layodds2(0)
                End If
            ElseIf lq = 3 Or lq = 13 Or lq = 23 Then 'extra
                betsplaced(0) = Math.Round(stake, 2)
                markettab(0) = tab3
                winplace(0) = "EXTRA"
                If splay = False Then
                    betsplacedodds(0) = backodds3(0)
                Else
                    betsplacedodds(0) = layodds3(0)
                End If
            ElseIf lq = 4 Then
                ' Split win and place, refused if a staking plan already set the stake or the
                ' place price is 0. The win leg takes criteria5split percent and an added place
                ' leg takes the rest; stake 10 with 60 gives 6.00 win and 4.00 place. The new leg
                ' is appended to every parallel list so the counts still match for the check
                ' below, and #SBP tags the batch.
                If top = True Then
                    Exit Sub
                End If
                If CDbl(backodds2(0)) = 0 Then
                    Exit Sub
                End If
                betsplaced(0) = Math.Round(stake * (settings.criteria5split / 100), 2)
                markettab(0) = tab1
                winplace(0) = "WIN"
                selections.Add(selections(0))
                If splay = False Then
                    betsplacedodds.Add(backodds2(0))
                Else
                    betsplacedodds.Add(layodds2(0))
                End If
                betsplaced.Add(Math.Round(stake * (1 - settings.criteria5split / 100), 2))
                markettab.Add(tab2)
                winplace.Add("PLACE")
                tsmbatch.Add(t)
                tsmbatch = appendtobatch(tsmbatch, "#SBP")
            ElseIf lq = 5 Then
                ' Split win and extra, done the same way with criteria11split, the extra market
                ' and the #SBE tag.
                If top = True Then
                    Exit Sub
                End If
                If CDbl(backodds3(0)) = 0 Then
                    Exit Sub
                End If
                betsplaced(0) = Math.Round(stake * (settings.criteria11split / 100), 2)
                markettab(0) = tab1
                winplace(0) = "WIN"
                selections.Add(selections(0))
                If splay = False Then
                    betsplacedodds.Add(backodds3(0))
                Else
                    betsplacedodds.Add(layodds3(0))
                End If
                betsplaced.Add(Math.Round(stake * (1 - settings.criteria11split / 100), 2))
                markettab.Add(tab3)
                winplace.Add("EXTRA")
                tsmbatch.Add(t)
                tsmbatch = appendtobatch(tsmbatch, "#SBE")
            ElseIf lq = 14 Then
                ' Codes 14 and 24 behave as 4, and 15 and 25 behave as 5.
                If top = True Then
                    Exit Sub
                End If
                If CDbl(backodds2(0)) = 0 Then
                    Exit Sub
                End If
                betsplaced(0) = Math.Round(stake * (settings.criteria5split / 100), 2)
                markettab(0) = tab1
                winplace(0) = "WIN"
                selections.Add(selections(0))
                If splay = False Then
                    betsplacedodds.Add(backodds2(0))
                Else
                    betsplacedodds.Add(layodds2(0))
                End If
                betsplaced.Add(Math.Round(stake * (1 - settings.criteria5split / 100), 2))
                markettab.Add(tab2)
                winplace.Add("PLACE")
                tsmbatch.Add(t)
                tsmbatch = appendtobatch(tsmbatch, "#SBP")
            ElseIf lq = 15 Then
                If top = True Then
                    Exit Sub
                End If
                If CDbl(backodds3(0)) = 0 Then
                    Exit Sub
                End If
                betsplaced(0) = Math.Round(stake * (settings.criteria11split / 100), 2)
                markettab(0) = tab1
                winplace(0) = "WIN"
                selections.Add(selections(0))
                If splay = False Then
                    betsplacedodds.Add(backodds3(0))
                Else
                    betsplacedodds.Add(layodds3(0))
                End If
                betsplaced.Add(Math.Round(stake * (1 - settings.criteria11split / 100), 2))
                markettab.Add(tab3)
                winplace.Add("EXTRA")
                tsmbatch.Add(t)
                tsmbatch = appendtobatch(tsmbatch, "#SBE")
            ElseIf lq = 24 Then
                If top = True Then
                    Exit Sub
                End If
                If CDbl(backodds2(0)) = 0 Then
                    Exit Sub
                End If
                betsplaced(0) = Math.Round(stake * (settings.criteria5split / 100), 2)
                markettab(0) = tab1
                winplace(0) = "WIN"
                selections.Add(selections(0))
                If splay = False Then
                    betsplacedodds.Add(backodds2(0))
                Else
                    betsplacedodds.Add(layodds2(0))
                End If
                betsplaced.Add(Math.Round(stake * (1 - settings.criteria5split / 100), 2))
                markettab.Add(tab2)
                winplace.Add("PLACE")
                tsmbatch.Add(t)
                tsmbatch = appendtobatch(tsmbatch, "#SBP")
            ElseIf lq = 25 Then
                If top = True Then
                    Exit Sub
                End If
                If CDbl(backodds3(0)) = 0 Then
                    Exit Sub
                End If
                betsplaced(0) = Math.Round(stake * (settings.criteria11split / 100), 2)
                markettab(0) = tab1
                winplace(0) = "WIN"
                selections.Add(selections(0))
                If splay = False Then
                    betsplacedodds.Add(backodds3(0))
                Else
                    betsplacedodds.Add(layodds3(0))
                End If
                betsplaced.Add(Math.Round(stake * (1 - settings.criteria11split / 100), 2))
                markettab.Add(tab3)
                winplace.Add("EXTRA")
                tsmbatch.Add(t)
                tsmbatch = appendtobatch(tsmbatch, "#SBE")
            End If

        End If


        ' Nothing comes back from calculatedutchstakes when the dutch price is under 1.05.
        If betsplaced Is Nothing Then

            Exit Sub
        End If

        ' Stakes and runners must pair one to one before anything is placed.
        If betsplaced.Count <> selections.Count Then


            Exit Sub
        End If

        ' Places each leg in turn. Every skip uses Continue For, so one unusable leg does not stop
        ' the others.
        For we = 0 To selections.Count - 1



            ' A zero stake marks a leg that no rule chose.
            If CDbl(betsplaced(we)) = 0 Then

                Continue For
            Else


                ' Finds the runner's row in the array for its market tab. A runner missing from
                ' that array gives -1 and is skipped.
                Dim lookuprow As Integer = 1000
                If CInt(markettab(we)) = tab1 Then

                    lookuprow = Array.IndexOf(selectarray, selections(we))
                ElseIf CInt(markettab(we)) = tab2 Then

                    lookuprow = Array.IndexOf(selectarray2, selections(we))
                ElseIf CInt(markettab(we)) = tab3 Then

                    lookuprow = Array.IndexOf(selectarray3, selections(we))
                End If

                If lookuprow = -1 Then
                    Continue For
                End If
                ' A runner already bet for this system on the same kind of market is skipped,
                ' which stops a repeat call from doubling the bet. Place and extra share sp1b.
                If winplace(we).ToString = "WIN" Then

                    If sp1.IndexOf(selections(we)) = -1 Then
                    Else
                        Continue For
                    End If
                Else

                    If sp1b.IndexOf(selections(we)) = -1 Then
                    Else
                        Continue For
                    End If

                End If
                ' 0 means an ordinary bet; placesinglebet treats only 2 specially.
                Dim bsp As Integer = 0


                ' Dutched sets (#DP) are never sent as BSP. Otherwise a leg gets bsp = 2 when its
                ' market's isbsp, isbsp2 or isbsp3 is "Y" and the system has bsp on; both
                ' whichgruss values follow the same rule.
                If tsmbatch(0).ToString.Contains("#DP") Then
                    'dont bet bsp
                Else
                    If whichgruss = 0 Then


                        If winplace(we).ToString = "WIN" And isbsp = "Y" And settings.bsp = True Then
                            bsp = 2
                        End If
                        If winplace(we).ToString = "PLACE" And isbsp2 = "Y" And settings.bsp = True Then
                            bsp = 2
                        End If
                        If winplace(we).ToString = "EXTRA" And isbsp3 = "Y" And settings.bsp = True Then
                            bsp = 2
                        End If
                    Else
                        If winplace(we).ToString = "WIN" And isbsp = "Y" And settings.bsp = True Then
                            bsp = 2

                        End If
                        If winplace(we).ToString = "PLACE" And isbsp2 = "Y" And settings.bsp = True Then
                            bsp = 2
                        End If
                        If winplace(we).ToString = "EXTRA" And isbsp3 = "Y" And settings.bsp = True Then
                            bsp = 2
                        End If
                    End If
                End If

                If splay Then

                    ' The lay cap works on liability: if stake times (price minus 1) exceeds
                    ' maxstakelay, the stake becomes maxstakelay divided by (price minus 1).
                    ' Example: 20 at 6.0 is a liability of 100; with a cap of 50 the stake becomes
                    ' 10.00.
                    If settings.usemaxstakelay = True Then

                        If (CDbl(betsplaced(we)) * (CDbl(betsplacedodds(we)) - 1)) > settings.maxstakelay Then

                            betsplaced(we) = Math.Round(settings.maxstakelay / (CDbl(betsplacedodds(we)) - 1), 2)

                        End If
                    End If
                Else

                    ' The back cap applies to the stake itself.
                    If settings.usemaxstakeback = True Then

                        If CDbl(betsplaced(we)) > settings.maxstakeback Then

                            betsplaced(we) = Math.Round(settings.maxstakeback, 2)

                        End If
                    End If
                End If


                ' Number of winners for the leg's market, stored with the bet record.
                Dim nooftimestab As Integer = 0
                If winplace(we).ToString = "WIN" Then
                    nooftimestab = noofwinners
                End If
                If winplace(we).ToString = "PLACE" Then
                    nooftimestab = noofwinners2
                End If
                If winplace(we).ToString = "EXTRA" Then
                    nooftimestab = noofwinners3
                End If
                ' betsplacedodds holds the chosen market price; placesinglebet applies the tick
                ' adjustment or the BSP rules itself.
                Dim betplacementreturn As String = placesinglebet(lookuprow, selections(we), betsplaced(we), markettab(we), bsp, splay, betsplacedodds(we))

                Dim betref As Boolean = testbetref(betplacementreturn)
                Dim o2 As String = "BACK"

                If splay = True Then

                    o2 = "LAY"
                End If
                ' Only an accepted reply marks the runner as bet, so a refused leg can be tried
                ' again on a later call.
                If betref = True Then
                    If winplace(we).ToString = "WIN" Then

                        sp1.Add(selections(we))
                    ElseIf winplace(we).ToString = "PLACE" Then

                        sp1b.Add(selections(we))
                    ElseIf winplace(we).ToString = "EXTRA" Then

                        sp1b.Add(selections(we))

                    End If


                    ' Snapshot of the plan and the bsp setting, stored with the record.
                    Dim backlaysnapshot As String = vbCrLf & "Bet Placement Snapshot - SP=" & settings.selectedplan & " - BSP=" & settings.bsp


                    Dim datetimesaver As String

                    ' Local time shifted by the profile's grussgmt hours, then formatted for the
                    ' record.
                    Dim datetime6 As DateTime = DateTime.Now
                    datetime6 = datetime6.AddHours(profilesettings1.grussgmt)
                    datetimesaver = datetime6.ToString("yyyy-MM-dd HH:mm:ss")
                    ' The source system name that combineslave stored for this runner.
                    Dim filtersetuse As String = suitable(selections(we))
                    ' Flag of the system this one defers to, not of the betting system itself.
                    Dim flagtouse As String = getflag(settings.mastersystem)




                    ' Writes the bet record with status "Awaits" and a fresh timestamp, separate
                    ' from the batch id.
                    addrow(datetimesaver, filtersetuse, racedets, tsmmarketid, tsmbatch(we).ToString, betplacementreturn, o2, selections(we), betsplacedodds(we), betsplaced(we), "Awaits", winplace(we), flagtouse, profilesettings1.grussgmt, backlaysnapshot, getunixtimestamp(), whichgruss, settings.mastersystem, nooftimestab)
                    betplaced = True



                Else

                    ' A refused bet is only logged, with its side, runner, price, amount, market
                    ' type and bsp value; the log text varies by whichgruss.
                    If whichgruss = 0 Then
                        savelog(systemname & "-" & systemname & " Bet Placed - Betfair Error = " & betplacementreturn & ". Bet details were - " & o2 & "-" & selections(we).ToString & "@" & betsplacedodds(we).ToString & ". Amount = " & betsplaced(we).ToString & ". Type = " & winplace(we).ToString & ". BSP = " & bsp)
                    Else
                        savelog(systemname & "-" & systemname & " Bet Placed - Betdaq Error = " & betplacementreturn & ". Bet details were - " & o2 & "-" & selections(we).ToString & "@" & betsplacedodds(we).ToString & ". Amount = " & betsplaced(we).ToString & ". Type = " & winplace(we).ToString & ". BSP = " & bsp)
                    End If

                End If
            End If
        Next

        ' Refreshes the main screen's records and processes pending UI messages once the loop
        ' ends, whether or not any leg was accepted.
        mainscreen.updaterec()
        Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Maps a system name to its systemNflag value for the bet record; any other name gives
    ''' 999999999.
    ''' </summary>
    Public Function getflag(ByVal system As String) As Integer
        If system = "System1" Then
            Return system1flag
        ElseIf system = "System2" Then
            Return system2flag
        ElseIf system = "System3" Then
            Return system3flag
        ElseIf system = "System4" Then
            Return system4flag
        ElseIf system = "System5" Then
            Return system5flag
        ElseIf system = "System6" Then
            Return system6flag
        ElseIf system = "System7" Then
            Return system7flag
        ElseIf system = "System8" Then
            Return system8flag
        End If
        Return 999999999
    End Function
    ''' <summary>
    ''' Returns whole seconds since the Unix epoch, computed from DateTime.UtcNow. placebetssystem
    ''' stores it as text for the batch id.
    ''' </summary>
    Public Function getunixtimestamp() As Integer
        Dim sinceintdatetime As New DateTime
        sinceintdatetime = New DateTime(1970, 1, 1)
        Dim daterightnow As DateTime = DateTime.UtcNow
        Dim tspan As TimeSpan = daterightnow - sinceintdatetime

        Dim tstampdouble As Double = tspan.TotalSeconds
        ' CType to Integer rounds to the nearest second, with halves going to even.
        Dim unixtimestmp As Integer = CType(tstampdouble, Integer)


        Return unixtimestmp
    End Function

    ''' <summary>
    ''' Applies a system's multi-runner filters and returns dutchodds2 if all pass, otherwise 0.
    ''' Each filter has its own on switch and a mode: 0 rejects below the value, 1 rejects at or
    ''' above it. The count filters, multicheck100 and multicheck101, test numberofselections. The
    ''' price filters, multicheck1 and multicheck3, test every odds entry. The combined-price
    ''' filters, multicheck2 and multicheck4, test dutchodds2.
    ''' </summary>
    Public Function checkodds(ByVal oddsarray As ArrayList, ByVal system As Integer, ByVal dutchodds2 As Double, ByVal numberofselections As Integer) As Double


        Dim multimin As Integer = 0
        Dim multiminodds As Double = 0
        Dim multiminequal As Integer = 0
        Dim multiminequalodds As Double = 0
        Dim multicheck1 As Boolean = False
        Dim multicheck2 As Boolean = False


        Dim multimin2 As Integer = 0
        Dim multiminodds2 As Double = 0
        Dim multiminequal2 As Integer = 0
        Dim multiminequalodds2 As Double = 0
        Dim multicheck3 As Boolean = False
        Dim multicheck4 As Boolean = False

        Dim multicheck100 As Boolean = False
        Dim multicheck101 As Boolean = False

        Dim multiselection1 As Integer = 0
        Dim multiselection2 As Integer = 0

        ' These defaults apply when system is not 1 to 8; every switch then stays off and the
        ' combined price is returned unchanged.
        Dim multiselection1v As Integer = 2
        Dim multiselection2v As Integer = 2


        If system = 1 Then

            multimin = system1variables.multimin

            multiminodds = system1variables.multiminodds
            multiminequal = system1variables.multiminequal

            multiminequalodds = system1variables.multiminequalodds
            multicheck1 = system1variables.multicheck1
            multicheck2 = system1variables.multicheck2


            multimin2 = system1variables.multimin2

            multiminodds2 = system1variables.multiminodds2
            multiminequal2 = system1variables.multiminequal2

            multiminequalodds2 = system1variables.multiminequalodds2
            multicheck3 = system1variables.multicheck3
            multicheck4 = system1variables.multicheck4

            multicheck100 = system1variables.multicheck100
            multicheck101 = system1variables.multicheck101

            multiselection1 = system1variables.multiselections1
            multiselection2 = system1variables.multiselections2
            multiselection1v = system1variables.multiselections1v
            multiselection2v = system1variables.multiselections2v

        ElseIf system = 2 Then


            multimin = system2variables.multimin
            multiminodds = system2variables.multiminodds
            multiminequal = system2variables.multiminequal
            multiminequalodds = system2variables.multiminequalodds
            multicheck1 = system2variables.multicheck1
            multicheck2 = system2variables.multicheck2


            multimin2 = system2variables.multimin2
            multiminodds2 = system2variables.multiminodds2
            multiminequal2 = system2variables.multiminequal2
            multiminequalodds2 = system2variables.multiminequalodds2
            multicheck3 = system2variables.multicheck3
            multicheck4 = system2variables.multicheck4

            multicheck100 = system2variables.multicheck100
            multicheck101 = system2variables.multicheck101


            multiselection1 = system2variables.multiselections1
            multiselection2 = system2variables.multiselections2


            multiselection1v = system2variables.multiselections1v
            multiselection2v = system2variables.multiselections2v
        ElseIf system = 3 Then

            multimin = system3variables.multimin
            multiminodds = system3variables.multiminodds
            multiminequal = system3variables.multiminequal
            multiminequalodds = system3variables.multiminequalodds
            multicheck1 = system3variables.multicheck1
            multicheck2 = system3variables.multicheck2


            multimin2 = system3variables.multimin2
            multiminodds2 = system3variables.multiminodds2
            multiminequal2 = system3variables.multiminequal2
            multiminequalodds2 = system3variables.multiminequalodds2
            multicheck3 = system3variables.multicheck3
            multicheck4 = system3variables.multicheck4

            multicheck100 = system3variables.multicheck100
            multicheck101 = system3variables.multicheck101
            multiselection1 = system3variables.multiselections1
            multiselection2 = system3variables.multiselections2

            multiselection1v = system3variables.multiselections1v
            multiselection2v = system3variables.multiselections2v
        ElseIf system = 4 Then

            multimin = system4variables.multimin
            multiminodds = system4variables.multiminodds
            multiminequal = system4variables.multiminequal
            multiminequalodds = system4variables.multiminequalodds
            multicheck1 = system4variables.multicheck1
            multicheck2 = system4variables.multicheck2

            multimin2 = system4variables.multimin2
            multiminodds2 = system4variables.multiminodds2
            multiminequal2 = system4variables.multiminequal2
            multiminequalodds2 = system4variables.multiminequalodds2
            multicheck3 = system4variables.multicheck3
            multicheck4 = system4variables.multicheck4

            multicheck100 = system4variables.multicheck100
            multicheck101 = system4variables.multicheck101


            multiselection1 = system4variables.multiselections1
            multiselection2 = system4variables.multiselections2

            multiselection1v = system4variables.multiselections1v
            multiselection2v = system4variables.multiselections2v
        ElseIf system = 5 Then
            multimin = system5variables.multimin
            multiminodds = system5variables.multiminodds
            multiminequal = system5variables.multiminequal
            multiminequalodds = system5variables.multiminequalodds
            multicheck1 = system5variables.multicheck1
            multicheck2 = system5variables.multicheck2


            multimin2 = system5variables.multimin2
            multiminodds2 = system5variables.multiminodds2
            multiminequal2 = system5variables.multiminequal2
            multiminequalodds2 = system5variables.multiminequalodds2
            multicheck3 = system5variables.multicheck3
            multicheck4 = system5variables.multicheck4
            multicheck100 = system5variables.multicheck100
            multicheck101 = system5variables.multicheck101


            multiselection1 = system5variables.multiselections1
            multiselection2 = system5variables.multiselections2


            multiselection1v = system5variables.multiselections1v
            multiselection2v = system5variables.multiselections2v
        ElseIf system = 6 Then
            multimin = system6variables.multimin
            multiminodds = system6variables.multiminodds
            multiminequal = system6variables.multiminequal
            multiminequalodds = system6variables.multiminequalodds
            multicheck1 = system6variables.multicheck1
            multicheck2 = system6variables.multicheck2


            multimin2 = system6variables.multimin2
            multiminodds2 = system6variables.multiminodds2
            multiminequal2 = system6variables.multiminequal2
            multiminequalodds2 = system6variables.multiminequalodds2
            multicheck3 = system6variables.multicheck3
            multicheck4 = system6variables.multicheck4
            multicheck100 = system6variables.multicheck100
            multicheck101 = system6variables.multicheck101

            multiselection1 = system6variables.multiselections1
            multiselection2 = system6variables.multiselections2

            multiselection1v = system6variables.multiselections1v
            multiselection2v = system6variables.multiselections2v
        ElseIf system = 7 Then
            multimin = system7variables.multimin
            multiminodds = system7variables.multiminodds
            multiminequal = system7variables.multiminequal
            multiminequalodds = system7variables.multiminequalodds
            multicheck1 = system7variables.multicheck1
            multicheck2 = system7variables.multicheck2


            multimin2 = system7variables.multimin2
            multiminodds2 = system7variables.multiminodds2
            multiminequal2 = system7variables.multiminequal2
            multiminequalodds2 = system7variables.multiminequalodds2
            multicheck3 = system7variables.multicheck3
            multicheck4 = system7variables.multicheck4
            multicheck100 = system7variables.multicheck100
            multicheck101 = system7variables.multicheck101
            multiselection1 = system7variables.multiselections1
            multiselection2 = system7variables.multiselections2
            multiselection1v = system7variables.multiselections1v
            multiselection2v = system7variables.multiselections2v
        ElseIf system = 8 Then
            multimin = system8variables.multimin
            multiminodds = system8variables.multiminodds
            multiminequal = system8variables.multiminequal
            multiminequalodds = system8variables.multiminequalodds
            multicheck1 = system8variables.multicheck1
            multicheck2 = system8variables.multicheck2


            multimin2 = system8variables.multimin2
            multiminodds2 = system8variables.multiminodds2
            multiminequal2 = system8variables.multiminequal2
            multiminequalodds2 = system8variables.multiminequalodds2
            multicheck3 = system8variables.multicheck3
            multicheck4 = system8variables.multicheck4
            multicheck100 = system8variables.multicheck100
            multicheck101 = system8variables.multicheck101
            multiselection1 = system8variables.multiselections1
            multiselection2 = system8variables.multiselections2
            multiselection1v = system8variables.multiselections1v
            multiselection2v = system8variables.multiselections2v
        End If

        ' Count filter. Mode 0 rejects fewer than the value, mode 1 rejects at least the value,
        ' and any other mode rejects anything but exactly the value. Example: mode 0, value 2 and
        ' a single runner returns 0 when multicheck100 is on.
        If multiselection1 = 0 Then
            If numberofselections < multiselection1v Then
                If multicheck100 = True Then
                    Return 0

                End If

            End If
        ElseIf multiselection1 = 1 Then
            If numberofselections >= multiselection1v Then
                If multicheck100 = True Then
                    Return 0

                End If

            End If
        Else
            If numberofselections <> multiselection1v Then
                If multicheck100 = True Then
                    Return 0

                End If
            End If

        End If

        ' Second count filter, with the same modes, switched by multicheck101.
        If multiselection2 = 0 Then
            If numberofselections < multiselection2v Then
                If multicheck101 = True Then
                    Return 0

                End If

            End If
        ElseIf multiselection2 = 1 Then
            If numberofselections >= multiselection2v Then
                If multicheck101 = True Then
                    Return 0

                End If

            End If
        Else
            If numberofselections <> multiselection2v Then
                If multicheck101 = True Then
                    Return 0

                End If

            End If

        End If

        Dim i As Integer = 0

        ' Each runner's price is tested, and one failing price rejects the whole set. Example:
        ' multimin 0, multiminodds 2.0, multicheck1 on and a runner at 1.8 returns 0.
        For i = 0 To oddsarray.Count - 1
            If multimin = 0 Then
                If CDbl(oddsarray(i)) < multiminodds Then
                    If multicheck1 = True Then
                        Return 0

                    End If

                End If
            Else
                If CDbl(oddsarray(i)) >= multiminodds Then
                    If multicheck1 = True Then
                        Return 0

                    End If
                End If
            End If

            If multimin2 = 0 Then
                If CDbl(oddsarray(i)) < multiminodds2 Then
                    If multicheck3 = True Then
                        Return 0

                    End If
                End If
            Else
                If CDbl(oddsarray(i)) >= multiminodds2 Then
                    If multicheck3 = True Then
                        Return 0

                    End If
                End If
            End If

        Next

        Dim dutchodds5 As Double


        dutchodds5 = dutchodds2
        ' The combined price gets the same two-mode tests, switched by multicheck2 and
        ' multicheck4.
        If multiminequal = 0 Then

            If dutchodds5 < multiminequalodds Then

                If multicheck2 = True Then
                    Return 0

                End If
            End If
        Else

            If dutchodds5 >= multiminequalodds Then
                If multicheck2 = True Then
                    Return 0

                End If
            End If
        End If

        If multiminequal2 = 0 Then

            If dutchodds5 < multiminequalodds2 Then

                If multicheck4 = True Then
                    Return 0

                End If
            End If
        Else

            If dutchodds5 >= multiminequalodds2 Then
                If multicheck4 = True Then
                    Return 0

                End If
            End If
        End If

        ' Every enabled filter passed, so the combined price goes back to serve as the staking
        ' odds.
        Return dutchodds5

    End Function

    ''' <summary>
    ''' Even split, rounded to two decimals per leg. For example, 10 over three legs is 3.33 each,
    ''' totalling 9.99. An empty list returns an empty list.
    ''' </summary>
    Public Function calculatesplitstakes(ByVal odds As ArrayList, ByVal stake As Double) As ArrayList
        Dim betplacesplit As New ArrayList
        Dim singlestake As Double = Math.Round(stake / odds.Count, 2)
        Dim i2 As Integer = 0

        For i2 = 0 To odds.Count - 1
            betplacesplit.Add(singlestake)
        Next
        Return betplacesplit
    End Function

    ''' <summary>
    ''' Gives every leg the full stake; the list passed in only sets how many legs there are.
    ''' </summary>
    Public Function calculatetreatassingle(ByVal stakes As ArrayList, ByVal stake As Double) As ArrayList
        Dim betplacesplit As New ArrayList

        Dim i2 As Integer = 0

        For i2 = 0 To stakes.Count - 1
            betplacesplit.Add(stake)
        Next
        Return betplacesplit
    End Function

    ''' <summary>
    ''' Appends each entry's position to make distinct ids: a batch t, t becomes t0, t1.
    ''' </summary>
    Public Function calculatebatchnumbers(ByVal batch As ArrayList) As ArrayList
        Dim tmsbatch As New ArrayList

        Dim i2 As Integer = 0

        For i2 = 0 To batch.Count - 1
            tmsbatch.Add(batch(i2).ToString & i2)
        Next
        Return tmsbatch
    End Function

    ''' <summary>
    ''' Returns a new list with the tag appended to every entry; the input list is left unchanged.
    ''' </summary>
    Public Function appendtobatch(ByVal batch As ArrayList, ByVal parttoappend As String) As ArrayList
        Dim tmsbatch As New ArrayList

        Dim i2 As Integer = 0

        For i2 = 0 To batch.Count - 1
            tmsbatch.Add(batch(i2).ToString & parttoappend)
        Next
        Return tmsbatch
    End Function

    ''' <summary>
    ''' Combined price of a set: 1 divided by the sum of the reciprocal prices, rounded to two
    ''' decimals. Example: 3.0 and 4.0 give 1 / (0.333 + 0.25) = 1.71. Any zero price returns 0 at
    ''' once instead of dividing by zero.
    ''' </summary>
    Public Function calculatecombined(ByVal odds As ArrayList) As Double

        Dim newplacearray As New ArrayList
        Dim tempspace As New ArrayList
        Dim total As Double = 0
        Dim h2 As Integer = 0
        For h2 = 0 To odds.Count - 1
            If CDbl(odds(h2)) = 0 Then
                Return 0
            End If

            newplacearray.Add(odds(h2))

            tempspace.Add(0)
            tempspace(h2) = 1 / CDbl(newplacearray(h2))

            total = total + CDbl(tempspace(h2))
        Next


        Dim profit15 As Double = Math.Round(1 / total, 2)


        Return profit15

    End Function

    ''' <summary>
    ''' Splits the stake in proportion to each leg's reciprocal price so each leg returns about the
    ''' same. Example: 10 on 3.0 and 4.0 gives 5.71 and 4.29, each returning about 17.1. A leg that
    ''' rounds to 0 gets 0.01. The list is replaced by Nothing when the combined price rounds below
    ''' 1.05; for example, 2.0 and 2.0 give 1.00.
    ''' </summary>
    Public Function calculatedutchstakes(ByVal odds As ArrayList, ByVal stake As Double) As ArrayList
        Dim newplacearray As New ArrayList
        Dim tempspace As New ArrayList
        Dim total As Double = 0
        Dim h2 As Integer = 0
        For h2 = 0 To odds.Count - 1

            newplacearray.Add(odds(h2))

            tempspace.Add(0)
            tempspace(h2) = 1 / CDbl(newplacearray(h2))

            total = total + CDbl(tempspace(h2))
        Next


        Dim i As Integer


        For i = 0 To odds.Count - 1


            ' Each reciprocal divided by their total is the leg's share of the stake, so the
            ' shares add up to 1 before rounding.
            tempspace(i) = CDbl(tempspace(i)) / total
            tempspace(i) = Math.Round(CDbl(tempspace(i)) * stake, 2)
            If CDbl(tempspace(i)) = 0 Then
                tempspace(i) = 0.01
            End If
        Next

        Dim profit15 As Double = Math.Round(1 / total, 2)

        If profit15 < 1.05 Then

            tempspace = Nothing
        End If
        Return tempspace

    End Function

    ''' <summary>
    ''' Identical even split, used for lays in dutch mode.
    ''' </summary>
    Public Function calculatesplitstakeslay(ByVal odds As ArrayList, ByVal stake As Double) As ArrayList
        Dim betplacesplit As New ArrayList
        Dim singlestake As Double = Math.Round(stake / odds.Count, 2)
        Dim i2 As Integer = 0

        For i2 = 0 To odds.Count - 1
            betplacesplit.Add(singlestake)
        Next
        Return betplacesplit
    End Function

    ''' <summary>
    ''' Same proportional split as calculatedutchstakes but without the 1.05 cut-off; used for lays
    ''' in split mode.
    ''' </summary>
    Public Function calculatedutchstakeslay(ByVal odds As ArrayList, ByVal stake As Double) As ArrayList

        Dim newplacearray As New ArrayList
        Dim tempspace As New ArrayList
        Dim total As Double = 0
        Dim h2 As Integer = 0
        For h2 = 0 To odds.Count - 1

            newplacearray.Add(odds(h2))

            tempspace.Add(0)
            tempspace(h2) = 1 / CDbl(newplacearray(h2))

            total = total + CDbl(tempspace(h2))
        Next


        Dim i As Integer


        For i = 0 To odds.Count - 1


            tempspace(i) = CDbl(tempspace(i)) / total
            tempspace(i) = Math.Round(CDbl(tempspace(i)) * stake, 2)
            If CDbl(tempspace(i)) = 0 Then
                tempspace(i) = 0.01
            End If
        Next

        Return tempspace


    End Function

    ''' <summary>
    ''' Option 0 picks the runner with the lowest price, replacing the current pick only on a
    ''' strictly lower price, so the first of tied runners wins; any other value picks the highest.
    ''' The starting bounds mean a price of 1001 or more is never chosen as lowest and a price of 0
    ''' never as highest. With no candidate the result is an empty string.
    ''' </summary>
    Public Function getchosenselection(ByVal options As Integer, ByVal selections As ArrayList, ByVal odds As ArrayList) As String


        Dim lowodds As String = ""
        Dim minodds As Double = 1001
        Dim maxodds As Double = 0
        Dim i As Integer = 0
        For i = 0 To selections.Count - 1

            If options = 0 Then

                If CDbl(odds(i)) < minodds Then


                    minodds = odds(i)
                    lowodds = selections(i)


                End If
            Else

                If CDbl(odds(i)) > maxodds Then


                    maxodds = odds(i)
                    lowodds = selections(i)
                End If


            End If

        Next

        Return lowodds


    End Function

    ''' <summary>
    ''' Decides whether a placement reply is a bet reference. The listed error codes, "OK", "0",
    ''' Nothing and the empty string count as failure; any other text counts as success.
    ''' placebetssystem uses the result to choose between recording the bet and logging the error.
    ''' </summary>
    Public Function testbetref(ByVal x As String) As Boolean
        Dim r As Boolean

        If x = "UNKNOWN_ERROR" Then
            r = False
        ElseIf x = "API_ERROR" Then
            r = False
        ElseIf x = "INTERNAL_ERROR" Then
            r = False
        ElseIf x = "INVALID_PERSISTENCE" Then
            r = False
        ElseIf x = "BETWEEN_1_AND_60_BETS_REQUIRED" Then
            r = False
        ElseIf x = "DIFFERING_MARKETS" Then
            r = False
        ElseIf x = "EVENT_CLOSED" Then
            r = False
        ElseIf x = "EVENT_INACTIVE" Then
            r = False
        ElseIf x = "EVENT_SUSPENDED" Then
            r = False
        ElseIf x = "VACANT_TRAP" Then
            r = False
        ElseIf x = "ACCOUNT_CLOSED" Then
            r = False
        ElseIf x = "ACCOUNT_EXCLUDED" Then
            r = False
        ElseIf x = "ACCOUNT_LOCKED" Then
            r = False
        ElseIf x = "ACCOUNT_SUSPENDED" Then
            r = False
        ElseIf x = "AUTHORISATION_PENDING" Then
            r = False
        ElseIf x = "SITE_UPGRADE" Then
            r = False
        ElseIf x = "EXPOSURE_CALCULATION_IN_PROGRESS" Then
            r = False
        ElseIf x = "EXPOSURE_OR_AVAILABLE_BALANCE_EXCEEDED" Then
            r = False
        ElseIf x = "EXCEEDED_EXPOSURE_OR_AVAILABLE_TO_BET_BALANCE" Then
            r = False
        ElseIf x = "BET_TAKEN_OR_LAPSED" Then
            r = False
        ElseIf x = "INSUFFICIENT_BALANCE" Then
            r = False
        ElseIf x = "SELECTION_REMOVED" Then
            r = False
        ElseIf x = "LOSS_LIMIT_EXCEEDED" Then
            r = False
        ElseIf x = "INVALID_SELECTION" Then
            r = False
        ElseIf x = "INVALID_PROFIT_RATIO" Then
            r = False
        ElseIf x = "ERROR" Then
            r = False
        ElseIf x = "PENDING" Then
            r = False
        ElseIf x = "CANNOT_ACCEPT_BET" Then
            r = False
        ElseIf x = "CANCELLED_NOT_PLACED" Then
            r = False
        ElseIf x = "TIMEOUT_ERROR" Then
            r = False
        ElseIf x = "OK" Then
            r = False
        ElseIf x = "OK" And whichgruss = 1 Then
            r = False
        ElseIf x = "0" Then
            r = False
        ElseIf x = Nothing Then
            r = False
        ElseIf x = "" Then
            r = False
        Else
            r = True
        End If

        Return r
    End Function

End Module
