''' <summary>
''' A user-maintenance form that does no data work itself: button clicks, grid edits and typing are
''' turned into public events, which carry at most a cell's column and row index or a typed
''' character, for a listening controller to handle. Both btnGrabar and btnGuardar raise evtGrabar,
''' and both btnEliminar and a user deleting a grid row raise evtEliminar. In the user, name and
''' confirmation boxes, Enter moves focus through Cls_Utiles.tab. In the password box, Enter also
''' moves focus to btnGrabar, and every other character is forwarded.
''' </summary>
Public Class Frm_Mantenedor_Usuario

    ''' <summary>
    ''' Enum members take the default values 0 to 3 in declaration order, so Id is 0 and Menu is 3.
    ''' </summary>
    Public Enum ColGrid
        Id
        NombreUsuario
        Contraseña
        Menu
    End Enum
    ''' <summary>
    ''' Helper whose tab method handles Enter in the text boxes' KeyDown handlers.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles


    ''' <summary>
    ''' The indexes come straight from DataGridView, so a header double click sends a row index of
    ''' -1.
    ''' </summary>
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtVariedad()
    Public Event evtEliminar()
    Public Event evtPrivilegio()
    Public Event evtImprimir()

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub dgrPrincipal_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellEndEdit
        ' CellEndEdit fires after the edit has ended, so listeners can read the edited cell value.
        RaiseEvent evtUPD(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dgrPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub


    Private Sub dgrPrincipal_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgrPrincipal.CellBeginEdit
        ' Only the indexes are passed on, not the Cancel flag of the event arguments.
        RaiseEvent evtInicioEdicion(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgrPrincipal.UserDeletedRow
        ' UserDeletedRow fires after the row has already been removed from the grid.
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' Raises the same event as btnGrabar, so both buttons run the same save handler.
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub tbxContrasena_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxContrasena.KeyDown
        ' Enter raises KeyDown first and then KeyPress, so both of this box's Enter handlers run.
        Select Case e.KeyValue
            Case Keys.Enter : clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxContrasena_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxContrasena.KeyPress
        ' Keys.Enter is 13, the carriage return that KeyPress reports for the Enter key.
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnGrabar.Focus()
        Else
            ' Listeners receive every character typed in the password box except Enter.
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub btnPrivilegio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrivilegio.Click
        RaiseEvent evtPrivilegio()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub tbxUsuario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxUsuario.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter : clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxNombre_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter : clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxContrasena_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxContrasena.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxconfirmar.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter : clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxconfirmar.TextChanged

    End Sub
End Class
