''' <summary>
''' Form for maintaining shift records that does no data work itself: grid events and button clicks
''' become public events, and subscribers do the loading, saving, cancelling and deleting. Loading
''' raises evtRefrescar, grid double-clicks and edit starts pass the cell's column and row, and both
''' save buttons raise evtGrabar. The other handlers drive keyboard entry: Enter moves focus from
''' the name box to start time, end time and then the save button, F4 on the color box opens a color
''' picker, and the id box filters keystrokes.
''' </summary>
Public Class Frm_Mantenedor_Turno
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtCancelar()
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtEliminar()
    Public Event evtRefrescar()
    ''' <summary>
    ''' Helper whose tab and SoloNumeros methods the key handlers below call.
    ''' </summary>
    Dim clsUtiles As New Cls_Utiles
    Private Sub dgrPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellDoubleClick
        ' Column and row come straight from the grid, so a double-click on a header cell passes -1
        ' as the row index.
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgrPrincipal.CellBeginEdit
        ' Subscribers get the cell position but not the cancel flag, so they cannot stop the edit
        ' from here.
        RaiseEvent evtInicioEdicion(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgrPrincipal.UserDeletedRow
        ' Raised after the grid has already removed the row, and it is the same event the Eliminar
        ' button raises, so subscribers cannot tell the two apart.
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' Same event as btnGrabar, so both buttons save through one handler.
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub tbxNombre_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown
        Select Case e.KeyValue
            Case Is = Keys.Enter
                ' KeyDown fires before KeyPress, so this call runs before the KeyPress handler
                ' moves focus to the start time box.
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxNombreHuerto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNombre.KeyPress
        ' Despite its name this handles tbxNombre; selecting the start time's text lets typing
        ' replace it.
        If e.KeyChar = Chr(Keys.Enter) Then
            mtbHoraInicio.Focus()
            mtbHoraInicio.SelectAll()
        End If
    End Sub

    Private Sub tbxColor_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxColor.KeyDown
        Select Case e.KeyValue
            Case Is = Keys.F4
                Dim clrs As New ColorDialog
                ' The picker opens on the current color, and cancelling leaves the box unchanged.
                clrs.Color = tbxColor.BackColor
                If clrs.ShowDialog = DialogResult.OK Then
                    tbxColor.BackColor = clrs.Color
                End If
        End Select
    End Sub

    Private Sub mtbHoraTermino_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mtbHoraTermino.KeyDown
        Select Case e.KeyValue
            Case Is = Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub mtbHoraTermino_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles mtbHoraTermino.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' Enter on the end time only focuses the save button; it does not save.
            btnGrabar.Focus()
        End If
    End Sub

    Private Sub txtId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId.KeyPress
        ' The key is discarded whenever SoloNumeros returns True for it.
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub mtbHoraInicio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mtbHoraInicio.KeyDown
        Select Case e.KeyValue
            Case Is = Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub mtbHoraInicio_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles mtbHoraInicio.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            mtbHoraTermino.Focus()
            mtbHoraTermino.SelectAll()
        End If
    End Sub

    Private Sub Frm_Mantenedor_Turno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Raised on each load, before the form first appears.
        RaiseEvent evtRefrescar()
    End Sub
End Class
