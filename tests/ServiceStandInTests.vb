' Tests of the stand-ins for the outside web services (stubs/services, started by its start.sh)
' and for the Excel application (stubs/Excel), through the program's own callers where they can
' run without a form.
Imports System.Net
Imports OfficeOpenXml

''' <summary>
''' Calls the outside web services and an Excel application as the program would, through its own
''' callers where these need no form. One test checks that the licence checks and the unlock request
''' all come back without success. The other reads a workbook through excelselections.checksheet,
''' before and after the file is saved again.
''' </summary>
Public Class ServiceStandInTests
    Private Shared Function GetText(url As String) As String
        ' The services are started first, so each call has something to answer it.
        StartStandIns()
        ' Only TLS 1.2 is offered for the HTTPS request.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Dim request = WebRequest.Create(url)
        ' A five-second limit makes a service that is not answering fail the test instead of
        ' hanging it.
        request.Timeout = 5000
        Using reader As New StreamReader(request.GetResponse().GetResponseStream())
            Return reader.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub LicenceServerRefusesEveryCheckAndUnlock()
        StartStandIns()
        appvariables.serialid = "1234567890"
        appvariables.email = "someone@example.com"
        ' All three checks return False for this id.
        Assert.False(globalfunctions.merlin("1000000008"))
        Assert.False(globalfunctions.merlin2("1000000008"))
        Assert.False(globalfunctions.merlin3("1000000008"))
        Dim unlock = System.Xml.Linq.XElement.Parse(GetText("https://licensing.example/LANTAVAN/unlock/unlock.php?email=someone%40example.com&userid=1000000008"))
        ' The reply is parsed as XML, and no element in it may be named serialid or hold the value
        ' OK.
        Assert.DoesNotContain(unlock.Descendants(), Function(n) n.Name = "serialid" OrElse n.Value = "OK")
    End Sub

    <Fact>
    Public Sub ExcelStandInServesTheLinkedCellAndRangeAsSavedLast()
        ' A unique file name in the temp folder keeps runs from sharing a workbook.
        Dim book As String = Path.Combine(Path.GetTempPath(), "lantavan-excel-" & Guid.NewGuid().ToString() & ".xlsx")
        Dim save = Sub(a1 As String)
                       Using p As New ExcelPackage()
                           Dim ws = p.Workbook.Worksheets.Add("Selections")
                           ws.Cells("A1").Value = a1
                           ws.Cells("A2").Value = "Second Runner"
                           ws.Cells("B2").Value = 4.5
                           p.SaveAs(New FileInfo(book))
                       End Using
                   End Sub
        save("First Runner")
        ' This is late-bound COM automation. The Object variables resolve their members at run
        ' time.
        Dim app As Object = CreateObject("Excel.Application")
        ' Alerts are turned off so that no prompt can block the test.
        app.DisplayAlerts = False
        Dim workbook As Object = app.Workbooks.Open(book)
        Dim sheet As Object = workbook.Worksheets("Selections")
        ' Asking for a sheet the workbook lacks throws.
        Assert.ThrowsAny(Of Exception)(Function() workbook.Worksheets("Missing"))
        ' A single-cell link returns that cell's text in capitals.
        Assert.Equal({"FIRST RUNNER"}, excelselections.checksheet(app, workbook, Nothing, workbook, sheet, True, "A1", New ArrayList, True).ToArray())
        ' For the range A1:B3, only the filled cells come back, row by row: A1, then A2 and B2.
        ' The number 4.5 is returned as text.
        Assert.Equal({"FIRST RUNNER", "SECOND RUNNER", "4.5"}, excelselections.checksheet(app, workbook, Nothing, workbook, sheet, True, "A1:B3", New ArrayList, True).ToArray())
        ' The file's time is set back so that the save below is clearly newer.
        File.SetLastWriteTimeUtc(book, DateTime.UtcNow.AddSeconds(-10))
        save("Changed Runner")
        ' The list passed in keeps its entry, and the re-read A1 is appended in capitals.
        Assert.Equal({"FIRST RUNNER", "CHANGED RUNNER"}, excelselections.checksheet(app, workbook, Nothing, workbook, sheet, True, "A1", New ArrayList From {"FIRST RUNNER"}, False).ToArray())
        File.Delete(book)
    End Sub
End Class
