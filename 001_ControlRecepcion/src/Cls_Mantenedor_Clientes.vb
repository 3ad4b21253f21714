' Drives a modal dialog for creating or editing a client record, acting as the controller behind
' the form's events. The constructor runs the steps in a fixed order. It reads permission rows
' that decide which groups of the form are visible and how large the form is. It then fills the
' lookup lists, resets the fields, loads the client when editing, and finally shows the form.
' Estado_Form (True for a new client) and Id_Cliente are shared by every method and decide whether
' a save inserts or updates, and whether the dialog stays open afterwards. The address is packed
' into a fixed-width 50/6/10 string on save and split back at the same offsets on load, so those
' widths must change together.
Imports Control_Recepcion.My.Resources

Public Class Cls_Mantenedor_Clientes


    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive the form's events; the form is created
    ''' with the instance, so the permission methods can resize it before it is shown.
    ''' </summary>
    Private WithEvents objform As New Frm_Mantenedor_Clientes
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim _nombre_actual As String
    Dim clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' True means new-client mode (insert on save), False means editing the client in intId_Cliente
    ''' (update on save).
    ''' </summary>
    Dim bolEstado_Nuevo As Boolean
    Dim intId_Cliente As Integer
    ''' <summary>
    ''' Both permission flags stay False unless a permission row sets them, and that False value
    ''' picks the reduced layouts in PermisoBloqueado.
    ''' </summary>
    Dim bolModificarPrecio As Boolean
    Dim bolModificarBloquedo As Boolean

    ''' <summary>
    ''' PermisoPrecio must run before PermisoBloqueado because the layout chosen there combines both
    ''' flags. Cargar_DDl must run before limpiarPantalla, which selects values inside those lists.
    ''' The save-button permission is only applied in edit mode, so in new mode the button keeps its
    ''' designed state.
    ''' </summary>
    Public Sub New(ByVal bolEstForm As Boolean, ByVal TrasId_Cliente As Integer)
        PermisoPrecio(msgValoresFormulario.ClientePrecio)
        PermisoBloqueado(msgValoresFormulario.ClienteBloquear)
        Estado_Form = bolEstForm
        If Me.Estado_Form = False Then
            PermisoModificar(msgValoresFormulario.Clientes)
        End If

        Me.Id_Cliente = TrasId_Cliente
        Cargar_DDl()
        limpiarPantalla()
        If Me.Estado_Form = False Then
            CargarCliente()
        End If

        ' ShowDialog blocks, so the constructor returns only after a handler sets DialogResult to
        ' something other than None and the dialog closes.
        objform.ShowDialog()

    End Sub

    ''' <summary>
    ''' Default selected values that limpiarPantalla applies to the region and city lists on every
    ''' reset.
    ''' </summary>
    Public Enum ParamInicial
        Region = 13
        Ciudad = 44
    End Enum


    Public Property Estado_Form() As Boolean
        Get
            Return bolEstado_Nuevo
        End Get
        Set(ByVal value As Boolean)
            bolEstado_Nuevo = value
        End Set
    End Property
    Public Property Id_Cliente() As Integer
        Get
            Return intId_Cliente
        End Get
        Set(ByVal value As Integer)
            intId_Cliente = value
        End Set
    End Property


    ''' <summary>
    ''' Validar_Campo_vacio returns True when a check fails, so the save only runs when it returns
    ''' False.
    ''' </summary>
    Private Sub evtGrabar() Handles objform.evtGrabar
        If Validar_Campo_vacio() = False Then


            With objform
                Try
                    Dim intRespuesta As Integer
                    Dim _cadena As String = ""
                    Dim _cadena1 As String = ""
                    Dim _cadena2 As String = ""
                    Dim intLenght As Integer
                    ' Each loop adds one space per position from length+1 up to the field width,
                    ' padding the address to 50, the number to 6 and the office to 10, for 66
                    ' chars in all. For example, "Av Sur" (6 chars) gets 44 spaces for positions
                    ' 7..50. Text already at or past its width gets no padding, which shifts the
                    ' offsets CargarCliente uses to split the string.
                    intLenght = .tbxDireccion.Text.Trim.Length + 1
                    For intLenght = intLenght To 50
                        _cadena = _cadena & " "
                    Next
                    intLenght = .tbxNumero.Text.Trim.Length + 1
                    For intLenght = intLenght To 6
                        _cadena1 = _cadena1 & " "
                    Next
                    intLenght = .tbxOfDpto.Text.Trim.Length + 1
                    For intLenght = intLenght To 10
                        _cadena2 = _cadena2 & " "
                    Next
                    ' Edit mode updates and new mode inserts, with the same argument list. Empty
                    ' price boxes are sent as 0, and the Si radio button gives the blocked flag.
                    If Estado_Form = False Then
                        intRespuesta = clsBaseDatos.UpdCliente(.tbxCodigo.Text.Trim, Id_Cliente, .tbxRut.Text.Trim, _
                                                               .tbxRazonSocial.Text.Trim, _
                                                               .tbxDireccion.Text.Trim & _cadena & .tbxNumero.Text.Trim & _cadena1 & .tbxOfDpto.Text.Trim & _cadena2, _
                                                               .ddlComuna.SelectedValue, .ddlCiudad.SelectedValue, .tbxTelefono.Text.Trim, .tbxFax.Text.Trim, .tbxContacto.Text.Trim, _
                                                               .tbxtelContacto.Text.Trim, .tbxContacto2.Text.Trim, .tbxTelContacto2.Text.Trim, .ddlCobrador.SelectedValue, .ddlVendedor.SelectedValue, _
                                                               IIf(.tbxPNormal.Text.Trim = "", 0, .tbxPNormal.Text.Trim), IIf(.tbxPExpress.Text.Trim = "", 0, .tbxPExpress.Text.Trim), IIf(.rdbSi.Checked = True, True, False), .rtbMotivo.Text.Trim, .tbxNomFantansia.Text.Trim, .tbxEmail.Text.Trim, .ddlCondVenta.SelectedValue, .tbxGiro.Text.Trim)

                    Else
                        intRespuesta = clsBaseDatos.InsCliente(.tbxCodigo.Text.Trim, Id_Cliente, .tbxRut.Text.Trim, .tbxRazonSocial.Text.Trim, _
                                                              .tbxDireccion.Text.Trim & _cadena & .tbxNumero.Text.Trim & _cadena1 & .tbxOfDpto.Text.Trim & _cadena2, _
                                                              .ddlComuna.SelectedValue, .ddlCiudad.SelectedValue, .tbxTelefono.Text.Trim, .tbxFax.Text.Trim, .tbxContacto.Text.Trim, _
                                                              .tbxtelContacto.Text.Trim, .tbxContacto2.Text.Trim, .tbxTelContacto2.Text.Trim, .ddlCobrador.SelectedValue, .ddlVendedor.SelectedValue, _
                                                              IIf(.tbxPNormal.Text.Trim = "", 0, .tbxPNormal.Text.Trim), IIf(.tbxPExpress.Text.Trim = "", 0, .tbxPExpress.Text.Trim), IIf(.rdbSi.Checked = True, True, False), .rtbMotivo.Text.Trim, .tbxNomFantansia.Text.Trim, .tbxEmail.Text.Trim, .ddlCondVenta.SelectedValue, .tbxGiro.Text.Trim)

                    End If
                    ' A positive result means success. In new mode the screen is cleared and
                    ' DialogResult is set to None so the dialog stays open for the next entry; in
                    ' edit mode OK closes it.
                    If intRespuesta > 0 Then
                        If Me.Estado_Form Then
                            Me.limpiarPantalla()
                            .DialogResult = Windows.Forms.DialogResult.None
                        Else
                            .DialogResult = Windows.Forms.DialogResult.OK
                        End If
                    ElseIf intRespuesta = -1 Then
                        If Me.Estado_Form Then
                            If MsgBox(Mensajes.MsgRestaurar, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                                intRespuesta = clsBaseDatos.DelClienteActualizaEliminar(CInt(.tbxCodigo.Text.Trim))
                                If intRespuesta = 0 Then
                                    .DialogResult = Windows.Forms.DialogResult.None
                                    .staLabel.Text = Mensajes.msgListo
                                    MsgBox(msgCliente.errorRestaurarInformacion, MsgBoxStyle.Critical, Mensajes.msgMensaje)
                                Else
                                    .DialogResult = Windows.Forms.DialogResult.OK
                                End If
                            End If

                        Else
                            .DialogResult = Windows.Forms.DialogResult.None
                            .staLabel.Text = Mensajes.msgListo
                            MsgBox(msgRegion.msgYaExiste, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                        End If

                    ElseIf intRespuesta = -2 Then
                        MsgBox(msgCliente.errorClienteExiste, MsgBoxStyle.Critical, Mensajes.msgMensaje)
                    Else
                        .DialogResult = Windows.Forms.DialogResult.None
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                    End If

                Catch ex As Exception
                    .DialogResult = Windows.Forms.DialogResult.None
                    MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                End Try
            End With
        End If
    End Sub


    ''' <summary>
    ''' Length is an Integer used as a condition, so an empty RUT counts as False and skips
    ''' validation. An invalid RUT keeps focus on the RUT box, and a valid one moves focus on to the
    ''' fantasy-name box.
    ''' </summary>
    Private Sub evtValidarRut() Handles objform.evtValidarRut
        With objform
            Try
                If .tbxRut.Text.Trim.Length Then
                    If clsUtiles.ValidarRut(.tbxRut.Text.Trim) = False Then
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(msgCliente.errorRut, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                        .tbxRut.Focus()
                    Else
                        .tbxNomFantansia.Focus()

                    End If
                Else
                    .tbxNomFantansia.Focus()
                End If
            Catch ex As Exception
                .DialogResult = Windows.Forms.DialogResult.None
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Rebinds the city list to the cities of the selected region. An empty table is still bound,
    ''' so the list empties and the status bar reports no results. Exceptions are swallowed and
    ''' leave the list unchanged.
    ''' </summary>
    Private Sub evtRefrescarCiudad() Handles objform.evtRefrescarCiudad
        With objform
            Try
                Dim dsDatos As New DataSet
                dsDatos = clsBaseDatos.SelCiudad(.ddlRegion.SelectedValue)
                If Not dsDatos Is Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        .ddlCiudad.DataSource = dsDatos.Tables(0)

                    Else
                        .ddlCiudad.DataSource = dsDatos.Tables(0)
                        .staLabel.Text = Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Same pattern as evtRefrescarCiudad, one level down: comunas are reloaded from the selected
    ''' city.
    ''' </summary>
    Private Sub evtRefrescarComuna() Handles objform.evtRefrescarGomuna
        With objform
            Try
                Dim dsDatos As New DataSet
                dsDatos = clsBaseDatos.SelComuna(.ddlCiudad.SelectedValue)
                If Not dsDatos Is Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        .ddlComuna.DataSource = dsDatos.Tables(0)

                    Else
                        .ddlComuna.DataSource = dsDatos.Tables(0)
                        .staLabel.Text = Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Switches to new mode, so the next save inserts instead of updating the loaded client.
    ''' </summary>
    Private Sub evtLimpiar() Handles objform.evtlimpiar
        Me.limpiarPantalla()
        Me.Estado_Form = True
        objform.tbxCodigo.Focus()
    End Sub
    ''' <summary>
    ''' Each refresh event simply rebinds its lookup list from the database.
    ''' </summary>
    Private Sub evtCobrador() Handles objform.evtCobrador
        Me.Cobrador()
    End Sub
    Private Sub evtVendedor() Handles objform.evtVendedor
        Me.Vendedor()
    End Sub
    Private Sub evtCondVenta() Handles objform.evtCondVenta
        Me.CondVenta()
    End Sub
    Private Sub evtRegion() Handles objform.evtRegion
        Me.Region()
    End Sub
    ''' <summary>
    ''' Setting OK on the modal form closes it and returns control to the constructor.
    ''' </summary>
    Private Sub evtCerrar() Handles objform.evtCerrar
        With objform
            .DialogResult = Windows.Forms.DialogResult.OK
        End With
    End Sub
    ''' <summary>
    ''' Fills the form from the client's rows; if several rows come back, each overwrites the fields
    ''' and the last one wins. Region is selected before city and comuna.
    ''' </summary>
    Private Sub CargarCliente()
        With objform
            Try
                Dim dsDatos As New DataSet
                dsDatos = clsBaseDatos.SelClienteIngreso(Me.Id_Cliente)
                If Not dsDatos Is Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        For Each drw As DataRow In dsDatos.Tables(0).Rows
                            .tbxCodigo.Text = drw("CODIGO").ToString
                            .tbxRut.Text = drw("RUT").ToString
                            .tbxRazonSocial.Text = drw("RAZON_SOCIAL").ToString
                            .ddlRegion.SelectedValue = drw("Id_Region")
                            .ddlCiudad.SelectedValue = drw("CIUDAD")
                            .ddlComuna.SelectedValue = drw("COMUNA")
                            .tbxTelefono.Text = drw("TELEFONO").ToString
                            ' Database nulls arrive as DBNull rather than Nothing, so these checks
                            ' pass, and DBNull.ToString gives an empty string that clears the box.
                            If drw("FAX") IsNot Nothing Then
                                .tbxFax.Text = drw("FAX").ToString
                            End If
                            .tbxContacto.Text = drw("CONTACTO").ToString
                            .tbxtelContacto.Text = drw("FONOCONTACTO").ToString
                            If drw("CONTACTO2") IsNot Nothing Then
                                .tbxContacto2.Text = drw("CONTACTO2").ToString
                            End If
                            If drw("FONOCONTACTO2") IsNot Nothing Then
                                .tbxTelContacto2.Text = drw("FONOCONTACTO2").ToString
                            End If
                            .ddlVendedor.SelectedValue = drw("VENDEDOR")
                            .ddlCobrador.SelectedValue = drw("COBRADOR")
                            .tbxPExpress.Text = drw("P_EXPRESS").ToString
                            .tbxPNormal.Text = drw("P_NORMAL").ToString

                            ' When the client is blocked, the Fecha value is appended to the Si
                            ' label text. This happens once per dialog, because CargarCliente runs
                            ' only from the constructor.
                            If drw("Bloqueado") = True Then
                                .rdbSi.Checked = True
                                .rdbSi.Text = .rdbSi.Text & " /" & Format(drw("Fecha"), "dd-MM-yyyy")
                            Else
                                .rdbNo.Checked = True
                            End If

                            .rtbMotivo.Text = drw("Motivo").ToString

                            .tbxNomFantansia.Text = drw("Nombre_Fantasia").ToString
                            If drw("Email") IsNot Nothing Then
                                .tbxEmail.Text = drw("Email").ToString
                            End If
                            ' Strings shorter than 62 chars go whole into the address box. Longer
                            ' ones are read as the 66-char layout built in evtGrabar: 0-49 is the
                            ' address, 50-55 the number, 56-65 the office.
                            If drw("DIRECCION").ToString.Length < 62 Then
                                .tbxDireccion.Text = drw("DIRECCION").ToString
                            Else
                                .tbxDireccion.Text = drw("DIRECCION").ToString.Substring(0, 50).Trim
                                .tbxNumero.Text = drw("DIRECCION").ToString.Substring(50, 6).Trim
                                .tbxOfDpto.Text = drw("DIRECCION").ToString.Substring(56, 10).Trim
                            End If
                            ' Replaces the current date that limpiarPantalla put in this box with
                            ' the record's Fecha.
                            .tbxFecha.Text = Format(drw("Fecha"), "dd-MM-yyyy")
                            ' A null sale condition selects 0, the same default that
                            ' limpiarPantalla uses.
                            If IsDBNull(drw("Condicion_Venta")) = False Then
                                .ddlCondVenta.SelectedValue = drw("Condicion_Venta")
                            Else
                                .ddlCondVenta.SelectedValue = 0
                            End If
                            If IsDBNull(drw("Giro")) = False Then
                                .tbxGiro.Text = drw("Giro")
                            End If

                        Next
                        .staLabel.Text = Mensajes.msgListo
                    Else
                        MsgBox(Mensajes.ErrorBusquedaNoProdujoResult, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                    End If
                Else
                    MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
            End Try
        End With


    End Sub

    ''' <summary>
    ''' Any row with the typed code means the code is taken, so focus goes back to the code box;
    ''' otherwise it moves on to the RUT.
    ''' </summary>
    Private Sub ValidarCodigo(ByVal codigo As String) Handles objform.evtValidarCodigo
        With objform
            Try
                Dim dsDatos As New DataSet
                dsDatos = clsBaseDatos.SelClienteValidarCodigo(codigo)

                If dsDatos IsNot Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(msgCliente.ErrorCodigo, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                        .tbxCodigo.Focus()
                    Else
                        .tbxRut.Focus()
                    End If
                Else
                    MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Binds the cobrador list. A Nothing result or an exception leaves the list as it was, with no
    ''' message.
    ''' </summary>
    Private Sub Cobrador()
        With objform
            Try
                Dim dsdatos As New DataSet
                dsdatos = clsBaseDatos.SelCobrador(2)
                If Not dsdatos Is Nothing Then
                    .ddlCobrador.DataSource = dsdatos.Tables(0)
                End If
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Binds the sale-condition list with the same silent failure handling as Cobrador.
    ''' </summary>
    Private Sub CondVenta()
        With objform
            Try
                Dim dsdatos As New DataSet
                dsdatos = clsBaseDatos.SelCondVenta
                If Not dsdatos Is Nothing Then
                    .ddlCondVenta.DataSource = dsdatos.Tables(0)
                End If
            Catch ex As Exception

            End Try
        End With
    End Sub
    ''' <summary>
    ''' Binds the vendedor list, mirroring Cobrador.
    ''' </summary>
    Private Sub Vendedor()
        With objform
            Try
                Dim dsdatos As New DataSet
                dsdatos = clsBaseDatos.SelVendedor(2)
                If Not dsdatos Is Nothing Then
                    .ddlVendedor.DataSource = dsdatos.Tables(0)
                End If
            Catch ex As Exception

            End Try
        End With
    End Sub

  
    ''' <summary>
    ''' Loads the region list through the generic Seleccion call, passing a one-element empty field
    ''' array and -1.
    ''' </summary>
    Private Sub Region()
        With objform
            Try
                Dim dsdatos As New DataSet
                Dim campos(0) As String
                dsdatos = clsBaseDatos.Seleccion("Region", campos, -1)
                If Not dsdatos Is Nothing Then
                    .ddlRegion.DataSource = dsdatos.Tables(0)
                End If
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Only these four lists are loaded at startup; the city and comuna lists are filled by
    ''' evtRefrescarCiudad and evtRefrescarComuna.
    ''' </summary>
    Private Sub Cargar_DDl()
        Region()
        Cobrador()
        Vendedor()
        CondVenta()
    End Sub
    
    ''' <summary>
    ''' Checks run in order (RUT, razón social, code, fantasy name), and only the first failure is
    ''' reported and focused. If an exception occurs, the function returns its default False, so the
    ''' save goes ahead.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean
        With objform
            Try
                If clsUtiles.ValidarRut(.tbxRut.Text.Trim) = False Then
                    .staLabel.Text = Mensajes.msgListo
                    MsgBox(msgCliente.errorRut, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxRut.Focus()

                ElseIf .tbxRazonSocial.Text.Trim = "" Then
                    .staLabel.Text = Mensajes.msgListo
                    MsgBox(msgCliente.ErrorRazonSocial, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxRazonSocial.Focus()
                ElseIf .tbxCodigo.Text.Trim = "" Then
                    .staLabel.Text = Mensajes.msgListo
                    MsgBox(msgCliente.ErrorCodigo, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxCodigo.Focus()
                ElseIf .tbxNomFantansia.Text.Trim = "" Then
                    .staLabel.Text = Mensajes.msgListo
                    MsgBox(msgCliente.ErrorNomFantansia, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxNomFantansia.Focus()
                Else
                    Validar_Campo_vacio = False
                End If

            Catch ex As Exception

            End Try
        End With
    End Function
    ''' <summary>
    ''' Resets the form for a new entry. If any step throws, for example SelectedIndex 0 on an empty
    ''' vendedor list, the remaining resets are skipped silently. The cobrador and comuna selections
    ''' are not touched here.
    ''' </summary>
    Private Sub limpiarPantalla()
        With objform
            Try
                .tbxCodigo.Clear()
                .tbxContacto.Clear()
                .tbxContacto2.Clear()
                .tbxDireccion.Clear()
                .tbxNumero.Clear()
                .tbxOfDpto.Clear()
                .tbxFax.Clear()
                .tbxEmail.Clear()
                .tbxRazonSocial.Clear()
                .tbxRut.Clear()
                .tbxtelContacto.Clear()
                .tbxNomFantansia.Clear()
                .tbxTelContacto2.Clear()
                .tbxTelefono.Clear()
                .ddlVendedor.SelectedIndex = 0
                .ddlRegion.SelectedValue = ParamInicial.Region
                .ddlCiudad.SelectedValue = ParamInicial.Ciudad
                .tbxPNormal.Clear()
                .tbxPExpress.Clear()
                .tbxFecha.Text = Format(Date.Now, "dd-MM-yyyy")
                .tbxCodigo.Focus()
                .rtbMotivo.Clear()
                .tbxGiro.Clear()
                .ddlCondVenta.SelectedValue = 0
                .rdbNo.Checked = True
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Sets bolModificarBloquedo from the permission row and chooses one of four layouts from it
    ''' and bolModificarPrecio. Both flags True gives the full-size form. Blocked only hides the
    ''' price group and moves the blocked group up to (6,445) into its space. Price only hides the
    ''' blocked group. Neither hides both groups and gives the smallest form. With several rows, the
    ''' last row's layout stays.
    ''' </summary>
    Private Sub PermisoBloqueado(ByVal intMenu As Integer)
        With objform

            Dim ponszise As New Point
            Dim dsDatos As New DataSet
            dsDatos = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dsDatos Is Nothing Then
                If dsDatos.Tables(0).Rows.Count > 0 Then
                    For Each drw As DataRow In dsDatos.Tables(0).Rows
                        bolModificarBloquedo = drw("Modificar")
                        If bolModificarBloquedo = True And bolModificarPrecio = True Then
                            objform.Width = 543
                            objform.Height = 684
                        ElseIf bolModificarBloquedo = True And bolModificarPrecio = False Then
                            objform.Width = 533
                            objform.Height = 621
                            .grpNuevo.Width = 504
                            .grpNuevo.Height = 530
                            ponszise.X = 6
                            ponszise.Y = 445
                            .grpPrecios.Visible = False
                            .grpBloqueado.Location = ponszise
                        ElseIf bolModificarBloquedo = False And bolModificarPrecio = False Then
                            objform.Width = 532
                            objform.Height = 540
                            .grpNuevo.Width = 504
                            .grpNuevo.Height = 449
                            .grpPrecios.Visible = False
                            .grpBloqueado.Visible = False
                        ElseIf bolModificarBloquedo = False And bolModificarPrecio = True Then
                            .grpNuevo.Width = 504
                            .grpNuevo.Height = 510
                            objform.Width = 533
                            objform.Height = 605
                            .grpBloqueado.Visible = False
                        End If
                    Next

                Else
                    .grpBloqueado.Visible = False
                    If .grpBloqueado.Visible = True And bolModificarPrecio = True Then
                        objform.Width = 533
                        objform.Height = 684
                    ElseIf .grpBloqueado.Visible = True And bolModificarPrecio = False Then
                        objform.Width = 533
                        objform.Height = 621
                        .grpNuevo.Width = 504
                        .grpNuevo.Height = 530
                        ponszise.X = 6
                        ponszise.Y = 450
                        .grpPrecios.Visible = False
                        .grpBloqueado.Location = ponszise
                    ElseIf .grpBloqueado.Visible = False And bolModificarPrecio = False Then
                        objform.Width = 532
                        objform.Height = 540
                        .grpNuevo.Width = 504
                        .grpNuevo.Height = 449
                        .grpPrecios.Visible = False
                        .grpBloqueado.Visible = False
                    ElseIf .grpBloqueado.Visible = False And bolModificarPrecio = True Then
                        .grpNuevo.Width = 504
                        .grpNuevo.Height = 510
                        objform.Width = 533
                        objform.Height = 605
                        .grpBloqueado.Visible = False
                    End If
                End If
            End If
            objform.Refresh()
        End With
    End Sub
    ''' <summary>
    ''' The "Modificar" value is turned into a string and then converted back to Boolean on
    ''' assignment. With no row, the price group is hidden and the flag stays False, so
    ''' PermisoBloqueado later picks a layout without prices.
    ''' </summary>
    Private Sub PermisoPrecio(ByVal intMenu As Integer)
        With objform
            Dim dsdatos As New DataSet
            dsdatos = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dsdatos Is Nothing Then
                If dsdatos.Tables(0).Rows.Count > 0 Then
                    For Each drw As DataRow In dsdatos.Tables(0).Rows
                        bolModificarPrecio = drw("Modificar").ToString
                    Next
                Else
                    .grpPrecios.Visible = False
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Enables or disables the save button from the "Modificar" permission; with no row, the button
    ''' keeps its designed state.
    ''' </summary>
    Private Sub PermisoModificar(ByVal intMenu As Integer)
        With objform
            Dim dsdatos As New DataSet
            dsdatos = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dsdatos Is Nothing Then
                If dsdatos.Tables(0).Rows.Count > 0 Then
                    For Each drw As DataRow In dsdatos.Tables(0).Rows
                        .btnGuardar.Enabled = drw("Modificar")
                    Next
                End If
            End If
        End With
    End Sub

End Class
