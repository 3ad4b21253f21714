''' <summary>
''' Serves as a search form that does no data work itself: each user action is passed out through
''' events for a listening owner to handle. A double-click on a cell, or Enter on the grid while a
''' cell is current, raises evtEditCell with the column and row indexes, which ColGrid names as 0
''' and 1. Any text change in tbxRut or tbxRazonSocial raises evtRefrescarGrilla, leaving any grid
''' refresh to the owner. Enter moves focus from tbxRut to tbxRazonSocial, then to the grid; other
''' tbxRut keys are swallowed when SoloNumeros returns True and otherwise forwarded via evtKeyPress.
''' </summary>
Public Class Frm_AyudaOrdenTrabajo
    Public Enum ColGrid
        NRO_GUIA
        Cliente
    End Enum

    Private clsUtiles As New Cls_Utiles
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtRefrescarGrilla()
    Public Event evtKeyPress(ByVal chr As Char)

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        If e.KeyValue = Keys.Enter Then
            If dtgPrincipal.CurrentCell IsNot Nothing Then
                RaiseEvent evtEditCell(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
            End If
        End If
    End Sub

    Private Sub tbxRut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRut.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            tbxRazonSocial.Focus()
        Else
            If clsUtiles.SoloNumeros(e.KeyChar) Then
                e.Handled = True
            Else
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub tbxRut_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxRut.TextChanged
        RaiseEvent evtRefrescarGrilla()
    End Sub

    Private Sub tbxRazonSocial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRazonSocial.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                dtgPrincipal.Focus()
        End Select
    End Sub

    Private Sub tbxRazonSocial_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxRazonSocial.TextChanged
        RaiseEvent evtRefrescarGrilla()
    End Sub

End Class
