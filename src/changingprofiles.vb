''' <summary>
''' Switches the application to the profile named by prof. It stores the name in the shared profile
''' variable and reloads that profile's auto settings, flags and the System1 to System8 variable
''' sets. It then rebuilds the universal table, refreshes the main screen's titles, aliases and
''' stakes, and prepares and shows the races. Finally it resets the progress, selection, betting-day
''' and registration displays.
''' </summary>
Module changingprofiles

    Public Sub changeprof(ByVal prof As String)

        profile = prof

        profilesettings1 = getautosettings(profile)

        getflags(profile)

        system1variables = getsettings(profile, "System1")
        system2variables = getsettings(profile, "System2")
        system3variables = getsettings(profile, "System3")
        system4variables = getsettings(profile, "System4")
        system5variables = getsettings(profile, "System5")
        system6variables = getsettings(profile, "System6")
        system7variables = getsettings(profile, "System7")
        system8variables = getsettings(profile, "System8")

        createuniversaltable()

        mainscreen.updatebuttontitles()

        mainscreen.updatealiasnames()

        mainscreen.updateallstakes()

        prepareraces()
        ' If anything throws while the wins are loading, the Catch swallows it and shows the plain
        ' race display, so the rest of the profile switch still runs.
        Try
            If con = True Then
                doingintelrefresh = False
                mainscreen.loadallwin()
                mostrecentwin()
            Else
                displayraces()
            End If

        Catch
            displayraces()
        End Try

        mainscreen.ProgressBar1.Value = 0

        mainscreen.ComboBoxEx1.SelectedIndex = 0

        mainscreen.setcom()

        setbettingdaystart()
        mainscreen.updaterec()

        mainscreen.regdisplay()

        If isregistered = True Then
            getxmlselections(5, True, True, True, True, True, True, True, True)
        End If

        mainscreen.setupinitiallinkdisplay()

    End Sub

End Module
