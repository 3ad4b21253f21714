''' <summary>
''' A Windows Forms screen for entering and adjusting a grid of program lines. It does no loading or
''' saving itself: its buttons and keys raise public events (filter, save, print, close, edit,
''' shift) for an outside listener to act on. Grid cells are addressed through the ColGrid ordinals.
''' A KeyPress filter is attached to each editing control as it appears, so each column only accepts
''' certain keys, and TOTAL is capped at Total_Guia. ProcessCmdKey records in Saltar whether the
''' last key was Enter, and the grid's CellLeave and CellValueChanged handlers read that flag to
''' decide whether to steer the caret with SendKeys.
''' </summary>
Public Class Frm_Ingreso_Programa

#Region "Declaración de Eventos públicos "

    Public Enum TECLA
        Enter = 13
    End Enum

    ''' <summary>
    ''' Each value is a column index in dtgPrincipal, so the enum must follow the grid's column
    ''' order. DataError and CellContentClick use the literals 9 and 1 instead, so those must change
    ''' together with FECHA_COMPROMISO and Seleccionar.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        Seleccionar = 1
        FECHA = 2
        NRO_GUIA = 3
        Nombre_Fantasia = 4
        LINEA = 5
        COD_COMP = 6
        DESCRIPCION = 7
        DOC_REFERENCIA = 8
        FECHA_COMPROMISO = 9
        TOTAL = 10
        Id_Cliente = 11
        Id_Product0 = 12
        Total_Guia = 13
        Prioridad = 14
        Id_Det = 15
        Comentario = 16
        Servicio = 17
    End Enum

    'Control de Errores
    Public Event evtErrorDatosEntrada(ByVal col As Integer, ByVal row As Integer)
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
    Public Event evtEditar(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCerrar()
    Public Event evtImprimir()
    Public Event evtTurno()

#End Region

#Region "Propiedades Públicas"

    Private decIva As Integer
    Public Property Iva() As Integer
        Get
            Return decIva
        End Get
        Set(ByVal Value As Integer)
            decIva = Value
        End Set
    End Property

#End Region

    Private clsUtiles As New Cls_Utiles 'Clase de funciones varias
    ''' <summary>
    ''' ProcessCmdKey clears this on every key and sets it only for Enter. The grid handlers use it
    ''' to tell an Enter-driven cell exit from a mouse or Tab exit, and clear it once they have
    ''' acted.
    ''' </summary>
    Private Saltar As Boolean    '  Usada para Cuando se  Preciona Enter

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCerrar()
    End Sub

    Private Sub dtgPrincipal_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellLeave

        Select Case (e.ColumnIndex)

            Case ColGrid.FECHA_COMPROMISO
                Try
                    ' A bad date shows a message and returns before the caret move, so Saltar
                    ' keeps its value. CellLeave cannot cancel the leave, so the caret still moves
                    ' to the new cell.
                    If Not IsDate(dtgPrincipal(e.ColumnIndex, e.RowIndex).Value) Then

                        MsgBox(My.Resources.Mensajes.msgFechaMalIngresada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        Exit Sub
                    Else
                        ' After Enter the grid has already stepped down a row, so {UP} then {TAB}
                        ' returns to the original row one column to the right. This makes Enter
                        ' behave like Tab.
                        If Saltar Then
                            SendKeys.Send("{UP}")
                            SendKeys.Send("{TAB}")
                        End If
                        Saltar = False
                    End If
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

    Private Sub dtgPrincipal_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellValueChanged

        ' This runs only while the caret sits in TOTAL and no Enter is pending. For example, with
        ' Total_Guia 50, typing 70 resets the cell to 50 and warns. That reset raises this event
        ' again, where 50 is not greater than 50, so TAB is sent. Typing 30 just sends TAB.
        If dtgPrincipal.CurrentCell.ColumnIndex = ColGrid.TOTAL Then

            If Not Saltar Then
                If e.ColumnIndex = ColGrid.TOTAL Then
                    If dtgPrincipal.Item(ColGrid.TOTAL, e.RowIndex).Value() > dtgPrincipal.Item(ColGrid.Total_Guia, e.RowIndex).Value() Then
                        dtgPrincipal.Item(ColGrid.TOTAL, e.RowIndex).Value() = dtgPrincipal.Item(ColGrid.Total_Guia, e.RowIndex).Value()
                        MsgBox(My.Resources.msgProceso.msgCantidadNoCoinciden, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Else
                        SendKeys.Send("{TAB}")
                    End If

                Else
                    SendKeys.Send("{TAB}")
                End If
            End If

        End If
    End Sub

    Private Sub ddlTurno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlTurno.KeyDown

        Select Case e.KeyData

            Case Keys.Insert

                ' Builds a Cls_Mantenedor_Turno bound to this form, then raises evtTurno when
                ' Insert is pressed on the shift list.
                Dim clsTurno As New Cls_Mantenedor_Turno(Me)
                RaiseEvent evtTurno()

        End Select

    End Sub

    Private Sub ddlVendedor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlTurno.KeyPress
        ' Enter on ddlTurno ends the header chain by moving focus into the grid.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            dtgPrincipal.Focus()

        End If
    End Sub

    Private Sub dtpFechaTermino_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpFechaTermino.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            ' The filter is raised before focus moves on, so the listener sees the end date just
            ' entered.
            RaiseEvent evtFiltro()
            ddlTurno.Focus()
        End If

    End Sub

    Private Sub dtpFecha_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFecha.KeyDown

    End Sub

    Private Sub dtpFecha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpFecha.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            ' Header order on Enter is dtpFecha, then dtpFechaTermino, then ddlTurno, then the
            ' grid. Each date raises evtFiltro as it is confirmed.
            RaiseEvent evtFiltro()
            dtpFechaTermino.Focus()

        End If

    End Sub

    Private Sub validar_KeypressNumero(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Dim colActual As Integer = dtgPrincipal.CurrentCell.ColumnIndex

        Select Case dtgPrincipal.CurrentCell.ColumnIndex
            Case ColGrid.TOTAL
                ' TOTAL accepts only digits and backspace (ChrW(8)). Any other key is replaced, so
                ' no character is inserted.
                If (Not Char.IsDigit(e.KeyChar)) And e.KeyChar <> Microsoft.VisualBasic.ChrW(8) Then
                    e.KeyChar = ""
                End If
            Case ColGrid.FECHA_COMPROMISO
                ' Date cells also allow '-', ':' and space, so both a date and a time can be
                ' typed.
                If (Not Char.IsDigit(e.KeyChar)) And e.KeyChar <> Microsoft.VisualBasic.ChrW(8) And e.KeyChar <> "-" And e.KeyChar <> ":" And e.KeyChar <> Microsoft.VisualBasic.ChrW(32) Then
                    e.KeyChar = ""
                End If
            Case ColGrid.Comentario
                'se puede ingresar cualquier cosa
            Case Else
                ' Columns not listed above accept no typing at all.
                e.KeyChar = ""
        End Select

    End Sub

    Private Sub dtgPrincipal_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dtgPrincipal.EditingControlShowing

        Dim W_Valor As TextBox = CType(e.Control, TextBox)
        ' The grid can reuse one TextBox across cells, so removing the handler before adding it
        ' keeps exactly one subscription. The cast assumes every editable column uses a text box
        ' editor.
        RemoveHandler W_Valor.KeyPress, AddressOf validar_KeypressNumero
        AddHandler W_Valor.KeyPress, AddressOf validar_KeypressNumero

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        RaiseEvent evtFiltro()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub dtgPrincipal_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellContentClick

        Dim K As Integer = e.RowIndex

        ' RowIndex -1 is the header row. Only clicks inside Seleccionar raise evtEditar, passing
        ' the current cell's column and row.
        If e.RowIndex <> -1 Then
            ' Column 1 is Seleccionar.
            If dtgPrincipal.CurrentCell.ColumnIndex = 1 Then
                RaiseEvent evtEditar(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
            End If
        End If

    End Sub

    Private Sub dtpFechaPrograma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Select Case e.KeyChar
            ' Enter on the program date moves focus to dtpFecha.
            Case Chr(Keys.Enter)

                dtpFecha.Focus()

        End Select
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                ' Suppressing the key stops the grid's own move down. The queued TAB moves one
                ' column right instead.
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
        End Select

    End Sub

    Private Sub tbxNPrograma_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNPrograma.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                ' Enter in the program number field moves focus to the first child control of
                ' dtpFechaPrograma.
                dtpFechaPrograma.Controls(0).Focus()

        End Select
    End Sub


    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Saltar = False

        ' Enter and Escape skip the base call and fall off the end of the function, which returns
        ' False. The key is therefore not consumed as a command and reaches the focused control.
        ' Enter also leaves Saltar set to True.
        Select Case keyData
            Case Keys.Enter
                Saltar = True
                Exit Select
            Case Keys.Escape

            Case Else

                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function

    Private Sub dtgPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtgPrincipal.KeyPress

        Dim chr As Char = e.KeyChar
        Select Case chr.ToString
            ' Carriage return arriving as a character in the grid triggers the same {UP} then
            ' {TAB} step used on cell exit.
            Case Microsoft.VisualBasic.Chr(13)
                SendKeys.Send("{UP}")
                SendKeys.Send("{TAB}")
        End Select

    End Sub

    Private Sub dtgPrincipal_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dtgPrincipal.DataError
        ' Only conversion failures in the date column produce a message. Data errors in other
        ' columns are handled silently.
        Select Case e.ColumnIndex
            Case 9 'FECHA_COMPROMISO
                MsgBox(My.Resources.Mensajes.msgFechaMalIngresada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
        End Select
    End Sub


    Private Sub Frm_Ingreso_Programa_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        ' This enforces a minimum size of 852 by 458 once the user finishes dragging. Smaller
        ' sizes snap back to the minimum on each side separately.
        If Me.Width < 852 Then
            Me.Width = 852
        End If

        If Me.Height < 458 Then
            Me.Height = 458
        End If
    End Sub
End Class
