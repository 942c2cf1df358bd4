Module intelligentconvert
    'This removes commas and special characters from the selections
    'Because people don't write the names correctly we have a sub that tries to intelligently match
    'the strings to generate an effort at a match. This coded changes the strings to get as close a possible to spit out a match
    'we don't want to redo everyones selections and wouldn't be able to do that if we could anyway, so this is the next best option.
    Public Function intelconvert(selections As ArrayList) As ArrayList
        ' An empty input returns a new empty list rather than the caller's own object.
        Dim temp As New ArrayList
        If selections.Count = 0 Then
            Return temp
        Else
            ' Clone copies the list, so replacing elements in temp leaves the caller's list
            ' unchanged.
            temp = selections.Clone
        End If

        Dim i As Integer = 0
        ' A whichgruss of 0 uses the Betfair rules; any other value uses the Betdaq rules, which
        ' also strip full stops.
        If grussconnection.whichgruss = 0 Then
            For i = 0 To temp.Count - 1
                temp(i) = Replace(temp(i), ",", "")
                temp(i) = Replace(temp(i), "'", "")
                temp(i) = Replace(temp(i), "`", "")
                temp(i) = Replace(temp(i), "’", "")
                temp(i) = Replace(temp(i), "‘", "")
                temp(i) = removecountrybetfair(temp(i))
                ' A failed Trim leaves this element untrimmed instead of stopping the loop.
                Try
                    temp(i) = temp(i).trim()
                Catch
                End Try
            Next
        Else
            For i = 0 To temp.Count - 1
                temp(i) = Replace(temp(i), ",", "")
                temp(i) = Replace(temp(i), "'", "")
                temp(i) = Replace(temp(i), "`", "")
                temp(i) = Replace(temp(i), "’", "")
                temp(i) = Replace(temp(i), "‘", "")
                temp(i) = Replace(temp(i), ".", "")

                temp(i) = removecountrybetdaq(temp(i))

                Try
                    temp(i) = temp(i).trim()
                Catch
                End Try
            Next
        End If

        Return temp

    End Function

    Public Function removecountrybetfair(ByVal x As String)

        ' Each code is removed only with its leading space, e.g. "Sea Star (IRE)" becomes "Sea
        ' Star", but "Sea Star(IRE)" is kept.
        x = Replace(x, " (IRE)", "")
        x = Replace(x, " (USA)", "")
        x = Replace(x, " (FR)", "")
        x = Replace(x, " (GER)", "")
        x = Replace(x, " (UAE)", "")
        x = Replace(x, " (ARG)", "")
        x = Replace(x, " (JPN)", "")
        x = Replace(x, " (GR)", "")
        x = Replace(x, " (AUS)", "")
        x = Replace(x, " (BEL)", "")
        x = Replace(x, " (NZ)", "")
        x = Replace(x, " (NZL)", "")
        x = Replace(x, " (SWI)", "")
        x = Replace(x, " (CAN)", "")
        x = Replace(x, " (ITY)", "")
        x = Replace(x, " (SAF)", "")
        x = Replace(x, " (DEN)", "")
        x = Replace(x, " (POL)", "")
        x = Replace(x, " (BRZ)", "")
        x = Replace(x, " (KSA)", "")
        x = Replace(x, " (IND)", "")
        x = Replace(x, " (GB)", "")
        ' Line feeds become spaces so that multi-line names join, and the caller trims the ends.
        x = Replace(x, vbLf, " ")
        Return x

    End Function

    Public Function removecountrybetdaq(ByVal x As String)

        ' The Betdaq path keeps country codes and only rewrites NZL as NZ without the space, e.g.
        ' "Kiwi (NZL)" becomes "Kiwi(NZ)".
        x = Replace(x, " (NZL)", "(NZ)")
        x = Replace(x, vbLf, " ")
        Return x

    End Function

End Module
