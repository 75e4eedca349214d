' A small working stand-in for the DevComponents DotNetBar controls, written from the program's
' uses (weldetra/src). Editors: DateTimeInput is a Windows Forms DateTimePicker whose
' MonthCalendar raises DateSelected when a date is picked; the settings of the buttons inside
' editors, and ComboItem, the entry of a combo box.

Namespace DevComponents.Editors

    ''' <summary>The settings of a button inside an editor (TextBoxX.ButtonCustom,
    ''' DateTimeInput.ButtonDropDown).</summary>
    Public Class InputButtonSettings

        Private _visible As Boolean
        Private _image As Image
        Private _text As String = ""

        Friend Event Changed As EventHandler

        ''' <summary>A glyph of an icon font in the original; kept, not drawn.</summary>
        Public Property Symbol As String = ""
        Public Property Shortcut As DevComponents.DotNetBar.eShortcut

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>An entry of a combo box; it shows its Text.</summary>
    Public Class ComboItem
        Public Property Text As String = ""

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace

Namespace DevComponents.Editors.DateTimeAdv

    ''' <summary>A date picker. Picking a date (any change of Value) raises MonthCalendar.DateSelected.</summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize

        Private _format As eDateTimePickerFormat

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property MonthCalendar As New MonthCalendarItem
        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public Property AllowEmptyState As Boolean
        Public Property AutoSelectDate As Boolean
        Public Property IsPopupCalendarOpen As Boolean
        Public Property Style As DevComponents.DotNetBar.eDotNetBarStyle

        Public Shadows Property Format As eDateTimePickerFormat
            Get
                Return _format
            End Get
            Set(value As eDateTimePickerFormat)
                _format = value
                If value = eDateTimePickerFormat.Long Then MyBase.Format = DateTimePickerFormat.Long
            End Set
        End Property

        ' The value in the control's format, as it shows it (Mono's picker loses its text once closed).
        Public Overrides Property Text As String
            Get
                Return Value.ToString(If(_format = eDateTimePickerFormat.Long, "D", "d"))
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(eventargs As EventArgs)
            MyBase.OnValueChanged(eventargs)
            MonthCalendar.OnDateSelected(New DateRangeEventArgs(Value.Date, Value.Date))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The calendar of a DateTimeInput; its display settings are kept.</summary>
    Public Class MonthCalendarItem

        Public Event DateSelected As DateRangeEventHandler

        Public Property AnnuallyMarkedDates As Date() = New Date() {}
        Public Property MarkedDates As Date() = New Date() {}
        Public Property MonthlyMarkedDates As Date() = New Date() {}
        Public Property WeeklyMarkedDays As DayOfWeek() = New DayOfWeek() {}
        Public Property DisplayMonth As Date
        Public Property FirstDayOfWeek As DayOfWeek
        Public Property CalendarDimensions As Size
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New DevComponents.DotNetBar.ElementStyle

        Friend Sub OnDateSelected(e As DateRangeEventArgs)
            RaiseEvent DateSelected(Me, e)
        End Sub
    End Class

End Namespace
