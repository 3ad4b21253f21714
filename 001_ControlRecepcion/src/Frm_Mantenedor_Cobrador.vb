' Passes user actions on a maintenance screen to outside listeners as events, and does no saving,
' deleting or printing itself. Each button and grid handler raises one event. Two sources share
' evtGrabar (btnGrabar and btnGuardar), and two share evtEliminar (the Eliminar button and a row
' the user deletes in the grid). During a grid edit the DataGridView raises CellBeginEdit before
' CellEndEdit, so a listener gets evtInicioEdicion and then evtUPD for the same column and row.
Imports clsConector
Public Class Frm_Mantenedor_Cobrador

#Region "EVENTS"

    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)  'para tomar el valor de la celda a editar
    Public Event evtVariedad()
    Public Event evtEliminar()
    Public Event evtImprimir()
    
    ''' <summary>
    ''' Helper used for keyboard handling in the text boxes below.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles

#End Region

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub tbxNombre_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown
        ' Key value 13 is Enter, and clsUtiles.tab receives the event for it; any other key falls
        ' through untouched.
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxNombreHuerto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNombre.KeyPress
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub

    Private Sub dgrPrincipal_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellEndEdit
        ' Only the column and row indexes from the grid event are passed on, so listeners must
        ' read the cell value from the grid themselves.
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
        ' UserDeletedRow fires after the grid has already removed the row, so the listener can no
        ' longer read that row from the grid.
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub txtId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId.KeyPress
        ' A True result from SoloNumeros marks the key handled, so the character never reaches
        ' txtId and no evtKeyPress is raised. Only keys for which it returns False are forwarded.
        If clsUtiles.SoloNumeros(e.KeyChar) = True Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub tbxNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxNombre.TextChanged

    End Sub
End Class
