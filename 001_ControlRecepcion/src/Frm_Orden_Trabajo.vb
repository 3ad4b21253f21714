' Work-order form that holds no business logic: buttons, key presses and grid edits are turned
' into public events, and an outside listener does the actual searching, saving, printing and
' totalling. Most single-line fields pass Enter to clsUtiles.tab. Several fields filter keys
' through clsUtiles before anything else sees them. In the item grid, Enter moves the selection by
' rules that depend on the current column and row. ProcessCmdKey and CellValueChanged share the
' Saltar flag, so a price commit moves on only when Enter triggered it. Keys that pass the filters
' reach listeners through evtKeyPress.
Imports Controles
Public Class Frm_Orden_Trabajo
    ''' <summary>
    ''' Set by ProcessCmdKey only when keyData is exactly Enter, with no modifier. It is cleared by
    ''' every other command key and again when CellValueChanged acts on it, so a stale True cannot
    ''' move the grid on a later mouse edit.
    ''' </summary>
    Private Saltar As Boolean
    ''' <summary>
    ''' One helper instance shared by every handler for key filtering, the Enter handling of plain
    ''' fields and the decimal checks on the tbxValorAd fields.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles


    ''' <summary>
    ''' Column indexes of dtgPrincipal. The handlers use the bare numbers 1 to 4, which match these
    ''' members, so changing a value here does not change grid behaviour.
    ''' </summary>
    Public Enum ColGrid

        Id = 0
        Cantidad = 1
        CodComp = 2
        Descripcion = 3
        Precio = 4

    End Enum

#Region "Eventos"
    ''' <summary>
    ''' A separate controller subscribes to these. The form raises them synchronously and never
    ''' reads a result back, so a handler's work is done before the raising line returns.
    ''' </summary>
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtBuscar()
    Public Event evtModificar()
    Public Event evtFiltro()
    Public Event evtCodProducto(ByVal col As Integer, ByVal row As Integer)
    Public Event evtImprimir()
    Public Event evtValidarRut()
    Public Event evtValidarTab()
    Public Event evtValidarTabVal(ByVal llamado As Integer)
    Public Event evtTotalCantidad()
    Public Event evtLimpiar()
    Public Event evtAyudaBusquedaGuia()
    Public Event evtAyudaOT()
#End Region


#Region "Evento iniciados por interaccion del usuario"
    ''' <summary>
    ''' The New button raises evtLimpiar, not evtNuevo, so listeners for a new order must hook
    ''' evtLimpiar.
    ''' </summary>
    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtLimpiar()
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    ''' <summary>
    ''' Cancel closes the form itself, and no event reaches listeners before the close.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub dtgPrincipal_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellValueChanged
        Dim Col As Integer
        Dim Row As Integer
        ' Only column 4 (Precio) reacts to a committed value. Edits in other columns raise
        ' nothing.
        Select Case e.ColumnIndex

            Case 4

                RaiseEvent evtTotalCantidad()

                ' Moves on only when the edit was committed with Enter. From row r it goes to
                ' column 1 (Cantidad) of row r + 1. On the last row focus goes to the next control,
                ' as a Tab on the grid's last cell does (a Tab sent with SendKeys was lost under Mono
                ' without a window manager, as under Xvfb: Mono sends keys only to the active window,
                ' which X tells it through a window manager). Saltar is cleared before the move, as
                ' in Frm_Ingreso_Guia: under Mono the move commits the edit again and raises this
                ' event for the same cell. Both wait for the grid's own Enter move, as in
                ' Frm_Ingreso_Descolgado.
                If Saltar Then
                    Saltar = False
                    Col = 1
                    ' Row is read here, before the deferred move runs. With RowCount 3, a commit
                    ' on row 0 moves to cell (1, 1), while a commit on row 2 hands focus to the
                    ' next control.
                    Row = dtgPrincipal.CurrentCell.RowIndex

                    If Row < dtgPrincipal.RowCount - 1 Then
                        BeginInvoke(New MethodInvoker(Sub() dtgPrincipal.CurrentCell = dtgPrincipal.Item(Col, Row + 1)))
                    Else

                        BeginInvoke(New MethodInvoker(Sub() SelectNextControl(dtgPrincipal, True, True, True, True)))

                    End If

                End If



        End Select

    End Sub
#End Region

#Region "Eventos generados por programación"
    ''' <summary>
    ''' The grid reuses its editing control across cells, so the digit filter is attached each time
    ''' editing starts. The direct cast assumes the editor is a TextBox.
    ''' </summary>
    Private Sub dtgPrincipal_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dtgPrincipal.EditingControlShowing
        Dim tb As TextBox = e.Control

        ' Removing before adding keeps exactly one subscription on the reused control. Without the
        ' removal, each edit would stack another copy of the handler.
        RemoveHandler tb.KeyPress, AddressOf validar_KeypressNumero
        AddHandler tb.KeyPress, AddressOf validar_KeypressNumero

    End Sub

    ''' <summary>
    ''' Filters keys typed into a grid cell while it is being edited. Digits and Backspace pass only
    ''' in column 4. Every other key is blanked, and so is any key typed in columns 0 to 3, so those
    ''' cells cannot be typed into.
    ''' </summary>
    Private Sub validar_KeypressNumero(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        Dim ColAct = dtgPrincipal.CurrentCell.ColumnIndex
        Dim Key As Char = e.KeyChar


        ' Example: typing "7" in Precio passes both tests and is kept. Typing "7" in Descripcion
        ' fails the column test and is blanked. Typing "a" anywhere is blanked by the first test.
        If Not Char.IsDigit(Key) And Key <> Chr(8) Then

            e.KeyChar = ""

        ElseIf dtgPrincipal.CurrentCell.ColumnIndex <> 4 Then
            e.KeyChar = ""
        End If

    End Sub

    Private Sub tbxFechaCompromiso_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFechaCompromiso.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub


    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    ''' <summary>
    ''' F4 asks for help finding a guia. Enter starts a search only when the field is editable and
    ''' not empty. A read-only field passes Enter to clsUtiles.tab instead. An editable but empty
    ''' field ignores Enter.
    ''' </summary>
    Private Sub tbxNGuia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNGuia.KeyDown

        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaGuia()
            Case Keys.Enter
                If Not tbxNGuia.ReadOnly Then
                    If tbxNGuia.Text <> "" Then
                        RaiseEvent evtBuscar()
                    End If
                Else

                    clsUtiles.tab(e)
                End If

        End Select

    End Sub

    ''' <summary>
    ''' A True result from clsUtiles.SoloNumeros swallows the key. Any other key goes to listeners
    ''' through evtKeyPress. The same pattern is used by tbxFacRut with ValoresRut and by
    ''' tbxFleteValor.
    ''' </summary>
    Private Sub tbxNGuia_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNGuia.KeyPress

        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub

    ''' <summary>
    ''' Focus is pulled back while the field is blank or holds only spaces, so the guia number must
    ''' be filled in before the user can leave it.
    ''' </summary>
    Private Sub tbxNGuia_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxNGuia.LostFocus
        If tbxNGuia.Text.Trim = "" Then
            tbxNGuia.Focus()
        End If
    End Sub

    ''' <summary>
    ''' evtValidarRut is raised before clsUtiles.tab runs, so listeners check the RUT while focus is
    ''' still on this field.
    ''' </summary>
    Private Sub tbxFacRut_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFacRut.KeyDown

        Select Case e.KeyValue
            Case Keys.Enter

                RaiseEvent evtValidarRut()

                clsUtiles.tab(e)

        End Select


    End Sub

    Private Sub tbxFacRut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxFacRut.KeyPress
        If clsUtiles.ValoresRut(e.KeyChar) Then
            e.Handled = True

        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    ''' <summary>
    ''' Any click on the tab control raises evtValidarTabVal with 0. The argument is passed on as it
    ''' stands.
    ''' </summary>
    Private Sub tclPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tclPrincipal.Click
        RaiseEvent evtValidarTabVal(0)
    End Sub

    Private Sub ddlEstadoServicio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlEstadoServicio.KeyDown

        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select

    End Sub

    ''' <summary>
    ''' Every change of selection, whether made by keyboard or by code, raises evtValidarTab.
    ''' </summary>
    Private Sub ddlEstadoServicio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlEstadoServicio.SelectedIndexChanged
        RaiseEvent evtValidarTab()
    End Sub

    Private Sub tbxFacturar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFacturar.KeyDown

        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select

    End Sub

    Private Sub tbxCodRut_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCodRut.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select

    End Sub

    Private Sub tbxDireccion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDireccion.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select

    End Sub

    Private Sub tbxContacto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxContacto.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    Private Sub tbxTelefono_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxTelefono.KeyDown

        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    Private Sub ddlVendedor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlVendedor.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxContado_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxContado.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    Private Sub tbxDocumentado_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDocumentado.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    Private Sub tbxCtaCte_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCtaCte.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    Private Sub ddlDespachar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlDespachar.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select

    End Sub

    Private Sub tbxFleteValor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFleteValor.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    Private Sub tbxFleteValor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxFleteValor.KeyPress

        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub

    Private Sub tbxFleteDireccion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFleteDireccion.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    Private Sub tbxValorAd1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxValorAd1.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    ''' <summary>
    ''' A second decimal point is blanked, and every other key goes through
    ''' clsUtiles.SoloNumerosDecimales. Example: with text "12.5", typing "." reaches the Else
    ''' branch and is blanked, while typing "7" is checked normally. With text "12", "." is also
    ''' checked normally.
    ''' </summary>
    Private Sub tbxValorAd1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxValorAd1.KeyPress
        Dim dec As Char = "."

        If tbxValorAd1.Text.IndexOf(dec) = -1 Or Not e.KeyChar = "." Then

            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                e.Handled = True
            Else
                RaiseEvent evtKeyPress(e.KeyChar)
            End If


        Else
            e.KeyChar = ""
        End If

    End Sub

    Private Sub tbxValorAd2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxValorAd2.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    ''' <summary>
    ''' Same second-point rule as tbxValorAd1.
    ''' </summary>
    Private Sub tbxValorAd2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxValorAd2.KeyPress
        Dim dec As Char = "."

        If tbxValorAd2.Text.IndexOf(dec) = -1 Or Not e.KeyChar = "." Then

            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                e.Handled = True
            Else
                RaiseEvent evtKeyPress(e.KeyChar)
            End If


        Else
            e.KeyChar = ""
        End If


    End Sub

    ''' <summary>
    ''' Enter here does not tab onward. It switches tclPrincipal to page index 1, which makes this
    ''' field the end of its page's Enter chain.
    ''' </summary>
    Private Sub tbxValorAd3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxValorAd3.KeyDown

        Select Case e.KeyValue

            Case Keys.Enter

                tclPrincipal.SelectedIndex = 1

        End Select

    End Sub

    ''' <summary>
    ''' Same second-point rule as tbxValorAd1.
    ''' </summary>
    Private Sub tbxValorAd3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxValorAd3.KeyPress
        Dim dec As Char = "."

        If tbxValorAd3.Text.IndexOf(dec) = -1 Or Not e.KeyChar = "." Then

            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                e.Handled = True
            Else
                RaiseEvent evtKeyPress(e.KeyChar)
            End If


        Else
            e.KeyChar = ""
        End If

    End Sub

    Private Sub tbxRecFechaEmision_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRecFechaEmision.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Raises the same event as F4 in tbxNGuia, so both open the same guia search.
    ''' </summary>
    Private Sub btnRangoClienteDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoClienteDesde.Click
        RaiseEvent evtAyudaBusquedaGuia()
    End Sub

    ''' <summary>
    ''' Handles Enter while the grid itself has the key, that is, while no cell is in edit mode.
    ''' Enter in column 0 is not handled here and reaches dtgPrincipal_KeyPress.
    ''' </summary>
    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Dim Col As Integer
        Dim Row As Integer

        Select Case e.KeyValue

            Case Keys.Enter
                Select Case dtgPrincipal.CurrentCell.ColumnIndex

                    ' For columns 1 to 3, the Enter key press is suppressed and a Tab is queued
                    ' instead, so the selection moves right rather than down.
                    Case 1, 2, 3
                        e.SuppressKeyPress = True
                        SendKeys.Send("{TAB}")

                    Case 4
                        Col = 2
                        Row = dtgPrincipal.CurrentCell.RowIndex

                        ' An empty or "0" price keeps the selection on the same Precio cell.
                        ' Because SuppressKeyPress is not set on this path, the Enter also reaches
                        ' dtgPrincipal_KeyPress.
                        If Convert.ToString(dtgPrincipal.Item(4, dtgPrincipal.CurrentCell.RowIndex).Value) = "" Or Convert.ToString(dtgPrincipal.Item(4, dtgPrincipal.CurrentCell.RowIndex).Value) = "0" Then
                            Row = dtgPrincipal.CurrentCell.RowIndex
                            Col = 4
                            dtgPrincipal.CurrentCell = dtgPrincipal.Item(Col, Row)
                        Else
                            ' Example: with RowCount 5 and a price of 150 on row 2, the deferred
                            ' move selects cell (3, 3), the Descripcion cell of the next row. On
                            ' row 4, a Tab is queued instead.
                            If Row < dtgPrincipal.RowCount - 1 Then
                                Col = 3
                                e.SuppressKeyPress = True
                                BeginInvoke(New MethodInvoker(Sub() dtgPrincipal.CurrentCell = dtgPrincipal.Item(Col, Row + 1)))
                            Else
                                e.SuppressKeyPress = True
                                SendKeys.Send("{TAB}")
                            End If
                        End If

                End Select


        End Select

    End Sub

    ''' <summary>
    ''' Runs on every text change, including changes made from code, and passes 2 as the number of
    ''' decimals to clsUtiles.Validar_Decimales.
    ''' </summary>
    Private Sub tbxValorAd1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxValorAd1.TextChanged
        clsUtiles.Validar_Decimales(tbxValorAd1, 2)
    End Sub

    Private Sub tbxValorAd2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxValorAd2.TextChanged
        clsUtiles.Validar_Decimales(tbxValorAd2, 2)
    End Sub

    Private Sub tbxValorAd3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxValorAd3.TextChanged
        clsUtiles.Validar_Decimales(tbxValorAd3, 2)
    End Sub

    Private Sub tbxRazonSocial_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRazonSocial.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub


    ''' <summary>
    ''' Resets Saltar on each command key before looking at it. For Enter and Escape, the base call
    ''' is skipped and the function falls through to its default False. The key is therefore not
    ''' marked handled and still reaches the focused control, where the grid and field handlers act
    ''' on it.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Saltar = False

        Select Case keyData

            ' Enter only marks the key. CellValueChanged reads the mark when the grid commits the
            ' edit that this Enter causes.
            Case Keys.Enter
                Saltar = True

            ' Escape skips the base processing, so any form-level handling the base would give
            ' Escape does not take place.
            Case Keys.Escape

            Case Else

                Return MyBase.ProcessCmdKey(msg, keyData)

        End Select

    End Function

    ''' <summary>
    ''' Only Enter presses that KeyDown did not suppress arrive here. These come from column 0, or
    ''' from column 4 with an empty or "0" price. An Up and then a Tab are queued, so a downward
    ''' move made by Enter is offset and the selection ends one cell to the right.
    ''' </summary>
    Private Sub dtgPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtgPrincipal.KeyPress

        Dim Key As Char = e.KeyChar

        Select Case Key.ToString


            Case ChrW(Keys.Enter)

                SendKeys.Send("{UP}")
                SendKeys.Send("{TAB}")

        End Select

    End Sub

#End Region

    ''' <summary>
    ''' Enter in the reference-document field passes to clsUtiles.tab, like the other plain fields.
    ''' </summary>
    Private Sub tbDocRef_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbDocRef.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Raises evtAyudaOT, leaving the work-order lookup to the listener.
    ''' </summary>
    Private Sub btnAyudaOT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAyudaOT.Click
        RaiseEvent evtAyudaOT()
    End Sub


End Class
