' Stand-in for the betting host's Betfair COM server (BettingAssistantCom). The work is done by
' BettingAssistantStandIn.Host (HostCore.vb) from the <betfair> section of the data file.
Namespace BettingAssistantCom.Application

    Public Class ComClass
        Inherits BettingAssistantStandIn.Host(Of BfEvent, Price, BetDetail)

        ''' <summary>The version reported unless the data file gives one: the newest Betfair version grussconnection.checkgruss accepts.</summary>
        Public Sub New()
            MyBase.New("betfair", "1.3.2.6g")
        End Sub
    End Class

    ''' <summary>A node of the event tree; eventId 0 marks a market itself.</summary>
    Public Class BfEvent
        Public eventId As Integer
        Public eventName As String
        Public startTime As Date
        Public bspMarket As String
    End Class

    ''' <summary>One runner of the open market.</summary>
    Public Class Price
        Public marketId As Integer
        Public selection As String
        Public backOdds1, layOdds1, totalMatched As Double
        Public inPlay, suspended, closed As Boolean
        Public numberOfWinners As Integer
    End Class

    Public Class BetDetail
        Public ref, betType, betStatus As String
        Public profitAndLoss, avgPrice, matchedSize As Double
    End Class

End Namespace
