Imports Control_Recepcion
Imports Control_Recepcion.dtsODBCTableAdapters

''' <summary>Quality control (closing lines, rework program) and reprocessing records, with their reports.</summary>
Public Class CalidadTests

    ''' <summary>A program whose first line (100) is hung 102 and unhung 102, second line (50) hung and unhung 50.</summary>
    Private Shared Function Descolgado(ByVal bd As CLS_BaseDatos) As Planta
        Dim p = Planta.Nueva(bd)
        p.Descolgar(bd, p.Colgar(bd, p.IdViga1, p.IdProd1, 102), p.IdProd1, 102, "200", 0)
        p.Descolgar(bd, p.Colgar(bd, p.IdViga1, p.IdProd2, 50), p.IdProd2, 50, "80", 0)
        Return p
    End Function

    ''' <summary>As Cls_Control_Calidad.guardar sends a line (close flag as the checkbox cell gives it).</summary>
    Private Shared Function Controlar(ByVal bd As CLS_BaseDatos, ByVal p As Planta, ByVal idDet As Integer, ByVal idProd As Integer,
                                      ByVal cc As Integer, ByVal repro As Integer, ByVal merma As Integer, ByVal total As Integer, ByVal cerrar As String) As Integer
        Return bd.UpdControlCalidad(idDet, cc, repro, total, merma, p.IdGuia, cerrar, idProd, "", 1, 3)
    End Function

    <Fact>
    Public Sub ControlDeCalidadCierraLineasYHaceProgramaDeReproceso()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Descolgado(bd)
        Dim lineas = Planta.Tabla(bd.SelControlCalidad(p.NroPrograma))
        Assert.Equal(2, lineas.Rows.Count)
        Assert.Equal(0, CInt(lineas.Rows(0)("Marca")))

        Assert.Equal(0, Controlar(bd, p, p.IdDet1, p.IdProd1, 90, 6, 0, 102, "True"))
        Assert.Equal(p.IdDet1, Controlar(bd, p, p.IdDet1, p.IdProd1, 96, 6, 0, 102, "True"))
        Dim a = Planta.Tabla(bd.SelAlarma(3, p.IdDet1, p.IdProd1, 0)).Rows(0)
        Assert.Equal({102, 102}, {CInt(a("Total_Control")), CInt(a("CANT_DESCOLGADO"))})
        Dim idPrg = bd.insProgramaControlCalidad(p.NroPrograma)
        Assert.True(idPrg > 0)
        Assert.True(bd.insProgramaDetalleControlCalidad(p.IdDet1, idPrg) > 0)
        Assert.Equal(0, bd.insProgramaDetalleControlCalidad(p.IdDet1, idPrg))
        ' Closing a line needs the programmed quantity covered: 40 of 50 stays open.
        Assert.Equal(p.IdDet2, Controlar(bd, p, p.IdDet2, p.IdProd2, 40, 0, 0, 40, "1"))
        Assert.Equal(0, bd.insProgramaDetalleControlCalidad(p.IdDet2, idPrg))

        lineas = Planta.Tabla(bd.SelControlCalidad(p.NroPrograma))
        Assert.Equal(p.IdDet2, CInt(lineas.Rows.Cast(Of DataRow).Single()("Id")))
        Assert.True(bd.InsTmpControlCalidad(p.NroPrograma) > 0)
        Dim dts As New dtsODBC
        Call New paProgramaControlcalidad_rptTableAdapter().Fill(dts.paProgramaControlcalidad_rpt, idPrg)
        Assert.Equal(6D, dts.paProgramaControlcalidad_rpt.Single.CANTIDAD)
        Call New paControlCalidad_rptTableAdapter().Fill(dts.paControlCalidad_rpt, p.NroPrograma)
        Assert.Equal({96, 40}, dts.paControlCalidad_rpt.Select(Function(r) CInt(r("Control_Calidad"))).ToArray)
    End Sub

    <Fact>
    Public Sub ReprocesoGuardaMotivosYSeImprime()
        Dim bd As CLS_BaseDatos = Datos()
        Dim p = Descolgado(bd)
        Dim cli = Planta.Tabla(bd.SelReproceso(p.NroPrograma)).Rows(0)
        Assert.Equal(p.IdCliente, CInt(cli("Id")))
        Dim idPrg = CInt(cli("Id_Encabezado"))
        Dim ds = bd.SelReprocesoRechazado(idPrg, p.NroPrograma, p.IdCliente)
        Assert.Equal(2, ds.Tables(0).Rows.Count)
        Assert.Equal(0, CInt(ds.Tables(1).Rows(0)("Id")))

        ' Cls_Reprocesos.evtGrabar: reasons 1 and 11 with units, kilos and product; treatments 3 and 7; follow-up 1.
        Dim id = bd.InsReproceso(idPrg, "1", 5, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0, "1", 3,
            "0", "0", "1", "0", "0", "0", "1", "1", "0", "0", "Responsable de control de calidad", New Date(2019, 3, 16).ToString,
            12.5D, 0, 0, 0, 0, 0, 0, 0, 0, 0, 7.25D, p.IdProd1, 0, 0, 0, 0, 0, 0, 0, 0, 0, p.IdProd2,
            "Perfil L 50", "", "", "", "", "", "", "", "", "", "Plancha 3mm", p.IdCliente, "Granallado y nuevo baño", "Revisado en planta")
        Assert.True(id > 0)
        Assert.Equal(id, CInt(bd.SelReprocesoRechazado(idPrg, p.NroPrograma, p.IdCliente).Tables(1).Rows(1)("Id")))
        Dim r = Planta.Tabla(bd.SelReprocesoCargar(id)).Rows(0)
        Assert.Equal({True, False, True}, {CBool(r("Motivo1")), CBool(r("Motivo2")), CBool(r("Motivo11"))})
        Assert.Equal({5D, 12.5D, 7.25D}, {CDec(r("Cantidad1")), CDec(r("Kilo1")), CDec(r("Kilo11"))})
        Assert.Equal(p.IdProd2, CInt(r("Id_Producto11")))

        Assert.Equal(id, bd.UpdReproceso(id, "1", 6, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0, "0", 0,
            "0", "0", "1", "0", "0", "0", "1", "1", "0", "0", "Responsable de control de calidad", New Date(2019, 3, 16).ToString,
            14D, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, p.IdProd1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0,
            "Perfil L 50", "", "", "", "", "", "", "", "", "", "", "Granallado y nuevo baño", "Otra observación"))
        Dim dts As New dtsODBC
        Call New paReproceso_RptTableAdapter().Fill(dts.paReproceso_Rpt, id)
        Dim f = dts.paReproceso_Rpt.Single
        Assert.Equal({6, 0}, {f.Cantidad1, f.Cantidad11})
        Assert.Equal(14.0, f.Kilo1)
        Assert.True(f.motivo1 And Not f.motivo11 And f.Tratamiento3 And f.Tratamiento7)
        Assert.Equal({"Galv" & p.Codigo, "Responsable de contr"}, {f.Nombre_Fantasia, f.Responsable})
    End Sub

End Class
