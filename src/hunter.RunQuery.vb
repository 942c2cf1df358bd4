Imports System.Data.SQLite
Imports System.Threading
Imports System.Data.Common
Imports System.IO
Imports System.Text
Imports System.Net
Imports Newtonsoft

Partial Public Class hunter
    Inherits Form

    ''' <summary>
    ''' Builds one GET request against today's race cards from up to ten enabled criterion slots,
    ''' sends it, and returns the runners as a DataTable with Horse moved to the first column. On
    ''' any failure it shows a toast on this form and still returns a table rather than throwing.
    ''' Slots are appended in order 1 to 10, and a disabled slot adds nothing, so with no slot
    ''' enabled only the date filter is sent.
    ''' </summary>
    Public Overridable Function runquery(usedisplay As Boolean) As DataTable
        ' All filters are appended to this address as query parameters. The URL therefore grows
        ' with every enabled slot and, for the list operators, with every listed value.
        Dim url As String = "https://www.racecards.example/RaceCards/api.php/records/daily"
        'start building the query string
        Dim returndt As New DataTable
        ' Converting UTC to "GMT Standard Time" follows UK clocks, summer time included, so the
        ' race date changes at UK midnight whatever zone this machine is set to. For example,
        ' 23:30 UTC on a summer day is 00:30 in the UK, and the request asks for the next day's
        ' cards.
        Dim todaysdate As Date = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")
        ' This filter carries the "?" and is always present, so every criterion filter below must
        ' start with "&". Even when no slot is enabled, the request is still limited to the race
        ' date.
        url &= "?filter=" & "RaceDate,eq," & todaysdate.ToString("yyyy-MM-dd")

        ' Both branches run the same ten-slot sequence. True reads the on-screen controls (fN, cN,
        ' oN, sN, tN, vN), while False reads the matching fields of hunterholdingvariables (fNv,
        ' cNv, oNv, sNv, tNv, vNv). Any change to how a slot builds its filter has to be made in
        ' all twenty copies, or screen runs and scheduled runs will send different queries for the
        ' same criteria.
        If usedisplay = True Then

            'hunter 1
            If f1.Checked = True Then
                ' returncriteria turns the selected criterion into the field name that leads every
                ' filter this slot sends. Its result is also kept as the replacement value for
                ' criteria listed in truefalsearray, so this one call can supply both the field
                ' and the value.
                Dim firstcriteria As String = returncriteria(c1.SelectedItem)
                ' whichop receives the criterion plus the slot's o, s and t selections, and
                ' returnop turns its result into the operator token. The values "in", "nin",
                ' "LIST(AND)" and "NOT LIST(AND)" tested below come from this pair, after the
                ' whichop2, whichop3 or whichop4 step where one applies.
                Dim firstop As String = whichop(c1.SelectedItem, o1.SelectedItem, s1.SelectedItem, t1.SelectedItem)
                ' returnop runs here for every slot. When a marker branch below also runs, this
                ' already converted token is passed again through whichop2, whichop3 or whichop4,
                ' so the operator sent is the result of two conversions. Otherwise firstop2 goes
                ' out as returnop produced it.
                Dim firstop2 As String = returnop(firstop)
                ' The text value passes through encodeamp before any comparison, so the "Di" test
                ' and the marker tests below see the encoded form, not the raw text.
                Dim firstvalue As String = encodeamp(v1.Text)

                ' For criteria listed in truefalsearray, the typed value is ignored and replaced
                ' with the criterion name from returncriteria. This has to run before the "Di"
                ' check and before the RaceType, RaceCountry and RaceSurface tests below, since
                ' those all read firstvalue. Only after this substitution can a chosen criterion's
                ' own name trigger those rewrites.
                If hunterholdingvariables.truefalsearray.Contains(c1.SelectedItem) Then
                    ' Example: the chosen criterion is in truefalsearray, and returncriteria maps
                    ' it to a name containing "RaceSurface". firstvalue becomes that name, the
                    ' RaceSurface branch fires, and the typed text plays no part in the filter.
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    ' Only an exact, case-sensitive match of "Di" is changed, and the test sees
                    ' the value after encodeamp. "di" or "Di " is sent unchanged.
                    firstvalue = "D"
                End If

                ' firstvalue2 starts as a copy, and only the marker branches change it. The
                ' Contains tests read firstvalue, so rewriting firstvalue2 in one branch cannot
                ' trigger a later ElseIf.
                Dim firstvalue2 As String = firstvalue

                ' The order of these tests matters, because a value containing more than one
                ' marker is handled by the first matching test only. Each branch replaces both the
                ' field name and the value, and passes the operator through its own helper before
                ' use.
                If firstvalue.Contains("RaceType") Then
                    ' Setting the field to RaceName sends this slot into one of the three RaceName
                    ' list branches below when the operator after whichop2 is "in", "nin",
                    ' "LIST(AND)" or "NOT LIST(AND)". With any other token it falls to the Else
                    ' and sends a single RaceName filter holding the whole stripped value, commas
                    ' included.
                    firstcriteria = "RaceName"
                    ' Only the marker text is removed and the ends trimmed, so "RaceType Handicap"
                    ' becomes "Handicap". A value that holds nothing but the marker leaves an
                    ' empty value, which is still sent as one filter.
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    ' whichop2 receives the token returnop produced, not the raw operator
                    ' selection. Its result is then compared directly against the RaceName list
                    ' tokens below.
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    ' With the field set to RaceClass, none of the RaceName branches can match.
                    ' This slot therefore ends in the Else and appends
                    ' "&filter=RaceClass,<operator>,0", where the operator is whatever whichop3
                    ' returned.
                    firstcriteria = "RaceClass"
                    ' The Integer 0 is converted to the string "0", so this filter always compares
                    ' RaceClass with 0 whatever value was entered.
                    firstvalue2 = 0
                    ' In this branch the operator is the only part of the filter still derived
                    ' from the user's selections. The field and the value are both fixed above.
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    ' As with RaceCountry, the field is no longer RaceName, so the Else appends
                    ' exactly one filter, "&filter=RaceMeet,<operator>,AW", with the operator from
                    ' whichop4.
                    firstcriteria = "RaceMeet"
                    ' The value is fixed to "AW" and any typed text is discarded.
                    firstvalue2 = "AW"
                    ' whichop4 sees only firstop2, so the typed value cannot change the operator
                    ' either. Only the criterion and the o, s and t selections reach it, through
                    ' whichop and returnop.
                    firstop2 = whichop4(firstop2)
                End If

                ' From here on only finaloperator is used. The RaceName branches below serve both
                ' the RaceType values rewritten above and any criterion that returncriteria
                ' already maps to RaceName.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    ' "in" and "nin" are turned into the substring tests "cs" and "ncs" for
                    ' RaceName. Each listed value is therefore matched as a part of the race name
                    ' rather than compared with the whole name.
                    If finaloperator = "in" Then
                        ' Example: the criterion maps to RaceName, the operator token is "in" and
                        ' the value is "Chase". The operator becomes "cs", and the loop below
                        ' appends "&filter=RaceName,cs,Chase".
                        finaloperator = "cs"
                    End If
                    ' This test runs after the "in" rewrite, and "cs" can never equal "nin", so
                    ' the second If cannot undo the first. Each token is rewritten at most once.
                    If finaloperator = "nin" Then
                        ' After this line finaloperator holds "cs" or "ncs", never "in" or "nin",
                        ' for the rest of this branch.
                        finaloperator = "ncs"
                    End If
                    ' The split is on commas with no trimming, so "Handicap, Novice" sends "
                    ' Novice" with its leading space. An empty value still yields one empty
                    ' element and therefore one filter.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    ' Count is the LINQ count of the split array. The loop visits each element
                    ' once, in the order it appeared in the typed text.
                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        ' One value sends a plain filter key, and two or more send numbered keys
                        ' starting at 1. For "Handicap,Novice" with "in" this appends
                        ' "&filter1=RaceName,cs,Handicap&filter2=RaceName,cs,Novice", whereas
                        ' "Handicap" alone appends "&filter=RaceName,cs,Handicap". The numbering
                        ' restarts at 1 in every slot.
                        If arrayofvalues.Count = 1 Then
                            ' The single-element case keeps the plain "filter" key, so one value
                            ' goes out in the same key form every other branch uses.
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            ' In Visual Basic, + binds tighter than &, so i + 1 is added before it
                            ' is joined to the text. For i = 1 this produces "&filter2=" rather
                            ' than "&filter11=".
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    ' LIST(AND) repeats the plain filter key with "cs" once per value, the same
                    ' key form every other criterion uses, so each value is sent as one more
                    ' condition. "Handicap,Novice" appends
                    ' "&filter=RaceName,cs,Handicap&filter=RaceName,cs,Novice". No numbered keys
                    ' are used here, which is what sets this branch apart from "in" with several
                    ' values.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    ' Unlike the "in" branch, the operator is written here as the literal "cs".
                    ' finaloperator still holds "LIST(AND)" and is never put into the URL.
                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        ' Because the key is always the plain "filter", a three-value list "A,B,C"
                        ' adds three parameters all named filter, one per value, in the typed
                        ' order.
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    ' NOT LIST(AND) is the negated counterpart of the branch above, sending one
                    ' plain "ncs" filter per value. For example, "Handicap,Novice" appends
                    ' "&filter=RaceName,ncs,Handicap&filter=RaceName,ncs,Novice".
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    ' This loop has the same shape as the LIST(AND) loop; only the literal
                    ' operator differs.
                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        ' "ncs" is written literally. finaloperator, which holds "NOT LIST(AND)",
                        ' is not sent.
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else
                    ' Every other criterion becomes a single filter of the form
                    ' "field,operator,value". The value goes in as it stands after encodeamp, and
                    ' commas inside it are not split here.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 2
            If f2.Checked = True Then
                ' Slot 2 is tested on its own f2.Checked and runs whether or not slot 1 was
                ' enabled. Its filters are appended after anything slot 1 added, so the parameter
                ' order in the URL follows the slot numbers.
                Dim firstcriteria As String = returncriteria(c2.SelectedItem)
                ' whichop receives the slot 2 criterion together with o2, s2 and t2. Its result
                ' goes through returnop on the next line before any comparison.
                Dim firstop As String = whichop(c2.SelectedItem, o2.SelectedItem, s2.SelectedItem, t2.SelectedItem)
                Dim firstop2 As String = returnop(firstop)
                ' The value is encoded once, here. Nothing later in the slot encodes again,
                ' including the split list values, so each list element carries whatever encodeamp
                ' produced for the whole string.
                Dim firstvalue As String = encodeamp(v2.Text)

                ' The lookup uses c2.SelectedItem, the raw criterion, while the replacement value
                ' is firstcriteria, the name returncriteria mapped it to. These two can differ.
                If hunterholdingvariables.truefalsearray.Contains(c2.SelectedItem) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    ' A value replaced by the truefalsearray step can also reach this test. A
                    ' criterion that returncriteria maps to "Di" therefore keeps "Di" as its field
                    ' but sends "D" as its value: "&filter=Di,<operator>,D".
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                ' String.Contains is a case-sensitive ordinal match, so "racetype Handicap" holds
                ' no marker. It is sent unchanged under the selected field.
                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    ' Replace removes every occurrence of the marker, not just the first, and Trim
                    ' strips only the ends. "RaceType Handicap Chase" becomes "Handicap Chase",
                    ' with its inner space kept.
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                ' finaloperator is a fresh variable in each slot, so a rewrite to "cs" or "ncs" in
                ' one slot never carries into the next.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    ' Key numbering restarts at filter1 in every slot. If slots 1 and 2 both send
                    ' two or more values this way, the URL carries two parameters named filter1
                    ' and two named filter2.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            ' Example for this slot: the value "Maiden,Novice,Handicap" with "nin"
                            ' appends
                            ' "&filter1=RaceName,ncs,Maiden&filter2=RaceName,ncs,Novice&filter3=RaceName,ncs,Handicap".
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        ' A list of two values with LIST(AND) adds two plain filter parameters, so
                        ' slot 2 can contribute several filters even though it is a single
                        ' criterion row.
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' Any criterion not routed to RaceName ends up here, including the RaceClass
                    ' and RaceMeet rewrites from the marker branches.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 3
            If f3.Checked = True Then
                ' Slot 3 repeats the same steps. Its filters land after those of slots 1 and 2,
                ' and before the ProvRank check that follows slot 10.
                Dim firstcriteria As String = returncriteria(c3.SelectedItem)
                Dim firstop As String = whichop(c3.SelectedItem, o3.SelectedItem, s3.SelectedItem, t3.SelectedItem)
                Dim firstop2 As String = returnop(firstop)
                ' v3.Text is read at the moment runquery runs, so editing the box afterwards has
                ' no effect on a request that is already built.
                Dim firstvalue As String = encodeamp(v3.Text)

                ' When this substitution happens, the value is a field name, not user text. It can
                ' still contain a marker and be rewritten by the branches below.
                If hunterholdingvariables.truefalsearray.Contains(c3.SelectedItem) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                ' Only the first matching marker counts. "RaceType RaceCountry" takes this branch
                ' and becomes "RaceCountry", which is then sent as a RaceName value and not
                ' treated as a country marker.
                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    ' Example: the typed value in slot 3 is "RaceCountry Ireland". The field
                    ' becomes RaceClass and the value "0", and after whichop3 the Else appends one
                    ' filter, "&filter=RaceClass,<that operator>,0". The word "Ireland" is not
                    ' sent.
                    firstcriteria = "RaceClass"
                    ' Assigning an Integer to a String compiles here because Visual Basic converts
                    ' it implicitly when Option Strict is off. The stored text is "0".
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                ' From this point the slot 3 filter depends only on firstcriteria, finaloperator
                ' and firstvalue2; firstvalue is no longer read.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    ' Splitting happens only in the RaceName list branches. The same
                    ' comma-separated text under any other field is sent whole by the Else.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    ' Each element becomes a separate "cs" condition on RaceName, so two values
                    ' require both substrings to be matched under the same plain key.
                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' Example: with no marker, a field other than RaceName, and the operator token
                    ' from returnop, this appends "&filter=<field>,<operator>,<value>" exactly
                    ' once for slot 3.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 4
            If f4.Checked = True Then
                ' Slot 4 has the same layout as the earlier slots. Only the controls read differ:
                ' c4, o4, s4, t4 and v4, gated by f4.Checked.
                Dim firstcriteria As String = returncriteria(c4.SelectedItem)
                Dim firstop As String = whichop(c4.SelectedItem, o4.SelectedItem, s4.SelectedItem, t4.SelectedItem)
                Dim firstop2 As String = returnop(firstop)
                ' If v4 holds text with an ampersand, the encoded form from encodeamp is what the
                ' markers and "Di" are compared against.
                Dim firstvalue As String = encodeamp(v4.Text)

                ' The truefalsearray test comes before every marker test, so for a listed
                ' criterion the typed text in v4 can never trigger a marker on its own.
                If hunterholdingvariables.truefalsearray.Contains(c4.SelectedItem) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                ' A value both containing "RaceType" and equal to another marker word takes this
                ' branch, because RaceType is tested first.
                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    ' Example: the typed value in slot 4 is "RaceSurface". The field becomes
                    ' RaceMeet, the value becomes "AW", and after whichop4 the Else appends
                    ' "&filter=RaceMeet,<operator>,AW".
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                ' If none of the three markers matched, finaloperator equals returnop's result
                ' unchanged.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    ' With value "Handicap" alone, the split yields one element, so the loop below
                    ' takes the plain-key branch once.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            ' Here the index i runs from 0, so the key suffix runs from 1 up to
                            ' the number of values. Four values produce filter1 to filter4.
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' Commas in the value are sent as they stand in this branch. "1,2" under a
                    ' non-RaceName field goes out as "&filter=<field>,<operator>,1,2".
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 5
            If f5.Checked = True Then
                ' Slot 5 starts over with its own locals. Nothing computed in slots 1 to 4 is read
                ' here except the growing url string.
                Dim firstcriteria As String = returncriteria(c5.SelectedItem)
                Dim firstop As String = whichop(c5.SelectedItem, o5.SelectedItem, s5.SelectedItem, t5.SelectedItem)
                Dim firstop2 As String = returnop(firstop)
                ' encodeamp runs even when the next step is about to replace the value with the
                ' criterion name. In that case its result is discarded.
                Dim firstvalue As String = encodeamp(v5.Text)

                ' Example: c5 is a criterion in truefalsearray, and returncriteria maps it to a
                ' name with no marker. The value sent is that name, so the filter reads
                ' "&filter=<name>,<operator>,<name>".
                If hunterholdingvariables.truefalsearray.Contains(c5.SelectedItem) Then
                    ' After this line firstvalue and firstcriteria hold the same text until a
                    ' marker branch changes firstcriteria.
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                ' The substituted criterion name is checked for markers exactly like typed text,
                ' so a listed criterion whose mapped name contains "RaceType" is rewritten to a
                ' RaceName filter.
                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                ' finaloperator holds the token that reaches the URL, except in the LIST(AND) and
                ' NOT LIST(AND) branches, which write literal operators instead.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    ' The split keeps empty elements. "A,,B" yields three values, the middle one
                    ' empty, and each produces its own filter.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            ' Example: "A,B" with "in" in slot 5 gives
                            ' "&filter1=RaceName,cs,A&filter2=RaceName,cs,B". The same values in
                            ' slot 1 would produce the same two keys.
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' This line is reached for every slot 5 criterion whose field is not RaceName
                    ' or whose operator is not one of the four RaceName list tokens.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 6
            If f6.Checked = True Then
                ' Slot 6 runs after slot 5 and appends to the same url. Its criterion comes from
                ' c6.SelectedItem.
                Dim firstcriteria As String = returncriteria(c6.SelectedItem)
                Dim firstop As String = whichop(c6.SelectedItem, o6.SelectedItem, s6.SelectedItem, t6.SelectedItem)
                Dim firstop2 As String = returnop(firstop)
                ' Only the exact, post-encoding text "Di" is changed by the next test. Other
                ' values pass through untouched.
                Dim firstvalue As String = encodeamp(v6.Text)

                If hunterholdingvariables.truefalsearray.Contains(c6.SelectedItem) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    ' Example: slot 6 has the value "Di" under a field X that is not RaceName. The
                    ' appended filter is "&filter=X,<operator>,D".
                    firstvalue = "D"
                End If

                ' firstvalue2 begins equal to firstvalue; the RaceType branch is the only one that
                ' keeps part of it.
                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                ' If the criterion already maps to RaceName and no marker is present,
                ' finaloperator comes straight from returnop and can still select a RaceName list
                ' branch.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    ' The split uses firstvalue2, the stripped text from the RaceType branch when
                    ' it ran, so the marker word never appears among the listed values.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        ' Example: "Flat,Chase" with LIST(AND) in slot 6 appends
                        ' "&filter=RaceName,cs,Flat&filter=RaceName,cs,Chase".
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' The value is sent without any split, even when it holds commas.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 7
            If f7.Checked = True Then
                ' Slot 7 follows the same sequence; its controls are c7, o7, s7, t7 and v7.
                Dim firstcriteria As String = returncriteria(c7.SelectedItem)
                Dim firstop As String = whichop(c7.SelectedItem, o7.SelectedItem, s7.SelectedItem, t7.SelectedItem)
                Dim firstop2 As String = returnop(firstop)
                ' v7.Text can hold commas. They are preserved here and only split later if the
                ' slot reaches a RaceName list branch.
                Dim firstvalue As String = encodeamp(v7.Text)

                If hunterholdingvariables.truefalsearray.Contains(c7.SelectedItem) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                ' "RaceType" anywhere in the value, even mid-word, matches: "XRaceTypeY" is
                ' rewritten to "XY" under RaceName.
                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                ' The operator token is fixed at this point, and the branch chosen below depends
                ' only on it and on whether the field is RaceName.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    ' Elements are not trimmed. "Maiden, Novice" sends " Novice" with a leading
                    ' space as the second value.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            ' Example: "A,B,C" with "nin" appends keys filter1, filter2 and
                            ' filter3, each with "ncs" and one value.
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' Example for slot 7: field Y with value "3,4" and no marker appends
                    ' "&filter=Y,<operator>,3,4". The comma stays inside that single value.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 8
            If f8.Checked = True Then
                ' Slot 8 reads c8, o8, s8, t8 and v8, and is skipped entirely when f8 is not
                ' checked.
                Dim firstcriteria As String = returncriteria(c8.SelectedItem)
                Dim firstop As String = whichop(c8.SelectedItem, o8.SelectedItem, s8.SelectedItem, t8.SelectedItem)
                Dim firstop2 As String = returnop(firstop)
                ' If encodeamp changes characters in a marker word, that marker is no longer found
                ' by Contains, since the tests see only the encoded string.
                Dim firstvalue As String = encodeamp(v8.Text)

                If hunterholdingvariables.truefalsearray.Contains(c8.SelectedItem) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                ' The marker branches are mutually exclusive; at most one of the three rewrites
                ' happens per slot.
                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                ' For a RaceClass or RaceMeet rewrite this is whichop3's or whichop4's result, and
                ' it reaches the URL unchanged through the Else.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    ' For LIST(AND), the number of filters added equals the number of
                    ' comma-separated elements, one per element, with no numbering.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        ' Example: "Novice,Maiden,Handicap" with LIST(AND) in slot 8 appends three
                        ' "&filter=RaceName,cs,..." parameters in that order.
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' If slot 8 ends here, it adds exactly one parameter to the URL.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 9
            If f9.Checked = True Then
                ' Slot 9 takes its inputs from c9, o9, s9, t9 and v9, gated by f9.Checked.
                Dim firstcriteria As String = returncriteria(c9.SelectedItem)
                Dim firstop As String = whichop(c9.SelectedItem, o9.SelectedItem, s9.SelectedItem, t9.SelectedItem)
                Dim firstop2 As String = returnop(firstop)
                ' encodeamp's result is the only form of v9.Text used from here on.
                Dim firstvalue As String = encodeamp(v9.Text)

                If hunterholdingvariables.truefalsearray.Contains(c9.SelectedItem) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                ' For a value without any marker, none of the three branches runs, and
                ' firstcriteria and firstop2 stay as computed above.
                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                ' "NOT LIST(AND)" in this variable selects the negated list branch below. Its text
                ' is never itself written into the URL.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    ' The split here works like that of the other list branches, so empty or
                    ' space-padded elements are kept as typed.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        ' Example: "Seller,Claimer" with NOT LIST(AND) in slot 9 appends
                        ' "&filter=RaceName,ncs,Seller&filter=RaceName,ncs,Claimer".
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' A slot 9 criterion outside RaceName adds one parameter here, in the plain
                    ' "filter" key form.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 10
            If f10.Checked = True Then
                ' Slot 10 is the last slot. Its filters are the last criterion filters before the
                ' ProvRank check and addincludes extend the URL.
                Dim firstcriteria As String = returncriteria(c10.SelectedItem)
                Dim firstop As String = whichop(c10.SelectedItem, o10.SelectedItem, s10.SelectedItem, t10.SelectedItem)
                Dim firstop2 As String = returnop(firstop)
                ' v10.Text passes through the same encodeamp call as every other slot.
                Dim firstvalue As String = encodeamp(v10.Text)

                ' The same truefalsearray is consulted for all ten slots, so a listed criterion
                ' behaves the same whichever slot it is chosen in.
                If hunterholdingvariables.truefalsearray.Contains(c10.SelectedItem) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                ' Whatever slot 10 produces here decides the last filter key form added by the
                ' slot loop.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            ' With several values, slot 10 also restarts the numbering at filter1,
                            ' matching any numbered keys earlier slots produced.
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' After this line the screen path is finished, and control passes straight to
                    ' the ProvRank test below the outer If.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

        Else
            'this is if its been triggered from main autoschedule form

            'hunter 1
            If hunterholdingvariables.f1v = True Then
                ' This is the scheduler path. It repeats slot 1 above step for step, reading c1v,
                ' o1v, s1v, t1v and v1v from hunterholdingvariables instead of the controls, with
                ' f1v taking the place of f1.Checked.
                Dim firstcriteria As String = returncriteria(hunterholdingvariables.c1v)
                ' The stored o1v, s1v and t1v are passed to whichop as they stand. The operator
                ' therefore depends on whatever the scheduler last placed in
                ' hunterholdingvariables.
                Dim firstop As String = whichop(hunterholdingvariables.c1v, hunterholdingvariables.o1v, hunterholdingvariables.s1v, hunterholdingvariables.t1v)
                Dim firstop2 As String = returnop(firstop)
                ' v1v goes straight into encodeamp. There is no control text between the stored
                ' value and the encoding.
                Dim firstvalue As String = encodeamp(hunterholdingvariables.v1v)

                ' truefalsearray is consulted in both paths, so the list of criteria that take
                ' their name as the value is shared between screen runs and scheduled runs.
                If hunterholdingvariables.truefalsearray.Contains(hunterholdingvariables.c1v) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    ' The scheduled path strips the marker the same way as the screen path:
                    ' "RaceType Handicap" stored in v1v becomes "Handicap".
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    ' As on screen, a scheduled RaceCountry value always sends "0" to RaceClass.
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    ' Numbered keys from this scheduled slot also start at filter1.
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' For a stored criterion with no marker and a field other than RaceName, one
                    ' plain filter is added.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 2
            If hunterholdingvariables.f2v = True Then
                ' Scheduled slot 2 uses f2v, c2v, o2v, s2v, t2v and v2v. All of them are read from
                ' hunterholdingvariables at the moment runquery runs.
                Dim firstcriteria As String = returncriteria(hunterholdingvariables.c2v)
                Dim firstop As String = whichop(hunterholdingvariables.c2v, hunterholdingvariables.o2v, hunterholdingvariables.s2v, hunterholdingvariables.t2v)
                Dim firstop2 As String = returnop(firstop)
                ' Whatever text is stored in v2v is encoded here, exactly once.
                Dim firstvalue As String = encodeamp(hunterholdingvariables.v2v)

                If hunterholdingvariables.truefalsearray.Contains(hunterholdingvariables.c2v) Then
                    ' In a scheduled run the typed value stored in v2v is discarded here for
                    ' listed criteria, just as the text box is on screen.
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    ' Example: v2v holds "RaceType Novice" and the operator token after whichop2
                    ' is "in". The result is "&filter=RaceName,cs,Novice".
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            ' One stored value gives the plain key; two or more give numbered
                            ' keys.
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' This is the scheduled counterpart of the screen slot 2 Else and produces the
                    ' same text for the same inputs.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 3
            If hunterholdingvariables.f3v = True Then
                ' Scheduled slot 3 reads c3v, o3v, s3v, t3v and v3v; f3v decides whether it runs
                ' at all.
                Dim firstcriteria As String = returncriteria(hunterholdingvariables.c3v)
                Dim firstop As String = whichop(hunterholdingvariables.c3v, hunterholdingvariables.o3v, hunterholdingvariables.s3v, hunterholdingvariables.t3v)
                Dim firstop2 As String = returnop(firstop)
                Dim firstvalue As String = encodeamp(hunterholdingvariables.v3v)

                If hunterholdingvariables.truefalsearray.Contains(hunterholdingvariables.c3v) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    ' The stripped value may still contain commas, which the RaceName list
                    ' branches below split.
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    ' Example: v3v holds "RaceCountry" with any operator token. The filter becomes
                    ' "&filter=RaceClass,<whichop3 result>,0".
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            ' Example: the stored value "A,B" with "nin" appends
                            ' "&filter1=RaceName,ncs,A&filter2=RaceName,ncs,B".
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' Stored values reaching this Else are sent whole, with commas intact.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 4
            If hunterholdingvariables.f4v = True Then
                ' Scheduled slot 4 reads the fourth set of stored members.
                Dim firstcriteria As String = returncriteria(hunterholdingvariables.c4v)
                Dim firstop As String = whichop(hunterholdingvariables.c4v, hunterholdingvariables.o4v, hunterholdingvariables.s4v, hunterholdingvariables.t4v)
                Dim firstop2 As String = returnop(firstop)
                Dim firstvalue As String = encodeamp(hunterholdingvariables.v4v)

                If hunterholdingvariables.truefalsearray.Contains(hunterholdingvariables.c4v) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    ' Trim removes surrounding whitespace only; commas and inner spaces in v4v
                    ' survive.
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    ' Example: v4v holds "RaceSurface Turf". The text "Turf" is discarded, and the
                    ' filter becomes "&filter=RaceMeet,<whichop4 result>,AW".
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' A scheduled slot 4 criterion with no marker is sent here as one filter.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 5
            If hunterholdingvariables.f5v = True Then
                ' Scheduled slot 5 reads c5v, o5v, s5v, t5v and v5v.
                Dim firstcriteria As String = returncriteria(hunterholdingvariables.c5v)
                Dim firstop As String = whichop(hunterholdingvariables.c5v, hunterholdingvariables.o5v, hunterholdingvariables.s5v, hunterholdingvariables.t5v)
                Dim firstop2 As String = returnop(firstop)
                Dim firstvalue As String = encodeamp(hunterholdingvariables.v5v)

                If hunterholdingvariables.truefalsearray.Contains(hunterholdingvariables.c5v) Then
                    ' Example: c5v names a criterion in truefalsearray. The value becomes
                    ' returncriteria's result for c5v, and v5v has no effect.
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                ' The same list branches as on screen follow, keyed on this token.
                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' This is reached for every scheduled slot 5 criterion outside the RaceName
                    ' list cases.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 6
            If hunterholdingvariables.f6v = True Then
                ' Scheduled slot 6 reads c6v, o6v, s6v, t6v and v6v.
                Dim firstcriteria As String = returncriteria(hunterholdingvariables.c6v)
                Dim firstop As String = whichop(hunterholdingvariables.c6v, hunterholdingvariables.o6v, hunterholdingvariables.s6v, hunterholdingvariables.t6v)
                Dim firstop2 As String = returnop(firstop)
                Dim firstvalue As String = encodeamp(hunterholdingvariables.v6v)

                If hunterholdingvariables.truefalsearray.Contains(hunterholdingvariables.c6v) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    ' Example: v6v holds "Di". After this line the value is "D", and no marker
                    ' test can match it.
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' One plain filter is added for scheduled slot 6 when it reaches here.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 7
            If hunterholdingvariables.f7v = True Then
                ' Scheduled slot 7 reads c7v, o7v, s7v, t7v and v7v.
                Dim firstcriteria As String = returncriteria(hunterholdingvariables.c7v)
                Dim firstop As String = whichop(hunterholdingvariables.c7v, hunterholdingvariables.o7v, hunterholdingvariables.s7v, hunterholdingvariables.t7v)
                Dim firstop2 As String = returnop(firstop)
                Dim firstvalue As String = encodeamp(hunterholdingvariables.v7v)

                If hunterholdingvariables.truefalsearray.Contains(hunterholdingvariables.c7v) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    ' Every occurrence of the marker in v7v is removed before the RaceName
                    ' branches see the value.
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            ' Keys filter1, filter2 and so on restart for scheduled slot 7,
                            ' whatever earlier slots added.
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' The stored value is appended as it stands after encoding and the optional
                    ' rewrites.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 8
            If hunterholdingvariables.f8v = True Then
                ' Scheduled slot 8 reads c8v, o8v, s8v, t8v and v8v.
                Dim firstcriteria As String = returncriteria(hunterholdingvariables.c8v)
                Dim firstop As String = whichop(hunterholdingvariables.c8v, hunterholdingvariables.o8v, hunterholdingvariables.s8v, hunterholdingvariables.t8v)
                Dim firstop2 As String = returnop(firstop)
                Dim firstvalue As String = encodeamp(hunterholdingvariables.v8v)

                If hunterholdingvariables.truefalsearray.Contains(hunterholdingvariables.c8v) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        ' Example: v8v holds "A,B" with LIST(AND). The result is two plain
                        ' "&filter=RaceName,cs,..." parameters.
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' One plain filter for scheduled slot 8 when neither list case applies.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 9
            If hunterholdingvariables.f9v = True Then
                ' Scheduled slot 9 reads c9v, o9v, s9v, t9v and v9v.
                Dim firstcriteria As String = returncriteria(hunterholdingvariables.c9v)
                Dim firstop As String = whichop(hunterholdingvariables.c9v, hunterholdingvariables.o9v, hunterholdingvariables.s9v, hunterholdingvariables.t9v)
                Dim firstop2 As String = returnop(firstop)
                Dim firstvalue As String = encodeamp(hunterholdingvariables.v9v)

                If hunterholdingvariables.truefalsearray.Contains(hunterholdingvariables.c9v) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        ' Example: v9v holds "A,B" with NOT LIST(AND). The result is two plain
                        ' "&filter=RaceName,ncs,..." parameters.
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' A scheduled slot 9 criterion outside the RaceName list cases adds one
                    ' parameter here.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

            'hunter 10
            If hunterholdingvariables.f10v = True Then
                ' Scheduled slot 10 is the last criterion slot in this path. After it, both paths
                ' meet at the ProvRank test.
                Dim firstcriteria As String = returncriteria(hunterholdingvariables.c10v)
                Dim firstop As String = whichop(hunterholdingvariables.c10v, hunterholdingvariables.o10v, hunterholdingvariables.s10v, hunterholdingvariables.t10v)
                Dim firstop2 As String = returnop(firstop)
                Dim firstvalue As String = encodeamp(hunterholdingvariables.v10v)

                If hunterholdingvariables.truefalsearray.Contains(hunterholdingvariables.c10v) Then
                    firstvalue = firstcriteria
                End If

                'code 'Di'
                If firstvalue = "Di" Then
                    firstvalue = "D"
                End If

                Dim firstvalue2 As String = firstvalue

                If firstvalue.Contains("RaceType") Then
                    firstcriteria = "RaceName"
                    firstvalue2 = firstvalue.Replace("RaceType", "").Trim
                    firstop2 = whichop2(firstop2)
                ElseIf firstvalue.Contains("RaceCountry") Then
                    firstcriteria = "RaceClass"
                    firstvalue2 = 0
                    firstop2 = whichop3(firstop2)
                ElseIf firstvalue.Contains("RaceSurface") Then
                    firstcriteria = "RaceMeet"
                    firstvalue2 = "AW"
                    firstop2 = whichop4(firstop2)
                End If

                Dim finaloperator As String = firstop2

                'race name = race type. not race name
                If firstcriteria = "RaceName" And (finaloperator = "in" Or finaloperator = "nin") Then
                    If finaloperator = "in" Then
                        finaloperator = "cs"
                    End If
                    If finaloperator = "nin" Then
                        finaloperator = "ncs"
                    End If
                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        If arrayofvalues.Count = 1 Then
                            url &= "&filter=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        Else
                            url &= "&filter" & i + 1 & "=" & firstcriteria & "," & finaloperator & "," & arrayofvalues(i)
                        End If
                    Next
                ElseIf firstcriteria = "RaceName" And finaloperator = "LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "cs" & "," & arrayofvalues(i)
                    Next

                ElseIf firstcriteria = "RaceName" And finaloperator = "NOT LIST(AND)" Then

                    Dim arrayofvalues As String() = firstvalue2.Split(",")

                    For i As Integer = 0 To arrayofvalues.Count - 1 Step 1
                        url &= "&filter=" & firstcriteria & "," & "ncs" & "," & arrayofvalues(i)
                    Next

                Else

                    ' After this line the scheduled path is finished, and the URL holds the date
                    ' filter plus every enabled slot's filters.
                    url &= "&filter=" & firstcriteria & "," & finaloperator & "," & firstvalue2
                End If
            End If

        End If

        ' The test looks at the whole URL built so far. So "ProvRank" in any criterion name or
        ' value triggers it, and it adds at most one extra filter however many slots mention it.
        ' It runs before addincludes, so text appended there is never scanned.
        If url.Contains("ProvRank") Then
            ' Example: a slot whose criterion maps to ProvRank adds text containing "ProvRank", so
            ' this one extra filter is appended. A lower-case "provrank" in a value does not
            ' trigger it, because Contains is case-sensitive.
            url &= "&filter=" & "PriceD,lt,1000"
        End If
        ' addincludes runs after all filters, so whatever it appends comes last. The length
        ' reported on a 414 includes that part.
        url = addincludes(url)

        ' Everything from creating the request to parsing the result is inside this Try. A
        ' malformed URL, a network fault, an HTTP error status or a JSON problem all end in the
        ' Catch and never reach the caller as exceptions.
        Try

            ' This sets TLS 1.2 for the whole process, not just for this request, and it replaces
            ' whatever protocol set was in force before.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            ' mypath is the finished URL, including whatever addincludes appended.
            Dim mypath As String = url
            Dim req As WebRequest = Nothing
            Dim res As WebResponse = Nothing

            ' WebRequest.Create picks the request type from the URL's scheme. A string that cannot
            ' be parsed as a URI throws here and ends in the generic notice.
            req = WebRequest.Create(mypath)
            ' This is Basic authentication: the base64 of "apiuser:apikey", encoded as ASCII, so
            ' any non-ASCII character in either part is sent as "?". The receiver splits name from
            ' key at the first colon, so a colon inside apiuser would move that split.
            req.Headers.Add("Authorization", "Basic " + System.Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(appvariables.apiuser & ":" & appvariables.apikey)))
            ' Assigning through the Headers indexer adds the header, or replaces it if present.
            ' The value is read from appvariables when runquery runs.
            req.Headers("USER") = appvariables.email
            ' SERIALID is set the same way, from appvariables at call time.
            req.Headers("SERIALID") = appvariables.serialid
            ' TYPE is always sent as "0" from this method, in both screen and scheduled runs.
            req.Headers("TYPE") = "0"

            ' Five seconds is allowed to obtain the response, and a timeout throws a WebException
            ' that ends in the generic notice below. Reading the body afterwards is governed by
            ' ReadWriteTimeout, not by this value.
            req.Timeout = 5000
            ' GetResponse throws for HTTP error statuses as well as for network failures, so a 414
            ' or any other error status is handled in the Catch.
            res = req.GetResponse()
            Dim sourcecode As String = Nothing
            ' Using res disposes the response, releasing its connection, even when reading the
            ' body throws and control jumps to the Catch.
            Using res
                ' A StreamReader built from just a stream reads UTF-8 by default, and switches
                ' only if the body begins with a byte-order mark.
                Using sr As New StreamReader(res.GetResponseStream())

                    ' The whole response body is read into one string before parsing.
                    sourcecode = sr.ReadToEnd()
                End Using
            End Using

            ' The response is parsed first and then passed through updateschema. The Horse move
            ' comes after both so that it works on the final set of columns.
            returndt = autoschedulemodule.GetDataTableFromJsonStringRaceCards(sourcecode)
            ' If updateschema throws, returndt still holds the parsed table, and the Catch returns
            ' that.
            returndt = updateschema(returndt)

            ' SetOrdinal(0) moves Horse to the front and shifts the other columns right by one,
            ' keeping their order. Without a Horse column the order is left as parsed.
            If returndt.Columns.Contains("Horse") Then
                ' Example: parsed columns RaceDate, Horse, Jockey become Horse, RaceDate, Jockey.
                returndt.Columns("Horse").SetOrdinal(0)
            End If

            ' Assigning to the function name sets the return value, and execution then carries on
            ' to End Function.
            runquery = returndt

        Catch ex As Exception

            ' The 414 case is recognised only by "(414)" in the exception message, which is where
            ' WebException shows the HTTP status of a failed response. The reported url.Length
            ' covers the full address, including the base, the date filter and the includes.
            If ex.Message.Contains("(414)") Then
                ' This notice appears on this form for 5000 milliseconds, glowing red at the top
                ' centre. It includes url.Length, so the user sees the full length of the address
                ' that was rejected.
                DevComponents.DotNetBar.ToastNotification.Show(Me, "Query String it too long. Query String limit is around 7100 characters. Current Query String is " & url.Length & " characters long.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
            Else
                Dim errormsg As String = ex.Message
                ' Every other failure, including timeouts and parse errors, shows the same generic
                ' notice on this form in both screen and scheduled runs. The exception detail is
                ' not shown to the user.
                DevComponents.DotNetBar.ToastNotification.Show(Me, "Hunter Selections Error. Try again shortly.", Nothing, 5000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.TopCenter)
            End If
            ' This returns the table as it stood when the exception was thrown. It is empty if the
            ' request or the JSON parse failed; if the failure came later, it is the parsed table,
            ' possibly before updateschema or the Horse move.
            runquery = returndt
        End Try


    End Function

End Class
