' Sets up the selections window for whichever of the eight systems `selectedsystemview` names, and
' lets the user add or remove entries in that system's user selection list. On load, each working
' list (`userselectionsarray`, `userconditionsarray`, `autoselectionsarray`,
' `excelselectionsarray`, `xmlselectionsarray`) is pointed at the matching numbered per-system
' list, and the boxes are filled from those lists. The tipster table is then refreshed or built,
' and the quad race list is populated. The two button handlers keep `userselectionsarray` and the
' `selectuser` list box in step, update the count label, and end with `refreshmasterselections` so
' the combined view reflects the change. Load must run first, because the handlers rely on
' `userselectionsarray` already pointing at the current system's list.
Imports System.Data.SQLite

Partial Public Class masterselections
    Inherits System.Windows.Forms.Form

    Friend WithEvents jsontime1v As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX146 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX148 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx200 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX149 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx201 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx202 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx203 As DevComponents.DotNetBar.PanelEx

    ''' <summary>
    ''' Removes the highlighted entry from both the list and the list box. An entry that is in the
    ''' box but not in `userselectionsarray` is left in place, yet the count and the refresh still
    ''' run.
    ''' </summary>
    Private Sub ButtonX32_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX32.Click

        If selectuser.SelectedIndex = -1 Then
            Exit Sub
        End If

        Dim countryr As String = selectuser.SelectedItem.ToString

        If userselectionsarray.Contains(countryr) Then
            userselectionsarray.Remove(countryr)
            selectuser.Items.Remove(countryr)
        End If

        usernoconditionstotal.Text = userselectionsarray.Count

        refreshmasterselections()
    End Sub

    Private Sub ButtonX35_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX35.Click
        ' Checks up front that the clipboard holds text, so an empty or non-text clipboard ends
        ' with a message instead of an import that adds nothing.
        Dim iData As IDataObject = Clipboard.GetDataObject()
        If iData.GetDataPresent(DataFormats.Text) Then
        Else
            customdia.desc.Text = "There does not appear to be any data in the computer clipboard. Please try copying the data again."
            customdia.ShowDialog()
            Exit Sub
        End If

        Try
            Dim strHTC As String = ""
            Dim retrievedHTC As IDataObject
            ' A read failure here only shows the exception; `strHTC` stays empty and the loops
            ' below then add nothing.
            Try
                retrievedHTC = Clipboard.GetDataObject()
                If retrievedHTC.GetDataPresent(DataFormats.Text) Then
                    strHTC = retrievedHTC.GetData(DataFormats.Text)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try

            ' Splits the pasted block into cells on line breaks and tabs, so a column or a row
            ' range copied from a spreadsheet both work. CRLF is listed as a separator, so a
            ' Windows line end splits once.
            Dim arguments = strHTC.Split(New String() {Environment.NewLine, vbCrLf, vbLf, vbTab},
                         StringSplitOptions.None)

            Dim uniqueselections As ArrayList = New ArrayList

            For i = 0 To arguments.Length - 1
                ' Only the text before the first comma of each cell is kept. This duplicate check
                ' works on the raw text, so "Spain" and " spain" both survive it and are merged
                ' only after normalising below.
                Dim theseparams() As String = arguments(i).Split(New String() {","},
                         StringSplitOptions.None)
                ' Consecutive separators produce empty cells, which are skipped here.
                If String.IsNullOrEmpty(theseparams(0)) Then
                    Continue For
                End If
                If uniqueselections.Contains(theseparams(0)) Then
                    Continue For
                Else
                    uniqueselections.Add(theseparams(0))
                End If
            Next

            ' Each value is normalised before the duplicate test against the stored list. For
            ' example, " france" and "France" both become "FRANCE", and only the first is added.
            Dim thisidxa As Integer = 0
            For thisidxa = 0 To uniqueselections.Count - 1
                Dim mcountry As String = uniqueselections(thisidxa).ToString
                ' When the checkbox is ticked, straight and curly single quotes are stripped, so
                ' "O'Brien" and "O’Brien" both become "OBRIEN".
                If userdetectcheck.Checked Then
                    mcountry = mcountry.Replace("'", "")
                    mcountry = mcountry.Replace("’", "")
                    mcountry = mcountry.Replace("‘", "")
                End If
                mcountry = mcountry.TrimStart
                mcountry = mcountry.TrimEnd
                mcountry = mcountry.ToUpper
                If userselectionsarray.Contains(mcountry) Then
                    Continue For
                Else
                    selectuser.Items.Add(mcountry)
                    userselectionsarray.Add(mcountry)
                End If
            Next
        Catch ex As Exception
            customdia.desc.Text = "There was an issue importing the data."
            customdia.ShowDialog()
            Exit Sub
        End Try

        usernoconditionstotal.Text = userselectionsarray.Count

        refreshmasterselections()

    End Sub

    Private Sub masterselections_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Sets both filters to their first entry before any box is loaded.
        filter1.SelectedIndex = 0
        filter2.SelectedIndex = 0

        filterfirstload = False

        ' Each block below tests `selectedsystemview` against 1 to 8 and assigns the matching
        ' numbered list. For any other value no assignment runs, and the working lists keep
        ' whatever they held before.
        If selectedsystemview = 1 Then
            userselectionsarray = userselections1
        End If
        If selectedsystemview = 2 Then
            userselectionsarray = userselections2
        End If
        If selectedsystemview = 3 Then
            userselectionsarray = userselections3
        End If
        If selectedsystemview = 4 Then
            userselectionsarray = userselections4
        End If
        If selectedsystemview = 5 Then
            userselectionsarray = userselections5
        End If
        If selectedsystemview = 6 Then
            userselectionsarray = userselections6
        End If
        If selectedsystemview = 7 Then
            userselectionsarray = userselections7
        End If
        If selectedsystemview = 8 Then
            userselectionsarray = userselections8
        End If


        If selectedsystemview = 1 Then
            userconditionsarray = userconditions1
        End If
        If selectedsystemview = 2 Then
            userconditionsarray = userconditions2
        End If
        If selectedsystemview = 3 Then
            userconditionsarray = userconditions3
        End If
        If selectedsystemview = 4 Then
            userconditionsarray = userconditions4
        End If
        If selectedsystemview = 5 Then
            userconditionsarray = userconditions5
        End If
        If selectedsystemview = 6 Then
            userconditionsarray = userconditions6
        End If
        If selectedsystemview = 7 Then
            userconditionsarray = userconditions7
        End If
        If selectedsystemview = 8 Then
            userconditionsarray = userconditions8
        End If


        If selectedsystemview = 1 Then
            autoselectionsarray = autoselections1
        End If
        If selectedsystemview = 2 Then
            autoselectionsarray = autoselections2
        End If
        If selectedsystemview = 3 Then
            autoselectionsarray = autoselections3
        End If
        If selectedsystemview = 4 Then
            autoselectionsarray = autoselections4
        End If
        If selectedsystemview = 5 Then
            autoselectionsarray = autoselections5
        End If
        If selectedsystemview = 6 Then
            autoselectionsarray = autoselections6
        End If
        If selectedsystemview = 7 Then
            autoselectionsarray = autoselections7
        End If
        If selectedsystemview = 8 Then
            autoselectionsarray = autoselections8
        End If

        If selectedsystemview = 1 Then
            excelselectionsarray = excelselections1
        End If
        If selectedsystemview = 2 Then
            excelselectionsarray = excelselections2
        End If
        If selectedsystemview = 3 Then
            excelselectionsarray = excelselections3
        End If
        If selectedsystemview = 4 Then
            excelselectionsarray = excelselections4
        End If
        If selectedsystemview = 5 Then
            excelselectionsarray = excelselections5
        End If
        If selectedsystemview = 6 Then
            excelselectionsarray = excelselections6
        End If
        If selectedsystemview = 7 Then
            excelselectionsarray = excelselections7
        End If
        If selectedsystemview = 8 Then
            excelselectionsarray = excelselections8
        End If

        ' The XML working list is taken from the numbered JSON lists.
        If selectedsystemview = 1 Then
            xmlselectionsarray = jsonselections1
        End If
        If selectedsystemview = 2 Then
            xmlselectionsarray = jsonselections2
        End If
        If selectedsystemview = 3 Then
            xmlselectionsarray = jsonselections3
        End If
        If selectedsystemview = 4 Then
            xmlselectionsarray = jsonselections4
        End If
        If selectedsystemview = 5 Then
            xmlselectionsarray = jsonselections5
        End If
        If selectedsystemview = 6 Then
            xmlselectionsarray = jsonselections6
        End If
        If selectedsystemview = 7 Then
            xmlselectionsarray = jsonselections7
        End If
        If selectedsystemview = 8 Then
            xmlselectionsarray = jsonselections8
        End If

        If selectedsystemview = 1 Then
            Me.Text = "Selections for System 1"
        End If
        If selectedsystemview = 2 Then
            Me.Text = "Selections for System 2"
        End If
        If selectedsystemview = 3 Then
            Me.Text = "Selections for System 3"
        End If
        If selectedsystemview = 4 Then
            Me.Text = "Selections for System 4"
        End If
        If selectedsystemview = 5 Then
            Me.Text = "Selections for System 5"
        End If
        If selectedsystemview = 6 Then
            Me.Text = "Selections for System 6"
        End If
        If selectedsystemview = 7 Then
            Me.Text = "Selections for System 7"
        End If
        If selectedsystemview = 8 Then
            Me.Text = "Selections for System 8"
        End If


        ' `loadup` runs before the boxes are filled; the counts are set only after the lists have
        ' been assigned.
        loadup()
        loadbox(userselectionsarray)
        loadconditionsbox(userconditionsarray)
        loadautobox(autoselectionsarray)
        loadxmlbox(xmlselectionsarray)

        ' A "Method" column shows the tipster table has already been built. In that case it is
        ' only refreshed when at least an hour has passed since `lasttipsterrefresh`: after 59
        ' minutes (0.98 hours) nothing happens, and after 60 minutes it refreshes. Without the
        ' column, the subscription check, table load and tipster load run in that order.
        If othervariables.xmltable.Columns.Contains("Method") Then
            If (DateTime.Now - lasttipsterrefresh).TotalHours >= 1 Then
                refreshtipstertable()
            End If
        Else
            checksubscribed()
            loadxmltable()
            loadtipsters()
        End If

        usernoconditionstotal.Text = userselectionsarray.Count
        userconditionstotal.Text = userconditionsarray.Count

        ' Runs after both count labels are set and before the Excel box is filled.
        refreshmasterselections()
        loadexcelbox(excelselectionsarray)


        loadquad()

        ' Cleared only after the lists, boxes and quad races are loaded; then the saved tab is
        ' restored and the timer is started last.
        firstload = False

        loadlasttab()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Restores the tab last used for the current system from `slasttab1` to `slasttab8`. For a
    ''' system number outside 1 to 8 the tab is left unchanged.
    ''' </summary>
    Public Sub loadlasttab()
        If selectedsystemview = 1 Then
            SuperTabControl2.SelectedTabIndex = slasttab1
        End If
        If selectedsystemview = 2 Then
            SuperTabControl2.SelectedTabIndex = slasttab2
        End If
        If selectedsystemview = 3 Then
            SuperTabControl2.SelectedTabIndex = slasttab3
        End If
        If selectedsystemview = 4 Then
            SuperTabControl2.SelectedTabIndex = slasttab4
        End If
        If selectedsystemview = 5 Then
            SuperTabControl2.SelectedTabIndex = slasttab5
        End If
        If selectedsystemview = 6 Then
            SuperTabControl2.SelectedTabIndex = slasttab6
        End If
        If selectedsystemview = 7 Then
            SuperTabControl2.SelectedTabIndex = slasttab7
        End If
        If selectedsystemview = 8 Then
            SuperTabControl2.SelectedTabIndex = slasttab8
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the quad race list from `allraces`. Column 0 of each row is read as a date and
    ''' column 1 as a name, and each item is written as name, "#", then the time.
    ''' </summary>
    Public Sub loadquad()
        quadraces.Items.Clear()

        Dim thisindex As Integer = 0
        For thisindex = 0 To allraces.Rows.Count - 1
            Try
                Dim raceh As String = ""

                ' A time exactly on 30 seconds is pushed on to the next minute, so 14:29:30 is
                ' shown as 14:30:00. Other seconds are left as they are.
                Dim tid As Date = allraces.Rows(thisindex).Item(0)
                If tid.Second = 30 Then
                    tid = tid.AddSeconds(30)
                End If

                raceh = allraces.Rows(thisindex).Item(1).ToString & "#" & tid

                quadraces.Items.Add(raceh)
            Catch ex As Exception
            End Try
        Next

        ' With no usable rows, a placeholder item is added. This means the box is never empty at
        ' the next check, so index 0 is always selected.
        If quadraces.Items.Count = 0 Then
            quadraces.Items.Add("None Available")
        End If

        If quadraces.Items.Count > 0 Then
            quadraces.SelectedIndex = 0
        End If


        ' Assumes `quadfav` already holds at least one item.
        quadfav.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Picks the staking settings for the current system and hands them to
    ''' `displayautomatedselection`. For a system number outside 1 to 8, a fresh `stakingvar` is
    ''' passed instead.
    ''' </summary>
    Public Sub loadup()

        Dim thisstakingvariable As New stakingvar

        If selectedsystemview = 1 Then
            thisstakingvariable = system1variables
        ElseIf selectedsystemview = 2 Then
            thisstakingvariable = system2variables
        ElseIf selectedsystemview = 3 Then
            thisstakingvariable = system3variables
        ElseIf selectedsystemview = 4 Then
            thisstakingvariable = system4variables
        ElseIf selectedsystemview = 5 Then
            thisstakingvariable = system5variables
        ElseIf selectedsystemview = 6 Then
            thisstakingvariable = system6variables
        ElseIf selectedsystemview = 7 Then
            thisstakingvariable = system7variables
        ElseIf selectedsystemview = 8 Then
            thisstakingvariable = system8variables
        End If

        displayautomatedselection(thisstakingvariable)

    End Sub

End Class
