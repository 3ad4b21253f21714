''' <summary>
''' Relays user actions in a privilege maintenance form as events and keeps no state or data logic
''' itself: the save buttons, the mark and unmark menu items, the menu dropdown and grid cell clicks
''' each raise one event, and whatever code subscribes does the actual work.
''' </summary>
Public Class Frm_Mantenedor_Privilegio

    Public Event evtGrabar()
    Public Event evtCancelar()
    Public Event evtEditar(ByVal col As Integer, ByVal row As Integer)
    ''' <summary>
    ''' True comes from the mark-all menu item and False from the unmark-all item.
    ''' </summary>
    Public Event evtMarcar(ByVal bolMarcar As Boolean)
    Public Event evtRefrecarGrilla()

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    ''' <summary>
    ''' This raises the same event as btnGrabar, so subscribers cannot tell which button was used.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub MarcarTodoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MarcarTodoToolStripMenuItem.Click
        RaiseEvent evtMarcar(True)
    End Sub

    Private Sub DesmarcarTodoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DesmarcarTodoToolStripMenuItem.Click
        RaiseEvent evtMarcar(False)
    End Sub

    Private Sub ddlMenu_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ddlMenu.SelectedIndexChanged
        RaiseEvent evtRefrecarGrilla()
    End Sub

    Private Sub dgrPrincipal_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellContentClick
        ' Indices are passed on unchecked, so any range check, such as for a negative row, is left
        ' to the subscriber.
        RaiseEvent evtEditar(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgrPrincipal.KeyPress
        Select Case e.KeyChar
            ' Enter is turned into a Tab keystroke so focus moves to the next cell.
            Case ChrW(Keys.Enter)
                SendKeys.Send(ChrW(Keys.Tab))
        End Select
    End Sub

    Private Sub Frm_Mantenedor_Privilegio_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
