''' <summary>
''' The conditioned selections of each system, beside the plain lists of userinput. Each key is a
''' runner name and its value is the odds range "min~max" the runner is taken in, e.g. "1~1000".
''' </summary>
Module userinputandconditions
    Public userconditions1 As New Dictionary(Of String, String)
    Public userconditions2 As New Dictionary(Of String, String)
    Public userconditions3 As New Dictionary(Of String, String)
    Public userconditions4 As New Dictionary(Of String, String)
    Public userconditions5 As New Dictionary(Of String, String)
    Public userconditions6 As New Dictionary(Of String, String)
    Public userconditions7 As New Dictionary(Of String, String)
    Public userconditions8 As New Dictionary(Of String, String)
End Module
