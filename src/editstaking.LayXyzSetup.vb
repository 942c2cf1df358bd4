' Partial form logic that wires several input groups. setuplayxyz runs blank2() and then enables
' the first N of twenty layxyz inputs, where N comes from layxyzlength. The ButtonX1 handler loads
' one of three preset sequences into those inputs and the win/lose combo boxes. The s1–s13
' handlers share calculateincrement and checkvalue: the first picks a step size from the current
' value's price band, and the second lifts a value that has just crossed a band edge onto the next
' band's grid. Two checkboxes exclude each other, a bespoke checkbox locks the winnings input, and
' a percentage control recomputes a share of the bank text.
Partial Public Class editstaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables layxyz1 through layxyzN, where N is layxyzlength.Value: a length of 3 enables
    ''' layxyz1, layxyz2 and layxyz3. Enabled is only ever set to True here, so inputs above N keep
    ''' whatever state they had after blank2(). A length outside 1–20 matches no branch and enables
    ''' nothing.
    ''' </summary>
    Public Sub setuplayxyz()
        ' Runs before any enabling, so the enables below override whatever blank2() leaves on
        ' these inputs rather than the other way round.
        blank2()
        ' The branches are cumulative: branch k repeats every enable from branch k−1 and adds
        ' layxyzk. Adding a 21st slot would need a new branch plus an extra line in each existing
        ' one.
        If layxyzlength.Value = 1 Then
            layxyz1.Enabled = True
        ElseIf layxyzlength.Value = 2 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
        ElseIf layxyzlength.Value = 3 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
        ElseIf layxyzlength.Value = 4 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
        ElseIf layxyzlength.Value = 5 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
        ElseIf layxyzlength.Value = 6 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
        ElseIf layxyzlength.Value = 7 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
        ElseIf layxyzlength.Value = 8 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
        ElseIf layxyzlength.Value = 9 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
        ElseIf layxyzlength.Value = 10 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
        ElseIf layxyzlength.Value = 11 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
            layxyz11.Enabled = True
        ElseIf layxyzlength.Value = 12 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
            layxyz11.Enabled = True
            layxyz12.Enabled = True
        ElseIf layxyzlength.Value = 13 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
            layxyz11.Enabled = True
            layxyz12.Enabled = True
            layxyz13.Enabled = True
        ElseIf layxyzlength.Value = 14 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
            layxyz11.Enabled = True
            layxyz12.Enabled = True
            layxyz13.Enabled = True
            layxyz14.Enabled = True
        ElseIf layxyzlength.Value = 15 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
            layxyz11.Enabled = True
            layxyz12.Enabled = True
            layxyz13.Enabled = True
            layxyz14.Enabled = True
            layxyz15.Enabled = True
        ElseIf layxyzlength.Value = 16 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
            layxyz11.Enabled = True
            layxyz12.Enabled = True
            layxyz13.Enabled = True
            layxyz14.Enabled = True
            layxyz15.Enabled = True
            layxyz16.Enabled = True
        ElseIf layxyzlength.Value = 17 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
            layxyz11.Enabled = True
            layxyz12.Enabled = True
            layxyz13.Enabled = True
            layxyz14.Enabled = True
            layxyz15.Enabled = True
            layxyz16.Enabled = True
            layxyz17.Enabled = True
        ElseIf layxyzlength.Value = 18 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
            layxyz11.Enabled = True
            layxyz12.Enabled = True
            layxyz13.Enabled = True
            layxyz14.Enabled = True
            layxyz15.Enabled = True
            layxyz16.Enabled = True
            layxyz17.Enabled = True
            layxyz18.Enabled = True
        ElseIf layxyzlength.Value = 19 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
            layxyz11.Enabled = True
            layxyz12.Enabled = True
            layxyz13.Enabled = True
            layxyz14.Enabled = True
            layxyz15.Enabled = True
            layxyz16.Enabled = True
            layxyz17.Enabled = True
            layxyz18.Enabled = True
            layxyz19.Enabled = True
        ElseIf layxyzlength.Value = 20 Then
            layxyz1.Enabled = True
            layxyz2.Enabled = True
            layxyz3.Enabled = True
            layxyz4.Enabled = True
            layxyz5.Enabled = True
            layxyz6.Enabled = True
            layxyz7.Enabled = True
            layxyz8.Enabled = True
            layxyz9.Enabled = True
            layxyz10.Enabled = True
            layxyz11.Enabled = True
            layxyz12.Enabled = True
            layxyz13.Enabled = True
            layxyz14.Enabled = True
            layxyz15.Enabled = True
            layxyz16.Enabled = True
            layxyz17.Enabled = True
            layxyz18.Enabled = True
            layxyz19.Enabled = True
            layxyz20.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Loads a preset chosen by layxyzpreset. Every branch writes all twenty values, not just the
    ''' first layxyzlength of them, so each slot has a defined value whatever the length.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Index 0 sets length 8, and each of the first eight values from the third on is the sum
        ' of the two before it (3+5=8, 13+21=34). Slots 9–20 get their own slot number.
        If layxyzpreset.SelectedIndex = 0 Then
            layxyzlength.Value = 8
            layxyz1.Value = 1
            layxyz2.Value = 2
            layxyz3.Value = 3
            layxyz4.Value = 5
            layxyz5.Value = 8
            layxyz6.Value = 13
            layxyz7.Value = 21
            layxyz8.Value = 34
            ' These slots lie beyond length 8 but still get a value, their slot number, as in the
            ' other two presets.
            layxyz9.Value = 9
            layxyz10.Value = 10
            layxyz11.Value = 11
            layxyz12.Value = 12
            layxyz13.Value = 13
            layxyz14.Value = 14
            layxyz15.Value = 15
            layxyz16.Value = 16
            layxyz17.Value = 17
            layxyz18.Value = 18
            layxyz19.Value = 19
            layxyz20.Value = 20
            ' The combo-box indices are positional, so reordering the items in layxyzifwin or
            ' layxyziflose changes what this preset selects.
            layxyzifwin.SelectedIndex = 4
            layxyziflose.SelectedIndex = 0
        ElseIf layxyzpreset.SelectedIndex = 1 Then
            ' Index 1 sets length 4 with the values 1, 3, 2, 6; slots 5–20 get their slot number.
            layxyzlength.Value = 4
            layxyz1.Value = 1
            layxyz2.Value = 3
            layxyz3.Value = 2
            layxyz4.Value = 6
            layxyz5.Value = 5
            layxyz6.Value = 6
            layxyz7.Value = 7
            layxyz8.Value = 8
            layxyz9.Value = 9
            layxyz10.Value = 10
            layxyz11.Value = 11
            layxyz12.Value = 12
            layxyz13.Value = 13
            layxyz14.Value = 14
            layxyz15.Value = 15
            layxyz16.Value = 16
            layxyz17.Value = 17
            layxyz18.Value = 18
            layxyz19.Value = 19
            layxyz20.Value = 20
            layxyzifwin.SelectedIndex = 0
            layxyziflose.SelectedIndex = 7
        Else
            layxyzlength.Value = 20
            layxyz1.Value = 1
            layxyz2.Value = 2
            layxyz3.Value = 3
            layxyz4.Value = 4
            layxyz5.Value = 5
            layxyz6.Value = 6
            layxyz7.Value = 7
            layxyz8.Value = 8
            layxyz9.Value = 9
            layxyz10.Value = 10
            layxyz11.Value = 11
            layxyz12.Value = 12
            layxyz13.Value = 13
            layxyz14.Value = 14
            layxyz15.Value = 15
            layxyz16.Value = 16
            layxyz17.Value = 17
            layxyz18.Value = 18
            layxyz19.Value = 19
            layxyz20.Value = 20
            layxyzifwin.SelectedIndex = 3
            layxyziflose.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Makes the two point options mutually exclusive. Unchecking lay1pointlink raises its
    ''' CheckedChanged, but that handler only acts on Checked = True, so the pair never loops. Both
    ''' boxes may still end up unchecked.
    ''' </summary>
    Private Sub lay1pointfixed_CheckedChanged(sender As Object, e As EventArgs) Handles lay1pointfixed.CheckedChanged
        If lay1pointfixed.Checked = True Then
            lay1pointlink.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' This is the mirror of the handler above. Checking link clears fixed, and clearing it
    ''' triggers nothing further.
    ''' </summary>
    Private Sub lay1pointlink_CheckedChanged(sender As Object, e As EventArgs) Handles lay1pointlink.CheckedChanged
        If lay1pointlink.Checked = True Then
            lay1pointfixed.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The winnings input is locked while the bespoke option is ticked and unlocked when it is
    ''' cleared. Its value is left as it was in both cases.
    ''' </summary>
    Private Sub parlaybespokecheck_CheckedChanged(sender As Object, e As EventArgs) Handles parlaybespokecheck.CheckedChanged
        If parlaybespokecheck.Checked = True Then
            winnings.Enabled = False
        Else
            winnings.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns the step size for a value's band. The upper bounds are inclusive: 2 gives 0.01, 2.5
    ''' gives 0.02, 7 gives 0.2 and 100 gives 5. Any value at or below 2, including zero and
    ''' negatives, gets 0.01. It returns Object, and the caller assigns the result to Increment
    ''' through late-bound conversion.
    ''' </summary>
    Public Function calculateincrement(value As Double, increment As Double) As Object
        If value <= 2 Then
            increment = 0.01
        ElseIf value <= 3 Then
            increment = 0.02
        ElseIf value <= 4 Then
            increment = 0.05
        ElseIf value <= 6 Then
            increment = 0.1
        ElseIf value <= 10 Then
            increment = 0.2
        ElseIf value <= 20 Then
            increment = 0.5
        ElseIf value <= 30 Then
            increment = 1
        ElseIf value <= 50 Then
            increment = 2
        ElseIf value <= 100 Then
            increment = 5
        ElseIf value <= 1000 Then
            increment = 10
        End If

        ' Above 1000 no branch runs, so the caller's own increment comes back unchanged and the
        ' control keeps its current step.
        Return increment
    End Function


    ''' <summary>
    ''' Snaps a value that sits just above a band edge onto the next band's grid. The lower bounds
    ''' 3, 4, 6, 10, 20, 30, 50 and 100 match the edges in calculateincrement. The bands are open,
    ''' so exactly 3 or exactly 100 is left alone. The function maps each snapped result to itself,
    ''' so calling it twice gives the same value.
    ''' </summary>
    Public Function checkvalue(value As Double) As Object

        ' This is an exact Double equality test, so only a value equal to the literal 2.01 moves;
        ' 2.009 or 2.011 pass through unchanged. Between 2 and 3 this is the only correction.
        If value = 2.01 Then
            value = 2.02
        End If

        ' Example: stepping up from 3 with the 0.02 step gives 3.02, which becomes 3.05.
        ' calculateincrement then gives 0.05 for 3.05, so the following steps are 3.10 and 3.15.
        If value > 3 And value < 3.05 Then
            value = 3.05
        End If

        If value > 4 And value < 4.1 Then
            value = 4.1
        End If

        If value > 6 And value < 6.2 Then
            value = 6.2
        End If

        If value > 10 And value < 10.5 Then
            value = 10.5
        End If

        ' Example: 20 plus a 0.5 step is 20.5, which is lifted to 21. From there the 1.0 step of
        ' the 20–30 band applies.
        If value > 20 And value < 21 Then
            value = 21
        End If

        If value > 30 And value < 32 Then
            value = 32
        End If

        If value > 50 And value < 55 Then
            value = 55
        End If

        ' 100 is the last band edge handled. Values above 110 are never adjusted, including those
        ' over 1000 where calculateincrement keeps the old step.
        If value > 100 And value < 110 Then
            value = 110
        End If

        Return value
    End Function

    ''' <summary>
    ''' Each s-control handler has the same two steps. First it sets the step from the current
    ''' value, then it snaps the value to its band's grid.
    ''' </summary>
    Private Sub s1_ValueChanged(sender As Object, e As EventArgs) Handles s1.ValueChanged

        ' The increment is taken from the value before snapping. After a snap, it is only brought
        ' up to date if writing the new Value raises ValueChanged again. That second pass stops
        ' because checkvalue returns a snapped value unchanged.
        s1.Increment = calculateincrement(s1.Value, s1.Increment)
        ' The result is Object and is converted late-bound back to the control's Value type.
        s1.Value = checkvalue(s1.Value)

    End Sub

    ''' <summary>
    ''' This is the same pattern as the s1 handler, for s2. Any change to the band rules belongs in
    ''' calculateincrement and checkvalue, so all thirteen handlers stay in step.
    ''' </summary>
    Private Sub s2_ValueChanged(sender As Object, e As EventArgs) Handles s2.ValueChanged
        s2.Increment = calculateincrement(s2.Value, s2.Increment)
        s2.Value = checkvalue(s2.Value)
    End Sub

    Private Sub s3_ValueChanged(sender As Object, e As EventArgs) Handles s3.ValueChanged
        s3.Increment = calculateincrement(s3.Value, s3.Increment)
        s3.Value = checkvalue(s3.Value)
    End Sub

    Private Sub s4_ValueChanged(sender As Object, e As EventArgs) Handles s4.ValueChanged
        s4.Increment = calculateincrement(s4.Value, s4.Increment)
        s4.Value = checkvalue(s4.Value)
    End Sub

    Private Sub s5_ValueChanged(sender As Object, e As EventArgs) Handles s5.ValueChanged
        s5.Increment = calculateincrement(s5.Value, s5.Increment)
        s5.Value = checkvalue(s5.Value)
    End Sub

    Private Sub s6_ValueChanged(sender As Object, e As EventArgs) Handles s6.ValueChanged
        s6.Increment = calculateincrement(s6.Value, s6.Increment)
        s6.Value = checkvalue(s6.Value)
    End Sub

    Private Sub s7_ValueChanged(sender As Object, e As EventArgs) Handles s7.ValueChanged
        s7.Increment = calculateincrement(s7.Value, s7.Increment)
        s7.Value = checkvalue(s7.Value)
    End Sub

    ''' <summary>
    ''' This is the s8 copy of the shared pattern. The increment is computed first and the snap
    ''' second, as in s1.
    ''' </summary>
    Private Sub s8_ValueChanged(sender As Object, e As EventArgs) Handles s8.ValueChanged
        s8.Increment = calculateincrement(s8.Value, s8.Increment)
        s8.Value = checkvalue(s8.Value)
    End Sub

    Private Sub s9_ValueChanged(sender As Object, e As EventArgs) Handles s9.ValueChanged
        s9.Increment = calculateincrement(s9.Value, s9.Increment)
        s9.Value = checkvalue(s9.Value)
    End Sub

    Private Sub s10_ValueChanged(sender As Object, e As EventArgs) Handles s10.ValueChanged
        s10.Increment = calculateincrement(s10.Value, s10.Increment)
        s10.Value = checkvalue(s10.Value)
    End Sub

    Private Sub s11_ValueChanged(sender As Object, e As EventArgs) Handles s11.ValueChanged
        s11.Increment = calculateincrement(s11.Value, s11.Increment)
        s11.Value = checkvalue(s11.Value)
    End Sub

    Private Sub s12_ValueChanged(sender As Object, e As EventArgs) Handles s12.ValueChanged
        s12.Increment = calculateincrement(s12.Value, s12.Increment)
        s12.Value = checkvalue(s12.Value)
    End Sub

    ''' <summary>
    ''' This is the last of the thirteen copies. A fourteenth control would need its own handler
    ''' wired the same way.
    ''' </summary>
    Private Sub s13_ValueChanged(sender As Object, e As EventArgs) Handles s13.ValueChanged
        s13.Increment = calculateincrement(s13.Value, s13.Increment)
        s13.Value = checkvalue(s13.Value)
    End Sub

    ''' <summary>
    ''' Shows secpervalue percent of the bank as a two-decimal amount: bank text "250" with 4 gives
    ''' 250 / 100 × 4 = 10.
    ''' </summary>
    Private Sub secpervalue_ValueChanged(sender As Object, e As EventArgs) Handles secpervalue.ValueChanged
        Try
            ' CDbl throws on empty or non-numeric bank text. The Catch turns any failure into the
            ' literal "Error" instead of leaving a stale figure.
            secmaxlabel.Text = Math.Round(CDbl(secbank.Text) / 100 * secpervalue.Value, 2)
        Catch
            ' The label is only written when the percentage changes, so "Error" stays until
            ' secpervalue changes again.
            secmaxlabel.Text = "Error"
        End Try
    End Sub


End Class
