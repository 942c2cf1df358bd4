''' <summary>
''' Picks which market number a Dutch selection should use, from that selection's odds and its rule
''' settings in a stakingvar. Functions 1 to 4 share one pattern for selections 1 to 4. The first
''' rule group (test 1 plus an optional test 2) gives place1v + 1 when all its enabled tests pass.
''' Failing that, the second group (test 3 plus an optional test 4) gives place2v + 1, and otherwise
''' the result is place3v + 1. The fifth function runs no tests, and none of the functions keep
''' state between calls.
''' </summary>
Module dutchwhichmarkets


    ''' <summary>
    ''' Returns the market for selection 1. Each test takes one of the three odds, chosen by its
    ''' sel1marketNv code, and compares it with sel1oddsNv. Operator code 0 passes when the odds are
    ''' at or above the threshold, and any other code passes when they are below it. Numbered labels
    ''' steer control: 1 starts the fallback group, 2 is the first result, 4 the second and 5 the
    ''' last.
    ''' </summary>
    Public Function checkwhichmarketdutch1(ByVal selection As String, ByVal winodds As Double, ByVal placeodds As Double, ByVal extraodds As Double, ByVal market As Integer, settings As stakingvar) As Integer

        ' Code 0 takes winodds and 1 takes placeodds; any other value, negatives included, takes
        ' extraodds.
        Dim sel1market1vodds As Double = 0.0
        If settings.sel1market1v = 0 Then
            sel1market1vodds = winodds
        ElseIf settings.sel1market1v = 1 Then
            sel1market1vodds = placeodds
        Else
            sel1market1vodds = extraodds
        End If

        ' Test 1 always runs, and a failure skips test 2 and the first result. Example: with op 0
        ' and threshold 3.0, chosen odds of 2.5 fail because 2.5 is below 3.0. Odds of exactly 3.0
        ' pass, since equality counts as not below.
        If settings.sel1op1v = 0 Then
            If sel1market1vodds < settings.sel1odds1v Then
                GoTo 1
            End If
        Else
            If Not (sel1market1vodds < settings.sel1odds1v) Then
                GoTo 1
            End If
        End If

        ' Test 2 runs only when sel1on2c is True; when it is off, passing test 1 alone falls
        ' through to label 2.
        If settings.sel1on2c = True Then

            Dim sel1market2vodds As Double = 0.0
            If settings.sel1market2v = 0 Then
                sel1market2vodds = winodds
            ElseIf settings.sel1market2v = 1 Then
                sel1market2vodds = placeodds
            Else
                sel1market2vodds = extraodds
            End If

            If settings.sel1op2v = 0 Then
                If Not (sel1market2vodds < settings.sel1odds2v) Then
                    GoTo 2
                Else
                    GoTo 1
                End If
            Else
                ' The empty Then branch is the pass case for a below-threshold rule: odds under
                ' sel1odds2v drop out of the If and reach label 2.
                If sel1market2vodds < settings.sel1odds2v Then
                Else
                    GoTo 1
                End If
            End If

        End If

2:
        ' Adding one turns the stored place setting into the returned market, so a setting of 0
        ' gives market 1 and 2 gives 3. Exit Function stops control from falling into the fallback
        ' group below.
        market = settings.sel1place1v + 1
        checkwhichmarketdutch1 = market
        Exit Function
1:


        ' Reached only after test 1 or test 2 fails, and the second group is judged afresh no
        ' matter which test failed.
        Dim sel1market3vodds As Double = 0.0

        If settings.sel1market3v = 0 Then
            sel1market3vodds = winodds
        ElseIf settings.sel1market3v = 1 Then
            sel1market3vodds = placeodds
        Else
            sel1market3vodds = extraodds
        End If

        ' A failing test 3 goes straight to the last result at label 5 without looking at test 4.
        If settings.sel1op3v = 0 Then
            If Not (sel1market3vodds < settings.sel1odds3v) Then
                GoTo 3
            Else
                GoTo 5
            End If
        Else
            If sel1market3vodds < settings.sel1odds3v Then

            Else
                GoTo 5
            End If
        End If

3:

        ' Test 4 is optional like test 2; with sel1on4c False, passing test 3 alone leads to label
        ' 4.
        If settings.sel1on4c = True Then

            Dim sel1market4vodds As Double = 0.0
            If settings.sel1market4v = 0 Then
                sel1market4vodds = winodds
            ElseIf settings.sel1market4v = 1 Then
                sel1market4vodds = placeodds
            Else
                sel1market4vodds = extraodds
            End If

            If settings.sel1op4v = 0 Then
                If Not (sel1market4vodds < settings.sel1odds4v) Then
                    GoTo 4
                Else
                    GoTo 5
                End If
            Else
                If sel1market4vodds < settings.sel1odds4v Then
                Else
                    GoTo 5
                End If
            End If

        End If
4:
        ' Second result, reached when every enabled test of the second group passed; for example,
        ' sel1place2v of 1 returns market 2.
        market = settings.sel1place2v + 1
        checkwhichmarketdutch1 = market
        Exit Function

5:
        ' Last result, used when neither group passes in full, so sel1place3v acts as the default
        ' market for selection 1.
        market = settings.sel1place3v + 1

        checkwhichmarketdutch1 = market
    End Function

    ''' <summary>
    ''' Same decision chain as the selection-1 function, reading the sel2 fields; a change to the
    ''' rule logic has to be made in all four copies to keep them in step.
    ''' </summary>
    Public Function checkwhichmarketdutch2(ByVal selection As String, ByVal winodds As Double, ByVal placeodds As Double, ByVal extraodds As Double, ByVal market As Integer, settings As stakingvar) As Integer

        Dim sel2market1vodds As Double = 0.0
        If settings.sel2market1v = 0 Then
            sel2market1vodds = winodds
        ElseIf settings.sel2market1v = 1 Then
            sel2market1vodds = placeodds
        Else
            sel2market1vodds = extraodds
        End If

        If settings.sel2op1v = 0 Then
            If sel2market1vodds < settings.sel2odds1v Then
                GoTo 1
            End If
        Else
            If Not (sel2market1vodds < settings.sel2odds1v) Then
                GoTo 1
            End If
        End If

        ' Example, once test 1 has passed: with sel2on2c True, op2v 1, threshold 5.0 and place1v
        ' 0, chosen odds of 4.0 pass and return 1, while odds of 6.0 fail and continue at label 1.
        If settings.sel2on2c = True Then
            Dim sel2market2vodds As Double = 0.0
            If settings.sel2market2v = 0 Then
                sel2market2vodds = winodds
            ElseIf settings.sel2market2v = 1 Then
                sel2market2vodds = placeodds
            Else
                sel2market2vodds = extraodds
            End If

            If settings.sel2op2v = 0 Then
                If Not (sel2market2vodds < settings.sel2odds2v) Then
                    GoTo 2
                Else
                    GoTo 1
                End If
            Else
                If sel2market2vodds < settings.sel2odds2v Then
                Else
                    GoTo 1
                End If
            End If

        End If

2:
        market = settings.sel2place1v + 1
        checkwhichmarketdutch2 = market
        Exit Function
1:

        Dim sel2market3vodds As Double = 0.0

        If settings.sel2market3v = 0 Then
            sel2market3vodds = winodds
        ElseIf settings.sel2market3v = 1 Then
            sel2market3vodds = placeodds
        Else
            sel2market3vodds = extraodds
        End If

        If settings.sel2op3v = 0 Then
            If Not (sel2market3vodds < settings.sel2odds3v) Then
                GoTo 3
            Else
                GoTo 5
            End If
        Else
            ' With a nonzero operator, odds below sel2odds3v pass and fall through to label 3;
            ' odds at or above the threshold jump to the default at label 5.
            If sel2market3vodds < settings.sel2odds3v Then

            Else
                GoTo 5
            End If
        End If
3:


        If settings.sel2on4c = True Then

            Dim sel2market4vodds As Double = 0.0
            If settings.sel2market4v = 0 Then
                sel2market4vodds = winodds
            ElseIf settings.sel2market4v = 1 Then
                sel2market4vodds = placeodds
            Else
                sel2market4vodds = extraodds
            End If

            If settings.sel2op4v = 0 Then
                If Not (sel2market4vodds < settings.sel2odds4v) Then
                    GoTo 4
                Else
                    GoTo 5
                End If
            Else
                If sel2market4vodds < settings.sel2odds4v Then
                Else
                    GoTo 5
                End If
            End If
        End If
4:


        market = settings.sel2place2v + 1
        checkwhichmarketdutch2 = market
        Exit Function

5:
        market = settings.sel2place3v + 1

        checkwhichmarketdutch2 = market
    End Function

    ''' <summary>
    ''' Selection-3 copy of the same chain over the sel3 fields, with the same label order and the
    ''' same plus-one offsets on each result.
    ''' </summary>
    Public Function checkwhichmarketdutch3(ByVal selection As String, ByVal winodds As Double, ByVal placeodds As Double, ByVal extraodds As Double, ByVal market As Integer, settings As stakingvar) As Integer
        Dim sel3market1vodds As Double = 0.0
        If settings.sel3market1v = 0 Then
            sel3market1vodds = winodds
        ElseIf settings.sel3market1v = 1 Then
            sel3market1vodds = placeodds
        Else
            sel3market1vodds = extraodds
        End If

        If settings.sel3op1v = 0 Then
            If sel3market1vodds < settings.sel3odds1v Then
                GoTo 1
            End If
        Else
            If Not (sel3market1vodds < settings.sel3odds1v) Then
                GoTo 1
            End If
        End If

        If settings.sel3on2c = True Then
            Dim sel3market2vodds As Double = 0.0
            If settings.sel3market2v = 0 Then
                sel3market2vodds = winodds
            ElseIf settings.sel3market2v = 1 Then
                sel3market2vodds = placeodds
            Else
                sel3market2vodds = extraodds
            End If

            If settings.sel3op2v = 0 Then
                If Not (sel3market2vodds < settings.sel3odds2v) Then
                    GoTo 2
                Else
                    GoTo 1
                End If
            Else
                If sel3market2vodds < settings.sel3odds2v Then
                Else
                    GoTo 1
                End If
            End If

        End If

2:
        market = settings.sel3place1v + 1
        checkwhichmarketdutch3 = market
        Exit Function
1:


        Dim sel3market3vodds As Double = 0.0

        If settings.sel3market3v = 0 Then
            sel3market3vodds = winodds
        ElseIf settings.sel3market3v = 1 Then
            sel3market3vodds = placeodds
        Else
            sel3market3vodds = extraodds
        End If

        If settings.sel3op3v = 0 Then
            If Not (sel3market3vodds < settings.sel3odds3v) Then
                GoTo 3
            Else
                GoTo 5
            End If
        Else
            If sel3market3vodds < settings.sel3odds3v Then

            Else
                GoTo 5
            End If
        End If
3:

        If settings.sel3on4c = True Then
            Dim sel3market4vodds As Double = 0.0

            If settings.sel3market4v = 0 Then
                sel3market4vodds = winodds
            ElseIf settings.sel3market4v = 1 Then
                sel3market4vodds = placeodds
            Else
                sel3market4vodds = extraodds
            End If

            If settings.sel3op4v = 0 Then
                If Not (sel3market4vodds < settings.sel3odds4v) Then
                    GoTo 4
                Else
                    GoTo 5
                End If
            Else
                If sel3market4vodds < settings.sel3odds4v Then
                Else
                    GoTo 5
                End If
            End If

        End If
4:
        market = settings.sel3place2v + 1
        checkwhichmarketdutch3 = market
        Exit Function
5:
        ' Default for selection 3 when neither rule group passes.
        market = settings.sel3place3v + 1

        checkwhichmarketdutch3 = market
    End Function

    ''' <summary>
    ''' Selection-4 copy over the sel4 fields; the flags sel4on2c and sel4on4c decide whether tests
    ''' 2 and 4 take part.
    ''' </summary>
    Public Function checkwhichmarketdutch4(ByVal selection As String, ByVal winodds As Double, ByVal placeodds As Double, ByVal extraodds As Double, ByVal market As Integer, settings As stakingvar) As Integer
        Dim sel4market1vodds As Double = 0.0

        If settings.sel4market1v = 0 Then
            sel4market1vodds = winodds
        ElseIf settings.sel4market1v = 1 Then
            sel4market1vodds = placeodds
        Else
            sel4market1vodds = extraodds
        End If

        If settings.sel4op1v = 0 Then
            If sel4market1vodds < settings.sel4odds1v Then
                GoTo 1
            End If
        Else
            If Not (sel4market1vodds < settings.sel4odds1v) Then
                GoTo 1
            End If
        End If

        If settings.sel4on2c = True Then

            Dim sel4market2vodds As Double = 0.0
            If settings.sel4market2v = 0 Then
                sel4market2vodds = winodds
            ElseIf settings.sel4market2v = 1 Then
                sel4market2vodds = placeodds
            Else
                sel4market2vodds = extraodds
            End If

            If settings.sel4op2v = 0 Then
                If Not (sel4market2vodds < settings.sel4odds2v) Then
                    GoTo 2
                Else
                    GoTo 1
                End If
            Else
                If sel4market2vodds < settings.sel4odds2v Then
                Else
                    GoTo 1
                End If
            End If

        End If

2:
        ' First result for selection 4, reached only when test 1 and, if enabled, test 2 both
        ' passed.
        market = settings.sel4place1v + 1
        checkwhichmarketdutch4 = market
        Exit Function
1:


        Dim sel4market3vodds As Double = 0.0

        If settings.sel4market3v = 0 Then
            sel4market3vodds = winodds
        ElseIf settings.sel4market3v = 1 Then
            sel4market3vodds = placeodds
        Else
            sel4market3vodds = extraodds
        End If

        If settings.sel4op3v = 0 Then
            If Not (sel4market3vodds < settings.sel4odds3v) Then
                GoTo 3
            Else
                GoTo 5
            End If
        Else
            If sel4market3vodds < settings.sel4odds3v Then

            Else
                GoTo 5
            End If
        End If
3:

        If settings.sel4on4c = True Then
            Dim sel4market4vodds As Double = 0.0

            If settings.sel4market4v = 0 Then
                sel4market4vodds = winodds
            ElseIf settings.sel4market4v = 1 Then
                sel4market4vodds = placeodds
            Else
                sel4market4vodds = extraodds
            End If


            If settings.sel4op4v = 0 Then
                If Not (sel4market4vodds < settings.sel4odds4v) Then
                    GoTo 4
                Else
                    GoTo 5
                End If
            Else
                If sel4market4vodds < settings.sel4odds4v Then
                Else
                    GoTo 5
                End If
            End If
        End If
4:

        market = settings.sel4place2v + 1
        checkwhichmarketdutch4 = market
        Exit Function
5:
        ' Falls back to sel4place3v + 1 when neither group passes.
        market = settings.sel4place3v + 1
        checkwhichmarketdutch4 = market
    End Function

    ''' <summary>
    ''' Selection 5 has no odds tests, so the odds arguments never change the result. It always
    ''' returns sel5placev + 1, so a setting of 0 gives market 1.
    ''' </summary>
    Public Function checkwhichmarketdutch5(ByVal selection As String, ByVal winodds As Double, ByVal placeodds As Double, ByVal extraodds As Double, ByVal market As Integer, settings As stakingvar) As Integer

        market = settings.sel5placev + 1
        checkwhichmarketdutch5 = market

    End Function

End Module
