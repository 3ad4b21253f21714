' Drives the work-order screen (Frm_Orden_Trabajo) in two modes: new orders built from a delivery
' note (guía), and editing of saved orders. In new mode a guide lookup fills the header and lines
' (CargarEncabezado), the chosen service sets every line price (evtValidarTab), and a save checks
' the fields (Validar_Campo_vacio) before inserting the order header and its priced lines
' (grabar). After a save, or after an order is picked or passed in, the order is reloaded in edit
' mode through CargarOT. Estado_Form must be set before Permiso runs, because Permiso picks the
' Escribir or Modificar right from it and bolPermisoGrabar keeps the result for later button
' states. The help dialogs exchange the chosen number through the shared clsParametros.Nro_Guia.
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports Control_Recepcion.clsParametros
Imports clsConector
Imports clsConector.ConexionVR
Imports Control_Recepcion.My.Resources

Public Class Cls_Orden_Trabajo

#Region "Variables de Clase"
    ''' <summary>
    ''' The form is created when the class is built, before the constructor body runs, and
    ''' WithEvents routes its custom events to the Handles methods below.
    ''' </summary>
    Dim WithEvents objform As New Frm_Orden_Trabajo
    Dim clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Dim clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Backing value for Estado_Form: True means a new order and False means an existing order
    ''' being edited.
    ''' </summary>
    Dim bolEstado_Nuevo As Boolean
    ''' <summary>
    ''' Id of the loaded delivery note, set by CargarEncabezado and passed to InsOT when a new order
    ''' is saved.
    ''' </summary>
    Private intId_Guia As Integer
    Private intId_Cabezado As Integer
    Dim Strtr_Descripcion As String
    ''' <summary>
    ''' True only while the constructor sets up the form, so evtTotalcantidad skips its sum while
    ''' the grid and fields are still being filled.
    ''' </summary>
    Dim bolIniciado As Boolean
    ''' <summary>
    ''' Copy of btnGrabar.Enabled as set by Permiso, used later to re-enable Save and Print once
    ''' data is loaded.
    ''' </summary>
    Dim bolPermisoGrabar As Boolean
    ''' <summary>
    ''' Set after a successful save and cleared by LimpiarFormulario; while True, Print goes
    ''' straight to the report without asking to save.
    ''' </summary>
    Dim bolGrabar As Boolean = False
    ''' <summary>
    ''' Order Id used by UpdOT in edit mode; CargarOT and a successful grabar replace it.
    ''' </summary>
    Dim intId_OT As Integer
    ''' <summary>
    ''' True while LimpiarFormulario clears the screen, which silences the not-found message in
    ''' CargarEncabezado; evtBuscar sets it to False.
    ''' </summary>
    Dim bollimpiar As Boolean = True
#End Region

    Public Enum IdMenu
        IngresoGuia = 301
        CambioPrecio = 10001
    End Enum

    ''' <summary>
    ''' These values match the numbers VB gives a Boolean (True is -1, False is 0), which lets
    ''' Permiso compare the Boolean Estado_Form against them.
    ''' </summary>
    Public Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum

    ''' <summary>
    ''' Values follow the item order of ddlEstadoServicio, whose SelectedIndex is stored as the
    ''' order's service type and read back into that list by CargarOT.
    ''' </summary>
    Public Enum Servicio
        Normal = 0
        Preferencial = 1
        Express = 2
    End Enum

    ''' <summary>
    ''' Indexes match the order in which ConfigurarGrilla adds the grid columns, so Precio is column
    ''' 4, the same index the sums use.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        CANTIDAD = 1
        COD_COMP = 2
        DESCRIPCION = 3
        Precio = 4
    End Enum

    ''' <summary>
    ''' Values of the llamado argument received by evtValidarTabVal.
    ''' </summary>
    Public Enum Int_Llamado
        ddlEstServicio = 0
        valorA3 = 1
    End Enum

#Region "Inicio Ventana"

    ''' <summary>
    ''' bolEstForm True opens a blank new order, and False opens the order iId_OT for editing; the
    ''' form is shown owned by objformPrincipal.
    ''' </summary>
    Sub New(ByVal objformPrincipal As Form, ByVal bolEstForm As Boolean, ByVal iId_OT As Integer)
        With objform
            ' The columns must exist before any DataSource is bound, because each column maps to a
            ' result field by DataPropertyName.
            ConfigurarGrilla()
            bolIniciado = True
            ' Estado_Form is assigned before Permiso so that the right it reads matches the mode.
            Me.Estado_Form = bolEstForm
            Me.Permiso(msgValoresFormulario.OrdendeTrabajo)
            .dtpFechaEmision.Value = Date.Now
            ' The vendor list is bound before CargarOT so that the saved Id_Vendedor can be
            ' selected in it.
            Vendedor()
            If Me.Estado_Form = False Then
                Me.Id_OT = iId_OT
                .tbxNGuia.ReadOnly = True
                .btnRangoClienteDesde.Visible = False
                .tbxNGuia.BackColor = Color.LightGoldenrodYellow
                CargarOT(Me.Id_OT)
            Else
                .tbxNGuia.ReadOnly = False
                ' In new mode Save and Print stay off until a guide is found; CargarEncabezado
                ' turns them on according to bolPermisoGrabar.
                .btnGrabar.Enabled = False
                .btnImprimir.Enabled = False
                ' Proposes the next order number for a new order.
                ValorMaximo()
            End If
            .tbxNGuia.Focus()
            ' Show with an owner is not modal, so the constructor returns at once and clears
            ' bolIniciado, and total recalculation works from then on.
            .Show(objformPrincipal)
            bolIniciado = False
        End With
    End Sub
#End Region

#Region "Propiedades"

    Public Property Estado_Form() As Boolean
        Get
            Return bolEstado_Nuevo
        End Get
        Set(ByVal value As Boolean)
            bolEstado_Nuevo = value
        End Set
    End Property

    Public Property Id_Guia() As Integer
        Get
            Return intId_Guia
        End Get
        Set(ByVal value As Integer)
            intId_Guia = value
        End Set
    End Property

    Public Property Id_Cabezado() As Integer
        Get
            Return intId_Cabezado
        End Get
        Set(ByVal value As Integer)
            intId_Cabezado = value
        End Set
    End Property

    Public Property Id_OT() As Integer
        Get
            Return intId_OT
        End Get
        Set(ByVal value As Integer)
            intId_OT = value
        End Set
    End Property
#End Region

#Region "Evento"

    Private Sub evtLimpiar() Handles objform.evtLimpiar
        LimpiarFormulario()
    End Sub

    ''' <summary>
    ''' Blocks leaving the header until a service is chosen; llamado 1 also switches to the second
    ''' tab before focusing the grid.
    ''' </summary>
    Private Sub evtValidarTabVal(llamado As Integer) Handles objform.evtValidarTabVal
        With objform
            If .ddlEstadoServicio.SelectedIndex < 0 Then
                .tclPrincipal.SelectTab(0)
                MsgBox(msgOT.msgFaltaServicio, vbOKOnly, Mensajes.msgMensaje)
                .ddlEstadoServicio.Focus()
            Else
                Select Case llamado
                    Case Int_Llamado.ddlEstServicio
                        .dtgPrincipal.Focus()
                    Case Int_Llamado.valorA3
                        .tclPrincipal.SelectedIndex = 1
                        .dtgPrincipal.Focus()
                End Select
            End If
        End With
    End Sub

    ''' <summary>
    ''' Sets every line's price from the service: Express copies the express price box, Normal
    ''' copies the normal price box, and Preferencial writes 0. Index -1 matches no case and leaves
    ''' the prices as they are.
    ''' </summary>
    Private Sub evtValidarTab() Handles objform.evtValidarTab
        Dim i As Integer
        With objform
            Select Case .ddlEstadoServicio.SelectedIndex
                Case Servicio.Express
                    For i = 0 To .dtgPrincipal.RowCount - 1
                        ' The price box text is stored as it stands; with a P_Express of 2500,
                        ' each row's Precio becomes "2500".
                        .dtgPrincipal.Item(ColGrid.Precio, i).Value = .tbxPExpress.Text
                    Next
                Case Servicio.Preferencial
                    For i = 0 To .dtgPrincipal.RowCount - 1
                        .dtgPrincipal.Item(ColGrid.Precio, i).Value = 0
                    Next
                Case Servicio.Normal
                    For i = 0 To .dtgPrincipal.RowCount - 1
                        .dtgPrincipal.Item(ColGrid.Precio, i).Value = .tbxPNormal.Text
                    Next
            End Select
        End With
    End Sub

    Private Sub evtGrabar() Handles objform.evtGrabar
        ' A True result means a check failed and its message was already shown, so nothing is
        ' saved.
        If Validar_Campo_vacio() = True Then Exit Sub
        grabar()
    End Sub

    Private Sub evtBuscar() Handles objform.evtBuscar
        With objform
            Try
                ' Clearing the flag makes a guide number that is not found produce the not-found
                ' message.
                bollimpiar = False
                ' Text that does not convert to Integer, empty text included, throws here and is
                ' shown by the Catch below.
                Me.CargarEncabezado(.tbxNGuia.Text.Trim)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Prints the guide in tbxNGuia and first offers to save when the order is not saved and the
    ''' user may save. If the user declines, printing happens only for an existing order. Errors,
    ''' including a guide box that does not hold a number, end silently.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir
        Try
            If bolGrabar = True Then
                imprimir(objform.tbxNGuia.Text)
            Else
                If bolPermisoGrabar = True Then
                    If MsgBox(Mensajes.msgGuardar, vbYesNo + vbQuestion, Mensajes.msgMensaje) = vbYes Then
                        If Validar_Campo_vacio() = True Then Exit Sub
                        grabar()
                        ' Printing follows the save whether or not the save succeeded, since
                        ' grabar reports its own failures and does not raise them.
                        imprimir(objform.tbxNGuia.Text)
                    Else
                        If Me.Estado_Form = False Then
                            imprimir(objform.tbxNGuia.Text)
                        End If
                    End If
                Else
                    ' Without the save right there is nothing to offer, so the report is printed
                    ' directly.
                    imprimir(objform.tbxNGuia.Text)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub evtValidarRut() Handles objform.evtValidarRut
        With objform
            Try
                ' A RUT that fails the check resets the status label, shows the RUT error and
                ' keeps focus on the RUT box; a valid one moves on to the service list.
                If clsUtiles.ValidarRut(.tbxFacRut.Text.Trim) = False Then
                    .staLabel.Text = Mensajes.msgListo
                    MsgBox(msgCliente.errorRut, vbOKOnly, Mensajes.msgMensaje)
                    .tbxFacRut.Focus()
                    Exit Sub
                Else
                    .ddlEstadoServicio.Focus()
                End If
            Catch ex As Exception
                ' DialogResult None keeps the form open after an unexpected error.
                .DialogResult = Windows.Forms.DialogResult.None
                MsgBox(Mensajes.ErrorOperacionNorealizada, vbOKOnly, Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Adds up the Precio column into tbxTotalPrecio; for prices 1500 and 2000 the total is "3500".
    ''' </summary>
    Private Sub evtTotalcantidad() Handles objform.evtTotalCantidad
        With objform
            If bolIniciado = True Then Exit Sub
            Try
                Dim iMonto As Integer = 0
                For i As Integer = 0 To .dtgPrincipal.RowCount - 1
                    ' Each cell value is converted to Integer; an empty or non-numeric cell
                    ' throws, the Catch swallows it, and the earlier total stays.
                    iMonto += .dtgPrincipal.Item(4, i).Value
                Next
                .tbxTotalPrecio.Text = iMonto.ToString
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub evtAyudaBusquedaGuia() Handles objform.evtAyudaBusquedaGuia
        With objform
            If .tbxNGuia.Text.Trim <> "" Then
                ' Nro_Guia is shared state: the current text is placed there only when the box is
                ' not empty, so otherwise a value from an earlier help call stays.
                clsParametros.Nro_Guia = .tbxNGuia.Text.Trim
            End If
            Dim clsAyuda As New Cls_AyudaGuia(objform, 1, 1)
            ' Whatever Nro_Guia holds after the help object is created is written back into the
            ' guide box.
            .tbxNGuia.Text = clsParametros.Nro_Guia.ToString
            .tbxNGuia.Focus()
        End With
    End Sub

    ''' <summary>
    ''' clsParametros.Nro_Guia is reused here to carry the order number. The screen switches to edit
    ''' mode before loading, and Permiso is run again, so bolPermisoGrabar holds the Modificar right.
    ''' </summary>
    Private Sub evtOrdenTrabajo() Handles objform.evtAyudaOT
        With objform
            If .tbxNroOrden.Text.Trim <> "" Then
                clsParametros.Nro_Guia = .tbxNroOrden.Text.Trim
            End If
            Dim clsAyuda As New Cls_AyudaOrdenTrabajo(objform, 1, 1)
            Me.Estado_Form = False
            Me.Permiso(msgValoresFormulario.OrdendeTrabajo)
            ' CargarOT takes an Integer, so the text from ToString is converted back to a number.
            CargarOT(clsParametros.Nro_Guia.ToString)
            ' The guide box is disabled here, while the constructor only makes it read-only;
            ' LimpiarFormulario undoes both.
            .tbxNGuia.Enabled = False
            .tbxNGuia.BackColor = Color.LightGoldenrodYellow
            .btnRangoClienteDesde.Visible = False
        End With
    End Sub

#End Region

#Region "Carga de Datos Form"

    ''' <summary>
    ''' Proposes the next order number as the highest stored number plus one, and "1" when n_mayor
    ''' comes back empty (no orders yet). For n_mayor 57 the box gets 58. On error the box is left
    ''' unchanged.
    ''' </summary>
    Private Sub ValorMaximo()
        Try
            Dim dtsValorMayor As New DataSet
            dtsValorMayor = clsBaseDatos.SelOTValorMaximo
            If Not dtsValorMayor Is Nothing Then
                If dtsValorMayor.Tables(0).Rows.Count > 0 Then
                    For Each drwValor As DataRow In dtsValorMayor.Tables(0).Rows
                        If drwValor.Item("n_mayor").ToString = "" Then
                            objform.tbxNroOrden.Text = "1"
                        Else
                            objform.tbxNroOrden.Text = drwValor.Item("n_mayor") + 1
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the delivery note header from Tables(0) and its lines from Tables(1). The Id comes
    ''' from converting the trimmed text in evtBuscar, or is Nothing, which means 0, when
    ''' LimpiarFormulario clears the screen. A number with no guide shows the not-found message,
    ''' except while LimpiarFormulario clears (bollimpiar).
    ''' </summary>
    Private Sub CargarEncabezado(ByVal Id As Integer)
        With objform
            Try
                Dim dtsBuscar As New DataSet
                ' Tables(0) holds the guide header and Tables(1) its lines, whose fields feed the
                ' grid columns by DataPropertyName.
                dtsBuscar = clsBaseDatos.SelOrdenTrabajo(Id)
                If Not dtsBuscar Is Nothing Then
                    If dtsBuscar.Tables(0).Rows.Count > 0 Then
                        ' With more than one header row each row overwrites the fields, so the
                        ' last row wins.
                        For Each drwBuscar As DataRow In dtsBuscar.Tables(0).Rows
                            .tbxRazonSocial.Text = drwBuscar.Item("RAZON_SOCIAL").ToString
                            .tbxCantidad.Text = drwBuscar.Item("TOTAL").ToString
                            .tbxCodRut.Text = drwBuscar.Item("RUT").ToString
                            .tbxNGuia.Text = drwBuscar.Item("NRO_GUIA").ToString
                            .tbxDireccion.Text = drwBuscar.Item("DIRECCION").ToString
                            .tbxTelefono.Text = drwBuscar.Item("TELEFONO").ToString
                            .tbxContacto.Text = drwBuscar.Item("CONTACTO").ToString
                            ' Dates are shown as day-month-year, for example 05-03-2024.
                            .tbxRecFechaEmision.Text = Format(drwBuscar.Item("FECHA"), "dd-MM-yyyy")
                            .tbxFechaCompromiso.Text = Format(drwBuscar.Item("FEC_COMPROMISO"), "dd-MM-yyyy")
                            .tbxPNormal.Text = drwBuscar.Item("P_Normal").ToString
                            .tbxPExpress.Text = drwBuscar.Item("P_Express").ToString
                            .tbDocRef.Text = drwBuscar.Item("DOC_REFERENCIA").ToString
                            .tbxFacturar.Text = drwBuscar.Item("GLOSA").ToString
                            ' This guide Id becomes the link for InsOT when the new order is
                            ' saved.
                            Id_Guia = CInt(drwBuscar.Item("Id"))
                            .btnGrabar.Enabled = bolPermisoGrabar
                            .btnImprimir.Enabled = bolPermisoGrabar
                        Next
                        .tbxRecFechaEmision.Focus()
                    ElseIf bollimpiar = False Then
                        MsgBox(msgOT.msgGuiaNoExiste, vbOKOnly, Mensajes.msgMensaje)
                        .tbxNGuia.Text = ""
                        .tbxNGuia.Focus()
                        .btnGrabar.Enabled = False
                        .btnImprimir.Enabled = False
                    End If
                    ' The lines are bound whether or not a header was found, so an empty result
                    ' leaves an empty grid bound to Tables(1).
                    If dtsBuscar.Tables(1).Rows.Count > 0 Then
                        For Each drwcabezado As DataRow In dtsBuscar.Tables(1).Rows
                            .dtgPrincipal.DataSource = dtsBuscar.Tables(1)
                            .grpDetalle.Enabled = True
                            .btnImprimir.Enabled = True
                            .btnGrabar.Enabled = bolPermisoGrabar
                            .btnImprimir.Enabled = bolPermisoGrabar
                        Next
                        .staLabel.Text = Mensajes.msgListo
                        .dtgPrincipal.DataSource = dtsBuscar.Tables(1)
                    Else
                        .dtgPrincipal.DataSource = dtsBuscar.Tables(1)
                    End If
                Else
                    MsgBox(Mensajes.ErrorOperacionNorealizada, vbOKOnly, Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, vbOKOnly, Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Same sum as evtTotalcantidad but without the bolIniciado guard, so CargarOT can refresh the
    ''' total even during construction.
    ''' </summary>
    Private Sub Suma()
        With objform
            Try
                Dim iMonto As Integer = 0
                For i As Integer = 0 To .dtgPrincipal.RowCount - 1
                    iMonto += .dtgPrincipal.Item(4, i).Value
                Next
                .tbxTotalPrecio.Text = iMonto.ToString
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Loads a saved order by Id with SelOrdenTrabajoCons: the header fields, payment, dispatch,
    ''' freight, extra values and vendor from Tables(0), and the priced lines from Tables(1). It
    ''' sets Id_OT from the row. Lines cannot be added or deleted here, only repriced.
    ''' </summary>
    Private Sub CargarOT(ByVal Id As Integer)
        With objform
            Try
                Dim dtsBuscar As New DataSet
                dtsBuscar = clsBaseDatos.SelOrdenTrabajoCons(Id)
                If Not dtsBuscar Is Nothing Then
                    If dtsBuscar.Tables(0).Rows.Count > 0 Then
                        For Each drwBuscar As DataRow In dtsBuscar.Tables(0).Rows
                            .tbxRazonSocial.Text = drwBuscar.Item("RAZON_SOCIAL").ToString
                            .tbxCantidad.Text = drwBuscar.Item("TOTAL").ToString
                            .tbxCodRut.Text = drwBuscar.Item("RUT").ToString
                            .tbxNGuia.Text = drwBuscar.Item("NRO_GUIA").ToString
                            .tbxNroOrden.Text = drwBuscar.Item("NRO_Orden").ToString
                            .tbxDireccion.Text = drwBuscar.Item("DIRECCION").ToString
                            .tbxTelefono.Text = drwBuscar.Item("TELEFONO").ToString
                            .tbxContacto.Text = drwBuscar.Item("CONTACTO").ToString
                            .tbxRecFechaEmision.Text = Format(drwBuscar.Item("FECHA"), "dd-MM-yyyy")
                            ' This date is shown as returned, without the day-month-year format
                            ' used for the emission date.
                            .tbxFechaCompromiso.Text = drwBuscar.Item("FEC_COMPROMISO").ToString
                            .tbxPNormal.Text = drwBuscar.Item("P_Normal").ToString
                            .tbxPExpress.Text = drwBuscar.Item("P_Express").ToString
                            .tbxFacturar.Text = drwBuscar.Item("Facturar").ToString
                            .tbxFacRut.Text = drwBuscar.Item("FacturarRut").ToString
                            ' The stored service and dispatch values are used directly as list
                            ' indexes, matching how grabar saves SelectedIndex.
                            .ddlEstadoServicio.SelectedIndex = drwBuscar.Item("TipoServicio")
                            .tbxContado.Text = drwBuscar.Item("Contado").ToString
                            .tbxDocumentado.Text = drwBuscar.Item("Documentado").ToString
                            .tbxCtaCte.Text = drwBuscar.Item("CtaCte").ToString
                            .ddlDespachar.SelectedIndex = drwBuscar.Item("Despachar")
                            .tbxFleteValor.Text = drwBuscar.Item("Valor_Flete").ToString
                            .tbxFleteDireccion.Text = drwBuscar.Item("DireccionFlete").ToString
                            .tbxObservacion.Text = drwBuscar.Item("Observacion").ToString
                            .tbxValorAd1.Text = drwBuscar.Item("ValorAd1").ToString
                            .tbxValorAd2.Text = drwBuscar.Item("ValorAd2").ToString
                            .tbxValorAd3.Text = drwBuscar.Item("ValorAd3").ToString
                            ' The vendor is picked by value, so the list bound by Vendedor must
                            ' already be in place.
                            .ddlVendedor.SelectedValue = drwBuscar.Item("Id_Vendedor")
                            .tbDocRef.Text = drwBuscar.Item("DOC_REFERENCIA").ToString
                            Id_OT = CInt(drwBuscar.Item("Id"))
                            .btnGrabar.Enabled = bolPermisoGrabar
                        Next
                    Else
                        ' Reuses the guide-not-found message when no order matches the Id, and
                        ' turns Save and Print off.
                        MsgBox(msgOT.msgGuiaNoExiste, vbOKOnly, Mensajes.msgMensaje)
                        .tbxNGuia.Focus()
                        .btnGrabar.Enabled = False
                        .btnImprimir.Enabled = False
                    End If
                    If dtsBuscar.Tables(1).Rows.Count > 0 Then
                        For Each drwcabezado As DataRow In dtsBuscar.Tables(1).Rows
                            .dtgPrincipal.DataSource = dtsBuscar.Tables(1)
                            .dtgPrincipal.AllowUserToAddRows = False
                            .dtgPrincipal.AllowUserToDeleteRows = False
                            .grpDetalle.Enabled = True
                            .btnImprimir.Enabled = True
                            .btnGrabar.Enabled = bolPermisoGrabar
                            ' Called once per line row; each call sums the whole grid, so the last
                            ' call leaves the final total.
                            Suma()
                        Next
                        .staLabel.Text = Mensajes.msgListo
                    Else
                        .dtgPrincipal.DataSource = dtsBuscar.Tables(1)
                        .dtgPrincipal.AllowUserToAddRows = False
                        .dtgPrincipal.AllowUserToDeleteRows = False
                    End If
                Else
                    MsgBox(Mensajes.ErrorOperacionNorealizada, vbOKOnly, Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, vbOKOnly, Mensajes.msgMensaje)
            End Try
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Checks run in this order: line prices, service, dispatch, freight details when dispatch
    ''' index 0 is chosen, and then the payment condition. Each check stops at the first failure. An
    ''' exception is shown and returns True, so the caller does not save.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean
        With objform
            Try
                Dim bolPrecio As Boolean = False
                For i As Integer = 0 To .dtgPrincipal.RowCount - 1
                    ' OrElse stops before the numeric test when the cell is empty, since comparing
                    ' "" with 0 would throw. A cell whose Value is Nothing throws on ToString and
                    ' ends in the Catch, which returns True.
                    If .dtgPrincipal.Item(colGrid.Precio, i).Value.ToString = "" OrElse .dtgPrincipal.Item(colGrid.Precio, i).Value = 0 Then
                        .staLabel.Text = Mensajes.msgListo
                        bolPrecio = True
                        Exit For
                    End If
                Next
                If bolPrecio = True Then
                    MsgBox(msgOT.msgFaltaPrecio, vbOKOnly, Mensajes.msgMensaje)
                    Return True
                ElseIf .ddlEstadoServicio.SelectedIndex = -1 Then
                    .staLabel.Text = Mensajes.msgListo
                    MsgBox(msgOT.msgFaltaServicio, vbOKOnly, Mensajes.msgMensaje)
                    .ddlEstadoServicio.Focus()
                    Return True
                ElseIf .ddlDespachar.SelectedIndex = -1 Then
                    .staLabel.Text = Mensajes.msgListo
                    MsgBox(msgOT.msgFaltaDespacho, vbOKOnly, Mensajes.msgMensaje)
                    .ddlDespachar.Focus()
                    Return True
                ' Dispatch index 0 is the only choice that needs a freight address and a freight
                ' value, checked in that order.
                ElseIf .ddlDespachar.SelectedIndex = 0 Then
                    If .tbxFleteDireccion.Text.Trim = "" Then
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(msgOT.msgFaltaDireccionFlete, vbOKOnly, Mensajes.msgMensaje)
                        .tbxFleteDireccion.Focus()
                        Return True
                    ElseIf .tbxFleteValor.Text.Trim = "" Then
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(msgOT.msgFaltaValorFlete, vbOKOnly, Mensajes.msgMensaje)
                        .tbxFleteValor.Focus()
                        Return True
                    End If
                End If
                ' The payment check passes as soon as any one of cash, documented or current
                ' account is filled.
                If .tbxDocumentado.Text.Trim = "" And .tbxCtaCte.Text.Trim = "" And .tbxContado.Text.Trim = "" Then
                    .staLabel.Text = Mensajes.msgListo
                    MsgBox(msgOT.msgFaltaCondicionVenta, vbOKOnly, Mensajes.msgMensaje)
                    .tbxContado.Focus()
                    Return True
                End If
                Return False
            Catch ex As Exception
                MsgBox(ex.Message, vbOKOnly, Mensajes.msgMensaje)
                Return True
            End Try
        End With
    End Function

#Region "Grilla"

    ''' <summary>
    ''' Builds the five grid columns in ColGrid order: a hidden Id used as the line key when saving,
    ''' quantity, hidden COD_COMP, description, and Precio, the only editable column. Any error
    ''' while building is ignored.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try

                With .dtgPrincipal

                    Dim Cant As New DataGridViewTextBoxColumn
                    With Cant
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 0
                        .Visible = False
                    End With
                    .Columns.Add(Cant)


                    Dim CANTIDAD As New DataGridViewTextBoxColumn
                    With CANTIDAD
                        .DataPropertyName = "CANTIDAD"
                        .HeaderText = "Cantidad"
                        .Width = 110
                        .ReadOnly = True
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .Visible = True
                    End With
                    .Columns.Add(CANTIDAD)

                    Dim COD_COMP As New DataGridViewTextBoxColumn
                    With COD_COMP
                        .DataPropertyName = "COD_COMP"
                        .Visible = False
                    End With
                    .Columns.Add(COD_COMP)

                    Dim DESCRIPCION As New DataGridViewTextBoxColumn
                    With DESCRIPCION
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Descripción"
                        .Width = 310
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                    End With
                    .Columns.Add(DESCRIPCION)

                    Dim Precio As New DataGridViewTextBoxColumn
                    With Precio
                        .DataPropertyName = "Precio"
                        .HeaderText = "Precio"
                        .Width = 80
                        .ReadOnly = False
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(Precio)

                End With
            Catch ex As Exception
            End Try
        End With

    End Sub
#End Region


#Region "Limpiar Ventana"

    ''' <summary>
    ''' Returns the screen to new-order mode, with the Escribir right taken again by Permiso.
    ''' CargarEncabezado(Nothing) rebinds the grid with the result for 0, bolGrabar is cleared so
    ''' Print asks again, and a fresh order number is proposed.
    ''' </summary>
    Private Sub LimpiarFormulario()
        With objform
            Try
                ' Set first so that CargarEncabezado(Nothing) does not show the not-found message.
                bollimpiar = True
                CargarEncabezado(Nothing)
                .tbxNGuia.ReadOnly = False
                .tbxCodRut.Clear()
                .tbxNGuia.Clear()
                .tbxCantidad.Clear()
                .tbxContacto.Clear()
                .tbxRazonSocial.Clear()
                .tbxTotalPrecio.Clear()
                .tbxValorAd1.Clear()
                .tbxValorAd2.Clear()
                .tbxValorAd3.Clear()
                .tbxTelefono.Clear()
                .tbxRecFechaEmision.Clear()
                .tbxFechaCompromiso.Clear()
                .tbxNGuia.BackColor = Color.White
                .tbxObservacion.Clear()
                .tbxFleteValor.Clear()
                .tbxFleteDireccion.Clear()
                .tbxFacturar.Clear()
                .tbxFacRut.Clear()
                .tbxDocumentado.Clear()
                .tbpEncabezado.Focus()
                .tbxDireccion.Clear()
                .tbxCtaCte.Clear()
                .tbxContado.Clear()
                .tbxContacto.Clear()
                .tbxNGuia.Focus()
                .grpDetalle.Enabled = False
                .tbxPExpress.Clear()
                .tbxPNormal.Clear()
                .btnRangoClienteDesde.Visible = True
                .ddlEstadoServicio.SelectedIndex = -1
                ' New mode is set before Permiso so that the Escribir right is read.
                Me.Estado_Form = True
                Me.Permiso(msgValoresFormulario.OrdendeTrabajo)
                ' Permiso may have turned Save on, but it stays off until a guide is loaded;
                ' bolPermisoGrabar keeps the right for that moment.
                .btnGrabar.Enabled = False
                .btnImprimir.Enabled = False
                .btnCambio.Enabled = False
                bolGrabar = False
                .tbxNGuia.Enabled = True
                .tbxNGuia.BackColor = Color.White
                .btnRangoClienteDesde.Visible = True
                ValorMaximo()
                .tbxNGuia.Focus()
            Catch ex As Exception
            End Try
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Shows the work-order report for one guide number. Id is an Integer, so the WHERE filter
    ''' holds only digits, for example " WHERE  TBL_GUIA_ENCABEZADO.NRO_GUIA = 1234". Any error ends
    ''' silently.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)
        Try
            Dim filtro As String = " WHERE  TBL_GUIA_ENCABEZADO.NRO_GUIA = " & Id.ToString
            Dim reports As frmReportes = New frmReportes

            ' The filter string is passed to the report table adapter's Fill together with the
            ' dataset table it fills.
            reports.paOrdenTrabajo_RptTableAdapter.Fill(reports.dtsODBC.paOrdenTrabajo_Rpt, filtro)
            reports.rptOrdenTrabajo.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            reports.rptOrdenTrabajo.Visible = True
            reports.Show()
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub

#Region "Permisos"

    ''' <summary>
    ''' Loads the rights for the given menu and enables Save from Escribir in new mode (Estado_Form
    ''' True, -1) or from Modificar in edit mode (False, 0). If nothing comes back, the button and
    ''' bolPermisoGrabar keep their earlier values, and with several rows the last one wins.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim dtsPermiso As New DataSet
            dtsPermiso = clsBaseDatos.Cargar_Permiso(intMenu)
            If dtsPermiso IsNot Nothing AndAlso dtsPermiso.Tables(0).Rows.Count > 0 Then
                For Each drwPermiso As DataRow In dtsPermiso.Tables(0).Rows
                    Select Case Me.Estado_Form
                        Case bolEstado.Nuevo
                            .btnGrabar.Enabled = drwPermiso.Item("Escribir") ' boolean
                        Case bolEstado.Modificar
                            .btnGrabar.Enabled = drwPermiso.Item("Modificar") ' boolean
                    End Select
                    ' Captured after the Select Case so the right survives later code that turns
                    ' the button off.
                    bolPermisoGrabar = .btnGrabar.Enabled
                Next
            End If
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Binds the vendor list from SelVendedor(2) when it returns rows. The loop binds the same
    ''' table once per row, so the result does not depend on the row count.
    ''' </summary>
    Private Sub Vendedor()
        With objform
            Dim dtsVendedor As New DataSet
            dtsVendedor = clsBaseDatos.SelVendedor(2)
            If dtsVendedor IsNot Nothing AndAlso dtsVendedor.Tables(0).Rows.Count > 0 Then
                For Each drwPermiso As DataRow In dtsVendedor.Tables(0).Rows
                    .ddlVendedor.DataSource = dtsVendedor.Tables(0)
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Saves the header with UpdOT in edit mode or InsOT in new mode, then saves each line with a
    ''' nonzero price and reloads the order in edit mode. A positive result is the order Id, 0 means
    ''' the order already exists, and any other value means the operation failed.
    ''' </summary>
    Private Sub grabar()
        With objform
            Try
                Dim Resp As Integer = 0
                Dim valorad1 As Integer
                Dim valorad2 As Integer
                Dim valorad3 As Integer
                Dim fleteval As Integer
                Dim iIdOT As Integer
                ' Empty extra-value boxes are saved as 0; other text is converted to Integer, and
                ' text that is not a number throws into the Catch, so nothing is saved.
                If .tbxValorAd2.Text.Trim = "" Then
                    valorad2 = 0
                Else
                    valorad2 = .tbxValorAd2.Text.Trim
                End If
                If .tbxValorAd1.Text.Trim = "" Then
                    valorad1 = 0
                Else
                    valorad1 = .tbxValorAd1.Text.Trim

                End If
                If .tbxValorAd3.Text.Trim = "" Then
                    valorad3 = 0
                Else
                    valorad3 = .tbxValorAd3.Text.Trim
                End If
                If .tbxFleteValor.Text.Trim = "" Then
                    fleteval = 0
                Else
                    fleteval = CInt(.tbxFleteValor.Text.Trim)
                End If
                ' Edit mode updates order Id_OT; new mode inserts a new order linked to the loaded
                ' guide Id_Guia.
                If Me.Estado_Form = False Then
                    iIdOT = clsBaseDatos.UpdOT(Id_OT, .tbxFacturar.Text.Trim, .tbxFacRut.Text.Trim, _
                                               .ddlEstadoServicio.SelectedIndex, .tbxContado.Text.Trim, _
                                                 .tbxDocumentado.Text.Trim, .tbxCtaCte.Text.Trim, _
                                               .ddlDespachar.SelectedIndex, fleteval, _
                                               .tbxFleteDireccion.Text.Trim, .tbxObservacion.Text.Trim, _
                                               valorad1, valorad2, valorad3, _
                                               CInt(.ddlVendedor.SelectedValue))
                Else
                    iIdOT = clsBaseDatos.InsOT(2, Id_Guia, .tbxFacturar.Text.Trim, .tbxFacRut.Text.Trim, _
                                               .ddlEstadoServicio.SelectedIndex, .tbxContado.Text.Trim, _
                                                 .tbxDocumentado.Text.Trim, .tbxCtaCte.Text.Trim, _
                                               .ddlDespachar.SelectedIndex, fleteval, _
                                               .tbxFleteDireccion.Text.Trim, .tbxObservacion.Text.Trim, _
                                               valorad1, valorad2, valorad3, _
                                               CInt(.ddlVendedor.SelectedValue))
                End If
                If iIdOT > 0 Then
                    Id_OT = iIdOT
                    ' Rows with price 0 are skipped. In edit mode the row Id identifies the saved
                    ' order line; in new mode the row Id comes from the guide lines and is stored
                    ' with the new order Id, the price and the service index.
                    For i As Integer = 0 To .dtgPrincipal.RowCount - 1
                        If .dtgPrincipal.Item(colGrid.Precio, i).Value <> 0 Then
                            If Me.Estado_Form = False Then
                                Resp = clsBaseDatos.UpdOT_Detalle(.dtgPrincipal.Item(ColGrid.Id, i).Value, .dtgPrincipal.Item(colGrid.Precio, i).Value)
                            Else
                                Resp = clsBaseDatos.InsOT_Detalle(.dtgPrincipal.Item(ColGrid.Id, i).Value, iIdOT, .dtgPrincipal.Item(colGrid.Precio, i).Value, .ddlEstadoServicio.SelectedIndex)
                            End If
                        End If
                    Next
                    ' The saved order is loaded in edit mode, as one picked in the order help, so a
                    ' second save updates it with its own line Ids.
                    Me.Estado_Form = False
                    Me.Permiso(msgValoresFormulario.OrdendeTrabajo)
                    ' CargarOT also sets Id_OT again and refreshes the grid and the total from the
                    ' saved data.
                    CargarOT(iIdOT)
                    .tbxNGuia.Enabled = False
                    .tbxNGuia.BackColor = Color.LightGoldenrodYellow
                    .btnRangoClienteDesde.Visible = False
                    MsgBox(msgOT.msgGrabadoExitoso, vbOKOnly, Mensajes.msgMensaje)
                    ' Set last, so Print skips the save prompt only after everything above has
                    ' completed.
                    bolGrabar = True
                Else
                    If iIdOT = 0 Then
                        .DialogResult = Windows.Forms.DialogResult.None
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(msgRegion.msgYaExiste, vbOKOnly, Mensajes.msgMensaje)
                    Else
                        .DialogResult = Windows.Forms.DialogResult.None
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(Mensajes.ErrorOperacionNorealizada, vbOKOnly, Mensajes.msgMensaje)
                    End If
                End If
            Catch ex As Exception
                ' Any conversion or database error ends here with its message, and the screen
                ' keeps its current mode and data.
                .btnGrabar.DialogResult = Windows.Forms.DialogResult.None
                MsgBox(ex.Message, vbOKOnly, Mensajes.msgMensaje)
            End Try
        End With
    End Sub

End Class
