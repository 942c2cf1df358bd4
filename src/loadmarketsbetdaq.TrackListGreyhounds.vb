Partial Module loadmarketsbetdaq

    ''' <summary>
    ''' "All UK Markets (Greyhound) TRP Only": the Betdaq cards of loadgreyhoundRaces2betdaq, with
    ''' the meetings kept by TRPtracks.
    ''' </summary>
    Public Sub loadgreyhoundRaces3betdaq()
        loadgreyhoundRaces2betdaq(globalloadmarkets.TRPtracks)
    End Sub

    ''' <summary>
    ''' "All UK Markets (F/C Greyhound) SIS Only": the forecast load with the meetings kept by
    ''' SIStracks.
    ''' </summary>
    Public Sub loadukforecastgreyhoundbetdaqsis()
        loadukforecastgreyhoundbetdaqtrp(globalloadmarkets.SIStracks)
    End Sub

    ''' <summary>
    ''' "All UK Markets (F/C Greyhound) RPGTV Only": the forecast load from the "RPTV" events, with
    ''' the meetings kept by SIStracks as loadgreyhoundRaces1betdaq does.
    ''' </summary>
    Public Sub loadukforecastgreyhoundbetdaqrpgtv()
        loadukforecastgreyhoundbetdaqtrp(globalloadmarkets.SIStracks, "RPTV")
    End Sub

End Module
