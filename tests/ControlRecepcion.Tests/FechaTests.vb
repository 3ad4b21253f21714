Imports System.Globalization
Imports System.Reflection
Imports System.Threading

''' <summary>The date box fecha.UcsFecha: Enter completes the year and formats the date.</summary>
Public Class FechaTests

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
        Assert.Equal("05/03/2019", Enter("050319"))
        Assert.Equal("05/03/2019", Enter("05/03/2019"))
        Assert.Equal("05/03/2019", Enter("0503019"))
    End Sub

End Class
