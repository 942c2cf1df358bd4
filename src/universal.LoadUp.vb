Imports EPPlus.Interfaces
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevComponents.DotNetBar.Controls
Partial Public Class universal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' firstload is cleared only after loadup has filled every control, so during the fill it still
    ''' holds whatever value it had before the form loaded.
    ''' </summary>
    Private Sub universal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loadup throws, for example inside getsettings or updatenextstakes, the rest of this
        ' handler does not run, so firstload keeps its earlier value and the grid background is
        ' not set.
        loadup()
        ' Any later call to loadup from elsewhere on the form runs with firstload already False.
        firstload = False
        ' The grid background is set after loadup, so it applies whether or not a branch ran.
        systembetsgrid.BackgroundColor = Color.White
    End Sub

    ''' <summary>
    ''' Returns True when the plan name contains "Lay" anywhere, so "Lay Martingale" is lay and any
    ''' name without it is back. String.Contains is ordinal and case-sensitive, so "lay" or "LAY"
    ''' counts as back. A plan of Nothing throws a NullReferenceException.
    ''' </summary>
    Function backorlayuniversal(plan As String) As Boolean
        ' For example, "Fibonacci" has no "Lay" and falls through to return False, while a name
        ' such as "BackLay" returns True because the match need not start the name.
        If plan.Contains("Lay") Then
            Return True
        End If
        Return False
    End Function


    ''' <summary>
    ''' Reloads the settings of the system chosen by othervariables.selectedsystemview from storage
    ''' under the current profile and recomputes that system's upcoming stakes. It then copies each
    ''' stored setting into the form's controls before binding the grid. Every control value comes
    ''' from the freshly loaded settings object, so anything typed into the form and not stored
    ''' elsewhere is overwritten each time this runs. The view number picks the branch and nothing
    ''' else; within a branch only that system's settings object, alias and flag are read.
    ''' </summary>
    Public Sub loadup()

        ' Only values 1 to 8 match a branch. Any other value leaves every control as it was, but
        ' the grid binding and displaylabels below still run. The eight branches are identical
        ' except for their settings object, alias, flag and system name, so a change to one must
        ' be copied to all eight.
        If othervariables.selectedsystemview = 1 Then
            ' This replaces the shared system1variables object with the result of getsettings for
            ' the current profile. Every control and the stake calculation below read from this
            ' object, not from the form.
            databasecreates.system1variables = databasegets.getsettings(othervariables.profile, "System1")
            ' The raw plan name goes onto the button as stored, so a plan stored as "lay
            ' martingale" shows in lower case here and is labelled BACK by the check below.
            currentplanbutton.Text = databasecreates.system1variables.selectedplan
            ' The back or lay label comes from the plan name alone, following backorlayuniversal's
            ' substring rule.
            If backorlayuniversal(databasecreates.system1variables.selectedplan) = True Then
                backlabel.Text = "LAY Staking Plan"
            Else
                ' Any plan name without the exact substring "Lay" lands here, so a lay plan stored
                ' with different casing is labelled BACK.
                backlabel.Text = "BACK Staking Plan"
            End If
            ' The literal "System1" also matches the system name passed to getsettings and
            ' updatenextstakes. An alias changes only the name the user sees, never those call
            ' arguments.
            Dim internalname As String = "System1"
            ' "None" is the stored marker for no alias. Only a value other than "None" replaces
            ' the internal name in the caption and grid title.
            If othervariables.system1alias <> "None" Then
                ' With an alias set, the alias replaces the internal name in both the caption and
                ' the grid title, so "System1" no longer appears in either.
                aliasbox.Text = othervariables.system1alias
                internalname = othervariables.system1alias
            Else
                ' With no alias, the box shows the marker text itself rather than being blank, so
                ' reading the box back gives "None".
                aliasbox.Text = "None"
            End If
            ' For example, an alias of "Morning" with plan "Fibonacci" gives the caption "Morning
            ' Series and Settings" and the grid title "Morning Series Based on Fibonacci Staking
            ' Plan".
            Me.Text = internalname & " Series and Settings"
            ' The plan name is joined in unchanged. For example, with no alias and plan "Lay
            ' Martingale", the title reads "System1 Series Based on Lay Martingale Staking Plan".
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system1variables.selectedplan & " Staking Plan"
            ' The upcoming stakes are recalculated from the settings just loaded, before any
            ' control is filled. The result replaces the shared systemcalcs.systembets table,
            ' which the grid is bound to after the branch ends.
            systemcalcs.systembets = systemcalcs.updatenextstakes("System1", databasecreates.system1variables, databasecreates.system1variables.selectedplan, othervariables.system1flag, 0)
            ' The commission switch and its value are filled independently, so the value box gets
            ' the stored amount even while the switch is unchecked.
            resultscomonoff.Checked = databasecreates.system1variables.comswitchsystem
            resultscomvalue.Value = databasecreates.system1variables.comsystem
            includecancelc.Checked = databasecreates.system1variables.includecancel
            bspcheck.Checked = databasecreates.system1variables.bsp
            ' The test stake flag and amount are likewise separate, and the amount is filled from
            ' storage whether or not test is checked.
            test.Checked = databasecreates.system1variables.useteststake
            teststakeamount.Value = databasecreates.system1variables.teststake
            betplacement.Value = databasecreates.system1variables.betplacement
            usesplitquickresult.Checked = databasecreates.system1variables.quickresultsplit
            ' The back and lay maximum-stake settings are both filled whatever the back or lay
            ' label says, so the form shows both limits for every plan.
            usemaxstakeback.Checked = databasecreates.system1variables.usemaxstakeback
            usemaxstakelay.Checked = databasecreates.system1variables.usemaxstakelay
            maxstakeback.Value = databasecreates.system1variables.maxstakeback
            maxstakelay.Value = databasecreates.system1variables.maxstakelay
            ' missout is True only while the four resume controls are assigned. It is set back to
            ' False before the day boxes, so it covers only those four assignments.
            missout = True
            resumecheck.Value = databasecreates.system1variables.resumerefresh
            resumearchive.Checked = databasecreates.system1variables.resumearchive
            resumeupdate.Checked = databasecreates.system1variables.resumeupdate
            resumeupdateprofit.Checked = databasecreates.system1variables.resumeupdateprofit
            ' Any assignment added before this line runs with missout set, and any added after it
            ' does not, so a new resume control must go above this line to be covered.
            missout = False
            ' Each stored day flag goes to the checkbox with the same number, day1 to day1c
            ' through day7 to day7c.
            day1c.Checked = databasecreates.system1variables.day1
            day2c.Checked = databasecreates.system1variables.day2
            day3c.Checked = databasecreates.system1variables.day3
            day4c.Checked = databasecreates.system1variables.day4
            day5c.Checked = databasecreates.system1variables.day5
            day6c.Checked = databasecreates.system1variables.day6
            day7c.Checked = databasecreates.system1variables.day7
            ' Hours and minutes are kept and shown as two separate values. Nothing here checks
            ' them as a time of day.
            grusshours.Value = databasecreates.system1variables.grusstimehours
            grussminutes.Value = databasecreates.system1variables.grusstimeminutes


        ElseIf othervariables.selectedsystemview = 2 Then
            ' Same steps as System1, using System2's settings, alias and flag.
            databasecreates.system2variables = databasegets.getsettings(othervariables.profile, "System2")
            currentplanbutton.Text = databasecreates.system2variables.selectedplan
            If backorlayuniversal(databasecreates.system2variables.selectedplan) = True Then
                backlabel.Text = "LAY Staking Plan"
            Else
                backlabel.Text = "BACK Staking Plan"
            End If
            ' Every literal in this branch says System2 and every settings read uses
            ' system2variables. A branch copied from another one must change all of them, or this
            ' view shows another system's data under System2's name.
            Dim internalname As String = "System2"
            If othervariables.system2alias <> "None" Then
                aliasbox.Text = othervariables.system2alias
                internalname = othervariables.system2alias
            Else
                aliasbox.Text = "None"
            End If
            Me.Text = internalname & " Series and Settings"
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system2variables.selectedplan & " Staking Plan"
            ' The system name passed here must match the one given to getsettings above.
            systemcalcs.systembets = systemcalcs.updatenextstakes("System2", databasecreates.system2variables, databasecreates.system2variables.selectedplan, othervariables.system2flag, 0)
            resultscomonoff.Checked = databasecreates.system2variables.comswitchsystem
            resultscomvalue.Value = databasecreates.system2variables.comsystem
            includecancelc.Checked = databasecreates.system2variables.includecancel
            bspcheck.Checked = databasecreates.system2variables.bsp
            test.Checked = databasecreates.system2variables.useteststake
            teststakeamount.Value = databasecreates.system2variables.teststake
            betplacement.Value = databasecreates.system2variables.betplacement
            usesplitquickresult.Checked = databasecreates.system2variables.quickresultsplit
            usemaxstakeback.Checked = databasecreates.system2variables.usemaxstakeback
            usemaxstakelay.Checked = databasecreates.system2variables.usemaxstakelay
            maxstakeback.Value = databasecreates.system2variables.maxstakeback
            maxstakelay.Value = databasecreates.system2variables.maxstakelay
            missout = True
            resumecheck.Value = databasecreates.system2variables.resumerefresh
            resumearchive.Checked = databasecreates.system2variables.resumearchive
            resumeupdate.Checked = databasecreates.system2variables.resumeupdate
            resumeupdateprofit.Checked = databasecreates.system2variables.resumeupdateprofit
            missout = False
            day1c.Checked = databasecreates.system2variables.day1
            day2c.Checked = databasecreates.system2variables.day2
            day3c.Checked = databasecreates.system2variables.day3
            day4c.Checked = databasecreates.system2variables.day4
            day5c.Checked = databasecreates.system2variables.day5
            day6c.Checked = databasecreates.system2variables.day6
            day7c.Checked = databasecreates.system2variables.day7
            grusshours.Value = databasecreates.system2variables.grusstimehours
            grussminutes.Value = databasecreates.system2variables.grusstimeminutes


        ElseIf othervariables.selectedsystemview = 3 Then
            ' Same steps as System1, using System3's settings, alias and flag.
            databasecreates.system3variables = databasegets.getsettings(othervariables.profile, "System3")
            currentplanbutton.Text = databasecreates.system3variables.selectedplan
            If backorlayuniversal(databasecreates.system3variables.selectedplan) = True Then
                backlabel.Text = "LAY Staking Plan"
            Else
                backlabel.Text = "BACK Staking Plan"
            End If

            Dim internalname As String = "System3"
            If othervariables.system3alias <> "None" Then
                aliasbox.Text = othervariables.system3alias
                internalname = othervariables.system3alias
            Else
                aliasbox.Text = "None"
            End If
            Me.Text = internalname & " Series and Settings"
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system3variables.selectedplan & " Staking Plan"
            ' Within this method, system3flag is used only as this argument and is not shown in
            ' any control.
            systemcalcs.systembets = systemcalcs.updatenextstakes("System3", databasecreates.system3variables, databasecreates.system3variables.selectedplan, othervariables.system3flag, 0)
            resultscomonoff.Checked = databasecreates.system3variables.comswitchsystem
            resultscomvalue.Value = databasecreates.system3variables.comsystem
            includecancelc.Checked = databasecreates.system3variables.includecancel
            bspcheck.Checked = databasecreates.system3variables.bsp
            test.Checked = databasecreates.system3variables.useteststake
            teststakeamount.Value = databasecreates.system3variables.teststake
            betplacement.Value = databasecreates.system3variables.betplacement
            usesplitquickresult.Checked = databasecreates.system3variables.quickresultsplit
            usemaxstakeback.Checked = databasecreates.system3variables.usemaxstakeback
            usemaxstakelay.Checked = databasecreates.system3variables.usemaxstakelay
            maxstakeback.Value = databasecreates.system3variables.maxstakeback
            maxstakelay.Value = databasecreates.system3variables.maxstakelay
            ' The same four resume controls are wrapped by missout in every branch, so a control
            ' added to that group must be wrapped the same way in all eight.
            missout = True
            resumecheck.Value = databasecreates.system3variables.resumerefresh
            resumearchive.Checked = databasecreates.system3variables.resumearchive
            resumeupdate.Checked = databasecreates.system3variables.resumeupdate
            resumeupdateprofit.Checked = databasecreates.system3variables.resumeupdateprofit
            missout = False
            day1c.Checked = databasecreates.system3variables.day1
            day2c.Checked = databasecreates.system3variables.day2
            day3c.Checked = databasecreates.system3variables.day3
            day4c.Checked = databasecreates.system3variables.day4
            day5c.Checked = databasecreates.system3variables.day5
            day6c.Checked = databasecreates.system3variables.day6
            day7c.Checked = databasecreates.system3variables.day7
            grusshours.Value = databasecreates.system3variables.grusstimehours
            grussminutes.Value = databasecreates.system3variables.grusstimeminutes
        ElseIf othervariables.selectedsystemview = 4 Then
            ' Same steps as System1, using System4's settings, alias and flag.
            databasecreates.system4variables = databasegets.getsettings(othervariables.profile, "System4")
            currentplanbutton.Text = databasecreates.system4variables.selectedplan
            ' Only System4's own plan decides the label here. The plan of whichever system was
            ' shown before has no effect once this branch runs.
            If backorlayuniversal(databasecreates.system4variables.selectedplan) = True Then
                backlabel.Text = "LAY Staking Plan"
            Else
                backlabel.Text = "BACK Staking Plan"
            End If
            Dim internalname As String = "System4"
            If othervariables.system4alias <> "None" Then
                aliasbox.Text = othervariables.system4alias
                internalname = othervariables.system4alias
            Else
                aliasbox.Text = "None"
            End If
            Me.Text = internalname & " Series and Settings"
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system4variables.selectedplan & " Staking Plan"
            systemcalcs.systembets = systemcalcs.updatenextstakes("System4", databasecreates.system4variables, databasecreates.system4variables.selectedplan, othervariables.system4flag, 0)
            resultscomonoff.Checked = databasecreates.system4variables.comswitchsystem
            resultscomvalue.Value = databasecreates.system4variables.comsystem
            includecancelc.Checked = databasecreates.system4variables.includecancel
            bspcheck.Checked = databasecreates.system4variables.bsp
            test.Checked = databasecreates.system4variables.useteststake
            teststakeamount.Value = databasecreates.system4variables.teststake
            betplacement.Value = databasecreates.system4variables.betplacement
            usesplitquickresult.Checked = databasecreates.system4variables.quickresultsplit
            usemaxstakeback.Checked = databasecreates.system4variables.usemaxstakeback
            usemaxstakelay.Checked = databasecreates.system4variables.usemaxstakelay
            maxstakeback.Value = databasecreates.system4variables.maxstakeback
            maxstakelay.Value = databasecreates.system4variables.maxstakelay
            missout = True
            resumecheck.Value = databasecreates.system4variables.resumerefresh
            resumearchive.Checked = databasecreates.system4variables.resumearchive
            resumeupdate.Checked = databasecreates.system4variables.resumeupdate
            resumeupdateprofit.Checked = databasecreates.system4variables.resumeupdateprofit
            missout = False
            day1c.Checked = databasecreates.system4variables.day1
            day2c.Checked = databasecreates.system4variables.day2
            day3c.Checked = databasecreates.system4variables.day3
            day4c.Checked = databasecreates.system4variables.day4
            day5c.Checked = databasecreates.system4variables.day5
            day6c.Checked = databasecreates.system4variables.day6
            day7c.Checked = databasecreates.system4variables.day7
            grusshours.Value = databasecreates.system4variables.grusstimehours
            grussminutes.Value = databasecreates.system4variables.grusstimeminutes

        ElseIf othervariables.selectedsystemview = 5 Then
            ' Same steps as System1, using System5's settings, alias and flag.
            databasecreates.system5variables = databasegets.getsettings(othervariables.profile, "System5")
            ' The settings object was replaced just before this line reads it, so the button shows
            ' System5's stored plan even if system5variables held other values before loadup ran.
            currentplanbutton.Text = databasecreates.system5variables.selectedplan
            If backorlayuniversal(databasecreates.system5variables.selectedplan) = True Then
                backlabel.Text = "LAY Staking Plan"
            Else
                backlabel.Text = "BACK Staking Plan"
            End If
            Dim internalname As String = "System5"
            ' The alias test compares against the exact marker "None". Any other stored text,
            ' whatever it is, becomes the displayed name.
            If othervariables.system5alias <> "None" Then
                aliasbox.Text = othervariables.system5alias
                internalname = othervariables.system5alias
            Else
                aliasbox.Text = "None"
            End If
            Me.Text = internalname & " Series and Settings"
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system5variables.selectedplan & " Staking Plan"
            systemcalcs.systembets = systemcalcs.updatenextstakes("System5", databasecreates.system5variables, databasecreates.system5variables.selectedplan, othervariables.system5flag, 0)
            resultscomonoff.Checked = databasecreates.system5variables.comswitchsystem
            resultscomvalue.Value = databasecreates.system5variables.comsystem
            includecancelc.Checked = databasecreates.system5variables.includecancel
            bspcheck.Checked = databasecreates.system5variables.bsp
            test.Checked = databasecreates.system5variables.useteststake
            teststakeamount.Value = databasecreates.system5variables.teststake
            betplacement.Value = databasecreates.system5variables.betplacement
            usesplitquickresult.Checked = databasecreates.system5variables.quickresultsplit
            usemaxstakeback.Checked = databasecreates.system5variables.usemaxstakeback
            usemaxstakelay.Checked = databasecreates.system5variables.usemaxstakelay
            maxstakeback.Value = databasecreates.system5variables.maxstakeback
            maxstakelay.Value = databasecreates.system5variables.maxstakelay
            missout = True
            resumecheck.Value = databasecreates.system5variables.resumerefresh
            resumearchive.Checked = databasecreates.system5variables.resumearchive
            resumeupdate.Checked = databasecreates.system5variables.resumeupdate
            resumeupdateprofit.Checked = databasecreates.system5variables.resumeupdateprofit
            missout = False
            day1c.Checked = databasecreates.system5variables.day1
            day2c.Checked = databasecreates.system5variables.day2
            day3c.Checked = databasecreates.system5variables.day3
            day4c.Checked = databasecreates.system5variables.day4
            day5c.Checked = databasecreates.system5variables.day5
            day6c.Checked = databasecreates.system5variables.day6
            day7c.Checked = databasecreates.system5variables.day7
            grusshours.Value = databasecreates.system5variables.grusstimehours
            grussminutes.Value = databasecreates.system5variables.grusstimeminutes

        ElseIf othervariables.selectedsystemview = 6 Then
            ' Same steps as System1, using System6's settings, alias and flag.
            databasecreates.system6variables = databasegets.getsettings(othervariables.profile, "System6")
            ' If getsettings above throws, nothing in this branch has been assigned yet, so every
            ' control still shows the previously loaded system.
            currentplanbutton.Text = databasecreates.system6variables.selectedplan
            If backorlayuniversal(databasecreates.system6variables.selectedplan) = True Then
                backlabel.Text = "LAY Staking Plan"
            Else
                backlabel.Text = "BACK Staking Plan"
            End If
            Dim internalname As String = "System6"
            If othervariables.system6alias <> "None" Then
                aliasbox.Text = othervariables.system6alias
                internalname = othervariables.system6alias
            Else
                aliasbox.Text = "None"
            End If
            Me.Text = internalname & " Series and Settings"
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system6variables.selectedplan & " Staking Plan"
            ' If updatenextstakes throws, the plan button, label, caption and title already show
            ' System6, but the check boxes and values below still hold the previous system's
            ' settings, and the grid is not rebound.
            systemcalcs.systembets = systemcalcs.updatenextstakes("System6", databasecreates.system6variables, databasecreates.system6variables.selectedplan, othervariables.system6flag, 0)
            resultscomonoff.Checked = databasecreates.system6variables.comswitchsystem
            resultscomvalue.Value = databasecreates.system6variables.comsystem
            includecancelc.Checked = databasecreates.system6variables.includecancel
            bspcheck.Checked = databasecreates.system6variables.bsp
            test.Checked = databasecreates.system6variables.useteststake
            teststakeamount.Value = databasecreates.system6variables.teststake
            betplacement.Value = databasecreates.system6variables.betplacement
            usesplitquickresult.Checked = databasecreates.system6variables.quickresultsplit
            usemaxstakeback.Checked = databasecreates.system6variables.usemaxstakeback
            usemaxstakelay.Checked = databasecreates.system6variables.usemaxstakelay
            maxstakeback.Value = databasecreates.system6variables.maxstakeback
            maxstakelay.Value = databasecreates.system6variables.maxstakelay
            missout = True
            resumecheck.Value = databasecreates.system6variables.resumerefresh
            resumearchive.Checked = databasecreates.system6variables.resumearchive
            resumeupdate.Checked = databasecreates.system6variables.resumeupdate
            resumeupdateprofit.Checked = databasecreates.system6variables.resumeupdateprofit
            missout = False
            day1c.Checked = databasecreates.system6variables.day1
            day2c.Checked = databasecreates.system6variables.day2
            day3c.Checked = databasecreates.system6variables.day3
            day4c.Checked = databasecreates.system6variables.day4
            day5c.Checked = databasecreates.system6variables.day5
            day6c.Checked = databasecreates.system6variables.day6
            day7c.Checked = databasecreates.system6variables.day7
            grusshours.Value = databasecreates.system6variables.grusstimehours
            grussminutes.Value = databasecreates.system6variables.grusstimeminutes

        ElseIf othervariables.selectedsystemview = 7 Then
            ' Same steps as System1, using System7's settings, alias and flag.
            databasecreates.system7variables = databasegets.getsettings(othervariables.profile, "System7")
            currentplanbutton.Text = databasecreates.system7variables.selectedplan
            If backorlayuniversal(databasecreates.system7variables.selectedplan) = True Then
                backlabel.Text = "LAY Staking Plan"
            Else
                backlabel.Text = "BACK Staking Plan"
            End If
            Dim internalname As String = "System7"
            If othervariables.system7alias <> "None" Then
                aliasbox.Text = othervariables.system7alias
                internalname = othervariables.system7alias
            Else
                aliasbox.Text = "None"
            End If
            Me.Text = internalname & " Series and Settings"
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system7variables.selectedplan & " Staking Plan"
            ' system7flag comes from othervariables, not from the settings object loaded above, so
            ' the stake calculation mixes stored settings with whatever that flag currently holds.
            systemcalcs.systembets = systemcalcs.updatenextstakes("System7", databasecreates.system7variables, databasecreates.system7variables.selectedplan, othervariables.system7flag, 0)
            resultscomonoff.Checked = databasecreates.system7variables.comswitchsystem
            resultscomvalue.Value = databasecreates.system7variables.comsystem
            includecancelc.Checked = databasecreates.system7variables.includecancel
            bspcheck.Checked = databasecreates.system7variables.bsp
            test.Checked = databasecreates.system7variables.useteststake
            teststakeamount.Value = databasecreates.system7variables.teststake
            betplacement.Value = databasecreates.system7variables.betplacement
            usesplitquickresult.Checked = databasecreates.system7variables.quickresultsplit
            usemaxstakeback.Checked = databasecreates.system7variables.usemaxstakeback
            usemaxstakelay.Checked = databasecreates.system7variables.usemaxstakelay
            maxstakeback.Value = databasecreates.system7variables.maxstakeback
            maxstakelay.Value = databasecreates.system7variables.maxstakelay
            missout = True
            resumecheck.Value = databasecreates.system7variables.resumerefresh
            resumearchive.Checked = databasecreates.system7variables.resumearchive
            resumeupdate.Checked = databasecreates.system7variables.resumeupdate
            resumeupdateprofit.Checked = databasecreates.system7variables.resumeupdateprofit
            missout = False
            day1c.Checked = databasecreates.system7variables.day1
            day2c.Checked = databasecreates.system7variables.day2
            day3c.Checked = databasecreates.system7variables.day3
            day4c.Checked = databasecreates.system7variables.day4
            day5c.Checked = databasecreates.system7variables.day5
            day6c.Checked = databasecreates.system7variables.day6
            day7c.Checked = databasecreates.system7variables.day7
            grusshours.Value = databasecreates.system7variables.grusstimehours
            grussminutes.Value = databasecreates.system7variables.grusstimeminutes

        ElseIf othervariables.selectedsystemview = 8 Then
            ' Same steps as System1, using System8's settings, alias and flag.
            databasecreates.system8variables = databasegets.getsettings(othervariables.profile, "System8")
            currentplanbutton.Text = databasecreates.system8variables.selectedplan
            If backorlayuniversal(databasecreates.system8variables.selectedplan) = True Then
                backlabel.Text = "LAY Staking Plan"
            Else
                backlabel.Text = "BACK Staking Plan"
            End If
            Dim internalname As String = "System8"
            If othervariables.system8alias <> "None" Then
                aliasbox.Text = othervariables.system8alias
                internalname = othervariables.system8alias
            Else
                aliasbox.Text = "None"
            End If
            Me.Text = internalname & " Series and Settings"
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system8variables.selectedplan & " Staking Plan"
            systemcalcs.systembets = systemcalcs.updatenextstakes("System8", databasecreates.system8variables, databasecreates.system8variables.selectedplan, othervariables.system8flag, 0)
            resultscomonoff.Checked = databasecreates.system8variables.comswitchsystem
            resultscomvalue.Value = databasecreates.system8variables.comsystem
            includecancelc.Checked = databasecreates.system8variables.includecancel
            bspcheck.Checked = databasecreates.system8variables.bsp
            test.Checked = databasecreates.system8variables.useteststake
            teststakeamount.Value = databasecreates.system8variables.teststake
            betplacement.Value = databasecreates.system8variables.betplacement
            usesplitquickresult.Checked = databasecreates.system8variables.quickresultsplit
            usemaxstakeback.Checked = databasecreates.system8variables.usemaxstakeback
            usemaxstakelay.Checked = databasecreates.system8variables.usemaxstakelay
            maxstakeback.Value = databasecreates.system8variables.maxstakeback
            maxstakelay.Value = databasecreates.system8variables.maxstakelay
            missout = True
            resumecheck.Value = databasecreates.system8variables.resumerefresh
            resumearchive.Checked = databasecreates.system8variables.resumearchive
            resumeupdate.Checked = databasecreates.system8variables.resumeupdate
            resumeupdateprofit.Checked = databasecreates.system8variables.resumeupdateprofit
            missout = False
            day1c.Checked = databasecreates.system8variables.day1
            day2c.Checked = databasecreates.system8variables.day2
            day3c.Checked = databasecreates.system8variables.day3
            day4c.Checked = databasecreates.system8variables.day4
            day5c.Checked = databasecreates.system8variables.day5
            day6c.Checked = databasecreates.system8variables.day6
            day7c.Checked = databasecreates.system8variables.day7
            grusshours.Value = databasecreates.system8variables.grusstimehours
            ' Views 1 to 8 are the only ones handled. A ninth view needs its own ElseIf both here
            ' and in loadtitle, or it falls through with every control left as it was.
            grussminutes.Value = databasecreates.system8variables.grusstimeminutes

        End If

        ' A new DataView is built on every load, so the grid shows the table the branch just
        ' stored. If no branch ran, it shows whatever systembets already held.
        Dim dv As DataView = New DataView(systemcalcs.systembets)
        ' The grid is bound to the view rather than the table, so sorting done through the grid
        ' changes the view's order and not the row order of systemcalcs.systembets itself.
        systembetsgrid.DataSource = dv
        ' Fill mode is set before setcolumnwidths runs, so any widths set there apply with Fill
        ' already in effect.
        systembetsgrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' setcolumnwidths runs after the data source is set, so the columns it works on are the
        ' ones created from the newly bound table.
        setcolumnwidths()
        ' displaylabels receives the raw view number, even when it is outside 1 to 8.
        displaylabels(othervariables.selectedsystemview)
    End Sub

    ''' <summary>
    ''' Refreshes only the alias box and the grid title, from the settings already in memory. It
    ''' does not reload from storage, and it does not change the window caption, the back or lay
    ''' label, the plan button or the grid. Calling it after an alias or plan change leaves those as
    ''' loadup last set them.
    ''' </summary>
    Public Sub loadtitle()
        ' The view number is read when this method is called. If selectedsystemview has changed
        ' since loadup last ran, the title and alias box describe a different system from the grid
        ' and the other controls.
        If othervariables.selectedsystemview = 1 Then
            ' The title built here uses the same wording as loadup's grid title. A change to the
            ' format in one method must be made in the other, or the title changes wording after a
            ' refresh.
            Dim internalname As String = "System1"
            If othervariables.system1alias <> "None" Then
                aliasbox.Text = othervariables.system1alias
                internalname = othervariables.system1alias
            Else
                aliasbox.Text = "None"
            End If
            ' If system1variables is Nothing here, for example because nothing has loaded it yet,
            ' reading selectedplan throws.
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system1variables.selectedplan & " Staking Plan"

        ElseIf othervariables.selectedsystemview = 2 Then
            ' Each branch reads the alias fresh from othervariables but reads the plan from the
            ' settings object loadup left in memory, which this method never reloads.
            Dim internalname As String = "System2"
            If othervariables.system2alias <> "None" Then
                aliasbox.Text = othervariables.system2alias
                internalname = othervariables.system2alias
            Else
                aliasbox.Text = "None"
            End If
            ' For example, if system2alias now holds "Evening" and the plan is still "Fibonacci",
            ' the box shows "Evening" and the title "Evening Series Based on Fibonacci Staking
            ' Plan", while the window caption keeps the name loadup set.
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system2variables.selectedplan & " Staking Plan"
        ElseIf othervariables.selectedsystemview = 3 Then
            Dim internalname As String = "System3"
            If othervariables.system3alias <> "None" Then
                aliasbox.Text = othervariables.system3alias
                internalname = othervariables.system3alias
            Else
                aliasbox.Text = "None"
            End If
            ' If System3's stored plan changed after loadup ran, this title still shows the plan
            ' held in system3variables, because nothing here reads from storage.
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system3variables.selectedplan & " Staking Plan"
        ElseIf othervariables.selectedsystemview = 4 Then
            Dim internalname As String = "System4"
            If othervariables.system4alias <> "None" Then
                aliasbox.Text = othervariables.system4alias
                internalname = othervariables.system4alias
            Else
                aliasbox.Text = "None"
            End If
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system4variables.selectedplan & " Staking Plan"
        ElseIf othervariables.selectedsystemview = 5 Then
            Dim internalname As String = "System5"
            If othervariables.system5alias <> "None" Then
                aliasbox.Text = othervariables.system5alias
                internalname = othervariables.system5alias
            Else
                aliasbox.Text = "None"
            End If
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system5variables.selectedplan & " Staking Plan"
        ElseIf othervariables.selectedsystemview = 6 Then
            Dim internalname As String = "System6"
            If othervariables.system6alias <> "None" Then
                aliasbox.Text = othervariables.system6alias
                internalname = othervariables.system6alias
            Else
                aliasbox.Text = "None"
            End If
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system6variables.selectedplan & " Staking Plan"
        ElseIf othervariables.selectedsystemview = 7 Then
            Dim internalname As String = "System7"
            If othervariables.system7alias <> "None" Then
                aliasbox.Text = othervariables.system7alias
                internalname = othervariables.system7alias
            Else
                aliasbox.Text = "None"
            End If
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system7variables.selectedplan & " Staking Plan"
        ElseIf othervariables.selectedsystemview = 8 Then
            Dim internalname As String = "System8"
            If othervariables.system8alias <> "None" Then
                aliasbox.Text = othervariables.system8alias
                internalname = othervariables.system8alias
            Else
                aliasbox.Text = "None"
            End If
            ' Any view number outside 1 to 8 leaves both the alias box and the grid title exactly
            ' as they were, with no error.
            gridtitle.Text = internalname & " Series Based on " & databasecreates.system8variables.selectedplan & " Staking Plan"
        End If
    End Sub


End Class
