''' <summary>
''' A lookup form that passes its UI events on to an owner instead of acting on them. Enter moves
''' focus from the text box to the date picker, then to the grid. Enter or a double-click in the
''' grid raises evtEditCell with the column and row. Changing the text or the date raises
''' evtRefrescarGrilla so that the owner can reload the grid.
''' </summary>
Public Class Frm_AyudaPrograma

    Private clsUtiles As New Cls_Utiles
    ''' <summary>se produce al hacer click en el botón salir</summary>
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtRefrescarGrilla()
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        If e.KeyValue = 13 Then
            ' With no current cell, for example in an empty grid, nothing is raised.
            If dtgPrincipal.CurrentCell IsNot Nothing AndAlso dtgPrincipal.CurrentRow IsNot Nothing Then
                RaiseEvent evtEditCell(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
            End If
        End If
    End Sub
    Private Sub tbxRut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRut.KeyPress
        If e.KeyChar = Chr(13) Then
            dtpFecha.Focus()
        Else
            ' When SoloNumeros returns True the keystroke is discarded. Otherwise it is typed and
            ' also forwarded through evtKeyPress.
            If clsUtiles.SoloNumeros(e.KeyChar) Then
                e.Handled = True
            Else

                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        End If
    End Sub
    Private Sub tbxRut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxRut.TextChanged
        ' This fires on every character change, including characters added or removed by code.
        RaiseEvent evtRefrescarGrilla()
    End Sub
    Private Sub dtpFecha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpFecha.KeyPress
        If e.KeyChar = Chr(13) Then
            dtgPrincipal.Focus()
        End If
    End Sub
    Private Sub dtpFecha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFecha.ValueChanged
        RaiseEvent evtRefrescarGrilla()
    End Sub
    ''' <summary>
    ''' NRO_PROGRAMA has ordinal 0 and FEChA has ordinal 1.
    ''' </summary>
    Public Enum ColGrid
        NRO_PROGRAMA
        FEChA
     End Enum
End Class
