''' <summary>
''' A data-entry form that handles no data itself and turns keystrokes and button clicks into events
''' (search, save, load, edit, delete, print, help) for a listener to act on. Enter leads the user
''' through the header in a fixed path: turno to program number, where it searches and jumps to the
''' viga list, then from product to quantity, where it saves. ProcessCmdKey and the grid's CellLeave
''' share the Saltar flag so that Enter in the grid moves across a row instead of down. The four
''' product lists are kept on one shared index.
''' </summary>
Public Class Frm_Ingreso_Colgado

#Region "Eventos"

    Event evtNuevo()
    Event evtGrabar()
    Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Event evtCancelar()
    Event evtKeyPress(ByVal chr As Char)
    Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Event evtBuscar()
    Event evtModificar()
    Event evtFiltro()
    Event evtCodProducto(ByVal col As Integer, ByVal row As Integer)
    Event evtTotalCantidad()
    Event evtBuscarProductos()
    Event evtEditar(ByVal col As Integer, ByVal row As Integer)
    Event evtCargar()
    Event evtImprimir()
    Event evtEliminar()
    Event evtAyudaPrograma()
    Event evtLimpiar()
    Event evtViga()

#End Region

#Region "Atributos"
    ''' <summary>
    ''' Supplies SoloNumeros and tab for the key handlers.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Set to True by ProcessCmdKey only for Enter, then read and cleared by
    ''' dtgPrincipal_CellLeave.
    ''' </summary>
    Dim Saltar As Boolean
#End Region

#Region "Encabezado"

    Private Sub tbxNPrograma_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNPrograma.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtAyudaPrograma()
        End Select
    End Sub

    Private Sub tbxNPrograma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNPrograma.KeyPress
        If e.KeyChar = ChrW(13) Then
            ' Raised before focus moves, so the listener's lookup runs while the program number is
            ' still the active field.
            RaiseEvent evtBuscar()
            ddlViga.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    ''' <summary>
    ''' Enter here saves through evtGrabar, as the save button does.
    ''' </summary>
    Private Sub tbxCantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantidad.KeyPress
        If e.KeyChar = ChrW(13) Then
            RaiseEvent evtGrabar()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub ComunaIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComunaIns.Click
        Dim F As New Cls_Mantenedor_Viga(Me)
        RaiseEvent evtViga()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler.
    ''' </summary>
    Private Sub tbxTurno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyValue
            Case Keys.Return
                clsUtiles.tab(e)
        End Select
    End Sub

#End Region

#Region "Detalle"

    ''' <summary>
    ''' Enter and Escape skip the base call, and the function's default return is False. Every other
    ''' key goes to the base handler.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Cleared on every key so that only an Enter press leaves it True.
        Saltar = False

        Select Case keyData
            Case Keys.Escape
            Case Keys.Enter
                Saltar = True
            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function

    Private Sub dtpFechaPrograma_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFechaPrograma.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtgPrincipal_AllowUserToOrderColumnsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPrincipal.AllowUserToOrderColumnsChanged
        MessageBox.Show("prueba")
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtgPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtgPrincipal.KeyPress
        Select Case e.KeyChar.ToString
            Case ChrW(13)
                ' The queued Up then Tab keys take the focus back up one row and then one cell to
                ' the right, so Enter moves across the row.
                SendKeys.Send("{UP}")
                SendKeys.Send("{TAB}")
        End Select
    End Sub

    Private Sub dtgPrincipal_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellLeave
        ' Covers Enter pressed while a cell is in edit mode, where the grid leaves the cell
        ' itself. The flag set in ProcessCmdKey triggers the same Up and Tab keys here.
        If Saltar Then
            SendKeys.Send("{UP}")
            SendKeys.Send("{TAB}")
        End If
        ' Reset so that a later leave by mouse or arrow key adds no keys.
        Saltar = False
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        ' Header double-clicks arrive with index -1 and are passed on unchanged.
        RaiseEvent evtEditar(e.ColumnIndex, e.RowIndex)
    End Sub

#End Region

    Private Sub ddlTurno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlTurno.KeyPress
        If e.KeyChar = ChrW(13) Then
            tbxNPrograma.Focus()

        End If
    End Sub

    Private Sub ddlProductoOk_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlProductoOk.SelectedIndexChanged
        ' The four lists must be filled in the same order and be of equal length. For example,
        ' picking index 3 here selects entry 3 in the guia, code and name lists before evtCargar
        ' runs. A shorter list would throw ArgumentOutOfRangeException.
        Me.ddlGuia.SelectedIndex = Me.ddlProductoOk.SelectedIndex
        Me.ddlCodProducto.SelectedIndex = Me.ddlProductoOk.SelectedIndex
        Me.ddlNomProducto.SelectedIndex = Me.ddlProductoOk.SelectedIndex
        RaiseEvent evtCargar()
    End Sub

    Private Sub ddlViga_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlViga.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlProductoOk_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlProductoOk.KeyPress
        If e.KeyChar = ChrW(13) Then
            ' Leads to tbxCantidad, where a second Enter saves.
            tbxCantidad.Focus()
        End If
    End Sub

#Region "Botones"

    Private Sub tlmEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlmEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' Raises the help event, the same as F4 in tbxNPrograma, and not evtBuscar.
        RaiseEvent evtAyudaPrograma()
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        ' Closes the form without raising evtCancelar.
        Me.Close()
    End Sub


#End Region

End Class
