' Turns a table of settled bets into a display table at a flat stake of 1, working out each bet's
' profit, a running total and a flag on the last bet of each day. Each input row is copied into
' parallel arrays, priced by whether its result counts as a win and whether its selection text
' carries one of four tags, then written out as one output row. Totals are passed back in the
' returned table's ExtendedProperties under "totalbets", "strikerate" and "cprofit".
Option Explicit On
Option Infer Off

Imports System.Data

Module viewerlaysimple


    ''' <summary>
    ''' Input rows must have the columns Date, RaceDets, BetRef, MarketID, Selection, Odds and
    ''' Result, with values that convert to date, string and double; com is a commission percentage
    ''' taken off winning bets only.
    ''' </summary>
    Public Function runviewerlaysimple(data As DataTable, com As Double) As DataTable

        Dim outdatatable As New DataTable
        outdatatable.Columns.Clear()
        outdatatable.Rows.Clear()

        outdatatable.Columns.Add("No.", GetType(Integer))
        outdatatable.Columns.Add("Date", GetType(DateTime))
        outdatatable.Columns.Add("Race Dets", GetType(String))
        outdatatable.Columns.Add("Selection", GetType(String))
        outdatatable.Columns.Add("Bet Ref", GetType(String))
        outdatatable.Columns.Add("MarketID", GetType(String))
        outdatatable.Columns.Add("Odds", GetType(Double))
        outdatatable.Columns.Add("Stake", GetType(Double))
        outdatatable.Columns.Add("Result", GetType(String))
        outdatatable.Columns.Add("Profit", GetType(Double))
        outdatatable.Columns.Add("C.Profit", GetType(Double))
        outdatatable.Columns.Add("Flag", GetType(String))


        Dim fstake As Double
        ' The stake is always 1, so Profit and C.Profit are in stake units.
        fstake = 1
        Dim cprofit As Double = Math.Round(0)
        Dim betscount As Integer = 0
        Dim strikecount As Integer = 0

        Dim arraysize As Integer = (data.Rows.Count - 1)

        ' With no input rows, the same three properties are set to zero and an empty table with
        ' columns is returned, so callers can read them whatever the input.
        If arraysize = -1 Then
            outdatatable.ExtendedProperties.Add("totalbets", 0)
            outdatatable.ExtendedProperties.Add("strikerate", 0)
            outdatatable.ExtendedProperties.Add("cprofit", cprofit)
            Return outdatatable
        End If

        Dim nowdate As DateTime = DateTime.Now
        ' The current time is shifted by a configured number of hours so that it matches the clock
        ' of the bet dates when flagging the last row.
        nowdate = nowdate.AddHours(databasecreates.profilesettings1.grussgmt)

        Dim betdate(arraysize) As DateTime

        Dim betref(arraysize), raceDets(arraysize), marketid(arraysize), selection(arraysize) As String

        Dim odds(arraysize), stake(arraysize) As Double

        Dim result(arraysize) As String

        Dim profit(arraysize), cumprofit(arraysize) As Double

        Dim dayflag(arraysize) As String

        Dim counter As Integer = 0

        For Each cr As DataRow In data.Rows

            betdate(counter) = CDate(cr("Date"))
            raceDets(counter) = CStr(cr("RaceDets"))
            betref(counter) = CStr(cr("BetRef"))
            marketid(counter) = CStr(cr("MarketID"))
            selection(counter) = CStr(cr("Selection"))
            odds(counter) = CDbl(cr("Odds"))
            result(counter) = CStr(cr("Result"))
            profit(counter) = 0
            stake(counter) = fstake

            ' Tagged wins pay odds minus stake (odds 4 gives 3); any other win pays the stake
            ' itself, 1.
            If result(counter) = "Won" Or result(counter) = "Assume Won" Then
                Dim winprofit As Double = 0
                If InStr(selection(counter), "#SBP") > 0 Then
                    winprofit = Math.Round(fstake * odds(counter) - fstake, 2)
                ElseIf InStr(selection(counter), "#SBE") > 0 Then
                    winprofit = Math.Round(fstake * odds(counter) - fstake, 2)
                ElseIf InStr(selection(counter), "#DP") > 0 Then
                    winprofit = Math.Round(fstake * odds(counter) - fstake, 2)
                ElseIf InStr(selection(counter), "#DS") > 0 Then
                    winprofit = Math.Round(fstake * odds(counter) - fstake, 2)
                Else
                    winprofit = Math.Round(fstake, 2)
                End If
                ' Commission comes off the win, for example 3 at com 5 gives 3 - 0.15 = 2.85, and
                ' an untagged win gives 0.95.
                winprofit = Math.Round(winprofit - winprofit / 100 * com, 2)
                profit(counter) = winprofit
                strikecount += 1
            Else
                Dim lossprofit As Double = 0
                If InStr(selection(counter), "#SBP") > 0 Then
                    lossprofit = Math.Round(odds(counter) * fstake - fstake, 2)
                ElseIf InStr(selection(counter), "#SBE") > 0 Then
                    lossprofit = Math.Round(odds(counter) * fstake - fstake, 2)
                ElseIf InStr(selection(counter), "#DP") > 0 Then
                    lossprofit = Math.Round(odds(counter) * fstake - fstake, 2)
                ElseIf InStr(selection(counter), "#DS") > 0 Then
                    lossprofit = Math.Round(odds(counter) * fstake - fstake, 2)
                Else
                    ' An untagged loss costs odds minus stake, so odds 4 gives -3.
                    lossprofit = -Math.Round(fstake * odds(counter) - fstake, 2)
                End If
                ' Tagged loss amounts are worked out as positive and then made negative here, so
                ' with odds above 1 both loss branches give the same value.
                If lossprofit > 0 Then lossprofit *= -1
                profit(counter) = lossprofit
            End If

            betscount += 1
            ' The running total is rounded at every step, so C.Profit is a sum of values that were
            ' each already rounded.
            cprofit = Math.Round(cprofit + profit(counter), 2)
            cumprofit(counter) = Math.Round(cprofit, 2)

            Dim thisdate As DateTime = betdate(counter)
            Dim nextdate As DateTime
            ' A row is flagged "New Day" when the next row falls on a later calendar day, so the
            ' flags are only right if the rows come in date order. The last row is instead
            ' compared against the shifted current date.
            If counter < arraysize Then
                nextdate = CDate(data.Rows(counter + 1)("Date"))
                If nextdate.Date > thisdate.Date Then dayflag(counter) = "New Day"
            Else
                If nowdate.Date > thisdate.Date Then dayflag(counter) = "New Day"
            End If

            Dim newrow As DataRow = outdatatable.NewRow()
            newrow("No.") = counter + 1
            newrow("Date") = betdate(counter)
            newrow("Race Dets") = raceDets(counter)
            newrow("Selection") = selection(counter)
            newrow("Bet Ref") = betref(counter)
            newrow("MarketID") = marketid(counter)
            newrow("Odds") = odds(counter)
            newrow("Stake") = stake(counter)
            newrow("Result") = result(counter)
            newrow("Profit") = profit(counter)
            newrow("C.Profit") = cumprofit(counter)
            newrow("Flag") = dayflag(counter)
            outdatatable.Rows.Add(newrow)

            counter += 1

        Next

        ' betscount is at least 1 here because empty input returned early. For example, 3 wins out
        ' of 8 bets gives 100 / 8 * 3 = 37.5.
        Dim strikerate As Double = Math.Round(100 / betscount * strikecount, 2)
        outdatatable.ExtendedProperties.Add("totalbets", betscount)
        outdatatable.ExtendedProperties.Add("strikerate", strikerate)
        outdatatable.ExtendedProperties.Add("cprofit", cprofit)
        Return outdatatable

    End Function

End Module
