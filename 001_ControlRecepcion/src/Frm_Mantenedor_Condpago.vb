''' <summary>
''' Every button, text box and grid handler on this form only re-raises a form-level event, so
''' saving, deleting and cell updates are left to whatever subscribes. Several controls share one
''' event: btnGrabar and btnGuardar both raise evtGrabar, and a user row delete or btnEliminar both
''' raise evtEliminar, with no way for the subscriber to tell the source apart. Grid events pass
''' only column and row indexes, so subscribers must read the values from dgrPrincipal themselves.
''' The only local handling is passing Enter in tbxNombre to clsUtiles.tab and the keystroke check
''' on txtId.
''' </summary>
Public Class Frm_Mantenedor_Condpago
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtVariedad()
    Public Event evtEliminar()

    ' M O D U L E
    Dim clsUtiles As New Cls_Utiles

    ' E V E N T O S

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub tbxNombre_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                ' Only Enter goes to clsUtiles.tab; every character typed in tbxNombre is still
                ' forwarded unfiltered by the KeyPress handler below.
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxNombreHuerto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNombre.KeyPress
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub

    Private Sub dgrPrincipal_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellEndEdit
        RaiseEvent evtUPD(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dgrPrincipal_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellDoubleClick
        ' Double-clicking a header cell gives a row index of -1, so subscribers must check for it
        ' before using the index on the grid's rows.
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgrPrincipal.CellBeginEdit
        ' The Cancel flag of the event arguments is not passed on, so subscribers cannot stop the
        ' edit through this event.
        RaiseEvent evtInicioEdicion(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_UserDeletedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgrPrincipal.UserDeletedRow
        ' The grid has already removed the row when this fires, whereas btnEliminar raises the
        ' same event without removing anything first.
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub txtId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId.KeyPress
        ' When SoloNumeros returns True the character is marked handled, so it neither reaches
        ' txtId nor is forwarded; only characters for which it returns False raise evtKeyPress.
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxNombre.TextChanged

    End Sub
End Class
