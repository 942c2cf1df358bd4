''' <summary>
''' Chooses the market of a single bet from the system trigger settings, in the same rule form as
''' dutchwhichmarkets: a rule's market setting 0 reads the win odds, 1 the place odds and any other
''' value the extra odds; operator 0 needs the odds at least the threshold, any other operator
''' strictly below it. The rules come in three blocks, tried in turn. The first block whose
''' switched-on rules all pass gives the result: its market setting plus one (1 WIN, 2 PLACE,
''' 3 EXTRA, 4 split WIN and PLACE, 5 split WIN and EXTRA), plus 10 for the second block and 20 for
''' the third. A block that fails ends in no bet (0, 10, 20) when its no-bet box is ticked, and
''' otherwise hands over to the next block. The third block is the last, so failing it is no bet.
''' </summary>
Module whichmarkets

    ''' <summary>
    ''' Single bets: criteria1 to 4 with criteria5market and criteria6nobet, criteria7 to 10 with
    ''' criteria11market and criteria12nobet, then criteria14 and 15 (switched on by criteria11on
    ''' and criteria12on) with crtieria13market.
    ''' </summary>
    Public Function checkwhichmarket(ByVal selection As String, ByVal winodds As Double, ByVal placeodds As Double, ByVal extraodds As Double, ByVal market As Integer, settings As stakingvar) As Integer
        Dim s As stakingvar = settings
        If rulepasses(s.criteria1on, s.criteria1market, s.criteria1operator, s.criteria1odds, winodds, placeodds, extraodds) AndAlso
           rulepasses(s.criteria2on, s.criteria2market, s.criteria2operator, s.criteria2odds, winodds, placeodds, extraodds) AndAlso
           rulepasses(s.criteria3on, s.criteria3market, s.criteria3operator, s.criteria3odds, winodds, placeodds, extraodds) AndAlso
           rulepasses(s.criteria4on, s.criteria4market, s.criteria4operator, s.criteria4odds, winodds, placeodds, extraodds) Then
            Return s.criteria5market + 1
        End If
        If s.criteria6nobet Then Return 0

        If rulepasses(s.criteria7on, s.criteria7market, s.criteria7operator, s.criteria7odds, winodds, placeodds, extraodds) AndAlso
           rulepasses(s.criteria8on, s.criteria8market, s.criteria8operator, s.criteria8odds, winodds, placeodds, extraodds) AndAlso
           rulepasses(s.criteria9on, s.criteria9market, s.criteria9operator, s.criteria9odds, winodds, placeodds, extraodds) AndAlso
           rulepasses(s.criteria10on, s.criteria10market, s.criteria10operator, s.criteria10odds, winodds, placeodds, extraodds) Then
            Return s.criteria11market + 11
        End If
        If s.criteria12nobet Then Return 10

        If rulepasses(s.criteria11on, s.criteria14market, s.criteria14operator, s.criteria14odds, winodds, placeodds, extraodds) AndAlso
           rulepasses(s.criteria12on, s.criteria15market, s.criteria15operator, s.criteria15odds, winodds, placeodds, extraodds) Then
            Return s.crtieria13market + 21
        End If
        Return 20
    End Function

    ''' <summary>
    ''' A single taken from a multiple: multisinglecheck1 and 2 with multisingledomarket1 and
    ''' multisinglenobet1, 3 and 4 with block 2, 5 and 6 with block 3.
    ''' </summary>
    Public Function checkwhichmarket2(ByVal selection As String, ByVal winodds As Double, ByVal placeodds As Double, ByVal extraodds As Double, ByVal market As Integer, settings As stakingvar) As Integer
        Dim s As stakingvar = settings
        If rulepasses(s.multisinglecheck1, s.multisinglemarket1, s.multisingleop1, s.multisingleodds1, winodds, placeodds, extraodds) AndAlso
           rulepasses(s.multisinglecheck2, s.multisinglemarket2, s.multisingleop2, s.multisingleodds2, winodds, placeodds, extraodds) Then
            Return s.multisingledomarket1 + 1
        End If
        If s.multisinglenobet1 Then Return 0

        If rulepasses(s.multisinglecheck3, s.multisinglemarket3, s.multisingleop3, s.multisingleodds3, winodds, placeodds, extraodds) AndAlso
           rulepasses(s.multisinglecheck4, s.multisinglemarket4, s.multisingleop4, s.multisingleodds4, winodds, placeodds, extraodds) Then
            Return s.multisingledomarket2 + 11
        End If
        If s.multisinglenobet2 Then Return 10

        If rulepasses(s.multisinglecheck5, s.multisinglemarket5, s.multisingleop5, s.multisingleodds5, winodds, placeodds, extraodds) AndAlso
           rulepasses(s.multisinglecheck6, s.multisinglemarket6, s.multisingleop6, s.multisingleodds6, winodds, placeodds, extraodds) Then
            Return s.multisingledomarket3 + 21
        End If
        Return 20
    End Function

    ''' <summary>
    ''' A switched-off rule always passes.
    ''' </summary>
    Private Function rulepasses(ruleon As Boolean, rulemarket As Integer, ruleoperator As Integer, ruleodds As Double, winodds As Double, placeodds As Double, extraodds As Double) As Boolean
        If ruleon = False Then Return True
        Dim odds As Double
        If rulemarket = 0 Then
            odds = winodds
        ElseIf rulemarket = 1 Then
            odds = placeodds
        Else
            odds = extraodds
        End If
        If ruleoperator = 0 Then
            Return Not (odds < ruleodds)
        Else
            Return odds < ruleodds
        End If
    End Function

End Module
