''' <summary>
''' Lookup form whose controls do no filtering or selecting themselves; they only raise events for
''' the owning code to handle. Each text change in either filter box raises evtRefrescarGrilla, and
''' Cancel raises evtCancelar. Enter or a double-click on the grid raises evtEditCell with the
''' column and row. Enter moves focus from the first box to the second, then to the grid.
''' </summary>
Public Class Frm_AyudaGuia

#Region " Declaraciones "

    Public Enum ColGrid As Integer
        NRO_GUIA = 0
        Cliente = 1
    End Enum

    Private clsUtiles As New Cls_Utiles

#End Region

#Region " Eventos "

    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtRefrescarGrilla()
    Public Event evtKeyPress(ByVal chr As Char)

#End Region

#Region " Controles "

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        If e.KeyValue = System.Windows.Forms.Keys.Enter Then
            ' With an empty grid there is no current cell, so reading ColumnIndex would throw
            ' without this check.
            If dtgPrincipal.CurrentCell IsNot Nothing AndAlso dtgPrincipal.CurrentRow IsNot Nothing Then
                RaiseEvent evtEditCell(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
            End If
        End If
    End Sub

    Private Sub tbxRut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRut.KeyPress
        ' When SoloNumeros returns True the key is swallowed. Any other key is typed normally and
        ' also forwarded through evtKeyPress.
        If e.KeyChar = ChrW(Keys.Enter) Then
            tbxRazonSocial.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxRut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxRut.TextChanged
        RaiseEvent evtRefrescarGrilla()
    End Sub


    Private Sub tbxRazonSocial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRazonSocial.KeyPress
        ' Only Enter is acted on; other keys are typed unchanged.
        Select Case e.KeyChar
            Case ChrW(Keys.Enter)
                dtgPrincipal.Focus()
            Case Else
        End Select
    End Sub

    Private Sub tbxRazonSocial_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxRazonSocial.TextChanged
        RaiseEvent evtRefrescarGrilla()
    End Sub
#End Region

End Class
