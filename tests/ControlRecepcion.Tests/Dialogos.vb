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

    ''' <summary>Raises an event of a controller's form (e.g. evtEditar for a grid's tick column) as the form raises it.</summary>
    Friend Sub Evento(ByVal controlador As Object, ByVal nombre As String, ByVal ParamArray args() As Object)
        Dim frm As Form = Ventana(controlador)
        CType(frm.GetType.GetField(nombre & "Event", NoPublico).GetValue(frm), [Delegate]).DynamicInvoke(args)
    End Sub

    ''' <summary>
    ''' Types texto into the cell (col, fila) of the screen's dtgPrincipal and presses Enter, as a user does.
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

    ''' <summary>As Responder, but each message box is answered with its first button (Yes to a question).</summary>
    Friend Function ResponderSi(ByVal accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        Dim vistas As New List(Of Form)
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList
                                       Dim texto = f.GetType.GetField("msgbox_text", NoPublico)
                                       If texto IsNot Nothing AndAlso Not vistas.Contains(f) Then
                                           vistas.Add(f)
                                           textos.Add(CStr(texto.GetValue(f)))
                                           Dim boton = CType(f.GetType.GetField("buttons", NoPublico).GetValue(f), Button()).First(Function(b) b IsNot Nothing)
                                           f.BeginInvoke(New MethodInvoker(AddressOf boton.PerformClick))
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

End Module
