Imports System.Reflection
Imports Control_Recepcion

''' <summary>
''' Master data: regions, cities, communes, collectors, payment and sale terms, salespeople, beams,
''' customers and products; their searches, pickers and prints; the SqlClient customer lookup.
''' </summary>
Public Class MaestrosTests

    ''' <summary>
    ''' Binding flags for reaching the private instance handlers, fields and properties of screens
    ''' and controllers through reflection.
    ''' </summary>
    Private Const NoPublico As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>A number no other test uses, of 8 digits like a customer code (the product search cuts longer ones as RUTs).</summary>
    Private Shared Function N() As Integer
        ' The mask gives 0 to 268435455 and Mod 89999999 narrows it to 0 to 89999998, so the
        ' result lies from 10000000 to 99999998 and always has 8 digits.
        Return 10000000 + (Guid.NewGuid.GetHashCode And &HFFFFFFF) Mod 89999999
    End Function

    ''' <summary>A customer as the customer screen saves it (fields within the screen's lengths); returns its Id.</summary>
    Private Shared Function Cliente(ByVal db As CLS_BaseDatos, ByVal codigo As Integer, Optional ByVal cobrador As Integer = 0,
                                    Optional ByVal vendedor As Integer = 0, Optional ByVal condVenta As Integer = 0,
                                    Optional ByVal bloqueado As Boolean = False, Optional ByVal comuna As Integer = 0,
                                    Optional ByVal ciudad As Integer = 0) As Integer
        ' The RUT is the code with check digit 1, e.g. code 12345678 gives 12345678-1, and the
        ' fantasy name is F plus the code; tests below rely on this RUT pattern.
        Return db.InsCliente(codigo, 2, codigo & "-1", "CLIENTE " & codigo, "CALLE", comuna, ciudad, "22", "", "", "", "", "",
                             cobrador, vendedor, 100, 200, bloqueado, "", "F" & codigo, "", condVenta, "GIRO")
    End Function

    Private Shared Function Hay(ByVal tbl As DataTable, ByVal valor As Object) As Boolean
        ' Any cell of any row counts, and both sides are compared by ToString, so Hay(tbl, 42)
        ' finds a cell holding the number 42 or the text "42".
        Return tbl.Rows.Cast(Of DataRow).Any(Function(r) r.ItemArray.Any(Function(v) v.ToString = valor.ToString))
    End Function

    <Fact>
    Public Sub RegionCiudadYComunaSeMantienenYNoSeBorranEnUso()
        Dim db = Bd.Datos()
        Dim id = N()
        ' InsRegion returns the region number it was given; a second region with the same name, or
        ' with the same number, gets 0.
        Assert.Equal(id, db.InsRegion("R" & id, id))
        Assert.Equal(0, db.InsRegion("R" & id, N()))
        Assert.Equal(0, db.InsRegion("OTRA" & id, id))
        Assert.Equal(id, db.UpdRegion("RE" & id, id))
        Assert.Equal("RE" & id, db.Seleccion("Region", New String() {""}, -1).Tables(0).Select("Id = " & id)(0)("Region"))

        Dim idCiudad = db.InsCiudad("C" & id, id)
        ' A repeated city name in the same region returns 0.
        Assert.Equal(0, db.InsCiudad("C" & id, id))
        Assert.Equal(idCiudad, db.UpdCiudad("CE" & id, idCiudad))
        Assert.True(Hay(db.SelCiudad(id).Tables(0), "CE" & id))
        ' A city saved on the screen leaves its region selected; a region opened for a change keeps its number.
        Dim clsCiudad As New Cls_Mantenedor_Ciudad(Dueno())
        Dim lista As ComboBox = Control(clsCiudad, "ddlRegion")
        ' SelectedValue is set directly, as if the region had been picked from the list.
        lista.SelectedValue = id
        Control(clsCiudad, "tbxNombre").Text = "CP" & id
        Responder(Sub() CType(Control(clsCiudad, "btnGrabar"), Button).PerformClick())
        Assert.Equal(id, CInt(lista.SelectedValue))
        Ventana(clsCiudad).Close()
        ' The city saved through the screen is found by its name and deleted so it no longer keeps
        ' the region in use.
        Assert.True(db.DelCiudad(db.SelCiudad(id).Tables(0).Select("Ciudad = 'CP" & id & "'")(0)("Id")) > 0)
        Dim clsRegion As New Cls_Mantenedor_Region(Dueno())
        Dim grilla As DataGridView = Control(clsRegion, "dgrPrincipal")
        ' Runs the grid's private double-click handler on the row whose first cell is the region
        ' number; Single fails unless exactly one row matches.
        GetType(Frm_Mantenedor_Region).GetMethod("dgrPrincipal_CellDoubleClick", NoPublico).Invoke(Ventana(clsRegion),
            New Object() {grilla, New DataGridViewCellEventArgs(1, grilla.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = id).Index)})
        ' Opened for a change, the region number box is disabled.
        Assert.False(Control(clsRegion, "txtId").Enabled)
        Ventana(clsRegion).Close()
        Dim idComuna = db.InsComuna("CO" & id, idCiudad)
        Assert.Equal(idComuna, db.UpdComuna("COE" & id, idComuna))
        Assert.True(Hay(db.SelComuna(idCiudad).Tables(0), "COE" & id))

        ' A region with cities and a city with communes are not deleted.
        Assert.Equal(-1, db.DelRegion(id))
        Assert.Equal(-1, db.DelCiudad(idCiudad))
        Assert.True(db.DelComuna(idComuna) > 0)
        Assert.True(db.DelCiudad(idCiudad) > 0)
        Assert.True(db.DelRegion(id) > 0)
        Assert.False(Hay(db.Seleccion("Region", New String() {""}, -1).Tables(0), "RE" & id))
    End Sub

    <Fact>
    Public Sub CobradorCondicionesYVendedorSeMantienenYNoSeBorranSiUnClienteLosUsa()
        Dim db = Bd.Datos()
        Dim id = N()
        Dim idCobrador = db.InsCobrador("COB" & id, 2)
        ' A repeated collector name returns 0.
        Assert.Equal(0, db.InsCobrador("COB" & id, 2))
        Assert.Equal(idCobrador, db.UpdCobrador("COBE" & id, idCobrador))
        ' The collector appears with both 1 and 2 as the SelCobrador argument.
        Assert.True(Hay(db.SelCobrador(1).Tables(0), "COBE" & id))
        Assert.True(Hay(db.SelCobrador(2).Tables(0), "COBE" & id))

        Dim idPago = db.InsCondPago("PAGO" & id, 2)
        Assert.Equal(0, db.InsCondPago("PAGO" & id, 2))
        Assert.Equal(idPago, db.UpdCondPago("PAGOE" & id, idPago))
        Assert.True(Hay(db.SelCondPago.Tables(0), "PAGOE" & id))
        ' On the screen, a change first saved with a blank name is saved once the name is typed.
        Dim clsPago As New Cls_Mantenedor_CondPago(Dueno())
        Dim grilla As DataGridView = Control(clsPago, "dgrPrincipal")
        GetType(Frm_Mantenedor_Condpago).GetMethod("dgrPrincipal_CellDoubleClick", NoPublico).Invoke(Ventana(clsPago),
            New Object() {grilla, New DataGridViewCellEventArgs(1, grilla.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = idPago).Index)})
        ' The blank-name save runs but its messages are ignored; only the second save, after the
        ' name is typed, must answer with exactly the success message.
        Control(clsPago, "tbxNombre").Text = ""
        Responder(Sub() CType(Control(clsPago, "btnGrabar"), Button).PerformClick())
        Control(clsPago, "tbxNombre").Text = "PAGOX" & id
        Assert.Equal({"La operación se realizó correctamente."}, Responder(Sub() CType(Control(clsPago, "btnGrabar"), Button).PerformClick()))
        Assert.True(Hay(db.SelCondPago.Tables(0), "PAGOX" & id))
        Ventana(clsPago).Close()
        Assert.True(db.DelCondpago(idPago) > 0)
        Assert.False(Hay(db.SelCondPago.Tables(0), "PAGOE" & id))

        Dim idVenta = db.InsCondVenta("VENTA" & id, 2)
        Assert.Equal(0, db.InsCondVenta("VENTA" & id, 2))
        Assert.Equal(idVenta, db.UpdCondVenta("VENTAE" & id, idVenta))
        Assert.True(Hay(db.SelCondVenta.Tables(0), "VENTAE" & id))

        ' Salespeople: the code is unique (-1), a decimal percentage is kept, the help filters by code and name.
        Dim idVendedor = db.InsVendedor("VEN" & id, 2, id, 3)
        ' A repeated salesperson code returns -1, while repeated names in the other masters return
        ' 0.
        Assert.Equal(-1, db.InsVendedor("OTRO" & id, 2, id, 3))
        ' The 4.5 checks that a percentage with decimals survives the update.
        Assert.Equal(idVendedor, db.UpdVendedor("VENE" & id, idVendedor, id, 4.5))
        Dim drw = db.SelVendedor(1).Tables(0).Select("Id = " & idVendedor)(0)
        Assert.Equal(id, CInt(drw("Codigo")))
        Assert.Equal(4.5, CDbl(drw("Porcentaje")))
        Assert.True(Hay(db.SelVendedor(2).Tables(0), "VENE" & id))
        ' The help takes a WHERE clause as a quoted SQL literal with doubled inner quotes; codes
        ' from id up with this description leave one row, whose first column is the code.
        Dim ayuda = db.SelAyudaVendedor(" 'Where Codigo>=" & id & " and Descripcion like ''%VENE" & id & "%'''").Tables(0)
        Assert.Equal(1, ayuda.Rows.Count)
        Assert.Equal(id, CInt(ayuda.Rows(0)(0)))

        ' A customer using the collector, the sale term and the salesperson makes their deletes
        ' return -1 until UpdCliente sets those references to 0.
        Dim idCliente = Cliente(db, id, idCobrador, idVendedor, idVenta)
        Assert.Equal(-1, db.DelCobrador(idCobrador))
        Assert.Equal(-1, db.DelCondVenta(idVenta))
        Assert.Equal(-1, db.DelVendedor(idVendedor))
        Assert.Equal(idCliente, db.UpdCliente(id, idCliente, id & "-1", "CLIENTE", "CALLE", 0, 0, "", "", "", "", "", "", 0, 0, 0, 0,
                                              False, "", "FANTASIA", "", 0, ""))
        Assert.True(db.DelCobrador(idCobrador) > 0)
        Assert.True(db.DelCondVenta(idVenta) > 0)
        Assert.True(db.DelVendedor(idVendedor) > 0)
        Assert.False(Hay(db.SelVendedor(1).Tables(0), "VENE" & id))
    End Sub

    <Fact>
    Public Sub VigaSeMantieneConNumeroUnico()
        Dim db = Bd.Datos()
        Dim id = N()
        Dim idViga = db.InsViga(id, 2, "GRANDE")
        Assert.Equal(0, db.InsViga(id, 2, "OTRA"))
        Assert.Equal(idViga, db.UpdViga(id, idViga, "MEDIANA"))
        ' Cadena joins number and description, e.g. 12345678 - MEDIANA.
        Assert.Equal(id & " - MEDIANA", db.SelViga.Tables(0).Select("Id = " & idViga)(0)("Cadena"))
        Assert.True(db.DelViga(idViga) > 0)
        Assert.Empty(db.SelViga.Tables(0).Select("Id = " & idViga))
    End Sub

    <Fact>
    Public Sub ClienteSeAgregaFiltraEditaBorraYRestaura()
        Dim db = Bd.Datos()
        Dim id = N()
        Dim idVendedor = db.InsVendedor("VEN" & id, 2, id, 1)
        Dim idCliente = Cliente(db, id, vendedor:=idVendedor)
        Assert.True(idCliente > 0)
        ' -2 for a repeated code with a new RUT, and for a new code with a repeated RUT.
        Assert.Equal(-2, db.InsCliente(id, 2, "9-9", "X", "", 0, 0, "", "", "", "", "", "", 0, 0, 0, 0, False, "", "X", "", 0, ""))
        Assert.Equal(-2, db.InsCliente(N(), 2, id & "-1", "X", "", 0, 0, "", "", "", "", "", "", 0, 0, 0, 0, False, "", "X", "", 0, ""))
        Assert.Equal(1, db.SelClienteValidarCodigo(id).Tables(0).Rows.Count)

        ' Searches: by name, by RUT, blocked or not, salesperson code range.
        Dim Buscar = Function(filtro As String, nombre As String, bloqueado As String, vendedor As String)
                         Return db.SelCliente(filtro, nombre, bloqueado, vendedor).Tables(0).Select("Codigo = '" & id & "'").Length
                     End Function
        Assert.Equal(1, Buscar("", "CLIENTE " & id, "0", ""))
        Assert.Equal(1, Buscar(id.ToString, "", "0", ""))
        ' A search limited to blocked customers misses this one while it is not blocked.
        Assert.Equal(0, Buscar("", "CLIENTE " & id, "1", ""))
        Assert.Equal(1, Buscar("", "", "0", " and TBL_VENDEDOR.Codigo >=" & id & " and TBL_VENDEDOR.Codigo <=" & id))
        ' A lower bound one above the salesperson's code leaves the customer out.
        Assert.Equal(0, Buscar("", "", "0", " and TBL_VENDEDOR.Codigo >=" & (id + 1)))

        Assert.Equal(idCliente, db.UpdCliente(id, idCliente, id & "-1", "NUEVO " & id, "CALLE", 0, 0, "", "", "", "", "", "",
                                              0, idVendedor, 5, 6, True, "DEUDA", "FANTASIA", "", 0, ""))
        Dim drw = db.SelClienteIngreso(idCliente).Tables(0).Rows(0)
        Assert.Equal("NUEVO " & id, drw("RAZON_SOCIAL"))
        Assert.True(CBool(drw("Bloqueado")))
        Assert.Equal(1, Buscar("", "NUEVO " & id, "1", ""))

        ' Deleted: out of the search; its code is offered for restoring (-1).
        Assert.True(db.DelClienteEliminar(idCliente) > 0)
        ' After deletion even the blocked search misses it, and adding the same code again returns
        ' -1, the answer that offers the code for restoring.
        Assert.Equal(0, Buscar(id.ToString, "", "1", ""))
        Assert.Equal(-1, Cliente(db, id))
        ' Restoring works by customer code, not Id; the customer comes back still blocked.
        Assert.True(db.DelClienteActualizaEliminar(id) > 0)
        Assert.Equal(1, Buscar(id.ToString, "", "1", ""))
    End Sub

    <Fact>
    Public Sub FichaDelClienteMuestraSuRegionCiudadYComuna()
        Dim db = Bd.Datos()
        Dim id = N()
        db.InsRegion("R" & id, id)
        Dim idCiudad = db.InsCiudad("C" & id, id)
        Dim idComuna = db.InsComuna("CO" & id, idCiudad)
        Dim idCliente = Cliente(db, id, comuna:=idComuna, ciudad:=idCiudad)
        ' The address as the screen saves it: street padded to 50, number to 6, office to 10; a 50-character street.
        Dim strCalle = New String("A"c, 49) & "Z"
        ' The saved address is 66 characters: street 50, number 123 padded to 6, office B padded
        ' to 10; the screen must split it back by these positions.
        db.UpdCliente(id, idCliente, id & "-1", "CLIENTE " & id, strCalle & "123   " & "B".PadRight(10), idComuna, idCiudad, "22", "", "", "", "", "",
                      0, 0, 100, 200, False, "", "F" & id, "", 0, "GIRO")
        Dim valores As Object() = Nothing
        AdministracionTests.AlMostrar(Of Frm_Mantenedor_Clientes)(
            Sub(f)
                valores = {f.ddlRegion.SelectedValue, f.ddlCiudad.SelectedValue, f.ddlComuna.SelectedValue, f.tbxDireccion.Text, f.tbxNumero.Text, f.tbxOfDpto.Text}
                ' Clearing the private bolCambio flag keeps this close from asking to save.
                GetType(Frm_Mantenedor_Clientes).GetField("bolCambio", NoPublico).SetValue(f, False)
                f.Close()
            End Sub)
        ' The window opens from this constructor, which is when the handler given to AlMostrar
        ' above fills valores.
        Dim cls As New Cls_Mantenedor_Clientes(False, idCliente)
        ' The region list holds id, since InsRegion used that number as the region's Id.
        Assert.Equal(New Object() {id, idCiudad, idComuna, strCalle, "123", "B"}, valores)

        ' Saved with Guardar (a valid RUT typed): the dialog closes without asking to save again; the street stays whole.
        Dim strRut = "0123456789K".Select(Function(d) id & "-" & d).First(Function(r) New Cls_Utiles().ValidarRut(r))
        AdministracionTests.AlMostrar(Of Frm_Mantenedor_Clientes)(Sub(f)
                                                                     f.tbxRut.Text = strRut
                                                                     f.btnGuardar.PerformClick()
                                                                 End Sub)
        ' Saving with Guardar leaves Responder with no texts, so closing asked no save question.
        Assert.Empty(Responder(Sub() cls = New Cls_Mantenedor_Clientes(False, idCliente)))
        ' Closed with Regresar and Yes to saving an edit the save refuses (no business name): the window stays
        ' open with the edit; closed again with the name typed, it saves and closes.
        Dim pasos As New List(Of String)
        AdministracionTests.AlMostrar(Of Frm_Mantenedor_Clientes)(
            Sub(f)
                f.tbxRazonSocial.Text = ""
                ' si:=True answers Yes; the refused save adds its business-name message and the
                ' window stays visible with the typed RUT.
                pasos.AddRange(Responder(AddressOf f.btnRegresar.PerformClick, si:=True))
                pasos.Add(f.Visible & " " & f.tbxRut.Text)
                f.tbxRazonSocial.Text = "OTRA " & id
                pasos.AddRange(Responder(AddressOf f.btnRegresar.PerformClick, si:=True))
            End Sub)
        cls = New Cls_Mantenedor_Clientes(False, idCliente)
        Assert.Equal({"¿Desea guardar los datos?", "Debe ingresar la razón social.", "True " & strRut, "¿Desea guardar los datos?"}, pasos)
        Dim drw = db.SelClienteIngreso(idCliente).Tables(0).Rows(0)
        Assert.Equal(strRut, drw("RUT"))
        Assert.Equal("OTRA " & id, drw("RAZON_SOCIAL"))
        ' Only the start is compared, the whole 50-character street followed by the number.
        Assert.StartsWith(strCalle & "123", CStr(drw("DIRECCION")))
    End Sub

    <Fact>
    Public Sub ProductoSeNumeraPorClienteSeFiltraEditaYBorra()
        Dim db = Bd.Datos()
        Dim id = N()
        Dim idCliente = Cliente(db, id)
        ' N_Codigo is DBNull while the customer has no products and 1 after the first, so products
        ' are numbered per customer.
        Assert.True(IsDBNull(db.SelProductosClientes2(id).Tables(0).Rows(0)("N_Codigo")))
        Dim idProducto = db.InsProductos(idCliente, "PERFIL " & id, 2, 1, id & "0001")
        Assert.True(idProducto > 0)
        ' The same composite code for the same customer returns 0.
        Assert.Equal(0, db.InsProductos(idCliente, "OTRO", 2, 1, id & "0001"))
        Assert.Equal(1, CInt(db.SelProductosClientes2(id).Tables(0).Rows(0)("N_Codigo")))

        Dim tbl = db.SelProductos(id, "").Tables(0)
        Assert.Equal(1, tbl.Rows.Count)
        ' Column 4 of SelProductos holds the composite code, the customer code followed by 0001.
        Assert.Equal(id & "0001", tbl.Rows(0)(4))
        ' The description alone finds it; the code with a description it lacks finds nothing.
        Assert.Equal(1, db.SelProductos("", "PERFIL " & id).Tables(0).Rows.Count)
        Assert.Equal(0, db.SelProductos(id, "TUBO").Tables(0).Rows.Count)

        Assert.Equal(idProducto, db.UpdProductos(idCliente, "TUBO " & id, idProducto, 1, id & "0001"))
        ' The Id column of SelProductosClientes is the customer's Id, not the product's.
        Dim drw = db.SelProductosClientes(1, idProducto).Tables(0).Rows(0)
        Assert.Equal("TUBO " & id, drw("Descripcion"))
        Assert.Equal(idCliente, CInt(drw("Id")))
        ' In its screen, closed with Cerrar and Yes to saving an emptied description: refused, the window
        ' stays open; closed again with a description, it saves and closes.
        Dim pasos As New List(Of String)
        AdministracionTests.AlMostrar(Of Frm_Mantenedor_Productos)(
            Sub(f)
                f.tbxDescripcion.Text = ""
                ' Cancelar with Yes tries to save the empty description, is refused, and leaves
                ' the window open.
                pasos.AddRange(Responder(AddressOf f.btnCancelar.PerformClick, si:=True))
                pasos.Add(f.Visible.ToString)
                f.tbxDescripcion.Text = "CANAL " & id
                pasos.AddRange(Responder(AddressOf f.btnCancelar.PerformClick, si:=True))
            End Sub)
        ' The window opens from this constructor, running the steps above.
        Dim cls As New Cls_Mantenedor_Productos(False, idProducto, id.ToString)
        Assert.Equal({"¿Desea guardar los datos?", "Debe ingresar la descripción del producto.", "True", "¿Desea guardar los datos?"}, pasos)
        Assert.Equal("CANAL " & id, db.SelProductosClientes(1, idProducto).Tables(0).Rows(0)("Descripcion"))
        Assert.True(db.DelProductosEliminar(idProducto) > 0)
        Assert.Equal(0, db.SelProductos(id, "").Tables(0).Rows.Count)
    End Sub

    ''' <summary>Types filtro in the search box caja (if any), runs the controller's print and returns the table its report shows.</summary>
    Private Shared Function Imprimir(ByVal cls As Object, ByVal tabla As String, Optional ByVal caja As String = "",
                                     Optional ByVal filtro As String = "") As DataTable
        ' The maintenance screen comes from the controller's private objform property, so it can
        ' be typed into and closed.
        Dim frmMant = DirectCast(cls.GetType.GetProperty("objform", NoPublico).GetValue(cls, Nothing), Form)
        ' Report windows already open are remembered, so Except leaves only the one this print
        ' opens, and Single fails if none or several appear.
        Dim antes = Application.OpenForms.OfType(Of frmReportes).ToList
        Try
            ' The box is searched in nested containers too, and the first match is used.
            If caja <> "" Then frmMant.Controls.Find(caja, True)(0).Text = filtro
            cls.GetType.GetMethod("evtImprimir", NoPublico).Invoke(cls, Nothing)
            Dim frm = Application.OpenForms.OfType(Of frmReportes).Except(antes).Single
            frm.Close()
            Return frm.dtsODBC.Tables(tabla)
        Finally
            ' Finally closes the maintenance screen even when the print or the lookup throws.
            frmMant.Close()
        End Try
    End Function

    <Fact>
    Public Sub CadaImpresionMuestraSusFilas()
        Dim db = Bd.Datos()
        Dim id = N()
        Dim usuario = "U" & id
        ' The password is stored as the MD5 hash from GenerateHashMD5.
        db.InsUsuario(usuario, 2, New Cls_Utiles().GenerateHashMD5("CLAVE1"), "PRUEBA")
        db.InsCobrador("COB" & id, 2)
        db.InsVendedor("VEN" & id, 2, id, 2)
        db.InsProductos(Cliente(db, id), "PERFIL", 2, 1, id & "0001")
        Using owner As New Form
            ' Each print must show a row of what was created above: user, collector, salesperson,
            ' the customer by the RUT box and the product by the code box.
            Assert.True(Hay(Imprimir(New Cls_Mantenedor_Usuario(owner), "paUsuario_Rpt"), usuario))
            Assert.True(Hay(Imprimir(New Cls_Mantenedor_Cobrador(owner), "paCobradores_Rpt"), "COB" & id))
            Assert.True(Hay(Imprimir(New Cls_Mantenedor_Vendedor(owner), "paVendedor_Rpt"), "VEN" & id))
            Assert.True(Hay(Imprimir(New Cls_Mantenedor_ConsClientes(owner, ""), "paCliente_Rpt", "tbxRut", id), id))
            ' A salesperson range bound that is not a number is ignored by the print, as by the search.
            Dim clsCons As New Cls_Mantenedor_ConsClientes(owner, "")
            CType(Recepcion.Control(clsCons, "chkRangoCodVendedor"), CheckBox).Checked = True
            ' A1 is not a number, so the print must still find the customer by RUT as if the range
            ' were off.
            Recepcion.Control(clsCons, "tbxDesde").Text = "A1"
            Assert.True(Hay(Imprimir(clsCons, "paCliente_Rpt", "tbxRut", id), id))
            Assert.True(Hay(Imprimir(New Cls_Mantenedor_ConsProductos(owner, ""), "paProductos_Rpt", "tbxCodigo", id), id & "0001"))
        End Using
    End Sub

    ''' <summary>Double-clicks the grid row holding valor, as the user picks it.</summary>
    Private Shared Sub Elegir(ByVal frm As Form, ByVal grilla As DataGridView, ByVal valor As Object)
        ' The first row with any cell whose text equals valor; empty cells give Nothing through ?.
        ' and never match.
        Dim row = grilla.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) valor.ToString.Equals(c.Value?.ToString)))
        ' The handler runs for column 1 of that row, as a double-click there would.
        frm.GetType.GetMethod("dgrPrincipal_CellDoubleClick", NoPublico).Invoke(frm, New Object() {grilla, New DataGridViewCellEventArgs(1, row.Index)})
    End Sub

    <Fact>
    Public Sub SelectoresDevuelvenElClienteYElProductoElegidos()
        Dim db = Bd.Datos()
        Dim id = N()
        Dim idCliente = Cliente(db, id)
        Dim idProducto = db.InsProductos(idCliente, "PERFIL " & id, 2, 1, id & "0001")

        ' From the product screen the customer picker returns the code; from the guide, RUT and Id.
        clsParametros.str_Rut = ""
        ' The pick is registered before the constructor that shows the picker; the owner form's
        ' name decides what the pick fills, the code for the product screen, RUT and Id for the
        ' guide.
        AlElegir(Of Frm_Mantenedor_ConsClientes)(id)
        Dim cls As New Cls_Mantenedor_ConsClientes(New Form With {.Name = Control_Recepcion.My.Resources.msgCliente.frmNombreFormulario}, id)
        Assert.Equal(id.ToString, clsParametros.str_Rut)
        AlElegir(Of Frm_Mantenedor_ConsClientes)(id)
        cls = New Cls_Mantenedor_ConsClientes(New Form With {.Name = Control_Recepcion.My.Resources.msgCliente.frmNombreFormrioIG}, id)
        Assert.Equal(id & "-1", clsParametros.str_Rut)
        Assert.Equal(idCliente, clsParametros.Id_TrasId_Cliente)

        ' From the guide the product picker lists the customer's products and returns the chosen one.
        AlElegir(Of Frm_Mantenedor_ConsProductos)(id & "0001")
        ' With the guide's name, the product picker lists the products of customer id and fills
        ' Id_Producto, the description and the composite code.
        Dim clsP As New Cls_Mantenedor_ConsProductos(New Form With {.Name = Control_Recepcion.My.Resources.msgProductos.frmNombreFormularioIG}, id)
        Assert.Equal(idProducto, clsParametros.Id_Producto)
        Assert.Equal("PERFIL " & id, clsParametros.str_Descripcion)
        Assert.Equal(id & "0001", clsParametros.str_CodCompuesto)
    End Sub

    Private Shared Sub AlElegir(Of T As Form)(ByVal valor As Object)
        ' The picker's grid is found by name, searching nested containers.
        AdministracionTests.AlMostrar(Of T)(Sub(f) Elegir(f, DirectCast(f.Controls.Find("dgrPrincipal", True)(0), DataGridView), valor))
    End Sub

    <Fact>
    Public Sub AyudaDeClientesListaPorSqlClientLosNoBloqueados()
        Dim db = Bd.Datos()
        Dim id = N()
        Dim idBloqueado = N()
        Cliente(db, id)
        Cliente(db, idBloqueado, bloqueado:=True)
        ' codigocte starts at 0, so the final assert shows that the double-click wrote the RUT.
        codigocte = "0"
        Using frm As New ayuClientesAll
            frm.Show()
            ' The help's grid is bound to a DataTable, in which the blocked customer's RUT must be
            ' absent.
            Dim tbl = DirectCast(frm.dgvAyuda.DataSource, DataTable)
            Assert.True(Hay(tbl, id & "-1"))
            Assert.False(Hay(tbl, idBloqueado & "-1"))
            ' Column 1 of the help grid holds the RUT.
            Dim row = frm.dgvAyuda.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value.ToString = id & "-1")
            GetType(ayuClientesAll).GetMethod("dgvAyuda_CellDoubleClick", NoPublico) _
                .Invoke(frm, New Object() {frm.dgvAyuda, New DataGridViewCellEventArgs(0, row.Index)})
        End Using
        Assert.Equal(id & "-1", codigocte)
    End Sub

End Class
