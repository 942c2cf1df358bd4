' Edits the advanced Dutch-bet staking options for one of eight systems, picked by the shared
' selectedsystemview value. On load, the form reads the matching systemNvariables record and
' copies its fields into the controls through displaysettings. Clicking ButtonX1 calls
' saveallsettings, which copies the controls back through saveall, stores the result in the same
' systemNvariables field, and passes it to saveplacement. selectedsystemview must not change while
' the form is open, because both load and save use it to choose the record.
Imports DevComponents.DotNetBar

Partial Public Class Multiplebetsadv
    Inherits System.Windows.Forms.Form

    Protected Overrides ReadOnly Property CreateParams() As CreateParams

        Get

            ' CreateParams is read each time the window handle is created, so the extra style is
            ' applied before the form is first painted.
            Dim T As CreateParams = MyBase.CreateParams

            ' &H2000000 is the Win32 WS_EX_COMPOSITED extended style. It paints the form and all
            ' its child controls bottom-to-top with double buffering, which cuts flicker on a form
            ' this dense with controls.
            T.ExStyle = T.ExStyle Or &H2000000
            Return T
        End Get

    End Property

    Private Sub Multiplebetsadv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If selectedsystemview is outside 1 to 8, no branch runs. The form then shows this
        ' freshly constructed record, and saveallsettings will later store nothing.
        Dim settings As New stakingvar

        If selectedsystemview = 1 Then
            settings = system1variables
        ElseIf selectedsystemview = 2 Then
            settings = system2variables
        ElseIf selectedsystemview = 3 Then
            settings = system3variables
        ElseIf selectedsystemview = 4 Then
            settings = system4variables
        ElseIf selectedsystemview = 5 Then
            settings = system5variables
        ElseIf selectedsystemview = 6 Then
            settings = system6variables
        ElseIf selectedsystemview = 7 Then
            settings = system7variables
        ElseIf selectedsystemview = 8 Then
            settings = system8variables
        End If

        ' The controls must be filled before the first tab is selected and the caption is set, so
        ' the user sees saved values on the opening tab.
        displaysettings(settings)
        SuperTabControl1.SelectedTabIndex = 0
        ' For example, selectedsystemview = 3 gives the caption "System 3 Dutch Bets Advanced
        ' Settings".
        Me.Text = "System " & selectedsystemview.ToString & " Dutch Bets Advanced Settings"
    End Sub

    ''' <summary>
    ''' Each of the four selection groups has four legs. Legs 1 to 4 each carry a market, an op and
    ''' an odds value, but only legs 1 to 3 have a place. Group 5 has only a place index. saveall
    ''' writes back the same set of fields, so adding a control means changing both methods.
    ''' </summary>
    Sub displaysettings(settings As stakingvar)
        ' Legs 1 and 3 are always switched on here, and their state is never stored. Only the leg
        ' 2 and leg 4 switches (the c fields) come from the record.
        sel1on1.Checked = True
        sel1on2.Checked = settings.sel1on2c
        sel1market1.SelectedIndex = settings.sel1market1v
        sel1market2.SelectedIndex = settings.sel1market2v
        sel1op1.SelectedIndex = settings.sel1op1v
        sel1op2.SelectedIndex = settings.sel1op2v
        ' The stored odds go straight into the control's Value, so each stored number must be one
        ' the control accepts.
        sel1odds1.Value = settings.sel1odds1v
        sel1odds2.Value = settings.sel1odds2v
        sel1place1.SelectedIndex = settings.sel1place1v
        sel1place2.SelectedIndex = settings.sel1place2v
        sel1on3.Checked = True
        sel1on4.Checked = settings.sel1on4c
        sel1market3.SelectedIndex = settings.sel1market3v
        sel1market4.SelectedIndex = settings.sel1market4v
        sel1op3.SelectedIndex = settings.sel1op3v
        sel1op4.SelectedIndex = settings.sel1op4v
        sel1odds3.Value = settings.sel1odds3v
        sel1odds4.Value = settings.sel1odds4v
        sel1place3.SelectedIndex = settings.sel1place3v

        sel2on1.Checked = True
        sel2on2.Checked = settings.sel2on2c
        sel2market1.SelectedIndex = settings.sel2market1v
        sel2market2.SelectedIndex = settings.sel2market2v
        sel2op1.SelectedIndex = settings.sel2op1v
        sel2op2.SelectedIndex = settings.sel2op2v
        sel2odds1.Value = settings.sel2odds1v
        sel2odds2.Value = settings.sel2odds2v
        sel2place1.SelectedIndex = settings.sel2place1v
        sel2place2.SelectedIndex = settings.sel2place2v
        sel2on3.Checked = True
        sel2on4.Checked = settings.sel2on4c
        sel2market3.SelectedIndex = settings.sel2market3v
        sel2market4.SelectedIndex = settings.sel2market4v
        sel2op3.SelectedIndex = settings.sel2op3v
        sel2op4.SelectedIndex = settings.sel2op4v
        sel2odds3.Value = settings.sel2odds3v
        sel2odds4.Value = settings.sel2odds4v
        sel2place3.SelectedIndex = settings.sel2place3v

        sel3on1.Checked = True
        sel3on2.Checked = settings.sel3on2c
        sel3market1.SelectedIndex = settings.sel3market1v
        sel3market2.SelectedIndex = settings.sel3market2v
        sel3op1.SelectedIndex = settings.sel3op1v
        sel3op2.SelectedIndex = settings.sel3op2v
        sel3odds1.Value = settings.sel3odds1v
        sel3odds2.Value = settings.sel3odds2v
        sel3place1.SelectedIndex = settings.sel3place1v
        sel3place2.SelectedIndex = settings.sel3place2v
        sel3on3.Checked = True
        sel3on4.Checked = settings.sel3on4c
        sel3market3.SelectedIndex = settings.sel3market3v
        sel3market4.SelectedIndex = settings.sel3market4v
        sel3op3.SelectedIndex = settings.sel3op3v
        sel3op4.SelectedIndex = settings.sel3op4v
        sel3odds3.Value = settings.sel3odds3v
        sel3odds4.Value = settings.sel3odds4v
        sel3place3.SelectedIndex = settings.sel3place3v

        sel4on1.Checked = True
        sel4on2.Checked = settings.sel4on2c
        sel4market1.SelectedIndex = settings.sel4market1v
        sel4market2.SelectedIndex = settings.sel4market2v
        sel4op1.SelectedIndex = settings.sel4op1v
        sel4op2.SelectedIndex = settings.sel4op2v
        sel4odds1.Value = settings.sel4odds1v
        sel4odds2.Value = settings.sel4odds2v
        sel4place1.SelectedIndex = settings.sel4place1v
        sel4place2.SelectedIndex = settings.sel4place2v
        sel4on3.Checked = True
        sel4on4.Checked = settings.sel4on4c
        sel4market3.SelectedIndex = settings.sel4market3v
        sel4market4.SelectedIndex = settings.sel4market4v
        sel4op3.SelectedIndex = settings.sel4op3v
        sel4op4.SelectedIndex = settings.sel4op4v
        sel4odds3.Value = settings.sel4odds3v
        sel4odds4.Value = settings.sel4odds4v
        sel4place3.SelectedIndex = settings.sel4place3v

        ' sel5place is the only setting outside the four repeated groups.
        sel5place.SelectedIndex = settings.sel5placev

    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' The controls are read back before Close, while the form and its controls are still live.
        ' Closing the form any other way does not save the edits.
        saveallsettings()
        Me.Close()
    End Sub

    Sub saveallsettings()
        ' Each branch starts from the record already stored for the system. Any stakingvar fields
        ' that saveall does not write keep their current values instead of being reset.
        Dim settings As New stakingvar
        If selectedsystemview = 1 Then
            settings = system1variables
            ' The result of saveall is assigned back to the shared field. This makes the update
            ' land whether stakingvar is copied on assignment or shared by reference.
            system1variables = saveall(settings)
            ' saveplacement receives the label matching the system number, the updated record and
            ' the current profile. For example, system 3 gives "System3" with system3variables.
            saveplacement("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            settings = system2variables
            system2variables = saveall(settings)
            saveplacement("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            settings = system3variables
            system3variables = saveall(settings)
            saveplacement("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            settings = system4variables
            system4variables = saveall(settings)
            saveplacement("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            settings = system5variables
            system5variables = saveall(settings)
            saveplacement("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then
            settings = system6variables
            system6variables = saveall(settings)
            saveplacement("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then
            settings = system7variables
            system7variables = saveall(settings)
            saveplacement("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then
            settings = system8variables
            system8variables = saveall(settings)
            saveplacement("System8", system8variables, profile)
        End If
    End Sub

    ''' <summary>
    ''' Copies every editable control into the given record and returns it. The leg 1 and leg 3
    ''' switches are never read, since displaysettings always forces them on.
    ''' </summary>
    Function saveall(settings As stakingvar) As stakingvar
        settings.sel1on2c = sel1on2.Checked
        settings.sel1market1v = sel1market1.SelectedIndex
        settings.sel1market2v = sel1market2.SelectedIndex
        settings.sel1op1v = sel1op1.SelectedIndex
        settings.sel1op2v = sel1op2.SelectedIndex
        ' Odds are taken from the control's Value as shown, with no rounding or range check here.
        settings.sel1odds1v = sel1odds1.Value
        settings.sel1odds2v = sel1odds2.Value
        settings.sel1place1v = sel1place1.SelectedIndex
        settings.sel1place2v = sel1place2.SelectedIndex
        settings.sel1on4c = sel1on4.Checked
        settings.sel1market3v = sel1market3.SelectedIndex
        settings.sel1market4v = sel1market4.SelectedIndex
        settings.sel1op3v = sel1op3.SelectedIndex
        settings.sel1op4v = sel1op4.SelectedIndex
        settings.sel1odds3v = sel1odds3.Value
        settings.sel1odds4v = sel1odds4.Value
        settings.sel1place3v = sel1place3.SelectedIndex

        settings.sel2on2c = sel2on2.Checked
        settings.sel2market1v = sel2market1.SelectedIndex
        settings.sel2market2v = sel2market2.SelectedIndex
        settings.sel2op1v = sel2op1.SelectedIndex
        settings.sel2op2v = sel2op2.SelectedIndex
        settings.sel2odds1v = sel2odds1.Value
        settings.sel2odds2v = sel2odds2.Value
        settings.sel2place1v = sel2place1.SelectedIndex
        settings.sel2place2v = sel2place2.SelectedIndex
        settings.sel2on4c = sel2on4.Checked
        settings.sel2market3v = sel2market3.SelectedIndex
        settings.sel2market4v = sel2market4.SelectedIndex
        settings.sel2op3v = sel2op3.SelectedIndex
        settings.sel2op4v = sel2op4.SelectedIndex
        settings.sel2odds3v = sel2odds3.Value
        settings.sel2odds4v = sel2odds4.Value
        settings.sel2place3v = sel2place3.SelectedIndex

        settings.sel3on2c = sel3on2.Checked
        settings.sel3market1v = sel3market1.SelectedIndex
        settings.sel3market2v = sel3market2.SelectedIndex
        settings.sel3op1v = sel3op1.SelectedIndex
        settings.sel3op2v = sel3op2.SelectedIndex
        settings.sel3odds1v = sel3odds1.Value
        settings.sel3odds2v = sel3odds2.Value
        settings.sel3place1v = sel3place1.SelectedIndex
        settings.sel3place2v = sel3place2.SelectedIndex
        settings.sel3on4c = sel3on4.Checked
        settings.sel3market3v = sel3market3.SelectedIndex
        settings.sel3market4v = sel3market4.SelectedIndex
        settings.sel3op3v = sel3op3.SelectedIndex
        settings.sel3op4v = sel3op4.SelectedIndex
        settings.sel3odds3v = sel3odds3.Value
        settings.sel3odds4v = sel3odds4.Value
        settings.sel3place3v = sel3place3.SelectedIndex

        settings.sel4on2c = sel4on2.Checked
        settings.sel4market1v = sel4market1.SelectedIndex
        settings.sel4market2v = sel4market2.SelectedIndex
        settings.sel4op1v = sel4op1.SelectedIndex
        settings.sel4op2v = sel4op2.SelectedIndex
        settings.sel4odds1v = sel4odds1.Value
        settings.sel4odds2v = sel4odds2.Value
        settings.sel4place1v = sel4place1.SelectedIndex
        settings.sel4place2v = sel4place2.SelectedIndex
        settings.sel4on4c = sel4on4.Checked
        settings.sel4market3v = sel4market3.SelectedIndex
        settings.sel4market4v = sel4market4.SelectedIndex
        settings.sel4op3v = sel4op3.SelectedIndex
        settings.sel4op4v = sel4op4.SelectedIndex
        settings.sel4odds3v = sel4odds3.Value
        settings.sel4odds4v = sel4odds4.Value
        settings.sel4place3v = sel4place3.SelectedIndex

        ' The group 5 place index is written last. The filled record is then returned for
        ' saveallsettings to store.
        settings.sel5placev = sel5place.SelectedIndex

        Return settings
    End Function

End Class
