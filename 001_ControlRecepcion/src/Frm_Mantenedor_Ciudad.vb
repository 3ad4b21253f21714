''' <summary>
''' Turns button clicks, grid edits and key presses into public events and leaves saving, deleting
''' and grid loading to whatever code subscribes. Grid events pass column and row indices so the
''' subscriber can find the cell involved. Pressing Enter moves focus from the grid to the region
''' list, then to the name box, then to the save button, so a record can be keyed in without the
''' mouse. The form's only state is a Cls_Utiles helper used for key filtering.
''' </summary>
Public Class Frm_Mantenedor_Ciudad

    'Dim eventos
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtVariedad()
    Public Event evtEliminar()
    Public Event evtRefrescarGrilla()

    'Dim Variables
    Dim clsUtiles As New Cls_Utiles

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    ''' <summary>
    ''' btnGrabar and btnGuardar both raise evtGrabar, so a subscriber cannot tell which button was
    ''' pressed.
    ''' </summary>
    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub tbxNombre_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Although named for another box, this handles tbxNombre. Enter is not forwarded and only
    ''' moves focus to btnGrabar. Every other character goes out through evtKeyPress.
    ''' </summary>
    Private Sub tbxNombreHuerto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNombre.KeyPress
        If e.KeyChar = Chr(13) Then
            btnGrabar.Focus()
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    ''' <summary>
    ''' CellEndEdit fires after the edit ends, so the cell at these indices already holds the new
    ''' value.
    ''' </summary>
    Private Sub dgrPrincipal_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellEndEdit
        RaiseEvent evtUPD(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dgrPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgrPrincipal.CellBeginEdit
        RaiseEvent evtInicioEdicion(e.ColumnIndex, e.RowIndex)
    End Sub

    ''' <summary>
    ''' UserDeletedRow fires after the row has left the grid, and evtEliminar carries no row, so the
    ''' subscriber must find the deleted record some other way.
    ''' </summary>
    Private Sub dgrPrincipal_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgrPrincipal.UserDeletedRow
        RaiseEvent evtEliminar()
    End Sub

    ''' <summary>
    ''' At least one row must be selected, because SelectedRows(0) throws on an empty selection.
    ''' </summary>
    Private Sub btnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtEditCell(0, dgrPrincipal.SelectedRows(0).Index)
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub txtId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId.KeyPress
        ' When SoloNumeros returns True, the key is marked handled, so it is neither typed nor
        ' forwarded.
        If (clsUtiles.SoloNumeros(e.KeyChar)) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub ddlRegion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlRegion.KeyPress
        If e.KeyChar = Chr(13) Then
            tbxNombre.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This also fires when code changes the selection, for example while the list is being filled.
    ''' </summary>
    Private Sub ddlRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlRegion.SelectedIndexChanged
        RaiseEvent evtRefrescarGrilla()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub dgrPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgrPrincipal.KeyPress
        If e.KeyChar = Chr(13) Then
            ddlRegion.Focus()
        End If
    End Sub

    Private Sub tbxNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxNombre.TextChanged

    End Sub
End Class
