' Windows Forms screen that does no data work itself: every button click, grid edit and key press
' is turned into one of the class events. An outside listener subscribes to these events and does
' the real work. The grid reports its cells by column and row index. The two text boxes filter or
' redirect keys before anything is forwarded.
Imports clsConector
Public Class Frm_Mantenedor_Condventa
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Column and row come straight from the grid's event arguments, and a double-click on a header
    ''' cell gives a row index of -1, so listeners must check the index before using it.
    ''' </summary>
    Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Event evtNuevo()
    Event evtGrabar()
    Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Event evtCancelar()
    Event evtKeyPress(ByVal chr As Char)
    Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Event evtVariedad()
    Event evtEliminar()

    ''' <summary>
    ''' Helper used only for the keyboard handling below.
    ''' </summary>
    Dim clsUtiles As New Cls_Utiles

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub tbxNombre_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown
        ' Only Enter is acted on, by passing the key arguments to clsUtiles.tab. Other keys go on
        ' to normal typing and to the KeyPress handler.
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxNombreHuerto_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNombre.KeyPress
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub

    ''' <summary>
    ''' Raised after the edit is committed, so a listener sees evtInicioEdicion and then evtUPD for
    ''' the same cell.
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
    ''' The grid has already removed the row, and this raises the same argument-less evtEliminar as
    ''' btnEliminar, so listeners cannot tell the two apart.
    ''' </summary>
    Private Sub dgrPrincipal_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgrPrincipal.UserDeletedRow
        RaiseEvent evtEliminar()
    End Sub

    ''' <summary>
    ''' Same event as btnGrabar, so both buttons save identically.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub txtId_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId.KeyPress
        ' When SoloNumeros returns True the key is marked handled and dropped. Only keys for which
        ' it returns False reach evtKeyPress.
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tbxNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxNombre.TextChanged

    End Sub
End Class
