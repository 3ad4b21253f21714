' The form does no lookup itself: it turns grid double-clicks, Enter on the grid, cancel clicks
' and every edit to either filter box into events, so its owner must handle evtRefrescarGrilla to
' refill the grid and evtEditCell to act on the chosen cell.
Imports CLS_Utiles

Public Class Frm_AyudaCliente


    Dim objUtiles As New Cls_Utiles

    ''' <summary>
    ''' Members take the default values 0 and 1, so they can be compared with the column index that
    ''' evtEditCell passes.
    ''' </summary>
    Public Enum ColGrid
        NRO_PROGRAMA
        FEChA
    End Enum

    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtRefrescarGrilla()
    

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        ' Key code 13 is Enter; the CurrentCell check keeps an empty grid from reading a missing
        ' row.
        If (e.KeyValue = 13) AndAlso dtgPrincipal.CurrentCell IsNot Nothing Then
            RaiseEvent evtEditCell(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
        End If
    End Sub


    ''' <summary>
    ''' Enter moves focus from the first filter box to the second, which sends it on to the grid.
    ''' </summary>
    Private Sub tbxRut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRut.KeyPress
        Select Case e.KeyChar
            Case Chr(13)
                tbxRazonSocial.Focus()
        End Select

    End Sub

    ''' <summary>
    ''' Raised on every character typed, so the owner refills the grid once per keystroke.
    ''' </summary>
    Private Sub tbxRut_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxRut.TextChanged
        RaiseEvent evtRefrescarGrilla()
    End Sub

    Private Sub tbxRazonSocial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRazonSocial.KeyPress
        Select Case e.KeyChar
            Case Chr(13)
                dtgPrincipal.Focus()
        End Select
    End Sub

    Private Sub tbxRazonSocial_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxRazonSocial.TextChanged
        RaiseEvent evtRefrescarGrilla()
    End Sub
End Class
