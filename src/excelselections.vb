''' <summary>
''' Reads text from cells of a linked Excel worksheet and keeps, for each of eight system slots, a
''' list of the distinct upper-cased values found there. getexcelselection is the entry point. When
''' the link is active, it walks the eight variable sets in databasecreates. For each set whose
''' autosystem4 is True, it replaces the matching excelselections list with what checksheet returns.
''' checksheet reads the slot's cellno address from linksheet, first as one cell and then as a
''' two-corner range, and merges the values onto a copy of the old list or onto an empty list.
''' getexcelselection reads only these module fields, so linksheet and isexcellinked must be set
''' before it runs.
''' </summary>
Module excelselections
    Public oExcelApp As Object
    Public oWorkbook As Object
    Public osheet As Object
    Public linkbook As Object
    Public linksheet As Object
    ''' <summary>
    ''' While False, getexcelselection returns at once and all eight lists keep their contents.
    ''' </summary>
    Public isexcellinked As Boolean = False
    ''' <summary>
    ''' Slot N pairs with databasecreates.systemNvariables; each list is swapped for a new ArrayList
    ''' on refresh rather than edited in place.
    ''' </summary>
    Public excelselections1 As New ArrayList()
    Public excelselections2 As New ArrayList()
    Public excelselections3 As New ArrayList()
    Public excelselections4 As New ArrayList()
    Public excelselections5 As New ArrayList()
    Public excelselections6 As New ArrayList()
    Public excelselections7 As New ArrayList()
    Public excelselections8 As New ArrayList()


    Public Sub getexcelselection()
        If isexcellinked = False Then
            Exit Sub
        End If
        ' Slots whose autosystem4 is not True are skipped, so their lists stay as they were.
        If databasecreates.system1variables.autosystem4 = True Then
            excelselections1 = checksheet(oExcelApp, oWorkbook, osheet, linkbook, linksheet, isexcellinked, databasecreates.system1variables.cellno, excelselections1, databasecreates.system1variables.exceldynamic)
        End If
        If databasecreates.system2variables.autosystem4 = True Then
            excelselections2 = checksheet(oExcelApp, oWorkbook, osheet, linkbook, linksheet, isexcellinked, databasecreates.system2variables.cellno, excelselections2, databasecreates.system2variables.exceldynamic)
        End If
        If databasecreates.system3variables.autosystem4 = True Then
            excelselections3 = checksheet(oExcelApp, oWorkbook, osheet, linkbook, linksheet, isexcellinked, databasecreates.system3variables.cellno, excelselections3, databasecreates.system3variables.exceldynamic)
        End If
        If databasecreates.system4variables.autosystem4 = True Then
            excelselections4 = checksheet(oExcelApp, oWorkbook, osheet, linkbook, linksheet, isexcellinked, databasecreates.system4variables.cellno, excelselections4, databasecreates.system4variables.exceldynamic)
        End If
        If databasecreates.system5variables.autosystem4 = True Then
            excelselections5 = checksheet(oExcelApp, oWorkbook, osheet, linkbook, linksheet, isexcellinked, databasecreates.system5variables.cellno, excelselections5, databasecreates.system5variables.exceldynamic)
        End If
        If databasecreates.system6variables.autosystem4 = True Then
            excelselections6 = checksheet(oExcelApp, oWorkbook, osheet, linkbook, linksheet, isexcellinked, databasecreates.system6variables.cellno, excelselections6, databasecreates.system6variables.exceldynamic)
        End If
        If databasecreates.system7variables.autosystem4 = True Then
            excelselections7 = checksheet(oExcelApp, oWorkbook, osheet, linkbook, linksheet, isexcellinked, databasecreates.system7variables.cellno, excelselections7, databasecreates.system7variables.exceldynamic)
        End If
        If databasecreates.system8variables.autosystem4 = True Then
            excelselections8 = checksheet(oExcelApp, oWorkbook, osheet, linkbook, linksheet, isexcellinked, databasecreates.system8variables.cellno, excelselections8, databasecreates.system8variables.exceldynamic)
        End If

    End Sub
    ''' <summary>
    ''' The parameters shadow the module fields of the same names, and only linksheet and
    ''' isexcellinked are read here.
    ''' </summary>
    Public Function checksheet(oexcelapp As Object, oworkbook As Object, osheet As Object, linkbook As Object, linksheet As Object, isexcellinked As Boolean,
                               cellno As String, current As ArrayList, dynamic As Boolean) As ArrayList

        Dim tempchecks As New ArrayList()
        Dim hasvalue As Boolean
        Dim selectedsheet As String
        ' Dynamic slots are rebuilt from the sheet alone; other slots keep every earlier entry and
        ' only gain new ones.
        If dynamic = True Then

        Else
            tempchecks.AddRange(current)
        End If
        ' Returning here gives back the copy (or the empty list), never the caller's own list.
        If isexcellinked = False Then
            Return tempchecks
        End If
        hasvalue = False
        selectedsheet = Nothing
        Try


            ' For a multi-cell address such as "A1:B2", value2 is a 2-D array; assigning it to a
            ' String throws, so the catch sends control to the range path below.
            selectedsheet = linksheet.Range(cellno).value2
            If selectedsheet Is Nothing Then
                hasvalue = False
            ElseIf (selectedsheet = "") Then
                hasvalue = False
            Else

                ' Entries are stored upper-cased, so "abc" and "ABC" count as one value.
                If tempchecks.Contains(selectedsheet.ToUpper()) Then
                Else
                    tempchecks.Add(selectedsheet.ToUpper())
                End If
                hasvalue = True
            End If
        Catch ex As Exception
            hasvalue = False

        End Try
        If hasvalue = False Then

            ' An address without ":" gets no second try, so an empty single cell adds nothing.
            ' Only the first two parts of the split are used as the range corners.
            Dim range() = cellno.Split(":")
            If range.Length > 1 Then
                Try
                    Dim values1
                    values1 = linksheet.Range(range(0), range(1)).value2
                    Dim num1 As Integer
                    num1 = 0
                    If values1.length > 0 Then
                        num1 = values1.length - 1
                    End If
                    Dim tdx As Integer
                    Dim tdy As Integer
                    tdx = 0
                    tdy = 0
                    ' Excel returns the range as a 2-D array; walking its own bounds covers every
                    ' row and column, wherever the array starts.
                    For tdx = values1.GetLowerBound(0) To values1.GetUpperBound(0)
                        For tdy = values1.GetLowerBound(1) To values1.GetUpperBound(1)
                            ' Blank cells are skipped. Example: cells "x", empty, "X", "y" with a
                            ' non-dynamic current list of {"Y"} give {"Y", "X"}.
                            If values1(tdx, tdy) IsNot Nothing AndAlso values1(tdx, tdy).ToString() <> "" Then
                                If tempchecks.Contains(values1(tdx, tdy).ToString().ToUpper()) Then
                                Else
                                    tempchecks.Add(values1(tdx, tdy).ToString().ToUpper())

                                End If
                            Else

                            End If
                        Next
                    Next

                    If tempchecks.Count = 0 Then
                            hasvalue = False

                        Else
                            hasvalue = True

                        End If

                Catch ex As Exception
                    hasvalue = False
                End Try
            Else
                hasvalue = False

            End If

        End If
        Return tempchecks
    End Function
End Module
