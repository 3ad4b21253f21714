''' <summary>
''' Turns user actions on a report filter form into public events, so a listening controller does
''' the searching, filtering, clearing, printing and lookups. Buttons, F4 presses and grid
''' double-clicks only raise events. The two check boxes switch their group boxes on and off locally
''' and raise nothing. Enter on most inputs is passed to the shared utility instance. Lookup events
''' carry an integer that tells the listener which field asked: 1 or 2 for the customer range, and
''' 1, 3 or 4 for guide lookups.
''' </summary>
Public Class Frm_InformeProcColgado
    ''' <summary>
    ''' Default enum numbering gives Id 0, CodComp 1, Descripcion 2 and Cantidad 3, so these can be
    ''' compared with the integer column index sent by evtEditCell.
    ''' </summary>
    Public Enum ColGrid
        Id
        CodComp
        Descripcion
        Cantidad
    End Enum

    ''' <summary>
    ''' Both indexes come straight from DataGridViewCellEventArgs, so a header double-click arrives
    ''' with a row of -1 and the listener has to check for it.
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
    ''' intBusqueda is 1 when the request comes from the "from" customer field or button and 2 when
    ''' it comes from the "to" one.
    ''' </summary>
    Public Event evtAyudaBusquedaCliente(ByVal intBusqueda As Integer)
    Public Event evtAyudaBusquedaGuia(ByVal intBusqueda As Integer)
    ''' <summary>
    ''' One helper instance is held for the form's lifetime and reused by every key handler.
    ''' </summary>
    Private clsUtiles As Cls_Utiles = New Cls_Utiles()

#Region "Formulario"
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub tbxRutDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRutDesde.KeyDown
        ' KeyData includes modifier keys, so Shift+F4 or Ctrl+Enter match neither case and pass
        ' through unchanged.
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaCliente(1)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxRutDesde_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRutDesde.KeyPress
        ' When ValoresRut returns True, setting Handled drops the character. Only characters it
        ' lets through reach listeners of evtKeyPress.
        If clsUtiles.ValoresRut(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub btnBusqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBusqueda.Click
        RaiseEvent evtFiltro()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtLimpiar()
    End Sub

    Private Sub tbxInicio_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyData
            Case Keys.F4
                ' F4 here sends code 1, while the guide buttons below send 3 and 4. That keeps
                ' key-triggered and button-triggered guide lookups distinct.
                RaiseEvent evtAyudaBusquedaGuia(1)

            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub
#End Region

#Region "Fechas"
    Private Sub dtpFemisionHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFIngresoHasta.KeyDown
        ' Unlike the KeyData checks above, KeyValue ignores modifiers, so Shift+Enter or
        ' Ctrl+Enter also match here.
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtpIngresoDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpIngresoDesde.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlReporte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Replacing the typed character with ChrW(0) throws away every keystroke, so the list's
        ' text cannot be typed over.
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub chkRangoCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoCliente.CheckedChanged
        ' Disabling a group box also disables all of its child controls, so an unchecked box locks
        ' the whole customer range.
        grpRut.Enabled = chkRangoCliente.Checked
    End Sub

    Private Sub chkFechaEmision_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFechaEmision.CheckedChanged
        grpFecha.Enabled = chkFechaEmision.Checked
    End Sub

    Private Sub chkRangoCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoCliente.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub chkFechaEmision_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkFechaEmision.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
#End Region

    Private Sub btnRangoClienteDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoClienteDesde.Click
        ' Sends the same code as F4 in tbxRutDesde, so the listener handles the button and the key
        ' the same way.
        RaiseEvent evtAyudaBusquedaCliente(1)
    End Sub

    Private Sub btnRangoClienteHasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoClienteHasta.Click
        RaiseEvent evtAyudaBusquedaCliente(2)
    End Sub

    Private Sub btnRangoGuiaDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Codes 3 and 4 mark the "from" and "to" guide buttons for the listener.
        RaiseEvent evtAyudaBusquedaGuia(3)
    End Sub

    Private Sub btnRangoGuiaHasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtAyudaBusquedaGuia(4)
    End Sub
End Class
