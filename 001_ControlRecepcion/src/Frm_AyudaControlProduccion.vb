' Help form for a production-control lookup whose grid and cancel button only raise events, so the
' code that listens decides what a double-click, Enter or cancel does.
Imports Controles

Public Class Frm_AyudaControlProduccion
    ''' <summary>
    ''' Values start at 0, so NRO_PROGRAMA is 0 and FEChA is 1.
    ''' </summary>
    Public Enum ColGrid
        NRO_PROGRAMA
        FEChA
    End Enum
    Private clsUtiles As New Cls_Utiles

    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtRefrescarGrilla()


    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub
    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        ' A double-click on a column header passes row -1, so listeners must check the row.
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        ' Key code 13 is Enter; checking CurrentCell avoids a null reference when the grid has no
        ' rows.
        If e.KeyValue = 13 AndAlso dtgPrincipal.CurrentCell IsNot Nothing Then
            RaiseEvent evtEditCell(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
        End If
    End Sub

 
End Class
