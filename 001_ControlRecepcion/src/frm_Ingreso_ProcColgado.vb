' Data-entry form for a document header (RUT code, reference document, date) and a detail grid of
' products with quantity and a Viga column. The form does no data work itself: buttons, keys and
' grid edits become public events for an outside handler. The Saltar flag ties ProcessCmdKey to
' the grid handlers. An Enter press sets it, and then the grid either jumps from Cantidad to Viga
' or undoes the grid's own move down a row. Only digits reach the Cantidad cell, and the row count
' is capped by clsParametros.CantDetGuia.
Imports clsConector
Public Class frm_Ingreso_ProcColgado

    Dim clsUtiles As New Cls_Utiles
    Dim Saltar As Boolean
    Dim decIva As Integer
    ''' <summary>
    ''' Column indexes of dtgPrincipal. Some handlers also use the literals 3, 4 and 6 for
    ''' Descripcion, Cantidad and Viga, so reordering the columns means changing both.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        IdProduto = 1
        COD_COMPUESTO = 2
        Descripcion = 3
        Cantidad = 4
        Id_Viga = 5
        Viga = 6
        Id_ProcAux = 7
    End Enum


#Region "Eventos"

    Public Event evtErrorDatosEntrada(ByVal col As Integer, ByVal row As Integer)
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
    Public Event evtTotalCantidad()
    Public Event evtBuscarProductos()
    Public Event evtModPrecio()
    Public Event evtImprimir()
    Public Event evtSetearCliente()
    Public Event evtEliminar()

#End Region

    Public Property Iva() As Integer
        Get
            Return decIva
        End Get
        Set(ByVal value As Integer)
            decIva = value
        End Set
    End Property


#Region "Eventos Controles"

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub
    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub
    ''' <summary>
    ''' Closes the form directly; evtCancelar is not raised here.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        RaiseEvent evtBuscar()
    End Sub
    Private Sub tbxCodRut_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCodRut.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtBuscar()
            Case Keys.Enter
                RaiseEvent evtBuscar()
        End Select
    End Sub
    ''' <summary>
    ''' The key is swallowed when clsUtiles.ValoresRut returns True; otherwise it is passed on
    ''' through evtKeyPress.
    ''' </summary>
    Private Sub tbxCodRut_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCodRut.KeyPress
        If clsUtiles.ValoresRut(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub
    ''' <summary>
    ''' Enter with a non-empty reference raises evtFiltro before moving on. An empty reference shows
    ''' a message and keeps focus in the box.
    ''' </summary>
    Private Sub tbxDocRef_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDocRef.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                If tbxDocRef.Text <> "" Then
                    RaiseEvent evtFiltro()
                    clsUtiles.tab(e)
                Else
                    MsgBox(My.Resources.Mensajes.msgFaltaDocref, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    tbxDocRef.Focus()
                End If
        End Select
    End Sub
    Private Sub tbxDocRef_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxDocRef.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub
    ''' <summary>
    ''' When the cell is left after an Enter, the grid has already moved down a row. UP returns to
    ''' the row and TAB goes to the next cell. Saltar is cleared afterwards so only one Enter is
    ''' compensated.
    ''' </summary>
    Private Sub dtgPrincipal_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellLeave
        If Saltar Then
            SendKeys.Send("{UP}")
            SendKeys.Send("{TAB}")
        End If
        Saltar = False
    End Sub
    Private Sub dtgPrincipal_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellValueChanged

        ' Column 3 is Descripcion, so an edited description is handed out as a product code
        ' lookup.
        Select Case e.ColumnIndex
            Case 3
                RaiseEvent evtCodProducto(e.ColumnIndex, e.RowIndex)

            Case 4
                ' An empty or "0" quantity puts the current cell back on Cantidad of the same row,
                ' so the user stays there.
                If dtgPrincipal.Item(4, dtgPrincipal.CurrentCell.RowIndex).Value.ToString = "" Or dtgPrincipal.Item(4, dtgPrincipal.CurrentCell.RowIndex).Value.ToString = "0" Then
                    Dim col As Integer = 4
                    Dim row As Integer = dtgPrincipal.CurrentCell.RowIndex
                    dtgPrincipal.CurrentCell = dtgPrincipal.Item(col, row)
                Else
                    ' A valid quantity refreshes the total first. If the edit was ended by Enter,
                    ' focus jumps to column 6 (Viga) of the same row.
                    RaiseEvent evtTotalCantidad()
                    If Saltar Then
                        ' Cleared before the move, as in Frm_Control_Calidad: under Mono the move
                        ' raises this event again for the same cell.
                        Saltar = False
                        Dim col As Integer = 6
                        Dim row As Integer = dtgPrincipal.CurrentCell.RowIndex
                        dtgPrincipal.CurrentCell = dtgPrincipal.Item(col, row)
                    End If
                End If
        End Select
    End Sub
    ''' <summary>
    ''' The grid reuses its editing control, so the handler is removed before it is added. This
    ''' keeps a single validar_KeypressNumero attached however many times editing starts.
    ''' </summary>
    Private Sub dtgPrincipal_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dtgPrincipal.EditingControlShowing
        Dim masked As TextBox
        masked = CType(e.Control, System.Windows.Forms.TextBox)
        RemoveHandler masked.KeyPress, AddressOf validar_KeypressNumero
        AddHandler masked.KeyPress, AddressOf validar_KeypressNumero


    End Sub

    Private Sub validar_KeypressNumero(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim Columna As Integer = dtgPrincipal.CurrentCell.ColumnIndex
        Dim caracter As Char
        caracter = e.KeyChar
        ' Any key other than a digit or Backspace becomes ChrW(0) and is dropped. Digits and
        ' Backspace are also dropped outside Cantidad, so typing in other text cells of the grid
        ' is blocked.
        If Char.IsDigit(caracter) = False And caracter <> ChrW(Keys.Back) Then
            e.KeyChar = ChrW(0)
        ElseIf dtgPrincipal.CurrentCell.ColumnIndex <> ColGrid.Cantidad Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub dtgPrincipal_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dtgPrincipal.UserAddedRow
        Dim fg As New frmPrincipal
        ' RowCount includes the grid's empty new-row line. For example, with CantDetGuia at 5, the
        ' added row that brings RowCount to 6 turns off further additions.
        If e.Row.DataGridView.RowCount > clsParametros.CantDetGuia Then
            Me.dtgPrincipal.AllowUserToAddRows = False
        End If
    End Sub
    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown

        Select Case e.KeyValue
            Case Keys.F4
                ' KeyValue ignores modifiers, so the KeyData test makes only a bare F4 open the
                ' product search, not Shift+F4 or Ctrl+F4.
                If dtgPrincipal.CurrentCell.ColumnIndex = ColGrid.Descripcion Then
                    If e.KeyData = Keys.F4 Then
                        RaiseEvent evtBuscarProductos()
                    End If
                End If
            Case Keys.Enter
                Select Case dtgPrincipal.CurrentCell.ColumnIndex
                    Case ColGrid.Cantidad
                        ' Convert.ToString turns a Nothing value into "", so an untouched cell
                        ' counts as empty. An empty or zero quantity makes Enter type a 0 into the
                        ' cell instead of moving on.
                        If Convert.ToString(dtgPrincipal.Item(4, dtgPrincipal.CurrentCell.RowIndex).Value) <> "" And Convert.ToString(dtgPrincipal.Item(4, dtgPrincipal.CurrentCell.RowIndex).Value) <> "0" Then
                            clsUtiles.tab(e)
                        Else
                            e.SuppressKeyPress = False
                            SendKeys.Send("{0}")
                        End If
                    ' In Descripcion and Viga, Enter is passed to clsUtiles.tab like the header
                    ' fields; other columns get no special Enter handling.
                    Case ColGrid.Descripcion, ColGrid.Viga
                        clsUtiles.tab(e)
                End Select

        End Select
    End Sub
    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        If dtgPrincipal.CurrentCell.ColumnIndex = ColGrid.Descripcion Then
            RaiseEvent evtBuscarProductos()
        End If
    End Sub
    Private Sub dtpFecha_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFecha.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    ''' <summary>
    ''' Removing rows changes the quantity total, so listeners are asked to recompute it.
    ''' </summary>
    Private Sub dtgPrincipal_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles dtgPrincipal.RowsRemoved
        RaiseEvent evtTotalCantidad()
    End Sub
    Private Sub btnCambio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtModPrecio()
    End Sub
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtImprimir()
    End Sub
    Private Sub ddlViga_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlViga.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub tbxCodRut_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCodRut.TextChanged
        ' Clearing the RUT box raises evtSetearCliente.
        If tbxCodRut.Text = "" Then RaiseEvent evtSetearCliente()
    End Sub
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub
    Private Sub tbxCantidad_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantidad.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub
    Private Sub tbxCantidad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCantidad.TextChanged
    End Sub


    ''' <summary>
    ''' Runs before the focused control sees the key. Saltar is reset on every command key and set
    ''' only for Enter. Escape returns False without calling the base class, so no command handling
    ''' happens for it here. Enter falls through the Select and also returns False, so the grid and
    ''' text boxes still get their KeyDown for it.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean

        Saltar = False
        Select Case keyData
            Case Keys.Escape
                Return False
            Case Keys.Enter
                Saltar = True
            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function
#End Region


End Class
