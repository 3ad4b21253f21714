''' <summary>
''' Windows Forms screen that turns each user action into a public event and leaves the data work to
''' its subscribers, so it keeps no record state of its own beyond the clsUtiles helper. Pressing
''' Enter moves focus in a loop: region list, then city list, then name box, then save button, and
''' from the grid back to the region list. A region change raises evtRefrescarCiudad and a city
''' change raises evtRefrescarGrilla, so filter changes flow from region to city to grid.
''' </summary>
Public Class Frm_Mantenedor_Comuna

    Public Event evtVariedad()
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtEliminar()
    Public Event evtRefrescarGrilla()
    Public Event evtRefrescarCiudad()


    ''' <summary>
    ''' Helper used for Enter handling in the name box and for the character check on txtId.
    ''' </summary>
    Dim clsUtiles As New Cls_Utiles()


    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()

    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub tbxNombre_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown
        ' KeyDown fires before KeyPress, so on Enter clsUtiles.tab sees the key first, and
        ' tbxNombreHuerto_KeyPress then handles the same keystroke.
        Select Case e.KeyValue
            Case 13 ' Intro

                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxNombreHuerto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNombre.KeyPress
        If e.KeyChar = Chr(Keys.Return) Then
            btnGrabar.Focus()
        Else
            ' Every other character is forwarded to listeners. txtId raises the same event, and
            ' the character alone does not show which box it came from.
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub


    Private Sub dgrPrincipal_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellEndEdit
        ' Fires when the cell leaves edit mode and passes the column and row. evtInicioEdicion
        ' marks the start of the same edit.
        RaiseEvent evtUPD(e.ColumnIndex, e.RowIndex)

    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dgrPrincipal_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgrPrincipal.CellBeginEdit
        RaiseEvent evtInicioEdicion(e.ColumnIndex, e.RowIndex)
    End Sub


    ''' <summary>
    ''' The grid has already removed the row when this fires. evtEliminar carries no row index here,
    ''' just as on the button path.
    ''' </summary>
    Private Sub dgrPrincipal_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgrPrincipal.UserDeletedRow
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtEditCell(0, dgrPrincipal.SelectedRows.Item(0).Index)
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub txtId_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId.KeyPress
        ' When SoloNumeros returns True, setting Handled keeps the character out of the box and it
        ' is not forwarded to listeners.
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub ddlRegion_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlRegion.KeyPress
        If e.KeyChar = Chr(Keys.Return) Then
            ddlCiudad.Focus()
        End If
    End Sub


    Private Sub ddlRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlRegion.SelectedIndexChanged
        ' If listeners reload ddlCiudad here, its selection change can in turn raise
        ' evtRefrescarGrilla.
        RaiseEvent evtRefrescarCiudad()

    End Sub

    Private Sub ddlCiudad_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlCiudad.KeyPress
        If e.KeyChar = Chr(Keys.Return) Then
            tbxNombre.Focus()
        End If

    End Sub
    Private Sub ddlCiudad_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlCiudad.SelectedIndexChanged
        RaiseEvent evtRefrescarGrilla()
    End Sub

    Private Sub tbxNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxNombre.TextChanged

    End Sub

    Private Sub dgrPrincipal_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgrPrincipal.KeyPress
        ' Enter in the grid sends focus back to the region list, which closes the keyboard loop.
        If e.KeyChar = Chr(Keys.Return) Then
            ddlRegion.Focus()
        End If
    End Sub
End Class
