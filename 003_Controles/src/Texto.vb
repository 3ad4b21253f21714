''' <summary>
''' A text-entry control that restricts typed characters to a set chosen by TipoDato and checks its
''' content when focus leaves. The TipoDato setter builds the allowed-character array that
''' OnKeyPress filters against, so a type must be assigned before any key arrives, which the
''' constructor does. OnValidating reports problems through the control's own ErrorProvider: empty
''' text when input is required, and for Fecha a reformatted date outside the accepted range. Enter
''' becomes a Tab, and the read-only state sets the background colour.
''' </summary>
Public Class Texto

    <System.Diagnostics.DebuggerNonUserCode()> _
    Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first, so the defaults are set before the control
        ' joins the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
        ' Goes through the property rather than the field so that digitos is filled; without it
        ' the first key press would pass Nothing to Array.IndexOf.
        TipoDato = TipoDatos.Doble
        ValidarDatos = ValidarDato.ValidarTrue
    End Sub

    Private ErrorP As New ErrorProvider
    Enum TipoDatos
        Doble
        Moneda
        Entero
        Hexadecimal
        Octal
        Binario
        Fecha
        FechaHora
        Numero2
        NumeroDecimal
    End Enum

    ''' <summary>
    ''' True converts to -1 and False to 0, so Obligatorio shares ValidarTrue's value and the other
    ''' names all equal ValidarFalso.
    ''' </summary>
    Enum ValidarDato
        ValidarTrue = True
        ValidarFalso = False
        Obligatorio = ValidarTrue
        noValidar = ValidarFalso
        Ninguna = ValidarFalso
        Texto = ValidarFalso
    End Enum

    ''' <summary>
    ''' Allowed keystrokes plus backspace, rebuilt on every TipoDato assignment.
    ''' </summary>
    Protected digitos() As Char
    Private _tipoDato As TipoDatos
    Private _ValidarDatos As ValidarDato

    Public Overridable Property ValidarDatos() As ValidarDato
        Get
            Return _ValidarDatos
        End Get
        Set(ByVal Value As ValidarDato)
            _ValidarDatos = Value
        End Set
    End Property

    Public Overridable Property TipoDato() As TipoDatos
        Get
            Return _tipoDato
        End Get
        Set(ByVal Value As TipoDatos)
            _tipoDato = Value
            Dim r As String
            Select Case _tipoDato
                Case TipoDatos.Binario
                    r = "01"
                Case TipoDatos.Entero
                    r = "0123456789-+"
                Case TipoDatos.Hexadecimal
                    r = "0123456789ABCDEFabcdef"
                Case TipoDatos.Moneda
                    r = "0123456789-+,"
                Case TipoDatos.Octal
                    r = "01234567"
                Case TipoDatos.Fecha
                    r = "0123456789/"
                Case TipoDatos.FechaHora
                    r = "0123456789:/"
                ' Doble, Numero2 and NumeroDecimal all land here. A comma is accepted but a period
                ' is not.
                Case Else
                    'modo doble
                    r = "0123456789-+,Ee"
            End Select
            'Aceptar la tecla de borrar hacia atrás
            digitos = (r & ControlChars.Back).ToCharArray

        End Set
    End Property

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnValidating(e)

        ' Exits without clearing the error, so the message stays until a later validation passes
        ' this check.
        If _ValidarDatos = ValidarDato.ValidarTrue AndAlso Me.Text.Length = 0 Then
            ErrorP.SetError(Me, "Dato es requerido")
            Me.Focus()
            Exit Sub
        End If
        ErrorP.SetError(Me, "")

        Try
            Select Case _tipoDato
                Case TipoDatos.Fecha
                    Dim meses As Date
                    Dim ano As String
                    Dim ano1 As String
                    If Me.Text <> "" Then
                        If Me.Text <> "" Then

                            ano = Format(Now, "yyyy")
                            ano1 = Me.Text.Replace("/", "")
                            ' Slashes are removed, so characters 5 onward hold the year. For
                            ' "15/03/24" this gives "24", which takes the first two digits of the
                            ' current year, as in "2024". With fewer than five digits the year is
                            ' empty, CDate fails, and the Catch reports the date as invalid.
                            If Mid(ano1, 5, 4).Length = 2 Then
                                ano = Mid(ano, 1, 2) & Mid(ano1, 5, 2)
                            ElseIf Mid(ano1, 5, 4).Length = 3 Then
                                ano = Mid(ano, 1, 1) & Mid(ano1, 5, 3)
                            ElseIf Mid(ano1, 5, 4).Length = 1 Then
                                ano = Mid(ano, 1, 3) & Mid(ano1, 5, 1)
                            Else
                                ano = Mid(ano1, 5, 4)
                            End If


                            ' The first two digits are placed as the first date field, but CDate
                            ' reads the text in the current culture's date order.
                            Me.Text = Mid(ano1, 1, 2) & "/" & Mid(ano1, 3, 2) & "/" & ano
                            Me.Refresh()
                            meses = CDate(Me.Text.Trim)
                            If CDate(Me.Text.Trim) < CDate("01/01/1900") Then
                                ErrorP.SetError(Me, "Fecha debe ser mayor a 01/01/1900")
                                Me.Focus()
                                Exit Sub
                            ElseIf CDate(Me.Text.Trim) > CDate("01/01/2020") Then

                                ErrorP.SetError(Me, "Fecha inválida")
                                Me.Focus()
                                Exit Sub
                            Else

                                ErrorP.SetError(Me, "")
                            End If
                        End If
                    End If
            End Select
        Catch ex As Exception
            ' Only the Fecha branch can throw here, so every conversion failure ends with this
            ' message.
            Select Case Me._tipoDato
                Case TipoDatos.Fecha
                    ErrorP.SetError(Me, "Fecha inválida")
                    Me.Focus()
                    Exit Sub
            End Select
        End Try
    End Sub
    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim tecla As Char = e.KeyChar
        ' Enter is consumed and turned into a Tab so focus moves to the next control. It is
        ' checked first because carriage return is not in digitos.
        If tecla = ControlChars.Cr Then
            'manejar la tecla Intro para convertirla en salir de campo
            e.Handled = True
            SendKeys.Send("{tab}")
        ElseIf Array.IndexOf(digitos, tecla) < 0 Then
            ' A null character replaces the key so nothing is inserted.
            e.KeyChar = Chr(0)
        End If
        MyBase.OnKeyPress(e)

    End Sub

    Protected Overrides Sub OnReadOnlyChanged(ByVal e As System.EventArgs)

        'Aquí establecemos un color diferente cuando es de solo lectura.
        If Me.ReadOnly Then
            Me.BackColor = Color.LightGoldenrodYellow
        Else
            Me.BackColor = Color.White
        End If
        ' The base call comes after the colour change, so ReadOnlyChanged handlers already see the
        ' new background.
        MyBase.OnReadOnlyChanged(e)
    End Sub
End Class
