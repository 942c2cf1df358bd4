''' <summary>
''' Builds the shared combinedtable from the selection sources of a single system. The value of
''' selectedsystemview picks which of eight sets of source collections is read, and that system's
''' autosystem flags decide which of the five sources take part. The chosen collections are only
''' read, never changed, and each entry becomes one row tagged with a fixed label naming its source.
''' The table is rebuilt from scratch on every call, so it reflects the sources at that moment.
''' Nothing is merged or de-duplicated, so a selection held by two sources appears twice.
''' </summary>
Module combineselections
    ' adds together the selections the user has chosen within each system and builds the array to use with the bet code
    ''' <summary>
    ''' Only the system in selectedsystemview is read. A value outside 1 to 8 leaves every source
    ''' empty, so combinedtable ends up with no rows. A source whose autosystem flag is off stays an
    ''' empty list, and its loop below adds nothing.
    ''' </summary>
    Public Sub updatecombinedtable()
        ' The five holders are created empty up front, so each loop below can read Count without a
        ' Nothing check. selections2 is a dictionary, unlike the other four, which are lists.
        Dim selections As ArrayList = New ArrayList
        Dim selections2 As Dictionary(Of String, String) = New Dictionary(Of String, String)
        Dim selections3 As ArrayList = New ArrayList
        Dim selections4 As ArrayList = New ArrayList
        Dim selections5 As ArrayList = New ArrayList
        ' The eight blocks compare against different constants, so at most one of them assigns
        ' anything. Within a block the five flags are checked independently, so any mix of sources
        ' can be on at once.
        If selectedsystemview = 1 Then
            If system1variables.autosystem1 = True Then selections = userinput.userselections1
            If system1variables.autosystem2 = True Then selections2 = userinputandconditions.userconditions1
            If system1variables.autosystem3 = True Then selections3 = autoselect.autoselections1
            If system1variables.autosystem4 = True Then selections4 = excelselections.excelselections1
            If system1variables.autosystem5 = True Then selections5 = jsonselections.jsonselections1
        End If
        If selectedsystemview = 2 Then
            If system2variables.autosystem1 = True Then selections = userinput.userselections2
            If system2variables.autosystem2 = True Then selections2 = userinputandconditions.userconditions2
            If system2variables.autosystem3 = True Then selections3 = autoselect.autoselections2
            If system2variables.autosystem4 = True Then selections4 = excelselections.excelselections2
            If system2variables.autosystem5 = True Then selections5 = jsonselections.jsonselections2
        End If
        If selectedsystemview = 3 Then
            If system3variables.autosystem1 = True Then selections = userinput.userselections3
            If system3variables.autosystem2 = True Then selections2 = userinputandconditions.userconditions3
            If system3variables.autosystem3 = True Then selections3 = autoselect.autoselections3
            If system3variables.autosystem4 = True Then selections4 = excelselections.excelselections3
            If system3variables.autosystem5 = True Then selections5 = jsonselections.jsonselections3
        End If
        If selectedsystemview = 4 Then
            If system4variables.autosystem1 = True Then selections = userinput.userselections4
            If system4variables.autosystem2 = True Then selections2 = userinputandconditions.userconditions4
            If system4variables.autosystem3 = True Then selections3 = autoselect.autoselections4
            If system4variables.autosystem4 = True Then selections4 = excelselections.excelselections4
            If system4variables.autosystem5 = True Then selections5 = jsonselections.jsonselections4
        End If
        If selectedsystemview = 5 Then
            If system5variables.autosystem1 = True Then selections = userinput.userselections5
            If system5variables.autosystem2 = True Then selections2 = userinputandconditions.userconditions5
            If system5variables.autosystem3 = True Then selections3 = autoselect.autoselections5
            If system5variables.autosystem4 = True Then selections4 = excelselections.excelselections5
            If system5variables.autosystem5 = True Then selections5 = jsonselections.jsonselections5
        End If

        If selectedsystemview = 6 Then
            If system6variables.autosystem1 = True Then selections = userinput.userselections6
            If system6variables.autosystem2 = True Then selections2 = userinputandconditions.userconditions6
            If system6variables.autosystem3 = True Then selections3 = autoselect.autoselections6
            If system6variables.autosystem4 = True Then selections4 = excelselections.excelselections6
            If system6variables.autosystem5 = True Then selections5 = jsonselections.jsonselections6
        End If
        If selectedsystemview = 7 Then
            If system7variables.autosystem1 = True Then selections = userinput.userselections7
            If system7variables.autosystem2 = True Then selections2 = userinputandconditions.userconditions7
            If system7variables.autosystem3 = True Then selections3 = autoselect.autoselections7
            If system7variables.autosystem4 = True Then selections4 = excelselections.excelselections7
            If system7variables.autosystem5 = True Then selections5 = jsonselections.jsonselections7
        End If
        If selectedsystemview = 8 Then

            If system8variables.autosystem1 = True Then selections = userinput.userselections8
            If system8variables.autosystem2 = True Then selections2 = userinputandconditions.userconditions8
            If system8variables.autosystem3 = True Then selections3 = autoselect.autoselections8
            If system8variables.autosystem4 = True Then selections4 = excelselections.excelselections8
            If system8variables.autosystem5 = True Then selections5 = jsonselections.jsonselections8
        End If

        ' All complete now add them all together to create an overall selection ArrayList
        Dim selectiontable As DataTable = New DataTable
        ' Selection holds the entry itself, and Type records which source produced it.
        selectiontable.Columns.Add("Selection", GetType(String))
        selectiontable.Columns.Add("Type", GetType(String))

        Dim i As Integer = 0
        ' Rows are appended one source at a time in a fixed order: user input, conditions,
        ' automated, Excel, then JSON or XML. Example: system 3 with sources 1 and 3 on, two user
        ' selections and one automated selection gives three rows, two tagged User Input and then
        ' one tagged Automated.
        For i = 0 To selections.Count - 1
            Dim selectionrow As DataRow = selectiontable.NewRow
            ' The row is attached before its fields are filled. Values set afterwards still land
            ' in the table because this row object is the one now held in Rows.
            selectiontable.Rows.Add(selectionrow)
            selectionrow.Item("Selection") = selections.Item(i)
            selectionrow.Item("Type") = "User Input"
        Next
        ' Only the dictionary keys become selections, and the condition values stored against them
        ' are not copied into the table. Keys are unique, so this source cannot repeat a selection
        ' within itself.
        For i = 0 To selections2.Keys.Count - 1
            Dim selectionrow As DataRow = selectiontable.NewRow
            selectiontable.Rows.Add(selectionrow)
            selectionrow.Item("Selection") = selections2.Keys(i).ToString
            selectionrow.Item("Type") = "User Input & Conditions"
        Next
        For i = 0 To selections3.Count - 1
            Dim selectionrow As DataRow = selectiontable.NewRow
            selectiontable.Rows.Add(selectionrow)
            selectionrow.Item("Selection") = selections3.Item(i)
            selectionrow.Item("Type") = "Automated"
        Next
        For i = 0 To selections4.Count - 1
            Dim selectionrow As DataRow = selectiontable.NewRow
            selectiontable.Rows.Add(selectionrow)
            selectionrow.Item("Selection") = selections4.Item(i)
            selectionrow.Item("Type") = "Excel Linked"
        Next
        For i = 0 To selections5.Count - 1
            Dim selectionrow As DataRow = selectiontable.NewRow
            selectiontable.Rows.Add(selectionrow)
            selectionrow.Item("Selection") = selections5.Item(i)
            selectionrow.Item("Type") = "JSON or XML"
        Next


        ' Clear empties the table object that combinedtable currently points to, so anything still
        ' holding that old object sees it lose its rows. combinedtable is then pointed at a fresh
        ' copy. combinedtable must already exist, because calling Clear on Nothing throws a
        ' NullReferenceException.
        combinedtable.Clear()
        combinedtable = selectiontable.Copy
    End Sub
End Module
