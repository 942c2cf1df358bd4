' Fills the form's list boxes and its conditions grid from collections it is handed, and handles
' the five master switches and three condition buttons. Each master switch writes its value into
' the settings object of the system picked by selectedsystemview (1 to 8), saves that object
' through savemastersystems, then calls refreshmasterselections. The condition buttons edit the
' shared userconditionsarray dictionary, whose keys are normalised selection names and whose
' values hold min and max odds joined by a tilde, then redraw the conditions grid and refresh.
' refreshmasterselections runs updatecombinedtable before displaycombined binds livegrid to
' combinedtable's default view, so every handler ends with that pair.
Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports Newtonsoft.Json
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls
Imports System.Net.Mail
Partial Public Class masterselections
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid bound in loadconditionsbox to a view of mastertemp; column 0 holds the selection key
    ''' that ButtonX1_Click reads back to remove an entry, and columns 1 and 2 hold the editable
    ''' odds.
    ''' </summary>
    Friend WithEvents conditionsgrid As DevComponents.DotNetBar.Controls.DataGridViewX

    ''' <summary>
    ''' Replaces every item in selectuser with the entries of selections, in their list order and
    ''' with duplicates kept; an empty list leaves the box empty, and a null list throws at the
    ''' Count check.
    ''' </summary>
    Public Sub loadbox(selections As ArrayList)

        selectuser.Items.Clear()

        If selections.Count > 0 Then
            For x = 0 To selections.Count - 1
                selectuser.Items.Add(selections(x))
            Next
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds mastertemp from nothing on each call, one row per dictionary entry, splitting each
    ''' value on the tilde into min and max odds; for example "1~1000" gives Min Odds 1 and Max Odds
    ''' 1000.
    ''' </summary>
    Public Sub loadconditionsbox(selections As Dictionary(Of String, String))

        ' Columns are cleared as well as rows, so the three-column schema is recreated each time
        ' and nothing left from an earlier layout survives.
        mastertemp.Columns.Clear()
        mastertemp.Rows.Clear()
        mastertemp.Columns.Add("Selections", GetType(String))
        mastertemp.Columns.Add("Min Odds", GetType(String))
        mastertemp.Columns.Add("Max Odds", GetType(String))

        For Each sel As KeyValuePair(Of String, String) In selections
            Dim row2 As DataRow = mastertemp.NewRow
            row2("Selections") = sel.Key

            Dim splitodds = sel.Value.Split("~")

            Try
                row2("Min Odds") = splitodds(0)
            Catch
                row2("Min Odds") = 0
            End Try

            ' A value without a tilde, such as "2.5", yields a one-element array, so index 1
            ' throws and Max Odds falls back to 1000 while Min Odds keeps "2.5".
            Try
                row2("Max Odds") = splitodds(1)
            Catch
                row2("Max Odds") = 1000
            End Try

            mastertemp.Rows.Add(row2)
        Next

        ' A fresh DataView is bound on every load, which regenerates the grid columns, so the
        ' column settings below must be reapplied after each binding.
        Dim view1 As New DataView(mastertemp)
        conditionsgrid.DataSource = view1
        ' Sorting is turned off on all three columns so the grid shows rows in mastertemp's order,
        ' and only column 0, the key, is read-only while the two yellow odds columns stay
        ' editable.
        conditionsgrid.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        conditionsgrid.Columns(0).ReadOnly = True
        conditionsgrid.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
        conditionsgrid.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
        conditionsgrid.Columns(1).DefaultCellStyle.BackColor = Color.FromArgb(255, 255, 192) 'Reg yellow
        conditionsgrid.Columns(2).DefaultCellStyle.BackColor = Color.FromArgb(255, 255, 192) 'Reg yellow

        ' Any failure setting the width is swallowed and the column keeps its current width.
        Try
            conditionsgrid.Columns.Item(0).Width = 200
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Same replace-all pattern as loadbox, applied to autobox.
    ''' </summary>
    Public Sub loadautobox(selections As ArrayList)

        autobox.Items.Clear()

        If selections.Count > 0 Then
            For x = 0 To selections.Count - 1
                autobox.Items.Add(selections(x))
            Next
        End If

    End Sub

    ''' <summary>
    ''' Same replace-all pattern as loadbox, applied to excelbox.
    ''' </summary>
    Public Sub loadexcelbox(selections As ArrayList)

        excelbox.Items.Clear()

        If selections.Count > 0 Then
            For x = 0 To selections.Count - 1
                excelbox.Items.Add(selections(x))
            Next
        End If

    End Sub

    ''' <summary>
    ''' Same replace-all pattern as loadbox for xmlbox, and it also shows the number of entries
    ''' passed in.
    ''' </summary>
    Public Sub loadxmlbox(selections As ArrayList)

        xmlbox.Items.Clear()

        If selections.Count > 0 Then
            For x = 0 To selections.Count - 1
                xmlbox.Items.Add(selections(x))
            Next
        End If

        ' The integer count is implicitly converted to text for the label.
        userxmlselections.Text = selections.Count

    End Sub

    ''' <summary>
    ''' Order matters: the combined table is updated first so that displaycombined binds livegrid to
    ''' current data.
    ''' </summary>
    Public Sub refreshmasterselections()

        updatecombinedtable()

        displaycombined()

    End Sub

    ''' <summary>
    ''' Rebinds livegrid to combinedtable's default view while trying to keep the user's scroll
    ''' position, then reapplies layout and updates the row count label.
    ''' </summary>
    Public Sub displaycombined()


        Dim scrollint As Integer

        ' FirstDisplayedScrollingRowIndex is -1 when no row is shown; an exception is mapped to -1
        ' too, and both cases become row 0.
        Try
            scrollint = livegrid.FirstDisplayedScrollingRowIndex
        Catch
            scrollint = -1
        End Try

        If scrollint = -1 Then
            scrollint = 0
        End If

        ' A new BindingSource on every call resets the grid's binding, which is why the scroll
        ' index was captured beforehand.
        Dim source1 As New BindingSource()
        source1.DataSource = combinedtable.DefaultView
        livegrid.DataSource = source1

        ' The index is only set when rows exist, and a saved index past the new end resets to the
        ' top; for example index 40 with 25 rows after rebinding becomes 0.
        If livegrid.Rows.Count > 0 Then

            If scrollint > livegrid.Rows.Count - 1 Then
                scrollint = 0
            End If

            livegrid.FirstDisplayedScrollingRowIndex = scrollint

        End If

        livegrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        ' The width assignment is wrapped so a missing Selection column is ignored.
        Try
            livegrid.Columns("Selection").Width = 150
        Catch
        End Try

        ' Every column is made unsortable so the display order follows combinedtable's view.
        For Each column As DataGridViewColumn In livegrid.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        livegrid.BackgroundColor = Color.White


        ' The label shows the grid's row count after binding.
        allselectionscount.Text = livegrid.Rows.Count


    End Sub

    ''' <summary>
    ''' Stores master1's value as autosystem1 of the system chosen by selectedsystemview and saves
    ''' it under that system's name and the current profile; a view number outside 1 to 8 saves
    ''' nothing but the refresh still runs.
    ''' </summary>
    Private Sub master1_ValueChanged(sender As Object, e As EventArgs) Handles master1.ValueChanged

        If selectedsystemview = 1 Then
            system1variables.autosystem1 = master1.Value
            savemastersystems("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            system2variables.autosystem1 = master1.Value
            savemastersystems("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            system3variables.autosystem1 = master1.Value
            savemastersystems("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            system4variables.autosystem1 = master1.Value
            savemastersystems("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            system5variables.autosystem1 = master1.Value
            savemastersystems("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then
            system6variables.autosystem1 = master1.Value
            savemastersystems("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then
            system7variables.autosystem1 = master1.Value
            savemastersystems("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then
            system8variables.autosystem1 = master1.Value
            savemastersystems("System8", system8variables, profile)
        End If

        ' Refresh runs after the save so livegrid reflects the new switch state.
        refreshmasterselections()

    End Sub

    ''' <summary>
    ''' Same mapping as master1_ValueChanged, but writes master2's value to autosystem2.
    ''' </summary>
    Private Sub master2_ValueChanged(sender As Object, e As EventArgs) Handles master2.ValueChanged

        If selectedsystemview = 1 Then
            system1variables.autosystem2 = master2.Value
            savemastersystems("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            system2variables.autosystem2 = master2.Value
            savemastersystems("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            system3variables.autosystem2 = master2.Value
            savemastersystems("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            system4variables.autosystem2 = master2.Value
            savemastersystems("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            system5variables.autosystem2 = master2.Value
            savemastersystems("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then
            system6variables.autosystem2 = master2.Value
            savemastersystems("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then
            system7variables.autosystem2 = master2.Value
            savemastersystems("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then
            system8variables.autosystem2 = master2.Value
            savemastersystems("System8", system8variables, profile)
        End If

        refreshmasterselections()

    End Sub

    ''' <summary>
    ''' Same mapping as master1_ValueChanged, but writes master3's value to autosystem3.
    ''' </summary>
    Private Sub master3_ValueChanged(sender As Object, e As EventArgs) Handles master3.ValueChanged

        If selectedsystemview = 1 Then
            system1variables.autosystem3 = master3.Value
            savemastersystems("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            system2variables.autosystem3 = master3.Value
            savemastersystems("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            system3variables.autosystem3 = master3.Value
            savemastersystems("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            system4variables.autosystem3 = master3.Value
            savemastersystems("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            system5variables.autosystem3 = master3.Value
            savemastersystems("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then
            system6variables.autosystem3 = master3.Value
            savemastersystems("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then
            system7variables.autosystem3 = master3.Value
            savemastersystems("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then
            system8variables.autosystem3 = master3.Value
            savemastersystems("System8", system8variables, profile)
        End If

        refreshmasterselections()

    End Sub

    ''' <summary>
    ''' Same mapping as master1_ValueChanged, but writes master4's value to autosystem4.
    ''' </summary>
    Private Sub master4_ValueChanged(sender As Object, e As EventArgs) Handles master4.ValueChanged

        If selectedsystemview = 1 Then
            system1variables.autosystem4 = master4.Value
            savemastersystems("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            system2variables.autosystem4 = master4.Value
            savemastersystems("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            system3variables.autosystem4 = master4.Value
            savemastersystems("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            system4variables.autosystem4 = master4.Value
            savemastersystems("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            system5variables.autosystem4 = master4.Value
            savemastersystems("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then
            system6variables.autosystem4 = master4.Value
            savemastersystems("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then
            system7variables.autosystem4 = master4.Value
            savemastersystems("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then
            system8variables.autosystem4 = master4.Value
            savemastersystems("System8", system8variables, profile)
        End If

        refreshmasterselections()

    End Sub

    ''' <summary>
    ''' Writes master5's value to autosystem5 and saves as the other switches do, and when the
    ''' switch is turned on it also fetches fresh data for the chosen system before refreshing.
    ''' </summary>
    Private Sub master5_ValueChanged(sender As Object, e As EventArgs) Handles master5.ValueChanged

        If selectedsystemview = 1 Then
            system1variables.autosystem5 = master5.Value
            savemastersystems("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            system2variables.autosystem5 = master5.Value
            savemastersystems("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            system3variables.autosystem5 = master5.Value
            savemastersystems("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            system4variables.autosystem5 = master5.Value
            savemastersystems("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            system5variables.autosystem5 = master5.Value
            savemastersystems("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then
            system6variables.autosystem5 = master5.Value
            savemastersystems("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then
            system7variables.autosystem5 = master5.Value
            savemastersystems("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then
            system8variables.autosystem5 = master5.Value
            savemastersystems("System8", system8variables, profile)
        End If

        ' The fetch happens only when the switch is on and firstload is False, so setting the
        ' switch while firstload is True saves the value without fetching.
        If master5.Value = True Then
            If firstload = False Then

                If selectedsystemview = 1 Then
                    ' getdata gets the system's jsonurl and number; the Status extended property
                    ' then picks one of three branches: "None" clears that system's selections,
                    ' "Fail" logs and leaves the earlier selections in place, and anything else
                    ' passes the old selections, the system's jsondynamic and the table to
                    ' getmatches and stores the result. A table with no Status property gives
                    ' Nothing, and ToString on it throws.
                    jsonselections.jsontable1 = getdata(system1variables.jsonurl, 1)
                    If jsontable1.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections.jsonselections1.Clear()
                    ElseIf jsontable1.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 1 - Fail")
                    Else
                        jsonselections.jsonselections1 = getmatches(jsonselections.jsonselections1, system1variables.jsondynamic, jsontable1)
                        savelog("Selections Refresh Attempted for System 1")
                    End If
                ElseIf selectedsystemview = 2 Then
                    ' Systems 2 to 8 follow the same three-way branching on Status, each using its
                    ' own url, jsondynamic settings and selections collection.
                    jsontable2 = getdata(system2variables.jsonurl, 2)
                    If jsontable2.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections2.Clear()
                    ElseIf jsontable2.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 2 - Fail")
                    Else
                        jsonselections.jsonselections2 = getmatches(jsonselections.jsonselections2, system2variables.jsondynamic, jsontable2)
                        savelog("Selections Refresh Attempted for System 2")
                    End If
                ElseIf selectedsystemview = 3 Then
                    jsontable3 = getdata(system3variables.jsonurl, 3)
                    If jsontable3.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections.jsonselections3.Clear()
                    ElseIf jsontable3.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 3 - Fail")
                    Else
                        jsonselections.jsonselections3 = getmatches(jsonselections.jsonselections3, system3variables.jsondynamic, jsontable3)
                        savelog("Selections Refresh Attempted for System 3")
                    End If
                ElseIf selectedsystemview = 4 Then
                    jsontable4 = getdata(system4variables.jsonurl, 4)
                    If jsontable4.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections.jsonselections4.Clear()
                    ElseIf jsontable4.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 4 - Fail")
                    Else
                        jsonselections.jsonselections4 = getmatches(jsonselections.jsonselections4, system4variables.jsondynamic, jsontable4)
                        savelog("Selections Refresh Attempted for System 4")
                    End If
                ElseIf selectedsystemview = 5 Then
                    jsontable5 = getdata(system5variables.jsonurl, 5)
                    If jsontable5.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections.jsonselections5.Clear()
                    ElseIf jsontable5.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 5 - Fail")
                    Else
                        jsonselections.jsonselections5 = getmatches(jsonselections.jsonselections5, system5variables.jsondynamic, jsontable5)
                        savelog("Selections Refresh Attempted for System 5")
                    End If
                ElseIf selectedsystemview = 6 Then
                    jsontable6 = getdata(system6variables.jsonurl, 6)
                    If jsontable6.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections.jsonselections6.Clear()
                    ElseIf jsontable6.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 6 - Fail")
                    Else
                        jsonselections.jsonselections6 = getmatches(jsonselections.jsonselections6, system6variables.jsondynamic, jsontable6)
                        savelog("Selections Refresh Attempted for System 6")
                    End If
                ElseIf selectedsystemview = 7 Then
                    jsontable7 = getdata(system7variables.jsonurl, 7)
                    If jsontable7.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections.jsonselections7.Clear()
                    ElseIf jsontable7.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 7 - Fail")
                    Else
                        jsonselections.jsonselections7 = getmatches(jsonselections.jsonselections7, system7variables.jsondynamic, jsontable7)
                        savelog("Selections Refresh Attempted for System 7")
                    End If
                ElseIf selectedsystemview = 8 Then
                    jsontable8 = getdata(system8variables.jsonurl, 8)
                    If jsontable8.ExtendedProperties("Status").ToString = "None" Then
                        jsonselections.jsonselections8.Clear()
                    ElseIf jsontable8.ExtendedProperties("Status").ToString = "Fail" Then
                        savelog("Selections Refresh Attempted for System 8 - Fail")
                    Else
                        jsonselections.jsonselections8 = getmatches(jsonselections.jsonselections8, system8variables.jsondynamic, jsontable8)
                        savelog("Selections Refresh Attempted for System 8")
                    End If
                End If

            End If
        End If

        ' The refresh and the xmlbox reload run whether or not a fetch happened, so the box always
        ' shows xmlselectionsarray's current contents.
        refreshmasterselections()
        loadxmlbox(xmlselectionsarray)

    End Sub

    ''' <summary>
    ''' Adds the single selection typed into selectionsingle2 as a new condition with default odds.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click

        ' Only null or empty text is rejected; whitespace-only text passes and trims down to an
        ' empty key.
        If String.IsNullOrEmpty(selectionsingle2.Text) Then
            Using New Centered_MessageBox(Me)
                MessageBox.Show("Text Box is empty. Enter any string and try again.")
            End Using
            Exit Sub
        End If


        ' Normalisation upper-cases, removes straight and curly single quotes, then trims; for
        ' example "  O'Brien " becomes "OBRIEN", matching how keys are stored.
        Dim searchstring As String = selectionsingle2.Text.ToUpper

        searchstring = searchstring.Replace("'", "")
        searchstring = searchstring.Replace("’", "")
        searchstring = searchstring.Replace("‘", "")
        searchstring = searchstring.TrimStart
        searchstring = searchstring.TrimEnd


        ' Existing keys are left untouched, so their edited odds survive; new keys start at
        ' "1~1000", shown as Min 1 and Max 1000.
        If Not userconditionsarray.Keys.Contains(searchstring) Then

            userconditionsarray.Add(searchstring, 1 & "~" & 1000)
            loadconditionsbox(userconditionsarray)

        End If

        ' The text box is cleared and the total updated whether or not a key was added.
        selectionsingle2.Text = ""

        userconditionstotal.Text = userconditionsarray.Count

        refreshmasterselections()

    End Sub

    ''' <summary>
    ''' Imports selections from clipboard text, taking the first comma-separated field of each line
    ''' or tab-separated cell, and adds each new normalised key with default odds.
    ''' </summary>
    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click

        ' Without text on the clipboard the user is told and nothing changes.
        Dim data As IDataObject = Clipboard.GetDataObject()

        If data.GetDataPresent(DataFormats.Text) Then

        Else

            customdia.desc.Text = "There does not appear to be any data in the computer clipboard. Please try copying the data again."
            customdia.ShowDialog()
            Exit Sub

        End If

        Try

            Dim tempstring As String = ""
            Dim iData As IDataObject

            ' A clipboard read failure is shown in a message box and leaves tempstring empty, so
            ' nothing is imported.
            Try
                iData = Clipboard.GetDataObject

                If iData.GetDataPresent(DataFormats.Text) Then
                    tempstring = iData.GetData(DataFormats.Text)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try

            ' Convert the text to a string array. Possibly works for Excel or OpenOffice and other
            Dim fixstring() As String = tempstring.Split({Environment.NewLine, vbCrLf, vbLf, vbTab}, StringSplitOptions.None)

            Dim selectionsarray As New ArrayList

            For x1 = 0 To fixstring.Length - 1

                ' Because text is split on tabs as well as line breaks, each cell of a pasted
                ' range becomes its own candidate; within it only the part before the first comma
                ' is kept, so "Red Rum,3.5" gives "Red Rum".
                Dim splitstring() = fixstring(x1).Split({","}, StringSplitOptions.None)

                ' Blank lines and cells with nothing before the first comma are skipped.
                If String.IsNullOrEmpty(splitstring(0)) Then
                    Continue For
                End If

                ' Duplicates are dropped on the raw text here; "abc" and "ABC" both pass this
                ' check but merge into one key after upper-casing below.
                If selectionsarray.Contains(splitstring(0)) Then
                Else
                    selectionsarray.Add(splitstring(0))
                End If

            Next

            For x = 0 To selectionsarray.Count - 1

                Dim searchstring As String = selectionsarray(x).ToString

                ' Quotes are stripped only when userconddetectcheck is ticked, unlike
                ' ButtonX4_Click, which always strips them.
                If userconddetectcheck.Checked Then
                    searchstring = searchstring.Replace("'", "")
                    searchstring = searchstring.Replace("’", "")
                    searchstring = searchstring.Replace("‘", "")
                End If

                searchstring = searchstring.TrimStart
                searchstring = searchstring.TrimEnd
                searchstring = searchstring.ToUpper

                ' Keys already present keep their odds; the grid is rebuilt after each new key.
                If Not userconditionsarray.Keys.Contains(searchstring) Then
                    userconditionsarray.Add(searchstring, 1 & "~" & 1000)
                    loadconditionsbox(userconditionsarray)
                End If

            Next

        Catch
            ' On any error the dialog is shown and the method exits before updating the total or
            ' refreshing, though keys added before the error stay in userconditionsarray.
            customdia.desc.Text = "There was an issue importing the data."
            customdia.ShowDialog()
            Exit Sub
        End Try

        userconditionstotal.Text = userconditionsarray.Count

        refreshmasterselections()

    End Sub

    ''' <summary>
    ''' Removes the selection in the grid's current row from userconditionsarray and redraws the
    ''' grid, total and combined view.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

        ' With no current row there is nothing to remove.
        If conditionsgrid.CurrentRow Is Nothing Then
            Exit Sub
        End If

        ' Column 0 holds the dictionary key exactly as stored, so the lookup below matches without
        ' further normalisation.
        Dim selectionstring As String = conditionsgrid.Item(0, conditionsgrid.CurrentRow.Index).Value.ToString

        If userconditionsarray.Keys.Contains(selectionstring) Then

            userconditionsarray.Remove(selectionstring)

        End If

        loadconditionsbox(userconditionsarray)

        userconditionstotal.Text = userconditionsarray.Count

        refreshmasterselections()


    End Sub

End Class
