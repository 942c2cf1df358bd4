' Builds and applies comma-separated lists of the ticked entries in five checked list boxes, one
' per tab of SuperTabControl3: tab index 0 is incracemeet, 1 incjockey, 2 inctrainers, 3 incground
' and 4 inctype. Paired buttons tick or untick every entry of one list. ButtonX2 joins the ticked
' entries of the selected tab's list into TextBoxX1, and ButtonX3 copies that text to the
' clipboard. ButtonX4 pastes clipboard text into TextBoxX2, and ButtonX5 re-ticks exactly the
' entries named there. The tab selected at click time decides which list is read or changed, so a
' string built on one tab can be applied on another; outcomes are reported by toast notifications.
Partial Public Class searchstring
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents Panel4 As Panel
    ''' <summary>
    ''' Checked list used when the fifth tab (index 4) is selected; ButtonX9 and ButtonX8 tick and
    ''' untick all of it.
    ''' </summary>
    Friend WithEvents inctype As CheckedListBox
    Friend WithEvents PanelEx8 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx9 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx11 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents backtowhatwasbefore As DevComponents.DotNetBar.SuperTabItem

    ''' <summary>
    ''' Ticks every race-meet entry. With an empty list the loop runs from 0 To -1 and does nothing,
    ''' as in all the tick/untick handlers.
    ''' </summary>
    Private Sub ButtonX29_Click(sender As Object, e As EventArgs) Handles ButtonX29.Click
        Dim i As Integer
        For i = 0 To (incracemeet.Items.Count - 1)
            incracemeet.SetItemChecked(i, True)
        Next i
    End Sub

    ''' <summary>
    ''' Unticks every race-meet entry, the counterpart of ButtonX29.
    ''' </summary>
    Private Sub ButtonX28_Click(sender As Object, e As EventArgs) Handles ButtonX28.Click
        Dim i As Integer
        For i = 0 To (incracemeet.Items.Count - 1)
            incracemeet.SetItemChecked(i, False)
        Next i

    End Sub

    ''' <summary>
    ''' Ticks every entry of incjockey, the list behind tab index 1.
    ''' </summary>
    Private Sub ButtonX53_Click(sender As Object, e As EventArgs) Handles ButtonX53.Click
        Dim i As Integer
        For i = 0 To (incjockey.Items.Count - 1)
            incjockey.SetItemChecked(i, True)
        Next i
    End Sub

    ''' <summary>
    ''' Unticks every entry of incjockey.
    ''' </summary>
    Private Sub ButtonX52_Click(sender As Object, e As EventArgs) Handles ButtonX52.Click
        Dim i As Integer
        For i = 0 To (incjockey.Items.Count - 1)
            incjockey.SetItemChecked(i, False)
        Next i
    End Sub


    ''' <summary>
    ''' Ticks every entry of inctrainers, the list behind tab index 2.
    ''' </summary>
    Private Sub ButtonX49_Click(sender As Object, e As EventArgs) Handles ButtonX49.Click
        Dim i As Integer
        For i = 0 To (inctrainers.Items.Count - 1)
            inctrainers.SetItemChecked(i, True)
        Next i
    End Sub

    ''' <summary>
    ''' Unticks every entry of inctrainers.
    ''' </summary>
    Private Sub ButtonX48_Click(sender As Object, e As EventArgs) Handles ButtonX48.Click
        Dim i As Integer
        For i = 0 To (inctrainers.Items.Count - 1)
            inctrainers.SetItemChecked(i, False)
        Next i
    End Sub

    ''' <summary>
    ''' Ticks every entry of incground, the list behind tab index 3.
    ''' </summary>
    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        Dim i As Integer
        For i = 0 To (incground.Items.Count - 1)
            incground.SetItemChecked(i, True)
        Next i
    End Sub

    ''' <summary>
    ''' Unticks every entry of incground.
    ''' </summary>
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        Dim i As Integer
        For i = 0 To (incground.Items.Count - 1)
            incground.SetItemChecked(i, False)
        Next i
    End Sub


    ''' <summary>
    ''' Joins the ticked entries of the list on the selected tab, in list order, into TextBoxX1.
    ''' Only one list is read per click; ticks on other tabs are ignored.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ' While stt is still empty the next entry is appended without a separator, so commas only
        ' ever appear between entries. For example, ticking A and C in A, B, C gives "A,C".
        Dim stt As String = ""
        ' If the selected index is outside 0 to 4, no branch runs, stt stays empty and the "No
        ' Data Added." toast is shown.
        If SuperTabControl3.SelectedTabIndex = 0 Then
            Dim i As Integer = 0
            For i = 0 To (incracemeet.Items.Count - 1)
                If incracemeet.GetItemChecked(i) Then
                    If stt = "" Then
                        stt = stt & incracemeet.Items(i).ToString
                    Else
                        stt = stt & "," & incracemeet.Items(i).ToString
                    End If
                End If
            Next i

        ElseIf SuperTabControl3.SelectedTabIndex = 1 Then
            Dim i As Integer = 0
            For i = 0 To (incjockey.Items.Count - 1)
                If incjockey.GetItemChecked(i) Then
                    If stt = "" Then
                        stt = stt & incjockey.Items(i).ToString
                    Else
                        stt = stt & "," & incjockey.Items(i).ToString
                    End If
                End If
            Next i


        ElseIf SuperTabControl3.SelectedTabIndex = 2 Then
            Dim i As Integer = 0
            For i = 0 To (inctrainers.Items.Count - 1)
                If inctrainers.GetItemChecked(i) Then
                    If stt = "" Then
                        stt = stt & inctrainers.Items(i).ToString
                    Else
                        stt = stt & "," & inctrainers.Items(i).ToString
                    End If
                End If
            Next i

        ElseIf SuperTabControl3.SelectedTabIndex = 3 Then
            Dim i As Integer = 0
            For i = 0 To (incground.Items.Count - 1)
                If incground.GetItemChecked(i) Then
                    If stt = "" Then
                        stt = stt & incground.Items(i).ToString
                    Else
                        stt = stt & "," & incground.Items(i).ToString
                    End If
                End If
            Next i


        ElseIf SuperTabControl3.SelectedTabIndex = 4 Then
            Dim i As Integer = 0
            For i = 0 To (inctype.Items.Count - 1)
                If inctype.GetItemChecked(i) Then
                    If stt = "" Then
                        stt = stt & inctype.Items(i).ToString
                    Else
                        stt = stt & "," & inctype.Items(i).ToString
                    End If
                End If
            Next i


        End If

        ' TextBoxX1 is overwritten even when nothing is ticked, so an earlier string is cleared in
        ' that case.
        TextBoxX1.Text = stt
        If TextBoxX1.Text = "" Then
            DevComponents.DotNetBar.ToastNotification.Show(Me, "No Data Added.",
            Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomLeft)
        Else
            DevComponents.DotNetBar.ToastNotification.Show(Me, "Search String Successfully Craeted.",
            Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomLeft)
        End If

    End Sub

    ''' <summary>
    ''' Copies the built string to the clipboard. The empty check comes first because
    ''' Clipboard.SetText throws on an empty string.
    ''' </summary>
    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click


        If TextBoxX1.Text = "" Then
            DevComponents.DotNetBar.ToastNotification.Show(Me, "No Data to add to Clipboard.",
            Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Else

            Clipboard.SetText(TextBoxX1.Text)
            DevComponents.DotNetBar.ToastNotification.Show(Me, "Data Added to Clipboard.",
            Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End If


    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        ' Clipboard.GetText returns an empty string when the clipboard holds no text, so TextBoxX2
        ' is cleared and the failure toast follows.
        TextBoxX2.Text = Clipboard.GetText()

        If TextBoxX2.Text = "" Then
            DevComponents.DotNetBar.ToastNotification.Show(Me, "No Data in Clipboard to Paste in.",
            Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomLeft)
        Else

            DevComponents.DotNetBar.ToastNotification.Show(Me, "Data Pasted in Successfully.",
            Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomLeft)
        End If
    End Sub
    ''' <summary>
    ''' Applies a pasted or typed list to the selected tab. The previous ticks are dropped and only
    ''' entries whose text appears in TextBoxX2 end up ticked.
    ''' </summary>
    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        Dim stt As String = TextBoxX2.Text


        ' CR+LF pairs are replaced first so each pair becomes one comma rather than two; any lone
        ' CR or LF left then becomes a comma. For example, "A" CR LF "B" becomes "A,B", so
        ' line-per-entry and comma-separated input both work.
        stt = stt.Replace(Environment.NewLine, ",").Replace(vbCr, ",").Replace(vbLf, ",")

        ' The test uses the unmodified TextBoxX2 text, so input that is only line breaks still
        ' counts as data and goes on to match.
        If TextBoxX2.Text = "" Then
            DevComponents.DotNetBar.ToastNotification.Show(Me, "No Data in Text Box to Match.",
            Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Else

            ' Each branch first unticks the whole list so that the result reflects only the
            ' matches. Running it on the wrong tab clears that tab's existing ticks.
            If SuperTabControl3.SelectedTabIndex = 0 Then
                Dim i As Integer
                For i = 0 To (incracemeet.Items.Count - 1)
                    incracemeet.SetItemChecked(i, False)
                Next i

                ' Splitting on commas keeps surrounding spaces, so "A, B" yields "A" and " B".
                ' Here " B" will not match an entry "B", and empty pieces from doubled commas
                ' match nothing unless an entry's text is empty.
                Dim lines() As String = Split(stt, ",")
                Dim i2 As Integer = 0
                For i2 = 0 To (incracemeet.Items.Count - 1)
                    ' Contains compares each piece with the entry text by exact, case-sensitive
                    ' equality. Repeated names in the input therefore do no harm, and entries
                    ' absent from the list are silently ignored.
                    If lines.Contains(incracemeet.Items(i2).ToString) Then
                        incracemeet.SetItemChecked(i2, True)
                    End If
                Next i2
            ElseIf SuperTabControl3.SelectedTabIndex = 1 Then
                Dim i As Integer
                For i = 0 To (incjockey.Items.Count - 1)
                    incjockey.SetItemChecked(i, False)
                Next i

                ' Same split and exact match as the race-meet branch, applied to incjockey.
                Dim lines() As String = Split(stt, ",")
                Dim i2 As Integer = 0
                For i2 = 0 To (incjockey.Items.Count - 1)
                    If lines.Contains(incjockey.Items(i2).ToString) Then
                        incjockey.SetItemChecked(i2, True)
                    End If
                Next i2
            ElseIf SuperTabControl3.SelectedTabIndex = 2 Then
                Dim i As Integer
                For i = 0 To (inctrainers.Items.Count - 1)
                    inctrainers.SetItemChecked(i, False)
                Next i

                ' Same split and exact match, applied to inctrainers.
                Dim lines() As String = Split(stt, ",")
                Dim i2 As Integer = 0
                For i2 = 0 To (inctrainers.Items.Count - 1)
                    If lines.Contains(inctrainers.Items(i2).ToString) Then
                        inctrainers.SetItemChecked(i2, True)
                    End If
                Next i2
            ElseIf SuperTabControl3.SelectedTabIndex = 3 Then
                Dim i As Integer
                For i = 0 To (incground.Items.Count - 1)
                    incground.SetItemChecked(i, False)
                Next i

                ' Same split and exact match, applied to incground.
                Dim lines() As String = Split(stt, ",")
                Dim i2 As Integer = 0
                For i2 = 0 To (incground.Items.Count - 1)
                    If lines.Contains(incground.Items(i2).ToString) Then
                        incground.SetItemChecked(i2, True)
                    End If
                Next i2
            ElseIf SuperTabControl3.SelectedTabIndex = 4 Then
                Dim i As Integer
                For i = 0 To (inctype.Items.Count - 1)
                    inctype.SetItemChecked(i, False)
                Next i

                ' Same split and exact match, applied to inctype.
                Dim lines() As String = Split(stt, ",")
                Dim i2 As Integer = 0
                For i2 = 0 To (inctype.Items.Count - 1)
                    If lines.Contains(inctype.Items(i2).ToString) Then
                        inctype.SetItemChecked(i2, True)
                    End If
                Next i2

            End If

            ' This toast is shown whether or not anything matched, so a run that ticked nothing
            ' still reports success.
            DevComponents.DotNetBar.ToastNotification.Show(Me, "Any Matches are now Ticked.",
            Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End If

    End Sub

    ''' <summary>
    ''' The Load handler does nothing; list contents come from elsewhere in the form.
    ''' </summary>
    Private Sub searchstring_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Ticks every entry of inctype.
    ''' </summary>
    Private Sub ButtonX9_Click(sender As Object, e As EventArgs) Handles ButtonX9.Click
        Dim i As Integer
        For i = 0 To (inctype.Items.Count - 1)
            inctype.SetItemChecked(i, True)
        Next i
    End Sub
    ''' <summary>
    ''' Unticks every entry of inctype.
    ''' </summary>
    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        Dim i As Integer
        For i = 0 To (inctype.Items.Count - 1)
            inctype.SetItemChecked(i, False)
        Next i
    End Sub
End Class
