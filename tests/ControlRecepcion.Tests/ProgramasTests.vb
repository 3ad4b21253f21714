Imports Control_Recepcion
Imports Control_Recepcion.dtsODBCTableAdapters

''' <summary>Hanging programs made from pending guide lines, their correction and the control listings.</summary>
Public Class ProgramasTests

    ''' <summary>What each line of a guide dated dia (yyyyMMdd) still has to program, by line number.</summary>
    Private Shared Function Pendientes(ByVal db As CLS_BaseDatos, ByVal idGuia As Integer, ByVal dia As String) As Dictionary(Of Integer, Integer)
        Return db.SelPrograma(dia, dia).Tables(0).Rows.Cast(Of DataRow).Where(Function(r) CInt(r("Id")) = idGuia) _
            .ToDictionary(Function(r) CInt(r("Linea")), Function(r) CInt(r("TOTAL_Prg")))
    End Function

    ''' <summary>The correction screen as the menu opens it, the program loaded by typing its number and Enter.</summary>
    Private Shared Function Corregir(ByVal nro As Integer) As Cls_Corregir_Programa
        Dim cls As New Cls_Corregir_Programa(Dueno(), False)
        Dim numero = Control(cls, "tbxNPrograma")
        numero.Text = nro.ToString
        Intro(numero)
        Return cls
    End Function

    ''' <summary>
    ''' The program screen as the menu opens it: each click on a tick toggles it and the cell shows it (row 0
    ''' included); with none left ticked Guardar saves nothing; then the guide's lines 1, 2, 2 again and 3
    ''' clicked, 3 of line 3's 7 typed, Guardar saves lines 1 and 3 under the proposed number and prints; a line
    ''' given more than it still has is refused, and Guardar says so.
    ''' </summary>
    <Fact>
    Public Sub ProgramaEnSuPantallaGrabaLasLineasMarcadasYSeImprime()
        Dim db = Bd.Datos()
        Dim g = NuevaGuia(db, 10, 5, 7)
        Assert.Equal({10, 5, 7}, Pendientes(db, g.Id, Hoy()).Values.ToArray)
        ' Its date box refuses today's date, so the program is dated 2019.
        Dim cls As Cls_Ingreso_Programa = Nothing
        Responder(Sub() cls = New Cls_Ingreso_Programa(Dueno(), True, 0, ""))
        Control(cls, "dtpFechaPrograma").Controls(0).Text = "10/12/2019"
        Dim nro As String = Control(cls, "tbxNPrograma").Text
        Dim guardar = Sub() CType(Control(cls, "btnGuardar"), Button).PerformClick()
        Dim grilla As DataGridView = Control(cls, "dtgPrincipal")
        Dim sel As Integer = Cls_Ingreso_Programa.ColGrid.Seleccionar
        Clic(grilla, sel, 0)
        Assert.Equal({True}, Marcas(grilla, sel, 0))
        Clic(grilla, sel, 0)
        Assert.Equal({False}, Marcas(grilla, sel, 0))
        Assert.Equal({"Debe seleccionar al menos una línea del detalle.", "¿Desea imprimir?"}, Responder(guardar))
        ' Nothing saved: the same number is still proposed.
        Assert.Equal(nro, Control(cls, "tbxNPrograma").Text)

        Dim filas = grilla.Rows.Cast(Of DataGridViewRow).Where(Function(r) CInt(r.Cells(Cls_Ingreso_Programa.ColGrid.Id).Value) = g.Id).Select(Function(r) r.Index).ToArray
        Assert.Equal({1, 2, 3}, filas.Select(Function(f) CInt(grilla(Cls_Ingreso_Programa.ColGrid.LINEA, f).Value)))
        ' The guide's lines may lie below the others of the year: the grid is scrolled to them.
        grilla.CurrentCell = grilla(sel, filas(2))
        For Each f In {filas(0), filas(1), filas(1), filas(2)}
            Clic(grilla, sel, f)
        Next
        Assert.Equal({True, False, True}, Marcas(grilla, sel, filas))
        Assert.Empty(Escribir(cls, Cls_Ingreso_Programa.ColGrid.TOTAL, filas(2), "3"))
        Dim ddlTurno As ComboBox = Control(cls, "ddlTurno")
        ddlTurno.SelectedIndex = 1
        Dim turno As Integer = ddlTurno.SelectedValue
        Assert.Equal({"La operación se realizó correctamente.", "¿Desea imprimir?"}, Responder(guardar))

        Dim prg = db.SelConsPrograma(CInt(nro)).Tables(0).Rows.Cast(Of DataRow).ToList
        Assert.Equal({g.Nro, g.Nro}, prg.Select(Function(r) CInt(r("NRO_GUIA"))))
        Assert.Equal({1, 3}, prg.Select(Function(r) CInt(r("Linea"))))
        Assert.Equal({10, 3}, prg.Select(Function(r) CInt(r("TOTAL"))))
        Assert.Equal({turno, turno}, prg.Select(Function(r) CInt(r("Turno"))))
        Assert.Equal(New Date(2019, 12, 10), CDate(prg(0)("Fecha_Prg")))
        ' The full line leaves the pending list, the partial one keeps what is left; no more than that goes in.
        Assert.Equal(New Dictionary(Of Integer, Integer) From {{2, 5}, {3, 4}}, Pendientes(db, g.Id, Hoy()))
        Assert.Equal(0, db.InsProgramaDet(2, CInt(prg(0)("Id_ProgDet")), g.Det(2), g.IdCliente, g.Prod(2), 5, 3, "", "0", -1, g.Id, "", "", ""))
        Assert.Equal("Programada Incompleta", db.SelConsGuia(FiltroGuia(g)).Tables(0).Rows(0)("Estado"))
        ' The guide now belongs to a program: its header is locked and a programmed line cannot be deleted.
        Assert.False(IsDBNull(db.SelGuiaCargar(g.Id).Tables(0).Rows(0)("Id_Prg")))
        Assert.Equal(2, db.DelGuiaDetLinea(g.Det(0), 1))
        Dim imp As New dtsODBC.paConsPrograma_rptDataTable
        Call New paConsPrograma_rptTableAdapter().Fill(imp, CInt(nro))
        Assert.Equal({10D, 3D}, imp.Rows.Cast(Of dtsODBC.paConsPrograma_rptRow).Select(Function(r) r.CANTIDAD))

        ' More than a line still has (6 of line 2's 5) is refused by the database, and Guardar says so.
        Dim linea2 = grilla.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(Cls_Ingreso_Programa.ColGrid.Id).Value) = g.Id AndAlso CInt(r.Cells(Cls_Ingreso_Programa.ColGrid.LINEA).Value) = 2).Index
        grilla.CurrentCell = grilla(sel, linea2)
        Clic(grilla, sel, linea2)
        Escribir(cls, Cls_Ingreso_Programa.ColGrid.TOTAL, linea2, "6")
        Assert.Equal({"La operación no se pudo realizar.", "¿Desea imprimir?"}, Responder(guardar))
        Assert.Equal(5, Pendientes(db, g.Id, Hoy())(2))
    End Sub

    ''' <summary>The correction screen takes a new quantity only on lines still to hang, whichever row is current.</summary>
    <Fact>
    Public Sub CorreccionDejaCambiarSoloLaCantidadDeLineasPorColgar()
        Dim db = Bd.Datos()
        Dim p = Planta.Nueva(db)
        p.Colgar(db, p.IdViga1, p.IdProd2, 50)
        Dim cls = Corregir(p.NroPrograma)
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

    ''' <summary>
    ''' The correction screen, whose Agregar does nothing before a program is listed, on a program of three
    ''' lines: shift and date changed, line 2's quantity and comment
    ''' typed; Marcar todo and Desmarcar todo tick and untick every line; the ticks of lines 1, 2, 2 again and 3
    ''' clicked; Guardar stores the change and removes lines 1 and 3, whose quantities are pending again.
    ''' </summary>
    <Fact>
    Public Sub CorreccionDeProgramaCambiaCantidadTurnoFechaYQuitaLasLineasMarcadas()
        Dim db = Bd.Datos()
        ' Agregar before a program is listed does nothing.
        Dim vacia As New Cls_Corregir_Programa(Dueno(), False)
        CType(Control(vacia, "btnAgregar"), Button).PerformClick()
        Ventana(vacia).Close()
        Dim p = Planta.Nueva(db)
        Dim gd3 As Integer = db.InsGuiaDetalle(p.IdGuia, 3, p.IdProd1, 30, p.IdCliente, 2, p.Codigo & "0001", "Perfil L 50", "Galvanizado")
        Assert.True(db.InsProgramaDet(2, p.IdPrograma, gd3, p.IdCliente, p.IdProd1, 30, 3, New Date(2019, 3, 20).ToString, "1", 0, p.IdGuia, p.Codigo & "0001", "Perfil L 50", "") > 0)
        Dim cls = Corregir(p.NroPrograma)
        Dim grilla As DataGridView = Control(cls, "dtgPrincipal")
        Assert.Equal({1, 2, 3}, grilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(Cls_Corregir_Programa.ColGrid.LINEA).Value)))
        Dim turno As ComboBox = Control(cls, "ddlTurno")
        Assert.Equal(1, CInt(turno.SelectedValue))
        turno.SelectedIndex = 1
        Dim idTurno As Integer = turno.SelectedValue
        CType(Control(cls, "dtpFecha"), DateTimePicker).Value = New Date(2019, 12, 11)
        Assert.Empty(Escribir(cls, Cls_Corregir_Programa.ColGrid.TOTAL, 1, "30"))
        Assert.Empty(Escribir(cls, Cls_Corregir_Programa.ColGrid.Comentario, 1, "Glosa"))
        Dim sel As Integer = Cls_Corregir_Programa.ColGrid.Seleccionar
        ' The comment typed scrolled the grid right: it is scrolled back to the ticks. The menu is used while
        ' line 2's tick is being edited.
        grilla.CurrentCell = grilla(sel, 0)
        Clic(grilla, sel, 1)
        grilla.ContextMenuStrip.Items(0).PerformClick()
        Assert.Equal({True, True, True}, Marcas(grilla, sel))
        grilla.ContextMenuStrip.Items(1).PerformClick()
        Assert.Equal({False, False, False}, Marcas(grilla, sel))
        For Each f In {0, 1, 1, 2}
            Clic(grilla, sel, f)
        Next
        Clic(grilla, Cls_Corregir_Programa.ColGrid.DESCRIPCION, 0)
        Assert.Equal({True, False, True}, Marcas(grilla, sel))
        Assert.Equal({"La operación se realizó correctamente."}, Responder(Sub() CType(Control(cls, "btnGuardar"), Button).PerformClick()))

        ' The screen shows the program again, with line 2 left.
        Assert.Equal({p.IdDet2}, grilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(Cls_Corregir_Programa.ColGrid.Id).Value)))
        Dim fila = db.SelConsPrograma(p.NroPrograma).Tables(0).Rows.Cast(Of DataRow).Single()
        Assert.Equal(p.IdDet2, CInt(fila("Id")))
        Assert.Equal(30, CInt(fila("TOTAL")))
        Assert.Equal(idTurno, CInt(fila("Turno")))
        Assert.Equal(New Date(2019, 12, 11), CDate(fila("Fecha_Prg")))
        Assert.Equal("Glosa", fila("Glosa"))
        ' The removed lines' quantities are pending again; line 2 has the 20 no longer programmed.
        Assert.Equal(New Dictionary(Of Integer, Integer) From {{1, 100}, {2, 20}, {3, 30}}, Pendientes(db, p.IdGuia, "20190315"))
    End Sub

    <Fact>
    Public Sub ListadosDeControlPorGuiaYPorProgramaMuestranEImprimen()
        Dim db = Bd.Datos()
        Dim p = Planta.Nueva(db)
        Dim g As New Guia With {.Nro = p.NroGuia}
        ' By guide (Cls_ListadoControl, ListadoControlRecepcion): each line with the program it is in.
        Dim guia = db.SelConsListado(FiltroGuia(g)).Tables(0).Rows.Cast(Of DataRow)
        Assert.Equal({p.NroPrograma, p.NroPrograma}, guia.Select(Function(r) CInt(r("NRO_PROGRAMA"))))
        Assert.Equal({100, 50}, guia.Select(Function(r) CInt(r("CantidadPrg"))))
        Assert.Equal(0, db.SelConsListado(FiltroGuia(g).Replace(")'", ")And (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA is null)'")).Tables(0).Rows.Count)
        Dim porGuia As New dtsODBC.paListControlCons_rptDataTable
        Call New paListControlCons_rptTableAdapter().Fill(porGuia, g.Nro, g.Nro, "", "0", "0", "0", "0", 0, 0)
        Assert.Equal(2, porGuia.Rows.Count)

        ' By program (ListadoControlPrograma), state filter as the screen sends it (2 = Programada Completa, 1 = Incompleta).
        Dim filtro As String = " 'Where (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA >= " & p.NroPrograma & ")And (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA <= " & p.NroPrograma & ")'"
        Dim estado = Function(n As Integer) db.SelConsListadoPrg(filtro.Replace(")'", ")And (TBL_GUIA_DETALLE.ESTADO_GUIA = " & n & " or " & n & "=0)'")).Tables(0).Rows.Cast(Of DataRow)
        Assert.Equal({100, 50}, estado(2).Select(Function(r) CInt(r("CantidadPrg"))))
        Assert.Empty(estado(1))
        Dim porPrograma As New dtsODBC.paListControlConsProg_rptDataTable
        Call New paListControlConsProg_rptTableAdapter().Fill(porPrograma, p.NroPrograma, p.NroPrograma, "", "0", "0", "0", "0", 0)
        Assert.Equal(2, porPrograma.Rows.Count)

        ' In the screen, ten digits (the boxes' limit) are too large a guide number: printing and the help (F4) say so.
        Dim cls As New Cls_ListadoControl(Dueno(), Control_Recepcion.My.Resources.msgValoresFormulario.ListadoControlRecepcion)
        CType(Control(cls, "chkRangoGuia"), CheckBox).Checked = True
        Control(cls, "tbxInicio").Text = "9999999999"
        Assert.Single(Responder(Sub() CType(Control(cls, "btnImprimir"), Button).PerformClick()))
        Assert.Single(Responder(Sub() F4(Control(cls, "tbxInicio"))))
        ' Cancelar is one click: the screen's cancel event goes out once.
        Dim intCancelar As Integer
        AddHandler CType(Ventana(cls), Frm_ListadoControl).evtCancelar, Sub() intCancelar += 1
        CType(Control(cls, "btnCancelar"), Button).PerformClick()
        Assert.Equal(1, intCancelar)
    End Sub

End Class
