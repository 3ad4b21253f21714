Imports System.Reflection
Imports Control_Recepcion
Imports Control_Recepcion.dtsODBCTableAdapters

''' <summary>Hanging programs made from pending guide lines, their correction and the control listings.</summary>
Public Class ProgramasTests

    Private Shared Function Pendientes(ByVal db As CLS_BaseDatos, ByVal g As Guia) As Dictionary(Of Integer, Integer)
        Return db.SelPrograma(Hoy(), Hoy()).Tables(0).Rows.Cast(Of DataRow).Where(Function(r) CInt(r("Id")) = g.Id) _
            .ToDictionary(Function(r) CInt(r("Id_Det")), Function(r) CInt(r("TOTAL_Prg")))
    End Function

    ''' <summary>
    ''' A program numbered as Cls_Ingreso_Programa proposes it, with the given quantity of each guide line
    ''' (0 = line not ticked), sent as its grabar sends the ticked grid rows. Returns {Id, number}.
    ''' </summary>
    Private Shared Function NuevoPrograma(ByVal db As CLS_BaseDatos, ByVal g As Guia, ByVal ParamArray cantidades() As Integer) As Integer()
        Dim ds = db.SelPrograma(Hoy(), Hoy())
        Dim m As Object = ds.Tables(1).Rows(0)("Nro")
        Dim nro As Integer = If(IsDBNull(m), 0, CInt(m)) + 1
        Dim id As Integer = db.InsPrograma(2, nro, Date.Now, Date.Now, 1, "10/12/2019")
        Assert.True(id > 0)
        For i As Integer = 0 To cantidades.Length - 1
            If cantidades(i) = 0 Then Continue For
            Dim det As Integer = g.Det(i)
            Dim r = ds.Tables(0).Rows.Cast(Of DataRow).Single(Function(x) CInt(x("Id_Det")) = det)
            Assert.True(db.InsProgramaDet(2, id, g.Det(i), g.IdCliente, g.Prod(i), cantidades(i), CInt(r("Linea")), CStr(r("FEC_COMPROMISO")),
                                          IIf(cantidades(i) = CInt(r("TOTAL_Guia")), "1", "0"), -1, g.Id, r("COD_COMP"), r("Descripcion"), "") > 0)
        Next
        Return {id, nro}
    End Function

    <Fact>
    Public Sub ProgramaTomaLasCantidadesPendientesYSeImprime()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 10, 5)
        Assert.Equal({10, 5}, Pendientes(db, g).Values.ToArray)
        Dim prg = NuevoPrograma(db, g, 10, 3)
        ' The full line leaves the pending list, the partial one keeps what is left; no more than that goes in.
        Assert.Equal(New Dictionary(Of Integer, Integer) From {{g.Det(1), 2}}, Pendientes(db, g))
        Assert.Equal(0, db.InsProgramaDet(2, prg(0), g.Det(1), g.IdCliente, g.Prod(1), 3, 2, "", "0", -1, g.Id, "", "", ""))
        Assert.Equal("Programada Incompleta", db.SelConsGuia(FiltroGuia(g)).Tables(0).Rows(0)("Estado"))
        ' The guide now belongs to a program: its header is locked and a programmed line cannot be deleted.
        Assert.False(IsDBNull(db.SelGuiaCargar(g.Id).Tables(0).Rows(0)("Id_Prg")))
        Assert.Equal(2, db.DelGuiaDetLinea(g.Det(0), 1))
        Dim imp As New dtsODBC.paConsPrograma_rptDataTable
        Call New paConsPrograma_rptTableAdapter().Fill(imp, prg(1))
        Assert.Equal({10D, 3D}, imp.Rows.Cast(Of dtsODBC.paConsPrograma_rptRow).Select(Function(r) r.CANTIDAD))
    End Sub

    ''' <summary>The program screen saves nothing while no line is ticked.</summary>
    <Fact>
    Public Sub IngresoDeProgramaSinLineaMarcadaNoGraba()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 10, 5)
        ' Opened as the menu opens it; its date box refuses today's date, so the program is dated 2019.
        Dim cls As Cls_Ingreso_Programa = Nothing
        Responder(Sub() cls = New Cls_Ingreso_Programa(Dueno(), True, 0, ""))
        Control(cls, "dtpFechaPrograma").Controls(0).Text = "10/12/2019"
        Dim grilla As DataGridView = Control(cls, "dtgPrincipal")
        Assert.Contains(grilla.Rows.Cast(Of DataGridViewRow), Function(r) CInt(r.Cells(Cls_Ingreso_Programa.ColGrid.Id).Value) = g.Id)
        Dim ultimo = db.SelPrograma(Hoy(), Hoy()).Tables(1).Rows(0)("Nro")
        Assert.Equal({"Debe seleccionar al menos una línea del detalle.", "¿Desea imprimir?"}, Responder(Sub() CType(Control(cls, "btnGuardar"), Button).PerformClick()))
        Assert.Equal(ultimo, db.SelPrograma(Hoy(), Hoy()).Tables(1).Rows(0)("Nro"))
    End Sub

    ''' <summary>The correction screen takes a new quantity only on lines still to hang, whichever row is current.</summary>
    <Fact>
    Public Sub CorreccionDejaCambiarSoloLaCantidadDeLineasPorColgar()
        Dim db = Bd.Datos()
        Dim p = Planta.Nueva(db)
        p.Colgar(db, p.IdViga1, p.IdProd2, 50)
        Dim cls As New Cls_Corregir_Programa(Dueno(), False)
        Control(cls, "tbxNPrograma").Text = p.NroPrograma.ToString
        GetType(Cls_Corregir_Programa).GetMethod("CargarPrograma", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cls, Nothing)
        Dim grilla As DataGridView = Control(cls, "dtgPrincipal")
        Dim editable = Function(fila As Integer)
                           grilla.CurrentCell = grilla(Cls_Corregir_Programa.ColGrid.TOTAL, fila)
                           Dim si As Boolean = grilla.BeginEdit(True)
                           grilla.CancelEdit()
                           Return si
                       End Function
        ' Line 1 has 100 to hang; line 2 has its 50 hung.
        Assert.Equal({True, False}, {editable(0), editable(1)})
    End Sub

    <Fact>
    Public Sub CorreccionDeProgramaCambiaCantidadTurnoFechaYQuitaUnaLinea()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 10, 5)
        Dim prg = NuevoPrograma(db, g, 10, 3)

        ' Cls_Corregir_Programa loads the program by number; EliminarLinea and evtGuardar read the grid by ColGrid.
        Dim cls As New Cls_Corregir_Programa(Dueno(), False)
        Control(cls, "tbxNPrograma").Text = prg(1).ToString
        GetType(Cls_Corregir_Programa).GetMethod("CargarPrograma", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cls, Nothing)
        Dim grilla As DataGridView = Control(cls, "dtgPrincipal")
        Assert.Equal(2, grilla.RowCount)
        Dim c = Function(col As Cls_Corregir_Programa.ColGrid, n As Integer) grilla(col, n).Value
        Assert.Equal(prg(0), CInt(c(Cls_Corregir_Programa.ColGrid.Id_Programa, 0)))
        For i As Integer = 0 To 1
            Assert.Equal(g.Nro, CInt(c(Cls_Corregir_Programa.ColGrid.NRO_GUIA, i)))
            Assert.Equal(i + 1, CInt(c(Cls_Corregir_Programa.ColGrid.LINEA, i)))
        Next

        ' Shift and date; quantity of the second line; first line removed (the calls evtGuardar makes).
        Assert.True(db.UpdPrograma(prg(0), 2, "11-12-2019") > 0)
        Dim id1 As Integer = CInt(c(Cls_Corregir_Programa.ColGrid.Id, 0)), id2 As Integer = CInt(c(Cls_Corregir_Programa.ColGrid.Id, 1))
        Assert.Equal(0, db.UpdProgramaDet(id2, 6, 0, "0", 6, c(Cls_Corregir_Programa.ColGrid.FECHA_COMPROMISO, 1), "Glosa"))
        db.UpdProgramaDet(id2, 4, 0, "0", 4, c(Cls_Corregir_Programa.ColGrid.FECHA_COMPROMISO, 1), "Glosa")
        Assert.True(db.UpdConsPrograma(CInt(c(Cls_Corregir_Programa.ColGrid.LINEA, 0)), CInt(c(Cls_Corregir_Programa.ColGrid.NRO_GUIA, 0)), prg(1), id1, 1) > 0)

        Dim fila = db.SelConsPrograma(prg(1)).Tables(0).Rows.Cast(Of DataRow).Single()
        Assert.Equal(id2, CInt(fila("Id")))
        Assert.Equal(4, CInt(fila("TOTAL")))
        Assert.Equal(2, CInt(fila("Turno")))
        Assert.Equal(New Date(2019, 12, 11), CDate(fila("Fecha_Prg")))
        Assert.Equal("Glosa", fila("Glosa"))
        ' The removed line's quantity is pending again; the corrected one keeps what is left.
        Assert.Equal(New Dictionary(Of Integer, Integer) From {{g.Det(0), 10}, {g.Det(1), 1}}, Pendientes(db, g))
    End Sub

    <Fact>
    Public Sub ListadosDeControlPorGuiaYPorProgramaMuestranEImprimen()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 10, 5)
        Dim prg = NuevoPrograma(db, g, 10, 3)
        ' By guide (Cls_ListadoControl, ListadoControlRecepcion): each line with the program it is in.
        Dim guia = db.SelConsListado(FiltroGuia(g)).Tables(0).Rows.Cast(Of DataRow)
        Assert.Equal({prg(1), prg(1)}, guia.Select(Function(r) CInt(r("NRO_PROGRAMA"))))
        Assert.Equal({10, 3}, guia.Select(Function(r) CInt(r("CantidadPrg"))))
        Assert.Equal(0, db.SelConsListado(FiltroGuia(g).Replace(")'", ")And (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA is null)'")).Tables(0).Rows.Count)
        Dim porGuia As New dtsODBC.paListControlCons_rptDataTable
        Call New paListControlCons_rptTableAdapter().Fill(porGuia, g.Nro, g.Nro, "", "0", "0", "0", "0", 0, 0)
        Assert.Equal(2, porGuia.Rows.Count)

        ' By program (ListadoControlPrograma), state filter as the screen sends it (2 = Programada Completa).
        Dim filtro As String = " 'Where (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA >= " & prg(1) & ")And (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA <= " & prg(1) & ")'"
        Assert.Equal(2, db.SelConsListadoPrg(filtro).Tables(0).Rows.Count)
        Dim completa = db.SelConsListadoPrg(filtro.Replace(")'", ")And (TBL_GUIA_DETALLE.ESTADO_GUIA = 2 or 2=0)'")).Tables(0)
        Assert.Equal(10, CInt(completa.Rows.Cast(Of DataRow).Single()("CantidadPrg")))
        Dim porPrograma As New dtsODBC.paListControlConsProg_rptDataTable
        Call New paListControlConsProg_rptTableAdapter().Fill(porPrograma, prg(1), prg(1), "", "0", "0", "0", "0", 0)
        Assert.Equal(2, porPrograma.Rows.Count)
    End Sub

End Class
