''' <summary>
''' Keeps per-system session counters for eight numbered systems as module-level globals and offers
''' two ways to clear them. Each system owns the same ten fields, which other code reads and updates
''' between resets. A resetsystemN routine zeroes all ten of its fields, sets its getsessionstartN
''' flag to True, and then calls updatenextstakes with that system's name, variables and flag.
''' resetsessionstats picks a system by its name string and zeroes nine of its fields, leaving the
''' start field, the flag and the stakes as they were.
''' </summary>
Module sessionresets
    ''' <summary>
    ''' Fields for system 1; systems 2 to 8 repeat this block of ten in the same order. All are zero
    ''' when the module loads, so a system that is never reset still begins with zeroed counters.
    ''' </summary>
    Public system1bets As Integer = 0
    Public system1start As Integer = 0
    ''' <summary>
    ''' Strike, profit and profit-at-start are Double so they can hold fractional values; the other
    ''' seven fields of each block are Integer.
    ''' </summary>
    Public system1sessionstrike As Double = 0
    Public system1sessioncount As Integer = 0
    Public system1sessionstop As Integer = 0
    Public system1sessionwinners As Integer = 0
    Public system1sessionprofit As Double = 0
    Public system1sessionprofitatstart As Double = 0
    Public system1sessionwinrow As Integer = 0
    Public system1sessionloserow As Integer = 0
    Public system2bets As Integer = 0
    Public system2start As Integer = 0
    Public system2sessionstrike As Double = 0
    Public system2sessioncount As Integer = 0
    Public system2sessionstop As Integer = 0
    Public system2sessionwinners As Integer = 0
    Public system2sessionprofit As Double = 0
    Public system2sessionprofitatstart As Double = 0
    Public system2sessionwinrow As Integer = 0
    Public system2sessionloserow As Integer = 0
    Public system3bets As Integer = 0
    Public system3start As Integer = 0
    Public system3sessionstrike As Double = 0
    Public system3sessioncount As Integer = 0
    Public system3sessionstop As Integer = 0
    Public system3sessionwinners As Integer = 0
    Public system3sessionprofit As Double = 0
    Public system3sessionprofitatstart As Double = 0
    Public system3sessionwinrow As Integer = 0
    Public system3sessionloserow As Integer = 0
    Public system4bets As Integer = 0
    Public system4start As Integer = 0
    Public system4sessionstrike As Double = 0
    Public system4sessioncount As Integer = 0
    Public system4sessionstop As Integer = 0
    Public system4sessionwinners As Integer = 0
    Public system4sessionprofit As Double = 0
    Public system4sessionprofitatstart As Double = 0
    Public system4sessionwinrow As Integer = 0
    Public system4sessionloserow As Integer = 0
    Public system5bets As Integer = 0
    Public system5start As Integer = 0
    Public system5sessionstrike As Double = 0
    Public system5sessioncount As Integer = 0
    Public system5sessionstop As Integer = 0
    Public system5sessionwinners As Integer = 0
    Public system5sessionprofit As Double = 0
    Public system5sessionprofitatstart As Double = 0
    Public system5sessionwinrow As Integer = 0
    Public system5sessionloserow As Integer = 0
    Public system6bets As Integer = 0
    Public system6start As Integer = 0
    Public system6sessionstrike As Double = 0
    Public system6sessioncount As Integer = 0
    Public system6sessionstop As Integer = 0
    Public system6sessionwinners As Integer = 0
    Public system6sessionprofit As Double = 0
    Public system6sessionprofitatstart As Double = 0
    Public system6sessionwinrow As Integer = 0
    Public system6sessionloserow As Integer = 0
    Public system7bets As Integer = 0
    Public system7start As Integer = 0
    Public system7sessionstrike As Double = 0
    Public system7sessioncount As Integer = 0
    Public system7sessionstop As Integer = 0
    Public system7sessionwinners As Integer = 0
    Public system7sessionprofit As Double = 0
    Public system7sessionprofitatstart As Double = 0
    Public system7sessionwinrow As Integer = 0
    Public system7sessionloserow As Integer = 0
    Public system8bets As Integer = 0
    Public system8start As Integer = 0
    Public system8sessionstrike As Double = 0
    Public system8sessioncount As Integer = 0
    Public system8sessionstop As Integer = 0
    Public system8sessionwinners As Integer = 0
    Public system8sessionprofit As Double = 0
    Public system8sessionprofitatstart As Double = 0
    Public system8sessionwinrow As Integer = 0
    Public system8sessionloserow As Integer = 0

    ''' <summary>
    ''' Fully restarts system 1: clears every counter including system1start, raises
    ''' getsessionstart1, then calls updatenextstakes with system1variables, its selected plan, the
    ''' flag and a final argument of 0. Adding a field to the block above means adding it here and
    ''' in the System1 branch of resetsessionstats.
    ''' </summary>
    Public Sub resetsystem1()
        system1bets = 0
        system1sessionstrike = 0
        system1sessioncount = 0
        system1sessionstop = 0
        system1sessionwinners = 0
        system1sessionprofit = 0
        system1sessionprofitatstart = 0
        system1sessionwinrow = 0
        system1sessionloserow = 0
        ' Zeroing system1start is what separates this routine from resetsessionstats, which leaves
        ' it untouched.
        system1start = 0
        ' The flag is raised before updatenextstakes runs, and the counters are already zero by
        ' then, so anything that call reads from these globals sees the cleared session.
        getsessionstart1 = True
        ' The name literal, variables object, plan and flag must all belong to the same system;
        ' copying this line into another routine means changing all four.
        updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
    End Sub
    ''' <summary>
    ''' Same sequence as resetsystem1, applied to system 2's fields, getsessionstart2 and
    ''' system2variables.
    ''' </summary>
    Public Sub resetsystem2()
        system2bets = 0
        system2sessionstrike = 0
        system2sessioncount = 0
        system2sessionstop = 0
        system2sessionwinners = 0
        system2sessionprofit = 0
        system2sessionprofitatstart = 0
        system2sessionwinrow = 0
        system2sessionloserow = 0
        system2start = 0
        getsessionstart2 = True
        updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
    End Sub
    ''' <summary>
    ''' Mirrors resetsystem1 for system 3, including the start field and the stake update.
    ''' </summary>
    Public Sub resetsystem3()
        system3bets = 0
        system3sessionstrike = 0
        system3sessioncount = 0
        system3sessionstop = 0
        system3sessionwinners = 0
        system3sessionprofit = 0
        system3sessionprofitatstart = 0
        system3sessionwinrow = 0
        system3sessionloserow = 0
        system3start = 0
        getsessionstart3 = True
        updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
    End Sub
    ''' <summary>
    ''' Mirrors resetsystem1 for system 4; keep its field list in step with the System4 branch
    ''' below.
    ''' </summary>
    Public Sub resetsystem4()
        system4bets = 0
        system4sessionstrike = 0
        system4sessioncount = 0
        system4sessionstop = 0
        system4sessionwinners = 0
        system4sessionprofit = 0
        system4sessionprofitatstart = 0
        system4sessionwinrow = 0
        system4sessionloserow = 0
        system4start = 0
        getsessionstart4 = True
        updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
    End Sub
    ''' <summary>
    ''' Mirrors resetsystem1 for system 5, raising getsessionstart5 before the stake update.
    ''' </summary>
    Public Sub resetsystem5()
        system5bets = 0
        system5sessionstrike = 0
        system5sessioncount = 0
        system5sessionstop = 0
        system5sessionwinners = 0
        system5sessionprofit = 0
        system5sessionprofitatstart = 0
        system5sessionwinrow = 0
        system5sessionloserow = 0
        system5start = 0
        getsessionstart5 = True
        updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
    End Sub
    ''' <summary>
    ''' Mirrors resetsystem1 for system 6, passing the "System6" literal with system6variables and
    ''' system6flag.
    ''' </summary>
    Public Sub resetsystem6()
        system6bets = 0
        system6sessionstrike = 0
        system6sessioncount = 0
        system6sessionstop = 0
        system6sessionwinners = 0
        system6sessionprofit = 0
        system6sessionprofitatstart = 0
        system6sessionwinrow = 0
        system6sessionloserow = 0
        system6start = 0
        getsessionstart6 = True
        updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
    End Sub
    ''' <summary>
    ''' Mirrors resetsystem1 for system 7, clearing all ten system 7 fields first.
    ''' </summary>
    Public Sub resetsystem7()
        system7bets = 0
        system7sessionstrike = 0
        system7sessioncount = 0
        system7sessionstop = 0
        system7sessionwinners = 0
        system7sessionprofit = 0
        system7sessionprofitatstart = 0
        system7sessionwinrow = 0
        system7sessionloserow = 0
        system7start = 0
        getsessionstart7 = True
        updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
    End Sub
    ''' <summary>
    ''' Mirrors resetsystem1 for system 8, the last of the eight routines.
    ''' </summary>
    Public Sub resetsystem8()
        system8bets = 0
        system8sessionstrike = 0
        system8sessioncount = 0
        system8sessionstop = 0
        system8sessionwinners = 0
        system8sessionprofit = 0
        system8sessionprofitatstart = 0
        system8sessionwinrow = 0
        system8sessionloserow = 0
        system8start = 0
        getsessionstart8 = True
        updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
    End Sub


    ''' <summary>
    ''' Clears the session counters of one system chosen by name, without touching its start field,
    ''' its getsessionstart flag or its stakes. For example, resetsessionstats("System3") zeroes the
    ''' nine session fields of system 3, while a system3start of 5 stays 5.
    ''' </summary>
    Public Sub resetsessionstats(system As String)
        ' The argument is compared with each literal from System1 to System8 in turn; a string
        ' matching none of them, such as "System9", falls through every branch, and the call
        ' changes nothing and raises no error.
        If system = "System1" Then
            system1bets = 0
            system1sessionstrike = 0
            system1sessioncount = 0
            system1sessionstop = 0
            system1sessionwinners = 0
            system1sessionprofit = 0
            system1sessionprofitatstart = 0
            system1sessionwinrow = 0
            ' system1start is not in this list, so it keeps whatever value it had before the call;
            ' only resetsystem1 clears it.
            system1sessionloserow = 0
        ElseIf system = "System2" Then
            system2bets = 0
            system2sessionstrike = 0
            system2sessioncount = 0
            system2sessionstop = 0
            system2sessionwinners = 0
            system2sessionprofit = 0
            system2sessionprofitatstart = 0
            system2sessionwinrow = 0
            system2sessionloserow = 0
        ElseIf system = "System3" Then
            system3bets = 0
            system3sessionstrike = 0
            system3sessioncount = 0
            system3sessionstop = 0
            system3sessionwinners = 0
            system3sessionprofit = 0
            system3sessionprofitatstart = 0
            system3sessionwinrow = 0
            system3sessionloserow = 0
        ElseIf system = "System4" Then
            system4bets = 0
            system4sessionstrike = 0
            system4sessioncount = 0
            system4sessionstop = 0
            system4sessionwinners = 0
            system4sessionprofit = 0
            system4sessionprofitatstart = 0
            system4sessionwinrow = 0
            system4sessionloserow = 0
        ElseIf system = "System5" Then
            system5bets = 0
            system5sessionstrike = 0
            system5sessioncount = 0
            system5sessionstop = 0
            system5sessionwinners = 0
            system5sessionprofit = 0
            system5sessionprofitatstart = 0
            system5sessionwinrow = 0
            system5sessionloserow = 0
        ElseIf system = "System6" Then
            system6bets = 0
            system6sessionstrike = 0
            system6sessioncount = 0
            system6sessionstop = 0
            system6sessionwinners = 0
            system6sessionprofit = 0
            system6sessionprofitatstart = 0
            system6sessionwinrow = 0
            system6sessionloserow = 0
        ElseIf system = "System7" Then
            system7bets = 0
            system7sessionstrike = 0
            system7sessioncount = 0
            system7sessionstop = 0
            system7sessionwinners = 0
            system7sessionprofit = 0
            system7sessionprofitatstart = 0
            system7sessionwinrow = 0
            system7sessionloserow = 0
        ElseIf system = "System8" Then
            system8bets = 0
            system8sessionstrike = 0
            system8sessioncount = 0
            system8sessionstop = 0
            system8sessionwinners = 0
            system8sessionprofit = 0
            system8sessionprofitatstart = 0
            system8sessionwinrow = 0
            system8sessionloserow = 0
        End If
    End Sub

End Module
