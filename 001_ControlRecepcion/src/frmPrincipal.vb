''' <summary>
''' Main window. Its menu opens every job, each item enabled from the Leer privilege of its form id
''' (all of them for the administrator, Id_Usuario -1). The constructor does no work: the auxiliary
''' hanging screen creates one instance per added grid row.
''' </summary>
Public Class frmPrincipal

    ''' <summary>
    ''' Runs once when the main window loads. It writes the user into the status bar and the title,
    ''' then tags each job item with the form id that guards it. Unless the user is the
    ''' administrator, it sets each tagged item's Enabled from the Leer privilege of that id.
    ''' </summary>
    Private Sub frmPrincipal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim clsBaseDatos As New CLS_BaseDatos
        Dim ds As DataSet
        Dim colLeer As New List(Of Integer)

        ' -1 is the administrator's id, who is shown by role rather than by name.
        If clsParametros.Id_Usuario = -1 Then
            staUsuario.Text = "Usuario: Administrador"
        Else
            staUsuario.Text = "Usuario: " & clsParametros.str_NombreUsuario
        End If
        ' The status text is appended to the designer's title, giving for example "<title> -
        ' Usuario: Administrador".
        Me.Text = Me.Text & " - " & staUsuario.Text

        ' Each item carries the form id whose privilege opens it; a form with no id of its own
        ' carries its section's id.
        Me.mnuUsuarios.Tag = My.Resources.msgValoresFormulario.Usuarios
        Me.mnuParametros.Tag = My.Resources.msgValoresFormulario.Parametros
        Me.mnuRegistroEmpresa.Tag = My.Resources.msgValoresFormulario.MenuArchivo
        Me.mnuRegion.Tag = My.Resources.msgValoresFormulario.Region
        Me.mnuCiudad.Tag = My.Resources.msgValoresFormulario.Ciudad
        Me.mnuComuna.Tag = My.Resources.msgValoresFormulario.Comunas
        Me.mnuCobrador.Tag = My.Resources.msgValoresFormulario.Cobradores
        Me.mnuCondPago.Tag = My.Resources.msgValoresFormulario.FormadePagos
        Me.mnuCondVenta.Tag = My.Resources.msgValoresFormulario.CondicionesdeVentas
        Me.mnuVendedor.Tag = My.Resources.msgValoresFormulario.Vendedores
        Me.mnuClientes.Tag = My.Resources.msgValoresFormulario.Clientes
        Me.mnuProductos.Tag = My.Resources.msgValoresFormulario.Productos
        Me.mnuTurno.Tag = My.Resources.msgValoresFormulario.Turnos
        Me.mnuViga.Tag = My.Resources.msgValoresFormulario.Vigas
        Me.mnuIngresoGuia.Tag = My.Resources.msgValoresFormulario.GuiadeRecepcion
        Me.mnuConsultaGuia.Tag = My.Resources.msgValoresFormulario.ConsultaGuia
        Me.mnuOrdenTrabajo.Tag = My.Resources.msgValoresFormulario.OrdendeTrabajo
        Me.mnuConsultaOT.Tag = My.Resources.msgValoresFormulario.ConsultaOrden
        Me.mnuFacturacion.Tag = My.Resources.msgValoresFormulario.MenuRecepcion
        Me.mnuListadoRecepcion.Tag = My.Resources.msgValoresFormulario.ListadoControlRecepcion
        Me.mnuListadoPrograma.Tag = My.Resources.msgValoresFormulario.ListadoControlPrograma
        Me.mnuIngresoPrograma.Tag = My.Resources.msgValoresFormulario.IngresoPrograma
        Me.mnuCorregirPrograma.Tag = My.Resources.msgValoresFormulario.CorregirPrograma
        Me.mnuConsultaPrograma.Tag = My.Resources.msgValoresFormulario.ConsultaPrograma
        Me.mnuProgramaColgado.Tag = My.Resources.msgValoresFormulario.MenuPrograma
        Me.mnuIngresoColgado.Tag = My.Resources.msgValoresFormulario.IngresoColgado
        Me.mnuCorreccionColgado.Tag = My.Resources.msgValoresFormulario.CorreccionColgado
        Me.mnuInformeDetallado.Tag = My.Resources.msgValoresFormulario.InformeDetallado
        Me.mnuIngresoDescolgado.Tag = My.Resources.msgValoresFormulario.IngresoDescolgado
        Me.mnuControlProduccion.Tag = My.Resources.msgValoresFormulario.ControlProduccion
        Me.mnuInformeProduccion.Tag = My.Resources.msgValoresFormulario.InformeProduccion
        Me.mnuInformeControlProduccion.Tag = My.Resources.msgValoresFormulario.InformeControlProduccion
        Me.mnuInformeProduccionCliente.Tag = My.Resources.msgValoresFormulario.MenuProduccion
        Me.mnuProcColgado.Tag = My.Resources.msgValoresFormulario.ProcesoAuxiliarColgado
        Me.mnuProcDescolgado.Tag = My.Resources.msgValoresFormulario.ProcesoAuxiliarDescolgado
        Me.mnuProcGuiaMasivo.Tag = My.Resources.msgValoresFormulario.ProcesoAuxiliarGPMasivo
        Me.mnuProcGuiaDetalle.Tag = My.Resources.msgValoresFormulario.ProcesoAuxiliarGPDetalle
        Me.mnuInformeProcColgado.Tag = My.Resources.msgValoresFormulario.ProduccionProcesoAuxiliarInformeColgado
        Me.mnuInformeProcDescolgado.Tag = My.Resources.msgValoresFormulario.ProduccionProcesoAuxiliarInformeDescolgado
        Me.mnuInformeGenerarProc.Tag = My.Resources.msgValoresFormulario.ProduccionProcesoAuxiliarGPInforme
        Me.mnuIngresoControlCalidad.Tag = My.Resources.msgValoresFormulario.IngresarControlCalidad
        Me.mnuReproceso.Tag = My.Resources.msgValoresFormulario.Reproceso
        ' mnuAcercaDe and mnuSalir get no tag, so the privilege loop below skips them and they are
        ' never disabled by it.
        Me.mnuInformeControlCalidad.Tag = My.Resources.msgValoresFormulario.InformeControlCalidad
        ' The administrator leaves here, so the privilege query is not run and every item keeps
        ' the Enabled state the designer gave it.
        If clsParametros.Id_Usuario = -1 Then Exit Sub

        ' The privileges are read for this user and the main menu's id. When the call gives
        ' Nothing, colLeer stays empty and the loop below disables every tagged item.
        ds = clsBaseDatos.Cargar_Previligio(clsParametros.Id_Usuario, clsParametros.Id_Menu)
        If Not ds Is Nothing Then
            For Each drw As DataRow In ds.Tables(0).Rows
                ' Only ids whose Leer is true are collected. For example, rows (Id 5, Leer True)
                ' and (Id 7, Leer False) leave colLeer = {5}, so an item tagged 7 is disabled.
                If CBool(drw("Leer")) Then colLeer.Add(CInt(drw("Id")))
            Next
        End If
        ' Only the top-level sections and their direct drop-down items are visited. The sections
        ' themselves are never disabled, and separators pass through with a null Tag.
        For Each mnuSeccion As ToolStripMenuItem In mnsPrincipal.Items
            For Each mnuItem As ToolStripItem In mnuSeccion.DropDownItems
                ' Items that share a section id, such as those tagged MenuArchivo or
                ' MenuRecepcion, all follow that one privilege row. With colLeer = {5, 12}, an
                ' item tagged 12 is enabled and one tagged 9 is disabled.
                If Not mnuItem.Tag Is Nothing Then mnuItem.Enabled = colLeer.Contains(CInt(mnuItem.Tag))
            Next
        Next
    End Sub

    ''' <summary>
    ''' One handler serves every menu item. It picks the job by the sender's Name, so renaming an
    ''' item in the designer without changing its Case string makes a click on it do nothing.
    ''' </summary>
    Private Sub mnuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuUsuarios.Click, mnuParametros.Click, mnuRegistroEmpresa.Click, mnuAcercaDe.Click, _
            mnuSalir.Click, mnuRegion.Click, mnuCiudad.Click, mnuComuna.Click, mnuCobrador.Click, _
            mnuCondPago.Click, mnuCondVenta.Click, mnuVendedor.Click, mnuClientes.Click, _
            mnuProductos.Click, mnuTurno.Click, mnuViga.Click, mnuIngresoGuia.Click, _
            mnuConsultaGuia.Click, mnuOrdenTrabajo.Click, mnuConsultaOT.Click, mnuFacturacion.Click, _
            mnuListadoRecepcion.Click, mnuListadoPrograma.Click, mnuIngresoPrograma.Click, _
            mnuCorregirPrograma.Click, mnuConsultaPrograma.Click, mnuProgramaColgado.Click, _
            mnuIngresoColgado.Click, mnuCorreccionColgado.Click, mnuInformeDetallado.Click, _
            mnuIngresoDescolgado.Click, mnuControlProduccion.Click, mnuInformeProduccion.Click, _
            mnuInformeControlProduccion.Click, mnuInformeProduccionCliente.Click, mnuProcColgado.Click, _
            mnuProcDescolgado.Click, mnuProcGuiaMasivo.Click, mnuProcGuiaDetalle.Click, _
            mnuInformeProcColgado.Click, mnuInformeProcDescolgado.Click, mnuInformeGenerarProc.Click, _
            mnuIngresoControlCalidad.Click, mnuReproceso.Click, mnuInformeControlCalidad.Click
        ' Each Cls_ case builds a controller and keeps no reference to it here. Whatever it does,
        ' such as showing its screen, happens inside its constructor.
        Select Case CType(sender, ToolStripMenuItem).Name
            Case "mnuUsuarios"
                Dim cls As New Cls_Mantenedor_Usuario(Me)
            Case "mnuParametros"
                ' This is the only controller given a form id instead of the main window.
                Dim cls As New Cls_Mantenedor_Parametros(My.Resources.msgValoresFormulario.Parametros)
            Case "mnuRegistroEmpresa"
                Dim frm As New Frm_Registro_Empresa
                ' Shown modeless and owned by the main window, so it stays above it and closes
                ' with it.
                frm.Show(Me)
            Case "mnuAcercaDe"
                Dim frm As New frmAcercaDe
                ' About is the only modal window here; the menu waits until it is closed.
                frm.ShowDialog(Me)
            Case "mnuSalir"
                ' Closing the main form ends Application.Run in modGlobal.Main, which ends the
                ' program.
                Me.Close()
            Case "mnuRegion"
                Dim cls As New Cls_Mantenedor_Region(Me)
            Case "mnuCiudad"
                Dim cls As New Cls_Mantenedor_Ciudad(Me)
            Case "mnuComuna"
                Dim cls As New Cls_Mantenedor_Comuna(Me)
            Case "mnuCobrador"
                Dim cls As New Cls_Mantenedor_Cobrador(Me)
            Case "mnuCondPago"
                Dim cls As New Cls_Mantenedor_CondPago(Me)
            Case "mnuCondVenta"
                Dim cls As New Cls_Mantenedor_CondVenta(Me)
            Case "mnuVendedor"
                Dim cls As New Cls_Mantenedor_Vendedor(Me)
            Case "mnuClientes"
                ' The clients and products lists both open from the menu with an empty second
                ' argument.
                Dim cls As New Cls_Mantenedor_ConsClientes(Me, "")
            Case "mnuProductos"
                Dim cls As New Cls_Mantenedor_ConsProductos(Me, "")
            Case "mnuTurno"
                Dim cls As New Cls_Mantenedor_Turno(Me)
            Case "mnuViga"
                Dim cls As New Cls_Mantenedor_Viga(Me)
            Case "mnuIngresoGuia"
                Dim cls As New Cls_Ingreso_Guia(Me, True, "", 0)
            Case "mnuConsultaGuia"
                Dim cls As New Cls_ConsIngreso_Guia(Me)
            Case "mnuOrdenTrabajo"
                Dim cls As New Cls_Orden_Trabajo(Me, True, 0)
            Case "mnuConsultaOT"
                Dim cls As New Cls_ConsOT(Me)
            Case "mnuFacturacion"
                Dim cls As New Cls_Ingreso_Factura(Me)
            Case "mnuListadoRecepcion"
                ' One class serves both listings; the form id passed picks which, and it is the
                ' same id as the item's tag.
                Dim cls As New Cls_ListadoControl(Me, My.Resources.msgValoresFormulario.ListadoControlRecepcion)
            Case "mnuListadoPrograma"
                Dim cls As New Cls_ListadoControl(Me, My.Resources.msgValoresFormulario.ListadoControlPrograma)
            Case "mnuIngresoPrograma"
                Dim cls As New Cls_Ingreso_Programa(Me, True, 0, "")
            Case "mnuCorregirPrograma"
                ' Correction and consultation share Cls_Corregir_Programa. Only the flag differs:
                ' False from the correction item, True from the consultation item.
                Dim cls As New Cls_Corregir_Programa(Me, False)
            Case "mnuConsultaPrograma"
                Dim cls As New Cls_Corregir_Programa(Me, True)
            Case "mnuProgramaColgado"
                ' The hanging program is given MenuPrograma, the section id it is also tagged with
                ' for its privilege.
                Dim cls As New Cls_ProgramaColg(Me, My.Resources.msgValoresFormulario.MenuPrograma)
            Case "mnuIngresoColgado"
                Dim cls As New Cls_Ingreso_Colgado(Me, True)
            Case "mnuCorreccionColgado"
                Dim cls As New Cls_Corregir_Colgado(Me, True)
            Case "mnuInformeDetallado"
                Dim cls As New Cls_Ingreso_ColgadoCons(Me)
            Case "mnuIngresoDescolgado"
                Dim cls As New Cls_Ingreso_Descolgado(Me, True)
            Case "mnuControlProduccion"
                Dim cls As New Cls_Control_Produccion(Me)
            Case "mnuInformeProduccion"
                Dim cls As New Cls_InformeProduccion(Me)
            Case "mnuInformeControlProduccion"
                ' Like Frm_InformeProduccionCliente below, this report form has no controller and
                ' is opened directly as a modeless owned window.
                Dim frm As New Frm_GenerarInformeProduccion
                frm.Show(Me)
            Case "mnuInformeProduccionCliente"
                Dim frm As New Frm_InformeProduccionCliente
                frm.Show(Me)
            Case "mnuProcColgado"
                Dim cls As New Cls_Ingreso_ProcColgado(Me, True, "", 0)
            Case "mnuProcDescolgado"
                Dim cls As New Cls_Ingreso_ProcDescolgado(Me, True)
            Case "mnuProcGuiaMasivo"
                ' The bulk and per-line auxiliary guide screens each have their own controller,
                ' both opened with True.
                Dim cls As New Cls_Ingreso_ProcGuia(Me, True)
            Case "mnuProcGuiaDetalle"
                Dim cls As New Cls_Ingreso_ProcGuiaDet(Me, True)
            Case "mnuInformeProcColgado"
                Dim cls As New Cls_InformeProcColgado(Me)
            Case "mnuInformeProcDescolgado"
                Dim cls As New Cls_InformeProcDesColgado(Me)
            Case "mnuInformeGenerarProc"
                Dim cls As New Cls_InformeGenerarProc(Me)
            Case "mnuIngresoControlCalidad"
                Dim cls As New Cls_Control_Calidad(Me, True)
            Case "mnuReproceso"
                Dim cls As New Cls_Reprocesos(Me)
            Case "mnuInformeControlCalidad"
                Dim cls As New Cls_InformeControlCalidad(Me)
        End Select
    End Sub

End Class
