''' <summary>
''' The bet timer of the Bet Results settings (bettimer, bettimervalue in seconds): a bet still
''' outstanding that long after it was placed is due to be resulted.
''' </summary>
Module checkforresults

    ''' <summary>
    ''' selections is one outstanding bet as getoutstanding lists it: Betref, System, Unix,
    ''' Mastersystem, where Unix is the UTC time the bet was placed (getunixtimestamp). True when
    ''' the bet timer of the system whose settings placed the bet is on and has run out. Runs on
    ''' the background worker, so it only reads.
    ''' </summary>
    Public Function checktimeandresultbackground(ByVal selections() As String) As Boolean
        Dim settings As stakingvar
        Select Case selections(3)
            Case system1n : settings = system1variables
            Case system2n : settings = system2variables
            Case system3n : settings = system3variables
            Case system4n : settings = system4variables
            Case system5n : settings = system5variables
            Case system6n : settings = system6variables
            Case system7n : settings = system7variables
            Case system8n : settings = system8variables
            Case Else : Return False
        End Select
        If settings.bettimer = False Then Return False
        Return getunixtimestamp() - CInt(selections(2)) >= settings.bettimervalue
    End Function

End Module
