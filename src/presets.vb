''' <summary>
''' Shows a filtered grid of presets downloaded as XML and, on a button click, applies one preset to
''' the hunter form or imports its system settings. loadpresets fetches the list with getxmldata,
''' copies it into a typed table and binds a filtered, sorted view with two button columns whose
''' captions the Paint handler refills. A "Load Preset" click fetches one preset with
''' getsinglexmldata, parses its embedded "Hunter" XML, and runs savetovariables then updatedisplay,
''' which pass the values through the public f/c/o/s/t/v/ss1v fields. The second button parses the
''' "System" table and passes it to universal.importdata for the system picked in a dialog. The
''' firstload flag keeps the drop-downs from reloading the grid before Load has finished.
''' </summary>
Public Class presets
    ''' <summary>
    ''' The two button columns are created once per form instance and reused, so loadpresets can
    ''' check whether they are already in the grid before adding them again.
    ''' </summary>
    Dim column1 As New DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn
    Dim column2 As New DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn
    ''' <summary>
    ''' The public fields hold one preset between savetovariables and updatedisplay. Each numbered
    ''' group of ten lines up with the hunter controls of the same letter and number, for example
    ''' c3v goes to hunter.c3. Only f1v starts out True.
    ''' </summary>
    Public f1v As Boolean = True
    Public f2v As Boolean = False
    Public f3v As Boolean = False
    Public f4v As Boolean = False
    Public f5v As Boolean = False
    Public f6v As Boolean = False
    Public f7v As Boolean = False
    Public f8v As Boolean = False
    Public f9v As Boolean = False
    Public f10v As Boolean = False
    ''' <summary>
    ''' The c fields default to the same item string, so any c control that the preset does not name
    ''' is set to that item.
    ''' </summary>
    Public c1v As String = "Racing Post Rating"
    Public c2v As String = "Racing Post Rating"
    Public c3v As String = "Racing Post Rating"
    Public c4v As String = "Racing Post Rating"
    Public c5v As String = "Racing Post Rating"
    Public c6v As String = "Racing Post Rating"
    Public c7v As String = "Racing Post Rating"
    Public c8v As String = "Racing Post Rating"
    Public c9v As String = "Racing Post Rating"
    Public c10v As String = "Racing Post Rating"
    ''' <summary>
    ''' The o fields default to "&gt;" and the s fields to "LIKE". Both go into SelectedItem of the
    ''' matching hunter controls.
    ''' </summary>
    Public o1v As String = ">"
    Public o2v As String = ">"
    Public o3v As String = ">"
    Public o4v As String = ">"
    Public o5v As String = ">"
    Public o6v As String = ">"
    Public o7v As String = ">"
    Public o8v As String = ">"
    Public o9v As String = ">"
    Public o10v As String = ">"
    Public s1v As String = "LIKE"
    Public s2v As String = "LIKE"
    Public s3v As String = "LIKE"
    Public s4v As String = "LIKE"
    Public s5v As String = "LIKE"
    Public s6v As String = "LIKE"
    Public s7v As String = "LIKE"
    Public s8v As String = "LIKE"
    Public s9v As String = "LIKE"
    Public s10v As String = "LIKE"
    ''' <summary>
    ''' The t fields hold the text "TRUE" rather than a Boolean, because they are also assigned to
    ''' SelectedItem and not to a checkbox.
    ''' </summary>
    Public t1v As String = "TRUE"
    Public t2v As String = "TRUE"
    Public t3v As String = "TRUE"
    Public t4v As String = "TRUE"
    Public t5v As String = "TRUE"
    Public t6v As String = "TRUE"
    Public t7v As String = "TRUE"
    Public t8v As String = "TRUE"
    Public t9v As String = "TRUE"
    Public t10v As String = "TRUE"
    ''' <summary>
    ''' The v fields feed the Text of the hunter v boxes, and an empty string clears a box.
    ''' </summary>
    Public v1v As String = ""
    Public v2v As String = ""
    Public v3v As String = ""
    Public v4v As String = ""
    Public v5v As String = ""
    Public v6v As String = ""
    Public v7v As String = ""
    Public v8v As String = ""
    Public v9v As String = ""
    Public v10v As String = ""
    ''' <summary>
    ''' ss1v holds a comma-separated notes string. updatedisplay shows it as it is in hunter.notes
    ''' and also parses its #-tokens into the odds and favourite controls.
    ''' </summary>
    Public ss1v As String = ""
    ''' <summary>
    ''' Runs once when the form opens. It sets both drop-downs, lowers firstload, and only then
    ''' loads the grid, so the list is fetched a single time.
    ''' </summary>
    Private Sub presets_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The discarded checkbox, which switches loadpresets to the other list endpoint, is shown
        ' only to users for whom mastermodule.elevated returns True.
        If mastermodule.elevated(appvariables.email, appvariables.userid) = True Then
            discarded.Visible = True
        End If
        ' Setting SelectedIndex raises SelectedIndexChanged, but firstload is still True, so the
        ' handlers return without reloading.
        trialdrop.SelectedIndex = 0
        marketdrop.SelectedIndex = 0
        ' From here on, a change to either drop-down reloads the grid.
        firstload = False
        loadpresets()
        displaypresets.BackgroundColor = Color.White
    End Sub
    ''' <summary>
    ''' Copies values from the table's rows into the matching fields, by column name. Every row is
    ''' applied in turn, so when there are several rows the last row's values win. A column that is
    ''' absent leaves its field as it was, whether that is the declared default or a value from an
    ''' earlier preset.
    ''' </summary>
    Public Sub savetovariables(dt As DataTable)
        Dim c As Integer = 0
        For c = 0 To dt.Rows.Count - 1
            ' The cell value is an Object and is implicitly converted to the field's type. For
            ' example, a "true" string in column f1 becomes the Boolean True.
            If dt.Columns.Contains("f1") = True Then f1v = dt.Rows(c)(dt.Columns("f1").Ordinal)
            If dt.Columns.Contains("f2") = True Then f2v = dt.Rows(c)(dt.Columns("f2").Ordinal)
            If dt.Columns.Contains("f3") = True Then f3v = dt.Rows(c)(dt.Columns("f3").Ordinal)
            If dt.Columns.Contains("f4") = True Then f4v = dt.Rows(c)(dt.Columns("f4").Ordinal)
            If dt.Columns.Contains("f5") = True Then f5v = dt.Rows(c)(dt.Columns("f5").Ordinal)
            If dt.Columns.Contains("f6") = True Then f6v = dt.Rows(c)(dt.Columns("f6").Ordinal)
            If dt.Columns.Contains("f7") = True Then f7v = dt.Rows(c)(dt.Columns("f7").Ordinal)
            If dt.Columns.Contains("f8") = True Then f8v = dt.Rows(c)(dt.Columns("f8").Ordinal)
            If dt.Columns.Contains("f9") = True Then f9v = dt.Rows(c)(dt.Columns("f9").Ordinal)
            If dt.Columns.Contains("f10") = True Then f10v = dt.Rows(c)(dt.Columns("f10").Ordinal)
            If dt.Columns.Contains("c1") = True Then c1v = dt.Rows(c)(dt.Columns("c1").Ordinal)
            If dt.Columns.Contains("c2") = True Then c2v = dt.Rows(c)(dt.Columns("c2").Ordinal)
            If dt.Columns.Contains("c3") = True Then c3v = dt.Rows(c)(dt.Columns("c3").Ordinal)
            If dt.Columns.Contains("c4") = True Then c4v = dt.Rows(c)(dt.Columns("c4").Ordinal)
            If dt.Columns.Contains("c5") = True Then c5v = dt.Rows(c)(dt.Columns("c5").Ordinal)
            If dt.Columns.Contains("c6") = True Then c6v = dt.Rows(c)(dt.Columns("c6").Ordinal)
            If dt.Columns.Contains("c7") = True Then c7v = dt.Rows(c)(dt.Columns("c7").Ordinal)
            If dt.Columns.Contains("c8") = True Then c8v = dt.Rows(c)(dt.Columns("c8").Ordinal)
            If dt.Columns.Contains("c9") = True Then c9v = dt.Rows(c)(dt.Columns("c9").Ordinal)
            If dt.Columns.Contains("c10") = True Then c10v = dt.Rows(c)(dt.Columns("c10").Ordinal)
            If dt.Columns.Contains("o1") = True Then o1v = dt.Rows(c)(dt.Columns("o1").Ordinal)
            If dt.Columns.Contains("o2") = True Then o2v = dt.Rows(c)(dt.Columns("o2").Ordinal)
            If dt.Columns.Contains("o3") = True Then o3v = dt.Rows(c)(dt.Columns("o3").Ordinal)
            If dt.Columns.Contains("o4") = True Then o4v = dt.Rows(c)(dt.Columns("o4").Ordinal)
            If dt.Columns.Contains("o5") = True Then o5v = dt.Rows(c)(dt.Columns("o5").Ordinal)
            If dt.Columns.Contains("o6") = True Then o6v = dt.Rows(c)(dt.Columns("o6").Ordinal)
            If dt.Columns.Contains("o7") = True Then o7v = dt.Rows(c)(dt.Columns("o7").Ordinal)
            If dt.Columns.Contains("o8") = True Then o8v = dt.Rows(c)(dt.Columns("o8").Ordinal)
            If dt.Columns.Contains("o9") = True Then o9v = dt.Rows(c)(dt.Columns("o9").Ordinal)
            If dt.Columns.Contains("o10") = True Then o10v = dt.Rows(c)(dt.Columns("o10").Ordinal)
            If dt.Columns.Contains("s1") = True Then s1v = dt.Rows(c)(dt.Columns("s1").Ordinal)
            If dt.Columns.Contains("s2") = True Then s2v = dt.Rows(c)(dt.Columns("s2").Ordinal)
            If dt.Columns.Contains("s3") = True Then s3v = dt.Rows(c)(dt.Columns("s3").Ordinal)
            If dt.Columns.Contains("s4") = True Then s4v = dt.Rows(c)(dt.Columns("s4").Ordinal)
            If dt.Columns.Contains("s5") = True Then s5v = dt.Rows(c)(dt.Columns("s5").Ordinal)
            If dt.Columns.Contains("s6") = True Then s6v = dt.Rows(c)(dt.Columns("s6").Ordinal)
            If dt.Columns.Contains("s7") = True Then s7v = dt.Rows(c)(dt.Columns("s7").Ordinal)
            If dt.Columns.Contains("s8") = True Then s8v = dt.Rows(c)(dt.Columns("s8").Ordinal)
            If dt.Columns.Contains("s9") = True Then s9v = dt.Rows(c)(dt.Columns("s9").Ordinal)
            If dt.Columns.Contains("s10") = True Then s10v = dt.Rows(c)(dt.Columns("s10").Ordinal)
            If dt.Columns.Contains("t1") = True Then t1v = dt.Rows(c)(dt.Columns("t1").Ordinal)
            If dt.Columns.Contains("t2") = True Then t2v = dt.Rows(c)(dt.Columns("t2").Ordinal)
            If dt.Columns.Contains("t3") = True Then t3v = dt.Rows(c)(dt.Columns("t3").Ordinal)
            If dt.Columns.Contains("t4") = True Then t4v = dt.Rows(c)(dt.Columns("t4").Ordinal)
            If dt.Columns.Contains("t5") = True Then t5v = dt.Rows(c)(dt.Columns("t5").Ordinal)
            If dt.Columns.Contains("t6") = True Then t6v = dt.Rows(c)(dt.Columns("t6").Ordinal)
            If dt.Columns.Contains("t7") = True Then t7v = dt.Rows(c)(dt.Columns("t7").Ordinal)
            If dt.Columns.Contains("t8") = True Then t8v = dt.Rows(c)(dt.Columns("t8").Ordinal)
            If dt.Columns.Contains("t9") = True Then t9v = dt.Rows(c)(dt.Columns("t9").Ordinal)
            If dt.Columns.Contains("t10") = True Then t10v = dt.Rows(c)(dt.Columns("t10").Ordinal)
            If dt.Columns.Contains("v1") = True Then v1v = dt.Rows(c)(dt.Columns("v1").Ordinal)
            If dt.Columns.Contains("v2") = True Then v2v = dt.Rows(c)(dt.Columns("v2").Ordinal)
            If dt.Columns.Contains("v3") = True Then v3v = dt.Rows(c)(dt.Columns("v3").Ordinal)
            If dt.Columns.Contains("v4") = True Then v4v = dt.Rows(c)(dt.Columns("v4").Ordinal)
            If dt.Columns.Contains("v5") = True Then v5v = dt.Rows(c)(dt.Columns("v5").Ordinal)
            If dt.Columns.Contains("v6") = True Then v6v = dt.Rows(c)(dt.Columns("v6").Ordinal)
            If dt.Columns.Contains("v7") = True Then v7v = dt.Rows(c)(dt.Columns("v7").Ordinal)
            If dt.Columns.Contains("v8") = True Then v8v = dt.Rows(c)(dt.Columns("v8").Ordinal)
            If dt.Columns.Contains("v9") = True Then v9v = dt.Rows(c)(dt.Columns("v9").Ordinal)
            If dt.Columns.Contains("v10") = True Then v10v = dt.Rows(c)(dt.Columns("v10").Ordinal)
            ' ss1 is the only column outside the ten-per-letter pattern. It carries the notes
            ' string that updatedisplay parses.
            If dt.Columns.Contains("ss1") = True Then ss1v = dt.Rows(c)(dt.Columns("ss1").Ordinal)
        Next
    End Sub
    ''' <summary>
    ''' Pushes the stored fields into the hunter form's controls, then parses ss1v for extra
    ''' settings. It must run after savetovariables, because it reads only the fields.
    ''' </summary>
    Public Sub updatedisplay()
        ' Booleans go to checkboxes, the c/o/s/t strings to SelectedItem, and the v strings to
        ' Text.
        hunter.f1.Checked = f1v
        hunter.f2.Checked = f2v
        hunter.f3.Checked = f3v
        hunter.f4.Checked = f4v
        hunter.f5.Checked = f5v
        hunter.f6.Checked = f6v
        hunter.f7.Checked = f7v
        hunter.f8.Checked = f8v
        hunter.f9.Checked = f9v
        hunter.f10.Checked = f10v
        hunter.c1.SelectedItem = c1v
        hunter.c2.SelectedItem = c2v
        hunter.c3.SelectedItem = c3v
        hunter.c4.SelectedItem = c4v
        hunter.c5.SelectedItem = c5v
        hunter.c6.SelectedItem = c6v
        hunter.c7.SelectedItem = c7v
        hunter.c8.SelectedItem = c8v
        hunter.c9.SelectedItem = c9v
        hunter.c10.SelectedItem = c10v
        hunter.o1.SelectedItem = o1v
        hunter.o2.SelectedItem = o2v
        hunter.o3.SelectedItem = o3v
        hunter.o4.SelectedItem = o4v
        hunter.o5.SelectedItem = o5v
        hunter.o6.SelectedItem = o6v
        hunter.o7.SelectedItem = o7v
        hunter.o8.SelectedItem = o8v
        hunter.o9.SelectedItem = o9v
        hunter.o10.SelectedItem = o10v
        hunter.s1.SelectedItem = s1v
        hunter.s2.SelectedItem = s2v
        hunter.s3.SelectedItem = s3v
        hunter.s4.SelectedItem = s4v
        hunter.s5.SelectedItem = s5v
        hunter.s6.SelectedItem = s6v
        hunter.s7.SelectedItem = s7v
        hunter.s8.SelectedItem = s8v
        hunter.s9.SelectedItem = s9v
        hunter.s10.SelectedItem = s10v
        hunter.t1.SelectedItem = t1v
        hunter.t2.SelectedItem = t2v
        hunter.t3.SelectedItem = t3v
        hunter.t4.SelectedItem = t4v
        hunter.t5.SelectedItem = t5v
        hunter.t6.SelectedItem = t6v
        hunter.t7.SelectedItem = t7v
        hunter.t8.SelectedItem = t8v
        hunter.t9.SelectedItem = t9v
        hunter.t10.SelectedItem = t10v
        hunter.v1.Text = v1v
        hunter.v2.Text = v2v
        hunter.v3.Text = v3v
        hunter.v4.Text = v4v
        hunter.v5.Text = v5v
        hunter.v6.Text = v6v
        hunter.v7.Text = v7v
        hunter.v8.Text = v8v
        hunter.v9.Text = v9v
        hunter.v10.Text = v10v
        ' The notes box gets ss1v before it is stripped of spaces, so the user sees the string
        ' exactly as it was stored.
        hunter.notes.Text = ss1v
        Try
            ' This overwrites the field itself, so ss1v keeps the space-free form after this call.
            ss1v = ss1v.Replace(" ", "")
            ' Tokens are comma-separated. For example "#MIN2, #MAX10" becomes the tokens "#MIN2"
            ' and "#MAX10" once the spaces are gone.
            Dim tempstring As String() = ss1v.Split(New Char() {","c})
            Dim a1 As Integer = -1
            Dim a2 As Integer = -1
            Dim a3 As Integer = -1
            Dim a4 As Integer = -1
            Dim a5 As Integer = -1
            Dim a6 As Integer = -1
            Dim a7 As Integer = -1
            Dim a8 As Integer = -1
            Dim a9 As Integer = -1
            ' a10 to a17 are Strings that start from numeric or operator defaults: min odds 1, max
            ' odds 1000, favourite ranks 100 and the "<=" operator. A token that is not present
            ' leaves its default in place.
            Dim a10 As String = 1
            Dim a11 As String = 1000
            Dim a12 As String = 100
            Dim a13 As String = "<="
            Dim a14 As String = 100
            Dim a15 As String = "<="
            Dim a16 As String = 1
            Dim a17 As String = 1000
            ' p1 holds the place-use flag, and only a value of 1 turns it on.
            Dim p1 As Integer = 0
            Dim c As Integer = 0

            ' Each token is checked for every marker, case-insensitively. The a1 to a9 positions
            ' are reset for each token, but the extracted values a10 to a17 and p1 carry across
            ' tokens, so a later token can overwrite an earlier one.
            For c = 0 To tempstring.Count - 1
                ' A value of -1 means the marker is not in this token, and the matching extraction
                ' below is then skipped.
                a1 = -1
                a2 = -1
                a3 = -1
                a4 = -1
                a5 = -1
                a6 = -1
                a7 = -1
                a8 = -1
                a9 = -1

                ' The markers are #MIN, #MAX, #FAV, #OP, #2FAV, #2OP, #PMIN, #PMAX and #PUSE, and
                ' each fills its own variable.
                If tempstring(c).ToUpper.Contains("#MIN") Then
                    a1 = InStr("#MIN", tempstring(c).ToUpper)
                Else
                    a1 = -1
                End If
                If tempstring(c).ToUpper.Contains("#MAX") Then
                    a2 = InStr("#MAX", tempstring(c).ToUpper)
                Else
                    a2 = -1
                End If
                If tempstring(c).ToUpper.Contains("#FAV") Then
                    a3 = InStr("#FAV", tempstring(c).ToUpper)
                Else
                    a3 = -1
                End If
                If tempstring(c).ToUpper.Contains("#OP") Then
                    a4 = InStr("#OP", tempstring(c).ToUpper)
                Else
                    a4 = -1
                End If
                If tempstring(c).ToUpper.Contains("#2FAV") Then
                    a5 = InStr("#2FAV", tempstring(c).ToUpper)
                Else
                    a5 = -1
                End If
                If tempstring(c).ToUpper.Contains("#2OP") Then
                    a6 = InStr("#2OP", tempstring(c).ToUpper)
                Else
                    a6 = -1
                End If
                If tempstring(c).ToUpper.Contains("#PMIN") Then
                    a7 = InStr("#PMIN", tempstring(c).ToUpper)
                Else
                    a7 = -1
                End If
                If tempstring(c).ToUpper.Contains("#PMAX") Then
                    a8 = InStr("#PMAX", tempstring(c).ToUpper)
                Else
                    a8 = -1
                End If
                If tempstring(c).ToUpper.Contains("#PUSE") Then
                    a9 = InStr("#PUSE", tempstring(c).ToUpper)
                Else
                    a9 = -1
                End If
                ' Each extraction runs in its own Try. If one substring fails, only that value
                ' falls back to its default, and the other markers are still read.
                Try
                    If a1 > -1 Then
                        a10 = tempstring(c).Substring(a1 + 4, tempstring(c).Length - 4).ToUpper
                    End If
                Catch
                    a10 = 1
                End Try
                Try
                    If a2 > -1 Then
                        a11 = tempstring(c).Substring(a2 + 4, tempstring(c).Length - 4).ToUpper
                    End If
                Catch
                    a11 = 1000
                End Try
                Try
                    If a3 > -1 Then
                        a12 = tempstring(c).Substring(a3 + 4, tempstring(c).Length - 4).ToUpper
                    End If
                Catch
                    a12 = 100
                End Try
                Try
                    If a4 > -1 Then
                        a13 = tempstring(c).Substring(a4 + 3, tempstring(c).Length - 3).ToUpper
                    End If
                Catch
                    a13 = "<="
                End Try
                Try
                    If a5 > -1 Then
                        a14 = tempstring(c).Substring(a5 + 5, tempstring(c).Length - 5).ToUpper
                    End If
                Catch
                    a14 = 100
                End Try
                Try
                    If a6 > -1 Then
                        a15 = tempstring(c).Substring(a6 + 4, tempstring(c).Length - 4).ToUpper
                    End If
                Catch
                    a15 = "<="
                End Try
                Try
                    If a7 > -1 Then
                        a16 = tempstring(c).Substring(a7 + 5, tempstring(c).Length - 5).ToUpper
                    End If
                Catch
                    a16 = 1
                End Try
                Try
                    If a8 > -1 Then
                        a17 = tempstring(c).Substring(a8 + 5, tempstring(c).Length - 5).ToUpper
                    End If
                Catch
                    a17 = 1000
                End Try
                ' p1 is an Integer, so the extracted text is converted. Text that cannot be
                ' converted lands in the Catch, which resets the flag to 0.
                Try
                    If a9 > -1 Then
                        p1 = tempstring(c).Substring(a9 + 5, tempstring(c).Length - 5).ToUpper
                    End If
                Catch
                    p1 = 0
                End Try
            Next

            ' IsNumeric guards each numeric control, so a value that is not a number leaves the
            ' control as it was.
            If IsNumeric(a10) = True Then
                hunter.minodds.Value = a10
            End If
            If IsNumeric(a11) = True Then
                hunter.maxodds.Value = a11
            End If

            ' The place checkbox is always written, so a preset without a #PUSE value turns it
            ' off.
            If p1 = 1 Then
                hunter.useplacec.Checked = True
            Else
                hunter.useplacec.Checked = False
            End If
            ' The #PMIN and #PMAX values feed the second pair of odds controls.
            If IsNumeric(a16) = True Then
                hunter.minodds2.Value = a16
            End If
            If IsNumeric(a17) = True Then
                hunter.maxodds2.Value = a17
            End If
            ' CInt rounds a fractional rank. For example "2.6" becomes 3.
            If IsNumeric(a12) = True Then
                hunter.userfavrank.Value = CInt(a12)
            End If
            ' The operator maps to an index: EQ gives 0, GT gives 2, and LT, the default "<=" and
            ' any other text all give 1.
            If a13 = "EQ" Then
                hunter.userfavop.SelectedIndex = 0
            ElseIf a13 = "LT" Then
                hunter.userfavop.SelectedIndex = 1
            ElseIf a13 = "GT" Then
                hunter.userfavop.SelectedIndex = 2
            ElseIf a13 = "<=" Then
                hunter.userfavop.SelectedIndex = 1
            Else
                hunter.userfavop.SelectedIndex = 1
            End If

            ' The second favourite rank and its operator follow the same rules as the first pair.
            If IsNumeric(a14) = True Then
                hunter.userfavrank2.Value = CInt(a14)
            End If
            ' As above: EQ gives 0, GT gives 2, and anything else gives index 1.
            If a15 = "EQ" Then
                hunter.userfavop2.SelectedIndex = 0
            ElseIf a15 = "LT" Then
                hunter.userfavop2.SelectedIndex = 1
            ElseIf a15 = "GT" Then
                hunter.userfavop2.SelectedIndex = 2
            ElseIf a15 = "<=" Then
                hunter.userfavop2.SelectedIndex = 1
            Else
                hunter.userfavop2.SelectedIndex = 1
            End If
        Catch

        End Try


    End Sub
    ''' <summary>
    ''' Downloads one XML document and returns its "Preset" table, or an empty table. The body is
    ''' fetched over TLS 1.2, loaded into a DataSet, and errors are turned into toasts and log lines
    ''' instead of exceptions.
    ''' </summary>
    Function getsinglexmldata(url As String) As DataTable
        Dim dtx As New DataTable
        Try
            ' This sets the protocol for the whole process, not just for this request.
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            Dim siteUris As String = url
            Dim siteRequest As System.Net.WebRequest = Nothing
            Dim siteResponse As System.Net.WebResponse = Nothing
            siteRequest = System.Net.WebRequest.Create(siteUris)
            siteResponse = siteRequest.GetResponse()
            Dim siteStream As System.IO.StreamReader = New System.IO.StreamReader(siteResponse.GetResponseStream())
            ' The whole body is read into memory, so the response can be closed before parsing.
            Dim reader As New System.IO.StringReader(siteStream.ReadToEnd)
            siteStream.Close()
            siteResponse.Close()
            Dim xmlImportFile As New DataSet
            ' Auto mode infers the tables and columns from the XML itself, so the column names
            ' come from the element names.
            xmlImportFile.ReadXml(reader, XmlReadMode.Auto)
            ' Without a "Preset" table the method returns a new empty table, and the caller's
            ' Rows(0) then throws into the caller's own Catch.
            If xmlImportFile.Tables.Contains("Preset") Then
                dtx = xmlImportFile.Tables("Preset")
            Else
                DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "No Presets found. Try again later.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
            End If
            If dtx.Rows.Count = 0 Then
                DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "No Presets found. Try again later.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
            End If
            ' Success returns from inside the Try. The Return after End Try is reached only when
            ' an exception was handled.
            Return dtx
        Catch ex As Exception
            ' The message text separates HTTP error responses from other failures, so the user
            ' sees a different toast. Both cases are written to the log with savelog.
            If ex.Message.Contains("The remote server returned an error: ") = True Then
                DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "It looks like there are no presets. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                savelog("Preset Refresh Failed - " & ex.Message)
            Else
                DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "It looks like there is an error when retreiving the presets. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                savelog("Preset Refresh Failed - Error -" & ex.Message)
            End If

        End Try
        ' After a failure the caller gets an empty table rather than Nothing, so loops over its
        ' rows simply do nothing.
        Return dtx
    End Function
    ''' <summary>
    ''' Rebuilds the grid from the server list each time. It is called on load, from the refresh
    ''' button and whenever either drop-down changes.
    ''' </summary>
    Public Sub loadpresets()
        Dim tempdt As New DataTable
        ' The discarded checkbox selects which list endpoint to query. It is only made visible to
        ' elevated users.
        If discarded.Checked = True Then
            tempdt = getxmldata("https://www.presetserver.example/LANTAVAN/presets/showall3.php")
        Else
            tempdt = getxmldata("https://www.presetserver.example/LANTAVAN/presets/showall2.php")
        End If
        ' The rows are copied into a table with fixed, typed columns, so the grid's column names
        ' stay stable and the trial and market columns are renamed.
        Dim dt As New DataTable
        dt.Columns.Add("Number", GetType(Integer))
        dt.Columns.Add("Name", GetType(String))
        dt.Columns.Add("Info", GetType(String))
        dt.Columns.Add("On_Trial", GetType(String))
        dt.Columns.Add("Market", GetType(String))
        dt.Columns.Add("Min_Odds", GetType(String))
        dt.Columns.Add("Max_Odds", GetType(String))
        dt.Columns.Add("Fav_Rank", GetType(String))
        ' An empty source table leaves dt empty, and the grid then shows no rows.
        For Each row As DataRow In tempdt.Rows
            Dim newrow As DataRow = dt.NewRow
            dt.Rows.Add(newrow)
            ' Number is stored as an Integer so the later sort is numeric. For example, 2 sorts
            ' before 10, whereas as text "10" would come before "2".
            newrow("Number") = CInt(row("Number"))
            newrow("Name") = row("Name")
            newrow("Info") = row("Info")
            newrow("On_Trial") = row("trial")
            newrow("Market") = row("market")
            newrow("Min_Odds") = row("Min_Odds")
            newrow("Max_Odds") = row("Max_Odds")
            newrow("Fav_Rank") = row("Fav_Rank")
        Next
        ' The view filters and sorts without changing dt itself.
        Dim dv As New DataView(dt)
        Dim search As String = ""
        ' Trial indexes 0 and 1 filter on the item's text. For example, an item "X" gives
        ' "On_Trial = 'X' AND ". Every other index keeps all rows except those whose trial value
        ' is the literal 'Dummy'.
        If trialdrop.SelectedIndex = 0 Or trialdrop.SelectedIndex = 1 Then
            search = "On_Trial = '" & trialdrop.SelectedItem.ToString & "' AND "
        ElseIf trialdrop.SelectedIndex = 3 Then
            search = "On_Trial <> 'Dummy' AND "
        Else
            search = "On_Trial <> 'Dummy' AND "
        End If

        ' Market index 0 means every market, done with the same "<> 'Dummy'" form, so the filter
        ' string always has two clauses joined by AND.
        If marketdrop.SelectedIndex = 0 Then
            search = search & "Market <> 'Dummy'"
        Else
            search = search & "Market = '" & marketdrop.SelectedItem.ToString & "'"
        End If

        ' For example, with trial index 2 and market index 0 the filter is "On_Trial <> 'Dummy'
        ' AND Market <> 'Dummy'".
        dv.RowFilter = search
        ' Because header sorting is turned off below, this ascending ID order is the only order
        ' the user sees.
        dv.Sort = "Number ASC"
        displaypresets.DataSource = dv
        ' This check stops the button column from being added twice on repeated reloads.
        If displaypresets.Columns.Contains(column1) = True Then
        Else
            displaypresets.Columns.Add(column1)
        End If
        ' With UseColumnTextForButtonValue off, the captions come from the cell values, which the
        ' Paint handler fills.
        column1.UseColumnTextForButtonValue = False
        column1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        column1.DisplayIndex = 0
        column1.Width = 80
        column1.FlatStyle = FlatStyle.Standard
        column1.DefaultCellStyle.ForeColor = Color.Navy
        column1.Text = "Load Preset"
        If displaypresets.Columns.Contains(column2) = True Then
        Else
            displaypresets.Columns.Add(column2)
        End If
        column2.UseColumnTextForButtonValue = False
        column2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        ' Index 9 puts this button after the eight bound columns and the first button, which sits
        ' at 0.
        column2.DisplayIndex = 9
        column2.FlatStyle = FlatStyle.Standard
        column2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        column2.DefaultCellStyle.ForeColor = Control.DefaultForeColor
        ' The caption image is the first entry of ImageList1, so the list must hold at least one
        ' image.
        column2.Image = ImageList1.Images(0)
        column2.Text = "Import Example System Settings"
        ' Width and header settings name the bound columns directly. Any failure skips the rest of
        ' these settings silently.
        Try
            displaypresets.Columns("Name").Width = 115
            displaypresets.Columns("Number").Width = 30
            displaypresets.Columns("Number").HeaderText = "ID"
            displaypresets.Columns("Info").Width = 250
            displaypresets.Columns("On_Trial").Width = 60
            displaypresets.Columns("Market").Width = 60
            displaypresets.Columns("Min_Odds").Width = 70
            displaypresets.Columns("Max_Odds").Width = 70
            displaypresets.Columns("Fav_Rank").Width = 70
            displaypresets.BackgroundColor = Color.White
            Try
                ' Clearing CurrentCell removes the default highlight on the first cell after
                ' binding.
                displaypresets.CurrentCell = Nothing
            Catch

            End Try
        Catch

        End Try
        displaypresets.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        ' Every column, the buttons included, is made not sortable, so clicking a header never
        ' reorders the rows.
        For Each column As DataGridViewColumn In displaypresets.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        ' The count shows the grid's row count after filtering, not the number of rows downloaded.
        count.Text = displaypresets.RowCount
    End Sub
    ''' <summary>
    ''' Writes the button captions into each row on every repaint, so rows created by a rebind or a
    ''' filter change always show text. Each loop is in its own Try, so a failure in one does not
    ''' stop the other.
    ''' </summary>
    Private Sub displaypresets_Paint(sender As Object, e As PaintEventArgs) Handles displaypresets.Paint
        Try
            For Each row As DataGridViewRow In displaypresets.Rows
                row.Cells(column1.Index).Value = "Load Preset"
            Next
        Catch

        End Try
        Try
            For Each row As DataGridViewRow In displaypresets.Rows
                row.Cells(column2.Index).Value = "Import Example System Settings"
            Next
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same download-and-parse steps as getsinglexmldata: it fetches over TLS 1.2 and returns the
    ''' "Preset" table, or an empty table after a toast and a log entry. loadpresets uses it for the
    ''' whole list.
    ''' </summary>
    Function getxmldata(url As String) As DataTable
        Dim dtx As New DataTable
        Try
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            Dim siteUris As String = url
            Dim siteRequest As System.Net.WebRequest = Nothing
            Dim siteResponse As System.Net.WebResponse = Nothing
            siteRequest = System.Net.WebRequest.Create(siteUris)
            siteResponse = siteRequest.GetResponse()
            Dim siteStream As System.IO.StreamReader = New System.IO.StreamReader(siteResponse.GetResponseStream())
            Dim reader As New System.IO.StringReader(siteStream.ReadToEnd)
            siteStream.Close()
            siteResponse.Close()
            Dim xmlImportFile As New DataSet
            xmlImportFile.ReadXml(reader, XmlReadMode.Auto)
            If xmlImportFile.Tables.Contains("Preset") Then
                dtx = xmlImportFile.Tables("Preset")
            Else
                DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "No Presets found. Try again later.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
            End If
            If dtx.Rows.Count = 0 Then
                DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "No Presets found. Try again later.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
            End If
            Return dtx
        Catch ex As Exception
            If ex.Message.Contains("The remote server returned an error: ") = True Then
                DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "It looks like there are no presets. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                savelog("Preset Refresh Failed - " & ex.Message)
            Else
                DevComponents.DotNetBar.ToastNotification.Show(mainscreen, "It looks like there is an error when retreiving the presets. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
                savelog("Preset Refresh Failed - Error -" & ex.Message)
            End If

        End Try
        Return dtx
    End Function

    ''' <summary>
    ''' The refresh button reloads the list with the current filters.
    ''' </summary>
    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        Call loadpresets()
    End Sub

    ''' <summary>
    ''' Handles the two button columns. The row index check skips clicks on the header row, which
    ''' has index -1. Unregistered users get a message and nothing is fetched.
    ''' </summary>
    Private Sub displaypresets_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles displaypresets.CellContentClick
        If e.ColumnIndex = column1.Index And e.RowIndex > -1 Then
            If appvariables.isregistered = False Then
                Using cm As New Centered_MessageBox(Me)
                    MessageBox.Show("This section is only available to Registered Users of The Bet Machine")
                End Using
                Exit Sub
            End If
            Dim rowindex As Integer = e.RowIndex
            Try
                ' The ID is read from the bound Number cell and put into the single-preset query.
                Dim id As String = displaypresets.Rows(e.RowIndex).Cells("Number").Value.ToString
                Dim url As String = "https://www.presetserver.example/LANTAVAN/presets/showone.php?number=" & id
                ' An empty result makes Rows(0) throw, which lands in the Catch and shows the
                ' error box.
                Dim newdt As DataTable = getsinglexmldata(url)
                ' The Settings column holds a nested XML document as text, which is parsed
                ' separately after escaping.
                Dim settings As String = newdt.Rows(0)("Settings")
                ' Bare operators stored as element text would stop ReadXml, so they are escaped
                ' first. For example "<o1><=</o1>" becomes "<o1>&lt;=</o1>", and "<o1><></o1>" is
                ' caught only by the third replacement. The last replacement also drops the
                ' spaces, so "A & B" becomes "A&amp;B".
                settings = settings.Replace("><<", ">&lt;<")
                settings = settings.Replace(">><", ">&gt;<")
                settings = settings.Replace("><><", ">&lt;&gt;<")
                settings = settings.Replace("><=", ">&lt;=")
                settings = settings.Replace(">>=", ">&gt;=")
                settings = settings.Replace(" & ", "&amp;")

                ' The inner XML is expected to contain a "Hunter" table. If it is absent, str
                ' becomes Nothing and the next call throws into the Catch.
                Dim newds As New DataSet
                Dim str2 As New IO.StringReader(settings)
                newds.ReadXml(str2)
                Dim str As New DataTable
                str.Columns.Clear()
                str.Rows.Clear()
                str = newds.Tables("Hunter")
                ' The fields must be filled before updatedisplay copies them onto the hunter form.
                Call Me.savetovariables(str)
                Call updatedisplay()

                DevComponents.DotNetBar.ToastNotification.Show(hunter, "Settings added !", Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
                ' The form closes only after a successful load. On error it stays open behind the
                ' message box.
                Me.Close()
            Catch ex As Exception
                Using cm As New Centered_MessageBox(Me)
                    MessageBox.Show("Error Retreiving Preset Details !")
                End Using
            Finally
            End Try

        End If
        ' The second button imports the preset's system settings instead of the hunter settings.
        If e.ColumnIndex = column2.Index And e.RowIndex > -1 Then
            If appvariables.isregistered = False Then
                Using cm As New Centered_MessageBox(Me)
                    MessageBox.Show("This section is only available to Registered Users of The Bet Machine")
                End Using
                Exit Sub
            End If
            Dim rowindex As Integer = e.RowIndex
            Try
                Dim id As String = displaypresets.Rows(e.RowIndex).Cells("Number").Value.ToString
                Dim url As String = "https://www.presetserver.example/LANTAVAN/presets/showone.php?number=" & id
                Dim newdt As DataTable = getsinglexmldata(url)
                ' This reads the System_Settings column instead of Settings, and none of the
                ' operator escaping above is applied to it.
                Dim settings As String = newdt.Rows(0)("System_Settings")
                Dim newds As New DataSet
                Dim str2 As New IO.StringReader(settings)
                newds.ReadXml(str2)
                ' whichsystem is reset before the dialog, so a value that is still 0 afterwards
                ' means no system was chosen and the import is skipped.
                whichsystem = 0
                presetschoose.ShowDialog()
                If whichsystem = 0 Then Exit Sub
                ' The parsed "System" table goes to universal.importdata for the chosen system.
                ' Unlike the first button, the form stays open afterwards.
                universal.importdata(newds.Tables("System"), whichsystem, 0)
                DevComponents.DotNetBar.ToastNotification.Show(Me, "System Settings Added !", Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
            Catch ex As Exception
                Using cm As New Centered_MessageBox(Me)
                    MessageBox.Show("Error Retreiving Settings Details !")
                End Using
            Finally
            End Try

        End If
    End Sub
    ''' <summary>
    ''' firstload stays True until presets_Load has set both drop-downs, which stops those first
    ''' index changes from triggering extra reloads.
    ''' </summary>
    Private firstload As Boolean = True
    ''' <summary>
    ''' Each drop-down change reloads the list so the new filter is applied. The market handler
    ''' below works the same way.
    ''' </summary>
    Private Sub trialdrop_SelectedIndexChanged(sender As Object, e As EventArgs) Handles trialdrop.SelectedIndexChanged
        If firstload = True Then Exit Sub
        Call loadpresets()
    End Sub
    Private Sub marketdrop_SelectedIndexChanged(sender As Object, e As EventArgs) Handles marketdrop.SelectedIndexChanged
        If firstload = True Then Exit Sub
        Call loadpresets()

    End Sub

End Class
