' Fetches a list of settings templates as XML from a web service, copies eight known fields into a
' typed table and shows them, sorted by number, in a grid with a button column. Clicking a row's
' button, for registered users, fetches that single template, parses the XML held in its "xmldata"
' field and hands its "System" table to universal.importdata before closing the form. Both fetch
' functions follow the same steps: force TLS 1.2, GET the URL, read the body, let DataSet.ReadXml
' infer tables, and return the "Template" table. On a missing table or an error they show a toast,
' log errors via savelog and return an empty table. The column1 field is shared by loading,
' painting and click handling.
Imports System.IO
Imports System.Net
Imports System.Xml
Imports DevComponents.DotNetBar
Public Class templates
    ''' <summary>
    ''' One button column instance for the form's lifetime, so repeated loads can check whether it
    ''' is already in the grid; its Index identifies button cells in the paint and click handlers.
    ''' </summary>
    Dim column1 As New DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn
    ''' <summary>
    ''' The list is filled once when the form opens; ButtonX5 reruns the same load.
    ''' </summary>
    Private Sub presets_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadtemplates()
    End Sub
    ''' <summary>
    ''' Used by the click handler with a single-template URL; the caller reads row 0's "xmldata", so
    ''' an empty result leads to an exception there.
    ''' </summary>
    Public Function getsinglexmldata(ByVal url As String) As DataTable

        Dim dt As New DataTable

        Try
            ' This sets the process-wide protocol list, so it also applies to any later connection
            ' made through ServicePointManager.
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
            Dim productUrl = url

            'Send an HTTP request to the web service and produce an HTTPWEbResponse
            Dim req As WebRequest = Nothing
            Dim response As WebResponse = Nothing
            'Instantiate the HttpWebRequest instance
            req = WebRequest.Create(productUrl)
            ' Get the WEbResponse (from the server).
            response = req.GetResponse

            ' Load into a stream
            Dim xmlText As String = Nothing
            ' The body is fully read into a string and the response disposed before parsing, so
            ' the connection is released even if ReadXml later fails.
            Using response
                Using stream As New StreamReader(response.GetResponseStream)
                    xmlText = stream.ReadToEnd()
                End Using
            End Using

            'Convert the stream into a string (xmlData)
            Dim xmlData As New StringReader(xmlText)

            'Instantiate a new DataSet
            Dim ds As New DataSet

            'Read xmlData (from webresponse) to the DataSet
            ds.ReadXml(xmlData, XmlReadMode.Auto)

            'Set the grid up with the data contained within the response.
            If ds.Tables.Contains("Template") Then
                ' With XmlReadMode.Auto the table names come from the reply's element names;
                ' without a "Template" table dt stays the empty table created above.
                dt = ds.Tables("Template")
            Else
                ToastNotification.Show(mainscreen, "No Template found. Try again later.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
            End If

            ' Also true when the Else branch left dt empty, so that case shows the toast a second
            ' time.
            If dt.Rows.Count = 0 Then
                ToastNotification.Show(mainscreen, "No Template found. Try again later.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
            End If

            Return dt
        Catch exec As Exception

            ' Matching on message text separates errors whose message contains this phrase from
            ' all others; both paths log and then fall through to return dt as it stood.
            If exec.Message.Contains("The remote server returned an error: ") Then
                ToastNotification.Show(mainscreen, "It looks like there are no Settings Templates. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
                savelog("Settings Template Refresh Failed - " & exec.Message)
            Else
                ToastNotification.Show(mainscreen, "It looks like there is an error when retreiving the Settings Templates. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
                savelog("Settings Template Refresh Failed - Error -" & exec.Message)
            End If
        End Try

        ' Reached only after an exception, so callers get a non-null table, usually empty, instead
        ' of an error.
        Return dt

    End Function
    ''' <summary>
    ''' Copies into a table with a typed Integer "Number" column so the view sorts numerically: as
    ''' strings "10" would come before "2", as integers 2 comes first.
    ''' </summary>
    Public Sub loadtemplates()

        Dim dt As DataTable
        ' An empty table on failure means the loop copies nothing and the grid shows no rows.
        dt = getxmldata("https://www.settings-templates.example/LANTAVAN/templates/showall2.php")

        Dim Dt3 As New DataTable

        Dt3.Columns.Add("Number", GetType(Integer))
        Dt3.Columns.Add("Name", GetType(String))
        Dt3.Columns.Add("Description", GetType(String))
        Dt3.Columns.Add("Linked_Plan", GetType(String))
        Dt3.Columns.Add("Selection_Systems", GetType(String))
        Dt3.Columns.Add("Test_Stakes", GetType(String))
        Dt3.Columns.Add("Daily_Refresh", GetType(String))
        Dt3.Columns.Add("Bet_Timer", GetType(String))

        Dim row1, row2 As DataRow

        ' Each source row must carry all eight columns, and "Number" must convert with CInt;
        ' otherwise the exception is not caught in this method.
        For Each row1 In dt.Rows
            row2 = Dt3.NewRow()
            Dt3.Rows.Add(row2)
            row2("Number") = CInt(row1("Number"))
            row2("Name") = row1("Name")
            row2("Description") = row1("Description")
            row2("Linked_Plan") = row1("Linked_Plan")
            row2("Selection_Systems") = row1("Selection_Systems")
            row2("Test_Stakes") = row1("Test_Stakes")
            row2("Daily_Refresh") = row1("Daily_Refresh")
            row2("Bet_Timer") = row1("Bet_Timer")
        Next

        Dim dv As New DataView(Dt3)
        ' The grid binds to this view, so row indexes in the click handler follow Number order.
        dv.Sort = "Number ASC"

        displaytemplates.DataSource = dv

        ' Contains checks this exact instance, so a refresh does not add a second button column.
        If displaytemplates.Columns.Contains(column1) Then
        Else
            displaytemplates.Columns.Add(column1)
        End If

        column1.UseColumnTextForButtonValue = False

        column1.Style = eDotNetBarStyle.Office2003

        ' Display index 0 puts the buttons first even though the column is added after the bound
        ' columns.
        column1.DisplayIndex = 0

        column1.Width = 92
        column1.FlatStyle = FlatStyle.Standard
        column1.DefaultCellStyle.ForeColor = Color.Navy

        Dim totalwidth As Integer = displaytemplates.Width
        Dim number_width As Integer = 40
        Dim name_width As Integer = 80
        ' Description takes what is left after the fixed widths and a 30 margin; for a 1000-wide
        ' grid that is 1000 - 792 = 208. The 80 and 92 match the name and button column widths.
        Dim description_width As Integer = totalwidth - number_width - 80 - 100 - 150 - 85 - 95 - 120 - 92 - 30
        Dim linkedplan_width As Integer = 100
        Dim selectionsystems_width As Integer = 150
        Dim teststakes_width As Integer = 85
        Dim dailyrefresh_width As Integer = 95
        Dim bettimer_width As Integer = 120

        ' If a bound column is absent, Columns(name) returns Nothing and the
        ' NullReferenceException is swallowed here, skipping the rest of this block.
        Try
            displaytemplates.Columns("Number").Width = number_width
            displaytemplates.Columns("Number").HeaderText = "ID"
            displaytemplates.Columns("Name").Width = name_width
            displaytemplates.Columns("Name").HeaderText = "Name"
            displaytemplates.Columns("Description").Width = description_width
            displaytemplates.Columns("Description").HeaderText = "Description"
            displaytemplates.Columns("Linked_Plan").Width = linkedplan_width
            displaytemplates.Columns("Linked_Plan").HeaderText = "Linked Plan"
            displaytemplates.Columns("Selection_Systems").Width = selectionsystems_width
            displaytemplates.Columns("Selection_Systems").HeaderText = "Selection Systems"
            displaytemplates.Columns("Test_Stakes").Width = teststakes_width
            displaytemplates.Columns("Test_Stakes").HeaderText = "Test Stakes"
            displaytemplates.Columns("Daily_Refresh").Width = dailyrefresh_width
            displaytemplates.Columns("Daily_Refresh").HeaderText = "Daily Refresh"
            displaytemplates.Columns("Bet_Timer").Width = bettimer_width
            displaytemplates.Columns("Bet_Timer").HeaderText = "Bet Timer"

            displaytemplates.BackgroundColor = Color.White

            Try
                ' Clears the current cell so no row shows as selected after loading.
                displaytemplates.CurrentCell = Nothing
            Catch
            End Try
        Catch

        End Try

        displaytemplates.DefaultCellStyle.WrapMode = DataGridViewTriState.True

        ' Turning off header sorting keeps the rows in the Number order set by the view.
        For Each column As DataGridViewColumn In displaytemplates.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

    End Sub
    ''' <summary>
    ''' This returns the data in the URL as a DataTable.
    ''' </summary>
    ''' <param name="url">
    ''' The Web address to the location of a file containing xml data.
    ''' </param>
    ''' <returns>
    ''' A DataTable
    ''' </returns>
    ''' <remarks>For this to work, the xml data must contain Template nodes</remarks>
    Public Function getxmldata(ByVal url As String) As DataTable

        Dim dt As New DataTable


        Try
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
            Dim productUrl = url

            'Send an HTTP request to the web service and produce an HTTPWEbResponse
            Dim req As WebRequest = Nothing
            Dim response As WebResponse = Nothing
            'Instantiate the HttpWebRequest instance
            req = WebRequest.Create(productUrl)
            ' Get the WEbResponse (from the server).
            response = req.GetResponse

            ' Load into a stream
            Dim xmlText As String = Nothing
            Using response
                Using stream As New StreamReader(response.GetResponseStream)
                    xmlText = stream.ReadToEnd()
                End Using
            End Using

            'Convert the stream into a string (xmlData)
            Dim xmlData As New StringReader(xmlText)

            'Instantiate a new DataSet
            Dim ds As New DataSet

            'Read xmlData (from webresponse) to the DataSet
            ds.ReadXml(xmlData, XmlReadMode.Auto)

            'Set the grid up with the data contained within the response.
            If ds.Tables.Contains("Template") Then
                dt = ds.Tables("Template")
            Else
                ToastNotification.Show(mainscreen, "No Presets found. Try again later.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
            End If

            If dt.Rows.Count = 0 Then
                ToastNotification.Show(mainscreen, "No Presets found. Try again later.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
            End If

            Return dt
        Catch exec As Exception

            If exec.Message.Contains("The remote server returned an error: ") Then
                ToastNotification.Show(mainscreen, "It looks like there are no Settings Templates. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
                savelog("Settings Template Refresh Failed - " & exec.Message)
            Else
                ToastNotification.Show(mainscreen, "It looks like there is an error when retreiving the presets. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
                savelog("Settings Template Refresh Failed - Error -" & exec.Message)
            End If
        End Try

        Return dt

    End Function

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        loadtemplates()
    End Sub

    ''' <summary>
    ''' Because UseColumnTextForButtonValue is False, each button cell needs its own Value; setting
    ''' it on every paint also covers rows added by a reload.
    ''' </summary>
    Private Sub displaypresets_Paint(sender As Object, e As PaintEventArgs) Handles displaytemplates.Paint
        Try
            For Each vRow As DataGridViewRow In displaytemplates.Rows
                vRow.Cells(column1.Index).Value = "Load Template"
            Next
        Catch
        End Try
    End Sub

    Private Sub displaypresets_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles displaytemplates.CellContentClick

        ' RowIndex above -1 excludes the header row, whose clicks report -1.
        If e.ColumnIndex = column1.Index And e.RowIndex > -1 Then
            ' Unregistered users get a message and nothing is fetched.
            If isregistered = False Then
                Using New Centered_MessageBox(Me)
                    MessageBox.Show("This section is only available to Registered Users of The Bet Machine")
                End Using
                Exit Sub
            End If

            Dim rw As Integer = e.RowIndex
            Try
                ' The Number cell holds the template's own number, which the single-template URL
                ' takes as its query value.
                Dim templatenumber As String = displaytemplates.Rows(e.RowIndex).Cells("Number").Value.ToString
                Dim url As String = "https://www.settings-templates.example/LANTAVAN/templates/showone.php?number=" & templatenumber
                Dim dt As DataTable = getsinglexmldata(url)
                ' The "xmldata" field is itself an XML document in a string, parsed into a second
                ' DataSet below; an empty result table makes Rows(0) throw, which lands in the
                ' Catch.
                Dim rawxml As String = dt.Rows(0).Item("xmldata")

                Dim ds As New DataSet
                ds.ReadXml(New StringReader(rawxml))
                Dim settingsdatatable As New DataTable

                settingsdatatable.Columns.Clear()
                settingsdatatable.Rows.Clear()

                ' The inner document's "System" table is what gets imported; ds.Tables returns
                ' Nothing if that table is absent.
                universal.importdata(ds.Tables("System"), selectedsystemview, 0)

                ' The toast is attached to universal because this form closes on the next line.
                ToastNotification.Show(universal, "Settings added !", Nothing, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
                Me.Close()

            Catch ex As Exception

                ' Any failure on this path, network, parsing or import, ends in this single
                ' message and leaves the form open.
                Using New Centered_MessageBox(Me)
                    MessageBox.Show("Error Retreiving Settings Details !")
                End Using
                Exit Sub
            Finally

            End Try
        End If
    End Sub

End Class
