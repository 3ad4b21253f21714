' Stand-in for the DevComponents DotNetBar controls (namespace DevComponents.DotNetBar.Controls): text box
' with a custom button, grid, circular and plain progress bars, each on the Windows Forms control it
' resembles. Only the members the program uses.
Imports DevComponents.Editors

Namespace DotNetBar.Controls

    ''' <summary>A text box with an optional button (ButtonCustom) that raises ButtonCustomClick.</summary>
    Public Class TextBoxX
        Inherits InputBox

        Public ReadOnly Property Border As New ElementStyle

        Public Property TextAlign As HorizontalAlignment
            Get
                Return Box.TextAlign
            End Get
            Set(ByVal value As HorizontalAlignment)
                Box.TextAlign = value
            End Set
        End Property

        Public Sub Clear()
            Box.Clear()
        End Sub
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
        Public Property HighlightSelectedColumnHeaders As Boolean
    End Class

    ''' <summary>A progress bar that runs as a marquee while IsRunning.</summary>
    Public Class CircularProgress
        Inherits ProgressBar

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property FocusCuesEnabled As Boolean
        Public Shadows Property Style As eDotNetBarStyle
        Public Event ValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property IsRunning As Boolean
            Get
                Return MyBase.Style = ProgressBarStyle.Marquee
            End Get
            Set(ByVal value As Boolean)
                MyBase.Style = If(value, ProgressBarStyle.Marquee, ProgressBarStyle.Continuous)
            End Set
        End Property

        Public Property ProgressColor As Color
            Get
                Return ForeColor
            End Get
            Set(ByVal value As Color)
                ForeColor = value
            End Set
        End Property

        ''' <summary>Kept between Minimum and Maximum; raises ValueChanged when it changes.</summary>
        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(ByVal value As Integer)
                value = Math.Max(Minimum, Math.Min(Maximum, value))
                If value = MyBase.Value Then Return
                MyBase.Value = value
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TextVisible As Boolean
    End Class

End Namespace
