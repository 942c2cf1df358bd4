''' <summary>
''' Flags of the daily checks in mainscreen.DailyRefresh.vb. Each one re-arms outside its scheduled minute or
''' hour, so a check runs once per slot.
''' </summary>
Module dailyrefresh
    Public dailygrussdone As Boolean = False
    Public dailygrussdone2 As Boolean = False
    Public dailygrussintel As Boolean = False
    Public dailygrussintellast As DateTime = DateTime.MinValue
    Public dailyglobalupdatedone As Boolean = False
    Public doselectionrefresh As Boolean = False
    Public dailyclearselections As Boolean = False
End Module
