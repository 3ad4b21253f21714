Imports Controles

Public Class Frm_Ingreso_Descolgado

#Region "Declaraciones"
    ''' <summary>
    ''' These values must match the grid's column order. Other code uses the raw indexes 7, 9, 10 and
    ''' 11 for Cantidad_Descol, Kilo_Descol, Reproceso and Motivo.
    ''' </summary>
    Public Enum ColGrid
        Seleccionar = 0
        Id = 1
        Viga = 2
        NRO_PROGRAMA = 3
        COD_COMP = 4
        Nombre_Fantasia = 5
        DESCRIPCION = 6
        Cantidad_Descol = 7
        Cant_Colgada = 8
        Kilo_Descol = 9
        Reproceso = 10
        Motivo = 11
        Id_Programa = 12
        Id_Producto = 13
        turnoDesColgado = 14
    End Enum

    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtBuscar()
    Public Event evtModificar()
    Public Event evtImprimir()
    Public Event evtFiltro()
    Public Event evtCodProducto(ByVal col As Integer, ByVal row As Integer)
    Public Event evtBuscarProductos()
    Public Event evtEditar(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCargarGrilla()
    Public Event evtAyudaPrograma()
    Public Event evtTotalCantidad(ByVal suma As Integer)

    Private clsUtiles As New Cls_Utiles
    Private Saltar As Boolean

    ''' <summary>
    ''' Set by the caller around grid loads; read in CellValueChanged.
    ''' </summary>
    Public bolInicial As Boolean

#End Region


#Region "Eventos del Formulario"
#End Region

#Region "Metodos Publicos"
#End Region

#Region "Metodos Privados"
#End Region

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        RaiseEvent evtAyudaPrograma()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub tbxNPrograma_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNPrograma.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtAyudaPrograma()
        End Select
    End Sub


    ''' <summary>
    ''' Enter searches when a programme number is typed and opens the programme help when the box is
    ''' empty. A key for which SoloNumeros returns True is discarded; any other key is forwarded
    ''' through evtKeyPress.
    ''' </summary>
    Private Sub tbxNPrograma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNPrograma.KeyPress
        If e.KeyChar = Chr(13) Then
            If Not tbxNPrograma.Text.Trim = "" Then
                RaiseEvent evtBuscar()
            Else
                RaiseEvent evtAyudaPrograma()
            End If
            tbxNPrograma.Focus()
        Else
            If clsUtiles.SoloNumeros(e.KeyChar) Then
                e.Handled = True
            Else
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub ddlViga_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlViga.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Order matters here. evtGrabar is raised while the grid still holds the rows for the previous
    ''' beam, and only then is evtCargarGrilla raised.
    ''' </summary>
    Private Sub ddlViga_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlViga.SelectedIndexChanged
        RaiseEvent evtGrabar()
        RaiseEvent evtCargarGrilla()
    End Sub


    Private Sub ddlVendedor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Chr(13) Then
            dtgPrincipal.Focus()
        End If
    End Sub

    ''' <summary>
    ''' After an Enter commit the grid has already moved down one row. UP returns to the edited row
    ''' and TAB moves to the next column, giving left-to-right entry. Saltar is cleared so a
    ''' mouse-driven leave does not repeat the jump.
    ''' </summary>
    Private Sub dtgPrincipal_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellLeave
        If Saltar = True Then
            SendKeys.Send("{UP}")
            SendKeys.Send("{TAB}")
        End If
        Saltar = False
    End Sub

    Private Sub dtgPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtgPrincipal.KeyPress
        Select Case e.KeyChar.ToString
            Case Chr(13)
                SendKeys.Send("{UP}")
                SendKeys.Send("{TAB}")
        End Select
    End Sub

    Private Sub dtpFechaPrograma_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFechaPrograma.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Enter only sets Saltar and is not passed to the base class, so the form's own Enter handling
    ''' never runs. Escape is swallowed the same way. Saltar is cleared on every other command key,
    ''' so it stays true only right after Enter.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Saltar = False
        Select Case keyData
            Case Keys.Escape
            Case Keys.Enter
                Saltar = True
            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function

    ''' <summary>
    ''' SuppressKeyPress stops the grid's own move-down on Enter. TAB moves to the next column
    ''' instead. Column 11 is ColGrid.Motivo, which opens the editor through evtEditar instead.
    ''' </summary>
    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                If dtgPrincipal.CurrentCell IsNot Nothing AndAlso dtgPrincipal.CurrentCell.ColumnIndex = 11 Then
                    RaiseEvent evtEditar(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
                End If
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
        End Select

    End Sub


    Private Sub dtgPrincipal_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPrincipal.DoubleClick
        If dtgPrincipal.CurrentCell IsNot Nothing AndAlso dtgPrincipal.CurrentCell.ColumnIndex = 11 Then
            RaiseEvent evtEditar(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
        End If
    End Sub

    ''' <summary>
    ''' Every editable column must use a text box editor, or this cast throws.
    ''' </summary>
    Private Sub dtgPrincipal_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dtgPrincipal.EditingControlShowing
        Dim validar As TextBox
        validar = CType(e.Control, TextBox)
        RemoveHandler validar.KeyPress, AddressOf validar_KeypressNumero
        AddHandler validar.KeyPress, AddressOf validar_KeypressNumero

    End Sub
    ''' <summary>
    ''' Setting KeyChar to Chr(0) discards the key. Column 7 (quantity) accepts only digits and
    ''' backspace. Columns 9 and 10 also accept a comma as the decimal separator. Other columns are
    ''' not filtered.
    ''' </summary>
    Private Sub validar_KeypressNumero(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim car As Char
        Dim col As Integer
        col = dtgPrincipal.CurrentCell.ColumnIndex
        car = e.KeyChar

        If (dtgPrincipal.CurrentCell.ColumnIndex = 7) Then

            If Not (Char.IsNumber(car) Or car = Chr(Keys.Back)) Then
                e.KeyChar = Chr(0)
            ElseIf Not (dtgPrincipal.CurrentCell.ColumnIndex = 7) And Not (dtgPrincipal.CurrentCell.ColumnIndex = 10) Then

                e.KeyChar = Chr(0)

            End If

        ElseIf (dtgPrincipal.CurrentCell.ColumnIndex = 9 Or dtgPrincipal.CurrentCell.ColumnIndex = 10) Then

            If Not (Char.IsNumber(car) Or car = Chr(Keys.Back) Or car = ",") Then
                e.KeyChar = Chr(0)
            ElseIf Not dtgPrincipal.CurrentCell.ColumnIndex = 9 And Not (dtgPrincipal.CurrentCell.ColumnIndex = 10) Then

                e.KeyChar = Chr(0)

            End If

        End If

    End Sub

    ''' <summary>
    ''' bolInicial set to true suppresses this logic while rows are being loaded.
    ''' </summary>
    Private Sub dtgPrincipal_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellValueChanged
        If bolInicial = False Then
            Select Case e.ColumnIndex
                Case ColGrid.Cantidad_Descol
                    ' An empty or "0" quantity keeps focus on the cell and raises no total.
                    If Me.dtgPrincipal.Item(7, dtgPrincipal.CurrentCell.RowIndex).Value.ToString = "" Or Me.dtgPrincipal.Item(7, dtgPrincipal.CurrentCell.RowIndex).Value.ToString = "0" Then
                        Dim col As Integer = 7
                        Dim row As Integer = dtgPrincipal.CurrentCell.RowIndex
                        dtgPrincipal.CurrentCell = dtgPrincipal.Item(col, row)
                        Return
                    Else

                        ' The argument is the column index (7 or 9), not a sum.
                        RaiseEvent evtTotalCantidad(7)

                    End If

                    If Saltar = True Then
                        ' Cleared before the move, as in Frm_Control_Calidad: the move raises
                        ' CellLeave, which would otherwise also send UP and TAB. The move waits
                        ' until the grid's own Enter move to the next row is done: under Mono that
                        ' move follows this event and undid it (and made here, inside the commit,
                        ' the move raised this event again until a stack overflow).
                        Saltar = False
                        Dim col As Integer = 9
                        Dim row As Integer = dtgPrincipal.CurrentCell.RowIndex
                        BeginInvoke(New MethodInvoker(Sub() dtgPrincipal.CurrentCell = dtgPrincipal.Item(col, row)))

                    End If

                Case ColGrid.Kilo_Descol
                    If Me.dtgPrincipal.Item(9, dtgPrincipal.CurrentCell.RowIndex).Value.ToString = "" Or Me.dtgPrincipal.Item(9, dtgPrincipal.CurrentCell.RowIndex).Value.ToString = "0" Then
                        Dim col As Integer = 9
                        Dim row As Integer = dtgPrincipal.CurrentCell.RowIndex
                        dtgPrincipal.CurrentCell = dtgPrincipal.Item(col, row)

                    Else

                        RaiseEvent evtTotalCantidad(9)

                        ' After a valid weight, Enter moves to Motivo on the next row. Motivo is
                        ' hidden (ConfigurarGrilla), so under Mono the grid's own Enter move leaves
                        ' the cursor on the next row's Kilo.
                        If Saltar = True Then
                            ' Cleared before the move: under Mono the move raises this event again
                            ' for the same cell.
                            Saltar = False
                            Dim col As Integer = 11
                            Dim row As Integer = dtgPrincipal.CurrentCell.RowIndex
                            ' On the last row RowIndex + 1 is out of range. Item throws, the Catch
                            ' swallows it, and the cursor stays where it is, as in Frm_Ingreso_Guia.
                            Try
                                dtgPrincipal.CurrentCell = dtgPrincipal.Item(col, row + 1)
                            Catch ex As Exception
                            End Try
                        End If


                    End If

            End Select
        End If
    End Sub


    ''' <summary>
    ''' Column 0 is ColGrid.Seleccionar.
    ''' </summary>
    Private Sub dtgPrincipal_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellContentClick
        If dtgPrincipal.Rows.Count > 0 Then
            If Me.dtgPrincipal.CurrentCell.ColumnIndex = 0 Then
                RaiseEvent evtEditar(Me.dtgPrincipal.CurrentCell.ColumnIndex, Me.dtgPrincipal.CurrentRow.Index)
            End If
        End If
    End Sub
End Class
