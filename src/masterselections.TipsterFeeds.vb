' Loads the user's tipster subscriptions and the tipster list from a web service, marks each
' listed tipster as subscribed or not, and shows the list filtered by sport and country. It also
' handles several button clicks on the form: saving selection settings, building the user's
' condition list from a grid or from the clipboard, linking an Excel sheet, and switching one auto
' mode. refreshtipstertable runs the chain: checksubscribed sets the usetipster flags,
' loadxmltable replaces othervariables.xmltable, loadtipsters reads those flags into a Subscribed
' column, and finalrecorddisplay binds the table to the grid. Conditions live in
' userconditionsarray, keyed by upper-cased condition text, with values of the form
' "stake~maxbet".
Imports Newtonsoft.Json
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports BettingAssistantCom
Imports System.IO.Compression
Imports System.Xml
Imports System.Data.OleDb
Imports DevComponents.DotNetBar
Imports Microsoft.AspNet.SignalR.Client
Imports System.Math
Imports DevComponents.DotNetBar.Controls
Imports System.Net.Mail
Imports BettingAssistantBetdaqCom

Partial Public Class masterselections
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These two labels are reset to "None" by ButtonX20 before the tipster settings are saved and
    ''' reloaded.
    ''' </summary>
    Friend WithEvents jsontipstertext As DevComponents.DotNetBar.LabelX
    Friend WithEvents jsonurltext As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX19 As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' Sets the usetipster1 to usetipster20 flags from the Tipster element of the service's XML
    ''' reply. A missing TipsterN element gives False. Any failure (network, parse or a value that
    ''' won't convert to Boolean) goes to the Catch, which does nothing, so any flags not yet
    ''' reached keep their earlier values.
    ''' </summary>
    Public Sub checksubscribed()
        Try
            ' This sets the protocol for the whole process, not just this request, so later web
            ' requests in the program are also limited to TLS 1.2.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim result As String
            Dim checkurl As String = "https://www.tipsterservice.example/app/tipsters/getsubscribed.php?email=" + appvariables.email
            Dim tipsterrequest As System.Net.WebRequest = System.Net.WebRequest.Create(checkurl)
            Dim tipsterresponse As System.Net.WebResponse = tipsterrequest.GetResponse()
            Dim tipsterreader As New System.IO.StreamReader(tipsterresponse.GetResponseStream())

            result = tipsterreader.ReadToEnd()
            tipsterreader.Close()

            Dim xml As XElement = XElement.Parse(result)

            ' .<Tipster1>.Value gives the text of the first matching child, or Nothing when there
            ' is none, so a missing element turns into False rather than an exception. A present
            ' value is converted from String to Boolean by VB's implicit conversion.
            If IsNothing(xml.Elements("Tipster").<Tipster1>.Value) Then
                tipsters.usetipster1 = False
            Else
                tipsters.usetipster1 = xml.Elements("Tipster").<Tipster1>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster2>.Value) Then
                tipsters.usetipster2 = False
            Else
                tipsters.usetipster2 = xml.Elements("Tipster").<Tipster2>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster3>.Value) Then
                tipsters.usetipster3 = False
            Else
                tipsters.usetipster3 = xml.Elements("Tipster").<Tipster3>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster4>.Value) Then
                tipsters.usetipster4 = False
            Else
                tipsters.usetipster4 = xml.Elements("Tipster").<Tipster4>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster5>.Value) Then
                tipsters.usetipster5 = False
            Else
                tipsters.usetipster5 = xml.Elements("Tipster").<Tipster5>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster6>.Value) Then
                tipsters.usetipster6 = False
            Else
                tipsters.usetipster6 = xml.Elements("Tipster").<Tipster6>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster7>.Value) Then
                tipsters.usetipster7 = False
            Else
                tipsters.usetipster7 = xml.Elements("Tipster").<Tipster7>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster8>.Value) Then
                tipsters.usetipster8 = False
            Else
                tipsters.usetipster8 = xml.Elements("Tipster").<Tipster8>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster9>.Value) Then
                tipsters.usetipster9 = False
            Else
                tipsters.usetipster9 = xml.Elements("Tipster").<Tipster9>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster10>.Value) Then
                tipsters.usetipster10 = False
            Else
                tipsters.usetipster10 = xml.Elements("Tipster").<Tipster10>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster11>.Value) Then
                tipsters.usetipster11 = False
            Else
                tipsters.usetipster11 = xml.Elements("Tipster").<Tipster11>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster12>.Value) Then
                tipsters.usetipster12 = False
            Else
                tipsters.usetipster12 = xml.Elements("Tipster").<Tipster12>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster13>.Value) Then
                tipsters.usetipster13 = False
            Else
                tipsters.usetipster13 = xml.Elements("Tipster").<Tipster13>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster14>.Value) Then
                tipsters.usetipster14 = False
            Else
                tipsters.usetipster14 = xml.Elements("Tipster").<Tipster14>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster15>.Value) Then
                tipsters.usetipster15 = False
            Else
                tipsters.usetipster15 = xml.Elements("Tipster").<Tipster15>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster16>.Value) Then
                tipsters.usetipster16 = False
            Else
                tipsters.usetipster16 = xml.Elements("Tipster").<Tipster16>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster17>.Value) Then
                tipsters.usetipster17 = False
            Else
                tipsters.usetipster17 = xml.Elements("Tipster").<Tipster17>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster18>.Value) Then
                tipsters.usetipster18 = False
            Else
                tipsters.usetipster18 = xml.Elements("Tipster").<Tipster18>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster19>.Value) Then
                tipsters.usetipster19 = False
            Else
                tipsters.usetipster19 = xml.Elements("Tipster").<Tipster19>.Value
            End If
            If IsNothing(xml.Elements("Tipster").<Tipster20>.Value) Then
                tipsters.usetipster20 = False
            Else
                tipsters.usetipster20 = xml.Elements("Tipster").<Tipster20>.Value
            End If


        Catch ex As Exception
            If ex.Message = "Unable to connect to the remote server" Then
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Downloads XML from url and returns its "Tipster" table. It never returns Nothing: on a
    ''' missing table or any error it returns an empty DataTable with no columns. It shows a toast
    ''' when no tipsters are found, and on a failure it also writes to the daily log.
    ''' </summary>
    Function getxmldata(ByVal url As String) As DataTable
        Dim connectiontable As New DataTable
        Try
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim datasource As String = url
            Dim request As WebRequest
            request = WebRequest.Create(datasource)
            Dim reader As System.IO.StringReader
            Using response As WebResponse = request.GetResponse()
                Using resreader As New StreamReader(response.GetResponseStream())
                    ' The whole body is read into memory before parsing, so the response and
                    ' stream are closed before ReadXml runs.
                    reader = New System.IO.StringReader(resreader.ReadToEnd)
                End Using
            End Using

            Dim dset As New DataSet
            ' Auto mode infers a schema, so repeated <Tipster> elements become rows of a table
            ' named "Tipster" and their child elements become columns such as Number, Sport and
            ' Country.
            dset.ReadXml(reader, XmlReadMode.Auto)
            If dset.Tables.Contains("Tipster") = True Then
                connectiontable = dset.Tables("Tipster")
            Else
                ToastNotification.Show(mainscreen, "No Selections found. Try again later.", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
            End If

            ' A "Tipster" table that exists but has no rows gets the same toast as a missing
            ' table.
            If dset.Tables.Contains("Tipster") AndAlso connectiontable.Rows.Count = 0 Then
                ToastNotification.Show(mainscreen, "No Selections found. Try again later.", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
            End If

            Return connectiontable
        Catch ex As Exception
            ' HTTP status failures from WebRequest carry this message prefix, so they are reported
            ' as "no selections". Every other error is reported as a retrieval error; both are
            ' logged.
            If ex.Message.Contains("The remote server returned an error: ") Then
                ToastNotification.Show(mainscreen, "It looks like there are no selections. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                logging.savelog("Selection Refresh Failed - " + ex.Message)
            Else
                ToastNotification.Show(mainscreen, "It looks like there is an error when retreiving the selections. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
                logging.savelog("Selection Refresh Failed - Error -" + ex.Message)
            End If
        End Try
        ' Reached only after the Catch, returning the empty table created at the start.
        Return connectiontable
    End Function

    ''' <summary>
    ''' Re-reads the subscriptions and the tipster list, then shows them (after an hour, or after
    ''' registering).
    ''' </summary>
    Public Sub refreshtipstertable()
        ' The order matters: loadtipsters reads the flags that checksubscribed sets, and it needs
        ' the fresh table from loadxmltable.
        checksubscribed()
        loadxmltable()
        loadtipsters()
    End Sub

    ''' <summary>
    ''' Downloads the list of tipster services into othervariables.xmltable.
    ''' </summary>
    Public Sub loadxmltable()
        othervariables.xmltable = getxmldata("https://www.tipsterservice.example/app/tipsters/gettipsters.php")
        ' The timestamp is updated even when the download failed and the table is empty.
        lasttipsterrefresh = Date.Now
    End Sub

    ''' <summary>
    ''' Marks each tipster of the list with the user's subscription flag (column Number 1 to 20
    ''' gives usetipster1 to usetipster20) and shows the list.
    ''' </summary>
    Public Sub loadtipsters()
        ' Takes a snapshot of the flags now; index 0 holds usetipster1, so a tipster's Number n
        ' maps to index n - 1.
        Dim subscribed() As Boolean = {usetipster1, usetipster2, usetipster3, usetipster4, usetipster5, usetipster6, usetipster7, usetipster8, usetipster9, usetipster10,
            usetipster11, usetipster12, usetipster13, usetipster14, usetipster15, usetipster16, usetipster17, usetipster18, usetipster19, usetipster20}
        ' An empty table from a failed download has no Number column, so no row is marked, but the
        ' grid is still redisplayed.
        If othervariables.xmltable.Columns.Contains("Number") Then
            If Not othervariables.xmltable.Columns.Contains("Subscribed") Then
                othervariables.xmltable.Columns.Add("Subscribed", GetType(String))
            End If
            For Each row As DataRow In othervariables.xmltable.Rows
                ' Val reads the leading number of the text, so "7" gives 7 and maps to
                ' subscribed(6), which is usetipster7. Text that isn't a number gives 0 and is
                ' marked "No".
                Dim number As Integer = Val(row("Number").ToString)
                ' And binds tighter than AndAlso, so the range test is done first and the array is
                ' only indexed for numbers from 1 to 20.
                If number >= 1 And number <= 20 AndAlso subscribed(number - 1) Then
                    row("Subscribed") = "Yes"
                Else
                    row("Subscribed") = "No"
                End If
            Next
        End If
        finalrecorddisplay()
    End Sub

    ''' <summary>
    ''' Shows the tipster list in displaytipsters, filtered by Sport (filter1) and Country (filter2).
    ''' </summary>
    Sub finalrecorddisplay()
        ' Builds the DataView filter from the two combo boxes. For example, Sport "Horse Racing"
        ' and Country "UK" give "Sport = 'Horse Racing' AND Country = 'UK'". "All", or a missing
        ' column, drops that part, and an empty filter shows every row.
        Dim dv As New DataView(othervariables.xmltable)
        Dim rowfilter As String = ""
        If filter1.Text <> "All" And othervariables.xmltable.Columns.Contains("Sport") Then
            ' Single quotes are doubled because DataView filter expressions delimit string
            ' literals with them.
            rowfilter = "Sport = '" & filter1.Text.Replace("'", "''") & "'"
        End If
        If filter2.Text <> "All" And othervariables.xmltable.Columns.Contains("Country") Then
            If rowfilter <> "" Then rowfilter &= " AND "
            rowfilter &= "Country = '" & filter2.Text.Replace("'", "''") & "'"
        End If
        dv.RowFilter = rowfilter
        displaytipsters.DataSource = dv
        ' Extra columns are added only after the DataSource is set, so they sit beside the bound
        ' columns.
        addtipstercolumns()

        For Each column As DataGridViewColumn In displaytipsters.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        Try
            ' Clears the selection the grid makes by default after binding; any exception from
            ' this is ignored.
            displaytipsters.CurrentCell = Nothing
        Catch
        End Try
    End Sub
    Private Sub ButtonX11_Click_1(sender As Object, e As EventArgs) Handles ButtonX11.Click
        savexmlsettings()
        ' The count is shown from xmlselectionsarray as saved by savexmlsettings.
        userxmlselections.Text = xmlselectionsarray.Count
        refreshmasterselections()
        loadxmlbox(xmlselectionsarray)
        ToastNotification.Show(Me, "Settings Saved", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.BottomCenter)
    End Sub

    ''' <summary>
    ''' Rebuilds userconditionsarray from conditionsgrid. Rows with an empty condition are skipped.
    ''' The stake defaults to 1 and the max bet to 1000 when they are empty or not numeric, so a row
    ''' "ACE", "2", "" is stored as "2~1000". With no rows the list is still cleared, but it is not
    ''' redisplayed or refreshed.
    ''' </summary>
    Private Sub ButtonX12_Click_1(sender As Object, e As EventArgs) Handles ButtonX12.Click
        userconditionsarray.Clear()
        Dim userconditionfield As String = Nothing
        Dim userconditionstake As String = Nothing
        Dim userconditionmaxbet As String = Nothing
        If conditionsgrid.Rows.Count > 0 Then
            For Each Line As DataGridViewRow In conditionsgrid.Rows()
                Try
                    If String.IsNullOrEmpty(Line.Cells(0).Value) Then
                        Continue For
                    Else
                        userconditionfield = Line.Cells(0).Value
                    End If
                Catch
                    ' Reached only when reading the cell throws; the row is then stored under the
                    ' key "No Data".
                    userconditionfield = "No Data"

                End Try

                Try
                    If String.IsNullOrEmpty(Line.Cells(1).Value) Then
                        userconditionstake = 1
                    Else
                        If IsNumeric(Line.Cells(1).Value) Then
                            userconditionstake = Line.Cells(1).Value
                        Else
                            userconditionstake = 1
                        End If
                    End If
                Catch
                    userconditionstake = 1
                End Try

                Try
                    If String.IsNullOrEmpty(Line.Cells(2).Value) Then
                        userconditionmaxbet = 1000
                    Else
                        If IsNumeric(Line.Cells(2).Value) Then
                            userconditionmaxbet = Line.Cells(2).Value
                        Else
                            userconditionmaxbet = 1000
                        End If
                    End If
                Catch
                    userconditionmaxbet = 1000
                End Try


                Try
                    ' Both values are strings, so + joins them. Any exception from Add is ignored
                    ' and that row is dropped.
                    userconditionsarray.Add(userconditionfield, userconditionstake + "~" + userconditionmaxbet)
                Catch
                End Try
            Next

            ToastNotification.Show(Me, "Changes Saved", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.BottomLeft)
            loadconditionsbox(userconditionsarray)
            refreshmasterselections()
        End If
    End Sub


    ''' <summary>
    ''' Opens the paste help dialog modally, 600 pixels to the left of this button's screen position
    ''' and level with its top.
    ''' </summary>
    Private Sub ButtonX19_Click(sender As Object, e As EventArgs) Handles ButtonX19.Click
        Dim locationX As Integer
        Dim locationY As Integer
        Dim location As Point = ButtonX19.PointToScreen(Point.Empty)
        locationX = location.X - 600
        locationY = location.Y
        pastehelp.Location = New Point(locationX, locationY)
        pastehelp.ShowDialog()
    End Sub
    ''' <summary>
    ''' Adds conditions from CSV data on the clipboard, such as cells copied from a spreadsheet.
    ''' Each line becomes one entry, and keys already present are kept unchanged. On an error a
    ''' message box is shown and the method exits, so entries added before the error stay in the
    ''' list, but the list is not redisplayed.
    ''' </summary>
    Private Sub ButtonX18_Click(sender As Object, e As EventArgs) Handles ButtonX18.Click
        secondrytemp.Columns.Clear()
        secondrytemp.Rows.Clear()
        Try
            Dim iData As IDataObject = Clipboard.GetDataObject()
            If Not iData Is Nothing Then
                If (iData.GetDataPresent(DataFormats.CommaSeparatedValue)) Then
                    Dim OpenClip As New StreamReader(DirectCast(iData.GetData(DataFormats.CommaSeparatedValue), Stream))
                    Dim str As String
                    Dim delim As Char = ","
                    ' Peek returns -1 at the end of the data, which ends the loop.
                    While OpenClip.Peek > 0
                        str = OpenClip.ReadLine
                        str = str.Replace(Chr(34), String.Empty)
                        ' Quotes were stripped first, so a quoted field containing a comma is
                        ' split into several fields.
                        Dim row As Array = str.Split(delim)
                        Dim strcondition As String = "None"
                        Dim strstake As String = "1"
                        Dim strmaxbet As String = "1000"

                        ' One field gives only a condition. Two fields add the stake. Three or
                        ' more use the first three, so "ace king,2,50" becomes key "ACE KING" with
                        ' value "2~50". Stake and max bet are not checked to be numeric here.
                        If row.Length = 1 Then
                            strcondition = row.GetValue(0)
                        Else
                            If row.Length = 2 Then
                                strcondition = row.GetValue(0)
                                strstake = row.GetValue(1)
                            Else
                                strcondition = row.GetValue(0)
                                strstake = row.GetValue(1)
                                strmaxbet = row.GetValue(2)
                            End If
                        End If

                        strcondition = strcondition.ToUpper
                        ' When the box is checked, straight and curly apostrophes are removed so
                        ' that variants of the same text give the same key.
                        If userconddetectcheck.Checked Then
                            strcondition = strcondition.Replace("'", "")
                            strcondition = strcondition.Replace("’", "")
                            strcondition = strcondition.Replace("‘", "")
                        End If
                        strcondition = strcondition.TrimStart()
                        strcondition = strcondition.TrimEnd()

                        ' The first occurrence wins, both within the pasted data and against
                        ' existing conditions.
                        If userconditionsarray.Keys.Contains(strcondition) Then
                            Continue While
                        Else
                            userconditionsarray.Add(strcondition, strstake + "~" + strmaxbet)
                        End If
                    End While
                    OpenClip.Close()
                Else
                    customdia.desc.Text = "Clipboard data does not seem to be copied from Microsoft Excel or Microsoft Works!"
                    customdia.ShowDialog()
                    Exit Sub
                End If
            Else
                customdia.desc.Text = "Clipboard is empty !"
                customdia.ShowDialog()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        loadconditionsbox(userconditionsarray)
        userconditionstotal.Text = userconditionsarray.Count
        refreshmasterselections()
    End Sub
    ''' <summary>
    ''' Remembers the selected tab in the slot for the current system view. Only views 1 to 8 have a
    ''' slot; any other value stores nothing.
    ''' </summary>
    Private Sub masterselections_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If othervariables.selectedsystemview = 1 Then
            othervariables.slasttab1 = SuperTabControl2.SelectedTabIndex
        End If
        If othervariables.selectedsystemview = 2 Then
            othervariables.slasttab2 = SuperTabControl2.SelectedTabIndex
        End If
        If othervariables.selectedsystemview = 3 Then
            othervariables.slasttab3 = SuperTabControl2.SelectedTabIndex
        End If
        If othervariables.selectedsystemview = 4 Then
            othervariables.slasttab4 = SuperTabControl2.SelectedTabIndex
        End If
        If othervariables.selectedsystemview = 5 Then
            othervariables.slasttab5 = SuperTabControl2.SelectedTabIndex
        End If
        If othervariables.selectedsystemview = 6 Then
            othervariables.slasttab6 = SuperTabControl2.SelectedTabIndex
        End If
        If othervariables.selectedsystemview = 7 Then
            othervariables.slasttab7 = SuperTabControl2.SelectedTabIndex
        End If
        If othervariables.selectedsystemview = 8 Then
            othervariables.slasttab8 = SuperTabControl2.SelectedTabIndex
        End If
    End Sub
    Private Sub ButtonX20_Click(sender As Object, e As EventArgs) Handles ButtonX20.Click
        jsontipstertext.Text = "None"
        jsonurltext.Text = "None"
        ' The labels are set to "None" before this call, so the save and refresh see them cleared.
        saveandrefreshtipster()
        loadup()
        loadtipsters()
    End Sub

    ''' <summary>
    ''' Opens the workbook path in workbox1 in a new Excel instance through late-bound COM and links
    ''' the sheet named in workbox2. isexcellinked is set to True only after the sheet lookup
    ''' succeeds. After an exception the flag keeps its previous value and the message is shown in a
    ''' dialog.
    ''' </summary>
    Private Sub ButtonX21_Click(sender As Object, e As EventArgs) Handles ButtonX21.Click
        Try
            ' Both the path and the sheet name must be filled; if either is empty the link is
            ' turned off.
            If workbox1.Text <> "" And workbox2.Text <> "" Then
                excelselections.oExcelApp = CreateObject("Excel.Application")
                ' Turns off Excel's prompts so the automated session is not blocked by dialogs.
                excelselections.oExcelApp.DisplayAlerts = False
                excelselections.oWorkbook = excelselections.oExcelApp.Workbooks.Open(workbox1.Text)
                excelselections.linkbook = excelselections.oWorkbook
                excelselections.linksheet = excelselections.linkbook.Worksheets(workbox2.Text)
                excelselections.isexcellinked = True
                saveexcelsettings()
                ToastNotification.Show(Me, "Excel Cell/Range Settings Updated.", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.MiddleCenter)
            Else
                customdia.desc.Text = "No Open Excel Workbooks Found"
                customdia.ShowDialog()
                excelselections.isexcellinked = False
            End If

        Catch ex As Exception
            customdia.desc.Text = "An error has occured. The exception text is - " + ex.Message
            customdia.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Makes this mode exclusive: turning it on turns off the other three modes and saves. Turning
    ''' it off saves only when all four modes are off. The firstload check stops saving while the
    ''' form is setting its initial values.
    ''' </summary>
    Private Sub agreymaster_ValueChanged_1(sender As Object, e As EventArgs) Handles agreymaster.ValueChanged
        If firstload Then Exit Sub
        If agreymaster.Value = True Then
            afavmaster.Value = False
            astringmaster.Value = False
            asteamermaster.Value = False
        End If
        If agreymaster.Value = True Then
            saveautomaster()
        End If
        If agreymaster.Value = False And afavmaster.Value = False And astringmaster.Value = False And asteamermaster.Value = False Then
            saveautomaster()
        End If
    End Sub
End Class
