Imports System.Text
Imports BettingAssistantBetdaqCom
Imports BettingAssistantCom
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports DevComponents.DotNetBar
Imports System.Threading
Imports System.Net
Imports Microsoft.AspNet.SignalR.Client.Hubs
Imports DevComponents.DotNetBar.Rendering
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports System.Data.SQLite
Imports ZedGraph
Imports System.Collections.Concurrent
Imports System.Data.Common
Imports DevComponents.AdvTree
Imports Newtonsoft.Json

Partial Public Class hunter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the racecards/results query from up to ten filter slots plus the date, odds and
    ''' favourite-rank limits. It sends the query, then returns the rows with level-stake win and
    ''' place profit columns added. When usedisplay is True the slots are read from the form
    ''' controls. Otherwise they come from the stored f1v to f10v slot fields, so a query can run
    ''' without the controls. On any exception a toast is shown and racecardsdt is returned as it
    ''' stood. If the request itself failed, that is the empty table created here.
    ''' </summary>
    Overridable Function runqueryback(usedisplay As Boolean) As DataTable
        ' Every filter, include and limit below is appended to this one string, which ends up as
        ' the complete request URL. The order of the appends is the order in which the service
        ' receives the parameters.
        Dim parameterstring As String
        ' The first filter is appended with "?", so mainurl must not already carry a query string.
        parameterstring = mainurl
        ' A new table on each call, so nothing from an earlier query carries into this one. It is
        ' replaced wholesale once the response has been parsed.
        Dim racecardsdt As New DataTable
        ' The upper bound is the day after the end date, compared with le, so races at any time on
        ' the end date are included. A race timed exactly at midnight of the following day also
        ' falls inside the bound.
        parameterstring = parameterstring & "?filter=DateTime,le," & DateTimePicker2.Value.AddDays(1).ToString("yyyy-MM-dd")
        ' Both bounds send only the date in yyyy-MM-dd form, so any time of day the pickers hold
        ' is dropped. Choosing the same day in both pickers still covers that whole day, because
        ' the upper bound is the next day.
        parameterstring = parameterstring & "&filter=DateTime,ge," & DateTimePicker1.Value.ToString("yyyy-MM-dd")

        ' The ten slot blocks in each branch are identical apart from their sources. A change to
        ' how one slot builds its filter has to be repeated in all twenty.
        If usedisplay = True Then
            ' An unticked slot adds nothing. Slots are appended in order 1 to 10, so two ticked
            ' slots on the same field produce two filters on that field.
            If f1.Checked = True Then
                ' parm becomes the field name written into the filter, op holds the raw operator
                ' from whichop, and rv holds the value after encoding and any remapping.
                Dim parm, op, rv, crec As String
                ' Whatever returncriteria returns is written verbatim between filter= and the
                ' operator. For true/false criteria it also becomes the value.
                parm = returncriteria(c1.SelectedItem)
                ' whichop takes the criterion and the three operator selectors, and returnop turns
                ' the result into the service's operator token. That token is then what whichop2,
                ' whichop3 and whichop4 remap.
                op = whichop(c1.SelectedItem, o1.SelectedItem, s1.SelectedItem, t1.SelectedItem)
                ' rop, not op, is what every later test and every append uses. op is read only
                ' here.
                Dim rop As String = returnop(op)
                ' Only encodeamp changes the typed text before it goes into the URL. It runs
                ' before the Di, RaceType, RaceCountry and RaceSurface checks, so those checks see
                ' the encoded text.
                rv = encodeamp(v1.Text)
                ' For true/false criteria the typed value is ignored and rv becomes the criterion
                ' name from returncriteria. That name is what the RaceType, RaceCountry and
                ' RaceSurface checks below test. Typed text containing one of those words takes
                ' the same remapping.
                If truefalsearray.Contains(c1.SelectedItem) Then rv = parm
                ' Only an exact "Di" is changed here. Longer values that contain it pass through
                ' as typed.
                If rv = "Di" Then rv = "D"
                ' These remaps must run before the RaceName branches below. A RaceType value
                ' becomes a RaceName filter and then takes the in/nin/LIST splitting with the
                ' operator that whichop2 returns.
                If rv.Contains("RaceType") Then
                    ' From here the slot is treated as a RaceName filter, and that is what routes
                    ' it into the splitting branches below.
                    parm = "RaceName"
                    ' Replace removes every occurrence of RaceType and Trim drops the surrounding
                    ' spaces, so RaceType X leaves X. A value that was only RaceType leaves an
                    ' empty string, which is still sent as a filter with an empty value.
                    rv = rv.Replace("RaceType", "").Trim
                    ' whichop2 receives the token that returnop already produced, and its result
                    ' replaces rop. It therefore works on service tokens, not on the labels shown
                    ' in the selectors.
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    ' Only the first of the three remap checks that matches takes effect, so a
                    ' value containing both RaceType and RaceCountry is handled as RaceType.
                    parm = "RaceClass"
                    ' Assigning 0 to this String gives "0", so the filter is sent as RaceClass
                    ' with the value 0.
                    rv = 0
                    ' The whichop3 result replaces rop. With parm now RaceClass, none of the
                    ' RaceName branches can match, so this filter always takes the single-filter
                    ' path.
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    ' Whatever else the value held, the filter becomes RaceMeet with the fixed
                    ' value AW.
                    parm = "RaceMeet"
                    rv = "AW"
                    ' The whichop4 result replaces rop. Because parm is RaceMeet, this filter also
                    ' always leaves through the single-filter Else branch.
                    rop = whichop4(rop)
                End If
                ' For RaceName only, in and nin become cs and ncs, with one filter per
                ' comma-separated item. Several items get numbered keys filter1, filter2 and so
                ' on, while a single item uses a plain filter key. The numbered keys are the only
                ' thing that sets this branch apart from LIST(AND) below, which repeats plain
                ' filter keys with the same cs operator. Numbering restarts at 1 in every slot, so
                ' two such slots emit the same numbered keys.
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    ' The two translations run one after the other. Once in has become cs the nin
                    ' test can no longer match, so each token changes at most once.
                    If rop = "in" Then
                        ' Outside RaceName, in and nin are not translated and go to the plain
                        ' single filter below.
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    ' Items are not trimmed, so "a, b" sends " b" with its leading space. Empty
                    ' text still yields one empty item, and therefore one filter with an empty
                    ' value. Because encodeamp has already run, the items are split after
                    ' ampersand encoding.
                    Dim rvarray() As String = rv.Split(",")
                    ' x only indexes the items. The filter keys count from x + 1.
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        ' Example: rv a,b with rop cs gives
                        ' &filter1=RaceName,cs,a&filter2=RaceName,cs,b, while rv a alone gives
                        ' &filter=RaceName,cs,a.
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            ' Addition binds tighter than the & operator, so x + 1 is summed first
                            ' and the key reads filter1, filter2 and so on.
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    ' LIST(AND) splits on commas the same way, but cs is written literally into
                    ' each appended filter, so rop itself does not appear in the items.
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        ' Example: rv a,b gives &filter=RaceName,cs,a&filter=RaceName,cs,b, the
                        ' same field twice under the same key.
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    ' The negated list works like LIST(AND) with ncs written in place of cs.
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        ' Example: rv a,b gives &filter=RaceName,ncs,a&filter=RaceName,ncs,b.
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    ' Every other operator gets the value in one piece with its commas kept. This
                    ' is the same shape as the win,bt,min,max filter added further down.
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If

            ' Slot 2 follows the same steps as slot 1, reading the c2, o2, s2, t2 and v2 controls.
            If f2.Checked = True Then
                Dim parm, op, rv, crec As String
                ' Nothing carries over from slot 1. parm, op, rv and rop are declared afresh
                ' inside this If block, so each slot starts from its own selectors.
                parm = returncriteria(c2.SelectedItem)
                op = whichop(c2.SelectedItem, o2.SelectedItem, s2.SelectedItem, t2.SelectedItem)
                Dim rop As String = returnop(op)
                rv = encodeamp(v2.Text)
                If truefalsearray.Contains(c2.SelectedItem) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                ' Example for this slot: a RaceName criterion whose operator gives nin, with v2
                ' reading a, is sent as &filter=RaceName,ncs,a because there is only one item.
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If

            ' Slot 3 repeats the slot 1 steps with c3, o3, s3, t3 and v3. Its filters land after
            ' any from slots 1 and 2.
            If f3.Checked = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c3.SelectedItem)
                op = whichop(c3.SelectedItem, o3.SelectedItem, s3.SelectedItem, t3.SelectedItem)
                Dim rop As String = returnop(op)
                rv = encodeamp(v3.Text)
                If truefalsearray.Contains(c3.SelectedItem) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    ' Example: any value containing RaceSurface is sent as &filter=RaceMeet, then
                    ' the whichop4 token, then AW. The rest of the typed text is discarded.
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Slot 4 reads c4, o4, s4, t4 and v4 and appends after slots 1 to 3.
            If f4.Checked = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c4.SelectedItem)
                op = whichop(c4.SelectedItem, o4.SelectedItem, s4.SelectedItem, t4.SelectedItem)
                Dim rop As String = returnop(op)
                rv = encodeamp(v4.Text)
                If truefalsearray.Contains(c4.SelectedItem) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    ' Example: any value containing RaceCountry is sent as RaceClass with the
                    ' value 0 and the whichop3 token, whatever country text was typed.
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Slot 5 reads c5, o5, s5, t5 and v5.
            If f5.Checked = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c5.SelectedItem)
                op = whichop(c5.SelectedItem, o5.SelectedItem, s5.SelectedItem, t5.SelectedItem)
                Dim rop As String = returnop(op)
                rv = encodeamp(v5.Text)
                If truefalsearray.Contains(c5.SelectedItem) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    ' Example: v5 x,y,z on a RaceName in operator gives three items and therefore
                    ' filter1, filter2 and filter3 with cs, one item each.
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Slot 6 reads c6, o6, s6, t6 and v6.
            If f6.Checked = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c6.SelectedItem)
                op = whichop(c6.SelectedItem, o6.SelectedItem, s6.SelectedItem, t6.SelectedItem)
                Dim rop As String = returnop(op)
                rv = encodeamp(v6.Text)
                If truefalsearray.Contains(c6.SelectedItem) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    ' Example: if returncriteria gives field F, returnop gives ge and v6 is 3,
                    ' this appends &filter=F,ge,3.
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Slot 7 reads c7, o7, s7, t7 and v7.
            If f7.Checked = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c7.SelectedItem)
                op = whichop(c7.SelectedItem, o7.SelectedItem, s7.SelectedItem, t7.SelectedItem)
                Dim rop As String = returnop(op)
                rv = encodeamp(v7.Text)
                If truefalsearray.Contains(c7.SelectedItem) Then rv = parm
                ' Only the exact text Di is changed. Something like Dix, or Di with surrounding
                ' spaces, is left as typed.
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Slot 8 reads c8, o8, s8, t8 and v8.
            If f8.Checked = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c8.SelectedItem)
                op = whichop(c8.SelectedItem, o8.SelectedItem, s8.SelectedItem, t8.SelectedItem)
                Dim rop As String = returnop(op)
                rv = encodeamp(v8.Text)
                ' For a true/false criterion whose field name F contains none of the three remap
                ' words, the filter becomes F, then the operator token, then F again as its value.
                If truefalsearray.Contains(c8.SelectedItem) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Slot 9 reads c9, o9, s9, t9 and v9.
            If f9.Checked = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c9.SelectedItem)
                op = whichop(c9.SelectedItem, o9.SelectedItem, s9.SelectedItem, t9.SelectedItem)
                Dim rop As String = returnop(op)
                rv = encodeamp(v9.Text)
                If truefalsearray.Contains(c9.SelectedItem) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    ' Example: if whichop2 returns in, a value of RaceType a,b reaches the split
                    ' as a,b and is sent as filter1 and filter2 on RaceName with cs.
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Slot 10 reads c10, o10, s10, t10 and v10 and is the last slot of the form branch.
            If f10.Checked = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c10.SelectedItem)
                op = whichop(c10.SelectedItem, o10.SelectedItem, s10.SelectedItem, t10.SelectedItem)
                Dim rop As String = returnop(op)
                rv = encodeamp(v10.Text)
                If truefalsearray.Contains(c10.SelectedItem) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    ' Everything after this branch runs in both modes.
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
        Else

            ' Stored-value branch: the same steps as the form branch, with each slot's enable
            ' flag, criterion, selectors and value taken from the f/c/o/s/t/v fields.
            If f1v = True Then
                ' Even in this branch the date pickers, odds and rank selectors, whichdata,
                ' useplacec and comvalue are still read from the form. Only the ten filter slots
                ' come from the stored fields.
                Dim parm, op, rv, crec As String
                ' For this branch to build the same URL as the form branch, c1v, o1v, s1v and t1v
                ' must hold the same values the selectors would give. They go to returncriteria,
                ' whichop and the truefalsearray test in place of SelectedItem.
                parm = returncriteria(c1v)
                op = whichop(c1v, o1v, s1v, t1v)
                Dim rop As String = returnop(op)
                ' v1v takes the place of v1.Text and goes through the same encodeamp step before
                ' any remapping.
                rv = encodeamp(v1v)
                If truefalsearray.Contains(c1v) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    ' As in the form branch, a stored value containing RaceCountry always becomes
                    ' RaceClass 0.
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    ' A stored v1v of a,b on a RaceName in or nin operator is split into two
                    ' numbered filters, just as typed text would be.
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If

            ' Stored slot 2 reads c2v, o2v, s2v, t2v and v2v, and its variables are scoped to this
            ' block.
            If f2v = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c2v)
                op = whichop(c2v, o2v, s2v, t2v)
                Dim rop As String = returnop(op)
                rv = encodeamp(v2v)
                If truefalsearray.Contains(c2v) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If

            ' Stored slot 3 reads c3v, o3v, s3v, t3v and v3v.
            If f3v = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c3v)
                op = whichop(c3v, o3v, s3v, t3v)
                Dim rop As String = returnop(op)
                rv = encodeamp(v3v)
                If truefalsearray.Contains(c3v) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Stored slot 4 reads c4v, o4v, s4v, t4v and v4v.
            If f4v = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c4v)
                op = whichop(c4v, o4v, s4v, t4v)
                Dim rop As String = returnop(op)
                rv = encodeamp(v4v)
                If truefalsearray.Contains(c4v) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Stored slot 5 reads c5v, o5v, s5v, t5v and v5v.
            If f5v = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c5v)
                op = whichop(c5v, o5v, s5v, t5v)
                Dim rop As String = returnop(op)
                rv = encodeamp(v5v)
                If truefalsearray.Contains(c5v) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Stored slot 6 reads c6v, o6v, s6v, t6v and v6v.
            If f6v = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c6v)
                op = whichop(c6v, o6v, s6v, t6v)
                Dim rop As String = returnop(op)
                rv = encodeamp(v6v)
                If truefalsearray.Contains(c6v) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Stored slot 7 reads c7v, o7v, s7v, t7v and v7v.
            If f7v = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c7v)
                op = whichop(c7v, o7v, s7v, t7v)
                Dim rop As String = returnop(op)
                rv = encodeamp(v7v)
                If truefalsearray.Contains(c7v) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Stored slot 8 reads c8v, o8v, s8v, t8v and v8v.
            If f8v = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c8v)
                op = whichop(c8v, o8v, s8v, t8v)
                Dim rop As String = returnop(op)
                rv = encodeamp(v8v)
                If truefalsearray.Contains(c8v) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Stored slot 9 reads c9v, o9v, s9v, t9v and v9v.
            If f9v = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c9v)
                op = whichop(c9v, o9v, s9v, t9v)
                Dim rop As String = returnop(op)
                rv = encodeamp(v9v)
                If truefalsearray.Contains(c9v) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If
            ' Stored slot 10 reads c10v, o10v, s10v, t10v and v10v and is the last slot of this
            ' branch.
            If f10v = True Then
                Dim parm, op, rv, crec As String
                parm = returncriteria(c10v)
                op = whichop(c10v, o10v, s10v, t10v)
                Dim rop As String = returnop(op)
                rv = encodeamp(v10v)
                If truefalsearray.Contains(c10v) Then rv = parm
                If rv = "Di" Then rv = "D"
                If rv.Contains("RaceType") Then
                    parm = "RaceName"
                    rv = rv.Replace("RaceType", "").Trim
                    rop = whichop2(rop)
                ElseIf rv.Contains("RaceCountry") Then
                    parm = "RaceClass"
                    rv = 0
                    rop = whichop3(rop)
                ElseIf rv.Contains("RaceSurface") Then
                    parm = "RaceMeet"
                    rv = "AW"
                    rop = whichop4(rop)
                End If
                If parm = "RaceName" And (rop = "in" Or rop = "nin") Then
                    If rop = "in" Then
                        rop = "cs"
                    End If
                    If rop = "nin" Then
                        rop = "ncs"
                    End If
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        If rvarray.Count = 1 Then
                            parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rvarray(x)
                        Else
                            parameterstring = parameterstring & "&filter" & x + 1 & "=" & parm & "," & rop & "," & rvarray(x)
                        End If
                    Next
                ElseIf parm = "RaceName" And rop = "LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",cs," & rvarray(x)
                    Next
                ElseIf parm = "RaceName" And rop = "NOT LIST(AND)" Then
                    Dim rvarray() As String = rv.Split(",")
                    Dim x As Integer = 0
                    For x = 0 To rvarray.Count - 1
                        parameterstring = parameterstring & "&filter=" & parm & ",ncs," & rvarray(x)
                    Next
                Else
                    parameterstring = parameterstring & "&filter=" & parm & "," & rop & "," & rv
                End If
            End If

        End If
        ' This is a substring test over the whole URL, so a filter value that merely contains
        ' ProvRank also adds the PriceD limit.
        If parameterstring.Contains("ProvRank") Then
            ' This is appended at most once, however many slots mention ProvRank, and it always
            ' follows every slot filter.
            parameterstring = parameterstring & "&filter=PriceD,lt,1000"
        End If
        ' The includes are chosen by the whichdata selection. Index 0 takes the full set and any
        ' other index takes the abbreviated set.
        If whichdata.SelectedIndex = 0 Then
            ' addincludesback receives the URL built so far, and its return value replaces it.
            ' Whatever it adds therefore sits between the slot filters and the odds filters.
            parameterstring = addincludesback(parameterstring)
        Else
            ' Any index other than 0, including -1 when nothing is selected, takes the abbreviated
            ' includes.
            parameterstring = addincludesbackabbrev(parameterstring)
        End If

        ' The win filters are added on every query, whatever the slots contain.
        parameterstring = parameterstring & "&filter=win,nis"
        ' The NumericUpDown values are converted with the invariant culture, so a decimal point
        ' is always written and never joins the field separators.
        parameterstring = parameterstring & "&filter=win,bt," & minodds.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & maxodds.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        ' The place odds range is applied only when useplacec is ticked. Otherwise place prices
        ' are not limited.
        If useplacec.Checked = True Then
            ' Example: a place range of 1.5 to 4 adds place,bt with the lower bound first and the
            ' upper bound second, just as the win range does.
            parameterstring = parameterstring & "&filter=place,bt," & minodds2.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & maxodds2.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        Else
        End If
        ' Both favourite-rank filters are always sent. Any selection other than "=" or "<=",
        ' including none, gives ge. Together they can set a band, for example ge 1 with le 3 for
        ' ranks 1 to 3.
        If userfavop.SelectedItem = "=" Then
            ' Example: = with rank 2 adds &filter=FavRank,eq,2.
            parameterstring = parameterstring & "&filter=FavRank,eq," & userfavrank.Value
        ElseIf userfavop.SelectedItem = "<=" Then
            ' Example: <= with rank 3 adds &filter=FavRank,le,3, an upper bound.
            parameterstring = parameterstring & "&filter=FavRank,le," & userfavrank.Value
        Else
            ' A blank selection still sends ge with the current rank. A rank of 1 gives
            ' FavRank,ge,1, a lower bound of 1.
            parameterstring = parameterstring & "&filter=FavRank,ge," & userfavrank.Value
        End If
        ' The second pair works the same way on userfavop2 and userfavrank2. Both pairs are
        ' appended, so the service receives two FavRank conditions on every query.
        If userfavop2.SelectedItem = "=" Then
            parameterstring = parameterstring & "&filter=FavRank,eq," & userfavrank2.Value
        ElseIf userfavop2.SelectedItem = "<=" Then
            parameterstring = parameterstring & "&filter=FavRank,le," & userfavrank2.Value
        Else
            parameterstring = parameterstring & "&filter=FavRank,ge," & userfavrank2.Value
        End If

        ' Rows come back in ascending date order, and the number returned is capped at
        ' limitamount.
        parameterstring = parameterstring & "&order=DateTime,asc&size=" & limitamount

        ' Only the request, parsing and profit steps are guarded. An exception while building the
        ' URL above is not caught here and goes to the caller.
        Try
            ' ServicePointManager is process-wide, so this pins every later request in the
            ' application to TLS 1.2.
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
            ' This local shadows the class field mainurl inside the Try. The field keeps its base
            ' address.
            Dim mainurl As String = parameterstring
            ' Both start as Nothing and are set below. The response is disposed by the Using block
            ' once its body has been read.
            Dim myHttpWebRequest As System.Net.WebRequest = Nothing
            Dim myHttpWebResponse As System.Net.WebResponse = Nothing
            ' WebRequest.Create chooses the request type from the URL's scheme. A malformed URL
            ' throws here and ends in the generic error toast.
            myHttpWebRequest =
                System.Net.WebRequest.Create(mainurl)

            ' Basic credentials are built by hand from apiuser and apikey as ASCII, so any
            ' non-ASCII character in them is sent as "?". USER, SERIALID and TYPE are sent
            ' alongside.
            myHttpWebRequest.Headers.Add("Authorization", "Basic " + Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(apiuser & ":" & apikey)))
            ' email and serialid go out as custom headers on each query, next to the Basic
            ' credentials.
            myHttpWebRequest.Headers("USER") = email
            myHttpWebRequest.Headers("SERIALID") = serialid
            ' Specify 1 for Racecards / Results API 
            myHttpWebRequest.Headers("TYPE") = "1"
            ' Timeout covers getting the response. A reply slower than 5 seconds throws and ends
            ' in the generic error toast below.
            myHttpWebRequest.Timeout = 5000

            ' The timing covers only GetResponse, not reading the body, parsing or the profit
            ' loop.
            Dim queryWatch As New Stopwatch
            queryWatch.Start()
            ' GetResponse throws a WebException for an HTTP error status, so an error reply never
            ' reaches the parsing below. The status code appears in the exception message, which
            ' the Catch inspects.
            myHttpWebResponse = myHttpWebRequest.GetResponse()
            queryWatch.Stop()
            ' The timing toast appears as soon as the response arrives. It is still shown when
            ' parsing or the profit loop later fails, and the error toast then follows it.
            ToastNotification.Show(Me, "Query Time = " & queryWatch.ElapsedMilliseconds & " Milliseconds", Nothing, 3000, eToastGlowColor.Green, eToastPosition.TopLeft)

            Dim responsestring As String = ""
            ' The whole body is read into responsestring before parsing, and disposing the
            ' response afterwards releases the connection.
            Using myHttpWebResponse
                Using reader As New System.IO.StreamReader(myHttpWebResponse.GetResponseStream())
                    responsestring = reader.ReadToEnd
                End Using
            End Using
            ' The parsed table replaces the empty one. From here on, a failure returns this parsed
            ' table rather than the empty one.
            racecardsdt = GetDataTableFromJsonStringRaceCards(responsestring)
            ' updateschema runs on the parsed table before anything else touches it. The profit
            ' loop reads the win, place, result and result_place columns by name.
            racecardsdt = updateschema(racecardsdt)
            ' Horse is moved to the first column only when the response includes it.
            If racecardsdt.Columns.Contains("Horse") Then
                ' SetOrdinal moves the other columns one place to the right and keeps their
                ' relative order.
                racecardsdt.Columns("Horse").SetOrdinal(0)
            End If
            ' The two profit columns are added only when rows came back, so an empty result has
            ' neither column. If the response already carries columns with these names, they are
            ' reused and their values overwritten row by row.
            If racecardsdt.Rows.Count > 0 Then
                ' The empty Then branch leaves an existing column as it is.
                If racecardsdt.Columns.Contains("£1_Profit") = True Then

                Else
                    ' Profit columns are Double, so the 0 and -1 set below are stored as numbers.
                    racecardsdt.Columns.Add("£1_Profit", GetType(System.Double))
                End If

                ' The place column is handled the same way as the win column.
                If racecardsdt.Columns.Contains("£1_Profit Place") = True Then

                Else
                    racecardsdt.Columns.Add("£1_Profit Place", GetType(System.Double))
                End If

                ' Rows are updated in place by index. None are added or removed, so Rows.Count
                ' stays fixed throughout the loop.
                Dim x As Integer = 0
                For x = 0 To racecardsdt.Rows.Count - 1
                    ' Win profit is filled only when both win and result are present. Place profit
                    ' is worked out inside the non-null result branch, so a row with no win price
                    ' or no result leaves "£1_Profit Place" untouched. On a newly added column
                    ' that value stays DBNull, so readers of this column must allow for it.
                    If IsDBNull(racecardsdt.Rows(x).Item("win")) Then
                        ' With no win price the runner is booked at 0, neither profit nor loss.
                        racecardsdt.Rows(x).Item("£1_Profit") = 0
                    Else
                        If IsDBNull(racecardsdt.Rows(x).Item("result")) Then
                            ' With no result the win profit is also 0, and the place side is not
                            ' reached for this row.
                            racecardsdt.Rows(x).Item("£1_Profit") = 0
                        Else
                            ' Only a result equal to 1 counts as a win. Every other non-null value
                            ' is booked as a -1 loss. The comparison is late-bound on the cell
                            ' object.
                            If racecardsdt.Rows(x).Item("result") = 1 Then
                                Dim tempd As Double
                                ' Decimal odds include the stake, so subtracting 1 gives the gross
                                ' win on a one-unit stake. Example: win 3.0 gives 2.0 before
                                ' commission.
                                tempd = CDbl(racecardsdt.Rows(x).Item("win")) - 1
                                ' Commission is a percentage taken off winnings only, and the
                                ' figure is rounded to 2 places using Math.Round's default to-even
                                ' rule. Example: win 5.0 with comvalue 5 gives 4.0 - 0.2 = 3.8. A
                                ' loss stays at -1 with no commission.
                                tempd = Math.Round(tempd - (tempd / 100 * comvalue.Value), 2)
                                racecardsdt.Rows(x).Item("£1_Profit") = tempd
                            Else
                                ' Example: a result of 2, or any value other than 1, books -1
                                ' whatever the odds were.
                                racecardsdt.Rows(x).Item("£1_Profit") = -1
                            End If

                            ' The place side is reached for every row that has both a win price
                            ' and a result, whether the win bet won or lost.
                            If IsDBNull(racecardsdt.Rows(x).Item("place")) Then
                                ' With no place price the place profit is 0.
                                racecardsdt.Rows(x).Item("£1_Profit Place") = 0
                            Else
                                If IsDBNull(racecardsdt.Rows(x).Item("result_place")) Then
                                    ' With no place result the place profit is also 0.
                                    racecardsdt.Rows(x).Item("£1_Profit Place") = 0
                                Else
                                    ' As with result, only a place result of exactly 1 counts as a
                                    ' win, and the test is late-bound on the cell.
                                    If racecardsdt.Rows(x).Item("result_place") = 1 Then
                                        Dim tempd As Double
                                        tempd = CDbl(racecardsdt.Rows(x).Item("place")) - 1
                                        ' Place profit follows the same rule as win profit.
                                        ' Example: place 2.5 with comvalue 2 gives 1.5 - 0.03 =
                                        ' 1.47.
                                        tempd = Math.Round(tempd - (tempd / 100 * comvalue.Value), 2)
                                        racecardsdt.Rows(x).Item("£1_Profit Place") = tempd
                                    Else
                                        ' Any place result other than 1 is booked as a one-unit
                                        ' loss.
                                        racecardsdt.Rows(x).Item("£1_Profit Place") = -1
                                    End If
                                End If

                            End If


                        End If
                    End If
                Next
            End If
            ' The same table instance that was parsed, reordered and extended is what gets
            ' returned.
            Return racecardsdt
        Catch ex As Exception

            ' A too-long URL is recognised only by "(414)" in the exception message. The length
            ' reported is the full URL, base address included.
            If ex.Message.Contains("(414)") Then
                ' The test depends on the status code text in the exception message. The length
                ' shown lets the user see how far the query is over the limit.
                ToastNotification.Show(Me, "Query String it too long. Query String limit is around 7100 characters. Current Query String is " & parameterstring.Length & " characters long.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.BottomLeft)

            Else
                Dim st As String = ex.Message
                ' Every other failure, from a timeout to a parse error, gets this same fixed text,
                ' and the exception message is not shown.
                ToastNotification.Show(Me, "Hunter Selections Error. Try again shortly.", Nothing, 5000, eToastGlowColor.Red, eToastPosition.BottomLeft)

            End If
            ' A failure after parsing returns the table partly processed. Rows past the failing
            ' one keep DBNull profit.
            Return racecardsdt
        End Try

    End Function
End Class
