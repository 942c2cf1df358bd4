' Event handlers on the main form that switch the numbered automated systems 2 to 8 on and off,
' plus a few toolbar actions. Each switch handler copies its switch's value into a form-level
' systemN flag, sets the status label text and a log entry, and paints or clears a marker image on
' the matching systemNl label. Turning a system on requires isregistered and then con, and the
' switch is set back to off when either is missing. The remaining handlers open the bet logs
' folder, show the history dialog, reload the race list when connected, and test internet
' reachability by ping.
Imports Newtonsoft.Json

Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles switch 2. The handlers for switches 3 to 8 below repeat the same sequence with their
    ''' own numbered flags, labels, reset routine and variables object. A change to this flow
    ''' usually has to be made in all seven handlers.
    ''' </summary>
    Private Sub switch2_ValueChanged(sender As Object, e As EventArgs) Handles switch2.ValueChanged
        If switch2.Value = False Then
            system2 = False
            ' The current UTC time is converted to the UK zone, which observes daylight saving,
            ' and only the hour is compared. At 10:30 UTC in summer the UK hour is 11, so
            ' resumerefresh2done is set. At 10:30 UTC in winter the hour is 10 and the flag is
            ' left as it was. The on branch of this handler does not assign the flag.
            If TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time").Hour = 11 Then resumerefresh2done = True
            system2status.Text = "OFF"
            savelog("System 2 Switched Off")
            system2l.BackgroundStyle.BackgroundImage = Nothing
            system2l.Invalidate()
        Else

            ' Registration is checked before the connection. A refusal leaves system2 untouched
            ' and returns early, so unlike every other path it skips the status recolouring and
            ' the master status check at the end.
            If Not isregistered Then
                customdia.desc.Text = "Please register the software if you wish to turn any of the Automated Systems on."
                customdia.ShowDialog()
                switch2.Value = False
                Exit Sub
            End If


            ' con gates switching on. The flag is set to True before resetsystem2 is called, so
            ' resetsystem2 already runs with system2 marked on.
            If con Then
                system2 = True
                resetsystem2()
                system2status.Text = "ON"
                savelog("System 2 Switched On")

                ' When this system's useteststake setting is on, the label gets the orange marker
                ' image; otherwise any earlier marker is removed. Invalidate makes the label
                ' repaint with its new background.
                If system2variables.useteststake Then
                    system2l.BackgroundStyle.BackgroundImage = My.Resources.orange14
                    ' The numeric value 3 is cast directly to the DotNetBar image-position enum,
                    ' and every switch handler uses the same value.
                    system2l.BackgroundStyle.BackgroundImagePosition = CType(3, DevComponents.DotNetBar.eStyleBackgroundImage)
                    system2l.Invalidate()
                Else
                    system2l.BackgroundStyle.BackgroundImage = Nothing
                    system2l.Invalidate()
                End If

            Else
                ' Without a connection, a five-second toast is shown at the top centre and the
                ' switch is pushed back to off. Application.DoEvents then lets queued window
                ' messages run before the shared status updates below.
                DevComponents.DotNetBar.ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Connect to Gruss before switching on the individual system", Nothing, 5000, CType(1, DevComponents.DotNetBar.eToastGlowColor), DevComponents.DotNetBar.eToastPosition.TopCenter)
                switch2.Value = False
                Application.DoEvents()
            End If
        End If

        ' Reached on the off path, the successful on path and the refused-connection path. In each
        ' case system2 holds the final state left by the branches above, and that value is what
        ' the master status check receives.
        updatestatuscolour(system2status, 0, True)
        masterstatusupdates.checkmasterstatus(system2, "System2")

    End Sub
    ''' <summary>
    ''' Same flow as switch 2, applied to system 3, resumerefresh3done, system3variables and the
    ''' system3 labels.
    ''' </summary>
    Private Sub switch3_ValueChanged(sender As Object, e As EventArgs) Handles switch3.ValueChanged
        If switch3.Value = False Then
            system3 = False
            If TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time").Hour = 11 Then resumerefresh3done = True
            system3status.Text = "OFF"
            savelog("System 3 Switched Off")
            system3l.BackgroundStyle.BackgroundImage = Nothing
            system3l.Invalidate()
        Else
            If Not isregistered Then
                customdia.desc.Text = "Please register the software if you wish to turn any of the Automated Systems on."
                customdia.ShowDialog()
                switch3.Value = False
                Exit Sub
            End If
            If con Then
                system3 = True
                resetsystem3()
                system3status.Text = "ON"
                savelog("System 3 Switched On")

                If system3variables.useteststake Then
                    system3l.BackgroundStyle.BackgroundImage = My.Resources.orange14
                    system3l.BackgroundStyle.BackgroundImagePosition = CType(3, DevComponents.DotNetBar.eStyleBackgroundImage)
                    system3l.Invalidate()
                Else
                    system3l.BackgroundStyle.BackgroundImage = Nothing
                    system3l.Invalidate()
                End If

            Else
                DevComponents.DotNetBar.ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Connect to Gruss before switching on the individual system", Nothing, 5000, CType(1, DevComponents.DotNetBar.eToastGlowColor), DevComponents.DotNetBar.eToastPosition.TopCenter)
                switch3.Value = False
                Application.DoEvents()
            End If
        End If

        updatestatuscolour(system3status, 0, True)
        masterstatusupdates.checkmasterstatus(system3, "System3")
    End Sub
    ''' <summary>
    ''' Same flow as switch 2, applied to system 4 and its own flag, reset routine, variables and
    ''' labels.
    ''' </summary>
    Private Sub switch4_ValueChanged(sender As Object, e As EventArgs) Handles switch4.ValueChanged
        If switch4.Value = False Then
            system4 = False
            If TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time").Hour = 11 Then resumerefresh4done = True
            system4status.Text = "OFF"
            savelog("System 4 Switched Off")
            system4l.BackgroundStyle.BackgroundImage = Nothing
            system4l.Invalidate()
        Else
            If Not isregistered Then
                customdia.desc.Text = "Please register the software if you wish to turn any of the Automated Systems on."
                customdia.ShowDialog()
                switch4.Value = False
                Exit Sub
            End If
            If con Then
                system4 = True
                resetsystem4()
                system4status.Text = "ON"
                savelog("System 4 Switched On")
                If system4variables.useteststake Then
                    system4l.BackgroundStyle.BackgroundImage = My.Resources.orange14
                    system4l.BackgroundStyle.BackgroundImagePosition = CType(3, DevComponents.DotNetBar.eStyleBackgroundImage)
                    system4l.Invalidate()
                Else
                    system4l.BackgroundStyle.BackgroundImage = Nothing
                    system4l.Invalidate()
                End If

            Else
                DevComponents.DotNetBar.ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Connect to Gruss before switching on the individual system", Nothing, 5000, CType(1, DevComponents.DotNetBar.eToastGlowColor), DevComponents.DotNetBar.eToastPosition.TopCenter)
                switch4.Value = False
                Application.DoEvents()
            End If
        End If

        updatestatuscolour(system4status, 0, True)
        masterstatusupdates.checkmasterstatus(system4, "System4")
    End Sub
    ''' <summary>
    ''' Same flow as switch 2, applied to system 5 and its own flag, reset routine, variables and
    ''' labels.
    ''' </summary>
    Private Sub switch5_ValueChanged(sender As Object, e As EventArgs) Handles switch5.ValueChanged
        If switch5.Value = False Then
            system5 = False
            If TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time").Hour = 11 Then resumerefresh5done = True
            system5status.Text = "OFF"
            savelog("System 5 Switched Off")
            system5l.BackgroundStyle.BackgroundImage = Nothing
            system5l.Invalidate()
        Else
            If Not isregistered Then
                customdia.desc.Text = "Please register the software if you wish to turn any of the Automated Systems on."
                customdia.ShowDialog()
                switch5.Value = False
                Exit Sub
            End If
            If con Then
                system5 = True
                resetsystem5()
                system5status.Text = "ON"
                savelog("System 5 Switched On")
                If system5variables.useteststake Then
                    system5l.BackgroundStyle.BackgroundImage = My.Resources.orange14
                    system5l.BackgroundStyle.BackgroundImagePosition = CType(3, DevComponents.DotNetBar.eStyleBackgroundImage)
                    system5l.Invalidate()
                Else
                    system5l.BackgroundStyle.BackgroundImage = Nothing
                    system5l.Invalidate()
                End If

            Else
                DevComponents.DotNetBar.ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Connect to Gruss before switching on the individual system", Nothing, 5000, CType(1, DevComponents.DotNetBar.eToastGlowColor), DevComponents.DotNetBar.eToastPosition.TopCenter)
                switch5.Value = False
                Application.DoEvents()
            End If
        End If

        updatestatuscolour(system5status, 0, True)
        masterstatusupdates.checkmasterstatus(system5, "System5")
    End Sub
    ''' <summary>
    ''' Same flow as switch 2, applied to system 6. The only difference is the toast glow colour
    ''' value.
    ''' </summary>
    Private Sub switch6_ValueChanged(sender As Object, e As EventArgs) Handles switch6.ValueChanged
        If switch6.Value = False Then
            system6 = False
            If TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time").Hour = 11 Then resumerefresh6done = True
            system6status.Text = "OFF"
            savelog("System 6 Switched Off")
            system6l.BackgroundStyle.BackgroundImage = Nothing
            system6l.Invalidate()
        Else
            If Not isregistered Then
                customdia.desc.Text = "Please register the software if you wish to turn any of the Automated Systems on."
                customdia.ShowDialog()
                switch6.Value = False
                Exit Sub
            End If
            If con Then
                system6 = True
                resetsystem6()
                system6status.Text = "ON"
                savelog("System 6 Switched On")
                If system6variables.useteststake Then
                    system6l.BackgroundStyle.BackgroundImage = My.Resources.orange14
                    system6l.BackgroundStyle.BackgroundImagePosition = CType(3, DevComponents.DotNetBar.eStyleBackgroundImage)
                    system6l.Invalidate()
                Else
                    system6l.BackgroundStyle.BackgroundImage = Nothing
                    system6l.Invalidate()
                End If

            Else
                ' Switches 6, 7 and 8 pass glow colour value 2 to the toast, while switches 2 to 5
                ' pass 1. The message text is identical.
                DevComponents.DotNetBar.ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Connect to Gruss before switching on the individual system", Nothing, 5000, CType(2, DevComponents.DotNetBar.eToastGlowColor), DevComponents.DotNetBar.eToastPosition.TopCenter)
                switch6.Value = False
                Application.DoEvents()
            End If
        End If

        updatestatuscolour(system6status, 0, True)
        masterstatusupdates.checkmasterstatus(system6, "System6")
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to switch7 and drives system 7 with the same flow as
    ''' the handlers above.
    ''' </summary>
    Private Sub SwitchButton3_ValueChanged(sender As Object, e As EventArgs) Handles switch7.ValueChanged
        If switch7.Value = False Then
            system7 = False
            If TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time").Hour = 11 Then resumerefresh7done = True
            system7status.Text = "OFF"
            savelog("System 7 Switched Off")
            system7l.BackgroundStyle.BackgroundImage = Nothing
            system7l.Invalidate()
        Else
            If Not isregistered Then
                customdia.desc.Text = "Please register the software if you wish to turn any of the Automated Systems on."
                customdia.ShowDialog()
                switch7.Value = False
                Exit Sub
            End If
            If con Then
                system7 = True
                resetsystem7()
                system7status.Text = "ON"
                savelog("System 7 Switched On")

                If system7variables.useteststake Then
                    system7l.BackgroundStyle.BackgroundImage = My.Resources.orange14
                    system7l.BackgroundStyle.BackgroundImagePosition = CType(3, DevComponents.DotNetBar.eStyleBackgroundImage)
                    system7l.Invalidate()
                Else
                    system7l.BackgroundStyle.BackgroundImage = Nothing
                    system7l.Invalidate()
                End If

            Else
                DevComponents.DotNetBar.ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Connect to Gruss before switching on the individual system", Nothing, 5000, CType(2, DevComponents.DotNetBar.eToastGlowColor), DevComponents.DotNetBar.eToastPosition.TopCenter)
                switch7.Value = False
                Application.DoEvents()
            End If
        End If

        updatestatuscolour(system7status, 0, True)
        masterstatusupdates.checkmasterstatus(system7, "System7")
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to switch8 and drives system 8 with the same flow as
    ''' the handlers above.
    ''' </summary>
    Private Sub SwitchButton4_ValueChanged(sender As Object, e As EventArgs) Handles switch8.ValueChanged
        If switch8.Value = False Then
            system8 = False
            If TimeZoneInfo.ConvertTimeBySystemTimeZoneId(Date.UtcNow, "GMT Standard Time").Hour = 11 Then resumerefresh8done = True
            system8status.Text = "OFF"
            savelog("System 8 Switched Off")
            system8l.BackgroundStyle.BackgroundImage = Nothing
            system8l.Invalidate()
        Else
            If Not isregistered Then
                customdia.desc.Text = "Please register the software if you wish to turn any of the Automated Systems on."
                customdia.ShowDialog()
                switch8.Value = False
                Exit Sub
            End If
            If con Then
                system8 = True
                resetsystem8()
                system8status.Text = "ON"
                savelog("System 8 Switched On")

                If system8variables.useteststake Then
                    system8l.BackgroundStyle.BackgroundImage = My.Resources.orange14
                    system8l.BackgroundStyle.BackgroundImagePosition = CType(3, DevComponents.DotNetBar.eStyleBackgroundImage)
                    system8l.Invalidate()
                Else
                    system8l.BackgroundStyle.BackgroundImage = Nothing
                    system8l.Invalidate()
                End If

            Else
                DevComponents.DotNetBar.ToastNotification.Show(Me, "LANTAVAN and Gruss not connected. Connect to Gruss before switching on the individual system", Nothing, 5000, CType(2, DevComponents.DotNetBar.eToastGlowColor), DevComponents.DotNetBar.eToastPosition.TopCenter)
                switch8.Value = False
                Application.DoEvents()
            End If
        End If

        updatestatuscolour(system8status, 0, True)
        masterstatusupdates.checkmasterstatus(system8, "System8")
    End Sub

    ''' <summary>
    ''' Opens the betlogs folder under dblink through the shell. Any exception, for example when the
    ''' folder does not exist yet, is caught and reported in a message box instead of propagating.
    ''' </summary>
    Private Sub ButtonItem11_Click(sender As Object, e As EventArgs) Handles ButtonItem11.Click
        Try
            Process.Start(dblink & "\betlogs")
        Catch
            ' The Centered_MessageBox is created in a Using block bound to this form and is
            ' disposed as soon as the message box returns.
            Using New Centered_MessageBox(Me)
                MessageBox.Show("Unable to open the bet logs folder. Maybe it hasn't been created yet ?")
            End Using
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Shows the history form modally, so this handler does not return until that form is closed.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        history.ShowDialog()
    End Sub
    ''' <summary>
    ''' Works only when connected. doingintelrefresh is cleared first, then loadallwin runs before
    ''' mostrecentwin. Without a connection the custom dialog explains what is needed and nothing is
    ''' reloaded.
    ''' </summary>
    Private Sub ButtonX22_Click(sender As Object, e As EventArgs) Handles ButtonX22.Click
        If con Then
            doingintelrefresh = False
            loadallwin()
            mostrecentwin()

        Else
            customdia.desc.Text = "You are not connected to Gruss. Connect to Gruss Betting Assistant in order to obtain todays race list."
            customdia.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Returns True when a network interface is up and either of two public hosts answers a ping
    ''' within 5000 milliseconds. The second host is tried only if the first does not answer. Both
    ''' pings are synchronous, so a caller on the UI thread can block for about ten seconds in the
    ''' worst case.
    ''' </summary>
    Public Function ConnectedToInternet() As Boolean
        ' IsAvailable reports only whether a network connection exists, so it serves as a cheap
        ' first check before the slower pings.
        If My.Computer.Network.IsAvailable Then
            Try
                ' Ping returns False on a timeout but can throw on other failures. A throw from
                ' the first ping skips the second host, because control goes straight to the
                ' Catch.
                If My.Computer.Network.Ping("www.Google.com", 5000) Then Return True
                If My.Computer.Network.Ping("www.bing.com", 5000) Then Return True
                Return False
            Catch ex As Exception
                Return False
            End Try
        Else
            Return False
        End If
    End Function
End Class
