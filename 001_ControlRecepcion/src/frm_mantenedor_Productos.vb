''' <summary>
''' Product maintenance form that does no data work itself: buttons and keys raise events for a
''' subscriber to act on, and Cls_Utiles filters keystrokes. The public flag bolCambio marks unsaved
''' edits to the RUT code and description boxes. New and Save clear the flag after raising their
''' events. On close, the flag decides whether to ask to save, and the outcome decides whether the
''' form stays open.
''' </summary>
Public Class Frm_Mantenedor_Productos

#Region "Eventos "
    ''' <summary>
    ''' Only evtNuevo, evtGrabar, evtCancelar, evtKeyPress and evtBuscar are raised in this class.
    ''' </summary>
    Event evtErrorDatosEntrada(ByVal col As Integer, ByVal row As Integer)
    Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Event evtNuevo()
    Event evtGrabar()
    Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Event evtCancelar()
    Event evtKeyPress(ByVal chr As Char)
    Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Event evtBuscar()
    Event evtModificar()
    Event evtRefrescarCiudad()
    Event evtRefrescarGomuna()
    Event evtFiltro()

#End Region

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtNuevo()
        ' The flag is cleared after the event, so text the handler writes into the boxes does not
        ' count as an unsaved edit.
        bolCambio = False

    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
        bolCambio = False
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click

        RaiseEvent evtCancelar()

    End Sub

    Dim clsUtiles As New Cls_Utiles
    Private Sub tbxrut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCodComp.KeyPress

        ' When ValoresRut returns True, the key is swallowed and not forwarded through
        ' evtKeyPress.
        If clsUtiles.ValoresRut(e.KeyChar) = True Then
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent evtKeyPress(e.KeyChar)

    End Sub


    Private Sub tbxCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCodigoProd.KeyPress

        If clsUtiles.SoloNumeros(e.KeyChar) = True Then
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent evtKeyPress(e.KeyChar)

    End Sub

    Private Sub tbxCodigo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCodigoProd.LostFocus
        ' An empty component code takes the product code when focus leaves the product-code box; a
        ' code already typed is kept.
        If tbxCodComp.Text.Trim = "" Then
            tbxCodComp.Text = tbxCodigoProd.Text
        End If

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        RaiseEvent evtBuscar()
    End Sub

    Private Sub tbxCodRut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCodRut.KeyPress
        ' Enter is tested before the digit filter, so it starts a search and is neither filtered
        ' nor forwarded.
        If e.KeyChar = Chr(13) Then
            RaiseEvent evtBuscar()
            Exit Sub
        End If
        If clsUtiles.SoloNumeros(e.KeyChar) = True Then
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub

    Private Sub tbxCodRut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxCodRut.TextChanged
        bolCambio = True
    End Sub


    Private Sub tbxDescripcion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDescripcion.KeyDown
        Select Case e.KeyValue
            Case 13 'Enter
                ' Only Enter (KeyValue 13) is handed to clsUtiles.tab; other keys pass untouched.
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Set to True by any text change in tbxCodRut or tbxDescripcion, including changes made by
    ''' code.
    ''' </summary>
    Public bolCambio As Boolean = False
    Private Sub tbxDescripcion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxDescripcion.TextChanged
        bolCambio = True
    End Sub

    ''' <summary>
    ''' FormClosing can cancel the close, so answering Yes raises evtGrabar while the form is still
    ''' open, with the flag cleared first. A saved edit sets DialogResult OK, and a saved new product
    ''' empties the description, which sets the flag again; the form then closes. Otherwise the save
    ''' was refused, and the form stays open with the edits, still flagged.
    ''' </summary>
    Private Sub Frm_Mantenedor_Productos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If bolCambio = True Then
            If MsgBox(My.Resources.Mensajes.msgGuardar, MsgBoxStyle.YesNo + MsgBoxStyle.Information, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                bolCambio = False
                RaiseEvent evtGrabar()
                ' After the save, DialogResult OK or a set flag gives Cancel False and the form
                ' closes; otherwise Cancel is True.
                e.Cancel = Me.DialogResult <> Windows.Forms.DialogResult.OK AndAlso Not bolCambio
                bolCambio = e.Cancel
            End If
        End If
    End Sub

End Class
