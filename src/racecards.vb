''' <summary>
''' The horse race-card window: the anchor horsedata places SelectionDialogAdv against.
''' </summary>
Public Class racecards

End Class
