' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' the numeric and date editors and the combo box item.
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Namespace DevComponents.Editors
    Public Class ComboItem
        Inherits Component
        Public Property Text As String = ""
        Public Property FontSize As Single
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class InputButtonSettings
        Public Property Visible As Boolean
        Public Property Shortcut As eShortcut
    End Class

    Public Class DoubleInput
        Inherits NumericUpDown
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonFreeText As New InputButtonSettings
        Public Shadows Property Increment As Double = 1
        Public Property MaxValue As Double = Double.MaxValue
        Public Property MinValue As Double = Double.MinValue
        Public Property ShowUpDown As Boolean
        Public Shadows Property Value As Double
    End Class

    Public Class IntegerInput
        Inherits NumericUpDown
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonFreeText As New InputButtonSettings
        Public Property DisplayFormat As String = ""
        Public Shadows Property Increment As Integer = 1
        Public Property MaxValue As Integer = Integer.MaxValue
        Public Property MinValue As Integer = Integer.MinValue
        Public Property ShowUpDown As Boolean
        Public Shadows Property Value As Integer
    End Class
End Namespace

Namespace DevComponents.Editors.DateTimeAdv
    Public Class DateTimeInput
        Inherits DateTimePicker
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonDropDown As New InputButtonSettings
        Public Property IsPopupCalendarOpen As Boolean
        Public Property MonthCalendar As New Object
        Public Property Style As eDotNetBarStyle
    End Class
End Namespace
