' Fast Results: the main screen's timer connects to the SimpleHub stand-in, and a result pushed to
' the hub settles the bets awaiting it, as a registered user with Fast Results switched on.
Imports System.Data.SQLite
Imports System.Net
Imports Newtonsoft.Json.Linq

''' <summary>
''' Checks that a finishing position pushed to the results hub settles the logged bets on that
''' runner, but only for a system whose fast-results switch is on. Four bets are logged, the main
''' screen's window handle is created and fast results are enabled. PumpUntil then waits for the
''' connection flag, and the result is posted. Once latestupdate names the runner, each bet's Result
''' is read back through ResultOf. The Finally block turns the option off and stops the hub
''' connection even when an assertion fails.
''' </summary>
Public Class FastResultsTests

    Private Shared Function ResultOf(betref As String) As String
        Using conn As New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")
            conn.Open()
            Using cmd As New SQLiteCommand("SELECT Result FROM log WHERE BetRef = @betref", conn)
                cmd.Parameters.AddWithValue("@betref", betref)
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    <Fact>
    Public Sub PushedResultSettlesItsBets()
        ServeRecords(New Dictionary(Of String, JArray))
        FreshProgramFolder()
        system1variables = getsettings(profile, "System1")
        system1variables.systemfastresults = True
        system2variables = getsettings(profile, "System2")
        system2variables.systemfastresults = False
        Dim now As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        ' A new name on each run keeps the bet references unique, and stops an earlier push that
        ' names this runner from satisfying the wait.
        Dim runner As String = "Runner " & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' Type, bet reference, market, the market's number of winners, system
        For Each bet As String() In {New String() {"BACK", "FR-1", "WIN", "1", "System1"}, New String() {"BACK", "FR-2", "PLACE", "3", "System1"},
                                     New String() {"LAY", "FR-3", "WIN", "1", "System1"}, New String() {"BACK", "FR-4", "WIN", "1", "System2"}}
            addrow(now, bet(4), "14:30 Ascot", "1.1", "1", bet(1) & runner, bet(0), runner, 3.5, 2, "Awaits", bet(2), "", "", "", 0, 0, bet(4), CInt(bet(3)))
        Next

        Dim screen As mainscreen = Global.LANTAVAN.My.MyProject.Forms.mainscreen
        Dim handle As IntPtr = screen.Handle
        screen.setuprecord()
        FastResultsVariables.hasbeenconnected = False
        profilesettings1.fastresults = True
        Try
            Assert.True(PumpUntil(Function() FastResultsVariables.hasbeenconnected, 30), "not connected to the Fast Results hub")
            Using client As New WebClient
                client.UploadString("https://www.fastresults.example/push/AddResult", runner & ",2")
            End Using
            Assert.True(PumpUntil(Function() If(FastResultsVariables.latestupdate, "").Contains(runner), 30), "the result did not arrive")
            ' Position 2 loses the WIN back and falls within the PLACE market's 3 winners. It also
            ' wins the lay against the runner, and it leaves System2's bet at Awaits because that
            ' system's switch is off.
            Assert.Equal({"Assume Lost", "Assume Won", "Assume Won", "Awaits"},
                         {ResultOf("FR-1" & runner), ResultOf("FR-2" & runner), ResultOf("FR-3" & runner), ResultOf("FR-4" & runner)})
            Dim shown As DataRow = FastResultsVariables.fastresultstable.Rows(FastResultsVariables.fastresultstable.Rows.Count - 1)
            Assert.Equal({runner, "2", "3"}, {CStr(shown("Selection")), CStr(shown("Position")), CStr(shown("Bets Settled"))})
            Assert.Contains(runner, FastResultsVariables.latestupdate)
        Finally
            profilesettings1.fastresults = False
            ' The null-conditional call covers a connection that was never made.
            FastResultsVariables._signalRConnection?.Stop()
        End Try
    End Sub
End Class
