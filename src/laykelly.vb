''' <summary>
''' Replays a list of lay bets through a Kelly-style staking rule and returns a table with each
''' bet's stake, profit and running bank. The same stake formula is applied in three places: once
''' for newodds before the loop, where it is used only when there are no bets, once per row with
''' that row's odds, and once after the loop with newodds against the final bank. Summary figures go
''' into the table's ExtendedProperties: next stake, total bets, strike rate and bank. For live
''' calls, session statistics are then built from a stored per-system start bet number, which may be
''' written back.
''' </summary>
Module laykelly

    ''' <summary>
    ''' data must supply Date, RaceDets, BetRef, MarketID, Selection, Odds and Result columns;
    ''' newodds is the price for the next bet, and 0 means there is none.
    ''' </summary>
    Function runlaykelly(system As String, data As DataTable, settings As stakingvar, live As Boolean, newodds As Double) As DataTable


        ' Only live calls call resetsessionstats for this system; backtest calls skip it.
        If live = True Then resetsessionstats(system)

        Dim ip As Double = 0
        Dim sp As Double = 0
        Dim lpa As Double = 0
        Dim fs As Single

        ' lpa starts as the configured bank rounded to two places and then carries the running
        ' bank from row to row; fs keeps the opening value for the session start figure when a
        ' session begins at bet 1.
        lpa = Math.Round(CDbl(settings.laykellybank), 2)

        fs = CSng(lpa)


        Dim retable As New DataTable

        retable.Columns.Clear()
        retable.Rows.Clear()

        retable.Columns.Add("No.", GetType(Integer))
        retable.Columns.Add("Date", GetType(Date))
        retable.Columns.Add("System", GetType(String))
        retable.Columns.Add("Race Dets", GetType(String))
        retable.Columns.Add("Selection", GetType(String))
        retable.Columns.Add("Bet Ref", GetType(String))
        retable.Columns.Add("MarketID", GetType(String))
        retable.Columns.Add("Odds", GetType(Double))
        retable.Columns.Add("Stake", GetType(Double))

        retable.Columns.Add("Result", GetType(String))
        retable.Columns.Add("Profit", GetType(Double))
        retable.Columns.Add("C.Profit", GetType(Double))
        retable.Columns.Add("Flag", GetType(String))

        Dim zw, zwr As Integer
        Dim cccp As Double

        zw = 0
        zwr = 0
        cccp = lpa

        ' With newodds of 0 the stake is -10, and that value is what is reported as nextstake when
        ' data has no rows.
        If newodds = 0 Then
            ip = -10
        Else

            Dim sa As Single = 0
            Dim edge As Single = 0
            ' The stake fraction works out to (1 - edge * odds) / (odds - 1) / divisor, because 1
            ' - edge - edge * (odds - 1) equals 1 - edge * odds. Example: laykellyexpected 10
            ' gives edge 0.1; at odds 3 that is (1 - 0.3) / 2 = 0.35, and a divisor of 4 gives
            ' 0.0875.
            edge = settings.laykellyexpected / 100
            sa = 1 - edge - (edge * (newodds - 1))
            sa = sa / (newodds - 1)
            sa = sa / settings.laykellydivisor

            ' With laykellyfixed off the fraction is applied to the configured bank; with it on it
            ' is applied to lpa, which still equals that bank here but inside the loop is the
            ' running bank. Example: 0.0875 of 1000 is 87.5; with laykellyliab on this is divided
            ' by odds - 1, giving 43.75, so that stake * (odds - 1) equals the 87.5.
            If settings.laykellyfixed = False Then
                ip = sa * settings.laykellybank
                If settings.laykellyliab = True Then
                    ip = ip / (newodds - 1)

                End If
            Else
                ip = sa * lpa
                If settings.laykellyliab = True Then
                    ip = ip / (newodds - 1)
                End If
            End If


            ip = Math.Round(ip, 2)

            ' The fraction turns negative once edge * odds exceeds 1, and such a stake becomes 0.
            If ip < 0 Then ip = 0

        End If
        sp = ip

        ' sp now holds the pre-loop stake for the empty-data return; ip is reassigned for every
        ' row below.
        ip = -10

        Dim lastrow As Integer = data.Rows.Count - 1

        ' With no bets only these four properties are added, and none of the session properties
        ' are.
        If lastrow = -1 Then
            retable.ExtendedProperties.Add("nextstake", sp)
            retable.ExtendedProperties.Add("totalbets", 0)
            retable.ExtendedProperties.Add("strikerate", 0)
            retable.ExtendedProperties.Add("cprofit", lpa)
            Return retable
        Else
            Dim ukdate As Date = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")

            ' Each array holds one slot per input row, filled by index i in row order.
            Dim pdate(lastrow) As Date
            Dim pbetref(lastrow), praced(lastrow) As String
            Dim pmarket(lastrow) As String
            Dim psel(lastrow) As String
            Dim podds(lastrow) As Double
            Dim pstakes(lastrow) As Double
            Dim presult(lastrow) As String
            Dim pprofit(lastrow) As Double
            Dim ccp(lastrow) As Double
            Dim flag(lastrow) As String

            Dim i As Integer = 0
            For Each row As DataRow In data.Rows

                pdate(i) = row.Item("Date")
                praced(i) = row.Item("RaceDets")
                pbetref(i) = row.Item("BetRef")
                pmarket(i) = row.Item("MarketID")
                psel(i) = row.Item("Selection")
                podds(i) = row.Item("Odds")
                presult(i) = row.Item("Result")
                pprofit(i) = 0

                ' Each row's stake comes from that row's own odds; in fixed mode lpa already
                ' includes every earlier row's profit, so the stakes follow the bank.
                Dim sa As Single = 0
                Dim edge As Single = 0
                edge = settings.laykellyexpected / 100
                sa = 1 - edge - (edge * (podds(i) - 1))
                sa = sa / (podds(i) - 1)
                sa = sa / settings.laykellydivisor


                If settings.laykellyfixed = False Then
                    ip = sa * settings.laykellybank
                    If settings.laykellyliab = True Then
                        ip = ip / (podds(i) - 1)
                    End If


                Else
                    ip = sa * lpa
                    If settings.laykellyliab = True Then
                        ip = ip / (podds(i) - 1)
                    End If
                End If


                ip = Math.Round(ip, 2)

                If ip < 0 Then ip = 0
                pstakes(i) = ip


                ' Only Won and Assume Won count as wins; every other result, Awaits included, goes
                ' to the loss branch and changes the bank.
                If presult(i) = "Won" Or presult(i) = "Assume Won" Then
                    Dim x As Double = 0


                    ' Selections tagged #SBP, #SBE, #DP or #DS win stake * (odds - 1), while an
                    ' untagged win earns just the stake. Example: stake 10 at odds 3 wins 20 when
                    ' tagged and 10 when not.
                    If InStr(psel(i), "#SBP") > 0 Then
                        x = Math.Round((ip * podds(i) - ip), 2)
                    ElseIf InStr(psel(i), "#SBE") > 0 Then
                        x = Math.Round((ip * podds(i) - ip), 2)
                    ElseIf InStr(psel(i), "#DP") > 0 Then
                        x = Math.Round((ip * podds(i) - ip), 2)

                    ElseIf InStr(psel(i), "#DS") > 0 Then
                        x = Math.Round((ip * podds(i) - ip), 2)
                    Else
                        x = Math.Round(ip, 2)
                    End If

                    ' Commission is taken as a percentage of the win, so 10 at 5 becomes 9.5.
                    If settings.comswitchsystem = True Then
                        Dim netx As Double = Math.Round(x - x / 100 * settings.comsystem, 2)
                        x = netx
                    End If

                    pprofit(i) = x

                    zwr = zwr + 1
                Else
                    Dim x As Double = 0

                    ' After the sign flip below, tagged and untagged losses alike come to -(stake
                    ' * (odds - 1)), so stake 10 at odds 3 loses 20. At odds below 1 the tagged
                    ' product is already negative and is kept as it is.
                    If InStr(psel(i), "#SBP") > 0 Then
                        x = Math.Round((podds(i) * ip - ip), 2)
                    ElseIf InStr(psel(i), "#SBE") > 0 Then
                        x = Math.Round((podds(i) * ip - ip), 2)
                    ElseIf InStr(psel(i), "#DP") > 0 Then
                        x = Math.Round((podds(i) * ip - ip), 2)
                    ElseIf InStr(psel(i), "#DS") > 0 Then
                        x = Math.Round((podds(i) * ip - ip), 2)
                    Else
                        x = -Math.Round((ip * podds(i) - ip), 2)
                    End If
                    If x > 0 Then x = x * -1
                    pprofit(i) = x
                End If

                zw = zw + 1
                ' zw counts every row, pending ones included. The bank after each row goes to
                ' ccp(i), which feeds C.Profit and the session start figure.
                lpa = Math.Round((lpa + pprofit(i)), 2)
                ccp(i) = Math.Round(lpa, 2)

                Dim r As DataRow = retable.NewRow

                r("No.") = i + 1
                r("Date") = pdate(i)
                r("System") = system
                r("Race Dets") = praced(i)
                r("Selection") = psel(i)
                r("Bet Ref") = pbetref(i)
                r("MarketID") = pmarket(i)
                r("Odds") = podds(i)
                r("Stake") = pstakes(i)
                r("Result") = presult(i)
                r("Profit") = pprofit(i)
                r("C.Profit") = ccp(i)
                r("Flag") = flag(i)

                retable.Rows.Add(r)

                i = i + 1
            Next

            ' The reported next stake is recomputed here with newodds against the final bank,
            ' replacing the value sp took before the loop; in fixed mode it therefore reflects all
            ' booked profit.
            If newodds = 0 Then
                ip = -10
            Else

                Dim sa As Single = 0
                Dim edge As Single = 0
                edge = settings.laykellyexpected / 100
                sa = 1 - edge - (edge * (newodds - 1))
                sa = sa / (newodds - 1)
                sa = sa / settings.laykellydivisor

                If settings.laykellyfixed = False Then
                    ip = sa * settings.laykellybank
                    If settings.laykellyliab = True Then
                        ip = ip / (newodds - 1)

                    End If
                Else
                    ip = sa * lpa
                    If settings.laykellyliab = True Then
                        ip = ip / (newodds - 1)
                    End If
                End If


                ip = Math.Round(ip, 2)

                If ip < 0 Then ip = 0

            End If
            sp = ip

            ' place next stake in datatable as extended property
            If presult(i - 1) = "Awaits" Then
                retable.ExtendedProperties.Add("nextstake", 0)  ' don't add anything if the bet is still live
            Else
                retable.ExtendedProperties.Add("nextstake", sp)
            End If


            ' zw is at least 1 here because data had rows. Example: 7 wins in 10 bets gives 100 /
            ' 10 * 7 = 70.
            Dim csr As Double = Math.Round(100 / zw * zwr, 2)

            retable.ExtendedProperties.Add("totalbets", zw)           'add total bets to extended properties
            retable.ExtendedProperties.Add("strikerate", csr)         'add strike rate to extened properties
            retable.ExtendedProperties.Add("cprofit", lpa)          'add current bank to extened property

            'Add Stats
            Dim systemnumber, systemsessioncount, systemsessionstop, systemsessionwinners As Integer

            Dim systemstrikerate As Double
            systemnumber = 0
            systemstrikerate = 0
            systemsessioncount = 0
            systemsessionstop = 0
            systemsessionwinners = 0
            Dim systemsessionprofit As Double = 0
            Dim systemsessionprofitasstart As Double = 0
            Dim systemsessionwinrow As Integer = 0
            Dim systemsessionloserow As Integer = 0
            ' Session figures are only computed for live calls; otherwise the zero defaults are
            ' still added below.
            If live = True Then
                Dim startnumber As Integer = 0

                ' startnumber is the 1-based bet number where the current session begins, read
                ' from the shared variable for this system.
                If system = "System1" Then startnumber = system1start
                If system = "System2" Then startnumber = system2start
                If system = "System3" Then startnumber = system3start
                If system = "System4" Then startnumber = system4start
                If system = "System5" Then startnumber = system5start
                If system = "System6" Then startnumber = system6start
                If system = "System7" Then startnumber = system7start
                If system = "System8" Then startnumber = system8start

                ' A stored start more than one past the last bet is stepped back to one past the
                ' last bet and written back. A start exactly one past the last bet makes the loop below run
                ' zero times, so the session reports zero counts and the latest bank as its
                ' start.
                If ccp.Length < startnumber - 1 Then
                    ' Example: with 5 bets, a stored start of 8 becomes 6.
                    startnumber = ccp.Length + 1
                    If system = "System1" Then system1start = startnumber
                    If system = "System2" Then system2start = startnumber
                    If system = "System3" Then system3start = startnumber
                    If system = "System4" Then system4start = startnumber
                    If system = "System5" Then system5start = startnumber
                    If system = "System6" Then system6start = startnumber
                    If system = "System7" Then system7start = startnumber
                    If system = "System8" Then system8start = startnumber

                End If
                ' ss steps through 0-based indexes from the session's first bet to the last row; i
                ' equals the row count after the loop.
                For ss = startnumber - 1 To i - 1
                    If presult(ss) = "Awaits" Then
                    Else
                        If flag(ss) = "Stop Loss" Then systemsessionstop = systemsessionstop + 1
                        If flag(ss) = "Target" Then systemsessioncount = systemsessioncount + 1
                    End If


                    ' systemnumber also counts Awaits rows, so the session strike rate divides by
                    ' pending bets too, while their profit is left out of systemsessionprofit.
                    systemnumber = systemnumber + 1
                    If presult(ss) = "Won" Or presult(ss) = "Assume Won" Then systemsessionwinners = systemsessionwinners + 1

                    ' The win and lose runs reset each other, so at the end they hold the run of
                    ' the latest bets, not a maximum. Results other than the four named leave both
                    ' unchanged.
                    If presult(ss) = "Won" Or presult(ss) = "Assume Won" Then
                        systemsessionwinrow = systemsessionwinrow + 1
                        systemsessionloserow = 0
                    ElseIf presult(ss) = "Lost" Or presult(ss) = "Assume Lost" Then
                        systemsessionloserow = systemsessionloserow + 1
                        systemsessionwinrow = 0
                    End If

                    If presult(ss) = "Awaits" Then
                    Else
                        systemsessionprofit = Math.Round(systemsessionprofit + pprofit(ss), 2)
                    End If


                Next
                ' The session start bank is the opening bank for a session that begins at bet 1;
                ' otherwise it is the bank after the bet just before the session. Example: start 4
                ' reads ccp(2), the bank after bet 3.
                If startnumber = 1 Then
                    systemsessionprofitasstart = Math.Round(fs, 2)
                Else
                    systemsessionprofitasstart = Math.Round(ccp(startnumber - 2), 2)
                End If

                If systemsessionwinners = 0 Then
                    systemstrikerate = 0
                Else


                    ' Example: 3 winners in 4 session bets gives 75.
                    systemstrikerate = Math.Round((100 / systemnumber * systemsessionwinners), 2)

                End If

            Else
            End If
            ' These are added on every call that has rows, live or not, with zeros when not live.
            retable.ExtendedProperties.Add("systembets", systemnumber)      'add session no. to extended properties
            retable.ExtendedProperties.Add("systemsessionstrike", systemstrikerate)  'add session strike rate to extended properties
            retable.ExtendedProperties.Add("systemsessioncount", systemsessioncount) 'add no. of sessions to extened propwerties
            retable.ExtendedProperties.Add("systemsessionstop", systemsessionstop) 'add no. of times sessions has stopped (STG)
            retable.ExtendedProperties.Add("systemsessionwinners", systemsessionwinners) 'add winners count
            retable.ExtendedProperties.Add("systemprofit", systemsessionprofit) 'add system profit 
            retable.ExtendedProperties.Add("systemprofitatstart", systemsessionprofitasstart) 'add system profit at session start
            retable.ExtendedProperties.Add("systemsessionwinrow", systemsessionwinrow) 'add longest wining row
            retable.ExtendedProperties.Add("systemsessionloserow", systemsessionloserow) 'add longest lose row

            Return retable
        End If

    End Function

End Module
