''' <summary>
''' Frm_Mantenedor_Clientes edits one record shown in its text boxes and drop-down lists, and hands
''' all data work (validation, list loading, saving, clearing, closing) to subscribers of the events
''' declared at its top. Pressing Enter in a field moves focus along a fixed chain, from
''' tbxNomFantansia through the address boxes, the ddlRegion, ddlCiudad and ddlComuna lists, the
''' collector and seller lists, phones and contacts, to ddlCondVenta; tbxPExpress, and tbxGiro when
''' grpPrecios is hidden, raise the save event instead. The region and city lists cascade, because a
''' new selection raises the refresh event for the list below. Insert on a list, or its context menu
''' item, builds the matching maintainer object with this form and then raises that list's event.
''' Every tracked field change sets bolCambio, which FormClosing reads to offer a save before the
''' window goes.
''' </summary>
Public Class Frm_Mantenedor_Clientes

    ''' <summary>
    ''' Handlers in this form report user actions through these events and do not touch data
    ''' themselves. RaiseEvent with no subscribed handler does nothing, so loading, validation and
    ''' saving all depend on the object that subscribes.
    ''' </summary>
    Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Event evtNuevo()
    Event evtGrabar()
    Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Event evtCancelar()
    ''' <summary>
    ''' Carries each keystroke that a field's character filter lets through. Only the character is
    ''' passed, not the event args, so a subscriber can react to typing but cannot cancel it.
    ''' Swallowed characters (e.Handled set) are never forwarded.
    ''' </summary>
    Event evtKeyPress(ByVal chr As Char)
    Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Event evtCargarVariedad()
    Event evtImprimirCodigoBarra()
    Event evtCodCosecha()
    Event evtCargarUsuario()
    Event evtModificar()
    Event evtRefrescarCiudad()
    Event evtRefrescarGomuna()
    Event evtValidarRut()
    Event evtlimpiar()
    Event evtCerrar()
    ''' <summary>
    ''' Receives tbxCodigo.Text untrimmed. Only the blank check in tbxCodigo_KeyDown uses Trim, so a
    ''' code with surrounding spaces arrives with those spaces.
    ''' </summary>
    Event evtValidarCodigo(ByVal codigo As String)
    Event evtCobrador()
    Event evtVendedor()
    Event evtRegion()
    Event evtCondVenta()

    'Variables.
    Dim clsUtiles As New Cls_Utiles
    
    ''' <summary>
    ''' Unsaved-change flag read on close. Any field's TextChanged or SelectedIndexChanged sets it,
    ''' including text set from code, such as a record load or the Rut copy in tbxCodigo_LostFocus.
    ''' btnLimpiar and btnGuardar clear it.
    ''' </summary>
    Dim bolCambio As Boolean = False
    ''' <summary>
    ''' Enter is tested through e.KeyValue, the key code without modifier bits, so Shift+Enter or
    ''' Ctrl+Enter also trigger the check. A Rut that ValidarRut rejects shows the error message and
    ''' keeps focus on the box. A valid one is passed on to clsUtiles.tab with the key event.
    ''' </summary>
    Private Sub tbxRut_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRut.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            If Not clsUtiles.ValidarRut(tbxRut.Text) Then
                MsgBox(My.Resources.msgCliente.errorRut, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                tbxRut.Focus()
            Else
                clsUtiles.tab(e)
            End If
        End If


    End Sub

    ''' <summary>
    ''' When ValoresRut returns True, setting e.Handled discards the character, so it never reaches
    ''' the text. Any other character is forwarded through evtKeyPress and then typed as usual.
    ''' </summary>
    Private Sub tbxrut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRut.KeyPress
        If clsUtiles.ValoresRut(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(CChar(e.KeyChar))
        End If

    End Sub

    ''' <summary>
    ''' Matches e.KeyData, which includes modifiers, so only a bare Insert is caught; Shift+Insert
    ''' or Ctrl+Insert fall through. The event is raised only after the maintainer's constructor
    ''' returns, so the list refresh follows whatever that constructor does.
    ''' </summary>
    Private Sub ddlRegion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlRegion.KeyDown
          Select Case e.KeyData
            Case Keys.Insert
                ' The instance lives only in this local and nothing here calls it afterwards, so
                ' any work it does must happen inside its constructor.
                Dim clsMc_Region As New Cls_Mantenedor_Region(Me)
                RaiseEvent evtRegion()
        End Select
    End Sub

    ''' <summary>
    ''' KeyPress sees Enter as ChrW(13). Focus moves straight to ddlCiudad, which continues the
    ''' Enter chain through the location lists.
    ''' </summary>
    Private Sub ddlRegion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlRegion.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            ddlCiudad.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The city refresh is raised before the flag is set. If the subscriber refills ddlCiudad and
    ''' its selection changes, ddlCiudad_SelectedIndexChanged runs inside this call and raises
    ''' evtRefrescarGomuna in turn, so one region pick can cascade down two lists.
    ''' </summary>
    Private Sub cmbRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlRegion.SelectedIndexChanged
        RaiseEvent evtRefrescarCiudad()
        bolCambio = True
    End Sub

    ''' <summary>
    ''' Follows the same bare-Insert rule as ddlRegion_KeyDown, but builds Cls_Mantenedor_Ciudad and
    ''' raises evtRefrescarCiudad, so the city list is reloaded afterwards.
    ''' </summary>
    Private Sub ddlCiudad_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlCiudad.KeyDown
          Select Case e.KeyData
            Case Keys.Insert
                Dim clsMc_Region As New Cls_Mantenedor_Ciudad(Me)
                RaiseEvent evtRefrescarCiudad()
        End Select
    End Sub
    Private Sub ddlCiudad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlCiudad.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            ddlComuna.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Raises evtRefrescarGomuna for ddlComuna. If that refill changes ddlComuna's selection,
    ''' ddlComuna_SelectedIndexChanged marks the form as well.
    ''' </summary>
    Private Sub ddlCiudad_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlCiudad.SelectedIndexChanged
        RaiseEvent evtRefrescarGomuna()
        bolCambio = True
    End Sub

    ''' <summary>
    ''' Only a blank or all-space code is refused here, with the error message shown and focus kept.
    ''' Any other text goes to evtValidarCodigo, whose subscriber decides on the code itself.
    ''' </summary>
    Private Sub tbxCodigo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCodigo.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            If tbxCodigo.Text.Trim = "" Then
                MsgBox(My.Resources.msgCliente.ErrorCodigo, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                tbxCodigo.Focus()
            Else
                RaiseEvent evtValidarCodigo(tbxCodigo.Text)
            End If
        End If
     
    End Sub

    ''' <summary>
    ''' Uses the same filter pattern as the Rut box, but with SoloNumeros. A True result discards
    ''' the character, and anything else is forwarded through evtKeyPress.
    ''' </summary>
    Private Sub tbxCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCodigo.KeyPress

        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(CChar(e.KeyChar))
        End If
        
    End Sub

    ''' <summary>
    ''' Copies the code into tbxRut only when the Rut box is blank, so a Rut already typed is kept.
    ''' The copy fires tbxRut_TextChanged, so leaving tbxCodigo sets bolCambio even when the user
    ''' never touched tbxRut.
    ''' </summary>
    Private Sub tbxCodigo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCodigo.LostFocus
        If tbxRut.Text.Trim = "" Then
            tbxRut.Text = tbxCodigo.Text
        End If
    End Sub

    ''' <summary>
    ''' Enter has two handlers in each text box: KeyDown passes the event to clsUtiles.tab, and the
    ''' matching KeyPress handler moves focus to a fixed next field. To change where Enter leads,
    ''' edit the Focus target in the KeyPress handler.
    ''' </summary>
    Private Sub tbxRazonSocial_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRazonSocial.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    Private Sub tbxRazonSocial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRazonSocial.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxDireccion.Focus()
        End If
    End Sub

    Private Sub tbxDireccion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDireccion.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    Private Sub tbxDireccion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxDireccion.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxNumero.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A bare Insert builds Cls_Mantenedor_Comuna and then raises evtRefrescarGomuna, the same pair
    ''' that ComunaIns_Click uses from the context menu.
    ''' </summary>
    Private Sub ddlComuna_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlComuna.KeyDown
          Select Case e.KeyData
            Case Keys.Insert
                Dim clsMc_Region As New Cls_Mantenedor_Comuna(Me)
                RaiseEvent evtRefrescarGomuna()
        End Select

    End Sub

    Private Sub ddlComuna_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlComuna.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            ddlCobrador.Focus()
        End If
    End Sub
    ''' <summary>
    ''' A bare Insert builds Cls_Mantenedor_Cobrador and raises evtCobrador, matching
    ''' CobradorInsertar_Click.
    ''' </summary>
    Private Sub ddlCobrador_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlCobrador.KeyDown
          Select Case e.KeyData
            Case Keys.Insert
                Dim clsMc_Cobrador As New Cls_Mantenedor_Cobrador(Me)
                RaiseEvent evtCobrador()
        End Select
    End Sub

    Private Sub ddlCobrador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlCobrador.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            ddlVendedor.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A bare Insert builds Cls_Mantenedor_Vendedor and raises evtVendedor, matching
    ''' VendedorIns_Click.
    ''' </summary>
    Private Sub ddlVendedor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlVendedor.KeyDown
          Select Case e.KeyData
            Case Keys.Insert
                Dim clsMc_Vendedor As New Cls_Mantenedor_Vendedor(Me)
                RaiseEvent evtVendedor()
        End Select
    End Sub

    ''' <summary>
    ''' From ddlVendedor the chain goes on to tbxTelefono, then tbxFax, tbxEmail and the two contact
    ''' pairs.
    ''' </summary>
    Private Sub ddlVendedor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlVendedor.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxTelefono.Focus()
        End If
    End Sub

    Private Sub tbxTelefono_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxTelefono.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    Private Sub tbxTelefono_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxTelefono.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxFax.Focus()
        End If
    End Sub

    Private Sub tbxFax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFax.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    Private Sub tbxFax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxFax.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxEmail.Focus()
        End If
    End Sub

    Private Sub tbxContacto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxContacto.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    Private Sub tbxContacto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxContacto.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxtelContacto.Focus()
        End If
    End Sub

    Private Sub tbxtelContacto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxtelContacto.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    Private Sub tbxtelContacto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxtelContacto.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxContacto2.Focus()
        End If
    End Sub

  
    Private Sub tbxContacto2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxContacto2.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    Private Sub tbxContacto2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxContacto2.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxTelContacto2.Focus()
        End If
    End Sub

    Private Sub tbxTelContacto2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxTelContacto2.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    ''' <summary>
    ''' Ends the contact part of the chain: Enter lands on ddlCondVenta, whose KeyDown only calls
    ''' clsUtiles.tab.
    ''' </summary>
    Private Sub tbxTelContacto2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxTelContacto2.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            ddlCondVenta.Focus()
        End If
    End Sub
    Private Sub tbxPNormal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxPNormal.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    ''' <summary>
    ''' Enter is checked first, so it always moves focus to tbxPExpress. For every other character,
    ''' a True result from SoloNumeros discards the key, and anything else is forwarded.
    ''' </summary>
    Private Sub tbxPNormal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxPNormal.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxPExpress.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then

            e.Handled = True
        Else
            RaiseEvent evtKeyPress(CChar(e.KeyChar))
        End If
    End Sub
    Private Sub tbxPExpress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxPExpress.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    ''' <summary>
    ''' Enter raises evtGrabar directly and ends the price part of the chain. Unlike
    ''' btnGuardar_Click, nothing here clears bolCambio around the save, so closing afterwards still
    ''' prompts while the flag stays set.
    ''' </summary>
    Private Sub tbxPExpress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxPExpress.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            RaiseEvent evtGrabar()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(CChar(e.KeyChar))
        End If
    End Sub

    Private Sub tbxNomFantansia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNomFantansia.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to tbxRazonSocial. Every other character is forwarded through evtKeyPress with
    ''' no filter, unlike the numeric boxes.
    ''' </summary>
    Private Sub tbxNomFantansia_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNomFantansia.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxRazonSocial.Focus()
        Else
            RaiseEvent evtKeyPress(CChar(e.KeyChar))
        End If
    End Sub

    ''' <summary>
    ''' Enter on rdbSi moves focus to rtbMotivo. rdbSi has no change handler here, so toggling it
    ''' alone does not set bolCambio.
    ''' </summary>
    Private Sub rdbSi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rdbSi.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            rtbMotivo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter is left to the control with no event raised, while every other character is forwarded
    ''' through evtKeyPress.
    ''' </summary>
    Private Sub rtbMotivo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rtbMotivo.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            
        Else
            RaiseEvent evtKeyPress(CChar(e.KeyChar))
        End If
    End Sub

    ''' <summary>
    ''' The flag is cleared before the save event, because a saved edit sets DialogResult and under
    ''' Mono the form closes (FormClosing runs) inside the event, and again after it, because a saved
    ''' new record empties the fields. So closing after a save does not prompt again.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        bolCambio = False
        RaiseEvent evtGrabar()
        bolCambio = False
    End Sub

    ''' <summary>
    ''' The clear event runs first and the flag is reset after it. Emptying the fields fires their
    ''' TextChanged handlers, and without the reset the blank form would stay marked as changed.
    ''' </summary>
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtlimpiar()
        bolCambio = False
    End Sub


    ''' <summary>
    ''' Raises evtCerrar only. Any close that follows passes through FormClosing, which offers a
    ''' save when bolCambio is set.
    ''' </summary>
    Private Sub btnRegresar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegresar.Click
        RaiseEvent evtCerrar()
    End Sub
    ''' <summary>
    ''' Uses the same pair as a bare Insert on ddlCobrador: build the maintainer with this form,
    ''' then raise evtCobrador after its constructor returns.
    ''' </summary>
    Private Sub CobradorInsertar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CobradorInsertar.Click
        Dim clsMc_Cobrador As New Cls_Mantenedor_Cobrador(Me)
        
        RaiseEvent evtCobrador()
    End Sub
    Private Sub VendedorIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendedorIns.Click
        Dim clsMc_vendedor As New Cls_Mantenedor_Vendedor(Me)
        RaiseEvent evtVendedor()
    End Sub
    Private Sub tbxNumero_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNumero.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    ''' <summary>
    ''' Filters like the price boxes. Enter first moves to tbxOfDpto, then SoloNumeros decides
    ''' whether other characters are discarded or forwarded.
    ''' </summary>
    Private Sub tbxNumero_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNumero.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxOfDpto.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(CChar(e.KeyChar))
        End If
    End Sub

    Private Sub tbxOfDpto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxOfDpto.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    ''' <summary>
    ''' Enter from tbxOfDpto leaves the text fields for ddlRegion, where the list part of the chain
    ''' begins.
    ''' </summary>
    Private Sub tbxOfDpto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxOfDpto.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            ddlRegion.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The context menu counterpart of Insert on ddlRegion: it builds Cls_Mantenedor_Region and
    ''' raises evtRegion.
    ''' </summary>
    Private Sub cmsInsRegion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmsInsRegion.Click
        Dim clsMc_region As New Cls_Mantenedor_Region(Me)
        RaiseEvent evtRegion()
    End Sub

    Private Sub ComunaIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComunaIns.Click
        Dim clsMc_Comuna As New Cls_Mantenedor_Comuna(Me)
        RaiseEvent evtRefrescarGomuna()
    End Sub

    ''' <summary>
    ''' The context menu counterpart of Insert on ddlCiudad: it builds Cls_Mantenedor_Ciudad and
    ''' raises evtRefrescarCiudad.
    ''' </summary>
    Private Sub CiudadIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiudadIns.Click
        Dim clsMc_ciudad As New Cls_Mantenedor_Ciudad(Me)
        RaiseEvent evtRefrescarCiudad()
    End Sub

    Private Sub tbxEmail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxEmail.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub

    Private Sub tbxEmail_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxEmail.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            tbxContacto.Focus()
        End If
    End Sub

    Private Sub ddlCondVenta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlCondVenta.KeyDown
     
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub
    ''' <summary>
    ''' Builds Cls_Mantenedor_CondVenta and raises evtCondVenta. ddlCondVenta_KeyDown has no Insert
    ''' case, so this menu item is the only path in this form to that pair.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim clsMCondVenta As New Cls_Mantenedor_CondVenta(Me)
        RaiseEvent evtCondVenta()
    End Sub
    ''' <summary>
    ''' When grpPrecios is hidden, Enter raises evtGrabar at once and skips the price boxes. When it
    ''' is shown, Enter goes to clsUtiles.tab instead. For example, with grpPrecios.Visible False,
    ''' Enter saves here and leaves bolCambio as it was.
    ''' </summary>
    Private Sub tbxGiro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxGiro.KeyDown
        Dim i As Integer = e.KeyValue
        If i = Keys.Enter Then
            If grpPrecios.Visible = False Then
                RaiseEvent evtGrabar()
            Else
                clsUtiles.tab(e)
            End If
         
        End If
    End Sub


    
    ''' <summary>
    ''' Each TextChanged and SelectedIndexChanged handler from here down only sets bolCambio.
    ''' </summary>
    Private Sub tbxNumero_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxNumero.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxGiro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxGiro.TextChanged
        bolCambio = True
    End Sub

  
    ''' <summary>
    ''' ddlCondVenta has both this TextChanged handler and a SelectedIndexChanged handler, so typing
    ''' in its text part and picking an item each set the flag.
    ''' </summary>
    Private Sub ddlCondVenta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlCondVenta.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxCodigo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxCodigo.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxRut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxRut.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxNomFantansia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxNomFantansia.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxRazonSocial_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxRazonSocial.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxDireccion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxDireccion.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxOfDpto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxOfDpto.TextChanged
        bolCambio = True
    End Sub

    ''' <summary>
    ''' No list sits below ddlComuna in the cascade, so its handler raises nothing and only marks
    ''' the form.
    ''' </summary>
    Private Sub ddlComuna_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlComuna.SelectedIndexChanged
        bolCambio = True
    End Sub

    Private Sub ddlCobrador_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlCobrador.SelectedIndexChanged
        bolCambio = True
    End Sub

    Private Sub ddlVendedor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlVendedor.SelectedIndexChanged
        bolCambio = True
    End Sub

    Private Sub tbxTelefono_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxTelefono.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxFax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxFax.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxEmail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxEmail.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxContacto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxContacto.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxtelContacto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxtelContacto.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxContacto2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxContacto2.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxTelContacto2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxTelContacto2.TextChanged
        bolCambio = True
    End Sub

    Private Sub ddlCondVenta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlCondVenta.SelectedIndexChanged
        bolCambio = True
    End Sub

    Private Sub tbxPNormal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxPNormal.TextChanged
        bolCambio = True
    End Sub

    Private Sub tbxPExpress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxPExpress.TextChanged
        bolCambio = True
    End Sub

    Private Sub rtbMotivo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtbMotivo.TextChanged
        bolCambio = True
    End Sub
    ''' <summary>
    ''' This runs in FormClosing, so the close can be cancelled. Answering No discards the edits.
    ''' Answering Yes raises evtGrabar while the window is still open, with the flag cleared first as
    ''' Guardar does, and DialogResult too, as Regresar closes by setting it OK. A saved edit sets
    ''' DialogResult OK, and a saved new record empties the fields, which sets the flag again; the
    ''' window then closes. Otherwise the save was refused, and the window stays open with the edits,
    ''' still flagged.
    ''' </summary>
    Private Sub Frm_Mantenedor_Clientes_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With bolCambio False no question is asked, e.Cancel keeps its default False, and the
        ' close goes ahead.
        If bolCambio = True Then
            Dim resp As Integer = MsgBox(My.Resources.Mensajes.msgGuardar, MsgBoxStyle.Information + MsgBoxStyle.YesNo, My.Resources.Mensajes.msgMensaje)
            If resp = MsgBoxResult.Yes Then
                bolCambio = False
                Me.DialogResult = Windows.Forms.DialogResult.None
                RaiseEvent evtGrabar()
                ' Worked cases: a saved edit sets DialogResult OK, so Cancel is False and the
                ' window closes. A saved new record leaves DialogResult None, but the emptied
                ' fields set bolCambio True, so Cancel is again False. A refused save leaves None
                ' and False, so Cancel is True.
                e.Cancel = Me.DialogResult <> Windows.Forms.DialogResult.OK AndAlso Not bolCambio
                bolCambio = e.Cancel
            End If
        End If
    End Sub
End Class
