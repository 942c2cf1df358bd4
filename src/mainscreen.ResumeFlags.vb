Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One per system: its daily restart by checkfordailyresume (mainscreen.DailyResume.vb) is done for
    ''' the scheduled minute. The switch handlers (mainscreen.SystemSwitches.vb) set it too.
    ''' </summary>
    Dim resumerefresh1done As Boolean = False
    Dim resumerefresh2done As Boolean = False
    Dim resumerefresh3done As Boolean = False
    Dim resumerefresh4done As Boolean = False
    Dim resumerefresh5done As Boolean = False
    Dim resumerefresh6done As Boolean = False
    Dim resumerefresh7done As Boolean = False
    Dim resumerefresh8done As Boolean = False
End Class
