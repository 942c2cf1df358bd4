' The betting loop (mainscreen.Loop.vb) against the betting host stand-in: connecting loads the
' races from the data file, a switched-on system whose selection runs in the next race bets its
' stake within its bet time, and the result written into the data file settles the bet. A system of
' the Steamers & Drifters automated type picks the runner whose recorded price drifts.
Imports System.Data.SQLite

Public Class BettingLoopTests

    Private Shared Function Logged(sql As String) As Object
        Using conn As New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")
            conn.Open()
            Return New SQLiteCommand(sql, conn).ExecuteScalar()
        End Using
    End Function

    ''' <summary>One exchange's race: a win and a place market of four runners, off in two minutes.</summary>
    Private Shared Function Race(exchange As String, port As String, ids As Integer(), names As String(), start As String) As XElement
        Dim prices As Double() = If(exchange = "betfair", {3.2, 4.5, 6, 9.8}, {3.25, 4.5, 6, 10})
        Dim runners As String() = {"Bold Harrier", "Copper Lantern", "Misty Vale", "Quiet Storm"}
        Return <<%= exchange %> port=<%= port %>>
                   <node id=<%= ids(0) %> name="Horse Racing">
                       <node id=<%= ids(1) %> name=<%= names(0) %>>
                           <node id=<%= ids(2) %> name="Ascot">
                               <%= From m In {0, 1} Select
                                   <market id=<%= ids(3) + m %> name=<%= names(1 + m) %> start=<%= start %> numberOfWinners=<%= 1 + m %>>
                                       <%= From r In {0, 1, 2, 3} Select <runner name=<%= runners(r) %> back=<%= prices(r) / (1 + m) %> lay=<%= prices(r) / (1 + m) + 0.1 %> matched="500"/> %>
                                   </market> %>
                           </node>
                       </node>
                   </node>
               </>
    End Function

    <Theory>
    <InlineData(0, "D alembert", 0, "2.0|3.2", "Copper Lantern", "Lost", -2.0, 4.0)>
    <InlineData(1, "D alembert", 0, "2.0|3.25", "Bold Harrier", "Won", 4.5, 2.0)>
    <InlineData(0, "Lay Level/Perc.", 3, "0.5|3.3", "Copper Lantern", "Won", 0.5, 2.0)>
    Public Sub SystemBetsItsSelectionAndTheResultSettlesIt(exchange As Integer, plan As String, split As Integer, winbet As String, winner As String, result As String, profit As Double, nextstake As Double)
        ' The program's databases in a fresh folder, and a data file for the host with the race off
        ' in two minutes.
        FreshProgramFolder()
        Dim datafile As String = Path.Combine(dblink, "bahost.xml")
        Dim start As String = DateTime.Now.AddMinutes(2).ToString("yyyy-MM-ddTHH:mm:ss")
        Dim data As New XDocument(<bahost>
                                      <%= Race("betfair", "8000", {7, 1001, 1101, 1100001}, {"GB", "2m4f Hcap Chs", "To Be Placed"}, start) %>
                                      <%= Race("betdaq", "9000", {100004, 300001, 310001, 3100001}, {"UK Racing", "Win Market", "Place Market"}, start) %>
                                  </bahost>)
        data.Save(datafile)
        Environment.SetEnvironmentVariable("BAHOST_DATA", datafile)

        ' The main screen as the program starts it, with its settings read from that folder.
        Dim screen As mainscreen = Global.LANTAVAN.My.MyProject.Forms.mainscreen
        screen.Show()
        profilesettings1 = getautosettings(profile)
        getflags(profile)
        system1variables = getsettings(profile, "System1")
        ' System 1: d'Alembert or Lay Level (2% of 100 a level), its real stake, single bets in the
        ' WIN market (0) or split 25% WIN, 75% PLACE (3), bets within five minutes of the off, and
        ' Bold Harrier as its selection.
        system1variables.selectedplan = plan
        system1variables.laylevelper = 2
        system1variables.useteststake = False
        system1variables.betplacement = 300
        system1variables.criteria5market = split
        system1variables.autosystem1 = True
        userselections1.Clear()
        userselections1.Add("BOLD HARRIER")
        ' A new betting day: no runner has been bet on yet.
        clearplacedselections()
        Try
            If exchange = 0 Then screen.connection.Value = True Else screen.connection2.Value = True
            Assert.True(con)
            Assert.Contains(allraces.Rows.Cast(Of DataRow), Function(r) CStr(r("Course")) = "Ascot")
            ' Loading the races asks the licence server again, which refuses here: a registered user
            ' passes.
            appvariables.isregistered = True
            screen.switch1.Value = True
            Assert.True(system1)
            Assert.Equal(2.0, system1nextstake)

            Assert.True(PumpUntil(Function() CLng(Logged("SELECT COUNT(*) FROM log")) > 0, 30), "no bet placed")
            ' The WIN bet (the first) at the price the system takes: the back price, or a lay's lay price.
            Assert.Equal("Bold Harrier|Awaits|" & winbet & "|WIN|System1", Logged("SELECT Selection || '|' || Result || '|' || CAST(Stake AS REAL) || '|' || Odds || '|' || BetType || '|' || Mastersystem FROM log"))
            Assert.Contains(recordtable.Rows.Cast(Of DataRow), Function(r) CStr(r("Selection")) = "Bold Harrier" And CStr(r("Result")) = "Awaits")
            Assert.Contains("Bet Added to database", File.ReadAllText(Path.Combine(dblink, "betlogs", DateTime.Now.ToString("yyyy-MM-dd") & ".txt")))

            ' The race is run: the data file gives both markets their result.
            For Each market As XElement In data.Descendants("market")
                market.SetAttributeValue("result", If(market.Attribute("numberOfWinners").Value = "1", winner, winner & ";Misty Vale"))
            Next
            data.Save(datafile)
            Assert.True(PumpUntil(Function() CStr(Logged("SELECT Result FROM log")) <> "Awaits", 30), "the bet was not settled")
            Assert.True(PumpUntil(Function() CStr(recordtable.Rows(0)("Result")) = result, 5))
            Assert.Equal(profit, CDbl(recordtable.Rows(0)("Profit")))
            Assert.Equal(nextstake, system1nextstake)
        Finally
            screen.switch1.Value = False
            screen.connection.Value = False
            screen.connection2.Value = False
            Environment.SetEnvironmentVariable("BAHOST_DATA", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub SteamersAndDriftersTypePicksTheRunnerThatDrifted()
        ' The race off in two minutes, inside the profile's recording window (300 seconds).
        FreshProgramFolder()
        Dim datafile As String = Path.Combine(dblink, "bahost.xml")
        Dim data As New XDocument(<bahost><%= Race("betfair", "8000", {7, 1001, 1101, 1100001}, {"GB", "2m4f Hcap Chs", "To Be Placed"}, DateTime.Now.AddMinutes(2).ToString("yyyy-MM-ddTHH:mm:ss")) %></bahost>)
        data.Save(datafile)
        Environment.SetEnvironmentVariable("BAHOST_DATA", datafile)
        Dim screen As mainscreen = Global.LANTAVAN.My.MyProject.Forms.mainscreen
        screen.Show()
        profilesettings1 = getautosettings(profile)
        ' System 1's automated type Steamers & Drifters: a WIN price 25% above the lowest recorded.
        system1variables = getsettings(profile, "System1")
        system1variables.autosystem3 = True
        system1variables.autotypemaster = 5
        system1variables.autodriftpercenton = True
        system1variables.autodriftpercent = 25
        userselections1.Clear()
        ' The market grid, which the loop fills after recording, empty until this race's first tick.
        screen.marketdatatable.Rows.Clear()
        Try
            screen.connection.Value = True
            Assert.True(PumpUntil(Function() screen.marketdatatable.Rows.Count = 4, 10))
            ' Copper Lantern drifts from 4.5 to 6 (over 4.5 / 100 * 125 = 5.625), the others stay.
            Dim runner As XElement = data.Descendants("runner").First(Function(r) r.@name = "Copper Lantern")
            runner.SetAttributeValue("back", 6)
            runner.SetAttributeValue("lay", 6.2)
            data.Save(datafile)
            Assert.True(PumpUntil(Function() suitable1.Contains("Copper Lantern"), 10), "the drifter was not picked")
            Assert.Equal({"Copper Lantern"}, suitable1.Cast(Of String).ToArray())
            ' The name-text type with string 1 on and left empty: every runner's name matches.
            system1variables.autotypemaster = 2
            system1variables.usestring1v = True
            system1variables.string1v = ""
            Assert.True(PumpUntil(Function() suitable1.Count = 4, 10), "not every runner was picked: " & String.Join(", ", suitable1.Cast(Of String)))
        Finally
            screen.connection.Value = False
            Environment.SetEnvironmentVariable("BAHOST_DATA", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub HostOlderThanTheMinimumVersionIsRefused()
        ' A Betdaq host of version 2.0.3.1, one below the minimum 2.0.3.2.
        FreshProgramFolder()
        Dim datafile As String = Path.Combine(dblink, "bahost.xml")
        Dim betdaq As XElement = Race("betdaq", "9000", {100004, 300001, 310001, 3100001}, {"UK Racing", "Win Market", "Place Market"}, DateTime.Now.AddMinutes(2).ToString("yyyy-MM-ddTHH:mm:ss"))
        betdaq.SetAttributeValue("version", "2.0.3.1")
        Call <bahost><%= betdaq %></bahost>.Save(datafile)
        Environment.SetEnvironmentVariable("BAHOST_DATA", datafile)
        Dim screen As mainscreen = Global.LANTAVAN.My.MyProject.Forms.mainscreen
        screen.Show()
        profilesettings1 = getautosettings(profile)
        Dim message As String = Nothing
        Answer(Of customdia)(Sub(f)
                                 message = f.desc.Text
                                 f.Close()
                             End Sub)
        Try
            screen.connection2.Value = True
            Assert.Equal("You are using Gruss Betting Assistant for Betdaq Version 2.0.3.1. Unable to connect. Minimum Gruss Version Required is 2.0.3.2.", message)
            Assert.False(con)
            Assert.False(screen.connection2.Value)
        Finally
            screen.connection2.Value = False
            Environment.SetEnvironmentVariable("BAHOST_DATA", Nothing)
        End Try
    End Sub
End Class
