''' <summary>
''' Windows Forms view for a reprocess record made of numbered item rows (check box, quantity box,
''' kilo box, product list), treatment and follow-up check boxes, and a responsible-person section.
''' The form holds no data logic of its own: saving, printing, searching, loading and help lookups
''' are raised as events for an outside listener, and each keystroke the filters accept is echoed
''' through evtKeyPress. Its own work is input control: character filtering through the shared
''' Cls_Utiles instance, Enter-key focus moves, and keeping each row's check box, read-only state
''' and zero defaults in step. Checking a row unlocks its quantity and kilo boxes. Leaving a
''' quantity empty or at zero resets the row and clears its check box, and leaving a checked box
''' while its quantity is zero sends focus back to the quantity. ddlReproceso uses the
''' bolCargandoReproceso flag so that loading a reprocess cannot re-enter itself.
''' </summary>
Public Class Frm_Reprocesos

    'Declaración de Eventos
    Public Event evtGrabar()
    Public Event evtCancelar()
    ''' <summary>
    ''' Raised only by btnImprimir_Click and carries no arguments, so the listener works from its
    ''' own state or from the form's controls.
    ''' </summary>
    Public Event evtImprimir()
    ''' <summary>
    ''' Raised with each character that the quantity, kilo and program-number filters let through.
    ''' The argument is a ByVal Char, so a listener receives a copy and cannot reject the key;
    ''' rejection is decided only in the KeyPress handlers, through e.Handled.
    ''' </summary>
    Public Event evtKeyPress(ByVal chr As Char)
    ''' <summary>
    ''' Raised when Enter is pressed in tbxN_Programa or in dtpFecha. Each raiser moves focus itself
    ''' afterwards, to ddlrazonSocial or chkItem1, so the listener's search has already returned
    ''' before focus changes.
    ''' </summary>
    Public Event evtBuscar()
    ''' <summary>
    ''' Raised on every ddlrazonSocial index change, including changes made from code while the list
    ''' is filled. A listener that rebinds or reselects this list can therefore be called again from
    ''' inside its own reload.
    ''' </summary>
    Public Event evtCargarDatos()
    ''' <summary>
    ''' Raised by F4 in tbxN_Programa and by btnBuscar. The Buscar button therefore opens the help
    ''' lookup rather than raising evtBuscar.
    ''' </summary>
    Public Event evtAyudaPrograma()
    ''' <summary>
    ''' Raised only from ddlReproceso_SelectedIndexChanged, inside the bolCargandoReproceso guard,
    ''' so a nested selection change caused by the listener does not raise it a second time.
    ''' </summary>
    Public Event evtCargarReproceso()

    'Declaración de Objetos
    Dim clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' True only while evtCargarReproceso is being raised. It lets
    ''' ddlReproceso_SelectedIndexChanged ignore the selection changes that the listener's reload
    ''' causes.
    ''' </summary>
    Private bolCargandoReproceso As Boolean
#Region "Botones"
    ''' <summary>
    ''' Only raises the save event. The form runs no checks before raising it and does not close
    ''' itself afterwards.
    ''' </summary>
    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    ''' <summary>
    ''' Closes the form at once and raises nothing first, so values typed into the rows are
    ''' discarded with the form.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
#End Region

#Region "DropDownList"

    ''' <summary>
    ''' F4 is caught in KeyDown rather than KeyPress because function keys produce no character.
    ''' Every other key falls through to the KeyPress handler below.
    ''' </summary>
    Private Sub tbxN_Programa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxN_Programa.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtAyudaPrograma()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Enter is tested first so that Chr(13) never reaches the SoloNumeros filter. Enter starts the
    ''' search and then moves to ddlrazonSocial; every other character is either rejected or echoed
    ''' through evtKeyPress.
    ''' </summary>
    Private Sub tbxN_Programa_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxN_Programa.KeyPress
        If e.KeyChar = Chr(13) Then
            RaiseEvent evtBuscar()
            ' Runs after RaiseEvent returns, so focus moves only once the listener's search has
            ' finished with the form.
            ddlrazonSocial.Focus()
        Else
            ' A rejected character is not echoed: evtKeyPress fires only for characters the filter
            ' passes.
            If clsUtiles.SoloNumeros(e.KeyChar) Then
                'Capturamos el evento para que no acepte el caracter.
                e.Handled = True
            Else
                'Devolvemos el carácter capturado.
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter in the company list hands the whole KeyEventArgs to clsUtiles.tab. The quantity, kilo,
    ''' product, treatment and text boxes below use the same Enter handling.
    ''' </summary>
    Private Sub ddlrazonSocial_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlrazonSocial.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Fires on every index change, including binding and code that sets SelectedIndex, and each
    ''' time asks the listener to load data for the entry now selected.
    ''' </summary>
    Private Sub ddlrazonSocial_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlrazonSocial.SelectedIndexChanged
        RaiseEvent evtCargarDatos()
    End Sub
#End Region

#Region "Checkbox"
    ''' <summary>
    ''' Unlocks row 2's quantity and kilo boxes in white while the row is checked and locks them in
    ''' LightGoldenrodYellow otherwise. The colour is the only visible read-only cue, so ReadOnly
    ''' and BackColor always change together.
    ''' </summary>
    Private Sub chkItem2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem2.CheckedChanged
        If chkItem2.Checked = True Then
            tbxCantidad2.ReadOnly = False
            tbxCantidad2.BackColor = System.Drawing.Color.White
            tbxKilo2.ReadOnly = False
            tbxKilo2.BackColor = System.Drawing.Color.White
        Else
            ' Locking does not clear the text: any quantity or kilo typed earlier stays in the box
            ' while it is read-only.
            tbxCantidad2.ReadOnly = True
            tbxCantidad2.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo2.ReadOnly = True
            tbxKilo2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Row 3 version of the lock toggle. The other rows' handlers differ only in their control
    ''' numbers, so a change to the colours or to the set of locked boxes has to be made in every
    ''' one of them.
    ''' </summary>
    Private Sub chkItem3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem3.CheckedChanged
        If chkItem3.Checked = True Then
            tbxCantidad3.ReadOnly = False
            tbxCantidad3.BackColor = System.Drawing.Color.White
            tbxKilo3.ReadOnly = False
            tbxKilo3.BackColor = System.Drawing.Color.White
        Else
            tbxCantidad3.ReadOnly = True
            tbxCantidad3.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo3.ReadOnly = True
            tbxKilo3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Code that sets Checked, as tbxCantidad4_LostFocus does, raises this handler too, but only
    ''' when the value actually changes. Clearing a box that is already clear leaves the colours as
    ''' they are.
    ''' </summary>
    Private Sub chkItem4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem4.CheckedChanged
        If chkItem4.Checked = True Then
            tbxCantidad4.ReadOnly = False
            tbxCantidad4.BackColor = System.Drawing.Color.White
            tbxKilo4.ReadOnly = False
            tbxKilo4.BackColor = System.Drawing.Color.White
        Else
            tbxCantidad4.ReadOnly = True
            tbxCantidad4.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo4.ReadOnly = True
            tbxKilo4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Locks and unlocks tbxCantidad5 and tbxKilo5 as a pair. ddlProducto5 is not touched, so the
    ''' product list stays selectable while the row is unchecked.
    ''' </summary>
    Private Sub chkItem5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem5.CheckedChanged
        If chkItem5.Checked = True Then
            tbxCantidad5.ReadOnly = False
            tbxCantidad5.BackColor = System.Drawing.Color.White
            tbxKilo5.ReadOnly = False
            tbxKilo5.BackColor = System.Drawing.Color.White
        Else
            tbxCantidad5.ReadOnly = True
            tbxCantidad5.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo5.ReadOnly = True
            tbxKilo5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' A ReadOnly text box can still take focus, so a locked row 6 quantity still runs its
    ''' LostFocus reset when the user tabs through it.
    ''' </summary>
    Private Sub chkItem6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem6.CheckedChanged
        If chkItem6.Checked = True Then
            tbxCantidad6.ReadOnly = False
            tbxCantidad6.BackColor = System.Drawing.Color.White
            tbxKilo6.ReadOnly = False
            tbxKilo6.BackColor = System.Drawing.Color.White
        Else
            tbxCantidad6.ReadOnly = True
            tbxCantidad6.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo6.ReadOnly = True
            tbxKilo6.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Any code that sets chkItem7.Checked runs this handler, not only a click. Loading a record
    ''' that checks row 7 therefore also unlocks its boxes.
    ''' </summary>
    Private Sub chkItem7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem7.CheckedChanged
        If chkItem7.Checked = True Then
            tbxCantidad7.ReadOnly = False
            tbxCantidad7.BackColor = System.Drawing.Color.White
            tbxKilo7.ReadOnly = False
            tbxKilo7.BackColor = System.Drawing.Color.White
        Else
            tbxCantidad7.ReadOnly = True
            tbxCantidad7.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo7.ReadOnly = True
            tbxKilo7.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' White marks an editable box and LightGoldenrodYellow a locked one in every row. If either
    ''' colour changes, change it in all the toggles so the cue stays consistent.
    ''' </summary>
    Private Sub chkItem8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem8.CheckedChanged
        If chkItem8.Checked = True Then
            tbxCantidad8.ReadOnly = False
            tbxCantidad8.BackColor = System.Drawing.Color.White
            tbxKilo8.ReadOnly = False
            tbxKilo8.BackColor = System.Drawing.Color.White
        Else
            tbxCantidad8.ReadOnly = True
            tbxCantidad8.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo8.ReadOnly = True
            tbxKilo8.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Row 9 toggle. tbxCantidad9_LostFocus, placed apart from the other quantity handlers, clears
    ''' chkItem9 when the quantity is empty or zero, and that change lands here to lock the row.
    ''' </summary>
    Private Sub chkItem9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem9.CheckedChanged
        If chkItem9.Checked = True Then
            tbxCantidad9.ReadOnly = False
            tbxCantidad9.BackColor = System.Drawing.Color.White
            tbxKilo9.ReadOnly = False
            tbxKilo9.BackColor = System.Drawing.Color.White
        Else
            tbxCantidad9.ReadOnly = True
            tbxCantidad9.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo9.ReadOnly = True
            tbxKilo9.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub
#End Region


    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    ''' <summary>
    ''' Raises the program-help event, the same one F4 raises in tbxN_Programa, and not evtBuscar.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        RaiseEvent evtAyudaPrograma()
    End Sub

    ''' <summary>
    ''' Enter is handled here in KeyDown, before any KeyPress, by passing the KeyEventArgs to
    ''' clsUtiles.tab.
    ''' </summary>
    Private Sub tbxCantidad1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantidad1.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Quantity boxes are filtered with SoloNumeros. The kilo boxes use SoloNumerosDecimales and
    ''' add their own single-dot rule.
    ''' </summary>
    Private Sub tbxCantidad1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantidad1.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            'Capturamos el evento para que no acepte el caracter.
            e.Handled = True
        Else
            'Devolvemos el carácter capturado.
            RaiseEvent evtKeyPress(e.KeyChar)

        End If
    End Sub

    ''' <summary>
    ''' Enter on the date picker also raises evtBuscar, so changing the date and pressing Enter
    ''' reruns the search before focus goes to the first item row.
    ''' </summary>
    Private Sub dtpFecha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpFecha.KeyPress
        If e.KeyChar = Chr(13) Then
            RaiseEvent evtBuscar()
            chkItem1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Row 1 lock toggle, placed apart from rows 2 to 9 but otherwise identical to them. Unchecking
    ''' only locks the boxes; the zeros are written by tbxCantidad1_LostFocus.
    ''' </summary>
    Private Sub chkItem1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem1.CheckedChanged
        If chkItem1.Checked = True Then
            tbxCantidad1.ReadOnly = False
            tbxCantidad1.BackColor = System.Drawing.Color.White
            tbxKilo1.ReadOnly = False
            tbxKilo1.BackColor = System.Drawing.Color.White
        Else
            tbxCantidad1.ReadOnly = True
            tbxCantidad1.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo1.ReadOnly = True
            tbxKilo1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Enter in row 2's quantity goes through clsUtiles.tab like every other row field.
    ''' </summary>
    Private Sub tbxCantidad2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantidad2.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Same whole-number filter as row 1. Accepted characters reach the listener through
    ''' evtKeyPress after the decision is made.
    ''' </summary>
    Private Sub tbxCantidad2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantidad2.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            'Capturamos el evento para que no acepte el caracter.
            e.Handled = True
        Else
            'Devolvemos el carácter capturado.
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxCantidad3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantidad3.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 3 quantity filter. The box can still receive keys while ReadOnly; the control itself
    ''' refuses to edit a locked box whatever this handler decides.
    ''' </summary>
    Private Sub tbxCantidad3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantidad3.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            'Capturamos el evento para que no acepte el caracter.
            e.Handled = True
        Else
            'Devolvemos el carácter capturado.
            RaiseEvent evtKeyPress(e.KeyChar)

        End If
    End Sub

    Private Sub tbxCantidad4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantidad4.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 4 quantity filter, identical to the others; only the box it listens to differs.
    ''' </summary>
    Private Sub tbxCantidad4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantidad4.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            'Capturamos el evento para que no acepte el caracter.
            e.Handled = True
        Else
            'Devolvemos el carácter capturado.
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxCantidad5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantidad5.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 5 quantity filter. Characters are checked one by one, so pasted text does not pass
    ''' through here.
    ''' </summary>
    Private Sub tbxCantidad5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantidad5.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            'Capturamos el evento para que no acepte el caracter.
            e.Handled = True
        Else
            'Devolvemos el carácter capturado.
            RaiseEvent evtKeyPress(e.KeyChar)

        End If
    End Sub

    Private Sub tbxCantidad6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantidad6.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 6 quantity filter; a True result from SoloNumeros blocks the key.
    ''' </summary>
    Private Sub tbxCantidad6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantidad6.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            'Capturamos el evento para que no acepte el caracter.
            e.Handled = True
        Else
            'Devolvemos el carácter capturado.
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxCantidad7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantidad7.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 7 quantity filter, echoing each accepted key to evtKeyPress.
    ''' </summary>
    Private Sub tbxCantidad7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantidad7.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            'Capturamos el evento para que no acepte el caracter.
            e.Handled = True
        Else
            'Devolvemos el carácter capturado.
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub


    Private Sub tbxCantidad8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantidad8.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 8 quantity filter, identical to the others.
    ''' </summary>
    Private Sub tbxCantidad8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantidad8.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            'Capturamos el evento para que no acepte el caracter.
            e.Handled = True
        Else
            'Devolvemos el carácter capturado.
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxCantidad9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantidad9.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 9 quantity filter. Its reset on leaving the box follows right after.
    ''' </summary>
    Private Sub tbxCantidad9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantidad9.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            'Capturamos el evento para que no acepte el caracter.
            e.Handled = True
        Else
            'Devolvemos el carácter capturado.
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    ''' <summary>
    ''' Treats an empty or "0" quantity as no item: it writes "0" back, zeroes the kilo box, sets
    ''' the product list's SelectedValue to 0 and clears the check box. For example, if row 9 is
    ''' checked and the quantity is left empty, the text becomes "0", the kilo becomes "0", chkItem9
    ''' is unchecked, and chkItem9_CheckedChanged then locks both boxes. Only the exact texts "" and
    ''' "0" match, so a value such as "00" is kept.
    ''' </summary>
    Private Sub tbxCantidad9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCantidad9.LostFocus
        If tbxCantidad9.Text = "" Or tbxCantidad9.Text = "0" Then
            tbxCantidad9.Text = "0"
            ' Assigning the Integer 0 to Text relies on implicit conversion to the string "0". The
            ' write also fires tbxKilo9_TextChanged and its decimal check.
            tbxKilo9.Text = 0
            ddlProducto9.SelectedValue = 0
            ' Cleared last, after the values are zeroed, so CheckedChanged locks boxes that
            ' already hold their reset values.
            chkItem9.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Enter walks a fixed chain through explicit Focus calls: Tratamiento1 to 5, then Seguimiento1
    ''' to 3, then tbxResponsable. Rearranging the check boxes or their tab order on the form does
    ''' not change this path.
    ''' </summary>
    Private Sub chkTratamiento1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkTratamiento1.KeyPress
        If e.KeyChar = Chr(13) Then
            chkTratamiento2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter on the row 1 check box moves on through clsUtiles.tab instead of toggling anything.
    ''' </summary>
    Private Sub chkItem1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkItem1.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Runs whenever the check box loses focus, acts only while it is checked, and compares
    ''' only against "0". The designer leaves the quantity boxes empty, so this only pulls focus
    ''' after the quantity LostFocus has written "0" once or the caller has filled the box.
    ''' Sending focus back to the quantity box makes its LostFocus run again when the user
    ''' leaves it, so a zero quantity clears the row each time.
    ''' </summary>
    Private Sub chkItem1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem1.LostFocus
        ' AndAlso skips the text test for an unchecked row, so an unchecked row whose quantity is
        ' "0" lets focus go.
        If chkItem1.Checked AndAlso tbxCantidad1.Text = "0" Then
            tbxCantidad1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Last link of the Enter chain, leaving the check boxes for the responsible-person box, whose
    ''' own Enter goes through clsUtiles.tab.
    ''' </summary>
    Private Sub chkSeguimiento3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkSeguimiento3.KeyPress
        If e.KeyChar = Chr(13) Then
            tbxResponsable.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Part of the explicit Enter chain; changing the order means editing each link.
    ''' </summary>
    Private Sub chkTratamiento2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkTratamiento2.KeyPress
        If e.KeyChar = Chr(13) Then
            chkTratamiento3.Focus()
        End If
    End Sub

    Private Sub chkTratamiento3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkTratamiento3.KeyPress
        If e.KeyChar = Chr(13) Then
            chkTratamiento4.Focus()
        End If
    End Sub

    Private Sub chkTratamiento4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkTratamiento4.KeyPress
        If e.KeyChar = Chr(13) Then
            chkTratamiento5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The chain jumps from the fifth treatment to the follow-up group. chkTratamiento6 and 7 are
    ''' not in it and handle Enter in KeyDown through clsUtiles.tab instead.
    ''' </summary>
    Private Sub chkTratamiento5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkTratamiento5.KeyPress
        If e.KeyChar = Chr(13) Then
            chkSeguimiento1.Focus()
        End If
    End Sub

    Private Sub chkSeguimiento1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkSeguimiento1.KeyPress
        If e.KeyChar = Chr(13) Then
            chkSeguimiento2.Focus()
        End If
    End Sub

    Private Sub chkSeguimiento2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkSeguimiento2.KeyPress
        If e.KeyChar = Chr(13) Then
            chkSeguimiento3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter on the responsible date only moves focus to btnGrabar. The user still has to activate
    ''' the button before evtGrabar is raised.
    ''' </summary>
    Private Sub dtpFechaResponsable_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpFechaResponsable.KeyPress
        If e.KeyChar = Chr(13) Then
            btnGrabar.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Runs every time focus leaves, checked or not, so tabbing through an empty, locked row 2 also
    ''' writes "0" into it and its kilo box.
    ''' </summary>
    Private Sub tbxCantidad2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCantidad2.LostFocus
        If tbxCantidad2.Text = "" Or tbxCantidad2.Text = "0" Then
            tbxCantidad2.Text = "0"
            tbxKilo2.Text = 0
            ddlProducto2.SelectedValue = 0
            chkItem2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Resets row 3 when its quantity is exactly "" or "0". Or evaluates both comparisons, which
    ''' only reads Text and has no side effect.
    ''' </summary>
    Private Sub tbxCantidad3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCantidad3.LostFocus
        If tbxCantidad3.Text = "" Or tbxCantidad3.Text = "0" Then
            tbxCantidad3.Text = "0"
            tbxKilo3.Text = 0
            ddlProducto3.SelectedValue = 0
            chkItem3.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Resetting row 4 changes three other controls, and each can raise its own change event (kilo
    ''' TextChanged, product selection, CheckedChanged) in that order.
    ''' </summary>
    Private Sub tbxCantidad4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCantidad4.LostFocus
        If tbxCantidad4.Text = "" Or tbxCantidad4.Text = "0" Then
            tbxCantidad4.Text = "0"
            tbxKilo4.Text = 0
            ddlProducto4.SelectedValue = 0
            chkItem4.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Row 5 reset. Any kilo weight typed while the quantity was zero is overwritten with 0.
    ''' </summary>
    Private Sub tbxCantidad5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCantidad5.LostFocus
        If tbxCantidad5.Text = "" Or tbxCantidad5.Text = "0" Then
            tbxCantidad5.Text = "0"
            tbxKilo5.Text = 0
            ddlProducto5.SelectedValue = 0
            chkItem5.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Row 6 reset, the same steps as row 9.
    ''' </summary>
    Private Sub tbxCantidad6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCantidad6.LostFocus
        If tbxCantidad6.Text = "" Or tbxCantidad6.Text = "0" Then
            tbxCantidad6.Text = "0"
            tbxKilo6.Text = 0
            ddlProducto6.SelectedValue = 0
            chkItem6.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Row 7 reset. After it runs, chkItem7 is clear and both boxes are locked until the row is
    ''' checked again.
    ''' </summary>
    Private Sub tbxCantidad7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCantidad7.LostFocus
        If tbxCantidad7.Text = "" Or tbxCantidad7.Text = "0" Then
            tbxCantidad7.Text = "0"
            tbxKilo7.Text = 0
            ddlProducto7.SelectedValue = 0
            chkItem7.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Row 8 reset, the same steps as the other quantity handlers.
    ''' </summary>
    Private Sub tbxCantidad8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCantidad8.LostFocus
        If tbxCantidad8.Text = "" Or tbxCantidad8.Text = "0" Then
            tbxCantidad8.Text = "0"
            tbxKilo8.Text = 0
            ddlProducto8.SelectedValue = 0
            chkItem8.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Enter in a kilo box moves on through clsUtiles.tab.
    ''' </summary>
    Private Sub tbxKilo1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxKilo1.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' The test reads "no dot in the text yet, or the key is not a dot", because e.KeyChar = "." =
    ''' False compares the equality result with False. Only a dot typed into text that already holds
    ''' a dot goes to the Else branch. Example: with text "12.5", the key "3" takes the filter path
    ''' and the key "." takes Else; with text "12", a "." takes the filter path.
    ''' </summary>
    Private Sub tbxKilo1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxKilo1.KeyPress
        Dim enterDecimal As Char = "."
        If tbxKilo1.Text.IndexOf(enterDecimal) = -1 Or e.KeyChar = "." = False Then
            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                'Capturamos el evento para que no acepte el caracter.
                e.Handled = True
            Else
                'Devolvemos el carácter capturado.
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        Else
            ' Overwrites KeyChar instead of setting Handled, and does not raise evtKeyPress for
            ' the second dot.
            e.KeyChar = "" 'Si existe . anulamos el punto.
        End If
    End Sub

    ''' <summary>
    ''' Only an empty box actually changes, to "0". Unlike the quantity reset, it leaves the check
    ''' box and product list alone.
    ''' </summary>
    Private Sub tbxKilo1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo1.LostFocus
        If tbxKilo1.Text = "" Or tbxKilo1.Text = "0" Then
            tbxKilo1.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change, whether typed or set from code, including the "0" written by
    ''' tbxCantidad1_LostFocus. It passes the box and 2 to Validar_Decimales.
    ''' </summary>
    Private Sub tbxKilo1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo1.TextChanged
        clsUtiles.Validar_Decimales(tbxKilo1, 2)
    End Sub

    Private Sub tbxKilo2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxKilo2.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 2 kilo filter with the same single-dot rule as row 1. The test looks only at the current
    ''' text, so a selected dot about to be replaced still blocks a new dot.
    ''' </summary>
    Private Sub tbxKilo2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxKilo2.KeyPress
        Dim enterDecimal As Char = "."
        If tbxKilo2.Text.IndexOf(enterDecimal) = -1 Or e.KeyChar = "." = False Then
            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                'Capturamos el evento para que no acepte el caracter.
                e.Handled = True
            Else
                'Devolvemos el carácter capturado.
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        Else
            e.KeyChar = "" 'Si existe . anulamos el punto.
        End If
    End Sub

    ''' <summary>
    ''' Fills an emptied row 2 kilo box with "0" so the field is never left blank.
    ''' </summary>
    Private Sub tbxKilo2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo2.LostFocus
        If tbxKilo2.Text = "" Or tbxKilo2.Text = "0" Then
            tbxKilo2.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Passes the box and 2 to Validar_Decimales on each change to row 2's kilo.
    ''' </summary>
    Private Sub tbxKilo2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo2.TextChanged
        clsUtiles.Validar_Decimales(tbxKilo2, 2)
    End Sub

    Private Sub tbxKilo3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxKilo3.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 3 kilo filter; the dot rule is checked before SoloNumerosDecimales.
    ''' </summary>
    Private Sub tbxKilo3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxKilo3.KeyPress
        Dim enterDecimal As Char = "."
        If tbxKilo3.Text.IndexOf(enterDecimal) = -1 Or e.KeyChar = "." = False Then
            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                'Capturamos el evento para que no acepte el caracter.
                e.Handled = True
            Else
                'Devolvemos el carácter capturado.
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        Else
            e.KeyChar = "" 'Si existe . anulamos el punto.
        End If
    End Sub

    Private Sub tbxKilo3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo3.LostFocus
        If tbxKilo3.Text = "" Or tbxKilo3.Text = "0" Then
            tbxKilo3.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Also runs when tbxCantidad3_LostFocus writes 0 into this box.
    ''' </summary>
    Private Sub tbxKilo3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo3.TextChanged
        clsUtiles.Validar_Decimales(tbxKilo3, 2)
    End Sub

    Private Sub tbxKilo4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxKilo4.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 4 kilo filter, identical to row 1.
    ''' </summary>
    Private Sub tbxKilo4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxKilo4.KeyPress
        Dim enterDecimal As Char = "."
        If tbxKilo4.Text.IndexOf(enterDecimal) = -1 Or e.KeyChar = "." = False Then
            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                'Capturamos el evento para que no acepte el caracter.
                e.Handled = True
            Else
                'Devolvemos el carácter capturado.
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        Else
            e.KeyChar = "" 'Si existe . anulamos el punto.
        End If
    End Sub

    Private Sub tbxKilo4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo4.LostFocus
        If tbxKilo4.Text = "" Or tbxKilo4.Text = "0" Then
            tbxKilo4.Text = "0"
        End If
    End Sub

    Private Sub tbxKilo4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo4.TextChanged
        clsUtiles.Validar_Decimales(tbxKilo4, 2)
    End Sub

    Private Sub tbxKilo5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxKilo5.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 5 kilo filter, identical to row 1.
    ''' </summary>
    Private Sub tbxKilo5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxKilo5.KeyPress
        Dim enterDecimal As Char = "."
        If tbxKilo5.Text.IndexOf(enterDecimal) = -1 Or e.KeyChar = "." = False Then
            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                'Capturamos el evento para que no acepte el caracter.
                e.Handled = True
            Else
                'Devolvemos el carácter capturado.
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        Else
            e.KeyChar = "" 'Si existe . anulamos el punto.
        End If
    End Sub

    Private Sub tbxKilo5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo5.LostFocus
        If tbxKilo5.Text = "" Or tbxKilo5.Text = "0" Then
            tbxKilo5.Text = "0"
        End If
    End Sub

    Private Sub tbxKilo5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo5.TextChanged
        clsUtiles.Validar_Decimales(tbxKilo5, 2)
    End Sub

    Private Sub tbxKilo6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxKilo6.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 6 kilo filter, identical to row 1.
    ''' </summary>
    Private Sub tbxKilo6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxKilo6.KeyPress
        Dim enterDecimal As Char = "."
        If tbxKilo6.Text.IndexOf(enterDecimal) = -1 Or e.KeyChar = "." = False Then
            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                'Capturamos el evento para que no acepte el caracter.
                e.Handled = True
            Else
                'Devolvemos el carácter capturado.
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        Else
            e.KeyChar = "" 'Si existe . anulamos el punto.
        End If
    End Sub

    Private Sub tbxKilo6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo6.LostFocus
        If tbxKilo6.Text = "" Or tbxKilo6.Text = "0" Then
            tbxKilo6.Text = "0"
        End If
    End Sub

    Private Sub tbxKilo6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo6.TextChanged
        clsUtiles.Validar_Decimales(tbxKilo6, 2)
    End Sub

    Private Sub tbxKilo7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxKilo7.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 7 kilo filter, identical to row 1.
    ''' </summary>
    Private Sub tbxKilo7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxKilo7.KeyPress
        Dim enterDecimal As Char = "."
        If tbxKilo7.Text.IndexOf(enterDecimal) = -1 Or e.KeyChar = "." = False Then
            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                'Capturamos el evento para que no acepte el caracter.
                e.Handled = True
            Else
                'Devolvemos el carácter capturado.
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        Else
            e.KeyChar = "" 'Si existe . anulamos el punto.
        End If
    End Sub

    Private Sub tbxKilo7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo7.LostFocus
        If tbxKilo7.Text = "" Or tbxKilo7.Text = "0" Then
            tbxKilo7.Text = "0"
        End If
    End Sub

    Private Sub tbxKilo7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo7.TextChanged
        clsUtiles.Validar_Decimales(tbxKilo7, 2)
    End Sub

    Private Sub tbxKilo8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxKilo8.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 8 kilo filter, identical to row 1.
    ''' </summary>
    Private Sub tbxKilo8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxKilo8.KeyPress
        Dim enterDecimal As Char = "."
        If tbxKilo8.Text.IndexOf(enterDecimal) = -1 Or e.KeyChar = "." = False Then
            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                'Capturamos el evento para que no acepte el caracter.
                e.Handled = True
            Else
                'Devolvemos el carácter capturado.
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        Else
            e.KeyChar = "" 'Si existe . anulamos el punto.
        End If
    End Sub

    Private Sub tbxKilo8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo8.LostFocus
        If tbxKilo8.Text = "" Or tbxKilo8.Text = "0" Then
            tbxKilo8.Text = "0"
        End If
    End Sub

    Private Sub tbxKilo8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo8.TextChanged
        clsUtiles.Validar_Decimales(tbxKilo8, 2)
    End Sub

    Private Sub tbxKilo9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxKilo9.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 9 kilo filter, identical to row 1.
    ''' </summary>
    Private Sub tbxKilo9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxKilo9.KeyPress
        Dim enterDecimal As Char = "."
        If tbxKilo9.Text.IndexOf(enterDecimal) = -1 Or e.KeyChar = "." = False Then
            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                'Capturamos el evento para que no acepte el caracter.
                e.Handled = True
            Else
                'Devolvemos el carácter capturado.
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        Else
            e.KeyChar = "" 'Si existe . anulamos el punto.
        End If
    End Sub

    ''' <summary>
    ''' Row 9 kilo default. Writing "0" here also triggers tbxKilo9_TextChanged.
    ''' </summary>
    Private Sub tbxKilo9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo9.LostFocus
        If tbxKilo9.Text = "" Or tbxKilo9.Text = "0" Then
            tbxKilo9.Text = "0"
        End If
    End Sub

    Private Sub tbxKilo9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxKilo9.TextChanged
        clsUtiles.Validar_Decimales(tbxKilo9, 2)
    End Sub

    Private Sub chkItem2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkItem2.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Same focus rule as row 1: a quantity still at "0" takes focus back from the check box while
    ''' it is checked.
    ''' </summary>
    Private Sub chkItem2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem2.LostFocus
        If chkItem2.Checked AndAlso tbxCantidad2.Text = "0" Then
            tbxCantidad2.Focus()
        End If
    End Sub

    Private Sub chkItem3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkItem3.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' If the user re-checks row 3 after its quantity was reset to "0" and tabs on, focus returns
    ''' to tbxCantidad3. Leaving that box still at "0" then clears the row again.
    ''' </summary>
    Private Sub chkItem3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem3.LostFocus
        If chkItem3.Checked AndAlso tbxCantidad3.Text = "0" Then
            tbxCantidad3.Focus()
        End If
    End Sub

    Private Sub chkItem4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkItem4.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 4 version of the zero-quantity focus rule.
    ''' </summary>
    Private Sub chkItem4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem4.LostFocus
        If chkItem4.Checked AndAlso tbxCantidad4.Text = "0" Then
            tbxCantidad4.Focus()
        End If
    End Sub

    Private Sub chkItem5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkItem5.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 5 version. A quantity of "" does not trigger it, because only "0" is compared.
    ''' </summary>
    Private Sub chkItem5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem5.LostFocus
        If chkItem5.Checked AndAlso tbxCantidad5.Text = "0" Then
            tbxCantidad5.Focus()
        End If
    End Sub

    Private Sub chkItem6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkItem6.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 6 version of the zero-quantity focus rule.
    ''' </summary>
    Private Sub chkItem6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem6.LostFocus
        If chkItem6.Checked AndAlso tbxCantidad6.Text = "0" Then
            tbxCantidad6.Focus()
        End If
    End Sub

    Private Sub chkItem7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkItem7.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 7 version of the zero-quantity focus rule.
    ''' </summary>
    Private Sub chkItem7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem7.LostFocus
        If chkItem7.Checked AndAlso tbxCantidad7.Text = "0" Then
            tbxCantidad7.Focus()
        End If
    End Sub

    Private Sub chkItem8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkItem8.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 8 version of the zero-quantity focus rule.
    ''' </summary>
    Private Sub chkItem8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem8.LostFocus
        If chkItem8.Checked AndAlso tbxCantidad8.Text = "0" Then
            tbxCantidad8.Focus()
        End If
    End Sub

    Private Sub chkItem9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkItem9.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 9 version of the zero-quantity focus rule.
    ''' </summary>
    Private Sub chkItem9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem9.LostFocus
        If chkItem9.Checked AndAlso tbxCantidad9.Text = "0" Then
            tbxCantidad9.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the responsible box moves on through clsUtiles.tab, continuing the path that began
    ''' at chkSeguimiento3.
    ''' </summary>
    Private Sub tbxResponsable_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxResponsable.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Row 1 reset, the same steps as the other quantity handlers. It rewrites the kilo box even if
    ''' a weight was typed, so a row with a weight but no quantity is dropped.
    ''' </summary>
    Private Sub tbxCantidad1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCantidad1.LostFocus
        If tbxCantidad1.Text = "" Or tbxCantidad1.Text = "0" Then
            tbxCantidad1.Text = "0"
            tbxKilo1.Text = 0
            ddlProducto1.SelectedValue = 0
            chkItem1.Checked = False
        End If
    End Sub
    Private Sub ddlReproceso_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlReproceso.SelectedIndexChanged
        ' Loading rebinds this list; under Mono the rebinding raises this event again.
        If bolCargandoReproceso Then Exit Sub
        ' Set before raising, so any SelectedIndexChanged the listener's reload causes returns at
        ' the check above.
        bolCargandoReproceso = True
        RaiseEvent evtCargarReproceso()
        ' Reset only after the raised event returns normally. It is not in a Finally block, so an
        ' exception from the listener leaves the flag True and later selections are ignored.
        bolCargandoReproceso = False
    End Sub

    ''' <summary>
    ''' Enter in a product list moves on through clsUtiles.tab instead of being left to the combo
    ''' box.
    ''' </summary>
    Private Sub ddlProducto1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlProducto1.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlProducto2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlProducto2.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlProducto3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlProducto3.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlProducto4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlProducto4.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlProducto5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlProducto5.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlProducto6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlProducto6.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlProducto7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlProducto7.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlProducto8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlProducto8.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlProducto9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlProducto9.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Unlike treatments 1 to 5, which jump through explicit Focus calls in KeyPress, treatments 6
    ''' and 7 handle Enter in KeyDown through clsUtiles.tab.
    ''' </summary>
    Private Sub chkTratamiento6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkTratamiento6.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub chkTratamiento7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkTratamiento7.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Enter in the treatment text moves on through clsUtiles.tab.
    ''' </summary>
    Private Sub tbxTratamiento_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxTratamiento.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Enter in the observation box moves on through clsUtiles.tab.
    ''' </summary>
    Private Sub tbxObservacion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxObservacion.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxN_Programa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxN_Programa.TextChanged

    End Sub

    ''' <summary>
    ''' Rows 10 and 11 have this lock toggle but no key filter, zero reset or Enter handler in this
    ''' form, unlike rows 1 to 9.
    ''' </summary>
    Private Sub chkItem10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem10.CheckedChanged
        If chkItem10.Checked = True Then
            tbxCantidad10.ReadOnly = False
            tbxCantidad10.BackColor = System.Drawing.Color.White
            tbxKilo10.ReadOnly = False
            tbxKilo10.BackColor = System.Drawing.Color.White
        Else
            tbxCantidad10.ReadOnly = True
            tbxCantidad10.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo10.ReadOnly = True
            tbxKilo10.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Row 11 lock toggle, the same white and yellow cue as the other rows.
    ''' </summary>
    Private Sub chkItem11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItem11.CheckedChanged
        If chkItem11.Checked = True Then
            tbxCantidad11.ReadOnly = False
            tbxCantidad11.BackColor = System.Drawing.Color.White
            tbxKilo11.ReadOnly = False
            tbxKilo11.BackColor = System.Drawing.Color.White
        Else
            tbxCantidad11.ReadOnly = True
            tbxCantidad11.BackColor = System.Drawing.Color.LightGoldenrodYellow
            tbxKilo11.ReadOnly = True
            tbxKilo11.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub
End Class
