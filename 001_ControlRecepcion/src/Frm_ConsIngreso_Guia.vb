''' <summary>
''' Serves as a search screen for guides: it collects filter criteria (client RUT range, guide
''' number range, emission and commitment date ranges, state) above a results grid, but performs no
''' search itself. Nearly every button, grid action and accepted keystroke is turned into a public
''' event for a listening class to handle. Each checkbox enables or disables its matching group box.
''' Enter moves focus onward through clsUtiles.tab. F4 and the range buttons raise help-search
''' events, passing 1 for a "from" field and 2 for a "to" field. The RUT and number boxes filter
''' keystrokes with clsUtiles predicates before forwarding them.
''' </summary>
Public Class Frm_ConsIngreso_Guia

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The members take the values 0 to 3 in the order listed, so each one can stand for a column
    ''' position.
    ''' </summary>
    Public Enum ColGrid
        Id
        CodComp
        Descripcion
        Cantidad
    End Enum

    ''' <summary>
    ''' This is a single helper instance shared by every key handler below, both for the character
    ''' filters and for the Enter-to-next-control behaviour.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles

#Region "Eventos y Metodos Vacios"

    ''' <summary>
    ''' This is raised from two places: a grid double-click, and Enter on the grid. With a
    ''' double-click on a header cell, DataGridView reports row -1, so listeners can receive
    ''' negative indices.
    ''' </summary>
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtBuscar()
    Public Event evtEliminar()
    Public Event evtFiltro()
    Public Event evtLimpiar()
    Public Event evtImprimir()
    ''' <summary>
    ''' In both help-search events, intBusqueda is 1 when the request comes from the "desde" field
    ''' or button and 2 when it comes from the "hasta" one.
    ''' </summary>
    Public Event evtAyudaBusquedaCliente(ByVal intBusqueda As Integer)
    Public Event evtAyudaBusquedaGuia(ByVal intBusqueda As Integer)

#End Region

    Private Sub btnNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        ' Unlike the other buttons, this one raises no event. It constructs Cls_Ingreso_Guia with
        ' this form, True, an empty string and 0, and keeps no reference to the object afterwards.
        Dim frm As Cls_Ingreso_Guia = New Cls_Ingreso_Guia(Me, True, "", 0)
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub tbxRutDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRutDesde.KeyDown
        ' KeyData includes modifier keys, so only a bare F4 or Enter matches here; Shift+F4 or
        ' Ctrl+Enter falls through and does nothing.
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaCliente(1)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxRutDesde_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRutDesde.KeyPress
        ' A True result from ValoresRut means the character is rejected: setting Handled stops it
        ' from reaching the text box. Only accepted characters are passed on through evtKeyPress.
        If clsUtiles.ValoresRut(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub btnBusqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBusqueda.Click
        RaiseEvent evtFiltro()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtLimpiar()
    End Sub

    Private Sub tbxInicio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxInicio.KeyDown
        Select Case e.KeyData
            Case Keys.F4
                ' The guide-number range uses the same 1/2 convention as the client range, but
                ' raises evtAyudaBusquedaGuia, so the listener can tell which lookup list to open.
                RaiseEvent evtAyudaBusquedaGuia(1)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxInicio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxInicio.KeyPress
        ' SoloNumeros follows the same convention as ValoresRut: True means the keystroke is
        ' swallowed, otherwise it is forwarded to listeners.
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxFinal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFinal.KeyDown
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaGuia(2)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxFinal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxFinal.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub tbxRutHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRutHasta.KeyDown
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaCliente(2)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxRutHasta_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRutHasta.KeyPress
        If clsUtiles.ValoresRut(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub dtpFemisionHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFemisionHasta.KeyDown
        ' The date pickers and checkboxes compare KeyValue, the bare key code without modifiers.
        ' So, unlike the text boxes, Ctrl+Enter or Shift+Enter also moves focus here.
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtpFemisionDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFemisionDesde.KeyDown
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

    Private Sub ddlEstado_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlEstado.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                ' The state combo is treated as the last filter field, so Enter jumps straight to
                ' the search button instead of tabbing.
                btnBusqueda.Focus()
        End Select
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        ' The CurrentCell check prevents a failure when the grid is empty or has no selection. The
        ' row is taken from CurrentRow, so the listener receives the same column/row pair a
        ' double-click on that cell would give.
        If e.KeyValue = Keys.Enter AndAlso dtgPrincipal.CurrentCell IsNot Nothing Then
            RaiseEvent evtEditCell(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
        End If
    End Sub

    Private Sub ddlReporte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlReporte.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub chkRangoCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoCliente.CheckedChanged
        ' Each criteria group follows its checkbox, so unchecking a filter also makes its inputs
        ' unreachable by keyboard or mouse. Whether a disabled group's values are ignored is left
        ' to the listener reading them.
        grpRut.Enabled = chkRangoCliente.Checked
    End Sub

    Private Sub chkRangoGuia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoGuia.CheckedChanged
        grpRangosGuias.Enabled = chkRangoGuia.Checked
    End Sub

    Private Sub chkFechaEmision_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFechaEmision.CheckedChanged
        grpFecha.Enabled = chkFechaEmision.Checked
    End Sub

    Private Sub chkFechaCompromiso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFechaCompromiso.CheckedChanged
        grpFechaCompromiso.Enabled = chkFechaCompromiso.Checked
    End Sub

    Private Sub chkEstado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEstado.CheckedChanged
        grpEstadoGuia.Enabled = chkEstado.Checked
    End Sub

    Private Sub chkRangoGuia_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoGuia.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub chkRangoCliente_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoCliente.KeyDown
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

    Private Sub chkFechaCompromiso_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkFechaCompromiso.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub btnRangoClienteDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoClienteDesde.Click
        ' These buttons duplicate the F4 shortcut for mouse users, passing the same 1 and 2 codes
        ' as the text-box handlers.
        RaiseEvent evtAyudaBusquedaCliente(1)
    End Sub

    Private Sub btnRangoClienteHasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoClienteHasta.Click
        RaiseEvent evtAyudaBusquedaCliente(2)
    End Sub

    Private Sub btnRangoGuiaDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoGuiaDesde.Click
        RaiseEvent evtAyudaBusquedaGuia(1)
    End Sub

    Private Sub btnRangoGuiaHasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoGuiaHasta.Click
        RaiseEvent evtAyudaBusquedaGuia(2)
    End Sub

    Private Sub chkEstado_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkEstado.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                ' When the state filter is unchecked, its group is disabled, so Enter skips past
                ' it directly to the search button. When it is checked, focus moves to the next
                ' control as usual.
                If chkEstado.Checked Then
                    clsUtiles.tab(e)
                Else
                    btnBusqueda.Focus()
                End If
        End Select
    End Sub

End Class
