''' <summary>
''' Records one runner id, passed in through the form's Tag, in one of eight shared collections and
''' then closes the dialog. The caller must set Tag to a list whose first element is a number from 7
''' to 14 and whose second is the id; the number picks the collection, so 7 maps to the first
''' collection and 14 to the eighth. One button adds the id to a userinput selection list, another
''' adds it as a key in a userinputandconditions collection with a default value, and the third
''' closes without changing anything. Both adding buttons skip an id that is already present, so
''' repeat clicks add nothing more.
''' </summary>
Public Class selectiondialog

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        Dim runnersandodds = New ArrayList()
        ' Tag is read as the list set by whoever opened the dialog, so it must hold at least two
        ' elements or the indexing below fails.
        runnersandodds = Me.Tag
        Dim sId As String = runnersandodds(1)
        ' The slot number chooses the target by offset: a Tag of {9, id} sends the id to
        ' userselections3. Numbers outside 7 to 14 match no branch, so nothing is added and the
        ' dialog just closes.
        If CInt(runnersandodds(0)) = 7 Then
            ' An id that is already selected takes the empty branch and leaves the list unchanged.
            If (userinput.userselections1.Contains(sId)) Then

            Else
                userinput.userselections1.Add(sId)

            End If

        ElseIf CInt(runnersandodds(0)) = 8 Then
            If (userinput.userselections2.Contains(sId)) Then

            Else
                userinput.userselections2.Add(sId)

            End If
        ElseIf CInt(runnersandodds(0)) = 9 Then
            If (userinput.userselections3.Contains(sId)) Then

            Else
                userinput.userselections3.Add(sId)
            End If

        ElseIf CInt(runnersandodds(0)) = 10 Then
            If (userinput.userselections4.Contains(sId)) Then

            Else
                userinput.userselections4.Add(sId)

            End If
        ElseIf CInt(runnersandodds(0)) = 11 Then
            If (userinput.userselections5.Contains(sId)) Then

            Else
                userinput.userselections5.Add(sId)

            End If
        ElseIf CInt(runnersandodds(0)) = 12 Then
            If (userinput.userselections6.Contains(sId)) Then

            Else
                userinput.userselections6.Add(sId)

            End If
        ElseIf CInt(runnersandodds(0)) = 13 Then
            If (userinput.userselections7.Contains(sId)) Then

            Else
                userinput.userselections7.Add(sId)

            End If
        ElseIf CInt(runnersandodds(0)) = 14 Then
            If (userinput.userselections8.Contains(sId)) Then

            Else
                userinput.userselections8.Add(sId)

            End If

        End If

        ' The dialog closes whether or not anything was added.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Uses the same slot mapping as the selection button, but targets the condition collections
    ''' keyed by id.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Dim runnersandodds = New ArrayList()
        runnersandodds = Me.Tag
        Dim sId As String = runnersandodds(1)
        If CInt(runnersandodds(0)) = 7 Then
            ' Checking the keys first means a repeated id keeps its existing condition value
            ' instead of being added a second time.
            If (userinputandconditions.userconditions1.Keys.Contains(sId)) Then

            Else
                ' The default value is the text "1~1000", two numbers joined by a tilde.
                userinputandconditions.userconditions1.Add(sId, 1 & "~" & 1000)

            End If

        ElseIf CInt(runnersandodds(0)) = 8 Then
            If (userinputandconditions.userconditions2.Keys.Contains(sId)) Then

            Else
                userinputandconditions.userconditions2.Add(sId, 1 & "~" & 1000)

            End If
        ElseIf CInt(runnersandodds(0)) = 9 Then
            If (userinputandconditions.userconditions3.Keys.Contains(sId)) Then

            Else
                userinputandconditions.userconditions3.Add(sId, 1 & "~" & 1000)
            End If

        ElseIf CInt(runnersandodds(0)) = 10 Then
            If (userinputandconditions.userconditions4.Keys.Contains(sId)) Then

            Else
                userinputandconditions.userconditions4.Add(sId, 1 & "~" & 1000)

            End If
        ElseIf CInt(runnersandodds(0)) = 11 Then
            If (userinputandconditions.userconditions5.Keys.Contains(sId)) Then

            Else
                userinputandconditions.userconditions5.Add(sId, 1 & "~" & 1000)

            End If
        ElseIf CInt(runnersandodds(0)) = 12 Then
            If (userinputandconditions.userconditions6.Keys.Contains(sId)) Then

            Else
                userinputandconditions.userconditions6.Add(sId, 1 & "~" & 1000)

            End If
        ElseIf CInt(runnersandodds(0)) = 13 Then
            If (userinputandconditions.userconditions7.Keys.Contains(sId)) Then

            Else
                userinputandconditions.userconditions7.Add(sId, 1 & "~" & 1000)

            End If
        ElseIf CInt(runnersandodds(0)) = 14 Then
            If (userinputandconditions.userconditions8.Keys.Contains(sId)) Then

            Else
                userinputandconditions.userconditions8.Add(sId, 1 & "~" & 1000)

            End If
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without touching any shared collection.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub
End Class
