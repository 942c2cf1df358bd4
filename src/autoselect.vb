''' <summary>
''' Builds, for each of eight staking systems, a list of upper-cased runner names to act on
''' automatically, reading the live market arrays held by grussconnection. checkautosystem drives
''' it: for every system whose autosystem3 flag is set, it passes that system's previous list
''' through three stages in a fixed order, and each stage's output is the next stage's input.
''' checkforauto proposes candidates in one of several modes chosen by autotypemaster: rank
''' positions, names carrying a number such as "1.", text matches, or odds movement against stored
''' reference prices. checkforauto2 keeps only candidates whose odds, spread, movement, text, user,
''' tipster and clock conditions all hold. checkforauto3 keeps only those whose 1-based position in
''' selectcopy passes two rank comparisons. The eight autoselections lists are shared module state,
''' replaced on each run for a system that is switched on.
''' </summary>
Module autoselect
    ''' <summary>
    ''' One result list per system, numbered to match system1variables through system8variables. A
    ''' list is replaced only when that system's autosystem3 flag is set, so a switched-off system
    ''' keeps its last list untouched.
    ''' </summary>
    Public autoselections1 As New ArrayList
    Public autoselections2 As New ArrayList
    Public autoselections3 As New ArrayList
    Public autoselections4 As New ArrayList
    Public autoselections5 As New ArrayList
    Public autoselections6 As New ArrayList
    Public autoselections7 As New ArrayList
    Public autoselections8 As New ArrayList

    ''' <summary>
    ''' Runs the three stages for each of the eight systems in turn. The order within a system
    ''' matters: checkforauto may add names, checkforauto2 then drops names that fail the per-runner
    ''' conditions, and checkforauto3 drops names outside the rank window. Swapping the stages would
    ''' let unfiltered names reach the stored list. Each system passes its own numbered user,
    ''' condition and json lists, so the eight blocks differ only in those numbers.
    ''' </summary>
    Public Sub checkautosystem()
        ' System 1 block. The seven blocks that follow repeat this pattern with their own settings
        ' and lists, so a new system needs both its own list field above and its own block here.
        If system1variables.autosystem3 = True Then
            autoselections1 = checkforauto(system1variables, autoselections1)
            ' The output of the first stage is fed straight back in as current, so checkforauto2
            ' only ever sees names proposed or carried over by checkforauto.
            autoselections1 = checkforauto2(system1variables, autoselections1, userinput.userselections1, userinputandconditions.userconditions1, jsonselections.jsonselections1)
            ' The last stage works on the already filtered list, so its rank test applies only to
            ' names that passed every earlier condition.
            autoselections1 = checkforauto3(system1variables, autoselections1)
        End If
        If system2variables.autosystem3 = True Then
            autoselections2 = checkforauto(system2variables, autoselections2)
            autoselections2 = checkforauto2(system2variables, autoselections2, userinput.userselections2, userinputandconditions.userconditions2, jsonselections.jsonselections2)
            autoselections2 = checkforauto3(system2variables, autoselections2)
        End If
        If system3variables.autosystem3 = True Then
            autoselections3 = checkforauto(system3variables, autoselections3)
            autoselections3 = checkforauto2(system3variables, autoselections3, userinput.userselections3, userinputandconditions.userconditions3, jsonselections.jsonselections3)
            autoselections3 = checkforauto3(system3variables, autoselections3)
        End If
        If system4variables.autosystem3 = True Then
            autoselections4 = checkforauto(system4variables, autoselections4)
            autoselections4 = checkforauto2(system4variables, autoselections4, userinput.userselections4, userinputandconditions.userconditions4, jsonselections.jsonselections4)
            autoselections4 = checkforauto3(system4variables, autoselections4)
        End If
        If system5variables.autosystem3 = True Then
            autoselections5 = checkforauto(system5variables, autoselections5)
            autoselections5 = checkforauto2(system5variables, autoselections5, userinput.userselections5, userinputandconditions.userconditions5, jsonselections.jsonselections5)
            autoselections5 = checkforauto3(system5variables, autoselections5)
        End If
        If system6variables.autosystem3 = True Then
            autoselections6 = checkforauto(system6variables, autoselections6)
            autoselections6 = checkforauto2(system6variables, autoselections6, userinput.userselections6, userinputandconditions.userconditions6, jsonselections.jsonselections6)
            autoselections6 = checkforauto3(system6variables, autoselections6)
        End If
        If system7variables.autosystem3 = True Then
            autoselections7 = checkforauto(system7variables, autoselections7)
            autoselections7 = checkforauto2(system7variables, autoselections7, userinput.userselections7, userinputandconditions.userconditions7, jsonselections.jsonselections7)
            autoselections7 = checkforauto3(system7variables, autoselections7)
        End If
        If system8variables.autosystem3 = True Then
            autoselections8 = checkforauto(system8variables, autoselections8)
            autoselections8 = checkforauto2(system8variables, autoselections8, userinput.userselections8, userinputandconditions.userconditions8, jsonselections.jsonselections8)
            autoselections8 = checkforauto3(system8variables, autoselections8)
        End If
    End Sub
    ''' <summary>
    ''' Proposes candidate names for one system. The result starts empty when autodynamic is set,
    ''' and otherwise as a copy of current, so earlier picks persist from run to run. Every early
    ''' Return below hands back that starting list unchanged, not an empty one. The market-wide
    ''' runner-count and matched-amount gates come first. autotypemaster then picks the mode: 0 rank
    ''' positions, 1 numbered names, 2 text matches, 5 odds movement. Any other value returns the
    ''' starting list.
    ''' </summary>
    Public Function checkforauto(ByVal settings As stakingvar, ByVal current As ArrayList) As ArrayList
        Dim returnlist As New ArrayList
        ' With autodynamic set, the list is rebuilt from nothing on each run, so a name drops out
        ' as soon as it stops qualifying. Without it, names only ever accumulate here, and removal
        ' is left to the later stages.
        If settings.autodynamic = True Then
        Else
            returnlist.AddRange(current)
        End If
        ' The runner count is the length of the back-odds array, and both bounds are inclusive.
        ' For example, min 5 and max 10 accept markets of 5 through 10 runners, while a 4-runner
        ' market returns straight away.
        Dim runnercount As Integer = grussconnection.backoddsarray.Length
        If settings.autominrunners > runnercount Or settings.automaxrunners < runnercount Then
            Return returnlist
        End If
        ' The matched amount is read into an Integer. The check only applies when
        ' autoamountmatchedcheck is on, and a market below autoamountmatchedvalue returns the
        ' starting list.
        Dim currentamountmatched As Integer = grussconnection.amountmatched
        If settings.autoamountmatchedcheck = True And settings.autoamountmatchedvalue > currentamountmatched Then
            Return returnlist
        End If
        ' Rank mode fills up to eight slots. Each slot maps a 1-based rank to a position in
        ' grussconnection.selectarray, and -1 marks a slot that has no runner and therefore skips
        ' both its filter and its add.
        If settings.autotypemaster = 0 Then
            Dim runner1ix As Integer = -1
            Dim runner2ix As Integer = -1
            Dim runner3ix As Integer = -1
            Dim runner4ix As Integer = -1
            Dim runner5ix As Integer = -1
            Dim runner6ix As Integer = -1
            Dim runner7ix As Integer = -1
            Dim runner8ix As Integer = -1

            ' Everything in this mode sits inside one Try. If any lookup throws, for example a
            ' rank of 0 reading element -1, the Catch swallows it and the list as built so far is
            ' returned.
            Try
                ' autofavreverse picks which ranked array is read: selectcopy normally,
                ' selectcopyreverse otherwise. A slot's rank r reads element r-1, and that name's
                ' position in selectarray becomes the slot index. For example, rank 2 with
                ' selectcopy(1) equal to selectarray(4) gives runner2ix = 4. Ranks above the array
                ' length leave the slot at -1.
                If settings.autofavreverse = False Then
                    If settings.autofavrank1 <= selectcopy.Length Then
                        runner1ix = Array.IndexOf(grussconnection.selectarray, selectcopy(settings.autofavrank1 - 1))
                    End If
                    If settings.autofavrank2 <= selectcopy.Length Then
                        runner2ix = Array.IndexOf(grussconnection.selectarray, selectcopy(settings.autofavrank2 - 1))
                    End If
                    If settings.autofavrank3 <= selectcopy.Length Then
                        runner3ix = Array.IndexOf(grussconnection.selectarray, selectcopy(settings.autofavrank3 - 1))
                    End If
                    If settings.autofavrank4 <= selectcopy.Length Then
                        runner4ix = Array.IndexOf(grussconnection.selectarray, selectcopy(settings.autofavrank4 - 1))
                    End If
                    If settings.autofavrank5 <= selectcopy.Length Then
                        runner5ix = Array.IndexOf(grussconnection.selectarray, selectcopy(settings.autofavrank5 - 1))
                    End If
                    If settings.autofavrank6 <= selectcopy.Length Then
                        runner6ix = Array.IndexOf(grussconnection.selectarray, selectcopy(settings.autofavrank6 - 1))
                    End If
                    If settings.autofavrank7 <= selectcopy.Length Then
                        runner7ix = Array.IndexOf(grussconnection.selectarray, selectcopy(settings.autofavrank7 - 1))
                    End If
                    If settings.autofavrank8 <= selectcopy.Length Then
                        runner8ix = Array.IndexOf(grussconnection.selectarray, selectcopy(settings.autofavrank8 - 1))
                    End If
                Else
                    If settings.autofavrank1 <= selectcopyreverse.Length Then
                        runner1ix = Array.IndexOf(grussconnection.selectarray, selectcopyreverse(settings.autofavrank1 - 1))
                    End If
                    If settings.autofavrank2 <= selectcopyreverse.Length Then
                        runner2ix = Array.IndexOf(grussconnection.selectarray, selectcopyreverse(settings.autofavrank2 - 1))
                    End If
                    If settings.autofavrank3 <= selectcopyreverse.Length Then
                        runner3ix = Array.IndexOf(grussconnection.selectarray, selectcopyreverse(settings.autofavrank3 - 1))
                    End If
                    If settings.autofavrank4 <= selectcopyreverse.Length Then
                        runner4ix = Array.IndexOf(grussconnection.selectarray, selectcopyreverse(settings.autofavrank4 - 1))
                    End If
                    If settings.autofavrank5 <= selectcopyreverse.Length Then
                        runner5ix = Array.IndexOf(grussconnection.selectarray, selectcopyreverse(settings.autofavrank5 - 1))
                    End If
                    If settings.autofavrank6 <= selectcopyreverse.Length Then
                        runner6ix = Array.IndexOf(grussconnection.selectarray, selectcopyreverse(settings.autofavrank6 - 1))
                    End If
                    If settings.autofavrank7 <= selectcopyreverse.Length Then
                        runner7ix = Array.IndexOf(grussconnection.selectarray, selectcopyreverse(settings.autofavrank7 - 1))
                    End If
                    If settings.autofavrank8 <= selectcopyreverse.Length Then
                        runner8ix = Array.IndexOf(grussconnection.selectarray, selectcopyreverse(settings.autofavrank8 - 1))
                    End If
                End If
                ' Slot 1 filter. Its live back odds must lie inside autofavmin1..autofavmax1,
                ' inclusive. Otherwise the whole mode stops and returns the starting list, so one
                ' failing slot blocks every add below, not just its own.
                If settings.autofavcheck1 = True And runner1ix <> -1 Then
                    If grussconnection.backoddsarray(runner1ix) < settings.autofavmin1 Or grussconnection.backoddsarray(runner1ix) > settings.autofavmax1 Then
                        Return returnlist
                    End If
                    ' Optional gap check between this rank and the next, using implied chance 100
                    ' / odds. Example: rank odds 2.0 and next 4.0 give 50 and 25, a gap of 25.
                    ' With autofavchance1 at 30 the gap is too small and the list is returned.
                    ' When the rank is the last element there is no next runner, and the check
                    ' passes.
                    If settings.autofavchancecheck1 = True Then
                        If settings.autofavreverse = False Then
                            Dim currentfavchance As Double = backoddscopy(settings.autofavrank1 - 1)
                            Dim nextfavchance As Double = 1000
                            If settings.autofavrank1 <= backoddscopy.Length - 1 Then
                                nextfavchance = backoddscopy(settings.autofavrank1)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If currentfavchance - nextfavchance < settings.autofavchance1 Then
                                    Return returnlist
                                End If
                            End If
                        Else
                            ' In reverse order the subtraction is turned round to next minus
                            ' current. The gap is positive when the following entry has the
                            ' shorter odds; for example, odds 4.0 then 2.0 give 50 - 25 = 25.
                            Dim currentfavchance As Double = backoddscopyreverse(settings.autofavrank1 - 1)
                            Dim nextfavchance As Double = 1
                            If settings.autofavrank1 <= backoddscopyreverse.Length - 1 Then
                                nextfavchance = backoddscopyreverse(settings.autofavrank1)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If nextfavchance - currentfavchance < settings.autofavchance1 Then
                                    Return returnlist
                                End If
                            End If
                        End If
                    End If
                End If
                ' Slots 2 to 8 repeat the slot 1 filter with their own min, max and chance
                ' settings. A slot only takes part when its check flag is on and its rank resolved
                ' to a runner.
                If settings.autofavcheck2 = True And runner2ix <> -1 Then
                    If grussconnection.backoddsarray(runner2ix) < settings.autofavmin2 Or grussconnection.backoddsarray(runner2ix) > settings.autofavmax2 Then
                        Return returnlist
                    End If
                    If settings.autofavchancecheck2 = True Then
                        If settings.autofavreverse = False Then
                            ' The chance comparison reads the ranked backoddscopy by rank, while
                            ' the min and max test above reads the live backoddsarray by slot
                            ' index. The two tests can therefore look at different arrays for the
                            ' same slot.
                            Dim currentfavchance As Double = backoddscopy(settings.autofavrank2 - 1)
                            Dim nextfavchance As Double = 1000
                            If settings.autofavrank2 <= backoddscopy.Length - 1 Then
                                nextfavchance = backoddscopy(settings.autofavrank2)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If currentfavchance - nextfavchance < settings.autofavchance2 Then
                                    Return returnlist
                                End If
                            End If
                        Else
                            Dim currentfavchance As Double = backoddscopyreverse(settings.autofavrank2 - 1)
                            Dim nextfavchance As Double = 1
                            If settings.autofavrank2 <= backoddscopyreverse.Length - 1 Then
                                nextfavchance = backoddscopyreverse(settings.autofavrank2)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If nextfavchance - currentfavchance < settings.autofavchance2 Then
                                    Return returnlist
                                End If
                            End If
                        End If
                    End If
                End If
                ' Slot 3 filter, same shape as slot 1. Any failure returns the starting list and
                ' skips all adds.
                If settings.autofavcheck3 = True And runner3ix <> -1 Then
                    If grussconnection.backoddsarray(runner3ix) < settings.autofavmin3 Or grussconnection.backoddsarray(runner3ix) > settings.autofavmax3 Then
                        Return returnlist
                    End If
                    If settings.autofavchancecheck3 = True Then
                        If settings.autofavreverse = False Then
                            Dim currentfavchance As Double = backoddscopy(settings.autofavrank3 - 1)
                            Dim nextfavchance As Double = 1000
                            If settings.autofavrank3 <= backoddscopy.Length - 1 Then
                                nextfavchance = backoddscopy(settings.autofavrank3)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If currentfavchance - nextfavchance < settings.autofavchance3 Then
                                    Return returnlist
                                End If
                            End If
                        Else
                            Dim currentfavchance As Double = backoddscopyreverse(settings.autofavrank3 - 1)
                            Dim nextfavchance As Double = 1
                            If settings.autofavrank3 <= backoddscopyreverse.Length - 1 Then
                                nextfavchance = backoddscopyreverse(settings.autofavrank3)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If nextfavchance - currentfavchance < settings.autofavchance3 Then
                                    Return returnlist
                                End If
                            End If
                        End If
                    End If
                End If
                ' Slot 4 filter, same shape as slot 1.
                If settings.autofavcheck4 = True And runner4ix <> -1 Then
                    If grussconnection.backoddsarray(runner4ix) < settings.autofavmin4 Or grussconnection.backoddsarray(runner4ix) > settings.autofavmax4 Then
                        Return returnlist
                    End If
                    If settings.autofavchancecheck4 = True Then
                        If settings.autofavreverse = False Then
                            Dim currentfavchance As Double = backoddscopy(settings.autofavrank4 - 1)
                            Dim nextfavchance As Double = 1000
                            If settings.autofavrank4 <= backoddscopy.Length - 1 Then
                                nextfavchance = backoddscopy(settings.autofavrank4)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If currentfavchance - nextfavchance < settings.autofavchance4 Then
                                    Return returnlist
                                End If
                            End If
                        Else
                            Dim currentfavchance As Double = backoddscopyreverse(settings.autofavrank4 - 1)
                            Dim nextfavchance As Double = 1
                            If settings.autofavrank4 <= backoddscopyreverse.Length - 1 Then
                                nextfavchance = backoddscopyreverse(settings.autofavrank4)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If nextfavchance - currentfavchance < settings.autofavchance4 Then
                                    Return returnlist
                                End If
                            End If
                        End If
                    End If
                End If
                ' Slot 5 filter, same shape as slot 1.
                If settings.autofavcheck5 = True And runner5ix <> -1 Then
                    If grussconnection.backoddsarray(runner5ix) < settings.autofavmin5 Or grussconnection.backoddsarray(runner5ix) > settings.autofavmax5 Then
                        Return returnlist
                    End If
                    If settings.autofavchancecheck5 = True Then
                        If settings.autofavreverse = False Then
                            Dim currentfavchance As Double = backoddscopy(settings.autofavrank5 - 1)
                            Dim nextfavchance As Double = 1000
                            If settings.autofavrank5 <= backoddscopy.Length - 1 Then
                                nextfavchance = backoddscopy(settings.autofavrank5)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If currentfavchance - nextfavchance < settings.autofavchance5 Then
                                    Return returnlist
                                End If
                            End If
                        Else
                            Dim currentfavchance As Double = backoddscopyreverse(settings.autofavrank5 - 1)
                            Dim nextfavchance As Double = 1
                            If settings.autofavrank5 <= backoddscopyreverse.Length - 1 Then
                                nextfavchance = backoddscopyreverse(settings.autofavrank5)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If nextfavchance - currentfavchance < settings.autofavchance5 Then
                                    Return returnlist
                                End If
                            End If
                        End If
                    End If
                End If
                ' Slot 6 filter, same shape as slot 1.
                If settings.autofavcheck6 = True And runner6ix <> -1 Then
                    If grussconnection.backoddsarray(runner6ix) < settings.autofavmin6 Or grussconnection.backoddsarray(runner6ix) > settings.autofavmax6 Then
                        Return returnlist
                    End If
                    If settings.autofavchancecheck6 = True Then
                        If settings.autofavreverse = False Then
                            Dim currentfavchance As Double = backoddscopy(settings.autofavrank6 - 1)
                            Dim nextfavchance As Double = 1000
                            If settings.autofavrank6 <= backoddscopy.Length - 1 Then
                                nextfavchance = backoddscopy(settings.autofavrank6)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If currentfavchance - nextfavchance < settings.autofavchance6 Then
                                    Return returnlist
                                End If
                            End If
                        Else
                            Dim currentfavchance As Double = backoddscopyreverse(settings.autofavrank6 - 1)
                            Dim nextfavchance As Double = 1
                            If settings.autofavrank6 <= backoddscopyreverse.Length - 1 Then
                                nextfavchance = backoddscopyreverse(settings.autofavrank6)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If nextfavchance - currentfavchance < settings.autofavchance6 Then
                                    Return returnlist
                                End If
                            End If
                        End If
                    End If
                End If
                ' Slot 7 filter, same shape as slot 1.
                If settings.autofavcheck7 = True And runner7ix <> -1 Then
                    If grussconnection.backoddsarray(runner7ix) < settings.autofavmin7 Or grussconnection.backoddsarray(runner7ix) > settings.autofavmax7 Then
                        Return returnlist
                    End If
                    If settings.autofavchancecheck7 = True Then
                        If settings.autofavreverse = False Then
                            Dim currentfavchance As Double = backoddscopy(settings.autofavrank7 - 1)
                            Dim nextfavchance As Double = 1000
                            If settings.autofavrank7 <= backoddscopy.Length - 1 Then
                                nextfavchance = backoddscopy(settings.autofavrank7)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If currentfavchance - nextfavchance < settings.autofavchance7 Then
                                    Return returnlist
                                End If
                            End If
                        Else
                            Dim currentfavchance As Double = backoddscopyreverse(settings.autofavrank7 - 1)
                            Dim nextfavchance As Double = 1
                            If settings.autofavrank7 <= backoddscopyreverse.Length - 1 Then
                                nextfavchance = backoddscopyreverse(settings.autofavrank7)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If nextfavchance - currentfavchance < settings.autofavchance7 Then
                                    Return returnlist
                                End If
                            End If
                        End If
                    End If
                End If
                ' Slot 8 filter. It is the last gate before any name is added in this mode.
                If settings.autofavcheck8 = True And runner8ix <> -1 Then
                    If grussconnection.backoddsarray(runner8ix) < settings.autofavmin8 Or grussconnection.backoddsarray(runner8ix) > settings.autofavmax8 Then
                        Return returnlist
                    End If
                    If settings.autofavchancecheck8 = True Then
                        If settings.autofavreverse = False Then
                            Dim currentfavchance As Double = backoddscopy(settings.autofavrank8 - 1)
                            Dim nextfavchance As Double = 1000
                            If settings.autofavrank8 <= backoddscopy.Length - 1 Then
                                nextfavchance = backoddscopy(settings.autofavrank8)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If currentfavchance - nextfavchance < settings.autofavchance8 Then
                                    Return returnlist
                                End If
                            End If
                        Else
                            Dim currentfavchance As Double = backoddscopyreverse(settings.autofavrank8 - 1)
                            Dim nextfavchance As Double = 1
                            If settings.autofavrank8 <= backoddscopyreverse.Length - 1 Then
                                nextfavchance = backoddscopyreverse(settings.autofavrank8)
                                currentfavchance = 100 / currentfavchance
                                nextfavchance = 100 / nextfavchance
                                If nextfavchance - currentfavchance < settings.autofavchance8 Then
                                    Return returnlist
                                End If
                            End If
                        End If
                    End If
                End If

                ' Names are added only after every enabled filter has passed. Each slot with its
                ' add flag on contributes its selectarray name, upper-cased, and a name already
                ' present is skipped, so two slots resolving to the same runner add it once. A
                ' slot can be filtered without being added, and added without being filtered.
                If settings.autofavadd1 = True And runner1ix <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(runner1ix).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(runner1ix).ToUpper)
                    End If
                End If
                If settings.autofavadd2 = True And runner2ix <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(runner2ix).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(runner2ix).ToUpper)
                    End If
                End If
                If settings.autofavadd3 = True And runner3ix <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(runner3ix).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(runner3ix).ToUpper)
                    End If
                End If
                If settings.autofavadd4 = True And runner4ix <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(runner4ix).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(runner4ix).ToUpper)
                    End If
                End If
                If settings.autofavadd5 = True And runner5ix <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(runner5ix).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(runner5ix).ToUpper)
                    End If
                End If
                If settings.autofavadd6 = True And runner6ix <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(runner6ix).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(runner6ix).ToUpper)
                    End If
                End If
                If settings.autofavadd7 = True And runner7ix <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(runner7ix).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(runner7ix).ToUpper)
                    End If
                End If
                If settings.autofavadd8 = True And runner8ix <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(runner8ix).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(runner8ix).ToUpper)
                    End If
                End If
            Catch ex As Exception
                ' The message is read but not used, so an error here shows only as a shorter or
                ' unchanged result.
                Dim exmessage As String = ex.Message
            End Try

            ' Rank mode always ends here, whether the Try completed or was cut short by an
            ' exception.
            Return returnlist
        End If
        ' Numbered-name mode. Each grey slot n holds the index of a selectarray name that contains
        ' the text "n." (the digit followed by a full stop).
        If settings.autotypemaster = 1 Then
            Dim greyrunner1 As Integer = -1
            Dim greyrunner2 As Integer = -1
            Dim greyrunner3 As Integer = -1
            Dim greyrunner4 As Integer = -1
            Dim greyrunner5 As Integer = -1
            Dim greyrunner6 As Integer = -1
            Dim greyrunner7 As Integer = -1
            Dim greyrunner8 As Integer = -1
            Dim j As Integer = 0
            ' Every name is tested for all eight markers, and a later match overwrites an earlier
            ' one, so if two names contain "1." the last one wins. A name such as "11." also
            ' contains "1.", and a single name can fill several slots.
            For j = 0 To grussconnection.selectarray.Count - 1
                Dim dindex1 As Integer = 0
                dindex1 = grussconnection.selectarray(j).IndexOf("1.")
                If dindex1 <> -1 Then
                    greyrunner1 = j
                End If
                Dim dindex2 As Integer = 0
                dindex2 = grussconnection.selectarray(j).IndexOf("2.")
                If dindex2 <> -1 Then
                    greyrunner2 = j
                End If
                Dim dindex3 As Integer = 0
                dindex3 = grussconnection.selectarray(j).IndexOf("3.")
                If dindex3 <> -1 Then
                    greyrunner3 = j
                End If
                Dim dindex4 As Integer = 0
                dindex4 = grussconnection.selectarray(j).IndexOf("4.")
                If dindex4 <> -1 Then
                    greyrunner4 = j
                End If
                Dim dindex5 As Integer = 0
                dindex5 = grussconnection.selectarray(j).IndexOf("5.")
                If dindex5 <> -1 Then
                    greyrunner5 = j
                End If
                Dim dindex6 As Integer = 0
                dindex6 = grussconnection.selectarray(j).IndexOf("6.")
                If dindex6 <> -1 Then
                    greyrunner6 = j
                End If
                Dim dindex7 As Integer = 0
                dindex7 = grussconnection.selectarray(j).IndexOf("7.")
                If dindex7 <> -1 Then
                    greyrunner7 = j
                End If
                Dim dindex8 As Integer = 0
                dindex8 = grussconnection.selectarray(j).IndexOf("8.")
                If dindex8 <> -1 Then
                    greyrunner8 = j
                End If
            Next

            Try
                ' Slot 1 filter. numberfromgrid1 is the 1-based position of the runner's name in
                ' selectcopy, or 0 when the name is absent. autogreyop1 picks the comparison with
                ' autogreyfav1: 0 must equal, 1 must be at most, any other value must be at least.
                ' Example: op 1 with fav 3 accepts positions 0 to 3, and position 4 returns the
                ' starting list.
                If settings.autogreycheck1 = True And greyrunner1 <> -1 Then
                    Dim indexnumber1 As Integer = greyrunner1
                    Dim numberfromgrid1 As Integer = Array.IndexOf(selectcopy, grussconnection.selectarray(indexnumber1)) + 1
                    If settings.autogreyop1 = 0 Then
                        If numberfromgrid1 <> settings.autogreyfav1 Then
                            Return returnlist
                        End If
                    ElseIf settings.autogreyop1 = 1 Then
                        If numberfromgrid1 > settings.autogreyfav1 Then
                            Return returnlist
                        End If
                    Else
                        If numberfromgrid1 < settings.autogreyfav1 Then
                            Return returnlist
                        End If
                    End If

                    ' After the position test, the live back odds must sit inside
                    ' autogreymin1..autogreymax1, inclusive. As in rank mode, any failing slot
                    ' ends the mode for all slots.
                    If grussconnection.backoddsarray(indexnumber1) < settings.autogreymin1 Or grussconnection.backoddsarray(indexnumber1) > settings.autogreymax1 Then
                        Return returnlist
                    End If
                End If
                ' Slots 2 to 8 repeat the same two tests with their own op, fav, min and max
                ' settings.
                If settings.autogreycheck2 = True And greyrunner2 <> -1 Then
                    Dim indexnumber2 As Integer = greyrunner2
                    Dim numberfromgrid2 As Integer = Array.IndexOf(selectcopy, grussconnection.selectarray(indexnumber2)) + 1
                    If settings.autogreyop2 = 0 Then
                        If numberfromgrid2 <> settings.autogreyfav2 Then
                            Return returnlist
                        End If
                    ElseIf settings.autogreyop2 = 1 Then
                        If numberfromgrid2 > settings.autogreyfav2 Then
                            Return returnlist
                        End If
                    Else
                        If numberfromgrid2 < settings.autogreyfav2 Then
                            Return returnlist
                        End If
                    End If
                    If grussconnection.backoddsarray(indexnumber2) < settings.autogreymin2 Or grussconnection.backoddsarray(indexnumber2) > settings.autogreymax2 Then
                        Return returnlist
                    End If
                End If
                ' Slot 3 position and odds tests.
                If settings.autogreycheck3 = True And greyrunner3 <> -1 Then
                    Dim indexnumber3 As Integer = greyrunner3
                    Dim numberfromgrid3 As Integer = Array.IndexOf(selectcopy, grussconnection.selectarray(indexnumber3)) + 1
                    If settings.autogreyop3 = 0 Then
                        If numberfromgrid3 <> settings.autogreyfav3 Then
                            Return returnlist
                        End If
                    ElseIf settings.autogreyop3 = 1 Then
                        If numberfromgrid3 > settings.autogreyfav3 Then
                            Return returnlist
                        End If
                    Else
                        If numberfromgrid3 < settings.autogreyfav3 Then
                            Return returnlist
                        End If
                    End If
                    If grussconnection.backoddsarray(indexnumber3) < settings.autogreymin3 Or grussconnection.backoddsarray(indexnumber3) > settings.autogreymax3 Then
                        Return returnlist
                    End If
                End If
                If settings.autogreycheck4 = True And greyrunner4 <> -1 Then
                    Dim indexnumber4 As Integer = greyrunner4
                    Dim numberfromgrid4 As Integer = Array.IndexOf(selectcopy, grussconnection.selectarray(indexnumber4)) + 1
                    If settings.autogreyop4 = 0 Then
                        If numberfromgrid4 <> settings.autogreyfav4 Then
                            Return returnlist
                        End If
                    ElseIf settings.autogreyop4 = 1 Then
                        If numberfromgrid4 > settings.autogreyfav4 Then
                            Return returnlist
                        End If
                    Else
                        If numberfromgrid4 < settings.autogreyfav4 Then
                            Return returnlist
                        End If
                    End If
                    If grussconnection.backoddsarray(indexnumber4) < settings.autogreymin4 Or grussconnection.backoddsarray(indexnumber4) > settings.autogreymax4 Then
                        Return returnlist
                    End If
                End If
                ' Slot 5 position and odds tests. The comparison on selectcopy uses the name as
                ' held in selectarray, so both arrays need the same casing for a match.
                If settings.autogreycheck5 = True And greyrunner5 <> -1 Then
                    Dim indexnumber5 As Integer = greyrunner5
                    Dim numberfromgrid5 As Integer = Array.IndexOf(selectcopy, grussconnection.selectarray(indexnumber5)) + 1
                    If settings.autogreyop5 = 0 Then
                        If numberfromgrid5 <> settings.autogreyfav5 Then
                            Return returnlist
                        End If
                    ElseIf settings.autogreyop5 = 1 Then
                        If numberfromgrid5 > settings.autogreyfav5 Then
                            Return returnlist
                        End If
                    Else
                        If numberfromgrid5 < settings.autogreyfav5 Then
                            Return returnlist
                        End If
                    End If
                    If grussconnection.backoddsarray(indexnumber5) < settings.autogreymin5 Or grussconnection.backoddsarray(indexnumber5) > settings.autogreymax5 Then
                        Return returnlist
                    End If
                End If
                If settings.autogreycheck6 = True And greyrunner6 <> -1 Then
                    Dim indexnumber6 As Integer = greyrunner6
                    Dim numberfromgrid6 As Integer = Array.IndexOf(selectcopy, grussconnection.selectarray(indexnumber6)) + 1
                    If settings.autogreyop6 = 0 Then
                        If numberfromgrid6 <> settings.autogreyfav6 Then
                            Return returnlist
                        End If
                    ElseIf settings.autogreyop6 = 1 Then
                        If numberfromgrid6 > settings.autogreyfav6 Then
                            Return returnlist
                        End If
                    Else
                        If numberfromgrid6 < settings.autogreyfav6 Then
                            Return returnlist
                        End If
                    End If
                    If grussconnection.backoddsarray(indexnumber6) < settings.autogreymin6 Or grussconnection.backoddsarray(indexnumber6) > settings.autogreymax6 Then
                        Return returnlist
                    End If
                End If
                If settings.autogreycheck7 = True And greyrunner7 <> -1 Then
                    Dim indexnumber7 As Integer = greyrunner7
                    Dim numberfromgrid7 As Integer = Array.IndexOf(selectcopy, grussconnection.selectarray(indexnumber7)) + 1
                    If settings.autogreyop7 = 0 Then
                        If numberfromgrid7 <> settings.autogreyfav7 Then
                            Return returnlist
                        End If
                    ElseIf settings.autogreyop7 = 1 Then
                        If numberfromgrid7 > settings.autogreyfav7 Then
                            Return returnlist
                        End If
                    Else
                        If numberfromgrid7 < settings.autogreyfav7 Then
                            Return returnlist
                        End If
                    End If
                    If grussconnection.backoddsarray(indexnumber7) < settings.autogreymin7 Or grussconnection.backoddsarray(indexnumber7) > settings.autogreymax7 Then
                        Return returnlist
                    End If
                End If
                ' Slot 8 is the last gate before names are added in this mode.
                If settings.autogreycheck8 = True And greyrunner8 <> -1 Then
                    Dim indexnumber8 As Integer = greyrunner8
                    Dim numberfromgrid8 As Integer = Array.IndexOf(selectcopy, grussconnection.selectarray(indexnumber8)) + 1
                    If settings.autogreyop8 = 0 Then
                        If numberfromgrid8 <> settings.autogreyfav8 Then
                            Return returnlist
                        End If
                    ElseIf settings.autogreyop8 = 1 Then
                        If numberfromgrid8 > settings.autogreyfav8 Then
                            Return returnlist
                        End If
                    Else
                        If numberfromgrid8 < settings.autogreyfav8 Then
                            Return returnlist
                        End If
                    End If
                    If grussconnection.backoddsarray(indexnumber8) < settings.autogreymin8 Or grussconnection.backoddsarray(indexnumber8) > settings.autogreymax8 Then
                        Return returnlist
                    End If
                End If

                ' Names are added only once every enabled slot has passed. They are upper-cased
                ' and never duplicated, and the add flags are independent of the check flags.
                If settings.autogreyadd1 = True And greyrunner1 <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(greyrunner1).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(greyrunner1).ToUpper)
                    End If
                End If
                If settings.autogreyadd2 = True And greyrunner2 <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(greyrunner2).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(greyrunner2).ToUpper)
                    End If
                End If
                If settings.autogreyadd3 = True And greyrunner3 <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(greyrunner3).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(greyrunner3).ToUpper)
                    End If
                End If
                If settings.autogreyadd4 = True And greyrunner4 <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(greyrunner4).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(greyrunner4).ToUpper)
                    End If
                End If
                If settings.autogreyadd5 = True And greyrunner5 <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(greyrunner5).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(greyrunner5).ToUpper)
                    End If
                End If
                If settings.autogreyadd6 = True And greyrunner6 <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(greyrunner6).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(greyrunner6).ToUpper)
                    End If
                End If
                If settings.autogreyadd7 = True And greyrunner7 <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(greyrunner7).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(greyrunner7).ToUpper)
                    End If
                End If
                If settings.autogreyadd8 = True And greyrunner8 <> -1 Then
                    If Not returnlist.Contains(grussconnection.selectarray(greyrunner8).ToUpper) Then
                        returnlist.Add(grussconnection.selectarray(greyrunner8).ToUpper)
                    End If
                End If
            Catch ex As Exception
                ' A swallowed error leaves returnlist with whatever had been added before the
                ' failure.
                Dim exmessage As String = ex.Message
            End Try

            Return returnlist
        End If
        ' Text mode. selectarray is copied into an ArrayList so checkstring can walk it. Each
        ' enabled search string replaces returnlist outright, so only the last enabled string
        ' (checked in order 1 to 4) decides the result. The starting list is discarded whenever at
        ' least one string is enabled.
        If settings.autotypemaster = 2 Then
            Dim uclist As New ArrayList(grussconnection.selectarray)
            Try
                If settings.usestring1v = True Then
                    returnlist = checkstring(settings.string1v, uclist)
                End If
                If settings.usestring2v = True Then
                    returnlist = checkstring(settings.string2v, uclist)
                End If
                If settings.usestring3v = True Then
                    returnlist = checkstring(settings.string3v, uclist)
                End If
                If settings.usestring4v = True Then
                    returnlist = checkstring(settings.string4v, uclist)
                End If

                ' With no string enabled, this returns the starting list built from autodynamic
                ' and current.
                Return returnlist
            Catch ex As Exception
                Dim exmessage As String = ex.Message
            End Try

            Return returnlist
        Else
            ' Odds-movement mode. Each runner present in steamerarraylow is compared with stored
            ' reference prices, and any one passing test adds it. The four tests act as
            ' alternatives rather than all being required.
            If settings.autotypemaster = 5 Then
                Dim counter As Integer = 0
                Dim endnumber As Integer = grussconnection.selectarray.Length - 1

                For counter = 0 To endnumber
                    ' A runner missing from steamerarraylow is skipped entirely, including the
                    ' steam tests nested below that read steamerarrayhigh.
                    If statscollection.steamerarraylow.ContainsKey(grussconnection.selectarray(counter).ToUpper) = True Then
                        Dim startodds As Double = statscollection.steamerarraylow(grussconnection.selectarray(counter).ToUpper)
                        Dim currentodds As Double = grussconnection.backoddsarray(counter)
                        ' Drift by percentage: the threshold is the start odds scaled by 100 +
                        ' autodriftpercent. Example: start 4.0 and 20 give 4.0 / 100 * 120 = 4.8.
                        ' Current odds of 5.0 add the runner, but 4.8 does not, because the test
                        ' is strictly greater.
                        If settings.autodriftpercenton = True Then
                            Dim driftpercentcheck As Integer = 100 + settings.autodriftpercent
                            If currentodds > (startodds / 100) * driftpercentcheck Then
                                If Not returnlist.Contains(grussconnection.selectarray(counter).ToUpper) Then
                                    returnlist.Add(grussconnection.selectarray(counter).ToUpper)
                                End If
                            End If
                        End If
                        ' Drift by ticks: calcticks receives the start odds first and the current
                        ' odds second, and the count must reach autodrifttick.
                        If settings.autodrifttickon = True Then
                            If calcticks(startodds, currentodds) >= settings.autodrifttick Then
                                If Not returnlist.Contains(grussconnection.selectarray(counter).ToUpper) Then
                                    returnlist.Add(grussconnection.selectarray(counter).ToUpper)
                                End If
                            End If
                        End If
                        ' The steam tests take their reference from steamerarrayhigh rather than
                        ' steamerarraylow, and only run when both dictionaries hold the name.
                        If statscollection.steamerarrayhigh.ContainsKey(grussconnection.selectarray(counter).ToUpper) = True Then
                            Dim startoddsx As Double = statscollection.steamerarrayhigh(grussconnection.selectarray(counter).ToUpper)
                            Dim currentoddsx As Double = grussconnection.backoddsarray(counter)
                            ' Steam by percentage shrinks the reference by autosteampercent.
                            ' Example: reference 5.0 and 20 give 5.0 / 100 * 80 = 4.0, so current
                            ' odds of 3.8 add the runner and 4.0 does not.
                            If settings.autosteampercenton = True Then
                                Dim steampercentcheck As Integer = 100 - settings.autosteampercent
                                If currentoddsx < (startoddsx / 100) * steampercentcheck Then
                                    If Not returnlist.Contains(grussconnection.selectarray(counter).ToUpper) Then
                                        returnlist.Add(grussconnection.selectarray(counter).ToUpper)
                                    End If
                                End If
                            End If
                            ' Steam by ticks reverses the argument order used for drift: current
                            ' odds first, then the reference, with the count needing to reach
                            ' autosteamtick.
                            If settings.autosteamtickon = True Then
                                If calcticks(currentoddsx, startoddsx) >= settings.autosteamtick Then
                                    If Not returnlist.Contains(grussconnection.selectarray(counter).ToUpper) Then
                                        returnlist.Add(grussconnection.selectarray(counter).ToUpper)
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
                Return returnlist
            End If

            ' Any autotypemaster value other than 0, 1, 2 or 5 falls through to here and returns
            ' the starting list.
            Return returnlist
        End If
    End Function
    ''' <summary>
    ''' For a non-empty string, a name is kept when it contains stringtocheck as written.
    ''' String.IndexOf with a String argument is case-sensitive, so the search text must match the
    ''' name's own casing even though the result is upper-cased. Elements are Objects, so IndexOf is
    ''' reached through late binding.
    ''' </summary>
    Public Function checkstring(ByVal stringtocheck As String, ByVal list As ArrayList) As ArrayList
        ' An empty string matches every runner. A new list is returned with every name
        ' upper-cased.
        If stringtocheck = "" Then
            Dim allupper As New ArrayList
            For Each selection In list
                allupper.Add(selection.ToString.ToUpper)
            Next
            Return allupper
        End If
        Dim returnlist As New ArrayList
        For Each selection In list
            Dim indexstring As Integer = selection.IndexOf(stringtocheck)
            If indexstring >= 0 Then
                returnlist.Add(selection.ToString.ToUpper)
            End If
        Next
        Return returnlist
    End Function
    ''' <summary>
    ''' Filters candidates for one system. A name in current is kept only if it appears in the
    ''' upper-cased copy of selectarray and every enabled condition holds; the first failure moves
    ''' on to the next name via Continue For. The result is built fresh, so names failing here are
    ''' dropped, and names must already be upper-case to be found.
    ''' </summary>
    Public Function checkforauto2(ByVal settings As stakingvar, ByVal current As ArrayList, ByVal usercurrent As ArrayList, usercurrent2 As Dictionary(Of String, String), ByVal tipstercurrent As ArrayList) As ArrayList
        Dim returnlist As New ArrayList
        'checking section
        Dim ucselectarray() As String
        ' Clone gives a separate array, so upper-casing it leaves grussconnection.selectarray as
        ' it was, while indexes still line up with the odds arrays.
        ucselectarray = grussconnection.selectarray.Clone
        For x = 0 To ucselectarray.Count - 1
            ucselectarray(x) = ucselectarray(x).ToUpper
        Next
        For i = 0 To current.Count - 1
            ' The candidate's index in the upper-cased copy is used to read every odds array. A
            ' name not found (-1) is dropped without any further checks.
            Dim currentindex As Integer = Array.IndexOf(ucselectarray, current(i))

            If currentindex <> -1 Then
                ' Any exception within one runner's checks is swallowed by the empty Catch. That
                ' runner is left out and the loop carries on with the next name.
                Try
                    Dim minwinmet As Boolean = False
                    Dim minplacemet As Boolean = False
                    Dim minextramet As Boolean = False
                    Dim mainticksmet As Boolean = False
                    Dim currentodds As Double = grussconnection.backoddsarray(currentindex)
                    Dim currentlayodds As Double = grussconnection.layoddsarray(currentindex)
                    Dim currentplaceodds As Double = grussconnection.backoddsarray2(currentindex)
                    Dim currentextraodds As Double = grussconnection.backoddsarray3(currentindex)
                    ' Place and extra odds of 0 are treated as 1 before the range tests. A runner
                    ' with no price in those arrays passes only when the configured range includes
                    ' 1.
                    If currentplaceodds = 0 Then
                        currentplaceodds = 1
                    End If
                    If currentextraodds = 0 Then
                        currentextraodds = 1
                    End If

                    ' All three odds ranges are inclusive at both ends, and each must hold
                    ' independently.
                    If currentodds >= settings.autominwin And currentodds <= settings.automaxwin Then
                        minwinmet = True
                    End If
                    If currentplaceodds >= settings.autominplace And currentplaceodds <= settings.automaxplace Then
                        minplacemet = True
                    End If
                    If currentextraodds >= settings.autominextra And currentextraodds <= settings.automaxextra Then
                        minextramet = True
                    End If

                    ' calcticks receives the back odds and then the lay odds, and the spread in
                    ' ticks must be no more than autotick. All four flags must be true, or the
                    ' runner is skipped.
                    If calcticks(currentodds, currentlayodds) <= settings.autotick Then
                        mainticksmet = True
                    End If
                    If minwinmet = True And minplacemet = True And minextramet = True And mainticksmet = True Then
                    Else
                        Continue For
                    End If

                    'now check steamer and drifter
                    Dim allconditionscheck As Boolean = True
                    ' Global movement gate. When it is on, a runner needs an entry in
                    ' steamerarraylow, and an empty dictionary or a missing key skips it.
                    ' autoglobalsteamop 0 requires the odds to have fallen from the
                    ' steamerarrayhigh value. Any other op requires them to have risen from the
                    ' steamerarraylow value.
                    If settings.autoglobalsteamon = True Then
                        If statscollection.steamerarraylow.Count > 0 Then
                            If statscollection.steamerarraylow.ContainsKey(current(i)) Then
                                If settings.autoglobalsteamop = 0 Then
                                    Dim steamcurrentodds As Double = statscollection.steamerarrayhigh(current(i))
                                    ' autoglobalsteamticks 0 means a tick count:
                                    ' calcticks(current, reference) must be at least
                                    ' autoglobalsteam. Any other value means a percentage.
                                    ' Example: reference 6.0 and 10 give 6.0 / 100 * 90 = 5.4, so
                                    ' odds of 5.5 skip the runner and 5.4 pass.
                                    If settings.autoglobalsteamticks = 0 Then
                                        If calcticks(currentodds, steamcurrentodds) < settings.autoglobalsteam Then
                                            Continue For
                                        End If
                                    Else
                                        Dim globalsteamplus As Integer = 100 - settings.autoglobalsteam
                                        If currentodds > (steamcurrentodds / 100) * globalsteamplus Then
                                            Continue For
                                        End If
                                    End If

                                Else
                                    ' The mirror case counts ticks from the reference to the
                                    ' current odds. In percentage mode the threshold is reference
                                    ' * (100 + autoglobalsteam) / 100; for example, 4.0 and 25
                                    ' give 5.0, so current odds under 5.0 skip the runner.
                                    Dim steamcurrentodds As Double = statscollection.steamerarraylow(current(i))
                                    If settings.autoglobalsteamticks = 0 Then
                                        If calcticks(steamcurrentodds, currentodds) < settings.autoglobalsteam Then
                                            Continue For
                                        End If
                                    Else
                                        Dim globalsteamplus As Integer = 100 + settings.autoglobalsteam
                                        If currentodds < (steamcurrentodds / 100) * globalsteamplus Then
                                            Continue For
                                        End If
                                    End If
                                End If


                            Else
                                Continue For
                            End If
                        Else
                            Continue For
                        End If
                    End If
                    'check search
                    If settings.autousesearch Then
                        ' Text search on grussconnection.racedets. autosearch is split on commas,
                        ' and the runner passes if any non-empty piece occurs in it (InStr is
                        ' 1-based, so > 0 means found). An empty autosearch skips every runner
                        ' while the search is switched on.
                        Dim searchmet As Boolean = False
                        Dim currentsearch As String
                        currentsearch = settings.autosearch
                        If currentsearch = "" Then
                            Continue For
                        End If
                        Dim searcharray() As String = Split(currentsearch, ",")
                        For Each item In searcharray
                            If item = "" Then
                                ' This Continue For belongs to the inner For Each, so it only
                                ' skips an empty piece, such as one produced by a trailing comma.
                                Continue For
                            End If
                            If InStr(grussconnection.racedets, item) > 0 Then
                                searchmet = True
                            End If
                        Next
                        ' Back in the outer loop, this Continue For skips the runner.
                        If searchmet = False Then Continue For
                    End If
                    'check usergreens
                    If settings.autocheckuser1 = True Then
                        ' The name must be in the system's user selection list exactly as held in
                        ' current. ArrayList.Contains uses Equals, so the user list needs the
                        ' upper-case form to match.
                        If usercurrent.Contains(current(i)) Then
                        Else
                            Continue For
                        End If
                    End If
                    If settings.autocheckuser2 = True Then
                        ' The second user check looks the name up among the keys of the system's
                        ' condition dictionary.
                        If usercurrent2.Keys.Contains(current(i)) Then
                        Else
                            Continue For
                        End If
                    End If
                    'check tipsters
                    If settings.autochecktipster = True Then
                        ' Tipster check: the name must appear in the system's json selection list.
                        If tipstercurrent.Contains(current(i)) Then
                        Else
                            Continue For
                        End If
                    End If

                    'check times
                    Dim clockTimeD As Date
                    ' The time is converted from UTC to the Windows zone "GMT Standard Time", so
                    ' the hour windows follow UK clock time, including summer time, rather than
                    ' the machine's local zone.
                    If settings.autousetime = True Or settings.autousetime2 = True Then
                        clockTimeD = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.UtcNow, "GMT Standard Time")
                    End If

                    ' Hour windows are whole hours, inclusive at both ends, and the runner passes
                    ' if either enabled window contains the current hour. For example, autotime1
                    ' 14 and autotime2 16 accept 14:00 to 16:59. With only the second window
                    ' enabled, only autotime3..autotime4 is tested.
                    If settings.autousetime = True Then
                        If settings.autotime1 <= clockTimeD.Hour And settings.autotime2 >= clockTimeD.Hour Then
                        Else
                            If settings.autousetime2 = True Then
                                If settings.autotime3 <= clockTimeD.Hour And settings.autotime4 >= clockTimeD.Hour Then
                                Else
                                    Continue For
                                End If
                            Else
                                Continue For
                            End If
                        End If
                    Else
                        If settings.autousetime2 = True Then
                            If settings.autotime3 <= clockTimeD.Hour And settings.autotime4 >= clockTimeD.Hour Then
                            Else
                                Continue For
                            End If
                        End If
                    End If

                    ' A name that clears every gate is added once, upper-cased.
                    If returnlist.Contains(current(i).ToUpper) Then
                    Else
                        returnlist.Add(current(i).ToUpper)
                    End If

                Catch
                End Try

            End If
        Next

        Return returnlist
    End Function
    ''' <summary>
    ''' Keeps candidates whose 1-based position in selectcopy passes two rank tests at once.
    ''' autofavop and autofavop2 each pick a comparison with their own rank: 0 equal, 1 at most, 2
    ''' at least. Any other op value fails that test, so every runner is dropped. Example: op 2 with
    ''' rank 2 and op2 1 with rank 4 keep positions 2 to 4.
    ''' </summary>
    Public Function checkforauto3(ByVal settings As stakingvar, ByVal current As ArrayList) As ArrayList
        Dim returnlist As New ArrayList
        ' An empty input returns an empty list without touching the shared arrays.
        If current.Count = 0 Then Return returnlist

        ' Local copies of the shared arrays are made, so upper-casing the names does not alter
        ' selectcopy itself.
        Dim backoddscopy2() As Object = New Object(backoddscopy.Count - 1) {}
        Dim selectcopy2() As Object = New Object(selectcopy.Count - 1) {}
        backoddscopy.CopyTo(backoddscopy2, 0)
        selectcopy.CopyTo(selectcopy2, 0)
        ' An exception while upper-casing is swallowed, and the loop below still runs with
        ' whatever had been converted before it.
        Try
            For q = 0 To selectcopy2.Length - 1
                selectcopy2(q) = selectcopy2(q).ToString.ToUpper
            Next
        Catch

        End Try
        Dim y As Integer = 0
        ' An exception anywhere in the loop ends it, and the names kept so far are returned.
        Try
            For y = 0 To current.Count - 1
                Dim checkpass As Boolean = False
                ' The position is IndexOf plus 1, giving the 1-based rank. A name not found gives
                ' 0, which can still satisfy an at-most test.
                Dim currentindex As Integer = Array.IndexOf(selectcopy2, current(y)) + 1

                If currentindex <> -1 Then
                    If settings.autofavop = 0 Then
                        If currentindex = settings.autofavrank Then
                            checkpass = True
                        End If
                    ElseIf settings.autofavop = 1 Then
                        If currentindex <= settings.autofavrank Then
                            checkpass = True
                        End If
                    ElseIf settings.autofavop = 2 Then
                        If currentindex >= settings.autofavrank Then
                            checkpass = True
                        End If
                    End If
                    Dim checkpass2 As Boolean = False
                    If settings.autofavop2 = 0 Then
                        If currentindex = settings.autofavrankx2 Then
                            checkpass2 = True
                        End If
                    ElseIf settings.autofavop2 = 1 Then
                        If currentindex <= settings.autofavrankx2 Then
                            checkpass2 = True
                        End If
                    ElseIf settings.autofavop2 = 2 Then
                        If currentindex >= settings.autofavrankx2 Then
                            checkpass2 = True
                        End If
                    End If
                    ' Both rank tests must pass, and the name is then added once, upper-cased.
                    If checkpass = True And checkpass2 = True Then
                        If returnlist.Contains(current(y).ToUpper) Then
                        Else
                            returnlist.Add(current(y).ToUpper)
                        End If
                    End If
                End If
            Next
        Catch

        End Try
        Return returnlist
    End Function


End Module
