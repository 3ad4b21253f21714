''' <summary>
''' Form for a client production report that only forwards user actions: its buttons raise events
''' such as evtFiltro, evtLimpiar and evtImprimir, and whatever subscribes to them does the
''' searching, clearing and printing. Pressing Enter in the input boxes calls clsUtiles.tab to move
''' along the form. The reception-number boxes pass each keystroke through clsUtiles.SoloNumeros
''' before any listener sees it. The form keeps no report data of its own, and its only shared state
''' is the clsUtiles instance.
''' </summary>
Public Class Frm_InformeProduccionCliente

#Region "Atributos"

    ''' <summary>
    ''' Members take the implicit values Id=0, CodComp=1, Descripcion=2 and Cantidad=3, so
    ''' reordering them changes every value that follows.
    ''' </summary>
    Public Enum ColGrid
        Id
        CodComp
        Descripcion
        Cantidad
    End Enum
    ''' <summary>
    ''' One shared helper used by every key handler below, both for moving focus and for checking
    ''' typed characters.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles

#End Region

#Region "Eventos"

    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtBuscar()
    Public Event evtFiltro()
    Public Event evtLimpiar()
    Public Event evtImprimir()
    Public Event evtAyudaBusquedaCliente(ByVal intBusqueda As Integer)
    ''' <summary>
    ''' The string tells the listener which bound of the range the help is for; the two program-help
    ''' buttons send "Desde" and "Hasta".
    ''' </summary>
    Public Event evtAyudaPrograma(ByVal strControl As String)

#End Region

#Region "Metodos Evento"

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub btnBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusqueda.Click
        RaiseEvent evtFiltro()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtLimpiar()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub btnAyudaPrgDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtAyudaPrograma("Desde")
    End Sub

    Private Sub btnAyudaPrgHasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtAyudaPrograma("Hasta")
    End Sub

    Private Sub tbxRecepInicio_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' KeyData includes modifier keys, so Shift+Enter does not match Keys.Enter here, unlike
        ' the KeyValue checks in the other handlers.
        Dim intFuncKey As Integer = e.KeyData
        Select Case intFuncKey
            Case Keys.F4
            Case Keys.Enter
                clsUtiles.tab(e)
            Case Else
        End Select
    End Sub

    Private Sub tbxRecepFinal_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Dim intFuncKey As Integer = e.KeyData
        Select Case intFuncKey
            Case Keys.F4
            Case Keys.Enter
                clsUtiles.tab(e)
            Case Else
        End Select
    End Sub

    Private Sub tbxPorCliente_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxPorCliente.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxRecepInicio_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' When SoloNumeros returns True, setting Handled keeps the character out of the box and
        ' listeners are not told; any other character goes out through evtKeyPress.
        If clsUtiles.SoloNumeros(e.KeyChar) = True Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxRecepFinal_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If clsUtiles.SoloNumeros(e.KeyChar) = True Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxFechaRecepcionDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFechaRecepcionDesde.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxFechaRecepcionHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFechaRecepcionHasta.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxFechaCompromisoDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxFechaCompromisoHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        ' KeyValue ignores modifiers, so Enter matches even with Shift held; e.Handled is not set
        ' in any case.
        Select Case e.KeyValue
            Case Keys.Enter
                Exit Select
        End Select
    End Sub

#End Region

End Class
