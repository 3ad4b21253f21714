Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports Control_Recepcion
Imports Control_Recepcion.dtsODBCTableAdapters

''' <summary>
''' Data for the reception tests, made with the program's own procedures: a customer with one product
''' per line and a guide dated today, numbered as the entry screen proposes it.
''' </summary>
Friend Module Recepcion

    Private ReadOnly azar As New Random()

    Friend Class Guia
        Public Id, Nro, IdCliente As Integer
        Public CodCliente, Rut As String
        Public Det As New List(Of Integer)
        Public Prod As New List(Of Integer)
    End Class

    Friend Function Hoy() As String
        Return Format(Date.Now, "yyyyMMdd")
    End Function

    Friend Function NuevaGuia(ByVal db As CLS_BaseDatos, ByVal ParamArray cantidades() As Integer) As Guia
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
        Dim g As New Guia
        Dim n As Integer = azar.Next(100000, 999999)
        g.CodCliente = n.ToString : g.Rut = "7" & n & "-1"
        g.IdCliente = db.InsCliente(g.CodCliente, 2, g.Rut, "Cliente " & n, "Calle 1", 0, 0, "", "", "", "", "", "", 0, 0, 1500, 2500, False, "", "F" & n, "", 0, "")
        Assert.True(g.IdCliente > 0)
        Dim m As Object = db.SelGuiaValorMaximo().Tables(0).Rows(0)("n_mayor")
        g.Nro = If(IsDBNull(m), 0, CInt(m)) + 1
        g.Id = db.InsGuia(g.Nro, n, Date.Now.AddDays(3), Date.Now, g.IdCliente, 2, "Prueba", cantidades.Sum, "0")
        Assert.True(g.Id > 0)
        For i As Integer = 0 To cantidades.Length - 1
            Dim cod As String = g.CodCliente & Format(i + 1, "0000")
            g.Prod.Add(db.InsProductos(g.IdCliente, "Producto " & (i + 1), 2, i + 1, cod))
            db.InsGuiaDetalle(g.Id, i + 1, g.Prod(i), cantidades(i), g.IdCliente, 2, cod, "Producto " & (i + 1), "Galvanizado")
        Next
        For Each r As DataRow In db.SelGuiaCargar(g.Id).Tables(1).Rows
            g.Det.Add(CInt(r("Id")))
        Next
        Return g
    End Function

    ''' <summary>The guide-number part of a WHERE text as the query and listing screens build it.</summary>
    Friend Function FiltroGuia(ByVal g As Guia) As String
        Return " 'Where (TBL_GUIA_ENCABEZADO.NRO_GUIA >= " & g.Nro & ")And (TBL_GUIA_ENCABEZADO.NRO_GUIA <= " & g.Nro & ")'"
    End Function

    ''' <summary>The screen a controller drives (its WithEvents objform) and one of its controls.</summary>
    Friend Function Control(ByVal controlador As Object, ByVal nombre As String) As Control
        Return Ventana(controlador).Controls.Find(nombre, True)(0)
    End Function

    Friend Function Dueno() As Form
        Dim f As New Form
        f.Show()
        Return f
    End Function

End Module

''' <summary>Reception jobs: guide entry, guide query and voiding, work orders, invoicing data.</summary>
Public Class RecepcionTests

    <Fact>
    Public Sub GuiaSeIngresaImprimeYSeHallaPorClienteNumeroYFechas()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 10, 5)
        Dim ds = db.SelGuiaCargar(g.Id)
        Assert.Equal(15, CInt(ds.Tables(0).Rows(0)("TOTAL")))
        Assert.True(IsDBNull(ds.Tables(0).Rows(0)("Id_Prg")))
        Assert.Equal({"Galvanizado", "Galvanizado"}, ds.Tables(1).Rows.Cast(Of DataRow).Select(Function(r) r("servicio").ToString).ToArray)
        ' Same number again: 0, "ya existe".
        Assert.Equal(0, db.InsGuia(g.Nro, 1, Date.Now, Date.Now, g.IdCliente, 2, "", 1, "0"))
        ' Printed from the entry screen (Cls_Ingreso_Guia.imprimir).
        Dim guia As New dtsODBC.paGuiaCargar_rptDataTable
        Call New paGuiaCargar_rptTableAdapter().Fill(guia, "0", "0", g.Nro, g.Nro, "0", "0", "0", "0", 0)
        Assert.Equal(2, guia.Rows.Count)

        ' Query by customer RUT range, guide range and issue dates, as Cls_ConsIngreso_Guia.FormarFiltro builds it.
        Dim rut As String = g.Rut.Substring(0, g.Rut.Length - 2)
        Dim filtro As String = " 'Where (Substring(Rut,1,len(Rut)-2) >= ''" & rut & "'') And (Substring(Rut,1,len(Rut)-2) <= ''" & rut & "'')" &
            "And (TBL_GUIA_ENCABEZADO.NRO_GUIA >= " & g.Nro & ")And (TBL_GUIA_ENCABEZADO.NRO_GUIA <= " & g.Nro & ")" &
            "And (CONVERT(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) >= ''" & Hoy() & "'')And (CONVERT(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) <= ''" & Hoy() & "'')'"
        Dim q = db.SelConsGuia(filtro).Tables(0)
        Assert.Equal(g.Id, CInt(q.Rows.Cast(Of DataRow).Single()("Id")))
        Assert.Equal("Sin Programar", q.Rows(0)("Estado"))
        Assert.Equal(0, db.SelConsGuia(filtro.Replace(Hoy(), Format(Date.Now.AddDays(1), "yyyyMMdd"))).Tables(0).Rows.Count)
        Dim resumen As New dtsODBC.paGuiaCons_rptDataTable
        Call New paGuiaCons_rptTableAdapter().Fill(resumen, rut, rut, g.Nro, g.Nro, Hoy(), Hoy(), "0", "0", 0)
        Assert.Equal("SP", resumen.Rows.Cast(Of dtsODBC.paGuiaCons_rptRow).Single().Estado)

        ' The query screen lists it with the columns its ConfigurarGrilla sets up (under Mono a grid with a
        ' new-row line cut them short, and the screen crashed the program once guides existed).
        Dim cons As New Cls_ConsIngreso_Guia(Dueno())
        Dim grilla As DataGridView = Control(cons, "dtgPrincipal")
        Assert.Contains(grilla.Rows.Cast(Of DataGridViewRow), Function(r) CInt(r.Cells(Cls_ConsIngreso_Guia.ColGrid.Id).Value) = g.Id)
        Assert.Equal("Pend.", grilla.Columns(9).HeaderText)
        ' Its customer range from the client's seven-digit RUT to an eight-digit one lists and prints the guide:
        ' the bounds are compared as numbers.
        CType(Control(cons, "chkRangoCliente"), CheckBox).Checked = True
        Control(cons, "tbxRutDesde").Text = g.Rut
        Control(cons, "tbxRutHasta").Text = "10000000-8"
        CType(Control(cons, "btnBusqueda"), Button).PerformClick()
        Assert.Contains(grilla.Rows.Cast(Of DataGridViewRow), Function(r) CInt(r.Cells(Cls_ConsIngreso_Guia.ColGrid.Id).Value) = g.Id)
        For Each reporte In {(0, "paGuiaCons_rpt"), (1, "paGuiaCargar_rpt")}
            Planta.Campo(Ventana(cons), "ddlReporte").SelectedIndex = reporte.Item1
            Dim informes = Dialogos.Informes(Sub() Planta.Campo(Ventana(cons), "btnImprimir").PerformClick())
            Assert.Contains(informes.Single.dtsODBC.Tables(reporte.Item2).Rows.Cast(Of DataRow), Function(r) CInt(r("NRO_GUIA")) = g.Nro)
        Next
    End Sub

    ''' <summary>
    ''' A new guide entered in its screen with three lines, each picked in the new row (*), by F4 or a
    ''' double-click. Under Mono the bound grid leaves blank rows, with or without data behind them, which
    ''' are no lines. After Nuevo the grid's current cell is already in the new row, whose click then adds
    ''' no data row: the next guide's first line, picked there with F4, still lands in row 0.
    ''' </summary>
    <Fact>
    Public Sub GuiaNuevaEnSuPantallaSeGrabaUnaVezYSeImprime()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 1, 1, 1)
        Dim cls As New Cls_Ingreso_Guia(Dueno(), True, g.Rut, 0)
        Control(cls, "tbxDocRef").Text = "4711"
        Dim grilla As DataGridView = Control(cls, "dtgPrincipal")
        For i As Integer = 0 To 2
            Dim fila = Linea(cls, Cls_Ingreso_Guia.ColGrid.IdProducto, Cls_Ingreso_Guia.ColGrid.CodComp, Cls_Ingreso_Guia.ColGrid.Cantidad, g.Prod(i), 10 * (i + 1), nueva:=True, f4:=i <> 1)
            grilla(Cls_Ingreso_Guia.ColGrid.servicio, fila).Value = "Galvanizado"
            Assert.Equal({"10", "30", "60"}(i), Control(cls, "tbxCantidad").Text)
        Next
        Dim boton = Function(n As String) CType(Control(cls, n), Button)
        Assert.Equal({"La guía se grabó correctamente."}, Responder(Sub() boton("btnGrabar").PerformClick()))
        Assert.False(cls.Estado_Form)
        Dim lineas = db.SelGuiaCargar(cls.Id_Guia).Tables(1).Rows.Cast(Of DataRow)
        Assert.Equal(g.Prod, lineas.Select(Function(r) CInt(r("Id_Producto"))))
        Assert.Equal({10, 20, 30}, lineas.Select(Function(r) CInt(r("Cantidad"))))
        ' Saved, it prints without asking to save again.
        Dim informes As Integer = Application.OpenForms.OfType(Of frmReportes).Count
        Assert.Empty(Responder(Sub() boton("btnImprimir").PerformClick()))
        Assert.Equal(informes + 1, Application.OpenForms.OfType(Of frmReportes).Count)
        Assert.Empty(Responder(Sub() CType(Planta.Campo(Ventana(cls), "btnNuevo"), ToolStripButton).PerformClick()))
        Control(cls, "tbxCodRut").Text = g.Rut
        Assert.Empty(Responder(Sub() Intro(Control(cls, "tbxCodRut"))))
        Control(cls, "tbxDocRef").Text = "4712"
        Assert.Equal(0, Linea(cls, Cls_Ingreso_Guia.ColGrid.IdProducto, Cls_Ingreso_Guia.ColGrid.CodComp, Cls_Ingreso_Guia.ColGrid.Cantidad, g.Prod(2), 5, nueva:=True, f4:=True))
        grilla(Cls_Ingreso_Guia.ColGrid.servicio, 0).Value = "Galvanizado"
        Assert.Equal({"La guía se grabó correctamente."}, Responder(Sub() boton("btnGrabar").PerformClick()))
        Assert.Equal({g.Prod(2)}, db.SelGuiaCargar(cls.Id_Guia).Tables(1).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Id_Producto"))))

        ' A programmed guide: line 2 ticked as rejected is kept when the question is answered No, asked once;
        ' answered Yes it goes, and line 1's quantity typed meanwhile is saved.
        Ventana(cls).Close()
        Dim p = Planta.Nueva(db)
        Dim pregunta = "¿Está seguro de que desea eliminar la línea seleccionada?"
        For Each si In {False, True}
            Dim guia As New Cls_Ingreso_Guia(Dueno(), False, "", p.IdGuia)
            grilla = Control(guia, "dtgPrincipal")
            Clic(grilla, Cls_Ingreso_Guia.ColGrid.Rechazado, 1)
            Clic(grilla, Cls_Ingreso_Guia.ColGrid.Descripcion, 0)
            If si Then Escribir(guia, Cls_Ingreso_Guia.ColGrid.Cantidad, 0, "120")
            Assert.Equal({pregunta, "La guía se grabó correctamente."}, Responder(Sub() CType(Control(guia, "btnGrabar"), Button).PerformClick(), si:=si))
            Ventana(guia).Close()
        Next
        Assert.Equal({120}, db.SelGuiaCargar(p.IdGuia).Tables(1).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Cantidad"))))

        ' Closed with Cancelar and Yes to saving a due date the save refuses (before the guide's date): the
        ' window stays open with the note typed; closed again with the due date put back, it saves and closes.
        Dim abierta As New Cls_Ingreso_Guia(Dueno(), False, "", p.IdGuia)
        Dim cerrar = Function() Responder(Sub() CType(Control(abierta, "btnCancelar"), Button).PerformClick(), si:=True)
        Dim compromiso = CType(Control(abierta, "dtpFechaCompromiso"), DateTimePicker)
        Dim fecha = compromiso.Value
        Control(abierta, "tbxGlosa").Text = "Revisada"
        compromiso.Value = CType(Control(abierta, "dtpFecha"), DateTimePicker).Value.AddDays(-1)
        Assert.Equal({"¿Desea guardar los datos?", "La fecha de compromiso debe ser mayor o igual a la fecha de la guía."}, cerrar())
        Assert.True(Ventana(abierta).Visible)
        compromiso.Value = fecha
        Assert.Equal({"¿Desea guardar los datos?", "La guía se grabó correctamente."}, cerrar())
        Assert.False(Ventana(abierta).Visible)
        Assert.Equal("Revisada", db.SelGuiaCargar(p.IdGuia).Tables(0).Rows(0)("GLOSA"))
    End Sub

    <Fact>
    Public Sub GuiaAnuladaSaleDeConsultaListadosYAyudas()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 4)
        Assert.Equal(1, db.SelConsListado(FiltroGuia(g)).Tables(0).Rows.Count)
        Assert.True(db.DelGuiaAnulada(g.Id) > 0)
        Assert.Equal(0, db.SelConsGuia(FiltroGuia(g)).Tables(0).Rows.Count)
        Assert.Equal(0, db.SelConsListado(FiltroGuia(g)).Tables(0).Rows.Count)
        Assert.DoesNotContain(db.Seleccion("AyudaGuia", {" 'Where   Nro_Guia>=" & g.Nro & " and Nombre_Fantasia Like ''%%'''"}, 0).Tables(0).Rows.Cast(Of DataRow),
                              Function(r) CInt(r("NRO_GUIA")) = g.Nro)
        Assert.DoesNotContain(db.SelPrograma(Hoy(), Hoy()).Tables(0).Rows.Cast(Of DataRow), Function(r) CInt(r("Id")) = g.Id)
        ' A voided guide takes no work order and no new lines.
        Assert.Equal(-1, db.InsOT(2, g.Id, "", "", 0, "Si", "", "", 1, 0, "", "", 0, 0, 0, 0))
        Assert.Equal(0, db.InsGuiaDetalle(g.Id, 2, g.Prod(0), 1, g.IdCliente, 2, "", "", ""))
    End Sub

    <Fact>
    Public Sub OrdenDeTrabajoSeValorizaListaEImprimeYSuGuiaNoSeOfreceOtraVez()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 10, 5)
        Dim ayudaOT As String() = {" 'Where   (NOT (TBL_GUIA_ENCABEZADO.Id IN (SELECT Id_GUIA FROM TBL_ORDEN_TRABAJO)))  and  Nro_Guia>=" & g.Nro & " and Nombre_Fantasia Like ''%%'''"}
        Assert.Contains(db.Seleccion("AyudaGuia", ayudaOT, 0).Tables(0).Rows.Cast(Of DataRow), Function(r) CInt(r("NRO_GUIA")) = g.Nro)

        ' Cls_Orden_Trabajo: the guide by its number, then the order and its priced lines.
        Dim ds = db.SelOrdenTrabajo(g.Nro)
        Assert.Equal(g.Id, CInt(ds.Tables(0).Rows(0)("Id")))
        Assert.Equal(1500, CInt(ds.Tables(0).Rows(0)("P_Normal")))
        Dim idOT As Integer = db.InsOT(2, g.Id, "Prueba", "", 0, "Si", "", "", 1, 0, "", "", 0, 0, 0, 0)
        Assert.True(idOT > 0)
        Dim precios As Integer() = {1500, 2000}
        For i As Integer = 0 To 1
            db.InsOT_Detalle(CInt(ds.Tables(1).Rows(i)("Id")), idOT, precios(i), 0)
        Next
        Dim ot = db.SelOrdenTrabajoCons(idOT)
        Dim nroOT As String = ot.Tables(0).Rows(0)("NRO_Orden").ToString
        Assert.Equal(precios, ot.Tables(1).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Precio"))))
        Dim imp As New dtsODBC.paOrdenTrabajo_RptDataTable
        Call New paOrdenTrabajo_RptTableAdapter().Fill(imp, " WHERE  TBL_GUIA_ENCABEZADO.NRO_GUIA = " & g.Nro)
        Assert.Equal(2, imp.Rows.Count)

        ' The OT query (Cls_ConsOT) lists it and prints the list through its scratch table.
        Dim cons = db.SelConsOT(nroOT, nroOT, 0, Hoy(), Hoy()).Tables(0)
        Assert.Equal(precios, cons.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Precio"))))
        Assert.Equal(0, db.SelConsOT(nroOT, nroOT, 2, Hoy(), Hoy()).Tables(0).Rows.Count)
        Assert.Equal(2, db.InsCons_OT_(nroOT, nroOT, "0", Hoy(), Hoy()))
        Dim lista As New dtsODBC.paConsOT_rptDataTable
        Call New paConsOT_rptTableAdapter().Fill(lista)
        Assert.Equal(2, lista.Rows.Count)
        ' Its screen prints the detailed orders of the guides it lists.
        Dim consulta As New Cls_ConsOT(Dueno())
        Control(consulta, "tbxNOrdenDesde").Text = nroOT
        Control(consulta, "tbxNOrdenHasta").Text = nroOT
        consulta.GetType.GetMethod("evtFiltrar", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(consulta, Nothing)
        Planta.Campo(Ventana(consulta), "ddlReporte").SelectedIndex = 1
        consulta.GetType.GetMethod("evtImprimir", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(consulta, Nothing)
        Assert.Equal(2, Application.OpenForms.OfType(Of frmReportes).Last.dtsODBC.paOrdenTrabajo_Rpt.Rows.Count)

        ' One order per guide: it is no longer offered, a second one is refused and the guide stays unvoided.
        Assert.DoesNotContain(db.Seleccion("AyudaGuia", ayudaOT, 0).Tables(0).Rows.Cast(Of DataRow), Function(r) CInt(r("NRO_GUIA")) = g.Nro)
        Assert.Equal(0, db.InsOT(2, g.Id, "", "", 0, "Si", "", "", 1, 0, "", "", 0, 0, 0, 0))
        Assert.Equal(-1, db.DelGuiaAnulada(g.Id))
    End Sub

    ''' <summary>
    ''' The work-order screen answers a number with no guide, asks for each missing datum in turn and saves only
    ''' then; a price typed with Enter
    ''' makes the total and sends the cursor to the next line's Cantidad, and out of the grid on the last line;
    ''' the typed prices are saved and printed, and a second save updates the order. A user who may create orders but not change them gets no Grabar
    ''' on an order picked in the order help, and gets it back with Nuevo.
    ''' </summary>
    <Fact>
    Public Sub OrdenDeTrabajoEnSuPantallaPideCadaDatoAntesDeGrabar()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 10, 5, 7)
        Dim cls As New Cls_Orden_Trabajo(Dueno(), True, 0)
        Dim buscar = Sub() cls.GetType.GetMethod("evtBuscar", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cls, Nothing)
        Control(cls, "tbxNGuia").Text = g.Nro.ToString
        buscar()
        ' A number with no guide is answered and leaves no Grabar; the guide is then searched again.
        Control(cls, "tbxNGuia").Text = "999999999"
        Assert.Equal({"La guía no existe."}, Responder(buscar))
        Assert.False(CType(Control(cls, "btnGrabar"), Button).Enabled)
        Control(cls, "tbxNGuia").Text = g.Nro.ToString
        buscar()
        Dim grabar = Sub() CType(Control(cls, "btnGrabar"), Button).PerformClick()
        Assert.Equal({"Falta el precio en una o más líneas."}, Responder(grabar))
        Dim grilla As DataGridView = Control(cls, "dtgPrincipal")
        For Each r As DataGridViewRow In grilla.Rows
            r.Cells(Cls_Orden_Trabajo.ColGrid.Precio).Value = 2000
        Next
        Assert.Equal({"Debe seleccionar el servicio."}, Responder(grabar))
        CType(Control(cls, "ddlEstadoServicio"), ComboBox).SelectedIndex = 0
        Assert.Equal({"Debe indicar el despacho."}, Responder(grabar))
        CType(Control(cls, "ddlDespachar"), ComboBox).SelectedIndex = 1
        Assert.Equal({"Debe ingresar la condición de venta (contado, documentado o cuenta corriente)."}, Responder(grabar))
        Assert.Equal(0, cls.Id_OT)
        Control(cls, "tbxContado").Text = "Efectivo"
        ' Normal service put each line at the client's normal price (1500); a price typed on each line with Enter.
        CType(Control(cls, "tclPrincipal"), TabControl).SelectedIndex = 1
        Dim pasos As New List(Of String)
        For Each l In {({0, 120}), ({1, 95}), ({2, 110})}
            Escribir(cls, Cls_Orden_Trabajo.ColGrid.Precio, l(0), l(1).ToString)
            Application.DoEvents()
            pasos.Add(Control(cls, "tbxTotalPrecio").Text & " " & Ventana(cls).ActiveControl.Name & " " & grilla.CurrentCell.ColumnIndex & "," & grilla.CurrentCell.RowIndex)
        Next
        Assert.Equal({"3120 dtgPrincipal 1,1", "1715 dtgPrincipal 1,2", "325 tbxObservacion 4,2"}, pasos)
        Assert.Equal({"La orden de trabajo se grabó correctamente."}, Responder(grabar))
        Assert.Equal({120, 95, 110}, db.SelOrdenTrabajoCons(cls.Id_OT).Tables(1).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Precio"))))
        ' Saved, it prints without asking.
        Dim informes = Dialogos.Informes(Sub() CType(Control(cls, "btnImprimir"), Button).PerformClick())
        Assert.Equal({120, 95, 110}, informes.Single.dtsODBC.paOrdenTrabajo_Rpt.Select(Function(r) CInt(r("Precio"))))
        ' Saved, its guide can no longer be changed (the guide help is hidden, as for an order picked in the order
        ' help); saved again with a price changed, the same order is updated.
        CType(Control(cls, "tclPrincipal"), TabControl).SelectedIndex = 0
        Assert.False(Control(cls, "btnRangoClienteDesde").Visible)
        grilla(Cls_Orden_Trabajo.ColGrid.Precio, 1).Value = 99
        Assert.Equal({"La orden de trabajo se grabó correctamente."}, Responder(grabar))
        Assert.Equal({120, 99, 110}, db.SelOrdenTrabajoCons(cls.Id_OT).Tables(1).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Precio"))))

        ' A user who may create orders but not change them: the order picked in the order help opens without
        ' Grabar, and Nuevo gives Grabar back for a new order's guide.
        Dim idUsuario = db.InsUsuario(AdministracionTests.Nombre(), 2, New Cls_Utiles().GenerateHashMD5("CLAVE1"), "PRUEBA")
        db.InsPrivilegio(idUsuario, CInt(Control_Recepcion.My.Resources.msgValoresFormulario.OrdendeTrabajo), True, True, False, False, 1)
        clsParametros.Id_Usuario = idUsuario
        Try
            Dim otra As New Cls_Orden_Trabajo(Dueno(), True, 0)
            AdministracionTests.AlMostrar(Of Frm_AyudaOrdenTrabajo)(
                Sub(f)
                    Dim fila = f.dtgPrincipal.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(Cls_AyudaOrdenTrabajo.ColGrid.ID).Value) = cls.Id_OT)
                    f.GetType.GetMethod("dtgPrincipal_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {f.dtgPrincipal, New DataGridViewCellEventArgs(1, fila.Index)})
                End Sub)
            CType(Control(otra, "btnAyudaOT"), Button).PerformClick()
            Assert.Equal(g.Nro.ToString, Control(otra, "tbxNGuia").Text)
            Assert.False(CType(Control(otra, "btnGrabar"), Button).Enabled)
            CType(Ventana(otra), Frm_Orden_Trabajo).btnNuevo.PerformClick()
            Control(otra, "tbxNGuia").Text = NuevaGuia(db, 4).Nro.ToString
            otra.GetType.GetMethod("evtBuscar", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(otra, Nothing)
            Assert.True(CType(Control(otra, "btnGrabar"), Button).Enabled)
        Finally
            Bd.Datos()
        End Try
    End Sub

    ''' <summary>
    ''' The invoicing screen as the menu opens it: the customer code typed and Enter fill the customer's
    ''' header and lock it, and the grid shows its priced work-order lines; the ticks of lines 1, 2, 2 again
    ''' and 3 clicked leave lines 1 and 3 ticked, shown and held, once the cell is left.
    ''' </summary>
    <Fact>
    Public Sub FacturacionCargaElClienteYSusLineasValorizadas()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 10, 5, 7)
        Dim idOT As Integer = db.InsOT(2, g.Id, "", "", 0, "Si", "", "", 1, 0, "", "", 0, 0, 0, 0)
        For Each d In g.Det
            db.InsOT_Detalle(d, idOT, 1500, 0)
        Next
        Dim cls As New Cls_Ingreso_Factura(Dueno())
        Dim codigo As TextBox = Control(cls, "tbxCodRut")
        codigo.Text = g.CodCliente
        Assert.Empty(Responder(Sub() Intro(codigo)))
        Assert.Equal("Cliente " & g.CodCliente, Control(cls, "tbxRazonSocial").Text)
        Assert.Equal("Calle 1", Control(cls, "txtDireccion").Text)
        Assert.True(codigo.ReadOnly)
        Dim grilla As DataGridView = Control(cls, "dtgPrincipal")
        Dim celda = Function(nombre As String) grilla.Rows(0).Cells(grilla.Columns.Cast(Of DataGridViewColumn).Single(Function(c) c.DataPropertyName = nombre).Index).Value
        Assert.Equal(3, grilla.RowCount)
        Assert.Equal(g.Nro, CInt(celda("NRO_GUIA")))
        Assert.Equal(1500, CInt(celda("Precio")))
        Assert.Equal(15000, CInt(celda("Total")))
        ' The tick column is the first; the Descripcion cell is clicked to leave it.
        For Each f In {0, 1, 1, 2}
            Clic(grilla, 0, f)
        Next
        Clic(grilla, 4, 0)
        Assert.Equal({True, False, True}, Marcas(grilla, 0))
        Assert.Equal({True, False, True}, grilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) Object.Equals(r.Cells(0).Value, True)))
    End Sub

End Class
