' Stand-in for DevComponents DotNetBar (not served by any registry): the date and number
' editors, built on DateTimePicker and NumericUpDown.
Imports DevComponents.DotNetBar

Namespace DevComponents.Editors
    ''' <summary>
    ''' Two-decimal number box whose Value is a Double.
    ''' </summary>
    Public Class DoubleInput
        Inherits NumericUpDown
        Public Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' Made with the parameterless settings, these buttons never appear even when Visible is
        ''' set, while the suite's DoubleInput shows its calculator and free-text buttons.
        ''' </summary>
        Public Property ButtonCalculator As New InputButtonSettings
        Public Property ButtonFreeText As New InputButtonSettings

        Public Sub New()
            DecimalPlaces = 2
            Minimum = -999999999D
            Maximum = 999999999D
        End Sub

        Public Shadows Property Value As Double
            Get
                Return CDbl(MyBase.Value)
            End Get
            Set(ByVal value As Double)
                MyBase.Value = CDec(value)
            End Set
        End Property

        Public Shadows Property Increment As Double
            Get
                Return CDbl(MyBase.Increment)
            End Get
            Set(ByVal value As Double)
                MyBase.Increment = CDec(value)
            End Set
        End Property
    End Class
End Namespace

Namespace DevComponents.Editors.DateTimeAdv
    Public Class MonthCalendarSettings
        Public Property BackgroundStyle As New ElementStyle
        Public Property CommandsBackgroundStyle As New ElementStyle
        Public Property NavigationBackgroundStyle As New ElementStyle
        Public Property AnnuallyMarkedDates As Date()
        Public Property MarkedDates As Date()
        Public Property MonthlyMarkedDates As Date()
        Public Property WeeklyMarkedDays As DayOfWeek()
        Public Property CalendarDimensions As Size
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public Property DisplayMonth As Date
    End Class

    ''' <summary>
    ''' A date picker; Value = Nothing is taken as no date, until a date is set or picked.
    ''' </summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize
        Private bEmpty As Boolean
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonDropDown As New InputButtonSettings
        ''' <summary>
        ''' MonthCalendar settings are only stored; the suite applies the marked dates and the today
        ''' and clear buttons to its drop-down calendar.
        ''' </summary>
        Public Property MonthCalendar As New MonthCalendarSettings
        Public Property IsPopupCalendarOpen As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            MyBase.Format = DateTimePickerFormat.Short
        End Sub

        Public Shadows Property Format As eDateTimePickerFormat
            Get
                Return If(MyBase.Format = DateTimePickerFormat.Custom, eDateTimePickerFormat.Custom, eDateTimePickerFormat.Short)
            End Get
            Set(ByVal value As eDateTimePickerFormat)
                MyBase.Format = If(value = eDateTimePickerFormat.Custom, DateTimePickerFormat.Custom, DateTimePickerFormat.Short)
            End Set
        End Property

        Public Shadows Property Value As Date
            Get
                Return If(bEmpty, Nothing, MyBase.Value)
            End Get
            Set(ByVal value As Date)
                bEmpty = (value = Nothing)
                If Not bEmpty Then MyBase.Value = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(bEmpty, "", MyBase.Text)
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            bEmpty = False
            MyBase.OnValueChanged(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
