Imports System.Net
''' <summary>
''' The horse race-card window: the anchor horsedata places SelectionDialogAdv against. It shows
''' today's cards from the race-card API the hunter asks, one race at a time (picked in racelist),
''' one horsedata a runner.
''' </summary>
Public Class racecards
    ''' <summary>
    ''' The runners of each race of today's cards, under the race's text in racelist.
    ''' </summary>
    Dim races As New Dictionary(Of String, List(Of DataRow))

    ''' <summary>
    ''' Today's records (UK date) of the race-card API table at url, asked with the hunter's
    ''' headers (TYPE 0, cards). A failure is logged and gives an empty table.
    ''' </summary>
    Private Shared Function todayscards(url As String) As DataTable
        Dim todaysdate As Date = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")
        Try
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim req As WebRequest = WebRequest.Create(url & "?filter=RaceDate,eq," & todaysdate.ToString("yyyy-MM-dd"))
            req.Headers.Add("Authorization", "Basic " + Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(appvariables.apiuser & ":" & appvariables.apikey)))
            req.Headers("USER") = appvariables.email
            req.Headers("SERIALID") = appvariables.serialid
            req.Headers("TYPE") = "0"
            req.Timeout = 5000
            Using sr As New IO.StreamReader(req.GetResponse().GetResponseStream())
                Return autoschedulemodule.GetDataTableFromJsonStringRaceCards(sr.ReadToEnd())
            End Using
        Catch ex As Exception
            savelog("Race Cards error - " & ex.Message)
            Return New DataTable
        End Try
    End Function

    ''' <summary>
    ''' Lists today's races in racelist ("HH:mm Meeting", in time order), as the hunter's query is
    ''' for registered users only, and shows the first.
    ''' </summary>
    Private Sub racecards_Load(sender As Object, e As EventArgs) Handles Me.Load
        listtodaysraces(Me, racelist, races, "https://www.racecards.example/RaceCards/api.php/records/daily")
    End Sub

    ''' <summary>
    ''' The race-card windows' start: for registered users only, today's cards at url grouped into
    ''' races by "HH:mm Meeting" in time order, listed in racelist with the first picked; else a
    ''' notice that there are none.
    ''' </summary>
    Shared Sub listtodaysraces(owner As Form, racelist As ComboBox, races As Dictionary(Of String, List(Of DataRow)), url As String)
        If appvariables.isregistered = False Then
            MessageBox.Show("This feature is only available to active LANTAVAN subscribers.")
            Exit Sub
        End If
        Dim cards As DataTable = todayscards(url)
        If cards.Columns.Contains("DateTime") Then
            For Each row As DataRow In cards.Select("", "DateTime ASC")
                Dim race As String = Format(CDate(row("DateTime")), "HH:mm") & " " & row("RaceMeet").ToString
                If races.ContainsKey(race) = False Then
                    races.Add(race, New List(Of DataRow))
                    racelist.Items.Add(race)
                End If
                races(race).Add(row)
            Next
        End If
        If racelist.Items.Count > 0 Then
            racelist.SelectedIndex = 0
        Else
            DevComponents.DotNetBar.ToastNotification.Show(owner, "No Race Cards found. Try again later.", Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        End If
    End Sub

    ''' <summary>
    ''' Shows the picked race's runners in race-card number order.
    ''' </summary>
    Private Sub racelist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles racelist.SelectedIndexChanged
        cardpanel.SuspendLayout()
        For Each old As Control In cardpanel.Controls.Cast(Of Control).ToList
            old.Dispose()
        Next
        For Each row As DataRow In races(racelist.SelectedItem.ToString).OrderBy(Function(r) Val(r("Number").ToString))
            Dim runner As New horsedata
            runner.no.Text = row("Number").ToString
            runner.draw.Text = "(" & row("Stall").ToString & ")"
            runner.horsename.Text = row("Horse").ToString
            runner.dslr.Text = row("DSLR").ToString
            runner.officialr.Text = "OR:" & row("OR").ToString
            runner.RPR.Text = "RPR:" & row("RPR").ToString
            runner.speed.Text = "TS:" & row("TS").ToString
            runner.mr.Text = "MR:" & row("MerlinR").ToString
            runner.pp.Text = "PR:" & row("Predicted").ToString
            runner.course.Visible = row("C").ToString <> ""
            runner.distance.Visible = row("Di").ToString <> ""
            runner.coursedistance.Visible = row("CD").ToString <> ""
            runner.bf.Visible = row("BF").ToString <> ""
            runner.tips.Text = row("Tips").ToString & " Tips"
            runner.jockey.Text = row("Jockey").ToString
            runner.trainer.Text = row("Trainer").ToString
            runner.form.Text = row("Form").ToString
            runner.age.Text = row("Age").ToString
            ' Stones and pounds, as a race card gives the weight: 133 lb is 9-7.
            runner.weight.Text = Val(row("WeightLBs").ToString) \ 14 & "-" & Val(row("WeightLBs").ToString) Mod 14
            runner.earlyoddsd.Text = row("PriceD").ToString
            runner.earlyodds.Text = If(IsDBNull(row("PriceD")), "", fraction(CDbl(row("PriceD"))))
            runner.comments.Text = ""
            cardpanel.Controls.Add(runner)
        Next
        cardpanel.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Decimal odds as fractional odds with the smallest denominator up to 20 that gives them
    ''' (3.5 is 5/2, 1.91 is 10/11); else the winnings to one.
    ''' </summary>
    Shared Function fraction(decimalodds As Double) As String
        For denominator As Integer = 1 To 20
            Dim numerator As Double = (decimalodds - 1) * denominator
            If Math.Abs(numerator - Math.Round(numerator)) < 0.01 Then Return Math.Round(numerator) & "/" & denominator
        Next
        Return Math.Round(decimalodds - 1, 2) & "/1"
    End Function
End Class
