''' <summary>
''' The greyhound race-card window: the anchor dogdata places SelectionDialogAdvDogs against.
''' </summary>
Public Class racecardsdog

End Class
