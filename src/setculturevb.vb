' Switches the current thread's culture to a configured name and sets its number format to two
' decimal digits.
Imports System.Threading
Module setculturevb
    Public originalculture As String = "en-GB"
    Public defaultculture As String = "en-GB"
    Public culturelist() As String = {"en-US", "en-AS", "en-BI", "en-GU", "en-MP", "en-PR", "en-UM", "en-VI"}

    ''' <summary>
    ''' Acts only when the culture name differs, so a thread already on originalculture keeps its
    ''' own NumberDecimalDigits.
    ''' </summary>
    Public Sub setoriginal()
        If Not Thread.CurrentThread.CurrentCulture.Name = originalculture Then
            Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(originalculture)
            Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalDigits = 2
        Else

        End If
    End Sub

    ''' <summary>
    ''' Same check as setoriginal, made against defaultculture.
    ''' </summary>
    Public Sub setdefault()
        If Not Thread.CurrentThread.CurrentCulture.Name = defaultculture Then
            Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(defaultculture)
            Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalDigits = 2
        Else

        End If
    End Sub
End Module
