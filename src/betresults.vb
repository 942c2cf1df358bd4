' Shows and edits the bet-timer, odds-update and fast-results settings of whichever of eight
' systems `selectedsystemview` picks. On load the matching global stakingvar is copied into the
' controls. The close button reads the controls back, stores the result in that same global and
' persists it with savebettimer under "SystemN" for the current profile. Turning on fast results
' is refused unless the profile allows it.
Imports System.Data.SQLite
Public Class betresults

    Private Sub betresults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Resets to the first tab so every opening starts on the same page before values are
        ' filled in.
        SuperTabControl3.SelectedTabIndex = 0

        loadup()
    End Sub
    
    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        ' Only this button writes the controls back; closing the form any other way skips
        ' saveallsettings.
        saveallsettings()
        Me.Close()
        
    End Sub

    ''' <summary>
    ''' The branch chosen must match the one loadup used, or one system's edits would overwrite
    ''' another's. A view of 9 or 0 saves nothing.
    ''' </summary>
    Sub saveallsettings()
        Dim mytemp As New stakingvar
        If selectedsystemview = 1 Then
            mytemp = system1variables
            system1variables = saveall(mytemp)
            savebettimer("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            mytemp = system2variables
            system2variables = saveall(mytemp)
            savebettimer("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            mytemp = system3variables
            system3variables = saveall(mytemp)
            savebettimer("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            mytemp = system4variables
            system4variables = saveall(mytemp)
            savebettimer("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            mytemp = system5variables
            system5variables = saveall(mytemp)
            savebettimer("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then
            mytemp = system6variables
            system6variables = saveall(mytemp)
            savebettimer("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then
            mytemp = system7variables
            system7variables = saveall(mytemp)
            savebettimer("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then
            mytemp = system8variables
            system8variables = saveall(mytemp)
            savebettimer("System8", system8variables, profile)
        End If

    End Sub

    ''' <summary>
    ''' Copies all six control values into temp and returns it for the caller to reassign and
    ''' persist.
    ''' </summary>
    Function saveall(ByVal temp As stakingvar) As stakingvar
        temp.bettimer = bettimercheck.Value
        temp.bettimervalue = bettimerv.Value
        temp.bettimerassumewin = bettimerassumewon.Checked
        temp.bettimerupdate = bettimerupdatecheck.Checked
        temp.updateodds = updateoddscheck.Value
        temp.systemfastresults = systemfastresultscheck.Checked

        Return temp
    End Function

    ''' <summary>
    ''' If `selectedsystemview` is outside 1–8, mytemp stays a new stakingvar and its default values
    ''' are displayed.
    ''' </summary>
    Sub loadup()
        Dim mytemp As New stakingvar
        If selectedsystemview = 1 Then
            mytemp = system1variables
        ElseIf selectedsystemview = 2 Then
            mytemp = system2variables
        ElseIf selectedsystemview = 3 Then
            mytemp = system3variables
        ElseIf selectedsystemview = 4 Then
            mytemp = system4variables
        ElseIf selectedsystemview = 5 Then
            mytemp = system5variables
        ElseIf selectedsystemview = 6 Then
            mytemp = system6variables
        ElseIf selectedsystemview = 7 Then
            mytemp = system7variables
        ElseIf selectedsystemview = 8 Then
            mytemp = system8variables
        End If
        displaysettings(mytemp)

    End Sub

    Sub displaysettings(ByVal settings As stakingvar)
        bettimercheck.Value = settings.bettimer

        bettimerv.Value = settings.bettimervalue
        bettimerassumewon.Checked = settings.bettimerassumewin
        ' A false win flag checks the lost option explicitly, so the lost choice is shown instead
        ' of leaving both unset.
        If bettimerassumewon.Checked = False Then bettimerassumelost.Checked = True
        bettimerupdatecheck.Checked = settings.bettimerupdate
        updateoddscheck.Value = settings.updateodds
        systemfastresultscheck.Checked = settings.systemfastresults
    End Sub

 
    ''' <summary>
    ''' Also fires when displaysettings sets the box during loadup, so a stored true on a profile
    ''' without fast results shows the message and is cleared.
    ''' </summary>
    Private Sub systemfastresultscheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles systemfastresultscheck.CheckedChanged
        If systemfastresultscheck.Checked Then
            If profilesettings1.fastresults = False Then
                MessageBox.Show("Fast Results is not enabled for this Profile. Go to Global LANTAVAN Settings on the Mainscreen and then click on the Fast Results Tab to enable this feature.")
                ' Unchecking raises this event again, but the Checked test then fails, so it does
                ' not loop.
                systemfastresultscheck.Checked = False
            End If
        End If
    End Sub


End Class
