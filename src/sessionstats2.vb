' Shows and edits the target and stop-loss settings of one of eight staking systems, chosen by the
' shared selectedsystemview value. On load, loadup picks the matching global stakingvar record and
' displaysettings copies its fields into the form's controls. On ButtonX4, saveallsettings has
' saveall read the controls back into that record, stores it in the same global, persists it
' through savetargets under "System" plus the number and the current profile, then the form
' closes. Display and save touch the same fields, so a field added to one needs adding to the
' other.
Imports DevComponents.DotNetBar
Partial Public Class sessionstats2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls are filled before the side navigation item is checked.
    ''' </summary>
    Private Sub sessionstats2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadup()
        SideNavItem3.Checked = True
    End Sub
    ''' <summary>
    ''' Any selectedsystemview outside 1 to 8 leaves the fresh stakingvar in place, so the form then
    ''' shows that record's default values.
    ''' </summary>
    Sub loadup()
        Dim settings As stakingvar = New stakingvar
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
        displaysettings(settings)
    End Sub

    ''' <summary>
    ''' Fills the target controls first, then the stop controls, using the same field-to-control
    ''' pairs that saveall reads back.
    ''' </summary>
    Public Sub displaysettings(ByVal settings As stakingvar)
        seriestargetcheck.Value = settings.seriestarget
        seriestargetcheckdo.Checked = settings.seriestargetdo
        seriestargetfixedcheck.Checked = settings.seriestargetfixed
        ' Only the unfixed case is set here, so the dynamic option ends up checked whenever fixed
        ' is false. When fixed is true, the dynamic control is left unchanged.
        If seriestargetfixedcheck.Checked = False Then
            seriestargetdynamiccheck.Checked = True
        End If
        seriesfixtargetvalue.Value = settings.seriesfixtarget
        seriespertargetvalue.Value = settings.seriespertarget
        ' The bespoke target control holds the seriesxvaluecheck flag, not seriesxvalue.
        bespoketargetcheck.Value = settings.seriesxvaluecheck
        seriesxvalue.Value = settings.seriesxvalue

        consectargetcheck.Value = settings.consectargetc
        consectargetvalue.Value = settings.consectargetv
        winningbetstargetcheck.Value = settings.winningbetstargetc
        winningbetstargetvalue.Value = settings.winningbetstargetv


        seriesstopcheck.Value = settings.seriesstop
        seriesstoplosscheckdo.Checked = settings.seriesstopdo
        seriesstopfixedcheck.Checked = settings.seriesstopfixed
        ' The stop section uses the same fixed-or-dynamic rule as the target section above.
        If seriesstopfixedcheck.Checked = False Then
            seriesstopdyncheck.Checked = True
        End If
        seriesfixedstopvalue.Value = settings.seriesfixstop
        seriesperstopvalue.Value = settings.seriesperstop
        bespokestopcheck.Value = settings.seriesxstopcheck
        seriesstopxvalue.Value = settings.seriesxstop

        consecstopcheck.Value = settings.consecstopc
        consecstopvalue.Value = settings.consecstopv

    End Sub

    ''' <summary>
    ''' The settings are saved before Close so the control values are read first.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        saveallsettings()
        Me.Close()
    End Sub
    ''' <summary>
    ''' For systems 1 to 8, writes the edited record back into its global and persists it. For
    ''' example, a view of 3 saves as "System3". Any other view number saves nothing, but ButtonX4
    ''' still closes the form.
    ''' </summary>
    Public Sub saveallsettings()
        Dim settings As stakingvar = New stakingvar
        If selectedsystemview = 1 Then
            settings = system1variables
            ' The returned record is assigned back, so the global holds the edited values before
            ' savetargets reads it.
            system1variables = saveall(settings)
            savetargets("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            settings = system2variables
            system2variables = saveall(settings)
            savetargets("System2", system2variables, profile)

        ElseIf selectedsystemview = 3 Then
            settings = system3variables
            system3variables = saveall(settings)
            savetargets("System3", system3variables, profile)

        ElseIf selectedsystemview = 4 Then
            settings = system4variables
            system4variables = saveall(settings)
            savetargets("System4", system4variables, profile)

        ElseIf selectedsystemview = 5 Then
            settings = system5variables
            system5variables = saveall(settings)
            savetargets("System5", system5variables, profile)

        ElseIf selectedsystemview = 6 Then
            settings = system6variables
            system6variables = saveall(settings)
            savetargets("System6", system6variables, profile)

        ElseIf selectedsystemview = 7 Then
            settings = system7variables
            system7variables = saveall(settings)
            savetargets("System7", system7variables, profile)

        ElseIf selectedsystemview = 8 Then
            settings = system8variables
            system8variables = saveall(settings)
            savetargets("System8", system8variables, profile)

        End If

    End Sub
    ''' <summary>
    ''' Overwrites every field that displaysettings shows, taking each from its paired control, and
    ''' returns the record. Fields of stakingvar not listed here keep their incoming values.
    ''' </summary>
    Function saveall(ByVal temp As stakingvar) As stakingvar

        temp.seriestarget = seriestargetcheck.Value
        temp.seriestargetdo = seriestargetcheckdo.Checked
        temp.seriestargetfixed = seriestargetfixedcheck.Checked
        temp.seriesfixtarget = seriesfixtargetvalue.Value
        temp.seriespertarget = seriespertargetvalue.Value
        temp.seriesxvalue = seriesxvalue.Value
        ' The bespoke flags come from Value, while the do and fixed flags come from Checked.
        temp.seriesxvaluecheck = bespoketargetcheck.Value
        temp.consectargetc = consectargetcheck.Value
        temp.consectargetv = consectargetvalue.Value

        temp.winningbetstargetc = winningbetstargetcheck.Value
        temp.winningbetstargetv = winningbetstargetvalue.Value

        temp.seriesstop = seriesstopcheck.Value
        temp.seriesstopdo = seriesstoplosscheckdo.Checked
        temp.seriesstopfixed = seriesstopfixedcheck.Checked
        temp.seriesfixstop = seriesfixedstopvalue.Value
        temp.seriesperstop = seriesperstopvalue.Value
        temp.seriesxstop = seriesstopxvalue.Value
        temp.seriesxstopcheck = bespokestopcheck.Value
        temp.consecstopc = consecstopcheck.Value
        temp.consecstopv = consecstopvalue.Value

        Return temp
    End Function

End Class
