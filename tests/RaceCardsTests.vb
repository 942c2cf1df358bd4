' The race-card window against the race-card stand-in, as a registered user: today's races, the
' picked race's runners, and a runner added from its name to a ticked system.
Imports System.Reflection
Imports Newtonsoft.Json.Linq

''' <summary>
''' Opens the race-card window over three served cards and checks its race list, the runner rows of
''' the race it shows first, and one runner's details. Two cards share the Ascot 14:30 race and one
''' is at York. Clicking a runner's name opens a modal selection dialog. A timer started before the
''' click answers that dialog by ticking System 2 and confirming. The runner then lands in
''' userselections2 in capitals.
''' </summary>
Public Class RaceCardsTests
    Private Shared ReadOnly today As String = UkNow().ToString("yyyy-MM-dd")

    Public Sub New()
        Dim cards As String = autoschedulemodule.addincludes("")
        ' The Ascot race holds Alpha as Number 2 and Charlie as Number 1, and the York race holds
        ' Bravo alone.
        ServeRecords(New Dictionary(Of String, JArray) From {
            {"daily", New JArray(Card(cards, {{"Horse", "Alpha Runner"}, {"RaceDate", today}, {"DateTime", today & " 14:30:00"}, {"RaceMeet", "Ascot"}, {"Number", 2},
                                              {"OR", 92}, {"WeightLBs", 133}, {"PriceD", 3.5}, {"Jockey", "A Jockey"}}),
                                 Card(cards, {{"Horse", "Bravo Runner"}, {"RaceDate", today}, {"DateTime", today & " 15:00:00"}, {"RaceMeet", "York"}, {"Number", 1}}),
                                 Card(cards, {{"Horse", "Charlie Runner"}, {"RaceDate", today}, {"DateTime", today & " 14:30:00"}, {"RaceMeet", "Ascot"}, {"Number", 1}}))}})
        FreshProgramFolder()
    End Sub

    <Fact>
    Public Sub RaceCardShowsThePickedRaceAndAddsARunnerToATickedSystem()
        Dim cards As racecards = Global.LANTAVAN.My.MyProject.Forms.racecards
        cards.Show()
        Try
            ' Each race appears once as "time meeting", even though two cards share the Ascot
            ' race.
            Assert.Equal({"14:30 Ascot", "15:00 York"}, cards.racelist.Items.Cast(Of String).ToArray())
            Dim runners As horsedata() = cards.cardpanel.Controls.OfType(Of horsedata).ToArray()
            ' Charlie is served after Alpha but comes first, so the rows follow Number.
            Assert.Equal({"Charlie Runner", "Alpha Runner"}, runners.Select(Function(r) r.horsename.Text).ToArray())
            ' The values are worked from Alpha's card: 133 lb gives 9 st 7 lb, and a decimal price
            ' of 3.5 gives 2.5 to 1, so 5/2.
            Assert.Equal({"OR:92", "9-7", "5/2", "A Jockey"}, {runners(1).officialr.Text, runners(1).weight.Text, runners(1).earlyodds.Text, runners(1).jockey.Text})

            userselections2.Clear()
            ' The timer ticks on the UI thread, so it still fires while the click below blocks
            ' inside the modal dialog.
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog As SelectionDialogAdv = Global.LANTAVAN.My.MyProject.Forms.SelectionDialogAdv
                    ' Ticks that arrive before the dialog is shown do nothing.
                    If Not dialog.Visible Then Exit Sub
                    ' The timer is disposed on the first tick that finds the dialog, so it answers
                    ' only once.
                    timer.Dispose()
                    dialog.system2tick.Checked = True
                    dialog.ButtonX4.PerformClick()
                End Sub
            timer.Start()
            ' OnClick is protected, so it is called through reflection. This raises the label's
            ' Click as a real click would, and the call returns only once the dialog has closed.
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(runners(1).horsename, {EventArgs.Empty})
            Assert.Equal({"ALPHA RUNNER"}, userselections2.Cast(Of String).ToArray())
        Finally
            cards.Close()
        End Try
    End Sub
End Class
