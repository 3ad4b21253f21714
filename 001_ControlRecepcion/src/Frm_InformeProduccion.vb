''' <summary>
''' Works as a report filter form that runs no queries itself: its buttons and keys only raise
''' events, and an outside subscriber must do the searching, clearing, printing, cancelling and
''' lookup help. Each range checkbox enables or disables its own group box of criteria: reception
''' date, program number, reception number, shift, client document reference, client and product.
''' Pressing Enter moves focus through the filters, either through clsUtiles.tab or through explicit
''' Focus calls that skip an unchecked range. F4 in a range textbox, or its lookup button, raises a
''' help event whose integer says which bound of which range to fill. The numeric textboxes pass
''' each character through SoloNumeros before forwarding it as evtKeyPress.
''' </summary>
Public Class Frm_InformeProduccion

    ''' <summary>
    ''' These events are the form's only output, so a button or key has no effect until a subscriber
    ''' handles the matching event.
    ''' </summary>
    Event evtCancelar()
    Event evtKeyPress(ByVal chr As Char)
    Event evtBuscar()
    Event evtFiltro()
    Event evtLimpiar()
    Event evtImprimir()
    Event evtAyudaBusquedaCliente(ByVal intBusqueda As Integer)
    ''' <summary>
    ''' The integer tells the subscriber which textbox the lookup fills: 1 and 2 are the start and
    ''' end of the reception number range, and 3 and 4 are the start and end of the client document
    ''' reference range.
    ''' </summary>
    Event evtAyudaBusquedaGuia(ByVal intBusqueda As Integer)
    ''' <summary>
    ''' Here 1 means the starting program number box (tbxPrgInicio) and 2 the ending one
    ''' (tbxPrgFinal).
    ''' </summary>
    Event evtAyudaPrograma(ByVal Llamado As Integer)

    ''' <summary>
    ''' One helper instance is shared by every handler for both the tab navigation call and the
    ''' SoloNumeros character check.
    ''' </summary>
    Private clsUtiles As Cls_Utiles = New Cls_Utiles
    ''' <summary>
    ''' The members take the default values Id = 0, CodComp = 1, Descripcion = 2 and Cantidad = 3,
    ''' so reordering them shifts every index taken from this enum.
    ''' </summary>
    Enum ColGrid
        Id
        CodComp
        Descripcion
        Cantidad
    End Enum
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub
    Private Sub btnBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusqueda.Click
        ' The search button raises evtFiltro rather than evtBuscar, so search logic belongs in the
        ' evtFiltro subscriber.
        RaiseEvent evtFiltro()
    End Sub
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtLimpiar()
    End Sub
    Private Sub tbxInicio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxPrgInicio.KeyDown

        ' Matching on KeyData includes modifier keys, so only a bare F4 or a bare Enter matches,
        ' and Shift+F4 or Ctrl+Enter falls through with no action.
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaPrograma(1)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select

    End Sub
    Private Sub tbxInicio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxPrgInicio.KeyPress
        ' A True result from SoloNumeros rejects the character: Handled keeps it out of the
        ' textbox, and the early exit means evtKeyPress is never raised for it.
        If (clsUtiles.SoloNumeros(e.KeyChar)) Then
            e.Handled = True
            Exit Sub
        End If
        ' Only characters that passed the SoloNumeros check reach the subscriber.
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub
    Private Sub tbxFinal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxPrgFinal.KeyDown

        Select Case e.KeyData

            Case Keys.F4
                RaiseEvent evtAyudaPrograma(2)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select

    End Sub
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub
    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown

        If e.KeyValue = Keys.Enter Then
        End If

    End Sub
    ''' <summary>
    ''' Despite the handler's name, it is wired to chkRangoFecRecepcion and toggles the reception
    ''' date group.
    ''' </summary>
    Private Sub chkRangoCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoFecRecepcion.CheckedChanged
        grpFecRecepcion.Enabled = chkRangoFecRecepcion.Checked
    End Sub
    Private Sub btnRangoGuiaDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoPrgDesde.Click
        ' The button and F4 in tbxPrgInicio both raise code 1, so one subscriber branch serves
        ' both ways of asking for help.
        RaiseEvent evtAyudaPrograma(1)
    End Sub
    Private Sub btnRangoGuiaHasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoPrgHasta.Click
        RaiseEvent evtAyudaPrograma(2)
    End Sub
    Private Sub chkRangoFecRecepcion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkRangoFecRecepcion.KeyPress
        ' Enter on the date checkbox goes to the first date picker only when the range is on;
        ' otherwise it skips straight to the program number checkbox, so a disabled group is never
        ' entered.
        Select Case e.KeyChar
            Case ChrW(Keys.Enter)
                If Me.chkRangoFecRecepcion.Checked Then
                    dtpDesdeFecRecepcion.Focus()
                Else
                    chkRangoNroPrg.Focus()
                End If
        End Select
    End Sub
    Private Sub chkRangoNroPrg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoNroPrg.KeyDown
        ' KeyValue 13 is the Enter key code without modifiers, so Shift+Enter also matches here,
        ' unlike the KeyData handlers above.
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub chkRangoNroPrg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkRangoNroPrg.KeyPress
        ' KeyDown has already passed Enter to clsUtiles.tab; if the Enter character then reaches
        ' KeyPress, focus is set by checkbox state, and an unchecked range skips to
        ' chkRangoNroRecep.
        Select Case e.KeyChar
            Case ChrW(Keys.Enter)
                If chkRangoNroPrg.Checked Then
                    tbxPrgInicio.Focus()
                Else
                    chkRangoNroRecep.Focus()
                End If
        End Select
    End Sub
    Private Sub chkRangoNroPrg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoNroPrg.CheckedChanged
        grpRangosNrpPrg.Enabled = chkRangoNroPrg.Checked
    End Sub
    Private Sub chkRangoNroRecep_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoNroRecep.CheckedChanged
        grpRangoNroRecep.Enabled = chkRangoNroRecep.Checked
    End Sub
    Private Sub chkRangoTurno_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoTurno.CheckedChanged
        grpRangoTurno.Enabled = chkRangoTurno.Checked
    End Sub
    Private Sub chkDocRefCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDocRefCliente.CheckedChanged
        grpDocRefCliente.Enabled = chkDocRefCliente.Checked
    End Sub
    Private Sub chkPorCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPorCliente.CheckedChanged
        grpProcliente.Enabled = chkPorCliente.Checked
    End Sub
    Private Sub chkPorProducto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPorProducto.CheckedChanged
        grpPorProducto.Enabled = chkPorProducto.Checked
    End Sub
    Private Sub chkRangoTurno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoTurno.KeyDown
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub chkRangoTurno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkRangoTurno.KeyPress
        ' Unlike the date and program checkboxes, Enter here moves to ddlTurno whatever the
        ' Checked state is.
        Select Case e.KeyChar
            Case ChrW(Keys.Enter)
                ddlTurno.Focus()
        End Select
    End Sub
    Private Sub ddlTurno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlTurno.KeyDown
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub ddlTurno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlTurno.KeyPress
        ' Enter in the shift combo moves on to the client document reference checkbox.
        Select Case e.KeyChar
            Case ChrW(Keys.Enter)
                chkDocRefCliente.Focus()
        End Select
    End Sub
    Private Sub btnrRangoNroRecep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrRangoNroRecep.Click
        ' The button raises the same code as F4 in tbxRecepInicio (1), and the "hasta" button
        ' below matches tbxRecepFinal (2).
        RaiseEvent evtAyudaBusquedaGuia(1)
    End Sub
    Private Sub btnrangoNroRecphasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrangoNroRecphasta.Click
        RaiseEvent evtAyudaBusquedaGuia(2)
    End Sub
    Private Sub tbxRecepInicio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRecepInicio.KeyDown
        ' Same KeyData rule as the program boxes: bare F4 asks for reception number lookup 1, and
        ' bare Enter navigates.
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaGuia(1)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub tbxRecepFinal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRecepFinal.KeyDown
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaGuia(2)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub btnRangoDocRefDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoDocRefDesde.Click
        ' Codes 3 and 4 reuse evtAyudaBusquedaGuia for the document reference range rather than
        ' raising a separate event.
        RaiseEvent evtAyudaBusquedaGuia(3)
    End Sub
    Private Sub btnRangpDocRefFinal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangpDocRefFinal.Click
        RaiseEvent evtAyudaBusquedaGuia(4)
    End Sub
    Private Sub tbxDesdeDocRefCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDesdeDocRefCliente.KeyDown
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaGuia(3)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub tbxHastaDocRefCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxHastaDocRefCliente.KeyDown
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaGuia(4)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub dtpDesdeFecRecepcion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDesdeFecRecepcion.KeyDown
        ' Both date pickers only navigate on Enter; the dates themselves are read by the
        ' subscriber, not here.
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub dtpHastaFecRecepcion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpHastaFecRecepcion.KeyDown
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub chkRangoNroRecep_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoNroRecep.KeyDown
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub chkDocRefCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkDocRefCliente.KeyDown
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub chkPorCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkPorCliente.KeyDown
        ' The client checkbox and its textbox only navigate on Enter; no lookup or character check
        ' is attached to them.
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub tbxPorCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxPorCliente.KeyDown
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub chkPorProducto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkPorProducto.KeyDown
        ' This is the only checkbox that branches in KeyDown: when checked, Enter tabs into the
        ' product range; when unchecked, it jumps straight to the search button.
        Select Case e.KeyValue
            Case 13
                If chkPorProducto.Checked Then
                    clsUtiles.tab(e)
                Else
                    btnBusqueda.Focus()
                End If
        End Select
    End Sub
    Private Sub tbxDesdeProducto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDesdeProducto.KeyDown
        ' The product range boxes get Enter navigation but no SoloNumeros check, so any character
        ' reaches them.
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub tbxhastaProducto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxhastaProducto.KeyDown
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub tbxPrgFinal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxPrgFinal.KeyPress
        ' Applies the same SoloNumeros check as tbxPrgInicio, so both ends of the program range
        ' accept the same characters.
        If (clsUtiles.SoloNumeros(e.KeyChar)) Then
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub
    Private Sub tbxRecepInicio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRecepInicio.KeyPress
        ' The reception number range boxes apply the same check and forwarding as the program
        ' boxes.
        If (clsUtiles.SoloNumeros(e.KeyChar)) Then
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub
    Private Sub tbxRecepFinal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRecepFinal.KeyPress
        If (clsUtiles.SoloNumeros(e.KeyChar)) Then
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub
    Private Sub tbxDesdeDocRefCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxDesdeDocRefCliente.KeyPress
        ' The document reference boxes also run through SoloNumeros, even though their lookups use
        ' codes 3 and 4 of the reception event.
        If (clsUtiles.SoloNumeros(e.KeyChar)) Then
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub
    Private Sub tbxHastaDocRefCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxHastaDocRefCliente.KeyPress
        If (clsUtiles.SoloNumeros(e.KeyChar)) Then
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub
    Private Sub tbxhastaProducto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxhastaProducto.TextChanged
    End Sub
End Class
