''' <summary>
''' Empties the user-entered selection collections of the eight systems, each one only when that
''' system's own flag asks for it.
''' </summary>
Module selections
    Public table As DataTable = New DataTable
    Public blacklist As ArrayList = New ArrayList
    ''' <summary>
    ''' Only passes through to clearuserconditions, so calling either name has the same effect.
    ''' </summary>
    Public Sub clearselectionstable()
        clearuserconditions()
    End Sub
    Public Sub clearuserconditions()
        ' userclear governs the conditions dictionary and userclearu governs the plain selection
        ' list. The two flags are independent, so a system can lose one collection and keep the
        ' other. A collection whose flag is off is left untouched.
        If system1variables.userclear = True Then
            userinputandconditions.userconditions1.Clear()
        End If
        If system2variables.userclear = True Then
            userinputandconditions.userconditions2.Clear()
        End If
        If system3variables.userclear = True Then
            userinputandconditions.userconditions3.Clear()
        End If
        If system4variables.userclear = True Then
            userinputandconditions.userconditions4.Clear()
        End If
        If system5variables.userclear = True Then
            userinputandconditions.userconditions5.Clear()
        End If
        If system6variables.userclear = True Then
            userinputandconditions.userconditions6.Clear()
        End If
        If system7variables.userclear = True Then
            userinputandconditions.userconditions7.Clear()
        End If
        If system8variables.userclear = True Then
            userinputandconditions.userconditions8.Clear()
        End If
        ' After this list is cleared, the next updatecombinedtable run for that system adds no
        ' User Input rows.
        If system1variables.userclearu = True Then
            userinput.userselections1.Clear()
        End If
        If system2variables.userclearu = True Then
            userinput.userselections2.Clear()
        End If
        If system3variables.userclearu = True Then
            userinput.userselections3.Clear()
        End If
        If system4variables.userclearu = True Then
            userinput.userselections4.Clear()
        End If
        If system5variables.userclearu = True Then
            userinput.userselections5.Clear()
        End If
        If system6variables.userclearu = True Then
            userinput.userselections6.Clear()
        End If
        If system7variables.userclearu = True Then
            userinput.userselections7.Clear()
        End If
        If system8variables.userclearu = True Then
            userinput.userselections8.Clear()
        End If
    End Sub
End Module
