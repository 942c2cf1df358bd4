' Shows session statistics for whichever of eight betting systems is selected, lets the user
' change that system's staking plan, and resets its session. The shared field selectedsystemview
' picks the system, and every handler branches on it to reach that system's own fields:
' systemNvariables, systemNflag and the systemN on/off switch. After a plan change or reset,
' updatenextstakes rebuilds the shared systembets table, which is then wrapped in a fresh DataView
' and bound to systembetsgrid. Stakes are always recalculated before the grid is rebound, and the
' session labels are refreshed through displaylabels only after a reset.
Imports DevComponents.DotNetBar
Imports System.Data.SQLite
Imports System.IO.Path
Imports Newtonsoft.Json
Imports Microsoft.AspNet.SignalR.Client


Partial Public Class universal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies one system's session fields into the shared label set, so the same labels serve
    ''' whichever system is viewed. A value outside 1 to 8 matches no branch and leaves every label
    ''' showing its previous text. Strike rate gets a trailing "%" and both profit figures get a
    ''' leading "£". The remaining fields are shown as they are through VB's implicit string
    ''' conversion. For example, system = 3 with system3sessionstrike = 42 and system3sessionprofit
    ''' = 12.5 shows "42%" and "£12.5".
    ''' </summary>
    Public Sub displaylabels(system As Integer)
        If system = 1 Then
            systemsessionstarttext.Text = system1start
            systemsessioncounttext.Text = system1sessioncount
            systemsessionnumbertext.Text = system1bets
            systemsessionstriketext.Text = system1sessionstrike & "%"
            systemsessionprofittext.Text = "£" & system1sessionprofit
            systemsessionstartprofit.Text = "£" & system1sessionprofitatstart
            systemsessionwinningrow.Text = system1sessionwinrow
            systemsessionlosingrow.Text = system1sessionloserow
            ' The series label shows the same systemNflag value that the other handlers pass as
            ' the fourth argument to updatenextstakes.
            seriesnumbertext.Text = system1flag
        ElseIf system = 2 Then
            systemsessionstarttext.Text = system2start
            systemsessioncounttext.Text = system2sessioncount
            systemsessionnumbertext.Text = system2bets
            systemsessionstriketext.Text = system2sessionstrike & "%"
            systemsessionprofittext.Text = "£" & system2sessionprofit
            systemsessionstartprofit.Text = "£" & system2sessionprofitatstart
            systemsessionwinningrow.Text = system2sessionwinrow
            systemsessionlosingrow.Text = system2sessionloserow
            seriesnumbertext.Text = system2flag
        ElseIf system = 3 Then
            systemsessionstarttext.Text = system3start
            systemsessioncounttext.Text = system3sessioncount
            systemsessionnumbertext.Text = system3bets
            systemsessionstriketext.Text = system3sessionstrike & "%"
            systemsessionprofittext.Text = "£" & system3sessionprofit
            systemsessionstartprofit.Text = "£" & system3sessionprofitatstart
            systemsessionwinningrow.Text = system3sessionwinrow
            systemsessionlosingrow.Text = system3sessionloserow
            seriesnumbertext.Text = system3flag
        ElseIf system = 4 Then
            systemsessionstarttext.Text = system4start
            systemsessioncounttext.Text = system4sessioncount
            systemsessionnumbertext.Text = system4bets
            systemsessionstriketext.Text = system4sessionstrike & "%"
            systemsessionprofittext.Text = "£" & system4sessionprofit
            systemsessionstartprofit.Text = "£" & system4sessionprofitatstart
            systemsessionwinningrow.Text = system4sessionwinrow
            systemsessionlosingrow.Text = system4sessionloserow
            ' Each branch is the same nine assignments against that system's own fields, so a new
            ' statistic must be added to all eight branches to appear for every system.
            seriesnumbertext.Text = system4flag
        ElseIf system = 5 Then
            systemsessionstarttext.Text = system5start
            systemsessioncounttext.Text = system5sessioncount
            systemsessionnumbertext.Text = system5bets
            systemsessionstriketext.Text = system5sessionstrike & "%"
            systemsessionprofittext.Text = "£" & system5sessionprofit
            systemsessionstartprofit.Text = "£" & system5sessionprofitatstart
            systemsessionwinningrow.Text = system5sessionwinrow
            systemsessionlosingrow.Text = system5sessionloserow
            seriesnumbertext.Text = system5flag
        ElseIf system = 6 Then
            systemsessionstarttext.Text = system6start
            systemsessioncounttext.Text = system6sessioncount
            systemsessionnumbertext.Text = system6bets
            systemsessionstriketext.Text = system6sessionstrike & "%"
            systemsessionprofittext.Text = "£" & system6sessionprofit
            systemsessionstartprofit.Text = "£" & system6sessionprofitatstart
            systemsessionwinningrow.Text = system6sessionwinrow
            systemsessionlosingrow.Text = system6sessionloserow
            seriesnumbertext.Text = system6flag
        ElseIf system = 7 Then
            systemsessionstarttext.Text = system7start
            systemsessioncounttext.Text = system7sessioncount
            systemsessionnumbertext.Text = system7bets
            systemsessionstriketext.Text = system7sessionstrike & "%"
            systemsessionprofittext.Text = "£" & system7sessionprofit
            systemsessionstartprofit.Text = "£" & system7sessionprofitatstart
            systemsessionwinningrow.Text = system7sessionwinrow
            systemsessionlosingrow.Text = system7sessionloserow
            seriesnumbertext.Text = system7flag
        ElseIf system = 8 Then
            systemsessionstarttext.Text = system8start
            systemsessioncounttext.Text = system8sessioncount
            systemsessionnumbertext.Text = system8bets
            systemsessionstriketext.Text = system8sessionstrike & "%"
            systemsessionprofittext.Text = "£" & system8sessionprofit
            systemsessionstartprofit.Text = "£" & system8sessionprofitatstart
            systemsessionwinningrow.Text = system8sessionwinrow
            systemsessionlosingrow.Text = system8sessionloserow
            seriesnumbertext.Text = system8flag
        End If
    End Sub

    ''' <summary>
    ''' Has two outcomes. If the viewed system is switched on, it shows a warning and changes
    ''' nothing. Otherwise it opens the plan picker, recalculates that system's next stakes with the
    ''' resulting plan, updates both plan buttons and the BACK/LAY label, and rebinds the grid.
    ''' </summary>
    Private Sub currentplanbutton_Click(sender As Object, e As EventArgs) Handles currentplanbutton.Click
        Dim p As Point
        ' PointToScreen(Point.Empty) gives the button's top-left corner in screen coordinates, so
        ' either dialog is placed relative to the button wherever the form sits on screen.
        p = currentplanbutton.PointToScreen(Point.Empty)
        ' Each condition pairs the viewed system number with that system's on switch. If the
        ' viewed system is off, none of the eight conditions holds and control falls to the Else
        ' branch that allows the change.
        If selectedsystemview = 1 And system1 = True Then
            ' The message is built from selectedsystemview, so the same text serves all eight
            ' branches with only the number changing.
            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim pointx As Integer = p.X - 120
            Dim pointheight As Integer = currentplanbutton.Height + 5
            Dim pointy As Integer = p.Y
            ' The warning box is placed 120 pixels left of the button and 5 pixels below its
            ' bottom edge. For example, a button at screen (500, 300) with height 30 gives (380,
            ' 335).
            lockdownlink.Location = New Point(pointx, pointy + pointheight)
            ' ShowDialog blocks until the warning is closed. Nothing else happens in this branch,
            ' so the plan, the stakes and the grid all stay as they were.
            lockdownlink.ShowDialog()
        ElseIf selectedsystemview = 2 And system2 = True Then
            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim pointx As Integer = p.X - 120
            Dim pointheight As Integer = currentplanbutton.Height + 5
            Dim pointy As Integer = p.Y
            lockdownlink.Location = New Point(pointx, pointy + pointheight)
            lockdownlink.ShowDialog()
        ElseIf selectedsystemview = 3 And system3 = True Then
            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim pointx As Integer = p.X - 120
            Dim pointheight As Integer = currentplanbutton.Height + 5
            Dim pointy As Integer = p.Y
            lockdownlink.Location = New Point(pointx, pointy + pointheight)
            lockdownlink.ShowDialog()
        ElseIf selectedsystemview = 4 And system4 = True Then
            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim pointx As Integer = p.X - 120
            Dim pointheight As Integer = currentplanbutton.Height + 5
            Dim pointy As Integer = p.Y
            lockdownlink.Location = New Point(pointx, pointy + pointheight)
            lockdownlink.ShowDialog()
        ElseIf selectedsystemview = 5 And system5 = True Then
            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim pointx As Integer = p.X - 120
            Dim pointheight As Integer = currentplanbutton.Height + 5
            Dim pointy As Integer = p.Y
            lockdownlink.Location = New Point(pointx, pointy + pointheight)
            lockdownlink.ShowDialog()
        ElseIf selectedsystemview = 6 And system6 = True Then
            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim pointx As Integer = p.X - 120
            Dim pointheight As Integer = currentplanbutton.Height + 5
            Dim pointy As Integer = p.Y
            lockdownlink.Location = New Point(pointx, pointy + pointheight)
            lockdownlink.ShowDialog()
        ElseIf selectedsystemview = 7 And system7 = True Then
            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim pointx As Integer = p.X - 120
            Dim pointheight As Integer = currentplanbutton.Height + 5
            Dim pointy As Integer = p.Y
            lockdownlink.Location = New Point(pointx, pointy + pointheight)
            lockdownlink.ShowDialog()
        ElseIf selectedsystemview = 8 And system8 = True Then
            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim pointx As Integer = p.X - 120
            Dim pointheight As Integer = currentplanbutton.Height + 5
            Dim pointy As Integer = p.Y
            lockdownlink.Location = New Point(pointx, pointy + pointheight)
            ' The eight warning branches are identical apart from which on switch they test.
            lockdownlink.ShowDialog()
        Else
            Dim pointy As Integer = p.Y
            ' The picker sits 47 pixels left of the button rather than 120, still 5 pixels below
            ' it. The same button at (500, 300) with height 30 puts it at (453, 335).
            Dim pointx As Integer = p.X - 47
            Dim pointheight As Integer = currentplanbutton.Height + 5
            pointy = p.Y
            ' Tag is set to 0 before every showing of the picker, so the picker never sees a value
            ' left from an earlier use.
            spselect.Tag = 0
            spselect.Location = New Point(pointx, pointy + pointheight)
            ' ShowDialog blocks. The code below runs only after the picker closes, however it was
            ' closed, and applies whatever is then in the viewed system's selectedplan.
            spselect.ShowDialog()
            If selectedsystemview = 1 Then
                ' Stakes are recalculated with the system's name, its variables, its current plan
                ' and its flag, with 0 as the last argument. The returned table replaces the
                ' shared systembets that the grid is bound to below.
                systembets = updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
                ' The main screen's button for this system and the local plan button both show the
                ' plan name, which keeps the two forms in step.
                mainscreen.system1button.Text = system1variables.selectedplan
                currentplanbutton.Text = system1variables.selectedplan
                ' The label is chosen from what backorlayuniversal returns for the plan: True
                ' gives the LAY wording and False gives the BACK wording.
                If backorlayuniversal(system1variables.selectedplan) = True Then
                    backlabel.Text = "LAY Staking Plan"
                Else
                    backlabel.Text = "BACK Staking Plan"
                End If
            ElseIf selectedsystemview = 2 Then
                systembets = updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
                mainscreen.system2button.Text = system2variables.selectedplan
                currentplanbutton.Text = system2variables.selectedplan
                If backorlayuniversal(system2variables.selectedplan) = True Then
                    backlabel.Text = "LAY Staking Plan"
                Else
                    backlabel.Text = "BACK Staking Plan"
                End If
            ElseIf selectedsystemview = 3 Then
                systembets = updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
                mainscreen.system3button.Text = system3variables.selectedplan
                currentplanbutton.Text = system3variables.selectedplan
                If backorlayuniversal(system3variables.selectedplan) = True Then
                    backlabel.Text = "LAY Staking Plan"
                Else
                    backlabel.Text = "BACK Staking Plan"
                End If
            ElseIf selectedsystemview = 4 Then
                systembets = updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
                mainscreen.system4button.Text = system4variables.selectedplan
                currentplanbutton.Text = system4variables.selectedplan
                If backorlayuniversal(system4variables.selectedplan) = True Then
                    backlabel.Text = "LAY Staking Plan"
                Else
                    backlabel.Text = "BACK Staking Plan"
                End If
            ElseIf selectedsystemview = 5 Then
                systembets = updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
                mainscreen.system5button.Text = system5variables.selectedplan
                currentplanbutton.Text = system5variables.selectedplan

                If backorlayuniversal(system5variables.selectedplan) = True Then
                    backlabel.Text = "LAY Staking Plan"
                Else
                    backlabel.Text = "BACK Staking Plan"
                End If

            ElseIf selectedsystemview = 6 Then
                systembets = updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
                mainscreen.system6button.Text = system6variables.selectedplan
                currentplanbutton.Text = system6variables.selectedplan
                If backorlayuniversal(system6variables.selectedplan) = True Then
                    backlabel.Text = "LAY Staking Plan"
                Else
                    backlabel.Text = "BACK Staking Plan"
                End If
            ElseIf selectedsystemview = 7 Then
                systembets = updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
                mainscreen.system7button.Text = system7variables.selectedplan
                currentplanbutton.Text = system7variables.selectedplan
                If backorlayuniversal(system7variables.selectedplan) = True Then
                    backlabel.Text = "LAY Staking Plan"
                Else
                    backlabel.Text = "BACK Staking Plan"
                End If
            ElseIf selectedsystemview = 8 Then
                ' Each branch repeats the same four steps for its own system's variables, flag and
                ' main-screen button.
                systembets = updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
                mainscreen.system8button.Text = system8variables.selectedplan
                currentplanbutton.Text = system8variables.selectedplan
                If backorlayuniversal(system8variables.selectedplan) = True Then
                    backlabel.Text = "LAY Staking Plan"
                Else
                    backlabel.Text = "BACK Staking Plan"
                End If
            End If
            ' A new DataView is created on every pass so the grid binds to the freshly returned
            ' table. If selectedsystemview is outside 1 to 8, no branch reassigns systembets and
            ' the previous table is bound again.
            Dim dv As DataView = New DataView(systembets)
            systembetsgrid.DataSource = dv
            ' Fill mode is set before setcolumnwidths runs, so any widths set there are applied
            ' under Fill sizing.
            systembetsgrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            setcolumnwidths()
            loadtitle()
        End If
    End Sub


    ''' <summary>
    ''' Opens the staking editor modally. loadup runs only after the editor closes, so the form
    ''' reloads after any edits made there.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        editstaking.ShowDialog()
        loadup()
    End Sub


    ''' <summary>
    ''' Resets the viewed system's session, writes a log line and recalculates its stakes. It then
    ''' rebinds the grid and refreshes the session labels.
    ''' </summary>
    Private Sub ButtonX7_Click_1(sender As Object, e As EventArgs) Handles ButtonX7.Click
        If selectedsystemview = 1 Then
            ' The reset comes before updatenextstakes so the new stakes are worked out from the
            ' reset state rather than the old session.
            resetsystem1()
            ' The log text names the system by its number, one fixed message per branch.
            savelog("System 1 Session Reset Completed")
            ' The same arguments as the plan-change handler are used, with the plan left as it is.
            ' Only the session state differs from before.
            systembets = updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
        ElseIf selectedsystemview = 2 Then
            resetsystem2()
            savelog("System 2 Session Reset Completed")
            systembets = updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
        ElseIf selectedsystemview = 3 Then
            resetsystem3()
            savelog("System 3 Session Reset Completed")
            systembets = updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
        ElseIf selectedsystemview = 4 Then
            resetsystem4()
            savelog("System 4 Session Reset Completed")
            systembets = updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
        ElseIf selectedsystemview = 5 Then
            resetsystem5()
            savelog("System 5 Session Reset Completed")
            systembets = updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
        ElseIf selectedsystemview = 6 Then
            resetsystem6()
            savelog("System 6 Session Reset Completed")
            systembets = updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
        ElseIf selectedsystemview = 7 Then
            resetsystem7()
            savelog("System 7 Session Reset Completed")
            systembets = updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
        ElseIf selectedsystemview = 8 Then
            resetsystem8()
            savelog("System 8 Session Reset Completed")
            ' A selectedsystemview outside 1 to 8 skips every reset, log line and recalculation,
            ' but the grid and labels below are still refreshed from the existing state.
            systembets = updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
        End If

        ' The grid is rebound to the recalculated table. Unlike the plan-change handler, this one
        ' does not call setcolumnwidths or loadtitle.
        Dim dv As DataView = New DataView(systembets)
        systembetsgrid.DataSource = dv
        systembetsgrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' displaylabels runs last so the labels show the values left by the reset rather than the
        ' old session's figures.
        displaylabels(selectedsystemview)
    End Sub


End Class
