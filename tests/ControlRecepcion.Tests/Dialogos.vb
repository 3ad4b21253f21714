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
    ''' last button (OK, or No to a question), and the product lookup picks the product whose Id is
    ''' elegido. Returns the texts of the messages in order.
    ''' </summary>
    Friend Function Responder(ByVal accion As Action, Optional ByVal elegido As Integer = 0) As List(Of String)
        Dim textos As New List(Of String)
        Dim vistas As New List(Of Form)
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList
                                       Dim texto = f.GetType.GetField("msgbox_text", NoPublico)
                                       If texto IsNot Nothing Then
                                           If Not vistas.Contains(f) Then
                                               vistas.Add(f)
                                               textos.Add(CStr(texto.GetValue(f)))
                                           End If
                                           Dim boton = CType(f.GetType.GetField("buttons", NoPublico).GetValue(f), Button()).Last(Function(b) b IsNot Nothing)
                                           f.BeginInvoke(New MethodInvoker(AddressOf boton.PerformClick))
                                       ElseIf TypeOf f Is Frm_Mantenedor_ConsProductos AndAlso Not vistas.Contains(f) Then
                                           vistas.Add(f)
                                           Dim grilla = CType(f.Controls.Find("dgrPrincipal", True)(0), DataGridView)
                                           Dim fila = grilla.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = elegido)
                                           f.GetType.GetMethod("dgrPrincipal_CellDoubleClick", NoPublico).Invoke(f, New Object() {grilla, New DataGridViewCellEventArgs(1, fila.Index)})
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Stop()
        End Try
        Return textos
    End Function

    ''' <summary>
    ''' Enters a line as the user does: the first row without a product (col is its product Id column)
    ''' is double-clicked in the column colBuscar and the product is picked in the lookup; then the
    ''' quantity is typed in colCantidad and Enter pressed.
    ''' Returns the row that got the product.
    ''' </summary>
    Friend Function Linea(ByVal controlador As Object, ByVal col As Integer, ByVal colBuscar As Integer, ByVal colCantidad As Integer, ByVal producto As Integer, ByVal cantidad As Integer) As Integer
        Dim frm As Form = Ventana(controlador)
        Dim grilla = CType(frm.Controls.Find("dtgPrincipal", True)(0), DataGridView)
        Dim libre = grilla.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(col).Value Is Nothing OrElse IsDBNull(r.Cells(col).Value))
        grilla.CurrentCell = grilla(colBuscar, libre.Index)
        ' The second click lands on the same place; on the cell already current, Mono starts editing it.
        If grilla.CurrentCell.RowIndex = libre.Index Then
            grilla.BeginEdit(True)
        Else
            grilla.CurrentCell = grilla(colBuscar, libre.Index)
        End If
        Assert.Empty(Responder(Sub() controlador.GetType.GetMethod("evtBuscarProductos", NoPublico).Invoke(controlador, Nothing), producto))
        Dim fila As Integer = grilla.CurrentCell.RowIndex
        grilla.CurrentCell = grilla(colCantidad, fila)
        grilla.BeginEdit(True)
        grilla.EditingControl.Text = cantidad.ToString
        ' Enter goes to the form's ProcessCmdKey first and then to the grid.
        frm.GetType.GetMethod("ProcessCmdKey", NoPublico).Invoke(frm, New Object() {New Message, Keys.Enter})
        GetType(DataGridView).GetMethod("ProcessDialogKey", NoPublico).Invoke(grilla, New Object() {Keys.Enter})
        Return fila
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

    ''' <summary>
    ''' Types texto in a cell of the screen's grid dtgPrincipal as the user does: the cell is clicked,
    ''' edited, and Enter pressed (the form's ProcessCmdKey, then the grid).
    ''' </summary>
    Friend Sub Teclear(ByVal controlador As Object, ByVal col As Integer, ByVal fila As Integer, ByVal texto As String)
        Dim frm As Form = Ventana(controlador)
        Dim grilla = CType(frm.Controls.Find("dtgPrincipal", True)(0), DataGridView)
        grilla.CurrentCell = grilla(col, fila)
        grilla.BeginEdit(True)
        grilla.EditingControl.Text = texto
        frm.GetType.GetMethod("ProcessCmdKey", NoPublico).Invoke(frm, New Object() {New Message, Keys.Enter})
        GetType(DataGridView).GetMethod("ProcessDialogKey", NoPublico).Invoke(grilla, New Object() {Keys.Enter})
    End Sub

End Module
