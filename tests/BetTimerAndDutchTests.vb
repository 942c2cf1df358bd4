' A system's Bet Result/Timer and Dutch Bets Advanced Settings, saved through their windows from
' its Series & Settings, read back and used by the betting loop against the betting host stand-in,
' as a registered user on a fresh program folder.
Imports System.Data.SQLite

Public Class BetTimerAndDutchTests

    Private ReadOnly screen As mainscreen
    Private ReadOnly datafile As String
    Private ReadOnly data As XDocument

    Public Sub New()
        FreshProgramFolder()
        ' Made after ProgramSetup has kept the runner's synchronization context.
        screen = Global.LANTAVAN.My.MyProject.Forms.mainscreen
        screen.Show()
        changeprof("Default")
        ' A data file for the host: one Ascot race off in two minutes, its WIN and PLACE markets.
        datafile = Path.Combine(dblink, "bahost.xml")
        Dim start As String = DateTime.Now.AddMinutes(2).ToString("yyyy-MM-ddTHH:mm:ss")
        Dim runners As String() = {"Bold Harrier", "Copper Lantern", "Misty Vale", "Quiet Storm"}
        Dim prices As Double() = {3.2, 4.5, 6, 9.8}
        data = New XDocument(<bahost>
                                 <betfair port="8000">
                                     <node id="7" name="Horse Racing">
                                         <node id="1001" name="GB">
                                             <node id="1101" name="Ascot">
                                                 <%= From m In {0, 1} Select
                                                     <market id=<%= 1100001 + m %> name=<%= {"2m4f Hcap Chs", "To Be Placed"}(m) %> start=<%= start %> numberOfWinners=<%= 1 + m %>>
                                                         <%= From r In {0, 1, 2, 3} Select <runner name=<%= runners(r) %> back=<%= prices(r) / (1 + m) %> lay=<%= prices(r) / (1 + m) + 0.1 %> matched="500"/> %>
                                                     </market> %>
                                             </node>
                                         </node>
                                     </node>
                                 </betfair>
                             </bahost>)
        data.Save(datafile)
    End Sub

    ''' <summary>Opens System 1's Series &amp; Settings and from its tab strip the window of the item.</summary>
    Private Sub SystemOneWindow(Of T As Form)(item As Func(Of universal, DevComponents.DotNetBar.BaseItem), settings As Action(Of T))
        Answer(Of universal)(
            Sub(series)
                Answer(settings)
                ClickItem(item(series))
                series.Close()
            End Sub)
        screen.ButtonX3.PerformClick()
    End Sub

    Private Shared Function Logged() As String()
        Using conn As New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")
            conn.Open()
            Using read = New SQLiteCommand("SELECT Selection || '|' || BetType || '|' || Result FROM log ORDER BY Selection", conn).ExecuteReader()
                Dim rows As New List(Of String)
                While read.Read()
                    rows.Add(read.GetString(0))
                End While
                Return rows.ToArray()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Connects to the host, switches System 1 on with the given selections (its real stake, bets
    ''' within five minutes of the off) and runs the check while the loop goes on.
    ''' </summary>
    Private Sub BetWithSystemOne(selections As String(), check As Action)
        system1variables.useteststake = False
        system1variables.betplacement = 300
        system1variables.autosystem1 = True
        userselections1.Clear()
        userselections1.AddRange(selections)
        clearplacedselections()
        Environment.SetEnvironmentVariable("BAHOST_DATA", datafile)
        Try
            screen.connection.Value = True
            Assert.True(con)
            ' Loading the races asks the licence server again, which refuses here.
            appvariables.isregistered = True
            screen.switch1.Value = True
            Assert.True(system1)
            check()
        Finally
            screen.switch1.Value = False
            screen.connection.Value = False
            Environment.SetEnvironmentVariable("BAHOST_DATA", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub BetTimerAssumesTheResultUntilTheHostGivesIt()
        appvariables.isregistered = True
        ' Bet Result/Timer: after 1 second with no result a bet is assumed won, and assumed results
        ' are updated once the host has them.
        SystemOneWindow(Of betresults)(
            Function(s) s.ButtonItem3,
            Sub(timer)
                timer.bettimercheck.Value = True
                timer.bettimerv.Value = 1
                timer.bettimerassumewon.Checked = True
                timer.bettimerupdatecheck.Checked = True
                timer.ButtonX8.PerformClick()
            End Sub)
        Dim saved As stakingvar = getsettings("Default", "System1")
        Assert.Equal({True, True, True}, {saved.bettimer, saved.bettimerassumewin, saved.bettimerupdate})
        Assert.Equal(1, saved.bettimervalue)

        ' A single bet in the WIN market.
        system1variables.criteria5market = 0
        BetWithSystemOne(
            {"BOLD HARRIER"},
            Sub()
                Assert.True(PumpUntil(Function() Logged().Length > 0, 30), "no bet placed")
                Assert.True(PumpUntil(Function() Logged()(0) = "Bold Harrier|WIN|Assume Won", 10), Logged()(0))
                ' The race is run: Copper Lantern wins.
                For Each market As XElement In data.Descendants("market")
                    market.SetAttributeValue("result", If(market.Attribute("numberOfWinners").Value = "1", "Copper Lantern", "Copper Lantern;Misty Vale"))
                Next
                data.Save(datafile)
                Assert.True(PumpUntil(Function() Logged()(0) = "Bold Harrier|WIN|Lost", 10), Logged()(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub DutchBetTakesEachSelectionsMarketFromItsSettings()
        appvariables.isregistered = True
        ' Dutch Bets Advanced Settings: the second shortest selection is bet in the PLACE market.
        SystemOneWindow(Of Multiplebetsadv)(
            Function(s) s.ButtonItem4,
            Sub(dutch)
                dutch.sel2place1.SelectedIndex = 1
                dutch.ButtonX1.PerformClick()
            End Sub)
        Assert.Equal(1, getsettings("Default", "System1").sel2place1v)

        BetWithSystemOne(
            {"BOLD HARRIER", "COPPER LANTERN"},
            Sub()
                Assert.True(PumpUntil(Function() Logged().Length = 2, 30), "no Dutch bet placed")
                Assert.Equal({"Bold Harrier|WIN|Awaits", "Copper Lantern|PLACE|Awaits"}, Logged())
            End Sub)
    End Sub
End Class
