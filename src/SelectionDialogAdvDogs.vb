''' <summary>
''' The same dialog for the greyhound race cards (dogdata).
''' </summary>
Public Class SelectionDialogAdvDogs
    Inherits SelectionDialogAdv
End Class
