''' <summary>
''' A Windows Forms view that does no work of its own: its button clicks are passed on as events for
''' an outside listener to act on. The two range checkboxes enable or disable their group boxes, so
''' the date and shift inputs can be used only while their checkbox is ticked. Pressing Enter moves
''' through the filter controls: the date pickers, the shift list and the shift checkbox hand the
''' key event to clsUtiles.tab, while the checkboxes' KeyPress handlers set focus on the next
''' control directly.
''' </summary>
Public Class Frm_InformeControlCalidad
#Region "Enums"
    ''' <summary>
    ''' Column positions for the grid; as an enum without explicit values, the members count up from
    ''' 0 for Id to 3 for Cantidad.
    ''' </summary>
    Enum ColGrid
        Id
        CodComp
        Descripcion
        Cantidad
    End Enum

#End Region

#Region "Eventos"
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtBuscar()
    Public Event evtFiltro()
    Public Event evtLimpiar()
    Public Event evtImprimir()
    Public Event evtAyudaBusquedaCliente(ByVal intBusqueda As Integer)
    Public Event evtAyudaBusquedaGuia(ByVal intBusqueda As Integer)
    Public Event evtAyudaPrograma(ByVal Llamado As Integer)
#End Region

#Region "Atributos"
    ''' <summary>
    ''' Helper whose tab method receives the Enter KeyDown events of the date pickers, the shift
    ''' list and the shift checkbox.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles
#End Region

#Region "Métodos"

#End Region

#Region "Eventos de la vista"
    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub
    ''' <summary>
    ''' The search button raises evtFiltro, not evtBuscar, so a listener has to handle evtFiltro to
    ''' react to this button.
    ''' </summary>
    Private Sub btnBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusqueda.Click
        RaiseEvent evtFiltro()
    End Sub
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtLimpiar()
    End Sub
    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        If e.KeyValue = Keys.Enter Then
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to chkRangoFecRecepcion: ticking it enables
    ''' grpFecRecepcion and unticking disables it.
    ''' </summary>
    Private Sub chkRangoCliente_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRangoFecRecepcion.CheckedChanged

        Me.grpFecRecepcion.Enabled = Me.chkRangoFecRecepcion.Checked

    End Sub
    ''' <summary>
    ''' Enter goes into the start date picker only while the date range is ticked; otherwise focus
    ''' skips the disabled group and lands on the shift checkbox.
    ''' </summary>
    Private Sub chkRangoFecRecepcion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkRangoFecRecepcion.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                If chkRangoFecRecepcion.Checked Then
                    dtpDesdeFecRecepcion.Focus()
                Else
                    chkRangoTurno.Focus()
                End If
        End Select
    End Sub

    Private Sub chkRangoTurno_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRangoTurno.CheckedChanged

        Me.grpRangoTurno.Enabled = Me.chkRangoTurno.Checked

    End Sub

    ''' <summary>
    ''' Enter on the shift checkbox is handled in two places: here it goes to clsUtiles.tab, and the
    ''' KeyPress handler below sets focus on ddlTurno.
    ''' </summary>
    Private Sub chkRangoTurno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoTurno.KeyDown

        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select

    End Sub

    Private Sub chkRangoTurno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkRangoTurno.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                ddlTurno.Focus()
        End Select
    End Sub

    Private Sub ddlTurno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlTurno.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlTurno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlTurno.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
        End Select
    End Sub

    ''' <summary>
    ''' Each date picker passes Enter to clsUtiles.tab, the same way the shift controls do.
    ''' </summary>
    Private Sub dtpDesdeFecRecepcion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDesdeFecRecepcion.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtpHastaFecRecepcion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpHastaFecRecepcion.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
#End Region

End Class
