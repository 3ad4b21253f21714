' Stand-in for the DevComponents DotNetBar library (namespace DevComponents.DotNetBar): the form base,
' the command, the drop-down button and its items, the style object and the enums the designers set.
' Only the members the program uses, on plain Windows Forms; the styles are kept, not drawn.
Namespace DotNetBar

    Public Class Office2007Form
        Inherits Form
    End Class

    ''' <summary>Executes by raising Executed.</summary>
    Public Class Command
        Inherits System.ComponentModel.Component

        Public Property Name As String
        Public Property Text As String
        Public Property Checked As Boolean
        Public Event Executed As EventHandler

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub Execute()
            RaiseEvent Executed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class BaseItem
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Public Property ColorTable As eButtonColor
    End Class

    ''' <summary>A button whose click drops down its sub items.</summary>
    Public Class ButtonX
        Inherits Button

        Public ReadOnly Property SubItems As New List(Of BaseItem)
        Private menu As ContextMenuStrip

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If SubItems.Count = 0 Then Return
            If menu Is Nothing Then
                menu = New ContextMenuStrip
                For Each item As BaseItem In SubItems
                    menu.Items.Add(item.Text)
                Next
            End If
            menu.Show(Me, 0, Height)
        End Sub
    End Class

    ''' <summary>Style settings; kept, not drawn.</summary>
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property Font As Font
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextColor As Color
        Public Property BackColor As Color
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BorderTopWidth As Integer
    End Class

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eShortcut
        F2
        AltDown
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        OfficeXP
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        BarBackground
        BarBackground2
        BarDockedBorder
    End Enum

    Public Enum eStyleTextAlignment
        Center
    End Enum

    Public Enum eButtonColor
        BlueWithBackground
    End Enum

End Namespace
