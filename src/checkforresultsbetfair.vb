Module checkforresultsbetfair

    Public cancelrecord As New Dictionary(Of String, Integer)

    ''' <summary>
    ''' Each entry is a comma-separated record whose first field is the bet ref. A resolved entry
    ''' gets profit, average price, matched size, bet type and status appended; otherwise it is
    ''' returned unchanged.
    ''' </summary>
    Public Function getresultsbetfair(ByVal all As ArrayList) As ArrayList
        ' Any exception silently ends the loop; entries already processed keep their appended
        ' fields and the rest come back as they were.
        Try

            For a = 0 To all.Count - 1
                Dim p() As String = all(a).ToString.Split(",")
                ' setoriginal is called only around getBet. The Finally block calls setdefault
                ' again if getBet throws.
                setoriginal()
                ' Late bound, so the Betdaq host's BetDetail is read the same way (getresultsbetdaq).
                Dim testdetail As Object = ba.getBet(p(0), 1)
                setdefault()
                If testdetail.profitAndLoss <> 0 Then
                    all(a) = all(a).ToString & "," & testdetail.profitAndLoss & "," & testdetail.avgPrice & "," & testdetail.matchedSize & "," & testdetail.betType & "," & testdetail.betStatus
                End If

                'D = Duplicate bet (returned when bet already exists)
                'I = Invalid bet
                'L = Lapsed (usually returned after Event has started)
                'S = Suspended
                'U = Unknown transaction ID
                'A = Transaction in progress (usually is returned while a placeBet order is being processed)
                'C = Unmatched Bet or part Matched Bet cancelled because the Event has started (inplay)
                'V = Voided

                If testdetail.betStatus = "S" And testdetail.profitAndLoss = 0 Then
                    all(a) = all(a).ToString & "," & testdetail.profitAndLoss & "," & testdetail.avgPrice & "," & testdetail.matchedSize & "," & testdetail.betType & "," & testdetail.betStatus
                End If

                ' A cancel is not accepted at once. Counts live in module-level cancelrecord, so
                ' they carry over between calls: the first C stores 1, and fields are appended
                ' only once the count reaches 12.
                If testdetail.betStatus = "C" Then ' Bet Cancelled Because Event Inplayed.
                    If Not cancelrecord.Keys.Contains(testdetail.ref) Then
                        cancelrecord.Add(testdetail.ref, 1)
                        savelog("BetStatus for BetRef - " & testdetail.ref & " returned CANCEL - Added to Cancel List. Will re check in next round")
                    Else
                        cancelrecord(testdetail.ref) = cancelrecord(testdetail.ref) + 1
                        savelog("BetStatus for BetRef - " & testdetail.ref & " returned CANCEL again for " & cancelrecord(testdetail.ref) & " time - Will re check in next round")
                        If cancelrecord(testdetail.ref) >= 12 Then
                            savelog("BetStatus for BetRef - " & testdetail.ref & " Still shown CANCEL after 12 or more rounds. Assume CANCEL is correct result")
                            all(a) = all(a).ToString & "," & testdetail.profitAndLoss & "," & testdetail.avgPrice & "," & testdetail.matchedSize & "," & testdetail.betType & "," & testdetail.betStatus
                        Else
                            ' Skips the V and L checks, so the entry stays unchanged this round.
                            Continue For
                        End If

                    End If

                End If

                If testdetail.betStatus = "V" Then
                    all(a) = all(a).ToString & "," & testdetail.profitAndLoss & "," & testdetail.avgPrice & "," & testdetail.matchedSize & "," & testdetail.betType & "," & testdetail.betStatus
                End If

                If testdetail.betStatus = "L" Then
                    all(a) = all(a).ToString & "," & testdetail.profitAndLoss & "," & testdetail.avgPrice & "," & testdetail.matchedSize & "," & testdetail.betType & "," & testdetail.betStatus
                End If

            Next

        Catch
        Finally
            setdefault()
        End Try

        Return all

    End Function

End Module
