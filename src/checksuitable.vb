''' <summary>
''' Fills placethebets.suitable1 to suitable8 with the runners of the current market (selectarray)
''' that each system's selection sources pick, as their autosystem switches turn them on (the
''' sources of combineselections.updatecombinedtable, with the lists userinput.getunnamed builds
''' from them). Every system is filled, so a linked system's runners reach its master through
''' combineslave; only switched-on masters bet (checkplacebets).
''' </summary>
Module checksuitable

    Public Sub updatesuitable()
        suitable1 = getsuitable(system1variables, userselections1, unnamedselections1, userconditions1, autoselections1, excelselections1, jsonselections1, unnamedselections1b)
        suitable2 = getsuitable(system2variables, userselections2, unnamedselections2, userconditions2, autoselections2, excelselections2, jsonselections2, unnamedselections2b)
        suitable3 = getsuitable(system3variables, userselections3, unnamedselections3, userconditions3, autoselections3, excelselections3, jsonselections3, unnamedselections3b)
        suitable4 = getsuitable(system4variables, userselections4, unnamedselections4, userconditions4, autoselections4, excelselections4, jsonselections4, unnamedselections4b)
        suitable5 = getsuitable(system5variables, userselections5, unnamedselections5, userconditions5, autoselections5, excelselections5, jsonselections5, unnamedselections5b)
        suitable6 = getsuitable(system6variables, userselections6, unnamedselections6, userconditions6, autoselections6, excelselections6, jsonselections6, unnamedselections6b)
        suitable7 = getsuitable(system7variables, userselections7, unnamedselections7, userconditions7, autoselections7, excelselections7, jsonselections7, unnamedselections7b)
        suitable8 = getsuitable(system8variables, userselections8, unnamedselections8, userconditions8, autoselections8, excelselections8, jsonselections8, unnamedselections8b)
    End Sub

    ''' <summary>
    ''' The runners, named as selectarray holds them, whose upper-case name (apostrophes taken out,
    ''' as the selection lists store them) is in a switched-on source and not in the Selections
    ''' form's blacklist (selections.blacklist). A runner with conditions is
    ''' picked only while its back price is within its "min~max" odds.
    ''' </summary>
    Function getsuitable(settings As stakingvar, user As ArrayList, unnamed As ArrayList, conditions As Dictionary(Of String, String), auto As ArrayList,
                         excel As ArrayList, json As ArrayList, unnamedjson As ArrayList) As ArrayList
        Dim found As New ArrayList
        If selectarray Is Nothing Then Return found
        For i As Integer = 0 To selectarray.Length - 1
            If selectarray(i) Is Nothing Then Continue For
            Dim runner As String = selectarray(i).ToUpper
            Dim picked As Boolean = False
            For Each name As String In {runner, runner.Replace("'", "")}
                If settings.autosystem1 And (user.Contains(name) Or unnamed.Contains(name)) Then picked = True
                If settings.autosystem2 AndAlso conditions.ContainsKey(name) Then
                    Dim odds As String() = conditions(name).Split("~"c)
                    If backoddsarray(i) >= Val(odds(0)) And (odds.Length < 2 OrElse backoddsarray(i) <= Val(odds(1))) Then picked = True
                End If
                If settings.autosystem3 And auto.Contains(name) Then picked = True
                If settings.autosystem4 And excel.Contains(name) Then picked = True
                If settings.autosystem5 And (json.Contains(name) Or unnamedjson.Contains(name)) Then picked = True
            Next
            If picked And Not found.Contains(selectarray(i)) And Not blacklist.Contains(runner) And Not blacklist.Contains(runner.Replace("'", "")) Then found.Add(selectarray(i))
        Next
        Return found
    End Function

End Module
