''' <summary>
''' Replays bets through a lay ladder in which the base stake is a percentage of a bank, each loss
''' raises the next stake by the run's losses so far, and a win or reaching the loss cutoff ends the
''' run and restores the base stake. Each row is staked with the value computed at the end of the
''' previous row, so ip, tlc, tlc2, cccp and capgover carry state between rows. The resulting table
''' holds stake, run position, profit, running bank and a run-end flag per bet. Summary and live
''' session figures go into ExtendedProperties in the same way as in runlaykelly.
''' </summary>
Module layladder

    ''' <summary>
    ''' data must supply Date, RaceDets, BetRef, MarketID, Selection, Odds and Result columns.
    ''' </summary>
    Function runlayladder(system As String, data As DataTable, settings As stakingvar, live As Boolean) As DataTable

        ' Only live calls call resetsessionstats for this system.
        If live = True Then resetsessionstats(system)

        Dim ip As Double = 0
        Dim sp As Double = 0
        Dim lpa As Double = 0
        Dim fs As Single

        ' lpa starts as the ladder's opening bank and carries the running bank; fs keeps the
        ' opening value for a session that starts at bet 1.
        lpa = Math.Round(CDbl(settings.layladderstart), 2)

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
        ' S.No. is the bet's position within the current losing run, starting at 1.
        retable.Columns.Add("S.No.", GetType(Integer))
        retable.Columns.Add("Result", GetType(String))
        retable.Columns.Add("Profit", GetType(Double))
        retable.Columns.Add("C.Profit", GetType(Double))
        retable.Columns.Add("Flag", GetType(String))

        Dim zw, zwr As Integer
        Dim zwl As Integer
        Dim cccp As Double
        Dim tlc As Integer
        Dim tlc2 As Double
        Dim capgover As Double

        zw = 0
        zwr = 0
        zwl = 0
        tlc = 0
        cccp = lpa
        ' cccp is the bank the base stake is taken from, and capgover is the highest bank reached
        ' at a run end; both start at the opening bank.
        capgover = lpa
        tlc2 = 0

        ' The base stake is a percentage of cccp: a bank of 200 at layladderper 2 gives 4. This is
        ' the first row's stake, and the reported next stake when there are no rows.
        ip = Math.Round(cccp / 100 * settings.layladderper, 2)

        Dim lastrow As Integer = data.Rows.Count - 1

        ' With no bets only these four properties are added.
        If lastrow = -1 Then
            retable.ExtendedProperties.Add("nextstake", ip)
            retable.ExtendedProperties.Add("totalbets", 0)
            retable.ExtendedProperties.Add("strikerate", 0)
            retable.ExtendedProperties.Add("cprofit", lpa)
            Return retable
        Else
            Dim ukdate As Date = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")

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
            Dim pnum(lastrow) As Integer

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
                ' pnum is tlc + 1, so it reads 1 on the first bet of a run and rises with each
                ' loss in it.
                pstakes(i) = ip
                pnum(i) = tlc + 1

                ' Only Won and Assume Won are wins; any other result, Awaits included, takes the
                ' loss branch and extends the run.
                If presult(i) = "Won" Or presult(i) = "Assume Won" Then
                    Dim x As Double = 0


                    ' Tagged selections win stake * (odds - 1), while untagged ones win the stake.
                    ' Example: stake 4 at odds 3 gives 8 tagged and 4 untagged.
                    If InStr(psel(i), "#SBP") > 0 Then
                        x = Math.Round((ip * podds(i) - ip), 2)
                    ElseIf InStr(psel(i), "#SBE") > 0 Then
                        x = Math.Round((ip * podds(i) - ip), 2)
                    ElseIf InStr(psel(i), "#DP") > 0 Then
                        x = Math.Round((ip * podds(i) - ip), 2)

                    ElseIf InStr(psel(i), "#DS") > 0 Then
                        x = Math.Round((ip * podds(i) - ip), 2)
                    Else
                        x = (Math.Round(ip, 2))
                    End If

                    ' Commission comes off the win as a percentage, so 4 at 5 nets 3.8.
                    If settings.comswitchsystem = True Then
                        Dim netx As Double = Math.Round(x - x / 100 * settings.comsystem, 2)
                        x = netx
                    End If

                    pprofit(i) = x

                    ' With layladdertreatloss on, a win below odds 1 is handled as a loss for the
                    ' ladder: the run continues and its profit is added to tlc2. It is also not
                    ' counted in zwr, and the Neg. Won label keeps it out of the session winner
                    ' and streak counts.
                    If settings.layladdertreatloss = True And podds(i) < 1 Then
                        zwl = 0
                        tlc = tlc + 1
                        tlc2 = Math.Round(tlc2 + x, 2)
                        presult(i) = "Neg. Won"


                    Else
                        ' A counted win sets zwl, which only the run-end test below reads, and
                        ' clears the run totals.
                        zwr = zwr + 1

                        zwl = zwl + 1
                        tlc = 0
                        tlc2 = 0

                    End If
                Else
                    Dim x As Double = 0

                    ' After the sign flip below, a loss is -(stake * (odds - 1)) for tagged and
                    ' untagged rows alike; stake 4 at odds 3 loses 8.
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
                    ' A loss extends the run: tlc counts it and tlc2 sums the run's losses. Two
                    ' losses of 6 and 9 leave tlc 2 and tlc2 -15.
                    zwl = 0
                    tlc = tlc + 1
                    tlc2 = Math.Round(tlc2 + x, 2)
                End If

                zw = zw + 1
                ' The running bank after this row is stored for C.Profit and for the session start
                ' figure.
                lpa = Math.Round((lpa + pprofit(i)), 2)
                ccp(i) = (Math.Round(lpa, 2))


                ' A run ends on a win or once tlc reaches layladdercutoff. The row is then flagged
                ' Target or Stop Loss, and the session counts below read these flags.
                If tlc >= settings.layladdercutoff Or zwl > 0 Then
                    If zwl > 0 Then flag(i) = "Target" Else flag(i) = "Stop Loss"
                    tlc = 0
                    zwl = 0
                    tlc2 = 0
                    ' With layladderratchet on, capgover only moves up to a higher run-end bank
                    ' and the base stake is taken from it; a bank below that mark still stakes
                    ' from the mark. Example: start 200 at 2, a run ending at 250 makes the next
                    ' base 5. With the ratchet off, cccp stays the opening bank and the base stake
                    ' never changes.
                    If settings.layladderratchet = True Then
                        If lpa > capgover Then
                            capgover = lpa
                            cccp = capgover
                            sp = (Math.Round((cccp / 100 * settings.layladderper), 2))
                        Else
                            cccp = capgover
                            sp = (Math.Round((cccp / 100 * settings.layladderper), 2))

                        End If
                    Else
                        sp = (Math.Round((cccp / 100 * settings.layladderper), 2))
                    End If

                Else
                    ' Inside a run the next stake is the base stake plus the run's losses, so one
                    ' untagged win at that stake recovers them and still makes the base amount
                    ' before commission. Example: base 4 after losses of 15 gives 19.
                    sp = (Math.Round((cccp / 100 * settings.layladderper + tlc2 * -1), 2))
                End If

                ' With layladderreccom and commission both on, the stake is raised by the
                ' commission rate and by the rate on that addition: 10 at 2 becomes 10 + 0.2 +
                ' 0.004, rounded to 10.2.
                If settings.layladderreccom = True And settings.comswitchsystem = True Then
                    Dim cim1 As Double = sp / 100 * settings.comsystem
                    Dim cim2 As Double = cim1 / 100 * settings.comsystem
                    sp = Math.Round(sp + cim1 + cim2, 2)
                Else
                End If

                ' ip carries this stake to the next row; after the last row sp becomes the
                ' reported next stake.
                ip = sp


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
                r("S.No.") = pnum(i)
                r("Result") = presult(i)
                r("Profit") = pprofit(i)
                r("C.Profit") = ccp(i)
                r("Flag") = flag(i)

                retable.Rows.Add(r)

                i = i + 1
            Next

            ' place next stake in datatable as extended property
            If presult(i - 1) = "Awaits" Then
                retable.ExtendedProperties.Add("nextstake", 0)  ' don't add anything if the bet is still live
            Else
                retable.ExtendedProperties.Add("nextstake", sp)
            End If


            ' Only counted wins reach zwr, so Neg. Won rows lower the rate. Example: 6 counted
            ' wins in 8 bets gives 75.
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

                If system = "System1" Then startnumber = system1start
                If system = "System2" Then startnumber = system2start
                If system = "System3" Then startnumber = system3start
                If system = "System4" Then startnumber = system4start
                If system = "System5" Then startnumber = system5start
                If system = "System6" Then startnumber = system6start
                If system = "System7" Then startnumber = system7start
                If system = "System8" Then startnumber = system8start

                ' A stored start more than one past the last bet is stepped back to one past the
                ' last bet and written back. A start exactly one past the last bet runs the loop
                ' zero times and reports the latest bank as the session start.
                If ccp.Length < startnumber - 1 Then
                    ' Example: with 5 bets, a stored start of 7 becomes 6, and the loop then runs
                    ' zero times.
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
                ' ss steps through 0-based indexes from the session's first bet to the last row.
                For ss = startnumber - 1 To i - 1
                    If presult(ss) = "Awaits" Then
                    Else
                        ' Each settled row flagged at a run end is counted here: Target for runs
                        ' closed by a win and Stop Loss for runs closed at the cutoff.
                        If flag(ss) = "Stop Loss" Then systemsessionstop = systemsessionstop + 1
                        If flag(ss) = "Target" Then systemsessioncount = systemsessioncount + 1
                    End If


                    ' Pending and Neg. Won rows still count as session bets, but Neg. Won rows are
                    ' not winners and leave both streaks unchanged.
                    systemnumber = systemnumber + 1
                    If presult(ss) = "Won" Or presult(ss) = "Assume Won" Then systemsessionwinners = systemsessionwinners + 1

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
                ' For a session starting at bet 1 the start bank is the opening bank; otherwise it
                ' is the bank after the preceding bet, so start 4 reads ccp(2).
                If startnumber = 1 Then
                    systemsessionprofitasstart = Math.Round(fs, 2)
                Else
                    systemsessionprofitasstart = Math.Round(ccp(startnumber - 2), 2)
                End If

                If systemsessionwinners = 0 Then
                    systemstrikerate = 0
                Else


                    ' Example: 3 winners in 5 session bets gives 60.
                    systemstrikerate = Math.Round((100 / systemnumber * systemsessionwinners), 2)

                End If

            Else
            End If
            ' These are added on every call that has rows, with zeros when the call is not live.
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
