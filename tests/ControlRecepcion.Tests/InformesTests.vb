Imports Control_Recepcion

''' <summary>
''' The report host frmReportes: every TableAdapter of its DataSet fills its typed table from the
''' database with the arguments its callers pass, over rows made through the program's own calls.
''' </summary>
Public Class InformesTests

    ''' <summary>
    ''' The quality-control and production report screens list their rows under the headers their
    ''' ConfigurarGrilla sets, with no new-row line.
    ''' </summary>
    <Fact>
    Public Sub InformesDeCalidadYProduccionMuestranSusColumnas()
        Bd.Datos()
        ' CObj on the first controller makes the tuple array's element type (Object, String), so
        ' two controllers of different classes fit one array; the string is the header expected on
        ' each grid's last column.
        For Each informe In {(CObj(New Cls_InformeControlCalidad(Dueno())), "Fecha"), (New Cls_InformeProduccion(Dueno()), "Difer.")}
            Dim grilla As DataGridView = Control(informe.Item1, "dtgPrincipal")
            ' One tuple comparison checks the last column's header and that NewRowIndex is -1,
            ' which a DataGridView reports when it shows no new-row line.
            Assert.Equal((informe.Item2, -1), (grilla.Columns(grilla.Columns.Count - 1).HeaderText, grilla.NewRowIndex))
        Next
    End Sub

    ''' <summary>An auxiliary process of the client of p, hung, unhung, and turned into a guide and program.</summary>
    Private Shared Sub ProcesoAuxiliar(ByVal bd As CLS_BaseDatos, ByVal p As Planta)
        Dim idProc As Integer = p.Proceso(bd, p.Codigo)
        ' The detail row is found in SelProcGuia's first table by its Id_Proc column, and its Id
        ' is the second argument of UpdProceso.
        bd.UpdProceso(10, bd.SelProcGuia(Hoy()).Tables(0).Select("Id_Proc = " & idProc)(0)("Id"), 25D, 0, "", 1)
        Dim idGuia As Integer = bd.InsProcGuia(idProc)
        ' VB evaluates arguments left to right, so the program header is created from the guide
        ' before the guide detail, and both Ids feed InsProcProgramaDet, whose result must be
        ' positive.
        Assert.True(bd.InsProcProgramaDet(idProc, bd.InsProcPrograma(idGuia), bd.InsProcGuiaDet(idProc, idGuia)) > 0)
    End Sub

    ''' <summary>
    ''' The three auxiliary-process reports: the customer range narrows the search and the print while
    ''' its box is ticked, and no longer once it is unticked.
    ''' </summary>
    <Fact>
    Public Sub InformesDeProcesoAuxiliarFiltranPorClienteSoloConElRangoMarcado()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Planta.Nueva(bd)
        ProcesoAuxiliar(bd, p)
        ' A second plant with its own process, so an unfiltered report has rows beyond the chosen
        ' client's.
        ProcesoAuxiliar(bd, Planta.Nueva(bd))
        ' Each controller is paired with the name of the DataSet table its print fills.
        For Each informe In {(CObj(New Cls_InformeProcColgado(Dueno())), "paInformeProcesoColgado_Rpt"),
                             (New Cls_InformeProcDesColgado(Dueno()), "paInformeProcesoDesColgado_Rpt"),
                             (New Cls_InformeGenerarProc(Dueno()), "paInformeGenerarProceso_Rpt")}
            Dim cls = informe.Item1
            Dim grilla As DataGridView = Control(cls, "dtgPrincipal")
            ' Ticks or unticks the customer range, searches and prints, then returns the grid row
            ' count with the row count of that table in the most recently opened report window, so
            ' search and print can be compared.
            Dim filas = Function(marcado As Boolean)
                            CType(Control(cls, "chkRangoCliente"), CheckBox).Checked = marcado
                            CType(Control(cls, "btnBusqueda"), Button).PerformClick()
                            CType(Control(cls, "btnImprimir"), Button).PerformClick()
                            Return (grilla.Rows.Count, Application.OpenForms.OfType(Of frmReportes).Last.dtsODBC.Tables(informe.Item2).Rows.Count)
                        End Function
            ' A RUT cut to one character still opens the customer help, and the client picked there fills the box.
            CType(Control(cls, "chkRangoCliente"), CheckBox).Checked = True
            For Each caja In {"Desde", "Hasta"}
                ' A single character in the RUT box; the help must still open with it.
                Control(cls, "tbxRut" & caja).Text = "7"
                AdministracionTests.AlMostrar(Of Frm_AyudaCliente)(
                    Sub(f)
                        ' Inside the help window, the row whose RUT cell matches the first plant's
                        ' RUT is picked by running its private double-click handler at column 0.
                        Dim fila = f.dtgPrincipal.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(Cls_AyudaCliente.ColGrid.Rut).Value.ToString = p.Rut)
                        f.GetType.GetMethod("dtgPrincipal_CellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {f.dtgPrincipal, New DataGridViewCellEventArgs(0, fila.Index)})
                    End Sub)
                ' Clicking the range button opens the help, where the handler registered above
                ' picks the client and fills this box.
                CType(Control(cls, "btnRangoCliente" & caja), Button).PerformClick()
                Assert.Equal(p.Rut, Control(cls, "tbxRut" & caja).Text)
            Next
            Dim cliente = filas(True)
            ' With the range ticked the search found rows and the print got exactly as many.
            Assert.True(cliente.Item1 > 0 AndAlso cliente.Item1 = cliente.Item2, informe.Item2)
            Dim todas = filas(False)
            ' Unticked, both counts grow strictly, since the second plant's process is then
            ' included.
            Assert.True(todas.Item1 > cliente.Item1 AndAlso todas.Item2 > cliente.Item2, informe.Item2)
            ' From the client's seven-digit RUT to an eight-digit one: the bounds are compared as numbers.
            Control(cls, "tbxRutHasta").Text = "10000000-8"
            ' As text, a RUT starting with 7 sorts after 10000000-8, so a text comparison would
            ' lose the client; the assert requires the client's rows to remain and the print to
            ' match the grid.
            Dim rango = filas(True)
            Assert.True(rango.Item1 >= cliente.Item1 AndAlso rango.Item1 = rango.Item2, informe.Item2)
        Next
    End Sub

    <Fact>
    Public Sub CadaAdaptadorLlenaSuTabla()
        Dim datos As CLS_BaseDatos = Bd.Datos()
        ' The mask keeps 0 to 1048575 and Mod narrows it to 0 to 799999, so n runs from 100000 to
        ' 899999 and always has six digits; it goes into every name, code and RUT below, making
        ' clashes with earlier rows unlikely.
        Dim n As Integer = 100000 + (Guid.NewGuid.GetHashCode And &HFFFFF) Mod 800000
        Dim fantasia As String = "Pacifico " & n
        ' Master data, with texts as long as their screens take.
        Assert.True(datos.InsCobrador("Cobranzas y Recaudaciones del Sur " & n, 0) > 0)
        Assert.True(datos.InsRegion("Region de Valparaiso " & n, n) > 0)
        Assert.True(datos.InsVendedor("Vendedor Zona Centro " & n, 0, n, 3) > 0)
        Assert.True(datos.InsUsuario("u" & n, 0, "CLAVE", "Operador Recepcion " & n) > 0)
        ' The RUT is 9, then n, then K, e.g. n 123456 gives 9123456-K; the Id returned is used for
        ' products, guides and reports below.
        Dim idCliente As Integer = datos.InsCliente(n.ToString, 2, "9" & n & "-K", "Galvanizados y Estructuras Metalicas del Pacifico Limitada " & n,
            "Avenida Los Carrera 1234", 0, 0, "322123456", "", "Juan Soto", "", "", "", 0, 0, 100, 200, False, "", fantasia, "", 0, "Estructuras")
        Dim idProd As Integer = datos.InsProductos(idCliente, "Perfil Angulo 50x50x5 mm", 2, 1, "0")
        ' The next beam number is one above the highest; on an empty table MAX gives DBNull and
        ' the number is 1, e.g. a maximum of 41 gives 42.
        Dim mayor As Object = datos.SelViga.Tables(0).Compute("MAX(Viga)", "")
        Dim viga As Integer = If(IsDBNull(mayor), 0, CInt(mayor)) + 1
        Dim idViga As Integer = datos.InsViga(viga, 2, "Linea norte, sector sur")
        ' A guide with one line, its work order and a program with the line.
        Dim dr As DataRow = datos.SelGuiaValorMaximo.Tables(0).Rows(0)
        ' Same rule for the guide number, from the highest guide so far.
        Dim nroGuia As Integer = If(IsDBNull(dr(0)), 0, CInt(dr(0))) + 1
        ' n is below 1000000, so n Mod 1000000 is n itself.
        Dim idGuia As Integer = datos.InsGuia(nroGuia, n Mod 1000000, New Date(2019, 3, 20), New Date(2019, 3, 15), idCliente, 2, "Material para galvanizar", 150, "0")
        Dim idGuiaDet As Integer = datos.InsGuiaDetalle(idGuia, 1, idProd, 150, idCliente, 2, n & "0001", "Perfil Angulo 50x50x5 mm", "Galvanizado")
        Assert.True(datos.InsGuiaDetalle(idGuia, 2, idProd, 120, idCliente, 2, n & "0001", "Perfil Angulo 50x50x5 mm", "Decapado") > 0)
        Dim idOT As Integer = datos.InsOT(2, idGuia, "Galvanizados y Estructuras Metalicas del Pacifico " & n, "9" & n & "-K", 0, "Cheque a 30 dias fecha factura", "", "", 0, 0, "", "Entregar en bodega", 0, 0, 0, 0)
        Assert.True(datos.InsOT_Detalle(idGuiaDet, idOT, 12500, 0) > 0)
        ' The OT number is read back as the current maximum, taken to be the OT inserted just
        ' above; it bounds the scratch query further down.
        Dim nroOT As String = datos.SelOTValorMaximo.Tables(0).Rows(0)(0).ToString
        dr = datos.SelPrograma("20190315", "20190315").Tables(1).Rows(0)
        ' Nro from the second table of SelPrograma plus one, or 1 when DBNull, gives the new
        ' program number.
        Dim nroPrg As Integer = If(IsDBNull(dr("Nro")), 0, CInt(dr("Nro"))) + 1
        Dim idPrg As Integer = datos.InsPrograma(2, nroPrg, New Date(2019, 3, 15), New Date(2019, 3, 20), 1, "15/03/2019")
        Dim idPrgDet As Integer = datos.InsProgramaDet(2, idPrg, idGuiaDet, idCliente, idProd, 150, 1, New Date(2019, 3, 20).ToString, "1", 0, idGuia, n & "0001", "Perfil Angulo 50x50x5 mm", "")
        ' Hung and unhung, a production control over it, its quality control, rework and rejection.
        Dim idColgado As Integer = datos.AgregarActualizarDatos("Colgado", New String() {"2", idPrg, idViga, idCliente, idProd, "150", "1", "-1",
            idGuia, "'" & n & "0001'", "'Perfil Angulo 50x50x5 mm'", "'16/03/2019'", "'Sin observaciones'"}, 12, True)
        ' The unhung record points at idColgado, so it must come after the hung one.
        Assert.True(datos.AgregarActualizarDatos("DesColgado", New String() {idColgado, "150", "1250.5", "-1", "10", "'Mancha'",
            idPrg, idProd, "1", "1", "'17/03/2019'", "'Revisado por calidad sin observaciones'"}, 11, False) > 0)
        ' Thirty-three values, indexes 0 to 32; the first 26 are the quoted numbers '1' to '26'.
        Dim control(32) As String
        For i As Integer = 0 To 25
            control(i) = "'" & (i + 1) & "'"
        Next
        control(26) = "-1"
        control(27) = "'" & nroPrg & "'"
        ' The day depends on n, 0 to 699 days after the start date, e.g. n 123456 gives 256 days;
        ' the same day filters the scratch query below.
        Dim dia As Date = New Date(2018, 1, 1).AddDays(n Mod 700)
        control(28) = "'" & dia.ToString("dd/MM/yyyy") & "'"
        control(29) = "'Mañana'"
        control(30) = "1"
        control(31) = "'3'"
        control(32) = "'Pedro Gonzalez Rojas, inspector de turno'"
        ' The returned Id links the control detail, together with the beam number, program and
        ' idColgado.
        Dim idControl As Integer = datos.AgregarActualizarDatos("ControlProduccion", control, 32, True)
        Assert.True(datos.AgregarActualizarDatos("ControlProduccionDet", New String() {viga, nroPrg, "'" & n & "0001'", "'Perfil Angulo 50x50x5 mm'",
            "150", "1250.5", "83.3", "'Mancha'", idPrg, idProd, "'Mañana'", idControl, idColgado}, 12, True) > 0)
        Assert.True(datos.UpdControlCalidad(idPrgDet, 130, 10, 150, 10, idGuia, "1", idProd, "Material deformado", 1, 1) > 0)
        ' A quality-control program for nroPrg, then its detail for the program line; its Id is
        ' what the quality-control program report is filled with.
        Dim idPrgCC As Integer = datos.insProgramaControlCalidad(nroPrg)
        Assert.True(datos.insProgramaDetalleControlCalidad(idPrgDet, idPrgCC) > 0)
        ' InsReproceso takes 71 arguments, so they are built as an array of the string "0" and
        ' passed by CallByName, which binds late to the method named.
        Dim rechazo As Object() = Enumerable.Repeat(Of Object)("0", 71).ToArray()
        rechazo(0) = idPrg
        rechazo(1) = "1" : rechazo(2) = 10
        rechazo(29) = "1" : rechazo(33) = "Supervisor del turno de noche" : rechazo(34) = New Date(2019, 3, 18).ToString
        ' Indexes 35 to 57 become the number 0 rather than the text "0" before 35, 46 and 57 are
        ' overwritten.
        For i As Integer = 35 To 57
            rechazo(i) = 0
        Next
        rechazo(35) = 83.5 : rechazo(46) = idProd : rechazo(57) = "Perfil Angulo 50x50x5 mm"
        rechazo(68) = idCliente : rechazo(69) = "Regalvanizado completo de la pieza" : rechazo(70) = "Se repite el proceso"
        Dim idRechazo As Integer = CallByName(datos, "InsReproceso", CallType.Method, rechazo)
        ' An auxiliary process, hung and unhung, then its guide and program made as the screen by process does.
        Dim idProc As Integer = datos.AgregarActualizarDatos("Proceso", New String() {"2", n Mod 1000000, idCliente, "1", "40", "-1"}, 5, True)
        Assert.True(datos.AgregarActualizarDatos("ProcesoDet", New String() {idProc, idProd, "40", idViga, "-1", "'" & n & "0001'", "'Perfil Angulo 50x50x5 mm'"}, 6, True) > 0)
        ' The process detail Id is found in SelProcGuia for a yyyyMMdd string of today's date,
        ' matched by Id_Proc.
        Dim idProcDet As Integer = datos.SelProcGuia(Today.ToString("yyyyMMdd")).Tables(0).Select("Id_Proc = " & idProc)(0)("Id")
        Assert.True(datos.UpdProceso(40, idProcDet, 320.5D, 0, "", 1) > 0)
        Dim idGuiaProc As Integer = datos.InsProcGuia(idProc)
        Dim idDetProc As Integer = datos.InsProcGuiaDet(idProc, idGuiaProc)
        ' Here the guide detail is created before the program header, the reverse of the order in
        ' ProcesoAuxiliar.
        Assert.True(datos.InsProcProgramaDet(idProc, datos.InsProcPrograma(idGuiaProc), idDetProc) > 0)
        ' The scratch tables two reports read are filled first, as their callers do.
        Assert.True(datos.InsCons_OT_(nroOT, nroOT, 0, "0", "0") > 0)
        ' The WHERE clause is itself a quoted SQL literal, so the quotes around the yyyyMMdd day
        ' inside it are doubled.
        Assert.True(datos.insTmpInformeControlcalidad(" 'Where (convert(CHAR(10),TBL_CONTROL_VIGA_DATOS.Fecha,112) = ''" & dia.ToString("yyyyMMdd") & "'')'") > 0)

        Using frm As New frmReportes
            Dim d As dtsODBC = frm.dtsODBC
            Assert.Equal(27, d.Tables.Count)
            Dim fallas As New List(Of String)
            ' Each fill runs inside llenar, which records a table left with no rows, or the
            ' exception message with each row error from GetErrors, so all failing adapters are
            ' reported together in the final assert instead of stopping at the first.
            Dim llenar = Sub(tabla As String, f As Action)
                             Try
                                 f()
                                 If d.Tables(tabla).Rows.Count = 0 Then fallas.Add(tabla & ": sin filas")
                             Catch ex As Exception
                                 fallas.Add(tabla & ": " & ex.Message & " " & String.Join("; ", d.Tables(tabla).GetErrors().Select(Function(r) r.RowError)))
                             End Try
                         End Sub
            ' Filters use the values made above: the customer code n, the program number nroPrg,
            ' the guide number nroGuia as both ends of a range, idControl, idPrgCC and idRechazo.
            llenar("paCliente_Rpt", Sub() frm.paCliente_RptTableAdapter.Fill(d.paCliente_Rpt, n.ToString, "", 0, 0, 0))
            llenar("paCobradores_Rpt", Sub() frm.paCobradores_RptTableAdapter.Fill(d.paCobradores_Rpt))
            llenar("paConsColgado_rpt", Sub() frm.paConsColgado_rptTableAdapter.Fill(d.paConsColgado_rpt, nroPrg, 0, ""))
            llenar("paConsDescolgado_rpt", Sub() frm.paConsDescolgado_rptTableAdapter.Fill(d.paConsDescolgado_rpt, nroPrg))
            llenar("paConsOT_rpt", Sub() frm.paConsOT_rptTableAdapter.Fill(d.paConsOT_rpt))
            llenar("paConsPrograma_rpt", Sub() frm.paConsPrograma_rptTableAdapter.Fill(d.paConsPrograma_rpt, nroPrg))
            llenar("paControlCalidad_rpt", Sub() frm.paControlCalidad_rptTableAdapter.Fill(d.paControlCalidad_rpt, nroPrg))
            llenar("paControlProduccion_rpt", Sub() frm.paControlProduccion_rptTableAdapter.Fill(d.paControlProduccion_rpt, idControl.ToString))
            llenar("paGuiaCargar_rpt", Sub() frm.paGuiaCargar_rptTableAdapter.Fill(d.paGuiaCargar_rpt, "0", "0", nroGuia, nroGuia, "0", "0", "0", "0", 0))
            llenar("paGuiaCons_rpt", Sub() frm.paGuiaCons_rptTableAdapter.Fill(d.paGuiaCons_rpt, "0", "0", nroGuia, nroGuia, "0", "0", "0", "0", 0))
            llenar("paInformeControlCalidad_Rpt", Sub() frm.PaInformeControlCalidad_RptTableAdapter.Fill(d.paInformeControlCalidad_Rpt))
            llenar("paInformeGenerarProceso_Rpt", Sub() frm.paInformeGenerarProceso_RptTableAdapter.Fill(d.paInformeGenerarProceso_Rpt, ""))
            llenar("paInformeProcesoColgado_Rpt", Sub() frm.paInformeProcesoColgado_RptTableAdapter.Fill(d.paInformeProcesoColgado_Rpt, ""))
            llenar("paInformeProcesoDesColgado_Rpt", Sub() frm.paInformeProcesoDesColgado_RptTableAdapter.Fill(d.paInformeProcesoDesColgado_Rpt, ""))
            ' Some adapters take a ready SQL WHERE fragment, here programs from nroPrg up, and
            ' below the guide whose number as text is nroGuia.
            llenar("paInformeProduccion_Rpt", Sub() frm.paInformeProduccion_RptTableAdapter.Fill(d.paInformeProduccion_Rpt, " Where (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA >= " & nroPrg & ")"))
            llenar("paListControlCons_rpt", Sub() frm.paListControlCons_rptTableAdapter.Fill(d.paListControlCons_rpt, nroGuia, nroGuia, "", "", "", "", "", 0, 0))
            llenar("paListControlConsProg_rpt", Sub() frm.paListControlConsProg_rptTableAdapter.Fill(d.paListControlConsProg_rpt, nroPrg, nroPrg, "", "", "", "", "", 0))
            llenar("paOrdenTrabajo_Rpt", Sub() frm.paOrdenTrabajo_RptTableAdapter.Fill(d.paOrdenTrabajo_Rpt, " WHERE   CONVERT(VARCHAR,TBL_GUIA_ENCABEZADO.NRO_GUIA) in('" & nroGuia & "' )"))
            llenar("paProductos_Rpt", Sub() frm.paProductos_RptTableAdapter.Fill(d.paProductos_Rpt, n.ToString, ""))
            llenar("paProgramaColgado_Rpt", Sub() frm.paProgramaColgado_RptTableAdapter.Fill(d.paProgramaColgado_Rpt, nroPrg, nroPrg, "0", "0", 0))
            llenar("paProgramaControlcalidad_rpt", Sub() frm.paProgramaControlcalidad_rptTableAdapter.Fill(d.paProgramaControlcalidad_rpt, idPrgCC))
            llenar("paReproceso_Rpt", Sub() frm.paReproceso_RptTableAdapter.Fill(d.paReproceso_Rpt, idRechazo))
            llenar("paServicio_Sel", Sub() Call New dtsODBCTableAdapters.paServicio_SelTableAdapter().Fill(d.paServicio_Sel))
            llenar("paUsuario_Rpt", Sub() frm.paUsuario_RptTableAdapter.Fill(d.paUsuario_Rpt))
            llenar("paVendedor_Rpt", Sub() frm.paVendedor_RptTableAdapter.Fill(d.paVendedor_Rpt))
            llenar("paRegion_Sel", Sub() frm.paRegion_SelTableAdapter.Fill(d.paRegion_Sel))
            ' What a Fill under .NET refuses when it enables the constraints: a null in a NOT NULL column, a text
            ' longer than its column (Mono lets most of these through).
            For Each t As DataTable In d.Tables
                ' Every cell of every table is checked again after the fills, so the test fails
                ' the same way whether or not the runtime enforced the constraints during Fill.
                For Each c As DataColumn In t.Columns
                    For Each r As DataRow In t.Rows
                        If IsDBNull(r(c)) Then
                            If Not c.AllowDBNull Then fallas.Add(t.TableName & "." & c.ColumnName & " nulo")
                        ElseIf c.MaxLength > 0 AndAlso CStr(r(c)).Length > c.MaxLength Then
                            fallas.Add(t.TableName & "." & c.ColumnName & " más largo que " & c.MaxLength & ": " & CStr(r(c)))
                        End If
                    Next
                Next
            Next
            Assert.True(fallas.Count = 0, String.Join(vbLf, fallas))
        End Using
    End Sub

End Class
