' Handles button clicks and grid events on the form, mostly by setting shared fields or a dialog's
' Tag and Location and then opening that dialog modally. Handlers that touch the race or market
' grid stop comtimer first and restart it in a Finally block, so the timer resumes even when an
' exception is swallowed. The eight system buttons open either a warning or a staking-plan picker,
' and updatenextstakes runs only after the picker closes. Market grid columns 7 to 14 stand for
' systems 1 to 8, and profilesettings1.oneclick1 decides whether a click asks first, adds a plain
' selection, or adds one with default conditions.
Imports System.Data.SqlClient
Imports System.IO
Imports Newtonsoft.Json
Imports System.Collections.Generic
Imports Microsoft.AspNet.SignalR.Client
Imports System.Threading
Imports DevComponents.DotNetBar
Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Preselects the third side navigation item before opening the settings dialog. ShowDialog
    ''' blocks, so updaterec runs only after the user closes the dialog and sees whatever it
    ''' changed.
    ''' </summary>
    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        appsettings.SideNavItem3.Checked = True
        appsettings.ShowDialog()
        updaterec()
    End Sub

    ''' <summary>
    ''' Refreshes the per-row race details when the grid's current row changes, using one of two
    ''' trios of routines chosen by whichgruss.
    ''' </summary>
    Private Sub racelist_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles racelist.RowEnter

        Try
            ' The timer is paused while the three refresh routines run and is restarted in
            ' Finally, so it also restarts if one of them throws. Any exception is discarded by
            ' the empty Catch.
            comtimer.Stop()

            ' Set before the index check, so it becomes True even when the event carries a header
            ' index of -1.
            justchanged = True

            ' And evaluates both sides; either index being -1 (a header cell) skips all refreshes.
            If e.ColumnIndex > -1 And e.RowIndex > -1 Then

                ' A whichgruss of 0 takes the first trio. Any other value, not only 1, takes the
                ' alternative trio.
                If whichgruss = 0 Then
                    allracesonechangedbetfair(e.RowIndex)
                    allracestwochangedbetfair(e.RowIndex)
                    allracesthreechangedbetfair(e.RowIndex)

                Else

                    ' Same row index and call order as the first branch, with the alternative
                    ' routines.
                    allracesonechangedbetdaq(e.RowIndex)
                    allracestwochangedbetdaq(e.RowIndex)
                    allracesthreechangedbetdaq(e.RowIndex)

                End If
            End If

        Catch
        Finally
            comtimer.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the history subfolder under dblink in the shell. A failed Process.Start, for example
    ''' when the folder does not exist, is reported in a message box centred on this form.
    ''' </summary>
    Private Sub ButtonItem8_Click(sender As Object, e As EventArgs) Handles ButtonItem8.Click

        Try
            Process.Start(dblink & "\history")
        Catch
            ' The Using block keeps Centered_MessageBox alive only while MessageBox.Show runs, so
            ' the box is centred on Me.
            Using New Centered_MessageBox(Me)
                MessageBox.Show("Unable to open the history logs folder. Maybe it hasn't been created yet ?")
            End Using
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the history button, for the settings subfolder under dblink.
    ''' </summary>
    Private Sub ButtonItem9_Click(sender As Object, e As EventArgs) Handles ButtonItem9.Click
        Try
            Process.Start(dblink & "\settings")
        Catch
            Using New Centered_MessageBox(Me)
                MessageBox.Show("Unable to open the settings folder. Maybe it hasn't been created yet ?")
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' HelpNamespace is set on every click, so a changed dblink takes effect. A failure in ShowHelp
    ''' is shown through customdia rather than a message box.
    ''' </summary>
    Private Sub ButtonItem10_Click(sender As Object, e As EventArgs) Handles ButtonItem10.Click
        HelpProvider1.HelpNamespace = dblink & "\LANTAVANHelp.chm"
        Try
            Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
        Catch
            ' Sets the shared dialog's description label before it is shown modally.
            customdia.desc.Text = "Unable to open the offline help file. Plesae make sure that the help file is in the same directory as where you installed LANTAVAN."
            customdia.ShowDialog()

        End Try
    End Sub

    ''' <summary>
    ''' Sizes and tabs the register dialog by registration state. Unregistered users get the taller
    ''' 800x375 window on tab 0; registered users get 800x200 on tab 1.
    ''' </summary>
    Private Sub ButtonItem15_Click(sender As Object, e As EventArgs) Handles ButtonItem15.Click
        If isregistered = False Then

            register.Size = New System.Drawing.Size(800, 375)
            register.SuperTabControl1.SelectedTabIndex = 0
        Else
            register.Size = New System.Drawing.Size(800, 200)
            register.SuperTabControl1.SelectedTabIndex = 1
        End If
        register.ShowDialog()

    End Sub

    Private Sub ButtonItem14_Click(sender As Object, e As EventArgs) Handles ButtonItem14.Click

        ' Opens the online documentation page with the shell's default handler. Unlike the folder
        ' buttons, this call has no Try, so a failure is not caught here.
        Process.Start("https://www.vendor.example/docs/LANTAVAN.html")
    End Sub



    ''' <summary>
    ''' Asks for confirmation before closing unless the close came from Application.Exit. Every
    ''' other CloseReason, including the user's close button, shows the Yes/No prompt.
    ''' </summary>
    Private Sub mainscreen_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The empty Then branch lets ApplicationExitCall closes pass without a prompt.
        If e.CloseReason = CloseReason.ApplicationExitCall Then
        Else
            Dim ans As MsgBoxResult = MsgBox("Are you sure you want to close the Application ?", MsgBoxStyle.YesNo, "Shutdown LANTAVAN ?")
            If ans = MsgBoxResult.No Then

                ' Cancelling here keeps the form and the application open.
                e.Cancel = True

            End If
        End If
    End Sub

    ''' <summary>
    ''' Each of these handlers writes a system number from 1 to 8 into the shared selectedsystemview
    ''' and then opens the universal dialog modally. The mapping is X3→1, X13→2, X14→3, X15→4,
    ''' X16→5, X18→6, X19→7, X20→8, so button numbers do not follow system order.
    ''' </summary>
    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        ' Must be assigned before ShowDialog, since this field is the only value these handlers
        ' hand over.
        selectedsystemview = 1

        universal.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 2 view.
    ''' </summary>
    Private Sub ButtonX13_Click(sender As Object, e As EventArgs) Handles ButtonX13.Click
        selectedsystemview = 2

        universal.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 3 view.
    ''' </summary>
    Private Sub ButtonX14_Click(sender As Object, e As EventArgs) Handles ButtonX14.Click
        selectedsystemview = 3

        universal.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 4 view.
    ''' </summary>
    Private Sub ButtonX15_Click(sender As Object, e As EventArgs) Handles ButtonX15.Click
        selectedsystemview = 4

        universal.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 5 view.
    ''' </summary>
    Private Sub ButtonX16_Click(sender As Object, e As EventArgs) Handles ButtonX16.Click
        selectedsystemview = 5

        universal.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 6 view; ButtonX17 belongs to the selections group, not this one.
    ''' </summary>
    Private Sub ButtonX18_Click(sender As Object, e As EventArgs) Handles ButtonX18.Click
        selectedsystemview = 6

        universal.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 7 view.
    ''' </summary>
    Private Sub ButtonX19_Click(sender As Object, e As EventArgs) Handles ButtonX19.Click
        selectedsystemview = 7

        universal.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 8 view.
    ''' </summary>
    Private Sub ButtonX20_Click(sender As Object, e As EventArgs) Handles ButtonX20.Click
        selectedsystemview = 8

        universal.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern for the masterselections dialog. The mapping is X2→1, X5→2, X6→3, X7→4, X10→5,
    ''' X11→6, X12→7, X17→8.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        selectedsystemview = 1

        masterselections.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 2 selections.
    ''' </summary>
    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        selectedsystemview = 2

        masterselections.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 3 selections.
    ''' </summary>
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        selectedsystemview = 3

        masterselections.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 4 selections.
    ''' </summary>
    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        selectedsystemview = 4

        masterselections.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 5 selections.
    ''' </summary>
    Private Sub ButtonX10_Click(sender As Object, e As EventArgs) Handles ButtonX10.Click
        selectedsystemview = 5

        masterselections.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 6 selections.
    ''' </summary>
    Private Sub ButtonX11_Click(sender As Object, e As EventArgs) Handles ButtonX11.Click
        selectedsystemview = 6

        masterselections.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 7 selections.
    ''' </summary>
    Private Sub ButtonX12_Click(sender As Object, e As EventArgs) Handles ButtonX12.Click
        selectedsystemview = 7

        masterselections.ShowDialog()
    End Sub

    ''' <summary>
    ''' System 8 selections; assigned before ShowDialog, as in the other handlers.
    ''' </summary>
    Private Sub ButtonX17_Click(sender As Object, e As EventArgs) Handles ButtonX17.Click
        selectedsystemview = 8

        masterselections.ShowDialog()
    End Sub

    ''' <summary>
    ''' Lets the user relink System 2's staking plan, but only while system2 is False. When the
    ''' system is switched on, a lockdown notice is shown instead and nothing changes. System 1 and
    ''' Systems 3 to 8 follow the same pattern with their own fields.
    ''' </summary>
    Private Sub system2button_Click(sender As Object, e As EventArgs) Handles system2button.Click
        selectedsystemview = 2
        If system2 = True Then

            ' The message text embeds selectedsystemview, so it must be set on the line above
            ' first.
            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim clickedbutton As System.Drawing.Point = Me.system2button.PointToScreen(Point.Empty)
            ' Places the notice 135 px left of the button and 5 px below its bottom edge. For
            ' example, a button at screen (400, 300) with height 23 puts the notice at (265, 328).
            Dim newx As Integer = clickedbutton.X - 135
            Dim diffh As Integer = Me.system2button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            lockdownlink.Location = New Point(newx, newy + diffh)
            lockdownlink.ShowDialog()
        Else

            Dim clickedbutton As System.Drawing.Point = Me.system2button.PointToScreen(Point.Empty)
            ' The plan picker sits only 65 px left of the button, so the same button gives (335,
            ' 328).
            Dim newx As Integer = clickedbutton.X - 65
            Dim diffh As Integer = Me.system2button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            ' The picker's Tag is reset to 0 before every opening.
            spselect.Tag = 0
            spselect.Location = New Point(newx, newy + diffh)
            spselect.ShowDialog()

            ' Runs only after the modal picker closes, so it uses the plan just chosen in
            ' system2variables.selectedplan. The result replaces the shared systembets, and the
            ' trailing 0 is passed unchanged.
            systembets = updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
            ' The button caption mirrors the linked plan name.
            Me.system2button.Text = system2variables.selectedplan
        End If
    End Sub

    ''' <summary>
    ''' System 3 version of the plan button, using system3, system3variables and system3flag.
    ''' </summary>
    Private Sub system3button_Click(sender As Object, e As EventArgs) Handles system3button.Click
        selectedsystemview = 3
        If system3 = True Then

            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim clickedbutton As System.Drawing.Point = Me.system3button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 135
            Dim diffh As Integer = Me.system3button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            lockdownlink.Location = New Point(newx, newy + diffh)
            lockdownlink.ShowDialog()
        Else

            Dim clickedbutton As System.Drawing.Point = Me.system3button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 65
            Dim diffh As Integer = Me.system3button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            spselect.Tag = 0
            spselect.Location = New Point(newx, newy + diffh)
            spselect.ShowDialog()

            ' Recomputed after the picker closes, from System 3's chosen plan.
            systembets = updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
            Me.system3button.Text = system3variables.selectedplan
        End If
    End Sub

    ''' <summary>
    ''' System 4 version, with the same on/off guard and placement offsets.
    ''' </summary>
    Private Sub system4button_Click(sender As Object, e As EventArgs) Handles system4button.Click
        selectedsystemview = 4
        If system4 = True Then

            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim clickedbutton As System.Drawing.Point = Me.system4button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 135
            Dim diffh As Integer = Me.system4button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            lockdownlink.Location = New Point(newx, newy + diffh)
            lockdownlink.ShowDialog()
        Else

            Dim clickedbutton As System.Drawing.Point = Me.system4button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 65
            Dim diffh As Integer = Me.system4button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            spselect.Tag = 0
            spselect.Location = New Point(newx, newy + diffh)
            spselect.ShowDialog()

            ' Recomputed after the picker closes, from System 4's chosen plan.
            systembets = updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
            Me.system4button.Text = system4variables.selectedplan
        End If
    End Sub

    ''' <summary>
    ''' System 5 version.
    ''' </summary>
    Private Sub system5button_Click(sender As Object, e As EventArgs) Handles system5button.Click
        selectedsystemview = 5
        If system5 = True Then

            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim clickedbutton As System.Drawing.Point = Me.system5button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 135
            Dim diffh As Integer = Me.system5button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            lockdownlink.Location = New Point(newx, newy + diffh)
            lockdownlink.ShowDialog()
        Else

            Dim clickedbutton As System.Drawing.Point = Me.system5button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 65
            Dim diffh As Integer = Me.system5button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            spselect.Tag = 0
            spselect.Location = New Point(newx, newy + diffh)
            spselect.ShowDialog()

            ' Recomputed after the picker closes, from System 5's chosen plan.
            systembets = updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
            Me.system5button.Text = system5variables.selectedplan
        End If
    End Sub

    ''' <summary>
    ''' System 6 version.
    ''' </summary>
    Private Sub system6button_Click(sender As Object, e As EventArgs) Handles system6button.Click
        selectedsystemview = 6
        If system6 = True Then

            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim clickedbutton As System.Drawing.Point = Me.system6button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 135
            Dim diffh As Integer = Me.system6button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            lockdownlink.Location = New Point(newx, newy + diffh)
            lockdownlink.ShowDialog()
        Else

            Dim clickedbutton As System.Drawing.Point = Me.system6button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 65
            Dim diffh As Integer = Me.system6button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            spselect.Tag = 0
            spselect.Location = New Point(newx, newy + diffh)
            spselect.ShowDialog()

            ' Recomputed after the picker closes, from System 6's chosen plan.
            systembets = updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
            Me.system6button.Text = system6variables.selectedplan
        End If
    End Sub

    ''' <summary>
    ''' System 7 version.
    ''' </summary>
    Private Sub system7button_Click(sender As Object, e As EventArgs) Handles system7button.Click
        selectedsystemview = 7
        If system7 = True Then

            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim clickedbutton As System.Drawing.Point = Me.system7button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 135
            Dim diffh As Integer = Me.system7button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            lockdownlink.Location = New Point(newx, newy + diffh)
            lockdownlink.ShowDialog()
        Else

            Dim clickedbutton As System.Drawing.Point = Me.system7button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 65
            Dim diffh As Integer = Me.system7button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            spselect.Tag = 0
            spselect.Location = New Point(newx, newy + diffh)
            spselect.ShowDialog()

            ' Recomputed after the picker closes, from System 7's chosen plan.
            systembets = updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
            Me.system7button.Text = system7variables.selectedplan
        End If
    End Sub

    ''' <summary>
    ''' System 8 version.
    ''' </summary>
    Private Sub system8button_Click(sender As Object, e As EventArgs) Handles system8button.Click
        selectedsystemview = 8
        If system8 = True Then

            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim clickedbutton As System.Drawing.Point = Me.system8button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 135
            Dim diffh As Integer = Me.system8button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            lockdownlink.Location = New Point(newx, newy + diffh)
            lockdownlink.ShowDialog()
        Else

            Dim clickedbutton As System.Drawing.Point = Me.system8button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 65
            Dim diffh As Integer = Me.system8button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            spselect.Tag = 0
            spselect.Location = New Point(newx, newy + diffh)
            spselect.ShowDialog()

            ' Recomputed after the picker closes, from System 8's chosen plan.
            systembets = updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
            Me.system8button.Text = system8variables.selectedplan
        End If
    End Sub

    ''' <summary>
    ''' System 1 version; it sets selectedsystemview to 1 and reads system1, system1variables and
    ''' system1flag.
    ''' </summary>
    Private Sub system1button_Click_1(sender As Object, e As EventArgs) Handles system1button.Click

        selectedsystemview = 1
        If system1 = True Then

            lockdownlink.info.Text = "System " & selectedsystemview & " is currently switched on. If you change staking plans now the calculated next stake may change. Please switch off System " & selectedsystemview & " before changing the linked staking plan."
            Dim clickedbutton As System.Drawing.Point = Me.system1button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 135
            Dim diffh As Integer = Me.system1button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            lockdownlink.Location = New Point(newx, newy + diffh)
            lockdownlink.ShowDialog()
        Else

            Dim clickedbutton As System.Drawing.Point = Me.system1button.PointToScreen(Point.Empty)
            Dim newx As Integer = clickedbutton.X - 65
            Dim diffh As Integer = Me.system1button.Height + 5
            Dim newy As Integer = clickedbutton.Y
            spselect.Tag = 0
            spselect.Location = New Point(newx, newy + diffh)
            spselect.ShowDialog()

            ' Like the other systems, the stakes are recomputed only on the picker path, never
            ' when the lockdown notice was shown.
            systembets = updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
            Me.system1button.Text = system1variables.selectedplan
        End If
    End Sub

    ''' <summary>
    ''' Adds the selection in the current row's first cell to one of eight systems when a column
    ''' from 7 to 14 is clicked. The system number is the column index minus 6, so column 9 means
    ''' System 3.
    ''' </summary>
    Private Sub marketdata_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles marketdata.CellClick

        ' Header clicks return before the timer is stopped, so no restart is needed for them.
        If e.RowIndex = -1 Then
            Exit Sub
        End If

        Try

            ' Every path after this point, including the Exit Sub branches, passes through
            ' Finally, which restarts the timer.
            comtimer.Stop()

            ' Only the eight system columns react. Clicks on columns 0 to 6 do nothing apart from
            ' pausing and restarting the timer.
            If e.ColumnIndex = 7 Or e.ColumnIndex = 8 Or e.ColumnIndex = 9 Or e.ColumnIndex = 10 Or e.ColumnIndex = 11 Or e.ColumnIndex = 12 Or e.ColumnIndex = 13 Or e.ColumnIndex = 14 Then

                ' With oneclick1 = 0 the user confirms in a dialog. With 1 the selection goes
                ' straight into a plain list. With any other value it goes straight into a
                ' conditions dictionary.
                If profilesettings1.oneclick1 = 0 Then

                    selectiondialog.info.Text = "This will add the selection to the Selection List for System " & (e.ColumnIndex - 6) & ". Do you wish to do this ?"
                    selectiondialog.Text = "Add Selection to System " & (e.ColumnIndex - 6) & " ?"
                    ' The selection is read from CurrentRow rather than e.RowIndex.
                    Dim bek As String = Convert.ToString(marketdata.CurrentRow.Cells(0).Value)

                    If bek = "" Then
                        Using New Centered_MessageBox(Me)
                            MessageBox.Show("There is no selection to add !")
                        End Using
                    Else
                        ' Upper-cased so the same name entered in different case maps to one
                        ' entry.
                        bek = bek.ToUpper

                        Dim databack As New ArrayList
                        databack.Add(e.ColumnIndex)
                        databack.Add(bek)

                        ' Anchors the dialog 450 px left of and 10 px below the clicked cell's
                        ' top-left corner. A cell at screen (900, 400) puts the dialog at (450,
                        ' 410).
                        Dim clickedbutton As System.Drawing.Point = marketdata.PointToScreen(marketdata.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False).Location)
                        Dim newx As Integer = clickedbutton.X - 450
                        Dim newy As Integer = clickedbutton.Y + 10
                        selectiondialog.Location = New Point(newx, newy)

                        ' The dialog receives its input as an ArrayList: index 0 is the column
                        ' index and index 1 is the upper-cased selection.
                        selectiondialog.Tag = databack

                        selectiondialog.ShowDialog()
                    End If
                ElseIf profilesettings1.oneclick1 = 1 Then

                    ' Upper-cased before the empty check; an empty string stays empty, so the
                    ' check below still catches it.
                    Dim bek As String = Convert.ToString(marketdata.CurrentRow.Cells(0).Value).ToUpper
                    Dim col As Integer = e.ColumnIndex

                    If bek = "" Then
                        Using New Centered_MessageBox(Me)
                            MessageBox.Show("There is no selection to add !")
                        End Using
                        ' Returns early; Finally still restarts comtimer.
                        Exit Sub
                    End If

                    ' Column 7 maps to System 1's plain list. Each list receives a selection at
                    ' most once, and an existing entry is left alone.
                    If col = 7 Then
                        If userselections1.Contains(bek) Then

                        Else
                            userselections1.Add(bek)
                        End If
                    End If

                    ' Column 8 maps to System 2.
                    If col = 8 Then
                        If userselections2.Contains(bek) Then

                        Else
                            userselections2.Add(bek)
                        End If
                    End If

                    ' Column 9 maps to System 3.
                    If col = 9 Then
                        If userselections3.Contains(bek) Then

                        Else
                            userselections3.Add(bek)
                        End If
                    End If

                    ' Column 10 maps to System 4.
                    If col = 10 Then
                        If userselections4.Contains(bek) Then

                        Else
                            userselections4.Add(bek)
                        End If
                    End If
                    ' Column 11 maps to System 5.
                    If col = 11 Then
                        If userselections5.Contains(bek) Then

                        Else
                            userselections5.Add(bek)
                        End If
                    End If
                    ' Column 12 maps to System 6.
                    If col = 12 Then
                        If userselections6.Contains(bek) Then

                        Else
                            userselections6.Add(bek)
                        End If
                    End If
                    ' Column 13 maps to System 7.
                    If col = 13 Then
                        If userselections7.Contains(bek) Then

                        Else
                            userselections7.Add(bek)
                        End If
                    End If
                    ' Column 14 maps to System 8.
                    If col = 14 Then
                        If userselections8.Contains(bek) Then

                        Else
                            userselections8.Add(bek)
                        End If
                    End If
                    ' The toast is shown even when the selection was already present and nothing
                    ' was added. The glow and position arguments are given as raw enum values.
                    ToastNotification.Show(Me, "Selection " & bek & " added to User Input - No Conditions in System " & (col - 6), Nothing,
                               3000, CType(2, eToastGlowColor), CType(4, eToastPosition))

                Else

                    ' Same reading and upper-casing as the plain-list branch.
                    Dim bek As String = Convert.ToString(marketdata.CurrentRow.Cells(0).Value).ToUpper
                    Dim col As Integer = e.ColumnIndex

                    If bek = "" Then
                        Using New Centered_MessageBox(Me)
                            MessageBox.Show("There is no selection to add !")
                        End Using
                        ' Returns early; Finally still restarts comtimer.
                        Exit Sub
                    End If

                    ' The conditions branch uses an ElseIf chain with the same column-to-system
                    ' mapping. Keys are checked first because Dictionary.Add throws on a duplicate
                    ' key, and that exception would be swallowed before the toast.
                    If col = 7 Then
                        If userconditions1.Keys.Contains(bek) Then

                        Else
                            ' New entries get the tilde-joined default value "1~1000". An existing
                            ' entry keeps its value.
                            userconditions1.Add(bek, 1 & "~" & 1000)
                        End If

                    ElseIf col = 8 Then
                        If userconditions2.Keys.Contains(bek) Then

                        Else
                            userconditions2.Add(bek, 1 & "~" & 1000)
                        End If

                    ElseIf col = 9 Then
                        If userconditions3.Keys.Contains(bek) Then

                        Else
                            userconditions3.Add(bek, 1 & "~" & 1000)
                        End If

                    ElseIf col = 10 Then
                        If userconditions4.Keys.Contains(bek) Then

                        Else
                            userconditions4.Add(bek, 1 & "~" & 1000)
                        End If

                    ElseIf col = 11 Then
                        If userconditions5.Keys.Contains(bek) Then

                        Else
                            userconditions5.Add(bek, 1 & "~" & 1000)
                        End If

                    ElseIf col = 12 Then
                        If userconditions6.Keys.Contains(bek) Then

                        Else
                            userconditions6.Add(bek, 1 & "~" & 1000)
                        End If

                    ElseIf col = 13 Then
                        If userconditions7.Keys.Contains(bek) Then

                        Else
                            userconditions7.Add(bek, 1 & "~" & 1000)
                        End If

                    ElseIf col = 14 Then
                        If userconditions8.Keys.Contains(bek) Then

                        Else
                            userconditions8.Add(bek, 1 & "~" & 1000)
                        End If

                    End If


                    ' As in the plain branch, the toast appears whether or not a new key was
                    ' added.
                    ToastNotification.Show(Me, "Selection " & bek & " added to User Input - WITH Conditions in System " & (col - 6), Nothing,
                               3000, CType(2, eToastGlowColor), CType(4, eToastPosition))

                End If


            End If

        Catch

        Finally
            comtimer.Start()
        End Try

    End Sub

    ''' <summary>
    ''' Opens the race list builder above and to the right of the button, with its Tag reset to 0
    ''' each time.
    ''' </summary>
    Private Sub ButtonX21_Click(sender As Object, e As EventArgs) Handles ButtonX21.Click

        Dim clickedbutton As System.Drawing.Point = Me.ButtonX21.PointToScreen(Point.Empty)
        ' The x offset is +55 and the y offset is the button height minus 180. A 30 px button at
        ' (100, 600) puts the dialog at (155, 450).
        Dim newx As Integer = clickedbutton.X + 55
        Dim diffh As Integer = Me.ButtonX21.Height - 180
        Dim newy As Integer = clickedbutton.Y
        racelistbuilder.Tag = 0
        racelistbuilder.Location = New Point(newx, newy + diffh)
        racelistbuilder.ShowDialog()

    End Sub

    ''' <summary>
    ''' On a right-click over a race row, opens the remove-races dialog next to the cell.
    ''' Left-clicks and header rows are ignored.
    ''' </summary>
    Private Sub racelist_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles racelist.CellMouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then

            ' check row is clickable
            Dim rowindex As Integer = e.RowIndex
            If rowindex < 0 Then
                Exit Sub
            End If

            Dim databack As New ArrayList
            ' Tag contents, in order: the text of cells 0, 1 and 2 as strings, then the row index
            ' as an Integer. ToString is called directly on each cell value, so a cell with no
            ' value raises an exception here.
            databack.Add(racelist.Item(0, rowindex).Value.ToString)
            databack.Add(racelist.Item(1, rowindex).Value.ToString)
            databack.Add(racelist.Item(2, rowindex).Value.ToString)
            databack.Add(rowindex)

            ' The dialog is placed 100 px right of and 10 px below the clicked cell's top-left
            ' corner.
            Dim clickedbutton As System.Drawing.Point = racelist.PointToScreen(racelist.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False).Location)
            Dim newx As Integer = clickedbutton.X + 100
            Dim newy As Integer = clickedbutton.Y + 10
            racelistremoveraces.Location = New Point(newx, newy)

            racelistremoveraces.Tag = databack

            ' Unlike the market grid handler, this one does not pause comtimer while the dialog is
            ' open.
            racelistremoveraces.ShowDialog()

        End If

    End Sub
End Class
