' Keeps a form's numbered input controls and option pairs consistent with one another. The count
' control y1 decides how many of the twenty controls x1 to x20 are usable: setupxyz first disables
' all twenty through blank and then enables the first N. The preset button writes a count, twenty
' values and the ifwin/iflose selections in one step, and its change to y1 reaches setupxyz
' through y1_ValueChanged, so the enabled slots follow the preset. Two odds controls are held
' strictly ordered, with xyzodds1 below xyzodds2, and two labels are rebuilt to describe the
' resulting bands. square1 and square2 are kept so that exactly one of them is checked.
Partial Public Class editstaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disables all twenty x controls so that setupxyz can enable just a prefix of them without
    ''' remembering which slots were enabled before.
    ''' </summary>
    Public Sub blank()
        x1.Enabled = False
        x2.Enabled = False
        x3.Enabled = False
        x4.Enabled = False
        x5.Enabled = False
        x6.Enabled = False
        x7.Enabled = False
        x8.Enabled = False
        x9.Enabled = False
        x10.Enabled = False
        x11.Enabled = False
        x12.Enabled = False
        x13.Enabled = False
        x14.Enabled = False
        x15.Enabled = False
        x16.Enabled = False
        x17.Enabled = False
        x18.Enabled = False
        x19.Enabled = False
        x20.Enabled = False

    End Sub
    ''' <summary>
    ''' Disables all twenty layxyz controls in the same way that blank disables the x controls.
    ''' </summary>
    Public Sub blank2()
        layxyz1.Enabled = False
        layxyz2.Enabled = False
        layxyz3.Enabled = False
        layxyz4.Enabled = False
        layxyz5.Enabled = False
        layxyz6.Enabled = False
        layxyz7.Enabled = False
        layxyz8.Enabled = False
        layxyz9.Enabled = False
        layxyz10.Enabled = False
        layxyz11.Enabled = False
        layxyz12.Enabled = False
        layxyz13.Enabled = False
        layxyz14.Enabled = False
        layxyz15.Enabled = False
        layxyz16.Enabled = False
        layxyz17.Enabled = False
        layxyz18.Enabled = False
        layxyz19.Enabled = False
        layxyz20.Enabled = False

    End Sub

    ''' <summary>
    ''' Enables x1 through xN, where N is y1.Value, and leaves the rest disabled. For example, y1 =
    ''' 3 enables x1 to x3 while x4 to x20 stay disabled. Any value outside 1 to 20, including 0,
    ''' matches no branch, so all twenty stay disabled.
    ''' </summary>
    Public Sub setupxyz()

        ' Resetting first is what disables slots above a lowered count. Without it, dropping y1
        ' from 8 to 4 would leave x5 to x8 enabled.
        blank()

        If y1.Value = 1 Then
            x1.Enabled = True
        ElseIf y1.Value = 2 Then
            x1.Enabled = True
            x2.Enabled = True
        ElseIf y1.Value = 3 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
        ElseIf y1.Value = 4 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
        ElseIf y1.Value = 5 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
        ElseIf y1.Value = 6 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
        ElseIf y1.Value = 7 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
        ElseIf y1.Value = 8 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
        ElseIf y1.Value = 9 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
        ElseIf y1.Value = 10 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
        ElseIf y1.Value = 11 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
        ElseIf y1.Value = 12 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
        ElseIf y1.Value = 13 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
        ElseIf y1.Value = 14 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
        ElseIf y1.Value = 15 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
        ElseIf y1.Value = 16 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
            x16.Enabled = True
        ElseIf y1.Value = 17 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
            x16.Enabled = True
            x17.Enabled = True
        ElseIf y1.Value = 18 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
            x16.Enabled = True
            x17.Enabled = True
            x18.Enabled = True
        ElseIf y1.Value = 19 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
            x16.Enabled = True
            x17.Enabled = True
            x18.Enabled = True
            x19.Enabled = True
        ElseIf y1.Value = 20 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
            x16.Enabled = True
            x17.Enabled = True
            x18.Enabled = True
            x19.Enabled = True
            x20.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Re-runs setupxyz on every change, so the enabled slots track y1. The same path also runs
    ''' when the preset button assigns y1.
    ''' </summary>
    Private Sub y1_ValueChanged(sender As Object, e As EventArgs) Handles y1.ValueChanged

        setupxyz()

    End Sub

    ''' <summary>
    ''' Keeps xyzodds2 strictly above xyzodds1.
    ''' </summary>
    Private Sub xyzodds2_ValueChanged(sender As Object, e As EventArgs) Handles xyzodds2.ValueChanged

        ' If the new value is not above xyzodds1, it is raised by 0.01. That assignment raises
        ' this event again, so the value climbs in 0.01 steps until it passes xyzodds1. For
        ' example, with xyzodds1 at 2.00, setting xyzodds2 to 2.00 gives 2.01, and the nested call
        ' then finds 2.01 > 2.00 and stops.
        If xyzodds2.Value <= xyzodds1.Value Then xyzodds2.Value = xyzodds2.Value + 0.01

        ' The doubled ampersand is needed because a WinForms label otherwise treats a single & as
        ' a mnemonic marker. Both labels are rebuilt here so that either odds handler leaves them
        ' showing the current pair.
        xyzlabel1.Text = "If Win && Odds >= " & xyzodds1.Value & " And < "
        xyzlabel2.Text = "If Win && Odds >= " & xyzodds2.Value & " Then"

    End Sub

    ''' <summary>
    ''' Mirror of the xyzodds2 handler. It lowers xyzodds1 in 0.01 steps, with each step re-raising
    ''' this event, until xyzodds1 is below xyzodds2.
    ''' </summary>
    Private Sub xyzodds1_ValueChanged(sender As Object, e As EventArgs) Handles xyzodds1.ValueChanged

        ' Uses >= so that equal values are also pushed apart, giving a lower band from xyzodds1 up
        ' to but not including xyzodds2, and an upper band from xyzodds2.
        If xyzodds1.Value >= xyzodds2.Value Then xyzodds1.Value = xyzodds1.Value - 0.01

        xyzlabel1.Text = "If Win && Odds >= " & xyzodds1.Value & " And < "
        xyzlabel2.Text = "If Win && Odds >= " & xyzodds2.Value & " Then"

    End Sub

    ''' <summary>
    ''' Makes square2 the opposite of square1. Unchecking square1 checks square2, whose handler then
    ''' sets square1 to False, a value it already has, so the exchange ends there.
    ''' </summary>
    Private Sub square1_CheckedChanged(sender As Object, e As EventArgs) Handles square1.CheckedChanged

        If square1.Checked = True Then square2.Checked = False
        If square1.Checked = False Then square2.Checked = True

    End Sub

    ''' <summary>
    ''' Same rule in the other direction. Whichever box the user changes, the pair ends with exactly
    ''' one of them checked.
    ''' </summary>
    Private Sub square2_CheckedChanged(sender As Object, e As EventArgs) Handles square2.CheckedChanged

        If square2.Checked = True Then square1.Checked = False
        If square2.Checked = False Then square1.Checked = True

    End Sub

    ''' <summary>
    ''' Loads the preset chosen in xyzpreset into the count, all twenty values and the ifwin/iflose
    ''' selections, and sets xyznormal.
    ''' </summary>
    Private Sub ButtonX9_Click(sender As Object, e As EventArgs) Handles ButtonX9.Click

        If xyzpreset.SelectedIndex = 0 Then

            ' Setting the count first lets y1_ValueChanged and setupxyz enable exactly the slots
            ' that this preset uses, here x1 to x8.
            y1.Value = 8

            ' The eight active values 1, 2, 3, 5, 8, 13, 21, 34 each equal the sum of the two
            ' before them after the first pair. The unused slots from x9 on receive their own
            ' position number, so they hold a value if the count is raised later.
            x1.Value = 1
            x2.Value = 2
            x3.Value = 3
            x4.Value = 5
            x5.Value = 8
            x6.Value = 13
            x7.Value = 21
            x8.Value = 34
            x9.Value = 9
            x10.Value = 10
            x11.Value = 11
            x12.Value = 12
            x13.Value = 13
            x14.Value = 14
            x15.Value = 15
            x16.Value = 16
            x17.Value = 17
            x18.Value = 18
            x19.Value = 19
            x20.Value = 20

            ifwin.SelectedIndex = 4
            iflose.SelectedIndex = 0
            xyznormal.Checked = True

        ElseIf xyzpreset.SelectedIndex = 1 Then

            ' This preset uses four slots, so only x1 to x4 are enabled.
            y1.Value = 4

            ' The active values are 1, 3, 2, 6. As in the first preset, the slots from x5 upward
            ' are filled with their position numbers.
            x1.Value = 1
            x2.Value = 3
            x3.Value = 2
            x4.Value = 6
            x5.Value = 5
            x6.Value = 6
            x7.Value = 7
            x8.Value = 8
            x9.Value = 9
            x10.Value = 10
            x11.Value = 11
            x12.Value = 12
            x13.Value = 13
            x14.Value = 14
            x15.Value = 15
            x16.Value = 16
            x17.Value = 17
            x18.Value = 18
            x19.Value = 19
            x20.Value = 20

            ifwin.SelectedIndex = 0
            iflose.SelectedIndex = 7
            xyznormal.Checked = True

        Else

            ' Reached for index 2 and for any other index, including when nothing is selected. It
            ' enables all twenty slots.
            y1.Value = 20

            ' Each slot receives its own position number, 1 to 20.
            x1.Value = 1
            x2.Value = 2
            x3.Value = 3
            x4.Value = 4
            x5.Value = 5
            x6.Value = 6
            x7.Value = 7
            x8.Value = 8
            x9.Value = 9
            x10.Value = 10
            x11.Value = 11
            x12.Value = 12
            x13.Value = 13
            x14.Value = 14
            x15.Value = 15
            x16.Value = 16
            x17.Value = 17
            x18.Value = 18
            x19.Value = 19
            x20.Value = 20

            ifwin.SelectedIndex = 3
            iflose.SelectedIndex = 0
            xyznormal.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' Re-runs setuplayxyz on every change of layxyzlength, in the same way that y1 drives
    ''' setupxyz.
    ''' </summary>
    Private Sub layxyzlength_ValueChanged(sender As Object, e As EventArgs) Handles layxyzlength.ValueChanged

        setuplayxyz()

    End Sub


End Class
