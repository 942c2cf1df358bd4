''' <summary>
''' The Betdaq twin of checkforresultsbetfair: the same lookup, which reads the host's BetDetail late bound, so
''' it serves both exchanges (with its shared cancelrecord).
''' </summary>
Module checkforresultsbetdaq

    ''' <summary>
    ''' Each entry is a comma-separated record whose first field is the bet ref. A resolved entry
    ''' gets profit, average price, matched size, bet type and status appended; otherwise it is
    ''' returned unchanged.
    ''' </summary>
    Public Function getresultsbetdaq(ByVal all As ArrayList) As ArrayList
        Return getresultsbetfair(all)
    End Function

End Module
