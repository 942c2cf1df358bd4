' Stand-in for Microsoft Excel's automation object "Excel.Application", which the program drives
' by late binding: it links a workbook's sheet (masterselections.TipsterFeeds.vb ButtonX21) and reads a
' system's cell or range from it (excelselections.vb checksheet). There is no COM under Mono:
' its CreateObject("Excel.Application") makes the class whose ProgId fits from the assemblies in
' the program's folder, so this assembly must be copied there (src references the project).
' Workbooks.Open reads the .xlsx with EPPlus; a sheet's cells are read again whenever the file
' has been saved since, as a running Excel would show the edits. Value2 gives a cell's value
' (numbers and dates as Double, empty as Nothing) or, for several cells, a 1-based 2-D array.
Imports System.IO
Imports System.Runtime.InteropServices
Imports OfficeOpenXml

Namespace ExcelStandIn
    <ProgId("Excel.Application")>
    Public Class ExcelApplication
        Public Property DisplayAlerts As Boolean = True
        Public ReadOnly Property Workbooks As New Workbooks
    End Class

    Public Class Workbooks
        Implements IEnumerable

        Private ReadOnly opened As New List(Of Workbook)

        Public Function Open(Filename As String) As Workbook
            Dim full As String = Path.GetFullPath(Filename)
            Dim book As Workbook = opened.FirstOrDefault(Function(b) b.FullName = full)
            If book Is Nothing Then
                If Not File.Exists(full) Then Throw New FileNotFoundException("'" & Filename & "' could not be found.", Filename)
                book = New Workbook(full)
                opened.Add(book)
            End If
            Return book
        End Function

        ''' <summary>An open workbook by 1-based number or by name.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Workbook
            Get
                If TypeOf Index Is String Then
                    Return opened.First(Function(b) String.Equals(b.Name, Index, StringComparison.OrdinalIgnoreCase) OrElse b.FullName = Index)
                End If
                Return opened(CInt(Index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return opened.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return opened.GetEnumerator()
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property FullName As String
        Public ReadOnly Property Worksheets As Sheets
        Private package As ExcelPackage
        Private loadedAt As DateTime

        Friend Sub New(file As String)
            FullName = file
            Worksheets = New Sheets(Me)
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return Path.GetFileName(FullName)
            End Get
        End Property

        ''' <summary>The workbook as last saved: read again when the file has changed.</summary>
        Friend Function Book() As ExcelWorkbook
            Dim stamp As DateTime = File.GetLastWriteTimeUtc(FullName)
            If package Is Nothing OrElse stamp <> loadedAt Then
                Dim fresh As ExcelPackage
                Using stream As New FileStream(FullName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                    fresh = New ExcelPackage(stream)
                End Using
                If package IsNot Nothing Then package.Dispose()
                package = fresh
                loadedAt = stamp
            End If
            Return package.Workbook
        End Function
    End Class

    Public Class Sheets
        Implements IEnumerable

        Private ReadOnly owner As Workbook

        Friend Sub New(book As Workbook)
            owner = book
        End Sub

        ''' <summary>A sheet by 1-based number or by name; a name the workbook lacks throws.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                Dim names = owner.Book().Worksheets.Select(Function(s) s.Name).ToList()
                Dim name As String
                If TypeOf Index Is String Then
                    name = names.FirstOrDefault(Function(n) String.Equals(n, Index, StringComparison.OrdinalIgnoreCase))
                    If name Is Nothing Then Throw New COMException("Subscript out of range", &H8002000B)
                Else
                    name = names(CInt(Index) - 1)
                End If
                Return New Worksheet(owner, name)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return owner.Book().Worksheets.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return owner.Book().Worksheets.Select(Function(s) New Worksheet(owner, s.Name)).ToList().GetEnumerator()
        End Function
    End Class

    Public Class Worksheet
        Private ReadOnly owner As Workbook
        Public ReadOnly Property Name As String

        Friend Sub New(book As Workbook, sheetName As String)
            owner = book
            Name = sheetName
        End Sub

        ''' <summary>Range("A1"), Range("A1:B3") or Range("A1", "B3").</summary>
        Public Function Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Dim address As String = CStr(Cell1)
            If Cell2 IsNot Nothing Then address = address.Split(":"c)(0) & ":" & CStr(Cell2).Split(":"c).Last()
            Return New Range(owner, Name, address)
        End Function
    End Class

    Public Class Range
        Private ReadOnly owner As Workbook
        Private ReadOnly sheetName As String
        Private ReadOnly address As String

        Friend Sub New(book As Workbook, sheet As String, cells As String)
            owner = book
            sheetName = sheet
            address = cells
        End Sub

        Public ReadOnly Property Value2 As Object
            Get
                Dim sheet As ExcelWorksheet = owner.Book().Worksheets(sheetName)
                Dim area As New ExcelAddress(address)
                If area.Start.Row = area.End.Row AndAlso area.Start.Column = area.End.Column Then
                    Return CellValue(sheet.Cells(area.Start.Row, area.Start.Column).Value)
                End If
                Dim rows As Integer = area.End.Row - area.Start.Row + 1
                Dim columns As Integer = area.End.Column - area.Start.Column + 1
                Dim values As Array = Array.CreateInstance(GetType(Object), {rows, columns}, {1, 1})
                For r As Integer = 1 To rows
                    For c As Integer = 1 To columns
                        values.SetValue(CellValue(sheet.Cells(area.Start.Row + r - 1, area.Start.Column + c - 1).Value), r, c)
                    Next
                Next
                Return values
            End Get
        End Property

        Private Shared Function CellValue(value As Object) As Object
            If TypeOf value Is DateTime Then Return CDate(value).ToOADate()
            If value IsNot Nothing AndAlso Not TypeOf value Is String AndAlso Not TypeOf value Is Boolean AndAlso IsNumeric(value) Then Return CDbl(value)
            Return value
        End Function
    End Class
End Namespace
