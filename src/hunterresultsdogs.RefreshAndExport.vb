''' <summary>
''' Back Test Results Expanded: the greyhound hunter's back-test (backtest, handed over by its Analysis
''' button) as bets in the market, odds range, part and bet type picked, single or Dutch
''' (hunterresultsview), with its totals and graph, exports and the additional breakdown.
''' </summary>
Partial Public Class hunterresultsdogs
    Inherits System.Windows.Forms.Form

    Public backtest As New DataTable

    Sub refreshresults()
        finaltable = showresults(backtest, "Dog", resultsgrid, win1, {option1, option2, option3}, comm.Value, min.Value, max.Value,
                                 typedrop, manydrop, nobets, strike, winprofit, zg2)
    End Sub

    Private Sub hunterresultsdogs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        typedrop.SelectedIndex = 0
        manydrop.SelectedIndex = 0
        refreshresults()
        firstload = False
    End Sub

    Private Sub refresh_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click, ButtonX21.Click
        refreshresults()
    End Sub

    ' The radio box checked refreshes, once the others of its group are cleared.
    Private Sub options_CheckedChanged(sender As Object, e As EventArgs) Handles option1.CheckedChanged, option2.CheckedChanged, option3.CheckedChanged, win1.CheckedChanged, place1.CheckedChanged
        If firstload Or Not CType(sender, CheckBox).Checked Then Exit Sub
        For Each box As CheckBox In If(sender Is win1 Or sender Is place1, {win1, place1}, {option1, option2, option3})
            If box IsNot sender Then box.Checked = False
        Next
        refreshresults()
    End Sub

    Private Sub ButtonX18_Click(sender As Object, e As EventArgs) Handles ButtonX18.Click
        exportxlsx(finaltable, SaveFileDialog1)
    End Sub

    Private Sub ButtonX15_Click(sender As Object, e As EventArgs) Handles ButtonX15.Click
        exportcsv(finaltable, SaveFileDialog1)
    End Sub

    Private Sub ButtonX19_Click(sender As Object, e As EventArgs) Handles ButtonX19.Click
        copytable(finaltable, Me)
    End Sub

    Private Sub topscroll_Click(sender As Object, e As EventArgs) Handles topscroll.Click
        If resultsgrid.Rows.Count > 0 Then resultsgrid.CurrentCell = resultsgrid.Item(0, 0)
    End Sub

    Private Sub bottomscroll_Click(sender As Object, e As EventArgs) Handles bottomscroll.Click
        If resultsgrid.Rows.Count > 0 Then resultsgrid.CurrentCell = resultsgrid.Item(0, resultsgrid.Rows.Count - 1)
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        hunterresultsvariables.resultsexportedbycourse = finaltable
        Using breakdown As New huntercourse
            breakdown.ShowDialog(Me)
        End Using
    End Sub

End Class
