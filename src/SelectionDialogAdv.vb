''' <summary>
''' selectiondialog's twin for the race cards (horsedata): Tag carries the runner name in upper
''' case, and the runner goes to the list of each ticked system.
''' </summary>
Public Class SelectionDialogAdv

    ''' <summary>
    ''' Adds the runner to the plain selection list of each ticked system, then closes the dialog.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        Dim sId As String = Me.Tag
        ' ticks and lists are parallel arrays, so index i pairs system i+1's checkbox with its
        ' list and both must keep the same order.
        Dim ticks() As DevComponents.DotNetBar.Controls.CheckBoxX = {system1tick, system2tick, system3tick, system4tick, system5tick, system6tick, system7tick, system8tick}
        Dim lists() As ArrayList = {userinput.userselections1, userinput.userselections2, userinput.userselections3, userinput.userselections4, userinput.userselections5, userinput.userselections6, userinput.userselections7, userinput.userselections8}
        For i As Integer = 0 To 7
            ' The Contains check keeps each runner at most once per list.
            If ticks(i).Checked = True And lists(i).Contains(sId) = False Then
                lists(i).Add(sId)
            End If
        Next
        Me.Close()
    End Sub

    ''' <summary>
    ''' Works like ButtonX4, but writes into each ticked system's conditions dictionary.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Dim sId As String = Me.Tag
        Dim ticks() As DevComponents.DotNetBar.Controls.CheckBoxX = {system1tick, system2tick, system3tick, system4tick, system5tick, system6tick, system7tick, system8tick}
        Dim lists() As Dictionary(Of String, String) = {userinputandconditions.userconditions1, userinputandconditions.userconditions2, userinputandconditions.userconditions3, userinputandconditions.userconditions4, userinputandconditions.userconditions5, userinputandconditions.userconditions6, userinputandconditions.userconditions7, userinputandconditions.userconditions8}
        For i As Integer = 0 To 7
            ' Dictionary.Add throws on an existing key, so this check is what skips a runner
            ' already present.
            If ticks(i).Checked = True And lists(i).Keys.Contains(sId) = False Then
                ' Concatenation stores the string "1~1000".
                lists(i).Add(sId, 1 & "~" & 1000)
            End If
        Next
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without changing any list.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub
End Class
