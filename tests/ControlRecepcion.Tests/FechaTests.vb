Imports System.Globalization
Imports System.Reflection
Imports System.Threading

''' <summary>The date box fecha.UcsFecha: Enter completes the year and formats the date.</summary>
Public Class FechaTests

    ''' <summary>
    ''' Sets the es-ES culture first so the formatted text has a fixed day/month/year order, then
    ''' types texto into the control's first child and runs its private KeyDown handler with Enter
    ''' through reflection, returning the box text afterwards.
    ''' </summary>
    Private Shared Function Enter(ByVal texto As String) As String
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
        Using ucs As New fecha.UcsFecha
            Dim tbx As Control = ucs.Controls(0)
            tbx.Text = texto
            GetType(fecha.UcsFecha).GetMethod("tbxFecha_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance) _
                .Invoke(ucs, New Object() {tbx, New KeyEventArgs(Keys.Enter)})
            Return tbx.Text
        End Using
    End Function

    <Fact>
    Public Sub EnterCompletaElAnioConElSigloActual()
        ' Six digits are day, month and two-digit year, so 05, 03 and 19 become 05/03/2019; a full
        ' date comes back unchanged and seven digits reach the same date.
        Assert.Equal("05/03/2019", Enter("050319"))
        Assert.Equal("05/03/2019", Enter("05/03/2019"))
        Assert.Equal("05/03/2019", Enter("0503019"))
        ' Leaving the box checks each time: after a good date a wrong one is cleared.
        Using ucs As New fecha.UcsFecha
            Dim tbx As Control = ucs.Controls(0)
            Dim salir = Function(texto As String)
                            tbx.Text = texto
                            Return Responder(Sub() GetType(fecha.UcsFecha).GetMethod("tbxFecha_LostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ucs, New Object() {tbx, EventArgs.Empty}))
                        End Function
            Assert.Empty(salir("050319"))
            ' February 31 is not a date, so leaving the box reports it and empties the box.
            Assert.Equal({"Fecha incorrecta"}, salir("310219"))
            Assert.Equal("", tbx.Text)
        End Using
    End Sub

End Class
