''' <summary>
''' Replays a list of bets as level one-unit back bets and returns a DataTable of per-bet stake,
''' profit, running profit and a day-change flag, with total bets, strike rate and final profit in
''' its ExtendedProperties. Rows are processed in input order, and each day flag compares a row with
''' the next one.
''' </summary>
Module viewerbacksimple

    Public Function runviewerbacksimple(ByVal data As DataTable, ByVal com As Double) As DataTable

        Dim table As New DataTable

        table.Columns.Clear()
        table.Rows.Clear()

        table.Columns.Add("No.", GetType(Integer))
        table.Columns.Add("Date", GetType(Date))
        table.Columns.Add("Race Dets", GetType(String))
        table.Columns.Add("Selection", GetType(String))
        table.Columns.Add("Bet Ref", GetType(String))
        table.Columns.Add("MarketID", GetType(String))
        table.Columns.Add("Odds", GetType(Double))
        table.Columns.Add("Stake", GetType(Double))
        table.Columns.Add("Result", GetType(String))
        table.Columns.Add("Profit", GetType(Double))
        table.Columns.Add("C.Profit", GetType(Double))
        table.Columns.Add("Flag", GetType(String))

        ' Flat one-unit stake on every bet, so Profit and C.Profit are in units.
        Dim bank As Double = 1
        Dim profit As Double = Math.Round(CDec(0))
        Dim bets As Integer = 0
        Dim winners As Integer = 0

        Dim rec As Integer = data.Rows.Count - 1

        ' Empty input returns only the column layout and zeroed totals.
        If rec = -1 Then
            table.ExtendedProperties.Add("totalbets", 0)
            table.ExtendedProperties.Add("strikerate", 0)
            table.ExtendedProperties.Add("cprofit", profit)
            Return table
        End If

        ' Today is the local clock shifted by the profile's grussgmt hours, and it is used only
        ' for the last row's flag.
        Dim runday As Date = Date.Now

        runday = runday.AddHours(databasecreates.profilesettings1.grussgmt)

        Dim array_date(rec) As Date
        Dim array_index(rec) As String
        Dim array_raceref(rec) As String
        Dim array_horse(rec) As String
        Dim array_marketid(rec) As String
        Dim array_odds(rec) As Double
        Dim array_stake(rec) As Double
        Dim array_result(rec) As String
        Dim array_profit(rec) As Double
        Dim array_cprofit(rec) As Double
        Dim array_sessionflag(rec) As String

        Dim ff As Integer = 0
        For Each row As DataRow In data.Rows

            array_date(ff) = row("Date")
            array_raceref(ff) = row("RaceDets")
            array_index(ff) = row("BetRef")
            array_marketid(ff) = row("MarketID")
            array_horse(ff) = row("Selection")
            array_odds(ff) = row("Odds")
            array_result(ff) = row("Result")
            array_profit(ff) = 0
            array_stake(ff) = bank


            If array_result(ff) = "Won" Or array_result(ff) = "Assume Won" Then

                ' A winner earns stake times odds minus stake, less com percent: odds 4 gives
                ' 3.00, and com 5 leaves 2.85.
                Dim hprofit As Double = Math.Round(bank * array_odds(ff) - bank, 2)

                hprofit = Math.Round(hprofit - (hprofit / 100 * com), 2)

                array_profit(ff) = hprofit
                winners = winners + 1

            Else

                ' Anything not counted as a win, Awaits included, loses the one-unit stake.
                array_profit(ff) = -bank

            End If

            bets = bets + 1

            profit = Math.Round(profit + array_profit(ff), 2)

            array_cprofit(ff) = Math.Round(profit, 2)

            Dim checkday1 As Date = array_date(ff)

            ' A row is flagged New Day when the next input row falls on a later calendar date; the
            ' last row is flagged when today is later than its date.
            If ff < rec Then
                Dim nextdate As Date = data.Rows(ff + 1)("Date")
                If nextdate.Date > checkday1.Date Then array_sessionflag(ff) = "New Day"
            Else
                If runday.Date > checkday1.Date Then array_sessionflag(ff) = "New Day"
            End If

            Dim objNewRow As DataRow
            objNewRow = table.NewRow
            objNewRow("No.") = ff + 1
            objNewRow("Date") = array_date(ff)
            objNewRow("Race Dets") = array_raceref(ff)
            objNewRow("Selection") = array_horse(ff)
            objNewRow("Bet Ref") = array_index(ff)
            objNewRow("MarketID") = array_marketid(ff)
            objNewRow("Odds") = array_odds(ff)
            objNewRow("Stake") = array_stake(ff)
            objNewRow("Result") = array_result(ff)
            objNewRow("Profit") = array_profit(ff)
            objNewRow("C.Profit") = array_cprofit(ff)
            objNewRow("Flag") = array_sessionflag(ff)
            table.Rows.Add(objNewRow)
            ff = ff + 1
        Next

        ' bets is at least 1 here; e.g. 3 winners in 8 bets gives 37.5.
        Dim strikerate As Double = Math.Round(100 / bets * winners, 2)

        table.ExtendedProperties.Add("totalbets", bets)
        table.ExtendedProperties.Add("strikerate", strikerate)
        table.ExtendedProperties.Add("cprofit", profit)

        Return table


    End Function

End Module
