' Downloads a list of dog presets as XML, shows it in a filtered grid with two button columns, and
' applies one preset when its button is clicked. "Load Preset" parses the preset's Settings XML
' and passes the HunterDogs row to savetovariables, which fills hunterholdingvariablesdogs.
' updatedisplay then pushes those values onto the hunterdogs controls and decodes '#' tags from
' the notes text. "Import Example System Settings" parses System_Settings and hands its System
' table to universal.importdata after presetschoose picks a target. The two dropdowns filter the
' grid, and firstload stops their change events from reloading before Load has finished.
Imports System.Net
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Public Class presetsdogs

    ''' <summary>
    ''' This runs while firstload is still True, so setting both dropdowns to index 0 fires their
    ''' change handlers without a download.
    ''' </summary>
    Private Sub presetsdogs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        trialdrop.SelectedIndex = 0
        marketdrop.SelectedIndex = 0
        ' This is cleared only after both indexes are set; moving it above them would make each
        ' assignment trigger its own loadpresets call before the one that follows.
        firstload = False
        loadpresets()
        displaypresets.BackgroundColor = Color.White
    End Sub

    ''' <summary>
    ''' Copies the named columns of dt into the matching hunterholdingvariablesdogs fields. Every
    ''' row is visited and each overwrites the previous one, so with several rows the last row's
    ''' values win, and an empty table changes nothing. A column absent from dt leaves its field at
    ''' the value it already had: a preset without "o7" keeps the earlier o7 setting. Values are
    ''' assigned straight from the row object and rely on implicit conversion to each field's type.
    ''' </summary>
    Public Sub savetovariables(dt As DataTable)
        Dim x As Integer = 0
        For x = 0 To dt.Rows.Count - 1


            ' Each block finds the column by name and reads it through its ordinal. The ten f, c,
            ' o, s and v columns and the single ss1 column are all handled the same way.
            If dt.Columns.Contains("f1") Then

                hunterholdingvariablesdogs.f1vdogs = dt.Rows(x)(dt.Columns("f1").Ordinal)
            End If

            If dt.Columns.Contains("f2") Then

                hunterholdingvariablesdogs.f2vdogs = dt.Rows(x)(dt.Columns("f2").Ordinal)
            End If

            If dt.Columns.Contains("f3") Then

                hunterholdingvariablesdogs.f3vdogs = dt.Rows(x)(dt.Columns("f3").Ordinal)
            End If

            If dt.Columns.Contains("f4") Then

                hunterholdingvariablesdogs.f4vdogs = dt.Rows(x)(dt.Columns("f4").Ordinal)
            End If

            If dt.Columns.Contains("f5") Then

                hunterholdingvariablesdogs.f5vdogs = dt.Rows(x)(dt.Columns("f5").Ordinal)
            End If

            If dt.Columns.Contains("f6") Then

                hunterholdingvariablesdogs.f6vdogs = dt.Rows(x)(dt.Columns("f6").Ordinal)
            End If

            If dt.Columns.Contains("f7") Then

                hunterholdingvariablesdogs.f7vdogs = dt.Rows(x)(dt.Columns("f7").Ordinal)
            End If

            If dt.Columns.Contains("f8") Then

                hunterholdingvariablesdogs.f8vdogs = dt.Rows(x)(dt.Columns("f8").Ordinal)
            End If

            If dt.Columns.Contains("f9") Then

                hunterholdingvariablesdogs.f9vdogs = dt.Rows(x)(dt.Columns("f9").Ordinal)
            End If

            If dt.Columns.Contains("f10") Then

                hunterholdingvariablesdogs.f10vdogs = dt.Rows(x)(dt.Columns("f10").Ordinal)
            End If

            If dt.Columns.Contains("c1") Then

                hunterholdingvariablesdogs.c1vdogs = dt.Rows(x)(dt.Columns("c1").Ordinal)
            End If

            If dt.Columns.Contains("c2") Then

                hunterholdingvariablesdogs.c2vdogs = dt.Rows(x)(dt.Columns("c2").Ordinal)
            End If

            If dt.Columns.Contains("c3") Then

                hunterholdingvariablesdogs.c3vdogs = dt.Rows(x)(dt.Columns("c3").Ordinal)
            End If

            If dt.Columns.Contains("c4") Then

                hunterholdingvariablesdogs.c4vdogs = dt.Rows(x)(dt.Columns("c4").Ordinal)
            End If

            If dt.Columns.Contains("c5") Then

                hunterholdingvariablesdogs.c5vdogs = dt.Rows(x)(dt.Columns("c5").Ordinal)
            End If

            If dt.Columns.Contains("c6") Then

                hunterholdingvariablesdogs.c6vdogs = dt.Rows(x)(dt.Columns("c6").Ordinal)
            End If

            If dt.Columns.Contains("c7") Then

                hunterholdingvariablesdogs.c7vdogs = dt.Rows(x)(dt.Columns("c7").Ordinal)
            End If

            If dt.Columns.Contains("c8") Then

                hunterholdingvariablesdogs.c8vdogs = dt.Rows(x)(dt.Columns("c8").Ordinal)
            End If

            If dt.Columns.Contains("c9") Then

                hunterholdingvariablesdogs.c9vdogs = dt.Rows(x)(dt.Columns("c9").Ordinal)
            End If

            If dt.Columns.Contains("c10") Then

                hunterholdingvariablesdogs.c10vdogs = dt.Rows(x)(dt.Columns("c10").Ordinal)
            End If

            If dt.Columns.Contains("o1") Then

                hunterholdingvariablesdogs.o1vdogs = dt.Rows(x)(dt.Columns("o1").Ordinal)
            End If

            If dt.Columns.Contains("o2") Then

                hunterholdingvariablesdogs.o2vdogs = dt.Rows(x)(dt.Columns("o2").Ordinal)
            End If

            If dt.Columns.Contains("o3") Then

                hunterholdingvariablesdogs.o3vdogs = dt.Rows(x)(dt.Columns("o3").Ordinal)
            End If

            If dt.Columns.Contains("o4") Then

                hunterholdingvariablesdogs.o4vdogs = dt.Rows(x)(dt.Columns("o4").Ordinal)
            End If

            If dt.Columns.Contains("o5") Then

                hunterholdingvariablesdogs.o5vdogs = dt.Rows(x)(dt.Columns("o5").Ordinal)
            End If

            If dt.Columns.Contains("o6") Then

                hunterholdingvariablesdogs.o6vdogs = dt.Rows(x)(dt.Columns("o6").Ordinal)
            End If

            If dt.Columns.Contains("o7") Then

                hunterholdingvariablesdogs.o7vdogs = dt.Rows(x)(dt.Columns("o7").Ordinal)
            End If

            If dt.Columns.Contains("o8") Then

                hunterholdingvariablesdogs.o8vdogs = dt.Rows(x)(dt.Columns("o8").Ordinal)
            End If

            If dt.Columns.Contains("o9") Then

                hunterholdingvariablesdogs.o9vdogs = dt.Rows(x)(dt.Columns("o9").Ordinal)
            End If

            If dt.Columns.Contains("o10") Then

                hunterholdingvariablesdogs.o10vdogs = dt.Rows(x)(dt.Columns("o10").Ordinal)
            End If

            If dt.Columns.Contains("s1") Then

                hunterholdingvariablesdogs.s1vdogs = dt.Rows(x)(dt.Columns("s1").Ordinal)
            End If

            If dt.Columns.Contains("s2") Then

                hunterholdingvariablesdogs.s2vdogs = dt.Rows(x)(dt.Columns("s2").Ordinal)
            End If

            If dt.Columns.Contains("s3") Then

                hunterholdingvariablesdogs.s3vdogs = dt.Rows(x)(dt.Columns("s3").Ordinal)
            End If

            If dt.Columns.Contains("s4") Then

                hunterholdingvariablesdogs.s4vdogs = dt.Rows(x)(dt.Columns("s4").Ordinal)
            End If

            If dt.Columns.Contains("s5") Then

                hunterholdingvariablesdogs.s5vdogs = dt.Rows(x)(dt.Columns("s5").Ordinal)
            End If

            If dt.Columns.Contains("s6") Then

                hunterholdingvariablesdogs.s6vdogs = dt.Rows(x)(dt.Columns("s6").Ordinal)
            End If

            If dt.Columns.Contains("s7") Then

                hunterholdingvariablesdogs.s7vdogs = dt.Rows(x)(dt.Columns("s7").Ordinal)
            End If

            If dt.Columns.Contains("s8") Then

                hunterholdingvariablesdogs.s8vdogs = dt.Rows(x)(dt.Columns("s8").Ordinal)
            End If

            If dt.Columns.Contains("s9") Then

                hunterholdingvariablesdogs.s9vdogs = dt.Rows(x)(dt.Columns("s9").Ordinal)
            End If

            If dt.Columns.Contains("s10") Then

                hunterholdingvariablesdogs.s10vdogs = dt.Rows(x)(dt.Columns("s10").Ordinal)
            End If


            If dt.Columns.Contains("v1") Then

                hunterholdingvariablesdogs.v1vdogs = dt.Rows(x)(dt.Columns("v1").Ordinal)
            End If

            If dt.Columns.Contains("v2") Then

                hunterholdingvariablesdogs.v2vdogs = dt.Rows(x)(dt.Columns("v2").Ordinal)
            End If

            If dt.Columns.Contains("v3") Then

                hunterholdingvariablesdogs.v3vdogs = dt.Rows(x)(dt.Columns("v3").Ordinal)
            End If

            If dt.Columns.Contains("v4") Then

                hunterholdingvariablesdogs.v4vdogs = dt.Rows(x)(dt.Columns("v4").Ordinal)
            End If

            If dt.Columns.Contains("v5") Then

                hunterholdingvariablesdogs.v5vdogs = dt.Rows(x)(dt.Columns("v5").Ordinal)
            End If

            If dt.Columns.Contains("v6") Then

                hunterholdingvariablesdogs.v6vdogs = dt.Rows(x)(dt.Columns("v6").Ordinal)
            End If

            If dt.Columns.Contains("v7") Then

                hunterholdingvariablesdogs.v7vdogs = dt.Rows(x)(dt.Columns("v7").Ordinal)
            End If

            If dt.Columns.Contains("v8") Then

                hunterholdingvariablesdogs.v8vdogs = dt.Rows(x)(dt.Columns("v8").Ordinal)
            End If

            If dt.Columns.Contains("v9") Then

                hunterholdingvariablesdogs.v9vdogs = dt.Rows(x)(dt.Columns("v9").Ordinal)
            End If

            If dt.Columns.Contains("v10") Then

                hunterholdingvariablesdogs.v10vdogs = dt.Rows(x)(dt.Columns("v10").Ordinal)
            End If

            If dt.Columns.Contains("ss1") Then

                hunterholdingvariablesdogs.ss1vdogs = dt.Rows(x)(dt.Columns("ss1").Ordinal)
            End If

        Next
    End Sub

    ''' <summary>
    ''' These are form-level defaults for the f, c, o, s, v and ss1 settings. Inside updatedisplay,
    ''' locals named f1v to f4v, s1v, o1v and o9v shadow the fields of the same names, so that
    ''' method neither reads nor changes them.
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

    Public c1v As String = "Race Trap"
    Public c2v As String = "Race Trap"
    Public c3v As String = "Race Trap"
    Public c4v As String = "Race Trap"
    Public c5v As String = "Race Trap"
    Public c6v As String = "Race Trap"
    Public c7v As String = "Race Trap"
    Public c8v As String = "Race Trap"
    Public c9v As String = "Race Trap"
    Public c10v As String = "Race Trap"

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

    Public ss1v As String = ""

    ''' <summary>
    ''' Call this after savetovariables: it copies the values held in hunterholdingvariablesdogs
    ''' onto the hunterdogs checkboxes, combo boxes and text boxes. It then splits the notes string
    ''' into tagged tokens to set the odds, favourite-rank, operator and place controls.
    ''' </summary>
    Public Sub updatedisplay()
        hunterdogs.f1.Checked = hunterholdingvariablesdogs.f1vdogs
        hunterdogs.f2.Checked = hunterholdingvariablesdogs.f2vdogs
        hunterdogs.f3.Checked = hunterholdingvariablesdogs.f3vdogs
        hunterdogs.f4.Checked = hunterholdingvariablesdogs.f4vdogs
        hunterdogs.f5.Checked = hunterholdingvariablesdogs.f5vdogs
        hunterdogs.f6.Checked = hunterholdingvariablesdogs.f6vdogs
        hunterdogs.f7.Checked = hunterholdingvariablesdogs.f7vdogs
        hunterdogs.f8.Checked = hunterholdingvariablesdogs.f8vdogs
        hunterdogs.f9.Checked = hunterholdingvariablesdogs.f9vdogs
        hunterdogs.f10.Checked = hunterholdingvariablesdogs.f10vdogs

        hunterdogs.c1.SelectedItem = hunterholdingvariablesdogs.c1vdogs
        hunterdogs.c2.SelectedItem = hunterholdingvariablesdogs.c2vdogs
        hunterdogs.c3.SelectedItem = hunterholdingvariablesdogs.c3vdogs
        hunterdogs.c4.SelectedItem = hunterholdingvariablesdogs.c4vdogs
        hunterdogs.c5.SelectedItem = hunterholdingvariablesdogs.c5vdogs
        hunterdogs.c6.SelectedItem = hunterholdingvariablesdogs.c6vdogs
        hunterdogs.c7.SelectedItem = hunterholdingvariablesdogs.c7vdogs
        hunterdogs.c8.SelectedItem = hunterholdingvariablesdogs.c8vdogs
        hunterdogs.c9.SelectedItem = hunterholdingvariablesdogs.c9vdogs
        hunterdogs.c10.SelectedItem = hunterholdingvariablesdogs.c10vdogs


        hunterdogs.o1.SelectedItem = hunterholdingvariablesdogs.o1vdogs
        hunterdogs.o2.SelectedItem = hunterholdingvariablesdogs.o2vdogs
        hunterdogs.o3.SelectedItem = hunterholdingvariablesdogs.o3vdogs
        hunterdogs.o4.SelectedItem = hunterholdingvariablesdogs.o4vdogs
        hunterdogs.o5.SelectedItem = hunterholdingvariablesdogs.o5vdogs
        hunterdogs.o6.SelectedItem = hunterholdingvariablesdogs.o6vdogs
        hunterdogs.o7.SelectedItem = hunterholdingvariablesdogs.o7vdogs
        hunterdogs.o8.SelectedItem = hunterholdingvariablesdogs.o8vdogs
        hunterdogs.o9.SelectedItem = hunterholdingvariablesdogs.o9vdogs
        hunterdogs.o10.SelectedItem = hunterholdingvariablesdogs.o10vdogs

        hunterdogs.s1.SelectedItem = hunterholdingvariablesdogs.s1vdogs
        hunterdogs.s2.SelectedItem = hunterholdingvariablesdogs.s2vdogs
        hunterdogs.s3.SelectedItem = hunterholdingvariablesdogs.s3vdogs
        hunterdogs.s4.SelectedItem = hunterholdingvariablesdogs.s4vdogs
        hunterdogs.s5.SelectedItem = hunterholdingvariablesdogs.s5vdogs
        hunterdogs.s6.SelectedItem = hunterholdingvariablesdogs.s6vdogs
        hunterdogs.s7.SelectedItem = hunterholdingvariablesdogs.s7vdogs
        hunterdogs.s8.SelectedItem = hunterholdingvariablesdogs.s8vdogs
        hunterdogs.s9.SelectedItem = hunterholdingvariablesdogs.s9vdogs
        hunterdogs.s10.SelectedItem = hunterholdingvariablesdogs.s10vdogs

        hunterdogs.v1.Text = hunterholdingvariablesdogs.v1vdogs
        hunterdogs.v2.Text = hunterholdingvariablesdogs.v2vdogs
        hunterdogs.v3.Text = hunterholdingvariablesdogs.v3vdogs
        hunterdogs.v4.Text = hunterholdingvariablesdogs.v4vdogs
        hunterdogs.v5.Text = hunterholdingvariablesdogs.v5vdogs
        hunterdogs.v6.Text = hunterholdingvariablesdogs.v6vdogs
        hunterdogs.v7.Text = hunterholdingvariablesdogs.v7vdogs
        hunterdogs.v8.Text = hunterholdingvariablesdogs.v8vdogs
        hunterdogs.v9.Text = hunterholdingvariablesdogs.v9vdogs
        hunterdogs.v10.Text = hunterholdingvariablesdogs.v10vdogs

        ' notes receives the text with its spaces intact. The space-stripped copy written just
        ' below replaces the stored value only after this assignment.
        hunterdogs.notes.Text = hunterholdingvariablesdogs.ss1vdogs
        ' Any exception in the parsing below skips every remaining control update without a
        ' message. For example, a Nothing notes value fails on Replace.
        Try

            ' Tags are read from comma-separated tokens with all spaces removed, so "#MIN 2, #MAX
            ' 8" yields the tokens "#MIN2" and "#MAX8".
            hunterholdingvariablesdogs.ss1vdogs = hunterholdingvariablesdogs.ss1vdogs.Replace(" ", "")
            Dim lines() As String = hunterholdingvariablesdogs.ss1vdogs.Split(",")

            Dim i1v As Integer = -1
            Dim s1v As Integer = -1
            Dim p1v As Integer = -1
            Dim p1vo As Integer = -1
            Dim o1v As Integer = -1
            Dim oa1v As Integer = -1
            Dim oc1v As Integer = -1
            Dim od1v As Integer = -1
            Dim od9v As Integer = -1

            ' These are the defaults used when a tag is missing or unreadable: minimum 1, maximum
            ' 1000, both favourite ranks 100 with "<=", and a place range of 1 to 1000. They are
            ' declared outside the loop, so a value set by an earlier token stays unless a later
            ' token sets it again.
            Dim e1v As String = 1
            Dim e2v As String = 1000
            Dim f1v As String = 100
            Dim f1vo As String = "<="
            Dim f2v As String = 100
            Dim f2vo As String = "<="
            Dim f3v As String = 1
            Dim f4v As String = 1000

            ' This is the place flag. After the loop, only the value 1 checks useplacec.
            Dim o9v As Integer = 0

            Dim i3v As Integer = 0
            For i3v = 0 To lines.Count - 1


                ' The tag positions are reset for each token, so a tag found in an earlier token
                ' cannot cause a read from a later one.
                i1v = -1
                s1v = -1
                p1v = -1
                p1vo = -1
                o1v = -1
                oa1v = -1
                oc1v = -1
                od1v = -1
                od9v = -1


                ' InStr is given the tag as the text to search and the token as the text to find.
                ' For any token longer than the tag, such as "#MIN5", it returns 0; for exactly
                ' "#MIN" it returns 1. Tokens without the tag keep -1, and the position serves
                ' only as the start offset for the Substring below.
                If lines(i3v).ToUpper.Contains("#MIN") Then
                    i1v = InStr("#MIN", lines(i3v).ToUpper)
                Else
                    i1v = -1
                End If


                If lines(i3v).ToUpper.Contains("#MAX") Then
                    s1v = InStr("#MAX", lines(i3v).ToUpper)
                Else
                    s1v = -1
                End If

                If lines(i3v).ToUpper.Contains("#FAV") Then
                    p1v = InStr("#FAV", lines(i3v).ToUpper)
                Else
                    p1v = -1
                End If

                If lines(i3v).ToUpper.Contains("#OP") Then
                    p1vo = InStr("#OP", lines(i3v).ToUpper)
                Else
                    p1vo = -1
                End If

                If lines(i3v).ToUpper.Contains("#2FAV") Then
                    o1v = InStr("#2FAV", lines(i3v).ToUpper)
                Else
                    o1v = -1
                End If

                If lines(i3v).ToUpper.Contains("#2OP") Then
                    oa1v = InStr("#2OP", lines(i3v).ToUpper)
                Else
                    oa1v = -1
                End If

                If lines(i3v).ToUpper.Contains("#PMIN") Then
                    oc1v = InStr("#PMIN", lines(i3v).ToUpper)
                Else
                    oc1v = -1
                End If

                If lines(i3v).ToUpper.Contains("#PMAX") Then
                    od1v = InStr("#PMAX", lines(i3v).ToUpper)
                Else
                    od1v = -1
                End If

                If lines(i3v).ToUpper.Contains("#PUSE") Then
                    od9v = InStr("#PUSE", lines(i3v).ToUpper)
                Else
                    od9v = -1
                End If

                ' The value is read from the tag length onward. For "#MIN5", i1v is 0, so
                ' Substring(4, 5 - 4) gives "5"; the text is meaningful only when the tag leads
                ' the token. For a bare "#MIN", i1v is 1 and Substring(5, 0) throws, which
                ' restores the default 1.
                Try
                    If i1v > -1 Then
                        e1v = lines(i3v).Substring(i1v + 4, lines(i3v).Length - 4).ToUpper
                    End If
                Catch
                    e1v = 1
                End Try

                Try
                    If s1v > -1 Then
                        e2v = lines(i3v).Substring(s1v + 4, lines(i3v).Length - 4).ToUpper
                    End If
                Catch
                    e2v = 1000
                End Try

                Try
                    If p1v > -1 Then
                        f1v = lines(i3v).Substring(p1v + 4, lines(i3v).Length - 4).ToUpper
                    End If
                Catch
                    f1v = 100
                End Try

                ' #OP is three characters long, so the operator text starts at index 3: "#OPGT"
                ' gives "GT".
                Try
                    If p1vo > -1 Then
                        f1vo = lines(i3v).Substring(p1vo + 3, lines(i3v).Length - 3).ToUpper
                    End If
                Catch
                    f1vo = "<="
                End Try

                ' #2FAV, #PMIN, #PMAX and #PUSE are five characters long and #2OP is four, so each
                ' read skips its own tag length.
                Try
                    If o1v > -1 Then
                        f2v = lines(i3v).Substring(o1v + 5, lines(i3v).Length - 5).ToUpper
                    End If
                Catch
                    f2v = 100
                End Try

                Try
                    If oa1v > -1 Then
                        f2vo = lines(i3v).Substring(oa1v + 4, lines(i3v).Length - 4).ToUpper
                    End If
                Catch
                    f2vo = "<="
                End Try

                Try
                    If oc1v > -1 Then
                        f3v = lines(i3v).Substring(oc1v + 5, lines(i3v).Length - 5).ToUpper
                    End If
                Catch
                    f3v = 1
                End Try

                Try
                    If od1v > -1 Then
                        f4v = lines(i3v).Substring(od1v + 5, lines(i3v).Length - 5).ToUpper
                    End If
                Catch
                    f4v = 1000
                End Try

                ' o9v is an Integer, so the substring is converted implicitly. Text such as "YES"
                ' fails that conversion, and the catch sets 0.
                Try
                    If od9v > -1 Then
                        o9v = lines(i3v).Substring(od9v + 5, lines(i3v).Length - 5).ToUpper
                    End If
                Catch
                    o9v = 0
                End Try

            Next

            ' Odds values are applied only when numeric; a value that is not numeric leaves the
            ' control as it was.
            If IsNumeric(e1v) Then
                hunterdogs.minodds.Value = e1v
            End If

            If IsNumeric(e2v) Then
                hunterdogs.maxodds.Value = e2v
            End If

            ' Any value other than 1 unchecks useplacec, including the default 0 when no #PUSE tag
            ' is present.
            If o9v = 1 Then
                hunterdogs.useplacec.Checked = True
            Else
                hunterdogs.useplacec.Checked = False
            End If

            If IsNumeric(f3v) Then
                hunterdogs.minodds2.Value = f3v
            End If

            If IsNumeric(f4v) Then
                hunterdogs.maxodds2.Value = f4v
            End If

            If IsNumeric(f1v) Then
                hunterdogs.userfavrank.Value = f1v
            End If

            ' EQ, LT and GT select indexes 0, 1 and 2. The default "<=" and any unrecognised text
            ' both select index 1, the same as LT.
            If f1vo = "EQ" Then
                hunterdogs.userfavop.SelectedIndex = 0
            ElseIf f1vo = "LT" Then
                hunterdogs.userfavop.SelectedIndex = 1
            ElseIf f1vo = "GT" Then
                hunterdogs.userfavop.SelectedIndex = 2
            ElseIf f1vo = "<=" Then
                hunterdogs.userfavop.SelectedIndex = 1
            Else
                hunterdogs.userfavop.SelectedIndex = 1
            End If

            If IsNumeric(f2v) Then
                hunterdogs.userfavrank2.Value = f2v
            End If

            ' The second favourite operator uses the same mapping, driven by the #2OP text.
            If f2vo = "EQ" Then
                hunterdogs.userfavop2.SelectedIndex = 0
            ElseIf f2vo = "LT" Then
                hunterdogs.userfavop2.SelectedIndex = 1
            ElseIf f2vo = "GT" Then
                hunterdogs.userfavop2.SelectedIndex = 2
            ElseIf f2vo = "<=" Then
                hunterdogs.userfavop2.SelectedIndex = 1
            Else
                hunterdogs.userfavop2.SelectedIndex = 1
            End If
        Catch

        End Try


    End Sub

    ''' <summary>
    ''' Downloads url and returns its "Preset" table parsed from XML, or an empty DataTable on
    ''' failure. Every failure path shows a toast on mainscreen, and exceptions are also written
    ''' with savelog. The message wording depends on whether the exception text carries the "remote
    ''' server returned an error" prefix that WebRequest uses for HTTP error statuses. The
    ''' cell-click handler uses this function; loadpresets uses getxmldata, which has the same body.
    ''' </summary>
    Function getsinglexmldata(url As String) As DataTable
        Dim dt As New DataTable

        Try
            ' This protocol setting is global to the process, so it also applies to every later
            ' request.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            Dim address As String = url
            Dim request As WebRequest = Nothing
            Dim response As WebResponse = Nothing
            request = WebRequest.Create(address)
            response = request.GetResponse()
            Dim oReader As New IO.StreamReader(response.GetResponseStream())
            ' The whole body is read into memory first, so the response can be closed before
            ' ReadXml runs.
            Dim txtReader As New IO.StringReader(oReader.ReadToEnd())
            oReader.Close()
            response.Close()

            Dim ds As New DataSet
            ds.ReadXml(txtReader, XmlReadMode.Auto)

            ' When the XML has no Preset table, dt stays the empty table created above. The
            ' zero-row check below then fires as well, and two identical toasts appear.
            If ds.Tables.Contains("Preset") Then
                dt = ds.Tables("Preset")
            Else
                ToastNotification.Show(mainscreen, "No Presets found. Try again later.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
            End If

            If dt.Rows.Count = 0 Then
                ToastNotification.Show(mainscreen, "No Presets found. Try again later.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
            End If
            Return dt
        Catch ex As Exception
            If ex.Message.Contains("The remote server returned an error: ") Then
                ToastNotification.Show(mainscreen, "It looks like there are no presets. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
                savelog("Preset Refresh Failed - " & ex.Message)
            Else
                ToastNotification.Show(mainscreen, "It looks like there is an error when retreiving the presets. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
                savelog("Preset Refresh Failed - Error -" & ex.Message)
            End If
        End Try

        ' This line is reached only after an exception, and callers then get the empty table
        ' unless the failure came after the Preset table was assigned.
        Return dt
    End Function

    ''' <summary>
    ''' These columns are created once per form instance and reused on every reload, which lets the
    ''' Contains checks in loadpresets tell whether they are already in the grid.
    ''' </summary>
    Dim column1 As DataGridViewButtonXColumn = New DataGridViewButtonXColumn()
    Dim column2 As DataGridViewButtonXColumn = New DataGridViewButtonXColumn()


    ''' <summary>
    ''' Downloads the full preset list, copies it into a table with fixed column names and types,
    ''' and filters and sorts it through a DataView. The view is bound to the grid, and the two
    ''' button columns are added if absent. It runs on Load, from ButtonX5, and whenever a dropdown
    ''' changes after load. A failed download yields a source table with no rows, so the grid binds
    ''' to an empty view.
    ''' </summary>
    Sub loadpresets()
        Dim dt As New DataTable

        dt = getxmldata("https://www.presetserver.example/LANTAVAN/presets/showall2dogs.php")

        Dim dtCopy As DataTable = New DataTable()
        ' dtCopy always has these eight columns, even after a failed download, so the row filter
        ' and the column widths below can always refer to them.
        dtCopy.Columns.Add("Number", GetType(Integer))

        dtCopy.Columns.Add("Name", GetType(String))
        dtCopy.Columns.Add("Info", GetType(String))
        dtCopy.Columns.Add("On_Trial", GetType(String))
        dtCopy.Columns.Add("Market", GetType(String))
        dtCopy.Columns.Add("Min_Odds", GetType(String))
        dtCopy.Columns.Add("Max_Odds", GetType(String))
        dtCopy.Columns.Add("Fav_Rank", GetType(String))

        For Each row As DataRow In dt.Rows
            Dim nrow As DataRow = dtCopy.NewRow()
            dtCopy.Rows.Add(nrow)

            ' Number is converted to Integer so that "Number ASC" sorts numerically: 2 comes
            ' before 10, where a string sort would put "10" first.
            nrow("Number") = CInt(row("Number"))
            nrow("Name") = row("Name")
            nrow("Info") = row("Info")

            ' The source columns trial and market are renamed here to On_Trial and Market, the
            ' names the row filter below uses.
            nrow("On_Trial") = row("trial")
            nrow("Market") = row("market")

            nrow("Min_Odds") = row("Min_Odds")
            nrow("Max_Odds") = row("Max_Odds")
            nrow("Fav_Rank") = row("Fav_Rank")

        Next

        Dim dv As DataView = New DataView(dtCopy)

        Dim savestring As String = ""

        ' Trial indexes 0 and 1 filter on the selected item's text. Every other index uses "<>
        ' 'Dummy'", which keeps any row whose value is not the literal Dummy. For example, trial
        ' index 1 with market index 0 gives "On_Trial = '<item text>' AND Market <> 'Dummy'".
        If trialdrop.SelectedIndex = 0 Or trialdrop.SelectedIndex = 1 Then
            savestring = "On_Trial = '" & trialdrop.SelectedItem.ToString & "' AND "
        ElseIf trialdrop.SelectedIndex = 3 Then
            savestring = "On_Trial <> 'Dummy' AND "
        Else
            savestring = "On_Trial <> 'Dummy' AND "
        End If

        ' Market index 0 acts as no market filter; any other index matches the item text exactly.
        If marketdrop.SelectedIndex = 0 Then
            savestring = savestring & "Market <> 'Dummy'"
        Else
            savestring = savestring & "Market = '" & marketdrop.SelectedItem.ToString & "'"
        End If


        dv.RowFilter = savestring

        ' Every grid column is made NotSortable below, so this order is the one users see.
        dv.Sort = "Number ASC"

        displaypresets.DataSource = dv


        ' This guard stops repeated loadpresets calls from adding a second copy of the same
        ' column.
        If displaypresets.Columns.Contains(column1) Then
        Else
            displaypresets.Columns.Add(column1)
        End If

        ' With UseColumnTextForButtonValue off, the button caption comes from each cell's value,
        ' which displaypresets_Paint fills in.
        column1.UseColumnTextForButtonValue = False
        column1.Style = eDotNetBarStyle.Office2007
        column1.DisplayIndex = 0
        column1.Width = 80

        column1.FlatStyle = FlatStyle.Standard
        column1.DefaultCellStyle.ForeColor = Color.Navy
        column1.Text = "Load Preset"





        If displaypresets.Columns.Contains(column2) Then
        Else
            displaypresets.Columns.Add(column2)
        End If

        column2.UseColumnTextForButtonValue = False
        column2.Style = eDotNetBarStyle.VS2005
        ' The view supplies eight columns and column1 takes display index 0, so index 9 places
        ' this button last of the ten.
        column2.DisplayIndex = 9


        column2.FlatStyle = FlatStyle.Standard
        column2.ColorTable = eButtonColor.Flat
        column2.DefaultCellStyle.ForeColor = Control.DefaultForeColor
        column2.Image = ImageList1.Images(0)
        column2.Text = "Import Example System Settings"


        ' Widths and the header text are looked up by the dtCopy column names. Any failure here is
        ' ignored, and the grid keeps its default layout.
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
                ' Clearing the current cell leaves no row highlighted after binding.
                displaypresets.CurrentCell = Nothing

            Catch

            End Try
        Catch

        End Try

        displaypresets.DefaultCellStyle.WrapMode = DataGridViewTriState.True

        ' Sorting is turned off for every column, the button columns included, so header clicks
        ' cannot change the Number ASC order.
        For Each column As DataGridViewColumn In displaypresets.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' This shows the grid's row count after the filter has been applied.
        count.Text = displaypresets.RowCount

    End Sub

    ''' <summary>
    ''' Writes each button caption into every row's cell on each repaint, because the columns do not
    ''' use their Text as the cell value. Rows from a new binding get their captions on the next
    ''' paint. A column not yet in the grid has Index -1, so Cells throws and the catch skips that
    ''' column.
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
    ''' Performs the same download and parse as getsinglexmldata; loadpresets uses it for the full
    ''' preset list.
    ''' </summary>
    Function getxmldata(url As String) As DataTable
        Dim dt As New DataTable

        Try
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            Dim address As String = url
            Dim request As WebRequest = Nothing
            Dim response As WebResponse = Nothing
            request = WebRequest.Create(address)
            response = request.GetResponse()
            Dim oReader As New IO.StreamReader(response.GetResponseStream())
            Dim txtReader As New IO.StringReader(oReader.ReadToEnd())
            oReader.Close()
            response.Close()

            Dim ds As New DataSet
            ds.ReadXml(txtReader, XmlReadMode.Auto)

            If ds.Tables.Contains("Preset") Then
                dt = ds.Tables("Preset")
            Else
                ToastNotification.Show(mainscreen, "No Presets found. Try again later.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
            End If

            If dt.Rows.Count = 0 Then
                ToastNotification.Show(mainscreen, "No Presets found. Try again later.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
            End If
            Return dt
        Catch ex As Exception
            If ex.Message.Contains("The remote server returned an error: ") Then
                ToastNotification.Show(mainscreen, "It looks like there are no presets. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
                savelog("Preset Refresh Failed - " & ex.Message)
            Else
                ToastNotification.Show(mainscreen, "It looks like there is an error when retreiving the presets. Try again later. A copy of any errors has been written to the daily log.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.TopCenter)
                savelog("Preset Refresh Failed - Error -" & ex.Message)
            End If
        End Try

        Return dt
    End Function


    ''' <summary>
    ''' Reloads the list with the current dropdown filters.
    ''' </summary>
    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        loadpresets()


    End Sub

    ''' <summary>
    ''' Handles the two button columns, and both need isregistered and use the row's Number to fetch
    ''' that one preset. For column1, the preset's Settings XML is applied to the hunterdogs form
    ''' and this form closes. For column2, its System_Settings XML is imported after the user picks
    ''' a target in presetschoose.
    ''' </summary>
    Private Sub displaypresets_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles displaypresets.CellContentClick
        ' RowIndex > -1 excludes the header row, and clicks in any other column fall through both
        ' blocks.
        If e.ColumnIndex = column1.Index And e.RowIndex > -1 Then

            If Not isregistered Then
                Using New Centered_MessageBox(Me)
                    MessageBox.Show("This section is only available to Registered Users of The Bet Machine")
                End Using
                Exit Sub
            End If

            Dim row As Integer = e.RowIndex

            Try
                Try

                    Dim number As String = displaypresets.Rows(e.RowIndex).Cells("Number").Value.ToString

                    Dim url As String = "https://www.presetserver.example/LANTAVAN/presets/showonedogs.php?number=" & number

                    ' If the server returns no Preset rows, dt is empty and Rows(0) below throws.
                    ' The user then sees both the toast from getsinglexmldata and the error box
                    ' below.
                    Dim dt As DataTable = getsinglexmldata(url)

                    Dim ss1v As String = dt.Rows(0)("Settings")
                    ' The preset XML stores comparison operators as bare element text, which
                    ' ReadXml would reject, so they are escaped before parsing. For example,
                    ' "<o1><=</o1>" becomes "<o1>&lt;=</o1>" and "<o1><></o1>" becomes
                    ' "<o1>&lt;&gt;</o1>". Each pattern starts with the closing ">" of an opening
                    ' tag so that ordinary tag boundaries are left alone.
                    ss1v = ss1v.Replace("><<", ">&lt;<")
                    ss1v = ss1v.Replace(">><", ">&gt;<")
                    ss1v = ss1v.Replace("><><", ">&lt;&gt;<")
                    ss1v = ss1v.Replace("><=", ">&lt;=")
                    ss1v = ss1v.Replace(">>=", ">&gt;=")
                    ' This replacement also drops the surrounding spaces: "A & B" becomes
                    ' "A&amp;B".
                    ss1v = ss1v.Replace(" & ", "&amp;")

                    Dim d1s As DataSet = New DataSet()

                    d1s.ReadXml(New IO.StringReader(ss1v))

                    Dim d1t As DataTable = New DataTable
                    d1t.Columns.Clear()
                    d1t.Rows.Clear()

                    ' If the XML has no HunterDogs table, d1t is Nothing and savetovariables
                    ' throws on it. The catch below then shows the error box, and nothing is
                    ' applied.
                    d1t = d1s.Tables("HunterDogs")


                    ' The order matters here: savetovariables fills hunterholdingvariablesdogs,
                    ' and updatedisplay reads those fields to set the controls.
                    savetovariables(d1t)
                    updatedisplay()

                    ToastNotification.Show(hunter, "Settings added !", Nothing, 3000, eToastGlowColor.Red, eToastPosition.BottomRight)

                    ' The toast above goes to the hunter form because this form closes here.
                    Close()
                Catch ex As Exception
                    Using New Centered_MessageBox(Me)
                        MessageBox.Show("Error Retreiving Preset Details !")
                    End Using
                End Try

            Finally
            End Try



        End If

        If e.ColumnIndex = column2.Index And e.RowIndex > -1 Then

            If Not isregistered Then
                Using New Centered_MessageBox(Me)
                    MessageBox.Show("This section is only available to Registered Users of The Bet Machine")
                End Using
                Exit Sub
            End If

            Dim row As Integer = e.RowIndex

            Try
                Try

                    Dim number As String = displaypresets.Rows(e.RowIndex).Cells("Number").Value.ToString

                    Dim url As String = "https://www.presetserver.example/LANTAVAN/presets/showonedogs.php?number=" & number

                    Dim dt As DataTable = getsinglexmldata(url)

                    ' This branch parses System_Settings as it is, without the operator escaping
                    ' that the Settings branch applies.
                    Dim ss1v As String = dt.Rows(0)("System_Settings")

                    Dim d1s As DataSet = New DataSet()

                    d1s.ReadXml(New IO.StringReader(ss1v))

                    ' whichsystem is reset before the dialog, and the import runs only if it is
                    ' non-zero once presetschoose closes. This stops a value left from an earlier
                    ' choice from carrying over.
                    whichsystem = 0
                    presetschoose.ShowDialog()
                    If whichsystem = 0 Then
                        Exit Sub
                    End If

                    ' Tables("System") returns Nothing when the parsed XML has no System table.
                    universal.importdata(d1s.Tables("System"), whichsystem, 0)
                    ToastNotification.Show(Me, "System Settings Added !", Nothing, 3000, eToastGlowColor.Red, eToastPosition.BottomRight)

                Catch ex As Exception
                    Using New Centered_MessageBox(Me)
                        MessageBox.Show("Error Retreiving Settings Details !")
                    End Using
                End Try

            Finally
            End Try



        End If

    End Sub

    ''' <summary>
    ''' This stays True until the Load handler has set both dropdowns, so their change handlers skip
    ''' loading during that setup.
    ''' </summary>
    Private firstload As Boolean = True

    ''' <summary>
    ''' After load, any change of either dropdown downloads the list again and reapplies both
    ''' filters.
    ''' </summary>
    Private Sub trialdrop_SelectedIndexChanged(sender As Object, e As EventArgs) Handles trialdrop.SelectedIndexChanged
        If firstload Then Exit Sub
        loadpresets()
    End Sub

    Private Sub marketdrop_SelectedIndexChanged(sender As Object, e As EventArgs) Handles marketdrop.SelectedIndexChanged
        If firstload Then Exit Sub
        loadpresets()
    End Sub
End Class
