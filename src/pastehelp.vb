''' <summary>
''' Help shown by masterselections ButtonX19 for pasting conditions from Excel (ButtonX18).
''' </summary>
Public Class pastehelp

End Class
