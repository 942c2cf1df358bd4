''' <summary>
''' The greyhound race-card window: the anchor dogdata places SelectionDialogAdvDogs against. It
''' shows today's greyhound cards (greyhoundhunter.dogcardsurl), one race at a time (picked in
''' racelist), one dogdata a runner.
''' </summary>
Public Class racecardsdog
    ''' <summary>
    ''' The runners of each race of today's cards, under the race's text in racelist.
    ''' </summary>
    Dim races As New Dictionary(Of String, List(Of DataRow))

    ''' <summary>
    ''' Lists today's races in racelist ("HH:mm Meeting", in time order), for registered users only
    ''' as the hunter's query is, and shows the first.
    ''' </summary>
    Private Sub racecardsdog_Load(sender As Object, e As EventArgs) Handles Me.Load
        racecards.listtodaysraces(Me, racelist, races, greyhoundhunter.dogcardsurl)
    End Sub

    ''' <summary>
    ''' Shows the picked race's runners in trap order. The cards carry no track strike rates,
    ''' breeding or comments, so those labels are left out.
    ''' </summary>
    Private Sub racelist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles racelist.SelectedIndexChanged
        cardpanel.SuspendLayout()
        For Each old As Control In cardpanel.Controls.Cast(Of Control).ToList
            old.Dispose()
        Next
        For Each row As DataRow In races(racelist.SelectedItem.ToString).OrderBy(Function(r) Val(r("Trap").ToString))
            Dim runner As New dogdata
            runner.no.Text = row("Trap").ToString
            runner.earlyoddsd.Text = row("PriceD").ToString
            runner.horsename.Text = row("Dog").ToString
            runner.sex.Text = "(" & row("Sex").ToString & ")"
            runner.age.Text = row("Age").ToString
            runner.best.Text = "BEST:" & row("Best").ToString
            runner.tips.Text = row("Tips").ToString & " Tips"
            runner.speed.Text = "TS:" & row("TS").ToString
            runner.averagesplittrackdist.Text = "ASTD:" & row("ASTD").ToString
            runner.course.Visible = False
            runner.distance.Visible = False
            runner.coursedistance.Visible = False
            runner.comments.Text = ""
            runner.trainer.Text = row("Trainer").ToString
            runner.siredam.Text = ""
            runner.form.Text = row("Form").ToString
            cardpanel.Controls.Add(runner)
        Next
        cardpanel.ResumeLayout()
    End Sub
End Class
