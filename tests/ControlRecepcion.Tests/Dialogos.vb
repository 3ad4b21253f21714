Imports System.Reflection
Imports Control_Recepcion

''' <summary>What a user does in the dialogs and grids of a screen, for the tests that drive screens.</summary>
Friend Module Dialogos

    Private Const NoPublico As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>The window a controller drives (its WithEvents objform).</summary>
    Friend Function Ventana(ByVal controlador As Object) As Form
        Return Planta.Campo(controlador, "objform")
    End Function

    ''' <summary>
    ''' Runs accion and answers what it opens meanwhile: each message box is read and answered with its
    ''' last button (OK, or No to a question), or its first (Yes) when si, and the product lookup picks
    ''' the product whose Id is elegido. Returns the texts of the messages in order.
    ''' </summary>
    Friend Function Responder(ByVal accion As Action, Optional ByVal elegido As Integer = 0, Optional ByVal si As Boolean = False) As List(Of String)
        Dim textos As New List(Of String)
        Dim vistas As New List(Of Form)
        Vigilando(accion, Sub()
                              For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList
                                  Dim texto = f.GetType.GetField("msgbox_text", NoPublico)
                                  If texto IsNot Nothing Then
                                      If Not vistas.Contains(f) Then
                                          vistas.Add(f)
                                          textos.Add(CStr(texto.GetValue(f)))
                                      End If
                                      Dim botones = CType(f.GetType.GetField("buttons", NoPublico).GetValue(f), Button()).Where(Function(b) b IsNot Nothing)
                                      Dim boton = If(si, botones.First, botones.Last)
                                      f.BeginInvoke(New MethodInvoker(AddressOf boton.PerformClick))
                                  ElseIf TypeOf f Is Frm_Mantenedor_ConsProductos AndAlso Not vistas.Contains(f) Then
                                      vistas.Add(f)
                                      Dim grilla = CType(f.Controls.Find("dgrPrincipal", True)(0), DataGridView)
                                      Dim fila = grilla.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = elegido)
                                      f.GetType.GetMethod("dgrPrincipal_CellDoubleClick", NoPublico).Invoke(f, New Object() {grilla, New DataGridViewCellEventArgs(1, fila.Index)})
                                  End If
                              Next
                          End Sub)
        Return textos
    End Function

    ''' <summary>
    ''' Enters a line as the user does: the first row without a product (col is its product Id column),
    ''' or the new row (*) when nueva, is double-clicked in the column colBuscar (two clicks of the mouse),
    ''' or clicked and F4 pressed when f4, and the product is picked in the lookup; then the quantity,
    ''' unless 0, is typed in colCantidad and Enter pressed.
    ''' Returns the row that got the product.
    ''' </summary>
    Friend Function Linea(ByVal controlador As Object, ByVal col As Integer, ByVal colBuscar As Integer, ByVal colCantidad As Integer, ByVal producto As Integer, ByVal cantidad As Integer, Optional ByVal nueva As Boolean = False, Optional ByVal f4 As Boolean = False) As Integer
        Dim frm As Form = Ventana(controlador)
        Dim grilla = CType(frm.Controls.Find("dtgPrincipal", True)(0), DataGridView)
        Dim libre As Integer = grilla.Rows.Cast(Of DataGridViewRow).First(Function(r) If(nueva, r.IsNewRow, r.Cells(col).Value Is Nothing OrElse IsDBNull(r.Cells(col).Value))).Index
        Clic(grilla, colBuscar, libre)
        If f4 Then
            Assert.Empty(Responder(Sub() Dialogos.F4(grilla), producto))
        Else
            Clic(grilla, colBuscar, libre)
            Assert.Empty(Responder(Sub() controlador.GetType.GetMethod("evtBuscarProductos", NoPublico).Invoke(controlador, Nothing), producto))
        End If
        Dim fila As Integer = grilla.CurrentCell.RowIndex
        If cantidad <> 0 Then Escribir(controlador, colCantidad, fila, cantidad.ToString)
        Return fila
    End Function

    ''' <summary>
    ''' Clicks the cell as the mouse does (the grid takes the focus; down, up, click), e.g. to tick a
    ''' check box; under Mono the tick stays an edit until the cell or the grid is left.
    ''' </summary>
    Friend Sub Clic(ByVal grilla As DataGridView, ByVal col As Integer, ByVal fila As Integer)
        grilla.Focus()
        Dim r = grilla.GetCellDisplayRectangle(col, fila, False)
        Dim raton As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        For Each paso In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(paso, NoPublico).Invoke(grilla, New Object() {raton})
        Next
    End Sub

    ''' <summary>
    ''' Which rows (the ones given, or all) show a tick in column col: the cell's formatted value is True (under
    ''' Mono a check box cell holding a number shows none).
    ''' </summary>
    Friend Function Marcas(ByVal grilla As DataGridView, ByVal col As Integer, ByVal ParamArray filas() As Integer) As Boolean()
        If filas.Length = 0 Then filas = Enumerable.Range(0, grilla.RowCount).ToArray
        Return filas.Select(Function(f) Object.Equals(grilla(col, f).FormattedValue, True)).ToArray
    End Function

    ''' <summary>
    ''' Runs accion and returns the report windows it opened, in order; one shown modally is closed from
    ''' inside its loop (its tables stay filled). Message boxes shown meanwhile are left to Responder.
    ''' </summary>
    Friend Function Informes(ByVal accion As Action) As List(Of frmReportes)
        Dim antes As New List(Of frmReportes)(Application.OpenForms.OfType(Of frmReportes))
        Dim vistos As New List(Of frmReportes)
        Dim mirar = Sub()
                        For Each f In Application.OpenForms.OfType(Of frmReportes).Where(Function(x) x.Visible AndAlso Not antes.Contains(x) AndAlso Not vistos.Contains(x)).ToList
                            vistos.Add(f)
                            If f.Modal Then f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                        Next
                    End Sub
        Vigilando(accion, mirar)
        mirar()
        Return vistos
    End Function

    ''' <summary>
    ''' Types texto into the cell (col, fila) of the screen's dtgPrincipal and presses Enter, as a user does
    ''' (Enter goes to the form's ProcessCmdKey first and then to the grid).
    ''' Returns the texts of the messages this shows, answered as Responder answers them.
    ''' </summary>
    Friend Function Escribir(ByVal controlador As Object, ByVal col As Integer, ByVal fila As Integer, ByVal texto As String) As List(Of String)
        Dim frm As Form = Ventana(controlador)
        Dim grilla = CType(frm.Controls.Find("dtgPrincipal", True)(0), DataGridView)
        Return Responder(Sub()
                             grilla.CurrentCell = grilla(col, fila)
                             grilla.BeginEdit(True)
                             grilla.EditingControl.Text = texto
                             frm.GetType.GetMethod("ProcessCmdKey", NoPublico).Invoke(frm, New Object() {New Message, Keys.Enter})
                             GetType(DataGridView).GetMethod("ProcessDialogKey", NoPublico).Invoke(grilla, New Object() {Keys.Enter})
                         End Sub)
    End Function

    ''' <summary>
    ''' Enter pressed in a box as Windows delivers it: the form's ProcessCmdKey first, then the box's
    ''' KeyDown and, unless that suppressed it, its KeyPress.
    ''' </summary>
    Friend Sub Intro(ByVal caja As Control)
        Dim frm As Form = caja.FindForm
        If CBool(frm.GetType.GetMethod("ProcessCmdKey", NoPublico).Invoke(frm, New Object() {New Message, Keys.Enter})) Then Return
        Dim abajo As New KeyEventArgs(Keys.Enter)
        GetType(Control).GetMethod("OnKeyDown", NoPublico).Invoke(caja, New Object() {abajo})
        If Not abajo.SuppressKeyPress Then GetType(Control).GetMethod("OnKeyPress", NoPublico).Invoke(caja, New Object() {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ''' <summary>F4 (the help) pressed in a box or grid: its KeyDown.</summary>
    Friend Sub F4(ByVal caja As Control)
        GetType(Control).GetMethod("OnKeyDown", NoPublico).Invoke(caja, New Object() {New KeyEventArgs(Keys.F4)})
    End Sub

    ''' <summary>Runs accion while mirar runs every 50 ms in the message loop, modal loops included.</summary>
    Private Sub Vigilando(ByVal accion As Action, ByVal mirar As Action)
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub() mirar()
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Stop()
        End Try
    End Sub

End Module
