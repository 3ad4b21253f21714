' Presents a search form whose grid filling and selection handling are done by whoever subscribes
' to its events. Edits to either text box raise evtRefrescarGrilla, so the listener re-filters the
' grid. A double-click or Enter on the grid raises evtEditCell, and the Cancel button raises
' evtCancelar. Pressing Enter moves focus from the Rut box to the Razón Social box, then to the
' grid.
Imports clsConector
Imports Controles

Public Class Frm_AyudaVendedor


    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtRefrescarGrilla()

    Private clsUtiles As New Cls_Utiles


    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown

        Select Case e.KeyValue
            Case Keys.Enter
                ' With no current cell, such as in an empty grid, Enter raises nothing.
                If dtgPrincipal.CurrentCell IsNot Nothing Then
                    RaiseEvent evtEditCell(dtgPrincipal.CurrentCell.ColumnIndex, _
                                           dtgPrincipal.CurrentRow.Index)
                End If
        End Select

    End Sub

    Private Sub tbxRut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRut.KeyPress
        If e.KeyChar = Chr(13) Then
            tbxRazonSocial.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxRut_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxRut.TextChanged

        ' This fires on every keystroke, so the listener refreshes the grid once per change.
        RaiseEvent evtRefrescarGrilla()

    End Sub


    Private Sub tbxRazonSocial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRazonSocial.KeyPress
        If e.KeyChar = Chr(13) Then
            dtgPrincipal.Focus()
        End If
    End Sub

    Private Sub tbxRazonSocial_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxRazonSocial.TextChanged
        RaiseEvent evtRefrescarGrilla()
    End Sub

    Public Enum ColGrid
        NRO_PROGRAMA
        FEChA
    End Enum

End Class
