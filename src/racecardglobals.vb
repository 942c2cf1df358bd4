''' <summary>
''' Holds shared race-card display state: a showunique flag, showcourse and showtime strings, and
''' the Boolean flags last1 to last8, all starting False or "".
''' </summary>
Module racecardglobals
    Public showunique As Boolean = False
    Public showcourse As String = ""
    Public showtime As String = ""
    Public last1 As Boolean = False
    Public last2 As Boolean = False
    Public last3 As Boolean = False
    Public last4 As Boolean = False
    Public last5 As Boolean = False
    Public last6 As Boolean = False
    Public last7 As Boolean = False
    Public last8 As Boolean = False
End Module
