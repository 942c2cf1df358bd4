''' <summary>
''' Provides shared helpers that work on module-level state defined elsewhere, such as
''' sessionstarttime, userid, liveuserid, serialid, email, bettingdaystart and profilesettings1,
''' rather than on arguments, so each result depends on that state being set before the call.
''' getuserid builds a machine identifier through VolumeSerialNumber, which wraps the kernel32
''' declaration. The three merlin functions share one request-and-parse sequence against different
''' endpoints. The remaining routines each stand alone: a session timer, a seconds-to-hour clock,
''' the betting-day start rule, a text snapshot of every system's selections, and CSV field quoting.
''' </summary>
Module globalfunctions

    ''' <summary>
    ''' Binds GetVolumeInformationA under another name; the call returns nonzero on success, which
    ''' VolumeSerialNumber tests.
    ''' </summary>
    Private Declare Function GetVolumeSerialNumber Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer

    ''' <summary>
    ''' Elapsed time from sessionstarttime to the moment of the call; the TimeSpan is negative if
    ''' sessionstarttime lies in the future.
    ''' </summary>
    Function calculatesessionlength() As TimeSpan
        Dim datetimeobjective As Date = Date.Now
        Dim tspan As TimeSpan = datetimeobjective - sessionstarttime

        Dim tspanstring() As String = Split(tspan.ToString, ".")

        Return tspan

    End Function

    Function getuserid() As String
        Dim userid As String = ""
        Try

            ' Wraps the formatted serial in a leading 1 and a trailing 8, so a serial formatted as
            ' 1A2B-3C4D gives 11A2B-3C4D8, and a failed volume query gives 10000-00008.
            userid = "1" & VolumeSerialNumber("C:\") & "8"
        Catch ex As Exception
            ' An exception from the native call falls back to a fixed identifier, so a value is
            ' always returned.
            userid = "1000000008"
        End Try


        Return userid


    End Function

    ''' <summary>
    ''' Hex gives up to eight digits, and the first and last four are joined by a dash, so
    ''' &amp;H1A2B3C4D gives 1A2B-3C4D; with fewer than eight digits the halves overlap, so
    ''' &amp;H1234 gives 1234-1234.
    ''' </summary>
    Function VolumeSerialNumber(ByVal RootPath As String) As String
        Dim Serial As Integer
        Dim NotUsed As Integer
        Dim VolFlags As Integer
        Dim VolName As String = vbNullString
        Dim FileSysName As String = vbNullString
        Dim RetVal As Integer

        ' Buffer sizes of zero ask for no volume or file system name; Serial, NotUsed and VolFlags
        ' are filled by reference.
        RetVal = GetVolumeSerialNumber(RootPath, VolName, 0, Serial, NotUsed, VolFlags, FileSysName, 0)
        ' A zero return means the call failed, and the result is then 0000-0000 rather than an
        ' exception.
        If RetVal Then VolumeSerialNumber = Left(Hex(Serial), 4) & "-" & Right(Hex(Serial), 4) Else VolumeSerialNumber = "0000-0000"
    End Function
    Function prime2(ByVal id As String) As Boolean

        ' True only when liveuserid equals userid and serialid is exactly ten characters long.
        If liveuserid = userid And serialid.Length = 10 Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Sends id, serialid and email to check.php and reports whether the XML reply holds an element
    ''' whose text is OK; merlin2 and merlin3 repeat these steps against other endpoints, so a
    ''' change to reply handling usually belongs in all three.
    ''' </summary>
    Function merlin(ByVal id As String) As Boolean
        ' An empty serialid returns True with no network request.
        If serialid = "" Then
            Return True
        End If
        Try
            ' ServicePointManager is process-wide, so this setting applies to every later request
            ' in the program, not only this one.
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            Dim strUrl As String
            strUrl = "https://www.licensing.example/unlock/check.php?userid=" & id & "&serialid=" & serialid & "&email=" & email
            Dim request As Net.WebRequest
            Dim response As Net.WebResponse = Nothing
            Dim reader As IO.StreamReader
            Dim address As String
            Dim output As String = ""

            address = strUrl
            request = Net.WebRequest.Create(address)
            ' The timeout is in milliseconds, so a server silent for five seconds raises an
            ' exception and lands in the Catch.
            request.Timeout = 5000
            response = request.GetResponse()
            reader = New IO.StreamReader(response.GetResponseStream())

            output = reader.ReadToEnd()

            reader.Close()

            ' Parse throws on a reply that is not well-formed XML, which also goes to the Catch.
            Dim mydata As System.Xml.Linq.XElement = System.Xml.Linq.XElement.Parse(output)

            ' Descendants skips the root; Value joins the text of an element and all its children,
            ' so <r><a><s>OK</s></a></r> matches at both a and s.
            For Each nd As System.Xml.Linq.XElement In mydata.Descendants()
                If nd.Value = "OK" Then
                    Return True
                End If
            Next



            ' Reached only when no descendant holds exactly OK; this is the single path that
            ' returns False.
            Return False


        Catch ex As Exception


            ' The two named connection failures and every other exception all return True, so a
            ' failed request reads the same as an OK reply.
            If ex.Message = "Unable to connect to the remote server" Then
                Return True
            ElseIf ex.Message.Contains("The remote name could not be resolved:") Then
                Return True
            End If

            Return True
        End Try

    End Function
    ''' <summary>
    ''' Same sequence and outcomes as merlin, against check2.php.
    ''' </summary>
    Function merlin2(ByVal id As String) As Boolean
        If serialid = "" Then
            Return True
        End If
        Try
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            Dim strUrl As String
            strUrl = "https://www.licensing.example/unlock/check2.php?userid=" & id & "&serialid=" & serialid & "&email=" & email
            Dim request As Net.WebRequest
            Dim response As Net.WebResponse = Nothing
            Dim reader As IO.StreamReader
            Dim address As String
            Dim output As String = ""

            address = strUrl
            request = Net.WebRequest.Create(address)
            request.Timeout = 5000
            response = request.GetResponse()
            reader = New IO.StreamReader(response.GetResponseStream())

            output = reader.ReadToEnd()

            reader.Close()

            Dim mydata As System.Xml.Linq.XElement = System.Xml.Linq.XElement.Parse(output)

            For Each nd As System.Xml.Linq.XElement In mydata.Descendants()
                If nd.Value = "OK" Then
                    Return True
                End If
            Next



            Return False


        Catch ex As Exception


            If ex.Message = "Unable to connect to the remote server" Then
                Return True
            ElseIf ex.Message.Contains("The remote name could not be resolved:") Then
                Return True
            End If

            Return True
        End Try


    End Function
    Function merlin3(ByVal id As String) As Boolean
        'check3.php
        If serialid = "" Then
            Return True
        End If
        Try
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            Dim strUrl As String
            strUrl = "https://www.licensing.example/unlock/check3.php?userid=" & id & "&serialid=" & serialid & "&email=" & email
            Dim request As Net.WebRequest
            Dim response As Net.WebResponse = Nothing
            Dim reader As IO.StreamReader
            Dim address As String
            Dim output As String = ""

            address = strUrl
            request = Net.WebRequest.Create(address)
            request.Timeout = 5000
            response = request.GetResponse()
            reader = New IO.StreamReader(response.GetResponseStream())

            output = reader.ReadToEnd()

            reader.Close()

            Dim mydata As System.Xml.Linq.XElement = System.Xml.Linq.XElement.Parse(output)

            For Each nd As System.Xml.Linq.XElement In mydata.Descendants()
                If nd.Value = "OK" Then
                    Return True
                End If
            Next



            Return False


        Catch ex As Exception


            If ex.Message = "Unable to connect to the remote server" Then
                Return True
            ElseIf ex.Message.Contains("The remote name could not be resolved:") Then
                Return True
            End If

            Return True
        End Try

    End Function
    ''' <summary>
    ''' With no As clause the result is an Object holding an Integer; at 14:45:30 the elapsed part
    ''' is 45*60+30 = 2730 seconds, so 870 is returned, and exactly on the hour it returns 3600,
    ''' never 0.
    ''' </summary>
    Private Function GetSecondsToNextHour()


        Dim nowtime As Date = Date.Now
        Dim mins As Integer = nowtime.Minute
        Dim secs As Integer = nowtime.Second

        Dim total As Integer = (mins * 60) + secs

        Return (3600 - total)

    End Function

    Sub setbettingdaystart()

        ' Shifts local time by profilesettings1.grussgmt hours to judge the day in that offset.
        Dim gmtadjusteddate As Date = Date.Now.AddHours(profilesettings1.grussgmt)

        ' Example: grussgmt 1, local Monday 23:30 gives shifted Tuesday 00:30; if bettingdaystart
        ' is on Monday and earlier, the new start is Tuesday 00:00 shifted back one hour, Monday
        ' 23:00 local.
        If gmtadjusteddate.DayOfWeek <> bettingdaystart.DayOfWeek And gmtadjusteddate > bettingdaystart Then

            bettingdaystart = gmtadjusteddate.Date.AddHours(-profilesettings1.grussgmt).AddMinutes(Date.Now.Date.Minute)

        Else
            ' Any other case, including a shifted time on the same weekday as the stored start,
            ' resets the start to local midnight today.
            bettingdaystart = Date.Now.Date
        End If

    End Sub

    ''' <summary>
    ''' Builds one text line per selection across all eight systems, drawn from five sources per
    ''' system.
    ''' </summary>
    Function getselectionssnapshot() As String

        Try

            Dim myselectionsdatatable As New DataTable
            myselectionsdatatable.Columns.Add("Selection", GetType(String))
            myselectionsdatatable.Columns.Add("Type", GetType(String))
            myselectionsdatatable.Columns.Add("System", GetType(String))


            Dim currentselections As New ArrayList

            Dim currentconditions As New Dictionary(Of String, String)
            Dim currentautoselections As New ArrayList
            Dim currentexcelselections As New ArrayList
            Dim currentjsonselections As New ArrayList

            Dim i As Integer = 0

            ' Systems run 1 to 8, and within each the rows follow the fixed order user input,
            ' conditions, automated, Excel, JSON, which is the order of the snapshot lines.
            For s = 1 To 8 'Loop for each profile or system

                If s = 1 Then : currentselections = userinput.userselections1 : currentconditions = userinputandconditions.userconditions1 : currentautoselections = autoselect.autoselections1 : currentexcelselections = excelselections.excelselections1 : currentjsonselections = jsonselections.jsonselections1
                ElseIf s = 2 Then : currentselections = userinput.userselections2 : currentconditions = userinputandconditions.userconditions2 : currentautoselections = autoselect.autoselections2 : currentexcelselections = excelselections.excelselections2 : currentjsonselections = jsonselections.jsonselections2
                ElseIf s = 3 Then : currentselections = userinput.userselections3 : currentconditions = userinputandconditions.userconditions3 : currentautoselections = autoselect.autoselections3 : currentexcelselections = excelselections.excelselections3 : currentjsonselections = jsonselections.jsonselections3
                ElseIf s = 4 Then : currentselections = userinput.userselections4 : currentconditions = userinputandconditions.userconditions4 : currentautoselections = autoselect.autoselections4 : currentexcelselections = excelselections.excelselections4 : currentjsonselections = jsonselections.jsonselections4
                ElseIf s = 5 Then : currentselections = userinput.userselections5 : currentconditions = userinputandconditions.userconditions5 : currentautoselections = autoselect.autoselections5 : currentexcelselections = excelselections.excelselections5 : currentjsonselections = jsonselections.jsonselections5
                ElseIf s = 6 Then : currentselections = userinput.userselections6 : currentconditions = userinputandconditions.userconditions6 : currentautoselections = autoselect.autoselections6 : currentexcelselections = excelselections.excelselections6 : currentjsonselections = jsonselections.jsonselections6
                ElseIf s = 7 Then : currentselections = userinput.userselections7 : currentconditions = userinputandconditions.userconditions7 : currentautoselections = autoselect.autoselections7 : currentexcelselections = excelselections.excelselections7 : currentjsonselections = jsonselections.jsonselections7
                ElseIf s = 8 Then : currentselections = userinput.userselections8 : currentconditions = userinputandconditions.userconditions8 : currentautoselections = autoselect.autoselections8 : currentexcelselections = excelselections.excelselections8 : currentjsonselections = jsonselections.jsonselections8
                End If

                For i = 0 To currentselections.Count - 1 'loop for each user input selection within current system
                    Dim rowuserinput As DataRow = myselectionsdatatable.NewRow
                    ' Items of a DataRow can be set after it is added to the table, so filling
                    ' cells afterward gives the same row.
                    myselectionsdatatable.Rows.Add(rowuserinput)
                    rowuserinput.Item("Selection") = currentselections(i)
                    rowuserinput.Item("Type") = "User Input"
                    rowuserinput.Item("System") = "System" & s
                Next

                ' Only the dictionary keys become rows; the condition values are left out of the
                ' snapshot.
                For i = 0 To currentconditions.Keys.Count - 1 'loop for each user input with conditions selection within current system
                    Dim rowuserandconditions As DataRow = myselectionsdatatable.NewRow
                    myselectionsdatatable.Rows.Add(rowuserandconditions)

                    rowuserandconditions.Item("Selection") = currentconditions.Keys(i).ToString
                    rowuserandconditions.Item("Type") = "User Input & Conditions"
                    rowuserandconditions.Item("System") = "System" & s
                Next

                For i = 0 To currentautoselections.Count - 1 'loop for each auto selection within current system
                    Dim rowauto As DataRow = myselectionsdatatable.NewRow
                    myselectionsdatatable.Rows.Add(rowauto)
                    rowauto.Item("Selection") = currentautoselections(i)
                    rowauto.Item("Type") = "Automated"
                    rowauto.Item("System") = "System" & s
                Next

                For i = 0 To currentexcelselections.Count - 1 'loop for each excelselection within current system
                    Dim rowexcel As DataRow = myselectionsdatatable.NewRow
                    myselectionsdatatable.Rows.Add(rowexcel)
                    rowexcel.Item("Selection") = currentexcelselections(i)
                    rowexcel.Item("Type") = "Excel Linked"
                    rowexcel.Item("System") = "System" & s
                Next

                For i = 0 To currentjsonselections.Count - 1 'loop for each json or xml selection within current system
                    Dim rowjson As DataRow = myselectionsdatatable.NewRow
                    myselectionsdatatable.Rows.Add(rowjson)
                    rowjson.Item("Selection") = currentjsonselections(i)
                    rowjson.Item("Type") = "JSON or XML"
                    rowjson.Item("System") = "System" & s
                Next


            Next
            Dim selectionstext As String = Environment.NewLine & vbTab
            ' Each row becomes Selection ; Type ; System, and rows are separated by a line break
            ' and a tab, so one user input Horse A in system 2 gives the line Horse A ; User Input
            ' ; System2.
            Dim selectionssnapshot As String = String.Join(selectionstext, myselectionsdatatable.Rows.OfType(Of DataRow)().[Select](Function(x) [String].Join(" ; ", x.ItemArray)))


            ' The joined text is empty only when no system has any selection.
            If selectionssnapshot = "" Then

                selectionssnapshot = "------Selections Snapshot------ No Selections !"

            Else

                selectionssnapshot = "------Selections Snapshot------" & Environment.NewLine & vbTab & selectionssnapshot

            End If

            Return selectionssnapshot


        Catch ex As Exception

            ' Any exception, such as one of the collections being Nothing, returns this error
            ' header instead of a partial list.
            Dim selectionssnapshot As String = "------Selections Snapshot------ Error !"
            Return selectionssnapshot

        End Try


    End Function

    ''' <summary>
    ''' A field of a CSV export: quoted, with its quotes doubled, when it holds the separator, a quote
    ''' or a line break, so that each line keeps one field per column.
    ''' </summary>
    Public Function csvfield(ByVal text As String, ByVal separator As String) As String
        ' With separator "," the text a,b becomes "a,b" and say "hi" becomes "say ""hi"""; text
        ' needing neither is returned unchanged.
        If text.Contains(separator) OrElse text.Contains("""") OrElse text.Contains(vbCr) OrElse text.Contains(vbLf) Then
            Return """" & text.Replace("""", """""") & """"
        End If
        Return text
    End Function

End Module
