''' <summary>
''' Lowest and highest odds seen for each runner, keyed on the upper-case runner name, for the
''' steamer checks of autoselect.
''' </summary>
Module statscollection
    Public steamerarraylow As New Dictionary(Of String, Double)
    Public steamerarrayhigh As New Dictionary(Of String, Double)
End Module
