' The single-bet market rules (whichmarkets) and the bet timer (checkforresults) the placement and
' results loops call.
Public Class SingleBetRulesTests

    <Fact>
    Public Sub FirstBlockWhoseRulesPassGivesTheMarketAndANoBetBoxStopsTheFallThrough()
        ' The reset defaults: back odds of at least 1.01 bet WIN, otherwise no bet.
        Dim s As New stakingvar With {.criteria1on = True, .criteria1market = 0, .criteria1operator = 0, .criteria1odds = 1.01,
                                      .criteria5market = 0, .criteria6nobet = True,
                                      .criteria7on = True, .criteria7market = 0, .criteria7operator = 1, .criteria7odds = 1000,
                                      .criteria11market = 3, .criteria12nobet = True}
        Assert.Equal(1, whichmarkets.checkwhichmarket("A", 3.5, 1.6, 1.4, 0, s))
        Assert.Equal(0, whichmarkets.checkwhichmarket("A", 0, 0, 0, 0, s))
        ' With the first block's no-bet box clear, a place price under 2 in the second block splits
        ' WIN and PLACE (code 14); a higher one ends in the second block's no bet (10).
        s.criteria1odds = 5 : s.criteria6nobet = False
        s.criteria7market = 1 : s.criteria7odds = 2
        Assert.Equal(14, whichmarkets.checkwhichmarket("A", 3.5, 1.6, 1.4, 0, s))
        Assert.Equal(10, whichmarkets.checkwhichmarket("A", 3.5, 2.2, 1.4, 0, s))
    End Sub

    <Fact>
    Public Sub BetTimerRunsOutForTheSystemThatPlacedTheBet()
        system4variables.bettimer = True
        system4variables.bettimervalue = 600
        system5variables.bettimer = False
        Dim placed As Integer = placethebets.getunixtimestamp()
        Assert.True(checkforresults.checktimeandresultbackground({"B1", "System4", CStr(placed - 601), "System4"}))
        Assert.False(checkforresults.checktimeandresultbackground({"B2", "System4", CStr(placed - 30), "System4"}))
        Assert.False(checkforresults.checktimeandresultbackground({"B3", "System5", CStr(placed - 9000), "System5"}))
    End Sub

End Class
