' Stand-in for DevComponents DotNetBar (DevComponents.Editors, DevComponents.Editors.DateTimeAdv):
' IntegerInput and DoubleInput on NumericUpDown, DateTimeInput on DateTimePicker with an empty state,
' and the settings objects the designers fill.
Namespace DevComponents.Editors

    Public Enum eHorizontalAlignment
        Left
        Center
        Right
        Far
    End Enum

    Public Enum eDateTimePickerFormat
        [Short]
        Custom
    End Enum

    ' ButtonDropDown, ButtonFreeText and ButtonCustom of the input controls.
    Public Class InputButtonSettings
        Private _visible As Boolean
        Friend Changed As Action

        Public Property Shortcut As DotNetBar.eShortcut
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed?.Invoke()
            End Set
        End Property
    End Class

    ' Whole numbers between MinValue and MaxValue; a value out of range is clamped.
    Public Class IntegerInput
        Inherits NumericUpDown
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        ''' <summary>
        ''' Stored but never read: the NumericUpDown always shows its spin buttons, whereas
        ''' DotNetBar's IntegerInput shows them only when this is True.
        ''' </summary>
        Public Property ShowUpDown As Boolean

        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
        End Sub

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(value As Integer)
                MyBase.Value = Math.Min(Maximum, Math.Max(Minimum, value))
            End Set
        End Property

        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(value As Integer)
                Minimum = value
            End Set
        End Property

        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(value As Integer)
                Maximum = value
            End Set
        End Property
    End Class

    Public Class DoubleInput
        Inherits NumericUpDown

        Public Sub New()
            DecimalPlaces = 2
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
        End Sub

        Public Shadows Property Value As Double
            Get
                Return CDbl(MyBase.Value)
            End Get
            Set(value As Double)
                MyBase.Value = Math.Min(Maximum, Math.Max(Minimum, CDec(value)))
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.Editors.DateTimeAdv

    Public Class CalendarBase
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
    End Class

    Public Class MonthCalendarItem
        Inherits CalendarBase
        Public Property CalendarDimensions As New Size(1, 1)
        Public Property ClearButtonVisible As Boolean
        Public ReadOnly Property CommandsBackgroundStyle As New DotNetBar.ElementStyle
        Public Property DaySize As Size
        Public Property DisplayMonth As Date
        Public ReadOnly Property NavigationBackgroundStyle As New DotNetBar.ElementStyle
        Public Property TodayButtonVisible As Boolean
    End Class

    ' A date picker that can be empty, as it is until a value is set: Value = Nothing (Date.MinValue),
    ' Text = "" or text that is no date empties it; then Value gives Date.MinValue, Text gives "" and
    ' the box shows blank. Text of a date follows Format: yyyy-MM-dd, or CustomFormat when Custom.
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements System.ComponentModel.ISupportInitialize
        Private _empty As Boolean = True
        Private _setting, _raised As Boolean
        Private _format As eDateTimePickerFormat
        Private _customFormat As String = ""

        Public Property AllowEmptyState As Boolean = True
        Public Property AutoAdvance As Boolean
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        ''' <summary>
        ''' Its Visible is only stored: the DateTimePicker always shows its drop-down arrow, whereas
        ''' DotNetBar's DateTimeInput shows that button only when ButtonDropDown.Visible is True.
        ''' </summary>
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public Property InputHorizontalAlignment As eHorizontalAlignment
        ''' <summary>
        ''' IsPopupCalendarOpen and MonthCalendar are only stored: setting them neither opens the
        ''' calendar nor changes the drop-down, whereas DotNetBar's DateTimeInput opens its popup
        ''' and styles it from these.
        ''' </summary>
        Public Property IsPopupCalendarOpen As Boolean
        Public ReadOnly Property MonthCalendar As New MonthCalendarItem
        Public Property Style As DotNetBar.eDotNetBarStyle

        Public Sub New()
            ApplyFormat()
        End Sub

        Public Shadows Property Format As eDateTimePickerFormat
            Get
                Return _format
            End Get
            Set(value As eDateTimePickerFormat)
                _format = value
                ApplyFormat()
            End Set
        End Property

        Public Shadows Property CustomFormat As String
            Get
                Return _customFormat
            End Get
            Set(value As String)
                _customFormat = If(value, "")
                ApplyFormat()
            End Set
        End Property

        Private ReadOnly Property Pattern As String
            Get
                ' Short gives yyyy-MM-dd whatever the culture, whereas DotNetBar's Short format
                ' follows the current culture's short date pattern.
                Return If(_format = eDateTimePickerFormat.Custom AndAlso _customFormat <> "", _customFormat, "yyyy-MM-dd")
            End Get
        End Property

        Private Sub ApplyFormat()
            MyBase.Format = DateTimePickerFormat.Custom
            MyBase.CustomFormat = If(_empty, " ", Pattern)
            Invalidate()
        End Sub

        Public Shadows Property Value As Date
            Get
                Return If(_empty, Date.MinValue, MyBase.Value)
            End Get
            Set(value As Date)
                Dim wasEmpty = _empty
                _setting = True
                _raised = False
                Try
                    _empty = value < MinimumDateTime OrElse value > MaximumDateTime
                    If Not _empty Then MyBase.Value = value
                    ApplyFormat()
                    If wasEmpty <> _empty AndAlso Not _raised Then OnValueChanged(EventArgs.Empty)
                Finally
                    _setting = False
                End Try
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(_empty, "", MyBase.Value.ToString(Pattern))
            End Get
            Set(value As String)
                Dim d As Date
                Me.Value = If(Date.TryParse(value, d), d, Date.MinValue)
            End Set
        End Property

        ' A date picked or typed by the user ends the empty state.
        Protected Overrides Sub OnValueChanged(e As EventArgs)
            _raised = True
            If _empty AndAlso Not _setting Then _empty = False : ApplyFormat()
            MyBase.OnValueChanged(e)
        End Sub

        ' So does opening the calendar: Mono raises no CloseUp, and picking the date it opens on changes no value.
        Private Sub CalendarOpened(sender As Object, e As EventArgs) Handles MyBase.DropDown
            If _empty Then Me.Value = MyBase.Value
        End Sub

        ' Delete empties the input when AllowEmptyState is on.
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If AllowEmptyState AndAlso e.KeyCode = Keys.Delete AndAlso Not e.Handled Then Me.Value = Date.MinValue
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
