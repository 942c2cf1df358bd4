''' <summary>
''' The greyhound Selection Hunter. It uses exactly the hunter form's controls (f1..f10, c1..c10,
''' o1..o10, s1..s10, v1..v10, odds, favourite rank, notes), so it is that form under its own name
''' and default instance, as presetsdogs.vb opens and fills it.
''' </summary>
Public Class hunterdogs
    Inherits hunter
End Class
