' The Selections form's online tipster list against the tipster and mail-relay stand-ins, as a
' registered user: access asked for by email through the registration form, and a subscribed
' tipster taken as the system's feed.
Imports System.Reflection

Public Class TipsterTests
    Public Sub New()
        StartStandIns()
        FreshProgramFolder()
    End Sub

    <Fact>
    Public Sub TipsterRegistrationIsMailedAndASubscribedTipsterBecomesTheSystemsFeed()
        Dim url As String = "https://www.tipsterservice.example/app/tipsters/feeds/example.json"
        appvariables.email = "subscriber@example.com"
        appvariables.serialid = Guid.NewGuid().ToString()
        othervariables.xmltable = New DataTable
        selectedsystemview = 3
        Using form As New masterselections
            form.Show()
            form.SuperTabControl2.SelectedTab = form.SuperTabItem9
            Dim grid As DataGridView = form.displaytipsters
            Dim button = Function(text As String) grid.Columns.OfType(Of DataGridViewButtonColumn).Single(Function(c) c.Text = text).Index
            Dim click = Sub(column As Integer) GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellEventArgs(column, 0)})
            Assert.Equal({"Example Tipster", "Yes"}, {grid.Rows(0).Cells("Name").Value, grid.Rows(0).Cells("Subscribed").Value})

            ' Register: the request form is sent, then its "sent" message box is closed.
            Dim titles As New List(Of String)
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal And f.Visible)
                    If dialog Is Nothing OrElse titles.Contains(dialog.Text) Then Exit Sub
                    titles.Add(dialog.Text)
                    If TypeOf dialog Is registertipster Then
                        ' Clicked after this tick returns, as the message box it opens needs the timer again.
                        dialog.BeginInvoke(New Action(AddressOf CType(dialog, registertipster).ButtonX2.PerformClick))
                    Else
                        dialog.Close()
                        timer.Dispose()
                    End If
                End Sub
            timer.Start()
            click(button("Register"))
            Assert.Equal("Tipster Registration", titles(0))
            Dim log As String = File.ReadAllText(Path.Combine(If(Environment.GetEnvironmentVariable("LANTAVAN_STUB_OUT"), "/tmp/lantavan-services"), "mail.log"))
            Assert.Contains("Subject: Tipster Access Request" & vbLf & "Comments:" & vbLf & "Tipster Access Request from - " & vbCrLf & "Email - subscriber@example.com" & vbCrLf &
                            "UserID - " & appvariables.liveuserid & vbCrLf & "SerialID - " & appvariables.serialid & vbCrLf & "Tipster - " & url & vbCrLf, log)

            ' Use: the subscribed tipster's feed is saved for the system.
            click(button("Use"))
            Assert.Equal({"Example Tipster", url}, {system3variables.jsontipster, system3variables.jsonurl})
            Assert.Equal(url, getsettings(profile, "System3").jsonurl)
        End Using
    End Sub
End Class
