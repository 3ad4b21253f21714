Imports Control_Recepcion
Imports Col = Control_Recepcion.Cls_Control_Calidad.ColGrid

''' <summary>Quality control (closing lines, rework program) and reprocessing records, in their screens, with their reports.</summary>
Public Class CalidadTests

    Private Const Realizada As String = "La operación se realizó correctamente."

    ''' <summary>A program whose first line (100) is hung 102 and unhung 102, second line (50) hung and unhung 40.</summary>
    Private Shared Function Descolgado(ByVal bd As CLS_BaseDatos) As Planta
        Dim p = Planta.Nueva(bd)
        p.Descolgar(bd, p.Colgar(bd, p.IdViga1, p.IdProd1, 102), p.IdProd1, 102, "200", 0)
        p.Descolgar(bd, p.Colgar(bd, p.IdViga1, p.IdProd2, 40), p.IdProd2, 40, "80", 0)
        Return p
    End Function

    ''' <summary>The program number typed in the screen's box and Enter pressed there.</summary>
    Private Shared Sub Buscar(ByVal controlador As Object, ByVal caja As String, ByVal p As Planta)
        Control(controlador, caja).Text = p.NroPrograma.ToString
        Intro(Control(controlador, caja))
    End Sub

    ''' <summary>
    ''' The quality-control screen: the control quantities typed with Enter make each line's total (under
    ''' Mono, which raises CellValueChanged for the total the screen writes, that must not recompute it),
    ''' lines ticked to close by clicks (lines 1, 2, 3 and 3 again: each click toggles and the tick shows,
    ''' under Mono too), line 3 ticked by hand in Marca, saved, reloaded and printed; printed with the program
    ''' box emptied, it asks for the number.
    ''' </summary>
    <Fact>
    Public Sub ControlDeCalidadCierraLineasYHaceProgramaDeReproceso()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Descolgado(bd)
        ' A third line (30 of a third product), hung and unhung whole.
        Dim prod3 = bd.InsProductos(p.IdCliente, "Tubo 2in", 2, 3, "0")
        Dim gd3 = bd.InsGuiaDetalle(p.IdGuia, 3, prod3, 30, p.IdCliente, 2, p.Codigo & "0003", "Tubo 2in", "Galvanizado")
        Dim idDet3 = bd.InsProgramaDet(2, p.IdPrograma, gd3, p.IdCliente, prod3, 30, 3, New Date(2019, 3, 20).ToString, "1", 0, p.IdGuia, p.Codigo & "0003", "Tubo 2in", "")
        p.Descolgar(bd, p.Colgar(bd, p.IdViga2, prod3, 30), prod3, 30, "60", 0)
        Dim cls As New Cls_Control_Calidad(Dueno(), True)
        Dim grilla As DataGridView = Control(cls, "dtgPrincipal")
        Dim boton = Function(n As String) CType(Control(cls, n), Button)
        ' A double-click on the still empty grid opens nothing.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grilla, New Object() {EventArgs.Empty})
        Buscar(cls, "tbxNPrograma", p)
        Assert.Equal(3, grilla.RowCount)

        ' Line 1: 96 good and 6 to rework cover the 102 unhung. Line 2: 40 good, all that was unhung of the 50 programmed.
        Escribir(cls, Col.Control_Calidad, 0, "96")
        Escribir(cls, Col.Reproceso, 0, "6")
        Escribir(cls, Col.Control_Calidad, 1, "40")
        Escribir(cls, Col.Control_Calidad, 2, "30")
        For Each c In {({Col.ESTADO_GUIA, 0}), ({Col.ESTADO_GUIA, 1}), ({Col.ESTADO_GUIA, 2}), ({Col.ESTADO_GUIA, 2}), ({Col.Marca, 2})}
            Clic(grilla, c(0), c(1))
        Next
        ' Leaving the cell ends the tick's edit.
        grilla.CurrentCell = grilla(Col.MotivoMerma, 2)
        Assert.Equal({True, True, False}, Marcas(grilla, Col.ESTADO_GUIA))
        Assert.Equal({False, False, True}, Marcas(grilla, Col.Marca))
        Assert.Equal({102, 40, 30}, grilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(Col.Total_Control).Value)))
        Dim informes As List(Of frmReportes) = Nothing
        Assert.Equal({Realizada}, Responder(Sub() informes = Dialogos.Informes(Sub() boton("btnGrabar").PerformClick())))
        ' The rework program it shows takes line 1's 6.
        Assert.Equal(6D, informes.Single.dtsODBC.paProgramaControlcalidad_rpt.Single.CANTIDAD)

        ' Closing needs the tick and the programmed quantity covered: line 1 is closed, line 2 (40 of 50) stays open,
        ' line 3 (unticked) too; line 3 was saved with its hand-ticked Marca, which is not stored.
        Buscar(cls, "tbxNPrograma", p)
        Assert.Equal({p.IdDet2, idDet3}, grilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(Col.Id).Value)))
        Assert.Equal({40, 30}, grilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(Col.Control_Calidad).Value)))
        Assert.Equal({False, False}, Marcas(grilla, Col.Marca))
        ' Saved, it prints without asking.
        Assert.Empty(Responder(Sub() informes = Dialogos.Informes(Sub() boton("btnImprimir").PerformClick())))
        Assert.Equal({96, 40, 30}, informes.Single.dtsODBC.paControlCalidad_rpt.Select(Function(r) CInt(r("Control_Calidad"))))
        ' With the program box emptied, Imprimir asks for the number and stays usable.
        Control(cls, "tbxNPrograma").Text = ""
        Assert.Equal({"Debe ingresar el número de programa."}, Responder(Sub() boton("btnImprimir").PerformClick()))
        Assert.True(boton("btnImprimir").Enabled)
    End Sub

    ''' <summary>
    ''' The reprocessing screen: a record with reasons, treatments and follow-up saved, loaded back, changed
    ''' and printed. Under Mono binding the record list raises its change event, and loading binds it again.
    ''' </summary>
    <Fact>
    Public Sub ReprocesoGuardaMotivosYSeImprime()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Descolgado(bd)
        Dim cls As New Cls_Reprocesos(Dueno())
        Dim c = Function(n As String) Control(cls, n)
        Dim marcar = Sub(n As String, si As Boolean) CType(c(n), CheckBox).Checked = si
        Dim marcado = Function(n As String) CType(c(n), CheckBox).Checked
        Dim lista = Function(n As String) CType(c(n), ComboBox)
        Dim grabar = Sub() Assert.Equal({Realizada}, Responder(Sub() CType(c("btnGrabar"), Button).PerformClick()))
        ' The program's client, its two products and a new record.
        Buscar(cls, "tbxN_Programa", p)
        Assert.Equal(p.IdCliente, CInt(lista("ddlrazonSocial").SelectedValue))
        Assert.Equal(2, lista("ddlProducto1").Items.Count)
        Assert.Equal(0, CInt(lista("ddlReproceso").SelectedValue))

        ' Reasons 1 and 11 with units, kilos and product; treatments 3 and 7; follow-up 1.
        marcar("chkItem1", True) : c("tbxCantidad1").Text = "5" : c("tbxKilo1").Text = "12.5" : lista("ddlProducto1").SelectedValue = p.IdProd1
        marcar("chkItem11", True) : c("tbxCantidad11").Text = "3" : c("tbxKilo11").Text = "7.25" : lista("ddlProducto11").SelectedValue = p.IdProd2
        marcar("chkTratamiento3", True) : marcar("chkTratamiento7", True) : c("tbxTratamiento").Text = "Granallado y nuevo baño"
        marcar("chkSeguimiento1", True) : c("tbxResponsable").Text = "Responsable de control de calidad"
        CType(c("dtpFechaResponsable"), DateTimePicker).Value = New Date(2019, 3, 16)
        c("tbxObservacion").Text = "Revisado en planta"
        grabar()
        Assert.False(marcado("chkItem1"))

        ' Listed after "Nuevo", and chosen it loads back.
        Dim id = CInt(CType(lista("ddlReproceso").DataSource, DataTable).Rows(1)("Id"))
        lista("ddlReproceso").SelectedValue = id
        Assert.Equal({True, False, True, True}, {marcado("chkItem1"), marcado("chkItem2"), marcado("chkItem11"), marcado("chkTratamiento7")})
        Assert.Equal({5D, 12.5D, 3D, 7.25D}, {CDec(c("tbxCantidad1").Text), CDec(c("tbxKilo1").Text), CDec(c("tbxCantidad11").Text), CDec(c("tbxKilo11").Text)})
        Assert.Equal({p.IdProd1, p.IdProd2}, {CInt(lista("ddlProducto1").SelectedValue), CInt(lista("ddlProducto11").SelectedValue)})
        Assert.Equal(New Date(2019, 3, 16), CType(c("dtpFechaResponsable"), DateTimePicker).Value.Date)

        ' Changed: 6 units and 14 kilos for reason 1, reason 11 dropped; then chosen again and printed.
        c("tbxCantidad1").Text = "6" : c("tbxKilo1").Text = "14" : marcar("chkItem11", False)
        c("tbxObservacion").Text = "Otra observación"
        grabar()
        lista("ddlReproceso").SelectedValue = id
        Dim f = Dialogos.Informes(Sub() CType(c("btnImprimir"), Button).PerformClick()).Single.dtsODBC.paReproceso_Rpt.Single
        Assert.Equal({6, 14}, {f.Cantidad1, CInt(f.Kilo1)})
        Assert.True(f.motivo1 And Not f.motivo11 And f.Tratamiento3 And f.Tratamiento7 And f.Seguimiento1)
        Assert.Equal({"Perfil L 50", "", "Otra observación"}, {f.Producto1, f.Producto11, f.Observaciones})
        Assert.Equal({"Galv" & p.Codigo, "Responsable de contr"}, {f.Nombre_Fantasia, f.Responsable})

        ' A user who may only read this screen can neither add a record nor change the saved one.
        Dim lector = bd.InsUsuario("L" & Guid.NewGuid.ToString("N").Substring(0, 8), 2, "X", "Lector")
        bd.InsPrivilegio(lector, CInt(Control_Recepcion.My.Resources.msgValoresFormulario.Reproceso), True, False, False, False, 1)
        clsParametros.Id_Usuario = lector
        Try
            Dim leer As New Cls_Reprocesos(Dueno())
            Buscar(leer, "tbxN_Programa", p)
            Assert.False(Control(leer, "btnGrabar").Enabled)
            CType(Control(leer, "ddlReproceso"), ComboBox).SelectedValue = id
            Assert.False(Control(leer, "btnGrabar").Enabled)
        Finally
            Datos()
        End Try
    End Sub

End Class
