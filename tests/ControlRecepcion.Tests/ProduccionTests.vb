Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports Control_Recepcion
Imports Control_Recepcion.dtsODBCTableAdapters

''' <summary>
''' A client (long name, short fantasy name as the client screen allows), two products, a guide with two
''' lines (100 and 50) and a program with both lines, made through the program's own procedures.
''' </summary>
Friend Class Planta
    Public IdCliente, IdProd1, IdProd2, IdGuia, NroGuia, IdPrograma, NroPrograma, IdDet1, IdDet2 As Integer
    Public IdViga1, IdViga2, Viga1 As Integer
    Public Codigo, Rut As String

    Friend Shared Function Nueva(ByVal bd As CLS_BaseDatos) As Planta
        ' The plant's culture (dates and decimal comma), as NuevaGuia sets it; the lines' dates are sent as text.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
        Dim p As New Planta
        Dim n As Integer = 100000 + (Guid.NewGuid.GetHashCode And &HFFFFF) Mod 800000
        p.Codigo = n.ToString
        p.Rut = "7" & n.ToString & "-K"
        p.IdCliente = bd.InsCliente(p.Codigo, 2, p.Rut, "Galvanizados del Pacifico Ltda " & n, "Calle 1", 0, 0, "", "", "", "", "", "", 0, 0, 100, 200, False, "", "Galv" & n, "", 0, "")
        p.IdProd1 = bd.InsProductos(p.IdCliente, "Perfil L 50", 2, 1, "0")
        p.IdProd2 = bd.InsProductos(p.IdCliente, "Plancha 3mm", 2, 2, "0")
        ' Beams are numbered last + 1: a number another run takes meanwhile gives 0, and the next ones are tried.
        For intento As Integer = 1 To 5
            Dim mayor As Object = bd.SelViga.Tables(0).Compute("MAX(Viga)", "")
            p.Viga1 = If(IsDBNull(mayor), 0, CInt(mayor)) + 1
            p.IdViga1 = bd.InsViga(p.Viga1, 2, "Area norte de la planta")
            p.IdViga2 = bd.InsViga(p.Viga1 + 1, 2, "Area sur")
            If p.IdViga1 > 0 AndAlso p.IdViga2 > 0 Then Exit For
        Next
        Dim dr As DataRow = bd.SelGuiaValorMaximo.Tables(0).Rows(0)
        p.NroGuia = If(IsDBNull(dr(0)), 0, CInt(dr(0))) + 1
        p.IdGuia = bd.InsGuia(p.NroGuia, 555, New Date(2019, 3, 20), New Date(2019, 3, 15), p.IdCliente, 2, "guía de prueba", 150, "0")
        Dim gd1 As Integer = bd.InsGuiaDetalle(p.IdGuia, 1, p.IdProd1, 100, p.IdCliente, 2, p.Codigo & "0001", "Perfil L 50", "Galvanizado")
        Dim gd2 As Integer = bd.InsGuiaDetalle(p.IdGuia, 2, p.IdProd2, 50, p.IdCliente, 2, p.Codigo & "0002", "Plancha 3mm", "Galvanizado")
        dr = bd.SelPrograma("20190315", "20190315").Tables(1).Rows(0)
        p.NroPrograma = If(IsDBNull(dr("Nro")), 0, CInt(dr("Nro"))) + 1
        p.IdPrograma = bd.InsPrograma(2, p.NroPrograma, New Date(2019, 3, 15), New Date(2019, 3, 20), 1, "15/03/2019")
        p.IdDet1 = bd.InsProgramaDet(2, p.IdPrograma, gd1, p.IdCliente, p.IdProd1, 100, 1, New Date(2019, 3, 20).ToString, "1", 0, p.IdGuia, p.Codigo & "0001", "Perfil L 50", "")
        p.IdDet2 = bd.InsProgramaDet(2, p.IdPrograma, gd2, p.IdCliente, p.IdProd2, 50, 2, New Date(2019, 3, 20).ToString, "1", 0, p.IdGuia, p.Codigo & "0002", "Plancha 3mm", "")
        Assert.True(p.IdDet2 > 0 AndAlso p.IdViga1 > 0 AndAlso p.IdViga2 > 0, "the scenario could not be created")
        Return p
    End Function

    ''' <summary>A hang as Cls_Ingreso_Colgado.Grabar sends it (a new record): the record's Id.</summary>
    Friend Function Colgar(ByVal bd As CLS_BaseDatos, ByVal idViga As Integer, ByVal idProd As Integer, ByVal cantidad As Integer) As Integer
        Dim cod As String = Codigo & If(idProd = IdProd1, "0001", "0002")
        Return bd.AgregarActualizarDatos("Colgado", New String() {"2", IdPrograma, idViga, IdCliente, idProd, cantidad, "3", "-1",
            IdGuia, "'" & cod & "'", "'x'", "'15/12/2019'", "''"}, 12, True)
    End Function

    ''' <summary>An unhang as Cls_Ingreso_Descolgado.grabar sends it, kilos with a decimal point.</summary>
    Friend Function Descolgar(ByVal bd As CLS_BaseDatos, ByVal idRegistro As Integer, ByVal idProd As Integer, ByVal cantidad As Integer, ByVal kilos As String, ByVal reproceso As Integer) As Integer
        Return bd.AgregarActualizarDatos("DesColgado", New String() {idRegistro, cantidad, kilos, "-1", reproceso, "'Mancha'",
            IdPrograma, idProd, "3", "3", "'15/12/2019'", "'obs'"}, 11, False)
    End Function

    ''' <summary>An auxiliary process of the client, document doc, dated now, with one line of 10 of product 1 hung on beam 1: its Id.</summary>
    Friend Function Proceso(ByVal bd As CLS_BaseDatos, ByVal doc As String) As Integer
        Dim id As Integer = bd.AgregarActualizarDatos("Proceso", New String() {"2", doc, IdCliente, "1", "10", "-1"}, 5, True)
        Assert.Equal(id, bd.AgregarActualizarDatos("ProcesoDet", New String() {id, IdProd1, "10", IdViga1, "-1", "''", "''"}, 6, True))
        Return id
    End Function

    ''' <summary>A control of a form, or the form of a controller (its WithEvents field).</summary>
    Friend Shared Function Campo(ByVal frm As Object, ByVal nombre As String) As Object
        Return frm.GetType.GetField("_" & nombre, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)
    End Function

    Friend Shared Function Tabla(ByVal ds As DataSet) As DataTable
        Assert.NotNull(ds)
        Return ds.Tables(0)
    End Function
End Class

''' <summary>Hanging, unhanging, production control and the auxiliary process, with their reports.</summary>
Public Class ProduccionTests

    ''' <summary>
    ''' Hanging and unhanging in their screens as the main window opens them: a line hung on two beams
    ''' (under, then over the 100 programmed, each with its alarm; the second through the Grabar button) and
    ''' refused a second time on the same beam, one beam's three lines ticked by clicks (the second unticked
    ''' again), typed with quantity and kilos (the decimal comma of the program's culture, es-ES) and Enter, the
    ''' ticked two unhung, and the print of each screen, which asks for the program number once its box is cleared.
    ''' </summary>
    <Fact>
    Public Sub ColgadoYDescolgadoConKilosYSuInforme()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Planta.Nueva(bd)
        Dim colgado As New Cls_Ingreso_Colgado(Dueno(), True)
        Control(colgado, "tbxNPrograma").Text = p.NroPrograma.ToString
        Assert.Empty(Responder(Sub() Intro(Control(colgado, "tbxNPrograma"))))
        Control(colgado, "dtpFechaPrograma").Text = "20/03/2019"
        Dim avisos As New List(Of String)
        ' The second is saved with the Grabar button, the others with Enter. The third, beam 1 again with the
        ' same product, shift, date and guide, is refused.
        For Each c In {({p.IdViga1, 60}), ({p.IdViga2, 50}), ({p.IdViga1, 10})}
            CType(Control(colgado, "ddlViga"), ComboBox).SelectedValue = c(0)
            CType(Control(colgado, "ddlProductoOk"), ComboBox).SelectedValue = p.IdProd1
            Control(colgado, "tbxCantidad").Text = c(1).ToString
            avisos.AddRange(Responder(Sub() If c(0) = p.IdViga2 Then CType(Control(colgado, "btnGrabar"), Button).PerformClick() Else Intro(Control(colgado, "tbxCantidad"))))
        Next
        Assert.Equal({"Alarma: la cantidad colgada es menor que la cantidad recepcionada.", "Alarma: la cantidad colgada es mayor que la cantidad recepcionada.",
                      "El producto ya está colgado en esa viga para el mismo turno, fecha y guía."}, avisos)
        Dim vista = CType(Control(colgado, "dtgPrincipal"), DataGridView)
        Assert.Equal({60, 50}, vista.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(Cls_Ingreso_Colgado.ColGrid.Cantidad_Col).Value)))
        CType(Control(colgado, "btnImprimir"), Button).PerformClick()
        Dim visor = Application.OpenForms.OfType(Of frmReportes).Last
        Assert.Equal({"Galv" & p.Codigo, "Galv" & p.Codigo}, visor.dtsODBC.paConsColgado_rpt.Select(Function(r) r.RAZON_SOCIAL))
        visor.Close()
        Control(colgado, "tbxNPrograma").Text = ""
        Assert.Equal({"Debe ingresar el número de programa."}, Responder(Sub() CType(Control(colgado, "btnImprimir"), Button).PerformClick()))

        ' Beam 1, the first of the program, is shown with two more lines hung on it; the ticks of lines 1, 2, 2 again
        ' and 3 are clicked, and on each line the quantity and the kilos are typed with Enter: the cursor goes
        ' quantity, kilos, next line (on the last it stays), and the totals follow the typing. Once their cells are
        ' left lines 1 and 3 show ticked (their formatted value is True; under Mono a number shows none), and only
        ' they are saved.
        p.Colgar(bd, p.IdViga1, p.IdProd2, 50)
        p.Colgar(bd, p.IdViga1, p.IdProd1, 40)
        Dim descolgado As New Cls_Ingreso_Descolgado(Dueno(), True)
        Control(descolgado, "tbxNPrograma").Text = p.NroPrograma.ToString
        Assert.Empty(Responder(Sub() Intro(Control(descolgado, "tbxNPrograma"))))
        vista = Control(descolgado, "dtgPrincipal")
        Assert.Equal({60, 50, 40}, vista.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(Cls_Ingreso_Descolgado.ColGrid.Cant_Colgada).Value)))
        For Each fila In {0, 1, 1, 2}
            Clic(vista, 0, fila)
        Next
        Dim cursor As New List(Of String)
        For Each l In {({0, 48}), ({1, 50}), ({2, 40})}
            Escribir(descolgado, Cls_Ingreso_Descolgado.ColGrid.Cantidad_Descol, l(0), l(1).ToString)
            Application.DoEvents()
            cursor.Add(vista.CurrentCell.ColumnIndex & "," & vista.CurrentCell.RowIndex)
            Escribir(descolgado, Cls_Ingreso_Descolgado.ColGrid.Kilo_Descol, l(0), {"250,125", "398,4", "120,5"}(l(0)))
            Application.DoEvents()
            cursor.Add(vista.CurrentCell.ColumnIndex & "," & vista.CurrentCell.RowIndex)
        Next
        Assert.Equal({"9,0", "9,1", "9,1", "9,2", "9,2", "9,2"}, cursor)
        Assert.False(vista.IsCurrentCellInEditMode)
        Assert.Equal({True, False, True}, Marcas(vista, 0))
        Assert.Equal({"138", "769,025"}, {Control(descolgado, "tbxTotalCantidad").Text, Control(descolgado, "tbxTotalKilo").Text})
        Assert.Equal({"Alarma: la cantidad descolgada es menor que la cantidad colgada.", "La operación se realizó correctamente."}, Responder(Sub() CType(Control(descolgado, "btnGrabar"), Button).PerformClick()))
        CType(Control(descolgado, "btnImprimir"), Button).PerformClick()
        visor = Application.OpenForms.OfType(Of frmReportes).Last
        Assert.Equal({120.5, 250.125}, visor.dtsODBC.paConsDescolgado_rpt.Select(Function(r) r.Kilo_Descol).OrderBy(Function(k) k))
        visor.Close()
        Control(descolgado, "tbxNPrograma").Text = ""
        Assert.Equal({"Debe ingresar el número de programa."}, Responder(Sub() CType(Control(descolgado, "btnImprimir"), Button).PerformClick()))
    End Sub

    ''' <summary>
    ''' The hanging detail of a program (Cls_Ingreso_ColgadoCons) by shift and date: the grid of today
    ''' is empty, that of the hangs' day shows them, and the print shows the same lines (and asks for the
    ''' program number once its box is cleared).
    ''' </summary>
    <Fact>
    Public Sub DetalleDeColgadoPorTurnoYFecha()
        Dim bd As CLS_BaseDatos = Datos()
        ' The shift colours, as Sub Main loads them.
        bd.CargarTurno()
        Dim p = Planta.Nueva(bd)
        p.Colgar(bd, p.IdViga1, p.IdProd1, 60)
        p.Colgar(bd, p.IdViga2, p.IdProd2, 50)
        Dim cls As New Cls_Ingreso_ColgadoCons(Dueno())
        Dim filtrar = Sub() Assert.Empty(Responder(Sub() CType(Control(cls, "btnFiltrar"), Button).PerformClick()))
        Dim vista = CType(Control(cls, "dtgPrincipal"), DataGridView)
        Control(cls, "tbxNPrograma").Text = p.NroPrograma.ToString
        CType(Control(cls, "ddlTurno"), ComboBox).SelectedValue = 3
        filtrar()
        Assert.Equal(0, vista.Rows.Count)
        Control(cls, "tbxFecha").Text = "15/12/2019"
        filtrar()
        Assert.Equal({60, 50}, vista.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(Cls_Ingreso_ColgadoCons.ColGrid.Cantidad_Col).Value)))
        CType(Control(cls, "btnImprimir"), Button).PerformClick()
        Dim visor = Application.OpenForms.OfType(Of frmReportes).Last
        Assert.Equal({60, 50}, visor.dtsODBC.paConsColgado_rpt.Select(Function(r) CInt(r.Cantidad_Col)))
        visor.Close()
        Control(cls, "tbxNPrograma").Text = ""
        Assert.Equal({"Debe ingresar el número de programa."}, Responder(Sub() CType(Control(cls, "btnImprimir"), Button).PerformClick()))
    End Sub

    ''' <summary>
    ''' Programmed against hung (Cls_ProgramaColg) for a program range, only the lines with a
    ''' difference: the grid and the print show the line hung short.
    ''' </summary>
    <Fact>
    Public Sub ProgramadoContraColgadoConDiferencias()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Planta.Nueva(bd)
        p.Colgar(bd, p.IdViga1, p.IdProd1, 60)
        p.Colgar(bd, p.IdViga2, p.IdProd2, 50)
        Dim cls As New Cls_ProgramaColg(Dueno(), Control_Recepcion.My.Resources.msgValoresFormulario.MenuPrograma)
        CType(Control(cls, "chkRangoGuia"), CheckBox).Checked = True
        Control(cls, "tbxInicio").Text = p.NroPrograma.ToString
        Control(cls, "tbxFinal").Text = p.NroPrograma.ToString
        CType(Control(cls, "chkDiferencia"), CheckBox).Checked = True
        Assert.Empty(Responder(Sub() CType(Control(cls, "btnBuscar"), Button).PerformClick()))
        Dim filas = CType(CType(Control(cls, "dtgPrincipal"), DataGridView).DataSource, DataTable).Rows.Cast(Of DataRow)
        Assert.Equal({"Perfil L 50|100|60|40"}, filas.Select(Function(r) String.Join("|", r("Descripcion"), r("CANTIDAD"), r("CANT_COLGADO"), r("DIFERENCIA"))))
        CType(Control(cls, "btnImprimir"), Button).PerformClick()
        Dim visor = Application.OpenForms.OfType(Of frmReportes).Last
        Assert.Equal({"Perfil L 50|40"}, visor.dtsODBC.paProgramaColgado_Rpt.Select(Function(r) r.DESCRIPCION & "|" & r.Diferencia))
        visor.Close()
        ' Ten digits (the box's limit) are too large a program number for the help (F4): a message.
        Control(cls, "tbxInicio").Text = "9999999999"
        Assert.Single(Responder(Sub() F4(Control(cls, "tbxInicio"))))
    End Sub

    <Fact>
    Public Sub ColgadoSeCorrigeYNoSeBorraDescolgado()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Planta.Nueva(bd)
        Dim r1 = p.Colgar(bd, p.IdViga1, p.IdProd2, 30)
        Dim r2 = p.Colgar(bd, p.IdViga2, p.IdProd2, 20)
        Assert.Equal(0, p.Colgar(bd, p.IdViga1, p.IdProd2, 0))
        ' Cls_Corregir_Colgado.Grabar: Id, program, product, new and old quantity, uid, code, name, shift, date, note.
        Assert.Equal(r2, bd.AgregarActualizarDatos("Colgado", New String() {r2, p.IdPrograma, p.IdProd2, "25", "20", "-1", "'c'", "'d'", "1", "'15/12/2019'", "''"}, 10, False))
        p.Descolgar(bd, r1, p.IdProd2, 30, "40", 0)
        Assert.Equal(-2, bd.DelColgado(r1))
        Assert.Equal(r2, bd.DelColgado(r2))
        Dim linea = Planta.Tabla(bd.SelControlCalidad(p.NroPrograma)).Select("Id = " & p.IdDet2)(0)
        Assert.Equal({30, 30}, {CInt(linea("CantCol")), CInt(linea("CantDescol"))})
    End Sub

    ''' <summary>
    ''' The production-control screen as the main window opens it, in the plant's culture: a shift's unhung
    ''' lines of a program come ticked and counted; one unticked takes its kilos off and the other is saved
    ''' with the measurements, the unticked one then added through Agregar, both with decimal kilos; Nuevo
    ''' clears the screen for the next control; the control reloaded by its number shows its lines ticked
    ''' and its Alt. Intermedia, and keeps it when saved again with one line unticked, which leaves the
    ''' control; its print and the quality report.
    ''' </summary>
    <Fact>
    Public Sub ControlDeProduccionDeUnTurnoYSuInforme()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Planta.Nueva(bd)
        Dim r1 = p.Colgar(bd, p.IdViga1, p.IdProd1, 40)
        Dim r2 = p.Colgar(bd, p.IdViga1, p.IdProd2, 50)
        p.Descolgar(bd, r1, p.IdProd1, 40, "150.25", 0)
        p.Descolgar(bd, r2, p.IdProd2, 50, "80.5", 0)
        ' A date of its own for the night shift (the date box takes none after 2019).
        Dim dia As Date = New Date(2000, 1, 1).AddDays(p.NroPrograma Mod 7300)
        Dim cls As New Cls_Control_Produccion(Dueno())
        Dim frm As Frm_Control_Produccion = Ventana(cls)
        Dim fila = Function(id As Integer) frm.dtgPrincipal.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(1).Value) = id).Index
        Dim guardado As String = "La operación se realizó correctamente."
        frm.tbxFecha.Controls(0).Text = Format(dia, "dd/MM/yyyy")
        frm.ddlTurno.SelectedValue = 3
        frm.tbxNPrograma.Text = p.NroPrograma
        Assert.Empty(Responder(Sub() Intro(frm.tbxNPrograma)))
        Dim cifras = Function() {frm.tbxProduccionTurno.Text, frm.tbxTotal.Text}
        Assert.Equal({True, True}, Marcas(frm.dtgPrincipal, 0))
        Assert.Equal({"230,750", "230,750"}, cifras())
        Clic(frm.dtgPrincipal, 0, fila(r2))
        Assert.Equal({"150,250", "150,250"}, cifras())
        frm.tbxAlturaIntermedia.Text = "3,5"
        frm.txtInspector.Text = "Inspectora Turno Nocturno"
        Assert.Equal({guardado}, Responder(Sub() frm.btnGrabar.PerformClick()))
        Dim idControl = CInt(frm.tbxControl.Text)
        Assert.Equal({r1}, frm.dtgPrincipal.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(1).Value)))
        Assert.Equal({"150,250", "150,250"}, cifras())

        ' Agregar lists the program's lines still out of a control, ticked; they join this control.
        AdministracionTests.AlMostrar(Of Frm_Control_Produccion_Agregar)(
            Sub(f)
                Assert.Equal({True}, Marcas(f.dtgPrincipal, 0))
                Assert.Equal({guardado}, Responder(Sub() f.btnGrabar.PerformClick()))
            End Sub)
        frm.btnAgregar.PerformClick()
        Assert.Equal({r1, r2}, frm.dtgPrincipal.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(1).Value)).OrderBy(Function(x) x))

        ' Nuevo: an empty screen with the next number.
        Assert.Empty(Responder(Sub() CType(Planta.Campo(frm, "btnNuevo"), ToolStripButton).PerformClick()))
        Assert.True(CInt(frm.tbxControl.Text) > idControl)
        Assert.Equal({"", "0", "", "0"}, {frm.tbxNPrograma.Text, frm.tbxAlturaIntermedia.Text, frm.txtInspector.Text, frm.dtgPrincipal.Rows.Count.ToString})
        Assert.False(frm.tbxNPrograma.ReadOnly)

        ' The control reloaded by its number (Enter), saved again with r2 unticked, printed.
        frm.tbxControl.Text = idControl
        Assert.Empty(Responder(Sub() Intro(frm.tbxControl)))
        Assert.Equal({"3,5", "Inspectora Turno Nocturno", "2"}, {frm.tbxAlturaIntermedia.Text, frm.txtInspector.Text, frm.dtgPrincipal.Rows.Count.ToString})
        Assert.Equal({True, True}, Marcas(frm.dtgPrincipal, 0))
        Clic(frm.dtgPrincipal, 0, fila(r2))
        Assert.Equal({guardado}, Responder(Sub() frm.btnGrabar.PerformClick()))
        Assert.Equal({r1}, frm.dtgPrincipal.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(1).Value)))
        Assert.Equal({"¿Desea guardar los datos?"}, Responder(Sub() frm.btnImprimir.PerformClick()))
        Dim visor = Application.OpenForms.OfType(Of frmReportes).Last
        Dim impreso = visor.dtsODBC.paControlProduccion_rpt
        Assert.Equal(150.25, CDbl(impreso.Compute("SUM(kilo_descol)", "")))
        Assert.Equal({"3,5"}, impreso.Select(Function(r) r.AlturaIntermedia))
        visor.Close()
        frm.Close()

        ' The quality report of that date and shift, on screen and printed.
        Dim informe As New Cls_InformeControlCalidad(Dueno())
        CType(Control(informe, "chkRangoFecRecepcion"), CheckBox).Checked = True
        CType(Control(informe, "dtpDesdeFecRecepcion"), DateTimePicker).Value = dia
        CType(Control(informe, "dtpHastaFecRecepcion"), DateTimePicker).Value = dia
        CType(Control(informe, "chkRangoTurno"), CheckBox).Checked = True
        CType(Control(informe, "ddlTurno"), ComboBox).SelectedValue = 3
        CType(Control(informe, "btnBusqueda"), Button).PerformClick()
        Assert.Equal(1, CType(Control(informe, "dtgPrincipal"), DataGridView).Rows.Count)
        CType(Control(informe, "btnImprimir"), Button).PerformClick()
        visor = Application.OpenForms.OfType(Of frmReportes).Last
        Assert.Equal("Inspectora Turno Noc", visor.dtsODBC.paInformeControlCalidad_Rpt(0).inspector)
        visor.Close()
        Ventana(informe).Close()
    End Sub

    ''' <summary>
    ''' GP detalle: the ticks of three processes clicked (the first, the second twice, the third) show the first and
    ''' the third ticked once the cells are left (under Mono a number shows none), and Grabar makes the guide and
    ''' program of those two only.
    ''' </summary>
    <Fact>
    Public Sub GuiaYProgramaPorProcesoSoloDelMarcado()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Planta.Nueva(bd)
        Dim procs = {p.Proceso(bd, "8101"), p.Proceso(bd, "8102"), p.Proceso(bd, "8103")}
        Dim listados As New List(Of Integer)
        Dim marcas As Boolean() = Nothing
        AdministracionTests.AlMostrar(Of Frm_Ingreso_ProcGuiaDet)(
            Sub(f)
                Dim filas = procs.Select(Function(id) f.dtgPrincipal.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = id).Index).ToArray
                ' The day's processes of other runs may come first: the grid is scrolled to these.
                f.dtgPrincipal.CurrentCell = f.dtgPrincipal(2, filas(2))
                For Each fila In {filas(0), filas(1), filas(1), filas(2)}
                    Clic(f.dtgPrincipal, 1, fila)
                Next
                f.dtgPrincipal.CurrentCell = f.dtgPrincipal(2, filas(0))
                marcas = Dialogos.Marcas(f.dtgPrincipal, 1, filas)
                f.btnGrabar.Focus()
                f.btnGrabar.PerformClick()
                listados.AddRange(f.dtgPrincipal.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
                f.Close()
            End Sub)
        Dim cls As New Cls_Ingreso_ProcGuiaDet(Dueno(), True)
        Assert.Equal({True, False, True}, marcas)
        Assert.Equal({procs(1)}, procs.Intersect(listados))
        Dim filtro As String = "(Substring(Rut,1,len(Rut)-2) >= '7" & p.Codigo & "') And (Substring(Rut,1,len(Rut)-2) <= '7" & p.Codigo & "')"
        Dim hechas = Planta.Tabla(bd.SelInformeGenerarProc(" 'Where " & filtro.Replace("'", "''") & "'"))
        Assert.Equal({"8101", "8103"}, hechas.Rows.Cast(Of DataRow).Select(Function(r) r("Doc_Ref").ToString).OrderBy(Function(d) d))
        Assert.DoesNotContain(hechas.Rows.Cast(Of DataRow), Function(r) IsDBNull(r("NRO_PROGRAMA")))
    End Sub

    ''' <summary>
    ''' Cls_InformeProduccion for one program with only its differences: the grid's "Turno" column and the
    ''' print show the program's shift (DESCRIPCION), the product stands apart, with the hung and unhung figures.
    ''' </summary>
    <Fact>
    Public Sub InformeDeProduccionConDiferenciasYTurno()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Planta.Nueva(bd)
        Dim r1 = p.Colgar(bd, p.IdViga1, p.IdProd1, 100)
        p.Colgar(bd, p.IdViga1, p.IdProd2, 50)
        p.Descolgar(bd, r1, p.IdProd1, 90, "300", 0)
        Dim cls As New Cls_InformeProduccion(Dueno())
        CType(Control(cls, "chkRangoNroPrg"), CheckBox).Checked = True
        Control(cls, "tbxPrgInicio").Text = p.NroPrograma.ToString
        Control(cls, "tbxPrgFinal").Text = p.NroPrograma.ToString
        CType(Control(cls, "chkDiferencia"), CheckBox).Checked = True
        Assert.Empty(Responder(Sub() CType(Control(cls, "btnBusqueda"), Button).PerformClick()))
        Dim vista = CType(Control(cls, "dtgPrincipal"), DataGridView)
        Dim turno = vista.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.HeaderText = "Turno").Index
        Assert.Equal({"Mañana|Perfil L 50", "Mañana|Plancha 3mm"}, vista.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(turno).Value & "|" & r.Cells(turno + 3).Value))
        CType(Control(cls, "btnImprimir"), Button).PerformClick()
        Dim visor = Application.OpenForms.OfType(Of frmReportes).Last
        Dim f = visor.dtsODBC.paInformeProduccion_Rpt(0)
        Assert.Equal({"Mañana", "Perfil L 50"}, {f.DESCRIPCION, f.NomProducto})
        Assert.Equal({100D, 90D, 10D, 300D}, {f.CANT_COLGADO, f.CANT_DESCOLGADO, f.DifDescol, f.KILOS_DESCOL})
        visor.Close()
    End Sub

    ''' <summary>Frm_GenerarInformeProduccion: the grid through SqlClient (sp_Produccion) and the Crystal print.</summary>
    <Fact>
    Public Sub InformeDeProduccionPorClienteYPrograma()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Planta.Nueva(bd)
        Dim r1 = p.Colgar(bd, p.IdViga1, p.IdProd1, 100)
        p.Descolgar(bd, r1, p.IdProd1, 100, "250", 0)
        Dim frm As New Frm_GenerarInformeProduccion
        Try
            frm.Show()
            Dim campo = Function(n As String) Planta.Campo(frm, n)
            Dim buscar = Sub() frm.GetType.GetMethod("Genera_Grid", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
            Dim vista As DataGridView = campo("dtgPrincipal")
            ' A search with no result leaves the grid empty, and the next one shows all its rows.
            campo("tbxPorCliente").Text = p.Rut
            buscar()
            Assert.Equal(0, vista.Rows.Count)
            campo("tbxFechaRecepcionDesde").Value = New Date(2019, 3, 1)
            CType(campo("RadioButton3"), RadioButton).Checked = True
            buscar()
            Assert.Equal(2, vista.Rows.Count)
            frm.GetType.GetMethod("Imprimir", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
            Dim grilla As DataTable = vista.DataSource
            Dim f = grilla.Select("DESCRIPCION = 'Perfil L 50'")(0)
            Assert.Equal({100, 100, 100, 100}, {CInt(f("recep_cant")), CInt(f("programa_cant")), CInt(f("colgado_cant")), CInt(f("descolgado_cant"))})
            Assert.Equal(250, CInt(f("descolgado_kg")))
            Dim visor = Application.OpenForms.OfType(Of FrmCrystalReport).Last
            Dim informe = Planta.Campo(visor, "crvInforme").ReportSource
            Assert.Equal(p.Rut, informe.DataDefinition.ParameterFields("@Cliente").CurrentValues(0).Value)
            Assert.Equal(2, informe.DataDefinition.ParameterFields("@Estado").CurrentValues(0).Value)
            visor.Close()
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The auxiliary process through its screens as the main window opens them: hung without a guide
    ''' (two lines picked in the new row (*) on two beams, by a double-click and by F4, the total following
    ''' the quantities; under Mono the bound grid leaves blank rows, with or without data behind them,
    ''' which are no lines; refused while a line lacks its quantity or the document is empty), one
    ''' line's quantity corrected and two lines added (the first of 0, refused, and Grabar says so), beam 1 unhung with kilos
    ''' and a reprocess, and the day's processes turned into guides and a program; then its reports.
    ''' </summary>
    <Fact>
    Public Sub ProcesoAuxiliarHastaGuiaYPrograma()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Planta.Nueva(bd)
        ' The most lines a screen takes, as Sub Main loads it.
        clsParametros.CantDetGuia = bd.Cargar_Parametros().Tables(0).Rows(0)("CantidadDetGuia")
        Dim colgado As New Cls_Ingreso_ProcColgado(Dueno(), True, "", 0)
        Control(colgado, "tbxCodRut").Text = p.Rut
        Assert.Empty(Responder(Sub() Intro(Control(colgado, "tbxCodRut"))))
        Control(colgado, "tbxDocRef").Text = "4711"
        Assert.Empty(Responder(Sub() Intro(Control(colgado, "tbxDocRef"))))
        Dim filas As New List(Of Integer)
        For Each l In {({p.IdViga1, p.IdProd1, 20}), ({p.IdViga2, p.IdProd2, 0})}
            CType(Control(colgado, "ddlViga"), ComboBox).SelectedValue = l(0)
            filas.Add(Linea(colgado, Cls_Ingreso_ProcColgado.ColGrid.IdProduto, Cls_Ingreso_ProcColgado.ColGrid.Descripcion, Cls_Ingreso_ProcColgado.ColGrid.Cantidad, l(1), l(2), nueva:=True, f4:=filas.Count = 1))
        Next
        Assert.Equal({0, 1}, filas)
        Dim pulsar = Function() Responder(Sub() CType(Control(colgado, "btnGrabar"), Button).PerformClick())
        Dim grabar = Sub() Assert.Equal({"Los datos se grabaron correctamente."}, pulsar())
        ' The second line has no quantity yet, then the document is emptied: each time Grabar asks for it and saves nothing.
        Assert.Equal({"Debe seleccionar al menos una línea del detalle."}, pulsar())
        Escribir(colgado, Cls_Ingreso_ProcColgado.ColGrid.Cantidad, filas(1), "10")
        Assert.Equal("30", Control(colgado, "tbxCantidad").Text)
        Control(colgado, "tbxDocRef").Text = ""
        Assert.Equal({"Debe ingresar el documento de referencia."}, pulsar())
        Assert.Equal(0, Planta.Tabla(bd.SelProcAuxColgado(p.Rut, 4711)).Rows.Count)
        Control(colgado, "tbxDocRef").Text = "4711"
        grabar()
        ' The screen now shows the stored lines; the second one is corrected, and two lines are added on
        ' beam 2: a quantity of 0, which the database refuses, so Grabar tells of the failure, and then 5,
        ' which is still saved on this process.
        Escribir(colgado, Cls_Ingreso_ProcColgado.ColGrid.Cantidad, 1, "12")
        CType(Control(colgado, "ddlViga"), ComboBox).SelectedValue = p.IdViga2
        For Each intCantidad In {0, 5}
            Dim fila = Linea(colgado, Cls_Ingreso_ProcColgado.ColGrid.IdProduto, Cls_Ingreso_ProcColgado.ColGrid.Descripcion, Cls_Ingreso_ProcColgado.ColGrid.Cantidad, p.IdProd2, 0, nueva:=True)
            Escribir(colgado, Cls_Ingreso_ProcColgado.ColGrid.Cantidad, fila, intCantidad.ToString)
        Next
        Assert.Equal({"La operación no se pudo realizar."}, pulsar())
        Dim lineas = Planta.Tabla(bd.SelProcAuxColgado(p.Rut, 4711))
        Assert.Equal({20, 12, 5}, lineas.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Cantidad"))))
        Assert.Equal({p.IdViga1, p.IdViga2, p.IdViga2}, lineas.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Id_Viga"))))

        ' Cls_Ingreso_ProcDescolgado: beam 1's line of today, 18 unhung with 40,75 kilos and 2 to reprocess.
        Dim descolgado As New Cls_Ingreso_ProcDescolgado(Dueno(), True)
        CType(Control(descolgado, "ddlViga"), ComboBox).SelectedValue = p.IdViga1
        Assert.Equal(1, CType(Control(descolgado, "dtgPrincipal"), DataGridView).Rows.Count)
        Escribir(descolgado, Cls_Ingreso_ProcDescolgado.ColGrid.Cantidad_Descol, 0, "18")
        Escribir(descolgado, Cls_Ingreso_ProcDescolgado.ColGrid.Kilo_Descol, 0, "40,75")
        Escribir(descolgado, Cls_Ingreso_ProcDescolgado.ColGrid.Reproceso, 0, "2")
        Assert.Equal({"Los datos se grabaron correctamente."}, Responder(Sub() CType(Control(descolgado, "btnGrabar"), Button).PerformClick()))

        ' Cls_Ingreso_ProcGuia: every process line of the day still without a guide is saved.
        Dim guia As New Cls_Ingreso_ProcGuia(Dueno(), True)
        Application.DoEvents()
        Dim vista = CType(Control(guia, "dtgPrincipal"), DataGridView)
        Dim nuestras = Function() vista.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Cells(Cls_Ingreso_ProcGuia.ColGrid.Doc_Ref).Value & "" = "4711" AndAlso CInt(r.Cells(Cls_Ingreso_ProcGuia.ColGrid.Cliente).Value) = p.IdCliente)
        Assert.Equal(3, nuestras())
        Assert.Equal({"La operación se realizó correctamente."}, Responder(Sub() CType(Control(guia, "btnGrabar"), Button).PerformClick()))
        Assert.Equal(0, nuestras())

        Dim filtro As String = "(Substring(Rut,1,len(Rut)-2) >= '7" & p.Codigo & "') And (Substring(Rut,1,len(Rut)-2) <= '7" & p.Codigo & "')"
        Dim resumen = Planta.Tabla(bd.SelInformeGenerarProc(" 'Where " & filtro.Replace("'", "''") & "'"))
        Assert.Equal(3, resumen.Rows.Count)
        Dim nroPrg = CInt(resumen.Rows(0)("NRO_PROGRAMA"))
        Dim prg = Planta.Tabla(bd.SelControlCalidad(nroPrg)).Select("Id_Producto = " & p.IdProd1)(0)
        Assert.Equal({20, 18}, {CInt(prg("CantCol")), CInt(prg("CantDescol"))})

        Dim dts As New dtsODBC
        Call New paInformeGenerarProceso_RptTableAdapter().Fill(dts.paInformeGenerarProceso_Rpt, " Where " & filtro)
        Assert.Equal(nroPrg, CInt(dts.paInformeGenerarProceso_Rpt(0).NRO_PROGRAMA))
        Call New paInformeProcesoColgado_RptTableAdapter().Fill(dts.paInformeProcesoColgado_Rpt, " Where " & filtro)
        Assert.Equal(37, CInt(dts.paInformeProcesoColgado_Rpt.Compute("SUM(Cant_Colgado)", "")))
        Call New paInformeProcesoDesColgado_RptTableAdapter().Fill(dts.paInformeProcesoDesColgado_Rpt, " Where " & filtro)
        Assert.Equal(40.75, dts.paInformeProcesoDesColgado_Rpt(0).Kilo)
        Assert.Equal(3, Planta.Tabla(bd.SelInformeProcCOlgado(" 'Where " & filtro.Replace("'", "''") & "'")).Rows.Count)
        Assert.Equal(1, Planta.Tabla(bd.SelInformeProcDesColgado(" 'Where " & filtro.Replace("'", "''") & "'")).Rows.Count)
    End Sub

End Class
