' A system's session stop loss, set in its Session Targets & Stop Loss window, switches it off in the
' betting loop once its session loses past it, connected to the betting host stand-in, as a
' registered user on a fresh program folder.

Public Class TargetsTests

    Private ReadOnly screen As mainscreen

    Public Sub New()
        FreshProgramFolder()
        ' Made after ProgramSetup has kept the runner's synchronization context.
        screen = Global.LANTAVAN.My.MyProject.Forms.mainscreen
        screen.Show()
        changeprof("Default")
    End Sub

    <Fact>
    Public Sub GlobalTargetShowsEachSystemsCumulativeTotal()
        ' After a start (the constructor's changeprof), System 2's Series & Settings shows its plan's
        ' cumulative total; Global LANTAVAN ▸ Global Target/StopLoss shows the same for each system, all
        ' on the default plan.
        Dim shown As String = ""
        Answer(Of universal)(
            Sub(series)
                shown = series.cumtext.Text
                series.Close()
            End Sub)
        screen.ButtonX13.PerformClick()
        Using form As New appsettings
            form.Show()
            form.SideNavItem2.Checked = True
            Assert.Equal("100", shown)
            Assert.Equal(Enumerable.Repeat(shown, 8), {form.tot1v, form.tot2v, form.tot3v, form.tot4v, form.tot5v, form.tot6v, form.tot7v, form.tot8v}.Select(Function(l) l.Text))
            ' Eight systems of 100 at the default 1 percent.
            form.ButtonX8.PerformClick()
            Assert.Equal(8.0, form.daytargetvalue.Value)
        End Using
    End Sub

    <Fact>
    Public Sub SessionStopLossSwitchesTheSystemOff()
        appvariables.isregistered = True
        ' System 2's Series & Settings ▸ Targets & Stop Loss: a fixed stop loss of 3, not switched back
        ' on.
        Answer(Of universal)(
            Sub(series)
                Answer(Of sessionstats2)(
                    Sub(limits)
                        limits.SideNavItem1.Checked = True
                        limits.seriesstopcheck.Value = True
                        limits.seriesstopfixedcheck.Checked = True
                        limits.seriesfixedstopvalue.Value = 3
                        limits.seriesstoplosscheckdo.Checked = False
                        limits.ButtonX4.PerformClick()
                    End Sub)
                ClickItem(series.ButtonItem2)
                series.Close()
            End Sub)
        screen.ButtonX13.PerformClick()
        Dim saved As stakingvar = getsettings("Default", "System2")
        Assert.Equal({True, True, False}, {saved.seriesstop, saved.seriesstopfixed, saved.seriesstopdo})
        Assert.Equal(3.0, saved.seriesfixstop)

        ' System 2's lost bets earlier today, in its series: a dutch on the 14:30 Ascot (two legs of one
        ' batch) whose second leg was recorded after a single on the 14:35 York.
        Dim today As String = DateTime.Today.ToString("yyyy-MM-dd")
        For Each bet As String() In {New String() {"00:00:01", "14:30 Ascot", "1.1", "1700000000#DS", "Bold Harrier"},
                                     New String() {"00:00:02", "14:35 York", "1.2", "1700000001", "Red Fox"},
                                     New String() {"00:00:03", "14:30 Ascot", "1.1", "1700000000#DS", "Copper Lantern"}}
            addrow(today & " " & bet(0), "System2", bet(1), bet(2), bet(3), "T-" & bet(4), "BACK", bet(4), 4.5, 2, "Lost", "WIN", CStr(system2flag), "", "", 0, 0, "System2", 1)
        Next

        ' Connected to the host (a race two hours off) with System 2 switched on and no selections.
        Dim datafile As String = Path.Combine(dblink, "bahost.xml")
        Dim start As String = DateTime.Now.AddHours(2).ToString("yyyy-MM-ddTHH:mm:ss")
        Call <bahost>
                 <betfair port="8000">
                     <node id="7" name="Horse Racing">
                         <node id="1001" name="GB">
                             <node id="1101" name="Ascot">
                                 <market id="1100001" name="2m4f Hcap Chs" start=<%= start %> numberOfWinners="1">
                                     <runner name="Bold Harrier" back="3.2" lay="3.3" matched="500"/>
                                     <runner name="Copper Lantern" back="4.5" lay="4.7" matched="500"/>
                                 </market>
                             </node>
                         </node>
                     </node>
                 </betfair>
             </bahost>.Save(datafile)
        Environment.SetEnvironmentVariable("BAHOST_DATA", datafile)
        userselections2.Clear()
        Try
            screen.connection.Value = True
            Assert.True(con)
            ' Loading the races asks the licence server again, which refuses here.
            appvariables.isregistered = True
            screen.switch2.Value = True
            Assert.True(system2)

            ' Its plan stakes 2 a bet: one lost bet leaves the session within the stop loss, a second takes
            ' it past.
            For Each bet As Integer In {1, 2}
                AddLostBet("System2", "Copper Lantern", 4.5)
                Assert.Equal(bet = 2, PumpUntil(Function() Not system2, 3))
            Next
            Assert.Equal(-4.0, system2sessionprofit)
            Assert.False(screen.switch2.Value)
            Assert.Equal("STOP LOSS", screen.system2status.Text)
        Finally
            screen.switch2.Value = False
            screen.connection.Value = False
            Environment.SetEnvironmentVariable("BAHOST_DATA", Nothing)
        End Try
    End Sub
End Class
