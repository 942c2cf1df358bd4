''' <summary>
''' Keeps sorted copies of the price and selection arrays held by grussconnection, and converts
''' prices into positions on a tick ladder. updateselections rebuilds the sorted copies first and
''' then refreshes three selection sources. totalticks maps a price to a whole tick count using one
''' of two band tables, chosen by grussconnection.whichgruss. calcticks takes the difference of two
''' such counts.
''' </summary>
Module loopinstructions
    Public backoddscopy As Double()
    Public selectcopy As String()
    Public backoddscopyreverse As Object()
    Public selectcopyreverse As Object()
    Public Sub putinoddsorder()


        ' ReDim to Count - 1 gives arrays of exactly Count elements. With an empty source this is
        ' ReDim to -1, which gives a valid zero-length array.
        ReDim backoddscopy(grussconnection.backoddsarray.Count - 1)
        ReDim selectcopy(grussconnection.selectarray.Count - 1)
        ReDim backoddscopyreverse(grussconnection.backoddsarray.Count - 1)
        ReDim selectcopyreverse(grussconnection.selectarray.Count - 1)
        grussconnection.backoddsarray.CopyTo(backoddscopy, 0)
        grussconnection.selectarray.CopyTo(selectcopy, 0)
        Dim w As Integer = 0
        For w = 0 To backoddscopy.Count - 1
            ' A zero price is replaced by 1000, so after the ascending sort those entries fall
            ' behind every price below 1000.
            If backoddscopy(w) = "0" Then
                backoddscopy(w) = "1000"
            End If
        Next

        ' Passing selectcopy as the items array moves each selection along with its price, so the
        ' pairs stay aligned. selectcopy must be at least as long as backoddscopy, or Array.Sort
        ' throws an ArgumentException.
        Array.Sort(backoddscopy, selectcopy)
        backoddscopy.CopyTo(backoddscopyreverse, 0)
        selectcopy.CopyTo(selectcopyreverse, 0)
        ' Example: prices 2.5, 0 and 1.8 for A, B and C sort to 1.8, 2.5, 1000 with C, A, B. The
        ' reversed copies then hold 1000, 2.5, 1.8 with B, A, C.
        Array.Reverse(backoddscopyreverse)
        Array.Reverse(selectcopyreverse)

    End Sub
    Public Sub updateselections()
        putinoddsorder()
        userinput.getunnamed()
        autoselect.checkautosystem()
        excelselections.getexcelselection()
    End Sub
    Public Function calcticks(winodds As Double, layodds As Double) As Integer
        ' Example with whichgruss 0: a win price of 2.5 is tick 125 and a lay price of 3.0 is tick
        ' 150, giving 25. A lay price below the win price gives a negative count.
        Dim ticks As Integer = totalticks(layodds) - totalticks(winodds)
        Return ticks
    End Function
    Public Function totalticks(b As Double) As Double

        Dim g As Double
        Dim f As Double
        If grussconnection.whichgruss = 0 Then
            ' Each band subtracts its lower bound, divides by that band's step and adds the count
            ' already reached at the bound. The counts agree where bands meet, so a price of 2
            ' gives 100 from either side. A price of 1 or less matches no band, so g stays 0.
            If b > 100 Then
                g = b - 100
                g = g / 10
                g += 260
            ElseIf b > 50 Then
                g = b - 50
                g = g / 5
                g += 250
            ElseIf b > 30 Then
                g = b - 30
                g = g / 2
                g += 240
            ElseIf b > 20 Then
                g = b - 20
                g = g / 1
                g += 230
            ElseIf b > 10 Then
                g = b - 10
                g = g / 0.5
                g += 210
            ElseIf b > 6 Then
                g = b - 6
                g = g / 0.2
                g += 190
            ElseIf b > 4 Then
                g = b - 4
                g = g / 0.1
                g += 170
            ElseIf b > 3 Then
                g = b - 3
                g = g / 0.05
                g += 150
            ElseIf b > 2 Then
                g = b - 2
                g = g / 0.02
                g += 100
            ElseIf b > 1 Then
                g = b - 1
                g = g / 0.01

            End If
            ' CInt rounds to the nearest whole number, which absorbs float error such as 0.5 /
            ' 0.02 coming out just below 25.
            Return CInt(g)
        Else
            If b > 200 Then
                f = b - 200
                f = f / 5
                f += 405
            ElseIf b > 50 Then
                f = b - 50
                f = f / 2
                f += 330
            ElseIf b > 20 Then
                f = b - 20
                f = f / 1
                f += 300
            ElseIf b > 10 Then
                f = b - 10
                f = f / 0.5
                f += 280
            ElseIf b > 4 Then
                f = b - 4
                f = f / 0.1
                f += 220
            ElseIf b > 3 Then
                f = b - 3
                f = f / 0.05
                f += 200
            ElseIf b > 1 Then
                f = b - 1
                f = f / 0.01

            End If
            Return CInt(f)
        End If

    End Function
End Module
