''' <summary>
''' Turns button clicks, grid edits and key presses into public events, so that an outside listener
''' does all the new, save, cancel, delete, print and cell-edit work. Both btnGrabar and btnGuardar
''' raise evtGrabar. The delete button and a row deletion by the user both raise evtEliminar, so a
''' handler cannot tell which source fired. Pressing Enter moves focus through a fixed chain: tbxId,
''' then tbxNombre, then tbxPorcentaje, then btnGrabar.
''' </summary>
Public Class Frm_Mantenedor_Vendedor

    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtVariedad()
    Public Event evtEliminar()
    Public Event evtImprimir()

    ''' <summary>
    ''' Helper whose tab and SoloNumeros calls drive the Enter handling and key filtering below.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub tbxNombre_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown
        ' KeyDown fires before KeyPress, so a single Enter press runs clsUtiles.tab here and then
        ' the explicit Focus call in the KeyPress handler.
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxNombreHuerto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNombre.KeyPress
        ' Every character other than Enter reaches listeners unfiltered, unlike the Id and
        ' Porcentaje boxes.
        If e.KeyChar = Chr(13) Then
            Me.tbxPorcentaje.Focus()
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub dgrPrincipal_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellEndEdit
        ' Only the column and row indexes are passed, so the listener must read the committed
        ' value from the grid itself.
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

    Private Sub dgrPrincipal_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgrPrincipal.UserDeletedRow
        ' The grid has already removed the row by the time this fires, and the event carries no
        ' row information.
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub tbxId_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxId.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub txtId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxId.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.tbxNombre.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxPorcentaje_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxPorcentaje.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxPorcentaje_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxPorcentaje.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Enter here ends the focus chain on the save button rather than saving directly.
            Me.btnGrabar.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            ' Same filter as the Id box: a True result discards the character.
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Printing is left entirely to the listener.
        RaiseEvent evtImprimir()
    End Sub
End Class
