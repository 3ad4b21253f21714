' Stand-in for the DevComponents DotNetBar editors (namespaces DevComponents.Editors and
' DevComponents.Editors.DateTimeAdv): integer box and date box with their button and calendar settings,
' on the Windows Forms text box and date picker; InputBox (text box + button) is shared with TextBoxX.
' Only the members the program uses.
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Namespace Editors

    ''' <summary>The settings of an input box's button; Button is the box's child control.</summary>
    Public Class InputButtonSettings
        Friend ReadOnly Button As New Button With {.Dock = DockStyle.Right, .Width = 22, .Text = "...",
                                                    .Visible = False, .TabStop = False, .Cursor = Cursors.Default}
        Private _visible As Boolean

        Public Property Shortcut As eShortcut

        Public Property Image As Image
            Get
                Return Button.Image
            End Get
            Set(ByVal value As Image)
                Button.Image = value
                Button.Text = If(value Is Nothing, "...", "")
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Button.Visible = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A text box with, at its right, the ButtonCustom button that raises ButtonCustomClick. Text,
    ''' KeyPress and Focus are the inner box's; Leave is raised when focus leaves both.
    ''' </summary>
    Public MustInherit Class InputBox
        Inherits UserControl

        Protected ReadOnly Box As New TextBox With {.Dock = DockStyle.Fill}
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        Public Event ButtonCustomClick As EventHandler

        Public Sub New()
            Controls.Add(Box)
            Controls.Add(ButtonCustom.Button)
            AddHandler ButtonCustom.Button.Click, Sub(s, e) RaiseEvent ButtonCustomClick(Me, e)
            AddHandler Box.KeyPress, Sub(s, e) OnKeyPress(e)
        End Sub

        Public Overrides Property Text As String
            Get
                Return Box.Text
            End Get
            Set(ByVal value As String)
                Box.Text = value
            End Set
        End Property

        Public Shadows Function Focus() As Boolean
            Return Box.Focus()
        End Function
    End Class

    ''' <summary>A box for whole numbers.</summary>
    Public Class IntegerInput
        Inherits InputBox
        Implements ISupportInitialize

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings

        ''' <summary>The number in the text; 0 when the text holds none.</summary>
        Public Property Value As Integer
            Get
                Dim n As Integer
                Integer.TryParse(Text, n)
                Return n
            End Get
            Set(ByVal value As Integer)
                Text = value.ToString
            End Set
        End Property

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "-"c Then e.Handled = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Editors.DateTimeAdv

    ''' <summary>A date picker in short format; the calendar settings are kept, not drawn.</summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public ReadOnly Property MonthCalendar As New MonthCalendarItem
        Public Property IsPopupCalendarOpen As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class MonthCalendarItem
        Public Property AnnuallyMarkedDates As Date()
        Public Property MarkedDates As Date()
        Public Property MonthlyMarkedDates As Date()
        Public Property WeeklyMarkedDays As DayOfWeek()
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New ElementStyle
        Public Property CalendarDimensions As Size
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public Property DisplayMonth As Date
        Public Property FirstDayOfWeek As DayOfWeek
    End Class

End Namespace
