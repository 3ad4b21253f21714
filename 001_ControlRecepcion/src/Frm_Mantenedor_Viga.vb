''' <summary>
''' Turns button clicks, grid edits and keystrokes into public events for an outside listener, and
''' keeps no data or logic of its own. Grid events pass on the column and row index of the cell
''' involved. btnGrabar and btnGuardar both raise evtGrabar. btnEliminar and a user row deletion
''' both raise evtEliminar. Enter moves focus from the name box to the description box, and then to
''' btnGrabar.
''' </summary>
Public Class Frm_Mantenedor_Viga

#Region "  Eventos  "
    Public Event evtEditCell(ByVal col As Int32, ByVal row As Int32)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Int32, ByVal row As Int32)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Int32, ByVal row As Int32)
    Public Event evtVariedad()
    Public Event evtEliminar()
#End Region

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    ''' <summary>
    ''' Helper shared by every keyboard handler below, for Enter handling and character filtering.
    ''' </summary>
    Dim clsUtiles As New Cls_Utiles
    Private Sub tbxNombre_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown

        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Although named for another box, this handles tbxNombre. Enter moves focus to tbxDescripcion.
    ''' A character for which SoloNumeros returns True is swallowed, and any other goes to listeners
    ''' through evtKeyPress.
    ''' </summary>
    Private Sub tbxNombreHuerto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNombre.KeyPress
        If (e.KeyChar = Chr(Keys.Enter)) Then
            tbxDescripcion.Focus()
        Else
            If clsUtiles.SoloNumeros(e.KeyChar) Then
                e.Handled = True
            Else
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub dgrPrincipal_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellEndEdit
        ' CellEndEdit fires after the value is committed, so listeners can read the edited cell at
        ' these indexes.
        RaiseEvent evtUPD(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dgrPrincipal_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgrPrincipal.CellBeginEdit
        ' The cancelable arguments are not passed on, so listeners cannot cancel the edit through
        ' this event.
        RaiseEvent evtInicioEdicion(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgrPrincipal.UserDeletedRow
        ' The grid has already removed the row, and no index is passed, so listeners see the grid
        ' without it.
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub txtId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId.KeyPress
        ' Uses the same filter as the name box, but gives Enter no focus handling.
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxDescripcion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDescripcion.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select

    End Sub

    Private Sub tbxDescripcion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxDescripcion.KeyPress
        If (e.KeyChar = Chr(Keys.Enter)) Then
            btnGrabar.Focus()
        End If
    End Sub
End Class
