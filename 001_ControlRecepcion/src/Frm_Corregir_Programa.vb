Public Class Frm_Corregir_Programa
    ''' <summary>
    ''' These events are the form's only outlet for its actions: the handlers below do no data work
    ''' themselves and raise them, passing the grid column and row where a cell is involved.
    ''' </summary>
    Event evtNuevo()
    Event evtGrabar()
    Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Event evtCancelar()
    Event evtKeyPress(ByVal chr As Char)
    Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Event evtBuscar()
    Event evtModificar()
    Event evtFiltro()
    Event evtCodProducto(ByVal col As Integer, ByVal row As Integer)
    Event evtTotalCantidad()
    Event evtBuscarProductos()
    Event evtEditar(ByVal col As Integer, ByVal row As Integer)
    Event evtAgregar()
    Event evtImprimir()
    Event evtGuardar()
    Event evtAyudaPrograma()

    ''' <summary>
    ''' Set by ProcessCmdKey when Enter is pressed and read in dtgPrincipal_CellLeave to move the
    ''' selection after an edit; every other command key clears it.
    ''' </summary>
    Dim Saltar As Boolean
    ''' <summary>
    ''' Each member's value is used directly as a dtgPrincipal column index, so the order here must
    ''' match the grid's column order (Id = 0 through Servicio = 18).
    ''' </summary>
    Enum ColGrid
        Id                    '0
        Seleccionar           '1
        FECHA                 '2
        NRO_GUIA              '3
        Nombre_Fantasia       '4
        LINEA                 '5
        COD_COMP              '6
        DESCRIPCION           '7
        DOC_REFERENCIA        '8
        FECHA_COMPROMISO      '9
        TOTAL                 '10
        Id_Cliente            '11
        Id_Product0           '12
        Id_Programa           '13
        Turno                 '14
        CantColgado           '15
        Comentario            '16
        FechaPrg              '17
        Servicio              '18
    End Enum

    ''' <summary>
    ''' True marks every row and False unmarks them, raised from the context menu items below.
    ''' </summary>
    Event evtMarcar(ByVal bolMarcar As Boolean)

    Dim clsUtiles As New Cls_Utiles

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtBuscar()
    End Sub

    Private Sub tbxNPrograma_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNPrograma.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtAyudaPrograma()
        End Select
    End Sub

    ''' <summary>
    ''' Enter with text raises evtFiltro and Enter on an empty box raises evtAyudaPrograma; for
    ''' other keys, when clsUtiles.SoloNumeros returns True the key is swallowed, otherwise it is
    ''' forwarded through evtKeyPress.
    ''' </summary>
    Private Sub tbxNPrograma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNPrograma.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If tbxNPrograma.Text.Trim <> "" Then
                RaiseEvent evtFiltro()
            Else
                RaiseEvent evtAyudaPrograma()
            End If
        Else
            If clsUtiles.SoloNumeros(e.KeyChar) = True Then
                e.Handled = True
            Else
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        RaiseEvent evtAgregar()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub btnBuscarPrograma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarPrograma.Click
        RaiseEvent evtAyudaPrograma()
    End Sub

    ''' <summary>
    ''' Holds the TOTAL cell's value from when editing began, so dtgPrincipal_CellValueChanged can
    ''' put it back.
    ''' </summary>
    Dim intValor As Integer
    ''' <summary>
    ''' Only the TOTAL column is captured; CInt turns the cell value into the integer that may later
    ''' be restored.
    ''' </summary>
    Private Sub dtgPrincipal_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dtgPrincipal.CellBeginEdit
        Select Case dtgPrincipal.CurrentCell.ColumnIndex
            Case ColGrid.TOTAL
                intValor = CInt(dtgPrincipal.Item(ColGrid.TOTAL, dtgPrincipal.CurrentCell.RowIndex).Value)
        End Select
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtgPrincipal_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellContentClick
        ' The row count check keeps an empty grid from raising evtEditar; clicks in any column
        ' other than Seleccionar are ignored.
        If dtgPrincipal.Rows.Count > 0 AndAlso dtgPrincipal.CurrentCell.ColumnIndex = ColGrid.Seleccionar Then
            RaiseEvent evtEditar(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
        End If
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        RaiseEvent evtGuardar()
    End Sub

    Private Sub ddlTurno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlTurno.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' The column comes from CurrentCell, not from e. For example, with CantColgado 5 and a
    ''' previous TOTAL of 10, typing 3 shows the message and restores 10. Writing 10 back raises
    ''' this event again, but 10 is not below 5, so it stops there.
    ''' </summary>
    Private Sub dtgPrincipal_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dtgPrincipal.CellValueChanged

        Select Case dtgPrincipal.CurrentCell.ColumnIndex


            Case ColGrid.TOTAL

                If dtgPrincipal.Item(ColGrid.TOTAL, dtgPrincipal.CurrentCell.RowIndex).Value < dtgPrincipal.Item(ColGrid.CantColgado, dtgPrincipal.CurrentCell.RowIndex).Value Then
                    MsgBox(My.Resources.Mensajes.msgValormayorColgado, MsgBoxStyle.Information, My.Resources.Mensajes.msgMensaje)
                    dtgPrincipal.Item(ColGrid.TOTAL, dtgPrincipal.CurrentCell.RowIndex).Value = intValor
                End If

        End Select
    End Sub

    ''' <summary>
    ''' With Saltar set, the Enter that ended the edit is followed by Up then Tab, so focus returns
    ''' to the edited row and moves one cell right.
    ''' </summary>
    Private Sub dtgPrincipal_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellLeave

        Select Case e.ColumnIndex
            Case ColGrid.FECHA_COMPROMISO


                Try
                    ' An invalid FECHA_COMPROMISO value exits before Saltar is cleared, so the
                    ' flag stays set until the next command key resets it.
                    If IsDate(dtgPrincipal.Item(e.ColumnIndex, e.RowIndex).Value) = False Then
                        MsgBox(My.Resources.Mensajes.msgFechaMalIngresada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        Exit Sub
                    End If

                    If Saltar Then
                        SendKeys.Send("{UP}")
                        SendKeys.Send("{TAB}")
                    End If
                    Saltar = False
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End Try

            Case Else
                If Saltar Then
                    SendKeys.Send("{UP}")
                    SendKeys.Send("{TAB}")
                End If
                Saltar = False
        End Select

    End Sub

    ''' <summary>
    ''' Attached to the grid's editing TextBox. Keys are blocked by replacing them with ChrW(0).
    ''' TOTAL accepts digits and Backspace. FECHA_COMPROMISO also accepts '-', ':' and space.
    ''' Seleccionar and Comentario are unrestricted. Every other column accepts only Enter.
    ''' </summary>
    Private Sub validar_KeypressNumero(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim validar As Integer
        Dim validarLetra As Char

        validar = dtgPrincipal.CurrentCell.ColumnIndex
        validarLetra = e.KeyChar
        Select Case dtgPrincipal.CurrentCell.ColumnIndex

            Case ColGrid.TOTAL

                If Not Char.IsDigit(validarLetra) And Not validarLetra = ChrW(Keys.Back) Then
                    e.KeyChar = ChrW(0)
                End If

            Case ColGrid.FECHA_COMPROMISO

                If Not Char.IsDigit(validarLetra) And Not validarLetra = ChrW(Keys.Back) And Not validarLetra = "-" And Not validarLetra = ":" And Not validarLetra = " "c Then
                    e.KeyChar = ChrW(0)
                End If


            Case ColGrid.Seleccionar
            Case ColGrid.Comentario
            Case Else
                If validarLetra <> ChrW(Keys.Enter) Then
                    e.KeyChar = ChrW(0)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' The grid reuses its editing control, so the handler is removed before it is added again;
    ''' this keeps validar_KeypressNumero attached exactly once per control.
    ''' </summary>
    Private Sub dtgPrincipal_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dtgPrincipal.EditingControlShowing
        Dim txt As TextBox
        txt = CType(e.Control, TextBox)

        RemoveHandler txt.KeyPress, AddressOf validar_KeypressNumero
        AddHandler txt.KeyPress, AddressOf validar_KeypressNumero

    End Sub

    ''' <summary>
    ''' Enter and Escape skip the base implementation and return False, the function's default
    ''' value, so they continue to normal key handling; only Enter leaves Saltar set.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Saltar = False
        Select Case keyData
            Case Keys.Enter
                Saltar = True
            Case Keys.Escape

            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function

    Private Sub MarcarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarcarTodoToolStripMenuItem.Click
        RaiseEvent evtMarcar(True)
    End Sub

    Private Sub DesmarcarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesmarcarTodoToolStripMenuItem.Click
        RaiseEvent evtMarcar(False)
    End Sub

    ''' <summary>
    ''' Enter on the date picker is passed to clsUtiles.tab, the same handling used for the grid and
    ''' the shift combo.
    ''' </summary>
    Private Sub dtpFechaPrograma_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFecha.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub



End Class
