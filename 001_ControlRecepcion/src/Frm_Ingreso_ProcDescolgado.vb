''' <summary>
''' Windows form for entering grid rows of quantities, kilos and reprocessing, each with a reason;
''' it handles input and keyboard flow and passes business actions to whoever subscribes to its
''' events. Saving, printing, reloading the grid when the ddlViga selection changes, and editing the
''' Motivo cell on double-click are each raised as events, while Cancel simply closes the form.
''' Keyboard navigation relies on the shared Saltar flag. ProcessCmdKey sets it when Return is
''' pressed, and the grid's CellValueChanged and CellLeave handlers then queue TAB and UP keystrokes
''' so that Enter moves across a row instead of down. Numeric cells are filtered keystroke by
''' keystroke through a handler attached to the grid's editing TextBox.
''' </summary>
Public Class Frm_Ingreso_ProcDescolgado

    ''' <summary>
    ''' Member order gives the grid column indexes: Id is 0 and Motivo is 6. The literal indexes 1,
    ''' 3, 4 and 5 used in the handlers below correspond to Nombre_Fantasia, Cantidad_Descol,
    ''' Kilo_Descol and Reproceso.
    ''' </summary>
    Public Enum ColGrid
        Id
        Nombre_Fantasia
        DESCRIPCION
        Cantidad_Descol
        Kilo_Descol
        Reproceso
        Motivo
    End Enum


    ''' <summary>
    ''' The form raises these events so that a subscriber can react, passing grid column and row
    ''' indexes where the event carries them.
    ''' </summary>
    Public Event evtErrorDatosEntrada(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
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

    ''' <summary>
    ''' Helper instance shared by the key handlers that forward Enter to its tab method.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles
    
    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtFiltro()
    End Sub

    Private Sub ddlVendedor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Microsoft.VisualBasic.Chr(Keys.Enter) Then
            dtgPrincipal.Focus()
        End If
    End Sub
    Private Sub tbxNPrograma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Microsoft.VisualBasic.Chr(Keys.Enter) Then
            RaiseEvent evtBuscar()
        ElseIf clsUtiles.SoloNumeros(Microsoft.VisualBasic.Chr(Keys.Enter)) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub ddlViga_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlViga.KeyDown
        ' KeyValue 13 is the Enter key.
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlViga_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlViga.SelectedIndexChanged
        RaiseEvent evtCargarGrilla()
    End Sub

    Private Sub dtgPrincipal_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellLeave
        If Saltar = True Then
            ' After an edit is committed with Enter, the grid moves down a row. Sending UP and
            ' then TAB returns to the same row and moves one column right.
            System.Windows.Forms.SendKeys.Send("{UP}")
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
        ' The flag is cleared after each cell leave, so one Return press produces at most one jump
        ' here.
        Saltar = False
    End Sub

    Private Sub dtgPrincipal_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPrincipal.CurrentCellChanged
        Try
            ' Selecting column 1 highlights the whole row. Any exception, such as when no cell is
            ' current, is ignored.
            If dtgPrincipal.CurrentCell.ColumnIndex = 1 Then
                dtgPrincipal.CurrentRow.Selected = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtgPrincipal_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dtgPrincipal.EditingControlShowing
        Dim validar As TextBox
        validar = e.Control
        ' The grid reuses its editing control across cells, so the handler is removed before it is
        ' added again; otherwise it would run several times per keystroke.
        RemoveHandler validar.KeyPress, AddressOf validar_KeypressNumero
        AddHandler validar.KeyPress, AddressOf validar_KeypressNumero
    End Sub

    Private Sub validar_KeypressNumero(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim columna As Integer

        Dim key As Char
        columna = dtgPrincipal.CurrentCell.ColumnIndex
        key = e.KeyChar
        ' Column 3 (Cantidad_Descol) accepts only digits and backspace, Chr(8). Other keys are
        ' cleared before they reach the cell.
        If dtgPrincipal.CurrentCell.ColumnIndex = 3 Then
            If Char.IsNumber(key) = False And key <> Chr(8) Then
                e.KeyChar = ""
            ElseIf dtgPrincipal.CurrentCell.ColumnIndex <> 3 Then
                e.KeyChar = ""
            End If
        ElseIf dtgPrincipal.CurrentCell.ColumnIndex = 4 Or dtgPrincipal.CurrentCell.ColumnIndex = 5 Then
            If Char.IsNumber(key) = False And key <> Chr(8) And key <> "," Then
                e.KeyChar = ""
            ElseIf dtgPrincipal.CurrentCell.ColumnIndex <> 4 And dtgPrincipal.CurrentCell.ColumnIndex <> 5 Then
                e.KeyChar = ""
            End If
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub dtpFechaPrograma_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dtpFechaPrograma.KeyDown
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select Case e.KeyValue
            Case 13
                ' Enter is suppressed and replaced by TAB, so it moves right through the row
                ' instead of going down.
                e.SuppressKeyPress = True
                System.Windows.Forms.SendKeys.Send("{TAB}")
        End Select
    End Sub

    Private Sub dtgPrincipal_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPrincipal.DoubleClick
        ' Only the Motivo column (index 6) raises evtEditar. For example, double-clicking Motivo
        ' in row 2 raises evtEditar(6, 2). AndAlso prevents the column check from running when no
        ' cell is current.
        If dtgPrincipal.CurrentCell IsNot Nothing AndAlso dtgPrincipal.CurrentCell.ColumnIndex = ColGrid.Motivo Then
            RaiseEvent evtEditar(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
        End If

    End Sub

    Private Sub ddlTurno_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ddlTurno.KeyDown
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlTurno_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ddlTurno.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Set only by ProcessCmdKey when Return is pressed. It is cleared when any other key is
    ''' pressed and after each CellLeave, and it is read by CellLeave and CellValueChanged.
    ''' </summary>
    Private Saltar As Boolean

    Protected Overrides Function ProcessCmdKey( _
ByRef msg As Message, _
        ByVal keyData As Keys) As Boolean
        ' Every key first clears the flag, so a stale Return never triggers a jump.
        Saltar = False
        Select Case keyData
            ' Escape and Return both fall to the end of the function, which returns False by
            ' default. They are therefore not treated as command keys and still reach the focused
            ' control; Return additionally arms Saltar.
            Case Keys.Escape
            Case Keys.Return
                Saltar = True
            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function
    Private Sub dtgPrincipal_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellValueChanged
        ' Only the numeric columns 3 to 5 add an extra TAB when their value changes after Return.
        ' SendKeys.Send does not wait for the keys to be processed.
        Select Case e.ColumnIndex
            Case 3
                If Saltar = True Then
                    System.Windows.Forms.SendKeys.Send("{TAB}")
                End If
            Case 4
                If Saltar = True Then
                    System.Windows.Forms.SendKeys.Send("{TAB}")
                End If
            Case 5
                If Saltar = True Then
                    System.Windows.Forms.SendKeys.Send("{TAB}")
                End If
        End Select
    End Sub

    Private Sub dtgPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtgPrincipal.KeyPress
        Dim c As Char
        Dim pal As String
        c = e.KeyChar
        pal = c.ToString
        ' A Return that reaches the grid as a character gets the same UP-then-TAB correction as
        ' CellLeave.
        If pal = Chr(13) Then

            System.Windows.Forms.SendKeys.Send("{UP}")
            System.Windows.Forms.SendKeys.Send("{TAB}")

        End If
    End Sub
End Class
