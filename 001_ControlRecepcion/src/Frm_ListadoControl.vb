''' <summary>
''' Serves as the input screen for a listing that is filtered by guide-number range, emission date,
''' commitment date, client and state. It does no querying itself: buttons, the F4 key and grid
''' double-clicks only raise public events, so another object that subscribes to them does the
''' actual work. Each filter checkbox enables or disables its matching group box. Enter on most
''' inputs is passed to clsUtiles.tab, and a few inputs send focus straight to the next control
''' instead. The two range textboxes suppress any keystroke that clsUtiles.SoloNumeros flags and
''' forward every other keystroke through evtKeyPress.
''' </summary>
Public Class Frm_ListadoControl
    Dim clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Names column positions so that code handling grids can use these names instead of bare
    ''' indexes, for example against the column index that evtEditCell passes on.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        CodComp = 1
        Descripcion = 2
        Cantidad = 3
    End Enum
    ''' <summary>
    ''' Values passed as the Integer argument of evtAyudaBusqueda, so the subscriber can tell which
    ''' end of the guide range asked for help: 1 for the start and 2 for the end.
    ''' </summary>
    Public Enum Busqueda
        RangoGuiaInicio = 1
        RangoGuiaHasta = 2
    End Enum
    ''' <summary>
    ''' Wraps Keys.Enter (13) so that it can be turned into a character with Chr and compared with
    ''' KeyPressEventArgs.KeyChar.
    ''' </summary>
    Public Enum TECLA
        Enter = Keys.Enter
    End Enum
    Public Event evtErrorDatosEntrada(ByVal col As Integer, ByVal row As Integer)
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtImprimir()
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtBuscar()
    Public Event evtEliminar()
    Public Event evtFiltro()
    Public Event evtLimpiar()
    Public Event evtAyudaBusqueda(ByVal intBusqueda As Integer)
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub
    ''' <summary>
    ''' F4 and the btnGuiaBuscarInicio button both raise the same help request, so the keyboard and
    ''' the mouse lead to identical behaviour.
    ''' </summary>
    Private Sub tbxInicio_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxInicio.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtAyudaBusqueda(Busqueda.RangoGuiaInicio)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    ''' <summary>
    ''' If SoloNumeros returns True, setting Handled drops the character before the textbox shows
    ''' it. Characters that are not dropped are still raised to listeners, and they also reach the
    ''' textbox.
    ''' </summary>
    Private Sub tbxInicio_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxInicio.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) = True Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub
    Private Sub tbxFinal_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFinal.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtAyudaBusqueda(Busqueda.RangoGuiaHasta)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    ''' <summary>
    ''' WinForms raises KeyDown before KeyPress, so Enter has already gone through clsUtiles.tab in
    ''' tbxFinal_KeyDown by the time this handler runs.
    ''' </summary>
    Private Sub tbxFinal_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxFinal.KeyPress
        ' Chr(TECLA.Enter) is Chr(13). When Enter arrives, focus is moved explicitly to
        ' chkFechaEmision and the handler returns early, so the character is neither filtered nor
        ' raised through evtKeyPress.
        If e.KeyChar = Chr(TECLA.Enter) Then
            chkFechaEmision.Focus()
            Exit Sub
        End If
        If clsUtiles.SoloNumeros(e.KeyChar) = True Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub
    ''' <summary>
    ''' Passes the grid's raw indexes on unchanged. A double-click on a header gives a RowIndex of
    ''' -1, so subscribers must check for that value.
    ''' </summary>
    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar1.Click
        RaiseEvent evtLimpiar()
    End Sub
    ''' <summary>
    ''' Although named btnGrabar_Click, this handler is attached to btnBuscar and raises evtFiltro,
    ''' not evtBuscar.
    ''' </summary>
    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        RaiseEvent evtFiltro()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtCancelar()
    End Sub
    ''' <summary>
    ''' Each checkbox both turns its filter on and controls whether its group box is enabled.
    ''' Disabling a group also disables its child controls, so the user cannot edit a filter that is
    ''' switched off.
    ''' </summary>
    Private Sub chkRangoGuia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoGuia.CheckedChanged
        grpRangosGuias.Enabled = chkRangoGuia.Checked
    End Sub
    Private Sub chkFechaEmision_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFechaEmision.CheckedChanged
        grpFecha.Enabled = chkFechaEmision.Checked
    End Sub
    Private Sub chkFechaCompromiso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFechaCompromiso.CheckedChanged
        grpFechaCompromiso.Enabled = chkFechaCompromiso.Checked
    End Sub
    Private Sub chkBuscarCLiente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBuscarCLiente.CheckedChanged
        grpBuscarCliente.Enabled = chkBuscarCLiente.Checked
    End Sub
    Private Sub chkEstadoGuia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEstadoGuia.CheckedChanged
        grpEstadoGuia.Enabled = chkEstadoGuia.Checked
    End Sub
    Private Sub chkRangoGuia_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoGuia.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub chkFechaEmision_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkFechaEmision.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub chkBuscarCLiente_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkBuscarCLiente.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    ''' <summary>
    ''' Enter moves to the state dropdown only when the state filter is checked. When it is
    ''' unchecked, the disabled grpEstadoGuia is skipped and focus goes straight to btnBuscar.
    ''' </summary>
    Private Sub chkEstadoGuia_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkEstadoGuia.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                If chkEstadoGuia.Checked = True Then
                    clsUtiles.tab(e)
                    Exit Sub
                End If
                btnBuscar.Focus()
        End Select
    End Sub
    Private Sub dtpFemisionDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFemisionDesde.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub dtpFemisionHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFemisionHasta.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub dtpFCompromisoDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFCompromisoDesde.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub dtpFCompromisoHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFCompromisoHasta.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub tbxCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCliente.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    ''' <summary>
    ''' As the last filter field, ddlEstado sends focus to btnBuscar on Enter instead of calling
    ''' clsUtiles.tab.
    ''' </summary>
    Private Sub ddlEstado_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlEstado.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                btnBuscar.Focus()
        End Select
    End Sub
    ''' <summary>
    ''' Has the same effect as pressing F4 in tbxInicio, raising the help request with
    ''' RangoGuiaInicio (1).
    ''' </summary>
    Private Sub btnGuiaBuscarInicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuiaBuscarInicio.Click
        RaiseEvent evtAyudaBusqueda(Busqueda.RangoGuiaInicio)
    End Sub
    ''' <summary>
    ''' Has the same effect as pressing F4 in tbxFinal, raising the help request with RangoGuiaHasta
    ''' (2).
    ''' </summary>
    Private Sub btnBuscarRangoGuiaFinal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarRangoGuiaFinal.Click
        RaiseEvent evtAyudaBusqueda(Busqueda.RangoGuiaHasta)
    End Sub
    Private Sub chkFechaCompromiso_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkFechaCompromiso.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    ''' <summary>
    ''' Enter inside the grid is passed to clsUtiles.tab just as it is on the filter fields, rather
    ''' than being left to the grid's default key handling.
    ''' </summary>
    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    ''' <summary>
    ''' This handler and the four below it have empty bodies, so changes to these controls cause
    ''' nothing in this form until evtFiltro is raised.
    ''' </summary>
    Private Sub tbxInicio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxInicio.TextChanged
    End Sub
    Private Sub dtpFCompromisoDesde_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFCompromisoDesde.ValueChanged
    End Sub
    Private Sub grpRangosGuias_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpRangosGuias.Enter
    End Sub
    Private Sub tbxCliente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCliente.TextChanged
    End Sub
    Private Sub dtpFemisionDesde_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFemisionDesde.ValueChanged
    End Sub

    ''' <summary>
    ''' The body is empty, so checking chkMostrar has no effect within this form.
    ''' </summary>
    Private Sub chkMostrar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMostrar.CheckedChanged

    End Sub
End Class
