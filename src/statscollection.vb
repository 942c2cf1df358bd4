''' <summary>
''' Lowest and highest odds seen for each runner, keyed on the upper-case runner name, for the
''' steamer checks of autoselect.
''' </summary>
Module statscollection
    Public steamerarraylow As New Dictionary(Of String, Double)
    Public steamerarrayhigh As New Dictionary(Of String, Double)
    ''' <summary>The market (tsmmarketid) whose prices the two stores hold.</summary>
    Public steamermarketid As String = Nothing

    ''' <summary>
    ''' Each tick of the main loop with a race open: from profilesettings1.autoearly seconds before
    ''' the off, every autorefresh ticks (seconds, counted in timercount), each runner's WIN back
    ''' price goes into the stores, the first sighting setting both. A new current race starts them
    ''' afresh. An open Steamers and Drifters panel (highlow) shows them.
    ''' </summary>
    Public Sub recordsteamers()
        If steamermarketid <> tsmmarketid Then
            steamermarketid = tsmmarketid
            steamerarraylow.Clear()
            steamerarrayhigh.Clear()
            timercount = 0
        End If
        If secondstilloff <= profilesettings1.autoearly Then
            If timercount <= 0 Then
                timercount = profilesettings1.autorefresh
                For i As Integer = 0 To selectarray.Length - 1
                    ' A back price of 0 is no price (putinoddsorder sorts it last).
                    If backoddsarray(i) = 0 Then Continue For
                    Dim name As String = selectarray(i).ToUpper
                    If Not steamerarraylow.ContainsKey(name) OrElse backoddsarray(i) < steamerarraylow(name) Then steamerarraylow(name) = backoddsarray(i)
                    If Not steamerarrayhigh.ContainsKey(name) OrElse backoddsarray(i) > steamerarrayhigh(name) Then steamerarrayhigh(name) = backoddsarray(i)
                Next
            End If
            timercount -= 1
        End If
        For Each panel As highlow In Application.OpenForms.OfType(Of highlow).ToList()
            panel.showstats()
        Next
    End Sub
End Module
