' Turns grid and text-box actions into events and leaves the response to whatever code subscribes
' to them. Choosing a row, either by double-click or by Enter on the current cell, raises
' evtEditCell with the column and row indexes. Editing either filter box raises
' evtRefrescarGrilla. Cancel raises evtCancelar.
Imports System.Windows.Forms
Imports clsConector.Conector
Public Class Frm_AyudaViga

    Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Event evtCancelar()

    Private clsUtiles As New Cls_Utiles

    Event evtRefrescarGrilla()
    Event evtKeyPress(ByVal chr As Char)


    ''' <summary>
    ''' Column positions in dtgPrincipal.
    ''' </summary>
    Public Enum ColGrid
        NRO_GUIA = 0
        Cliente = 1
    End Enum

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        ' Both null checks stop Enter on an empty grid from dereferencing a missing cell.
        If (e.KeyValue = Keys.Enter) AndAlso dtgPrincipal.CurrentCell IsNot Nothing AndAlso dtgPrincipal.CurrentRow IsNot Nothing Then
            RaiseEvent evtEditCell(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
        End If
    End Sub


    ''' <summary>
    ''' This handler and the other tbx handlers below have no Handles clause, so they run only if
    ''' they are attached with AddHandler.
    ''' </summary>
    Private Sub tbxRut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Enter is let through with no action. A character for which SoloNumeros returns True is
        ' suppressed. Any other character is forwarded through evtKeyPress.
        If (e.KeyChar = ChrW(Keys.Enter)) Then
        ElseIf (clsUtiles.SoloNumeros(e.KeyChar)) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub

    Private Sub tbxRut_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent evtRefrescarGrilla()
    End Sub

    Private Sub tbxRazonSocial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Select Case (e.KeyChar)
            Case (ChrW(Keys.Enter))
                ' Enter moves focus to the grid, so a second Enter there selects a row through
                ' dtgPrincipal_KeyDown.
                Me.dtgPrincipal.Focus()
                Exit Select
            Case Else
        End Select
    End Sub

    Private Sub tbxRazonSocial_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent evtRefrescarGrilla()
    End Sub

End Class
