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

    ' A number box on NumericUpDown, with its Value, limits and step as Double.
    Public Class DoubleInput
        Inherits NumericUpDown
        Private _min As Double = Double.MinValue
        Private _max As Double = Double.MaxValue
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonFreeText As New InputButtonSettings
        Public Property ShowUpDown As Boolean

        Public Sub New()
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
            DecimalPlaces = 2
        End Sub

        Private Shared Function ToDecimal(v As Double) As Decimal
            Return CDec(Math.Max(Math.Min(v, 7.9E+28), -7.9E+28))
        End Function

        Public Shadows Property Value As Double
            Get
                Return CDbl(MyBase.Value)
            End Get
            Set(v As Double)
                MyBase.Value = ToDecimal(Math.Max(_min, Math.Min(_max, v)))
            End Set
        End Property

        Public Property MinValue As Double
            Get
                Return _min
            End Get
            Set(v As Double)
                _min = v
                Minimum = ToDecimal(v)
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return _max
            End Get
            Set(v As Double)
                _max = v
                Maximum = ToDecimal(v)
            End Set
        End Property

        ' The step also sets how many decimals are shown (at least two).
        Public Shadows Property Increment As Double
            Get
                Return CDbl(MyBase.Increment)
            End Get
            Set(v As Double)
                MyBase.Increment = ToDecimal(v)
                Dim s = CDec(v).ToString(Globalization.CultureInfo.InvariantCulture)
                Dim places = If(s.Contains("."), s.Length - s.IndexOf("."c) - 1, 0)
                DecimalPlaces = Math.Max(2, places)
            End Set
        End Property

        ' Mono's UpDownBase leaves ChangingText set when the text shown is already the value's (Windows
        ' Forms clears it once the text is set), so without this the next edit typed in one keystroke
        ' would be taken for the box's own and Value would keep the number before it.
        Protected Overrides Sub UpdateEditText()
            MyBase.UpdateEditText()
            ChangingText = False
        End Sub
    End Class

    ' A whole-number box on NumericUpDown.
    Public Class IntegerInput
        Inherits NumericUpDown
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonFreeText As New InputButtonSettings
        Public Property DisplayFormat As String = ""
        Public Property ShowUpDown As Boolean

        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
        End Sub

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(v As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property

        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(v As Integer)
                Minimum = v
            End Set
        End Property

        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(v As Integer)
                Maximum = v
            End Set
        End Property

        Public Shadows Property Increment As Integer
            Get
                Return CInt(MyBase.Increment)
            End Get
            Set(v As Integer)
                MyBase.Increment = v
            End Set
        End Property

        ' As DoubleInput's: under Mono a number typed in one keystroke reaches Value.
        Protected Overrides Sub UpdateEditText()
            MyBase.UpdateEditText()
            ChangingText = False
        End Sub
    End Class
End Namespace

Namespace DevComponents.Editors.DateTimeAdv
    Public Class MonthCalendarItem
        Public Property BackgroundStyle As New ElementStyle
        Public Property CalendarDimensions As Size
        Public Property ClearButtonVisible As Boolean
        Public Property CommandsBackgroundStyle As New ElementStyle
        Public Property DisplayMonth As Date
        Public Property FirstDayOfWeek As DayOfWeek
        Public Property NavigationBackgroundStyle As New ElementStyle
        Public Property TodayButtonVisible As Boolean
    End Class

    ' A date box on DateTimePicker.
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonDropDown As New InputButtonSettings
        Public Property IsPopupCalendarOpen As Boolean
        Public ReadOnly Property MonthCalendar As New MonthCalendarItem
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Format = DateTimePickerFormat.Short
            ' Mono's picker takes the mouse itself and raises no Click, which the forms handle.
            SetStyle(ControlStyles.StandardClick, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
