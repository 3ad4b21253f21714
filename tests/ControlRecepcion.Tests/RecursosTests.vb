Imports System.Reflection

''' <summary>The resource classes of My.Resources: every key the code reads has a value in its .resx.</summary>
Public Class RecursosTests

    Private Shared Function Valores(ByVal clase As String) As Dictionary(Of String, Object)
        Dim t As Type = GetType(Control_Recepcion.frmPrincipal).Assembly.GetType("Control_Recepcion.My.Resources." & clase, True)
        Dim d As New Dictionary(Of String, Object)
        For Each p As PropertyInfo In t.GetProperties(BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public)
            If p.Name <> "ResourceManager" AndAlso p.Name <> "Culture" Then d(p.Name) = p.GetValue(Nothing, Nothing)
        Next
        Return d
    End Function

    <Fact>
    Public Sub CadaClaveTieneValor()
        Dim clases = GetType(Control_Recepcion.frmPrincipal).Assembly.GetTypes() _
            .Where(Function(t) t.Namespace = "Control_Recepcion.My.Resources").Select(Function(t) t.Name).ToList()
        Assert.Equal(24, clases.Count)
        For Each clase In clases
            For Each kv In Valores(clase)
                Assert.False(kv.Value Is Nothing OrElse kv.Value.ToString.Trim = "", clase & "." & kv.Key & " no tiene valor")
            Next
        Next
        Assert.IsAssignableFrom(Of System.Drawing.Bitmap)(Valores("Resources")("salir"))
    End Sub

    <Fact>
    Public Sub IdsDeFormularioSonNumerosDistintos()
        Dim ids = Valores("msgValoresFormulario").Values.Select(Function(v) CInt(v)).ToList()
        Assert.Equal(51, ids.Count)
        Assert.Equal(ids.Count, ids.Distinct().Count())
    End Sub

End Class
