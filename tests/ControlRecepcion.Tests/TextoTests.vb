Imports System.Globalization
Imports System.Reflection
Imports System.Threading

''' <summary>The text box Controles.Texto: the keys it lets through, and what it says of a date on leaving.</summary>
Public Class TextoTests

    ''' <summary>
    ''' Runs a non-public handler of the box by name through reflection and hands back the same args
    ''' object, so the caller can read what the handler changed in it.
    ''' </summary>
    Private Shared Function Llamar(ByVal tbx As Controles.Texto, ByVal metodo As String, ByVal e As EventArgs) As EventArgs
        GetType(Controles.Texto).GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tbx, New Object() {e})
        Return e
    End Function

    <Fact>
    Public Sub DejaPasarDigitosBarraYRetrocesoYValidaLaFecha()
        ' The date checks below expect day/month/year text, which this culture gives.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
        Using tbx As New Controles.Texto With {.TipoDato = Controles.Texto.TipoDatos.Fecha}
            Dim tecla = Function(c As Char) CType(Llamar(tbx, "OnKeyPress", New KeyPressEventArgs(c)), KeyPressEventArgs).KeyChar
            ' Digits, the slash and Backspace come back unchanged; a letter, a space, a hyphen and
            ' control character 3 come back as ChrW(0), meaning the key is dropped.
            Assert.Equal({"5"c, "/"c, ControlChars.Back, ChrW(0), ChrW(0), ChrW(0), ChrW(0)}, {tecla("5"c), tecla("/"c), tecla(ControlChars.Back), tecla("a"c), tecla(" "c), tecla("-"c), tecla(ChrW(3))})
            Dim errorP As ErrorProvider = GetType(Controles.Texto).GetField("ErrorP", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(tbx)
            ' Sets the text, runs the box's validation, then returns the text it leaves and the
            ' error it shows.
            Dim validar = Function(texto As String)
                              tbx.Text = texto
                              Llamar(tbx, "OnValidating", New ComponentModel.CancelEventArgs)
                              Return (tbx.Text, errorP.GetError(tbx))
                          End Function
            Assert.Equal(("", "Dato es requerido"), validar(""))
            ' Six digits come back as a full date with a four-digit year and no error.
            Assert.Equal(("05/03/2019", ""), validar("050319"))
            Assert.Equal(("05/03/1899", "Fecha debe ser mayor a 01/01/1900"), validar("05031899"))
            Assert.Equal(("02/01/2020", "Fecha inválida"), validar("02012020"))
            ' February 31 is refused, though the text is still written as a date.
            Assert.Equal(("31/02/2019", "Fecha inválida"), validar("310219"))
        End Using
    End Sub

End Class
