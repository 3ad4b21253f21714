''' <summary>
''' A data-entry form for a guide document, with header fields and a product detail grid. It does no
''' saving or lookup itself; it raises events such as new, save, search, delete, totals and product
''' search for a listener to handle. ProcessCmdKey records a pending Enter in Saltar, and the grid's
''' CellValueChanged and CellLeave handlers read that flag to move the cursor. Every edit handler
''' sets bolCambio, and FormClosing checks it to offer a save. While bolInicial is True, the grid's
''' total-recalculating handlers do nothing.
''' </summary>
Public Class Frm_Ingreso_Guia
    ''' <summary>
    ''' Members follow grid column order, so Rechazado is 0 and Cantidad is 5; the handlers below
    ''' mostly use the raw numbers 0, 2, 4 and 5, which match these positions.
    ''' </summary>
    Enum ColGrid
        Rechazado
        Id
        CodComp
        IdProducto
        Descripcion
        Cantidad
    End Enum
#Region "Declaraciones"
    Public Event evtEditCell(col As Integer, row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(col As Integer, row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(chr As Char)
    Public Event evtInicioEdicion(col As Integer, row As Integer)
    Public Event evtBuscar()
    Public Event evtModificar()
    Public Event evtFiltro()
    Public Event evtCodProducto(col As Integer, row As Integer)
    Public Event evtTotalCantidad()
    Public Event evtBuscarProductos()
    Public Event evtModPrecio()
    Public Event evtImprimir()
    Public Event evtEliminar()

    ''' <summary>
    ''' While True, CellValueChanged and UserDeletedRow return without raising evtTotalCantidad, so
    ''' filling the grid from code does not recompute totals row by row.
    ''' </summary>
    Public bolInicial As Boolean
    Dim clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Set by ProcessCmdKey when Enter is pressed and reset at the start of every ProcessCmdKey
    ''' call; the grid handlers read it to tell an Enter-driven edit apart from other edits.
    ''' </summary>
    Dim Saltar As Boolean
    Dim decIva As Integer
    ''' <summary>
    ''' Dirty flag for the whole document; it is read on closing to decide whether to ask about
    ''' saving.
    ''' </summary>
    Public bolCambio As Boolean = False

#End Region
#Region "metodos de eventos"
    ''' <summary>
    ''' Cleared before evtNuevo is raised so a fresh document starts unchanged; if the listener then
    ''' changes field text, the TextChanged handlers set it again.
    ''' </summary>
    Private Sub btnNuevo_Click(sender As Object, e As EventArgs) Handles btnNuevo.Click
        bolCambio = False
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnGrabar_Click(sender As Object, e As EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        RaiseEvent evtBuscar()
    End Sub


    ''' <summary>
    ''' Both F4 and Enter (key code 13) start a search for the RUT entered.
    ''' </summary>
    Private Sub tbxCodRut_KeyDown(sender As Object, e As KeyEventArgs) Handles tbxCodRut.KeyDown
        Dim intKeyCode As Integer = e.KeyValue
        Select Case intKeyCode
            Case Keys.F4
                RaiseEvent evtBuscar()
            Case 13
                RaiseEvent evtBuscar()
        End Select
    End Sub
    ''' <summary>
    ''' ValoresRut returning True rejects the key by marking it handled; accepted keys are passed on
    ''' to the listener through evtKeyPress.
    ''' </summary>
    Private Sub tbxCodRut_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbxCodRut.KeyPress
        If clsUtiles.ValoresRut(e.KeyChar) = True Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub
    Private Sub tbxDocRef_KeyDown(sender As Object, e As KeyEventArgs) Handles tbxDocRef.KeyDown
        Dim intKeyCode As Integer = e.KeyValue
        Select Case intKeyCode
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub tbxDocRef_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbxDocRef.KeyPress
        ' Enter is neither rejected nor forwarded, leaving it to the KeyDown tab move; other keys
        ' are swallowed when SoloNumeros returns True, otherwise forwarded.
        If e.KeyChar = ControlChars.Cr Then

        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub
    ''' <summary>
    ''' After Enter the grid has already moved down, so Up returns to the row and Tab steps one
    ''' column right; Saltar is reset whether or not it was set.
    ''' </summary>
    Private Sub dtgPrincipal_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles dtgPrincipal.CellLeave
        If Saltar Then
            SendKeys.Send("{UP}")
            SendKeys.Send("{TAB}")
        End If
        Saltar = False
    End Sub
    Private Sub dtgPrincipal_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dtgPrincipal.CellValueChanged

        Try
            If Not bolInicial Then
                Dim ColIndex, RowIndex As Integer

                Select Case e.ColumnIndex
                    ' Only the Cantidad column reacts. An empty or "0" quantity puts the cursor
                    ' back on column 5 of the current row. Any other value recomputes totals and,
                    ' after Enter, jumps to column 2 of the next row; e.g. typing 3 in row 0 and
                    ' pressing Enter raises evtTotalCantidad, then selects cell (2, 1).
                    Case 5

                        Dim cod As Integer = 0
                        If Not e.RowIndex = -1 Then
                            If dtgPrincipal.Item(5, dtgPrincipal.CurrentCell.RowIndex).Value.ToString = "" Or dtgPrincipal.Item(5, dtgPrincipal.CurrentCell.RowIndex).Value.ToString = "0" Then
                                ColIndex = 5
                                RowIndex = dtgPrincipal.CurrentCell.RowIndex
                                dtgPrincipal.CurrentCell = dtgPrincipal.Item(ColIndex, RowIndex)
                            Else
                                RaiseEvent evtTotalCantidad()
                                If Saltar Then
                                    ' Cleared before the move, as in Frm_Control_Calidad: under Mono
                                    ' the move raises this event again for the same cell.
                                    Saltar = False
                                    ColIndex = 2
                                    RowIndex = dtgPrincipal.CurrentCell.RowIndex
                                    dtgPrincipal.CurrentCell = dtgPrincipal.Item(ColIndex, RowIndex + 1)
                                End If

                            End If
                        End If
                End Select
            End If
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Any move of the current cell counts as a change, including moves made from code.
    ''' </summary>
    Private Sub dtgPrincipal_CurrentCellChanged(sender As Object, e As EventArgs) Handles dtgPrincipal.CurrentCellChanged
        bolCambio = True
    End Sub

    Private Sub dtgPrincipal_DoubleClick(sender As Object, e As EventArgs) Handles dtgPrincipal.DoubleClick
        ' Only the CodComp (2) and Descripcion (4) columns open the product search.
        If dtgPrincipal.CurrentCell.ColumnIndex = 4 Or dtgPrincipal.CurrentCell.ColumnIndex = 2 Then
            RaiseEvent evtBuscarProductos()
        End If

    End Sub

    ''' <summary>
    ''' The grid reuses one TextBox editor across cells, so the handler is removed before it is
    ''' added to keep it attached once; an editor that is not a TextBox makes the cast throw and
    ''' gets no filter.
    ''' </summary>
    Private Sub dtgPrincipal_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles dtgPrincipal.EditingControlShowing

        Try
            Dim validar As TextBox
            validar = CType(e.Control, TextBox)
            RemoveHandler validar.KeyPress, AddressOf validar_KeypressNumero
            AddHandler validar.KeyPress, AddressOf validar_KeypressNumero
        Catch ex As Exception

        End Try

    End Sub

    Private Sub validar_KeypressNumero(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim Car As Char
        Dim ColIndex As Integer
        ColIndex = dtgPrincipal.CurrentCell.ColumnIndex

        Car = e.KeyChar

        ' Because the shared editor serves every column, only column 5 accepts digits and
        ' Backspace; ChrW(0) blanks every other keystroke, so "7" typed in column 2 is dropped as
        ' well as "a" typed in column 5.
        If Char.IsDigit(Car) = False And Car <> ChrW(Keys.Back) Then
            e.KeyChar = ChrW(0)
        Else
            If dtgPrincipal.CurrentCell.ColumnIndex <> 5 Then
                e.KeyChar = ChrW(0)
            End If
        End If

    End Sub


    Private Sub dtgPrincipal_KeyDown(sender As Object, e As KeyEventArgs) Handles dtgPrincipal.KeyDown
        Dim ColIndex, RowIndex As Integer
        Select Case e.KeyData
            ' F4 on columns 2 or 4 opens the product search, the same as a double click; Delete
            ' raises evtEliminar.
            Case Keys.F4
                If dtgPrincipal.CurrentCell.ColumnIndex = 4 Or dtgPrincipal.CurrentCell.ColumnIndex = 2 Then
                    RaiseEvent evtBuscarProductos()
                End If
            Case Keys.Delete
                RaiseEvent evtEliminar()

            Case Keys.Enter
                Select Case dtgPrincipal.CurrentCell.ColumnIndex
                    ' Enter is suppressed and replaced by Tab, so the cursor moves right instead
                    ' of down.
                    Case 0, 2, 4
                        e.SuppressKeyPress = True
                        SendKeys.Send("{TAB}")
                    ' Only handled further when Cantidad is the grid's last column; both inner
                    ' branches send Tab and differ only in whether the Enter keypress itself is
                    ' suppressed.
                    Case ColGrid.Cantidad
                        ColIndex = 2
                        RowIndex = dtgPrincipal.CurrentCell.RowIndex - 1

                        If dtgPrincipal.CurrentCell.ColumnIndex = dtgPrincipal.ColumnCount - 1 Then
                            If IsDBNull(dtgPrincipal.Item(5, dtgPrincipal.CurrentCell.RowIndex)) Then
                                If (dtgPrincipal.Item(5, dtgPrincipal.CurrentCell.RowIndex).Value.ToString = "" Or dtgPrincipal.Item(5, dtgPrincipal.CurrentCell.RowIndex).Value.ToString = "0") Then
                                    e.SuppressKeyPress = False
                                    SendKeys.Send("{TAB}")
                                Else
                                    e.SuppressKeyPress = True
                                    SendKeys.Send("{TAB}")
                                End If

                            End If
                        End If

                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Enter moves focus on through clsUtiles.tab, as in the other header fields.
    ''' </summary>
    Private Sub dtpFechaCompromiso_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpFechaCompromiso.KeyDown
        Dim intKeyCode As Integer = e.KeyValue
        Select Case intKeyCode

            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub


    Private Sub tbxGlosa_KeyDown(sender As Object, e As KeyEventArgs) Handles tbxGlosa.KeyDown
        Dim intKeyCode As Integer = e.KeyValue
        Select Case intKeyCode

            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtpFecha_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpFecha.KeyDown
        Dim intKeyCode As Integer = e.KeyValue
        Select Case intKeyCode

            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtpFecha_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dtpFecha.KeyPress
        ' KeyPress comes after KeyDown, so after the tab move focus is sent straight to the RUT
        ' box.
        If e.KeyChar = ControlChars.Cr Then
            tbxCodRut.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A "." typed on columns 2 or 4 is blanked before it reaches the cell.
    ''' </summary>
    Private Sub dtgPrincipal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dtgPrincipal.KeyPress
        Dim strChar As String = e.KeyChar.ToString
        Select Case strChar
            Case "."
                If dtgPrincipal.CurrentCell.ColumnIndex = 4 Or dtgPrincipal.CurrentCell.ColumnIndex = 2 Then
                    e.KeyChar = Chr(0)
                End If

        End Select
    End Sub

    Private Sub btnCambio_Click(sender As Object, e As EventArgs)
        RaiseEvent evtModPrecio()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub dtgPrincipal_UserDeletedRow(sender As Object, e As DataGridViewRowEventArgs) Handles dtgPrincipal.UserDeletedRow
        ' After the user removes a row, totals are recomputed unless the grid is being loaded.
        If Not bolInicial Then
            RaiseEvent evtTotalCantidad()
        End If
    End Sub

    ''' <summary>
    ''' The context-menu delete goes through the same evtEliminar as the Delete key.
    ''' </summary>
    Private Sub cmsEliminarDet_Click(sender As Object, e As EventArgs) Handles cmsEliminarDet.Click
        RaiseEvent evtEliminar()
    End Sub
#End Region

    ''' <summary>
    ''' This runs in FormClosing, so the close can be cancelled. A Yes answer raises evtGrabar while
    ''' the form is still open; a save clears bolCambio, and a refused one leaves it set and keeps the
    ''' form open with the changes.
    ''' </summary>
    Private Sub Frm_Ingreso_Guia_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only when something changed and saving is enabled; a No answer lets
        ' the form close without saving.
        If bolCambio And btnGrabar.Enabled Then
            If MsgBox(My.Resources.Mensajes.msgGuardar, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                RaiseEvent evtGrabar()
                e.Cancel = bolCambio
            End If
        End If
    End Sub


    ''' <summary>
    ''' Each header control's change marks the document dirty, including changes set from code.
    ''' </summary>
    Private Sub tbxDocRef_TextChanged(sender As Object, e As EventArgs) Handles tbxDocRef.TextChanged
        bolCambio = True
    End Sub


    Private Sub tbxCodRut_TextChanged(sender As Object, e As EventArgs) Handles tbxCodRut.TextChanged
        bolCambio = True
    End Sub

    Private Sub dtpFechaCompromiso_ValueChanged(sender As Object, e As EventArgs) Handles dtpFechaCompromiso.ValueChanged
        bolCambio = True
    End Sub

    Private Sub tbxGlosa_TextChanged(sender As Object, e As EventArgs) Handles tbxGlosa.TextChanged
        bolCambio = True
    End Sub

    Private Sub dtpFecha_ValueChanged(sender As Object, e As EventArgs) Handles dtpFecha.ValueChanged
        bolCambio = True
    End Sub

    Private Sub tbxCantidad_TextChanged(sender As Object, e As EventArgs) Handles tbxCantidad.TextChanged
        bolCambio = True
    End Sub

    Private Sub dtgPrincipal_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgPrincipal.CellContentClick
        Select Case e.ColumnIndex
            ' Column 0 is toggled by hand: a value of 1 becomes 0, and any other value becomes 1.
            Case 0
                If dtgPrincipal.Item(e.ColumnIndex, e.RowIndex).Value = 1 Then
                    dtgPrincipal.Item(e.ColumnIndex, e.RowIndex).Value = 0
                Else
                    dtgPrincipal.Item(e.ColumnIndex, e.RowIndex).Value = 1
                End If
        End Select
    End Sub

    Private Sub tbxNGuia_KeyDown(sender As Object, e As KeyEventArgs) Handles tbxNGuia.KeyDown
        Dim intKeyCode As Integer = e.KeyValue
        Select Case intKeyCode

            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub
    ''' <summary>
    ''' Runs before the focused control sees the key. Enter only raises Saltar and returns False, so
    ''' the control still handles Enter normally. Escape also returns False, skipping base
    ''' processing. Every other key clears Saltar and goes through the base method.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        Saltar = False
        Select Case keyData
            Case Keys.Enter
                Saltar = True

            Case Keys.Escape

            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function

    Private Sub Frm_Ingreso_Guia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the paServicio_Sel table of the DtsODBC dataset once, when the form first loads.
        Me.PaServicio_SelTableAdapter.Fill(Me.DtsODBC.paServicio_Sel)
    End Sub
End Class
