''' <summary>
''' Keeps shared program state as public module fields that any code can read or change: user
''' identity and registration, API credentials, a refresh timestamp, daily profit figures, eight
''' per-system totals and a debug switch.
''' </summary>
Module appvariables

    Public email As String
    Public userid As String
    Public liveuserid As String
    Public serialid As String
    Public isregistered As Boolean = False

    Public apiuser As String = "LANTAVAN"
    Public apikey As String = "YOUR_API_KEY"
    ''' <summary>
    ''' Starts 30 seconds before load time, so time elapsed since this value is already at least 30
    ''' seconds.
    ''' </summary>
    Public lastgrussrefresh As DateTime = DateTime.Now.AddSeconds(-30)


    Public daysprofit As Double = 0
    Public daysprofitminusawaits As Double = 0
    Public system1cumtotal As Double = 0
    Public system2cumtotal As Double = 0
    Public system3cumtotal As Double = 0
    Public system4cumtotal As Double = 0
    Public system5cumtotal As Double = 0
    Public system6cumtotal As Double = 0
    Public system7cumtotal As Double = 0
    Public system8cumtotal As Double = 0

    Public usedebug As Boolean = False


End Module
