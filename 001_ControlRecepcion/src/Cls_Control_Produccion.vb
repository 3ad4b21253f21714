''' <summary>
''' Drives the production-control form: it creates Frm_Control_Produccion, fills its turn list, grid
''' columns and default values, shows it, and then answers the events the form raises. All reads go
''' through CLS_BaseDatos.Seleccion by query name (strClase "ControlProduccion", plus the suffixes
''' "Max" and "Det"), and all writes go through AgregarActualizarDatos, first for the header and
''' then once per grid row. The bolEstado_Nuevo flag is the state these paths share and it decides
''' insert versus update: limpiarFormulario sets it True, while a successful save or a load that
''' finds a header sets it False. Grid cells are read by the positions in the ColGrid enum, so
''' ColGrid must keep the order in which ConfigurarGrilla adds the columns.
''' </summary>
Public Class Cls_Control_Produccion

    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive the form's custom events (evtGrabar,
    ''' evtEditar, evtBuscar and the others); the constructor assigns this field before anything
    ''' else touches the form.
    ''' </summary>
    Private WithEvents objform As Frm_Control_Produccion
    ''' <summary>
    ''' One database helper instance serves every Seleccion, AgregarActualizarDatos and
    ''' Cargar_Permiso call in this class.
    ''' </summary>
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles

#Region "Constructor & Destructor"

    ''' <summary>
    ''' The order of setup matters. Permissions and the date come first. Turno then binds the turn
    ''' list, so that CapturarTurno can pick a value in it. ConfigurarGrilla adds the bound columns
    ''' before limpiarFormulario (through CargarGrilla) assigns a data source. Only after that is
    ''' the form shown, owned by objformPrincipal. bolIniciado stays True for the whole of this
    ''' setup.
    ''' </summary>
    Public Sub New(ByVal objformPrincipal As Form)
        objform = New Frm_Control_Produccion
        With objform
            bolIniciado = True
            bolEstado_Nuevo = True
            ' strClase is the base query name passed to Seleccion; ValorMaximo and
            ' CargarControlProduccion append "Max" and "Det" to it.
            strClase = "ControlProduccion"
            ' Permiso enables or disables the save button from the write flag of this menu's
            ' permission row.
            Permiso(My.Resources.msgValoresFormulario.ControlProduccion)

            ' Same lookup for the reprocess menu; its result lands in bolReproceso rather than on
            ' a control.
            PermisoReproceso(My.Resources.msgValoresFormulario.DescolgadoReproceso)
            ' The date goes into the first child control of tbxFecha as day/month/four-digit year,
            ' for example day 5 of month 3 shows as 05/03 followed by the year.
            Me.objform.tbxFecha.Controls(0).Text() = Format(Date.Now, "dd/MM/yyyy")
            Turno()
            CapturarTurno()
            ConfigurarGrilla()
            Me.limpiarFormulario()
            .Show(objformPrincipal)
            'mostrar formulario
            bolIniciado = False
        End With
    End Sub

#End Region


    ''' <summary>
    ''' Grid column positions in the order ConfigurarGrilla adds them, from the checkbox at 0 to
    ''' Turno at 13. The Item(col, row) lookups in evtEditar and grabar depend on this match, so
    ''' adding or moving a column there means renumbering here.
    ''' </summary>
    Enum ColGrid
        Seleccionado = 0
        Id = 1
        Viga = 2
        NRO_PROGRAMA = 3
        Nombre_Fantasia = 4
        COD_COMP = 5
        DESCRIPCION = 6
        Cantidad_Descol = 7
        Kilo_Descol = 8
        Reproceso = 9
        Motivo = 10
        Id_Programa = 11
        Id_Producto = 12
        Turno = 13
    End Enum
    Enum ColDatos
        Id_ControlViga = 0
        Id_Viga = 1
    End Enum
    ''' <summary>
    ''' Nuevo and Modificar equal the Integer forms of VB's True (-1) and False (0), the two states
    ''' bolEstado_Nuevo can hold.
    ''' </summary>
    Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum
    ''' <summary>
    ''' True means the next grabar call inserts a new header with its ticked rows; False means it
    ''' updates the header whose number is in tbxControl and deletes the rows left unticked.
    ''' </summary>
    Private bolEstado_Nuevo As Boolean
    Private intId_ControlViga As Integer
    Private intId_Viga As Integer
    Private intId_Programa As Integer

    Public Property Id_ControlViga() As Integer
        Get
            Return intId_ControlViga
        End Get
        Set(ByVal value As Integer)
            intId_ControlViga = value
        End Set
    End Property

    Public Property Id_Viga() As Integer
        Get
            Return intId_Viga
        End Get
        Set(ByVal value As Integer)
            intId_Viga = value
        End Set
    End Property
    Public Property Id_Programa() As Integer
        Get
            Return intId_Programa
        End Get
        Set(ByVal value As Integer)
            intId_Programa = value
        End Set
    End Property

    Private bolIniciado As Boolean
    Private bolReproceso As Boolean

    ''' <summary>
    ''' Set to 0 when the form is cleared and to the header id after a successful save.
    ''' </summary>
    Private Id As Integer
    ''' <summary>
    ''' Starts False; evtImprimir offers to save first while it is False.
    ''' </summary>
    Private bolGuardar As Boolean = False
    Private strClase As String

#Region "Eventos"

   
    ''' <summary>
    ''' Does nothing when the control number box is blank. Otherwise it passes the form, control
    ''' number, selected turn id, date text and program text to Cls_Control_Produccion_Agregar, then
    ''' reloads that control number so the header and grid show what was added.
    ''' </summary>
    Private Sub evtAgregar() Handles objform.evtAgregar

        Dim clsControlProduccion_Agregar As Cls_Control_Produccion_Agregar

        With objform
            If Me.objform.tbxControl.Text.Trim = "" Then

            Else

                clsControlProduccion_Agregar = New Cls_Control_Produccion_Agregar(objform, _
                                                                .tbxControl.Text, _
                                                                .ddlTurno.SelectedValue, _
                                                                 .tbxFecha.Controls(0).Text, .tbxNPrograma.Text)
                ' The reload runs as soon as the Cls_Control_Produccion_Agregar constructor
                ' returns, and it reads tbxControl again at that moment.
                CargarControlProduccion()

            End If
        End With
    End Sub

    ''' <summary>
    ''' Creates the help class over the form, then copies clsParametros.CodVendedor into the control
    ''' box; both outcomes of the program-box test assign that same value, and focus returns to the
    ''' control box.
    ''' </summary>
    Private Sub evtAyudaControlProduccion() Handles objform.evtAyudaControlProduccion
        Dim clsAyudaControProduccion As Cls_AyudaControlProduccion
        With objform
            'Abre la ayuda_Programa
            clsAyudaControProduccion = New Cls_AyudaControlProduccion(objform)
            If Me.objform.tbxNPrograma.Text.Trim = "" Then
                .tbxControl.Text = clsParametros.CodVendedor
            Else
                .tbxControl.Text = clsParametros.CodVendedor
            End If
            .tbxControl.Focus()
        End With
    End Sub

    ''' <summary>
    ''' Reads the program number left in clsParametros.Id_Nro_Programa once the help class has been
    ''' created. An empty box takes it as it is; otherwise it is appended after a comma, so "12"
    ''' plus a pick of 15 becomes "12,15", and that text is what the grid queries receive.
    ''' </summary>
    Private Sub evtAyudaPrograma() Handles objform.evtAyudaPrograma

        Dim clsAyudaPrograma As Cls_AyudaPrograma
        With objform
            'Abre la ayuda_Programa
            clsAyudaPrograma = New Cls_AyudaPrograma(objform)
            If Me.objform.tbxNPrograma.Text.Trim = "" Then
                .tbxNPrograma.Text = clsParametros.Id_Nro_Programa.ToString
            Else
                .tbxNPrograma.Text = .tbxNPrograma.Text & "," & clsParametros.Id_Nro_Programa.ToString
            End If
        End With
    End Sub

    ''' <summary>
    ''' While bolGuardar is False the user is asked whether to save first: Yes runs grabar and then
    ''' prints, No prints what is already stored. Every branch ends in imprimir, and the report
    ''' itself is filled from the control number box.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            If Me.bolGuardar = False Then
                If MsgBox(My.Resources.Mensajes.msgGuardar, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                    Me.grabar()
                    imprimir(.tbxNPrograma.Text.Trim)
                Else
                    imprimir(.tbxNPrograma.Text.Trim)
                End If
            Else
                imprimir(.tbxNPrograma.Text.Trim)
            End If
        End With
    End Sub


    Private Sub evtGrabar() Handles objform.evtGrabar
        ' grabar chooses between insert and update from bolEstado_Nuevo.
        Me.grabar()
    End Sub

    ''' <summary>
    ''' Searching works only while the program box is editable. CargarGrilla makes the box read-only
    ''' once rows are found, and limpiarFormulario unlocks it again.
    ''' </summary>
    Private Sub evtBuscar() Handles objform.evtBuscar
        If Me.objform.tbxNPrograma.ReadOnly = False Then
            Me.CargarGrilla()
        End If

    End Sub

    ''' <summary>
    ''' Loads grid rows for the program text alone, without the turn filter that CargarGrilla adds.
    ''' It leaves the totals untouched and does not lock the program box.
    ''' </summary>
    Private Sub EvtCargarGrilla() Handles objform.evtCargarGrilla


        With objform
            Try
                Dim dts As New DataSet
                Dim Parametros(0) As String
                ' Quotes inside the text are doubled before the value is wrapped in single quotes,
                ' so "a'b" is sent as 'a''b'.
                Parametros(0) = "'" & .tbxNPrograma.Text.Trim.Replace("'", "''") & "'"

                ' Across this class, the third argument to Seleccion is the highest index filled
                ' in the parameter array: 0 here for one value, 1 in CargarGrilla, and -1 where
                ' the array holds only an empty placeholder.
                dts = clsBaseDatos.Seleccion(strClase, Parametros, 0)
                If Not dts Is Nothing Then
                    If dts.Tables(0).Rows.Count > 0 Then
                        ' Each pass assigns the same table and flags, so the grid ends bound to
                        ' the full result whatever the row count.
                        For Each dr As DataRow In dts.Tables(0).Rows

                            .dtgPrincipal.DataSource = dts.Tables(0)
                            .dtgPrincipal.AllowUserToResizeRows = False
                            .dtgPrincipal.AllowUserToAddRows = False

                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' An empty table is still bound, so the grid no longer shows rows from an
                        ' earlier load.
                        .dtgPrincipal.DataSource = dts.Tables(0)
                        .dtgPrincipal.AllowUserToAddRows = False
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If

            Catch ex As Exception
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Only the checkbox column reacts. Toggling a row adds or removes its kilos from the shift
    ''' production and total boxes, and adds or removes its reprocess share, which is kilos divided
    ''' by quantity times the reprocess value. Example: 120 kilos, quantity 4, reprocess 1, with 500
    ''' already in production, gives production 620.000 and adds 30 to reprocess; unticking the row
    ''' takes both amounts back off.
    ''' </summary>
    Private Sub evtEditar(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditar
        With objform
            Select Case col
                Case ColGrid.Seleccionado
                    ' A DBNull mark (a row never touched) and any value other than True both count
                    ' as unticked and become 1; only a True value goes back to 0.
                    If .dtgPrincipal.Item(col, row).Value Is DBNull.Value Then
                        .dtgPrincipal.Item(col, row).Value = 1
                        ' The pattern "########0.000" gives at least one integer digit and exactly
                        ' three decimals, so 620 becomes 620.000 and 0.5 becomes 0.500.
                        .tbxProduccionTurno.Text = Format(CDbl(.tbxProduccionTurno.Text) + .dtgPrincipal.Item(ColGrid.Kilo_Descol, row).Value, "########0.000")
                        ' Total always mirrors production here; reprocess and rejection are not
                        ' added to it.
                        .tbxTotal.Text = Format(CDbl(.tbxProduccionTurno.Text), "########0.000")
                        ' The + adds the Double share to the box's current value, and the sum is
                        ' written back without the three-decimal pattern.
                        .tbxReproceso.Text = Format(CDbl(.tbxReproceso.Text), "########0.000") + ((.dtgPrincipal.Item(ColGrid.Kilo_Descol, row).Value / .dtgPrincipal.Item(ColGrid.Cantidad_Descol, row).Value) * .dtgPrincipal.Item(ColGrid.Reproceso, row).Value)
                    ElseIf .dtgPrincipal.Item(col, row).Value = True Then
                        .dtgPrincipal.Item(col, row).Value = 0
                        ' Reverse of the tick branch: the row's kilos come off production, and
                        ' total is reset to mirror production.
                        .tbxProduccionTurno.Text = Format(CDbl(.tbxProduccionTurno.Text) - .dtgPrincipal.Item(ColGrid.Kilo_Descol, row).Value, "########0.000")
                        .tbxTotal.Text = Format(CDbl(.tbxProduccionTurno.Text), "########0.000")
                        .tbxReproceso.Text = Format(CDbl(.tbxReproceso.Text), "########0.000") - ((.dtgPrincipal.Item(ColGrid.Kilo_Descol, row).Value / .dtgPrincipal.Item(ColGrid.Cantidad_Descol, row).Value) * .dtgPrincipal.Item(ColGrid.Reproceso, row).Value)
                    Else
                        ' Reached for a False or 0 mark, such as a row that arrived unticked from
                        ' the data source; it is treated like a DBNull mark.
                        .dtgPrincipal.Item(col, row).Value = 1
                        .tbxProduccionTurno.Text = Format(CDbl(.tbxProduccionTurno.Text) + .dtgPrincipal.Item(ColGrid.Kilo_Descol, row).Value, "########0.000")
                        .tbxTotal.Text = Format(CDbl(.tbxProduccionTurno.Text), "########0.000")
                        .tbxReproceso.Text = Format(CDbl(.tbxReproceso.Text), "########0.000") + ((.dtgPrincipal.Item(ColGrid.Kilo_Descol, row).Value / .dtgPrincipal.Item(ColGrid.Cantidad_Descol, row).Value) * .dtgPrincipal.Item(ColGrid.Reproceso, row).Value)
                    End If

            End Select
        End With
    End Sub

    ''' <summary>
    ''' Both the clear and the new events reset the form to a blank new record.
    ''' </summary>
    Private Sub evtLimpiar() Handles objform.evtLimpiar, objform.evtNuevo
        Me.limpiarFormulario()
    End Sub

    ''' <summary>
    ''' Reloads the record whose number is currently in the control box.
    ''' </summary>
    Private Sub evtCargarControlProduccion() Handles objform.evtCargarDatos
        CargarControlProduccion()
    End Sub

#End Region

    ''' <summary>
    ''' Proposes the next control number from "ControlProduccionMax": N_Mayor plus one, or 1 when
    ''' that column is DBNull or no row comes back. Example: N_Mayor 57 gives 58. If the query
    ''' returns Nothing the box keeps its current text. In new mode grabar later overwrites this
    ''' proposal with the id the insert returns.
    ''' </summary>
    Private Sub ValorMaximo()
        With objform
            Dim strParametros(0) As String
            strParametros(0) = ""
            Dim dts As New DataSet
            dts = clsBaseDatos.Seleccion(strClase & "Max", strParametros, -1)
            If Not dts Is Nothing Then
                If dts.Tables(0).Rows.Count > 0 Then
                    For Each dr As DataRow In dts.Tables(0).Rows

                        If IsDBNull(dr("N_Mayor")) Then
                            .tbxControl.Text = 1
                        Else
                            .tbxControl.Text = dr("N_Mayor") + 1
                        End If
                    Next
                Else
                    .tbxControl.Text = 1
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Picks the current turn from the "CapturarTurno" query and selects it in ddlTurno. It has to
    ''' run after Turno has bound the list, or the id has no item to match. With several rows the
    ''' last one wins. Errors show the exception text and do not stop the constructor.
    ''' </summary>
    Private Sub CapturarTurno()
        Try
            With objform
                Dim strParametros(0) As String
                strParametros(0) = ""
                Dim dts As New DataSet
                dts = clsBaseDatos.Seleccion("CapturarTurno", strParametros, -1)
                If Not dts Is Nothing Then
                    If dts.Tables(0).Rows.Count > 0 Then
                        For Each dr As DataRow In dts.Tables(0).Rows
                            .ddlTurno.SelectedValue = dr("Id")
                        Next
                    End If
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the turn list from the "Turno" query. An empty result is still bound and the status
    ''' bar reports that the search found nothing; a Nothing dataset shows the generic failure
    ''' message instead.
    ''' </summary>
    Private Sub Turno()
        With objform
            Try
                Dim strParametros(0) As String
                strParametros(0) = ""
                Dim dts As New DataSet
                dts = clsBaseDatos.Seleccion("Turno", strParametros, -1)
                If Not dts Is Nothing Then
                    If dts.Tables(0).Rows.Count > 0 Then
                        .ddlTurno.DataSource = dts.Tables(0)

                    Else
                        .ddlTurno.DataSource = dts.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult

                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Saves the header first, then the detail rows. A new record sends 33 values (indexes 0–32)
    ''' with True; an existing one puts the control number first and sends 34 values (0–33) with
    ''' False. Text values are quoted with embedded quotes doubled, while the user id and turn id go
    ''' unquoted. The returned value decides the outcome: above 0 it is the header id and starts the
    ''' row loop, -1 shows the turn-time message, and 0 or any other negative shows the failure
    ''' message.
    ''' </summary>
    Private Sub grabar()
        Dim logResultado As Boolean
        Dim intIdControlViga As Integer
        Dim intResultado As Integer
        Try
            logResultado = True
            Dim Parametros(32) As String
            With objform

                If bolEstado_Nuevo Then
                    Parametros(0) = "'" & Me.objform.tbxE_Colgado.Text.Trim.Replace("'", "''") & "'"
                    Parametros(1) = "'" & Me.objform.tbxE_Horno.Text.Trim.Replace("'", "''") & "'"
                    Parametros(2) = "'" & Me.objform.tbxGasInicio.Text.Trim.Replace("'", "''") & "'"
                    Parametros(3) = "'" & Me.objform.tbxSupTurno.Text.Trim.Replace("'", "''") & "'"
                    Parametros(4) = "'" & Me.objform.tbxAsisDescolgado.Text.Trim.Replace("'", "''") & "'"
                    Parametros(5) = "'" & Me.objform.tbxKilogramos.Text.Trim.Replace("'", "''") & "'"
                    Parametros(6) = "'" & Me.objform.tbxNLote.Text.Trim.Replace("'", "''") & "'"
                    Parametros(7) = "'" & Me.objform.tbxAlturaInicial.Text.Trim.Replace("'", "''") & "'"
                    Parametros(8) = "'" & Me.objform.tbxAlturaFinal.Text.Trim.Replace("'", "''") & "'"
                    Parametros(9) = "'" & Me.objform.tbxNInmerHorno.Text.Trim.Replace("'", "''") & "'"
                    Parametros(10) = "'" & Me.objform.tbxDobleInversion.Text.Trim.Replace("'", "''") & "'"
                    Parametros(11) = "'" & Me.objform.tbxNVigacargada.Text.Trim.Replace("'", "''") & "'"
                    Parametros(12) = "'" & Me.objform.tbxTierra.Text.Trim.Replace("'", "''") & "'"
                    Parametros(13) = "'" & Me.objform.tbxMate.Text.Trim.Replace("'", "''") & "'"
                    Parametros(14) = "'" & Me.objform.tbxEstano.Text.Trim.Replace("'", "''") & "'"
                    Parametros(15) = "'" & Me.objform.tbxAluminio.Text.Trim.Replace("'", "''") & "'"
                    Parametros(16) = "'" & Me.objform.tbxPlomo.Text.Trim.Replace("'", "''") & "'"
                    Parametros(17) = "'" & Me.objform.tbxAcidoClori.Text.Trim.Replace("'", "''") & "'"
                    Parametros(18) = "'" & Me.objform.tbxDesengrasante.Text.Trim.Replace("'", "''") & "'"
                    Parametros(19) = "'" & Me.objform.tbxCloruroZinc.Text.Trim.Replace("'", "''") & "'"
                    Parametros(20) = "'" & Me.objform.tbxCloruroAmoniaco.Text.Trim.Replace("'", "''") & "'"
                    Parametros(21) = "'" & Me.objform.tbxSalFlux.Text.Trim.Replace("'", "''") & "'"
                    Parametros(22) = "'" & Me.objform.tbxProduccionTurno.Text.Trim.Replace("'", "''") & "'"
                    Parametros(23) = "'" & Me.objform.tbxReproceso.Text.Trim.Replace("'", "''") & "'"
                    Parametros(24) = "'" & Me.objform.tbxRechazo.Text.Trim.Replace("'", "''") & "'"
                    Parametros(25) = "'" & Me.objform.tbxTotal.Text.Trim.Replace("'", "''") & "'"
                    Parametros(26) = clsParametros.Id_Usuario.ToString
                    Parametros(27) = "'" & Me.objform.tbxNPrograma.Text.Trim.Replace("'", "''") & "'"
                    Parametros(28) = "'" & Me.objform.tbxFecha.Controls(0).Text.Trim.Replace("'", "''") & "'"
                    ' Both the turn's display text and, on the next line, its selected id are
                    ' sent.
                    Parametros(29) = "'" & Me.objform.ddlTurno.Text.Trim.Replace("'", "''") & "'"
                    Parametros(30) = .ddlTurno.SelectedValue
                    Parametros(31) = "'" & Me.objform.tbxAlturaIntermedia.Text.Trim.Replace("'", "''") & "'"
                    Parametros(32) = "'" & Me.objform.txtInspector.Text.Trim.Replace("'", "''") & "'"
                    ' In new mode the returned id replaces the ValorMaximo proposal in the control
                    ' box, so the reload after the row loop targets the stored header.
                    intIdControlViga = clsBaseDatos.AgregarActualizarDatos("ControlProduccion", Parametros, 32, True)

                    .tbxControl.Text = intIdControlViga.ToString

                Else
                    ' ReDim without Preserve empties the array. Every slot is refilled below,
                    ' shifted one place to leave index 0 for the control number.
                    ReDim Parametros(33)
                    Parametros(0) = "'" & Me.objform.tbxControl.Text.Trim.Replace("'", "''") & "'"
                    Parametros(1) = "'" & Me.objform.tbxE_Colgado.Text.Trim.Replace("'", "''") & "'"
                    Parametros(2) = "'" & Me.objform.tbxE_Horno.Text.Trim.Replace("'", "''") & "'"
                    Parametros(3) = "'" & Me.objform.tbxGasInicio.Text.Trim.Replace("'", "''") & "'"
                    Parametros(4) = "'" & Me.objform.tbxSupTurno.Text.Trim.Replace("'", "''") & "'"
                    Parametros(5) = "'" & Me.objform.tbxAsisDescolgado.Text.Trim.Replace("'", "''") & "'"
                    Parametros(6) = "'" & Me.objform.tbxKilogramos.Text.Trim.Replace("'", "''") & "'"
                    Parametros(7) = "'" & Me.objform.tbxNLote.Text.Trim.Replace("'", "''") & "'"
                    Parametros(8) = "'" & Me.objform.tbxAlturaInicial.Text.Trim.Replace("'", "''") & "'"
                    Parametros(9) = "'" & Me.objform.tbxAlturaFinal.Text.Trim.Replace("'", "''") & "'"
                    Parametros(10) = "'" & Me.objform.tbxNInmerHorno.Text.Trim.Replace("'", "''") & "'"
                    Parametros(11) = "'" & Me.objform.tbxDobleInversion.Text.Trim.Replace("'", "''") & "'"
                    Parametros(12) = "'" & Me.objform.tbxNVigacargada.Text.Trim.Replace("'", "''") & "'"
                    Parametros(13) = "'" & Me.objform.tbxTierra.Text.Trim.Replace("'", "''") & "'"
                    Parametros(14) = "'" & Me.objform.tbxMate.Text.Trim.Replace("'", "''") & "'"
                    Parametros(15) = "'" & Me.objform.tbxEstano.Text.Trim.Replace("'", "''") & "'"
                    Parametros(16) = "'" & Me.objform.tbxAluminio.Text.Trim.Replace("'", "''") & "'"
                    Parametros(17) = "'" & Me.objform.tbxPlomo.Text.Trim.Replace("'", "''") & "'"
                    Parametros(18) = "'" & Me.objform.tbxAcidoClori.Text.Trim.Replace("'", "''") & "'"
                    Parametros(19) = "'" & Me.objform.tbxDesengrasante.Text.Trim.Replace("'", "''") & "'"
                    Parametros(20) = "'" & Me.objform.tbxCloruroZinc.Text.Trim.Replace("'", "''") & "'"
                    Parametros(21) = "'" & Me.objform.tbxCloruroAmoniaco.Text.Trim.Replace("'", "''") & "'"
                    Parametros(22) = "'" & Me.objform.tbxSalFlux.Text.Trim.Replace("'", "''") & "'"
                    Parametros(23) = "'" & Me.objform.tbxProduccionTurno.Text.Trim.Replace("'", "''") & "'"
                    Parametros(24) = "'" & Me.objform.tbxReproceso.Text.Trim.Replace("'", "''") & "'"
                    Parametros(25) = "'" & Me.objform.tbxRechazo.Text.Trim.Replace("'", "''") & "'"
                    Parametros(26) = "'" & Me.objform.tbxTotal.Text.Trim.Replace("'", "''") & "'"
                    Parametros(27) = clsParametros.Id_Usuario.ToString
                    Parametros(28) = "'" & Me.objform.tbxNPrograma.Text.Trim.Replace("'", "''") & "'"
                    Parametros(29) = "'" & Me.objform.tbxFecha.Controls(0).Text.Trim.Replace("'", "''") & "'"
                    Parametros(30) = "'" & Me.objform.ddlTurno.Text.Trim.Replace("'", "''") & "'"
                    Parametros(31) = .ddlTurno.SelectedValue
                    Parametros(32) = "'" & Me.objform.tbxAlturaIntermedia.Text.Trim.Replace("'", "''") & "'"
                    Parametros(33) = "'" & Me.objform.txtInspector.Text.Trim.Replace("'", "''") & "'"
                    intIdControlViga = clsBaseDatos.AgregarActualizarDatos("ControlProduccion", Parametros, 33, False)


                End If

                ' Row loop: in new mode every ticked row is inserted and tied to the header by
                ' intIdControlViga at index 11. In update mode ticked rows are left as they are,
                ' and unticked rows are deleted by their hidden Id.
                If intIdControlViga > 0 Then

                    Dim ParametrosD(12) As String 'PARA ENVIAR LOS OBJETOS AL PROCEDIMIENTO
                    For i As Integer = 0 To .dtgPrincipal.RowCount - 1
                        ' AndAlso keeps a DBNull mark from reaching the = True comparison, which
                        ' cannot convert DBNull.
                        If Not IsDBNull(.dtgPrincipal.Item(ColGrid.Seleccionado, i).Value) AndAlso .dtgPrincipal.Item(ColGrid.Seleccionado, i).Value = True Then
                                If bolEstado_Nuevo Then
                                    ParametrosD(0) = .dtgPrincipal.Item(ColGrid.Viga, i).Value
                                    ParametrosD(1) = .dtgPrincipal.Item(ColGrid.NRO_PROGRAMA, i).Value
                                    ParametrosD(2) = "'" + .dtgPrincipal.Item(ColGrid.COD_COMP, i).Value + "'"
                                    ParametrosD(3) = "'" + .dtgPrincipal.Item(ColGrid.DESCRIPCION, i).Value + "'"
                                    ParametrosD(4) = .dtgPrincipal.Item(ColGrid.Cantidad_Descol, i).Value
                                    ' CDec followed by swapping commas for periods turns a value
                                    ' written under a comma-decimal culture, such as 12,5, into
                                    ' 12.5 in the text sent; kilos and reprocess are the only
                                    ' slots converted this way.
                                    ParametrosD(5) = CDec(.dtgPrincipal.Item(ColGrid.Kilo_Descol, i).Value).ToString.Replace(",", ".")
                                    ParametrosD(6) = CDec(.dtgPrincipal.Item(ColGrid.Reproceso, i).Value).ToString.Replace(",", ".")
                                    ParametrosD(7) = "'" + .dtgPrincipal.Item(ColGrid.Motivo, i).Value + "'"
                                    ParametrosD(8) = .dtgPrincipal.Item(ColGrid.Id_Programa, i).Value
                                    ParametrosD(9) = .dtgPrincipal.Item(ColGrid.Id_Producto, i).Value
                                    ParametrosD(10) = "'" + .dtgPrincipal.Item(ColGrid.Turno, i).Value + "'"
                                    ParametrosD(11) = intIdControlViga
                                    ParametrosD(12) = .dtgPrincipal.Item(ColGrid.Id, i).Value
                                    ' 12 is the highest index used, matching the 13 slots of
                                    ' ParametrosD.
                                    intResultado = clsBaseDatos.AgregarActualizarDatos("ControlProduccionDet", ParametrosD, 12, True)

                                End If
                        Else
                            ' Reached for rows whose mark is DBNull or anything other than True,
                            ' and acted on only when updating an existing header.
                            If Not bolEstado_Nuevo Then
                                Dim Elimi As Integer ' PARA PREGUNTAR SI ES QUE TIENE ID PORQUE SINO EXISTE NO SE PUEDE ELIMINAR, ERROR
                                ' DBNull and False both end up as 0 in Elimi, so either kind of
                                ' unticked row is deleted.
                                If System.DBNull.Value.Equals(.dtgPrincipal.Item(ColGrid.Seleccionado, i).Value) Then
                                    Elimi = 0
                                Else
                                    Elimi = .dtgPrincipal.Item(ColGrid.Seleccionado, i).Value
                                End If
                                If Elimi = 0 Then
                                    ' The array shrinks to one slot here, but this path only runs
                                    ' in update mode, where the insert branch never runs, so the
                                    ' insert never sees the shortened array.
                                    ReDim ParametrosD(0)
                                    ParametrosD(0) = .dtgPrincipal.Item(ColGrid.Id, i).Value
                                    intResultado = clsBaseDatos.AgregarActualizarDatos("ControlProduccionDet", ParametrosD, 0, False)
                                End If
                            End If
                        End If


                    Next
                    ' After success, Id keeps the saved header and the record is reloaded from the
                    ' database. The state is then forced to update mode, so a second save modifies
                    ' this header instead of inserting another.
                    MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Me.Id = intIdControlViga
                    CargarControlProduccion()
                    bolEstado_Nuevo = False
                ElseIf intIdControlViga = 0 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                ElseIf intIdControlViga = -1 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgTurno.msgHoraTurno, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                Else
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                End If
            End With
        Catch ex As Exception
            ' Any exception raised while building parameters or saving is shown as a message box
            ' with the exception text.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the 14 grid columns in ColGrid order, each bound by DataPropertyName to a result column
    ''' name. Id, Cod_Comp, Reproceso, Id_Prg_Enc, Id_Producto and Turno are hidden but are still
    ''' read by grabar and evtEditar. Any exception during setup is caught and ignored, which leaves
    ''' whatever columns were already added.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        Dim clmSeleccionado As DataGridViewCheckBoxColumn
        Dim clmId, clmCod_Comp, clmCantidad_Descol, clmVigas, clmKilo_Descol, clmMotivo, clmReproceso As DataGridViewTextBoxColumn
        Dim clmCliente, clmDescripcion, clmNropro, clmId_Prg_Enc, clmId_Producto, clmTurno As DataGridViewTextBoxColumn
        With objform
            Try
                With .dtgPrincipal

                    clmId = New DataGridViewTextBoxColumn

                    clmVigas = New DataGridViewTextBoxColumn
                    clmCliente = New DataGridViewTextBoxColumn
                    clmCod_Comp = New DataGridViewTextBoxColumn

                    clmDescripcion = New DataGridViewTextBoxColumn
                    clmCantidad_Descol = New DataGridViewTextBoxColumn
                    clmKilo_Descol = New DataGridViewTextBoxColumn
                    clmReproceso = New DataGridViewTextBoxColumn

                    clmMotivo = New DataGridViewTextBoxColumn
                    clmNropro = New DataGridViewTextBoxColumn
                    clmTurno = New DataGridViewTextBoxColumn
                    clmId_Prg_Enc = New DataGridViewTextBoxColumn
                    clmId_Producto = New DataGridViewTextBoxColumn
                    clmSeleccionado = New DataGridViewCheckBoxColumn

                    '
                    ' Colselecciona
                    '
                    With clmSeleccionado
                        ' The checkbox binds to the "Marcado" result column and is the only
                        ' visible column left editable; evtEditar writes 1 or 0 into it.
                        .DataPropertyName = "Marcado"
                        .HeaderText = ""
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .Width = 20
                        .ReadOnly = False
                        .Visible = True
                    End With

                    .Columns.Add(clmSeleccionado)

                    '
                    ' clmId                    
                    '
                    With clmId
                        ' The hidden Id is the detail key: grabar sends it at index 12 on insert
                        ' and deletes by it on update.
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(clmId)
                    '
                    ' clmVigas
                    '
                    With clmVigas
                        ' Viga is sent at index 0 of each detail insert.
                        .DataPropertyName = "Viga"
                        .HeaderText = "Viga"
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        .Width = 50
                        .ReadOnly = True
                    End With
                    .Columns.Add(clmVigas)
                    '
                    ' clmNro_programa
                    '
                    With clmNropro
                        .DataPropertyName = "Nro_programa"
                        .HeaderText = "N° Prog."
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        .Width = 40
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(clmNropro)

                    '
                    ' clmCliente
                    '
                    With clmCliente
                        .DataPropertyName = "Nombre_Fantasia"
                        .HeaderText = "Cliente"
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(clmCliente)
                    '
                    ' clmCod_Comp
                    '
                    With clmCod_Comp
                        ' Hidden product code, quoted and sent at index 2 of each detail insert.
                        .DataPropertyName = "Cod_Comp"
                        .HeaderText = "Cód.Producto"
                        .Width = 90
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(clmCod_Comp)
                    '
                    ' clmProducto
                    '
                    With clmDescripcion
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Producto"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(clmDescripcion)
                    '
                    ' clmCantidad_Descol
                    '
                    With clmCantidad_Descol
                        ' This quantity is the divisor in the reprocess share computed by
                        ' evtEditar and CargarGrilla.
                        .DataPropertyName = "Cantidad_DesCol"
                        .HeaderText = "Cantidad"
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(clmCantidad_Descol)
                    '
                    ' clmKilo_Descol
                    '
                    With clmKilo_Descol
                        ' Kilos feed the production and total boxes when a row is ticked.
                        .DataPropertyName = "Kilo_Descol"
                        .HeaderText = "Kilo"
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(clmKilo_Descol)
                    '
                    ' clmReproceso
                    '
                    With clmReproceso
                        ' Hidden reprocess value that multiplies the per-unit kilos in the
                        ' reprocess share.
                        .DataPropertyName = "Reproceso"
                        .HeaderText = "Reproceso"
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        .Width = 80
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(clmReproceso)

                    With clmMotivo
                        ' Shown under the header "Estado"; grabar sends it quoted at index 7.
                        .DataPropertyName = "Motivo"
                        .HeaderText = "Estado"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(clmMotivo)

                    With clmId_Prg_Enc
                        ' This bound column is the one ColGrid calls Id_Programa; grabar sends it
                        ' at index 8.
                        .DataPropertyName = "Id_Prg_Enc"
                        .HeaderText = "Id_Prg_Enc"
                        .Width = 60
                        .ReadOnly = False
                        .Visible = False
                    End With
                    .Columns.Add(clmId_Prg_Enc)

                    With clmId_Producto
                        .DataPropertyName = "Id_Producto"
                        .HeaderText = "Id_Producto"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(clmId_Producto)
                    With clmTurno
                        ' Hidden turn text, quoted and sent at index 10 of each detail insert.
                        .DataPropertyName = "Turno"
                        .HeaderText = "Turno"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(clmTurno)

                    ' Grid-wide selection colours; the checkbox column overrides the background
                    ' with its own colour.
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                End With
            Catch ex As Exception
            End Try
        End With
    End Sub
#Region "Eventos"

    ''' <summary>
    ''' Loads grid rows for the program text and selected turn through "ControlProduccion" with two
    ''' parameters, and accumulates totals as it goes. Each row's kilos (data column 8) are added to
    ''' the production box, and the reprocess sum adds kilos divided by quantity (column 7) times
    ''' reprocess (column 9), the same share evtEditar computes. Example: box at 0, rows 100 kg/4/1
    ''' and 50 kg/5/0 give production 150.000 and reprocess 25.000.
    ''' </summary>
    Private Sub CargarGrilla()

        With objform
            Try
                Dim ReprocesoSuma As Double
                ReprocesoSuma = 0
                Dim Parametros(1) As String
                Parametros(0) = "'" & .tbxNPrograma.Text.Trim.Replace("'", "''") & "'"
                ' The turn id is sent unquoted, beside the quoted program text.
                Parametros(1) = .ddlTurno.SelectedValue
                Dim dts As New DataSet
                dts = clsBaseDatos.Seleccion("ControlProduccion", Parametros, 1)
                If Not dts Is Nothing Then
                    If dts.Tables(0).Rows.Count > 0 Then
                        For Each dr As DataRow In dts.Tables(0).Rows

                            .dtgPrincipal.DataSource = dts.Tables(0)
                            ' Rows with DBNull kilos add nothing to either sum.
                            If Not IsDBNull(dr(8)) Then
                                ' Production builds on the box's current text, while reprocess is
                                ' replaced by the fresh sum after the loop.
                                .tbxProduccionTurno.Text = Format(CDbl(.tbxProduccionTurno.Text) + dr(8), "########0.000")
                                ReprocesoSuma = ReprocesoSuma + ((dr(8) / dr(7)) * dr(9))
                                .tbxTotal.Text = Format(CDbl(.tbxProduccionTurno.Text), "########0.000")
                            End If
                            .dtgPrincipal.AllowUserToResizeRows = False
                            .dtgPrincipal.AllowUserToAddRows = False
                            .tbxE_Colgado.Focus()
                            ' Once rows are found the program box is locked and Buscar is hidden,
                            ' which also blocks evtBuscar until limpiarFormulario unlocks the box.
                            .tbxNPrograma.ReadOnly = True
                            .tbxNPrograma.BackColor = Color.LightGoldenrodYellow
                            .btnBuscar.Visible = False
                        Next

                        .tbxReproceso.Text = Format(CDbl(ReprocesoSuma), "########0.000")
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' With no rows the empty table is still bound, and focus returns to the
                        ' program box for another search.
                        .dtgPrincipal.DataSource = dts.Tables(0)
                        .dtgPrincipal.AllowUserToAddRows = False
                        .tbxNPrograma.Focus()
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If


            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

            End Try
        End With
    End Sub

#End Region

    ''' <summary>
    ''' Resets every field for a new record. Setting the program box to "0" before CargarGrilla
    ''' means the grid is bound to whatever that query returns for program "0" and the current turn.
    ''' The totals and the lock that CargarGrilla may apply are then overwritten by the resets that
    ''' follow. The method ends in new mode with Id 0, and ValorMaximo proposes the next control
    ''' number.
    ''' </summary>
    Private Sub limpiarFormulario()

        With Me.objform
            .tbxAcidoClori.Text = 0
            .tbxAlturaFinal.Text = 0
            .tbxAlturaInicial.Text = 0
            .tbxAlturaIntermedia.Text = 0
            .tbxAluminio.Text = 0
            .tbxAsisDescolgado.Clear()
            .tbxCloruroAmoniaco.Text = 0
            .tbxCloruroZinc.Text = 0
            .tbxDesengrasante.Text = 0
            .tbxDobleInversion.Text = 0
            .tbxE_Colgado.Clear()
            .tbxE_Horno.Clear()
            .tbxEstano.Text = 0
            .tbxGasInicio.Text = 0
            .tbxKilogramos.Text = 0
            .tbxMate.Text = 0
            .tbxNInmerHorno.Text = 0
            .tbxNLote.Text = 0
            .tbxNPrograma.Text = "0"
            CargarGrilla()
            .tbxNPrograma.Clear()
            .tbxNVigacargada.Text = 0
            .tbxPlomo.Text = 0
            ' This reset comes after CargarGrilla, so any kilos it added to the box are discarded.
            .tbxProduccionTurno.Text = 0
            .tbxReproceso.Text = 0
            .tbxRechazo.Text = 0
            .tbxSalFlux.Text = 0
            .tbxSupTurno.Clear()
            .tbxTierra.Text = 0
            .tbxTotal.Text = 0
            .txtInspector.Text = ""
            ' Undoes the lock CargarGrilla applies when rows are found, so searching works again.
            .tbxNPrograma.ReadOnly = False
            .tbxNPrograma.BackColor = Color.White
            .btnBuscar.Visible = True
            Id = 0
            bolEstado_Nuevo = True
            Call ValorMaximo()
            .tbxNPrograma.Focus()
        End With
    End Sub

    ''' <summary>
    ''' Loads the saved record whose control number is in the box from "ControlProduccionDet". Table
    ''' 0 holds header fields, which are copied box by box and skip DBNull, so a missing value keeps
    ''' the box's current text. Table 1 holds the detail rows for the grid. Finding a header
    ''' switches to update mode; finding none switches to new mode, so the next save inserts.
    ''' </summary>
    Private Sub CargarControlProduccion()

        With Me.objform
            Try

                Dim strParam(0) As String
                strParam(0) = "'" & .tbxControl.Text.Trim.Replace("'", "''") & "'"
                Dim dts As New DataSet
                dts = clsBaseDatos.Seleccion(strClase & "Det", strParam, 0)

                If Not dts Is Nothing Then
                    If dts.Tables(0).Rows.Count > 0 Then

                        For Each dr As DataRow In dts.Tables(0).Rows
                            If Not IsDBNull(dr("Id_Turno")) Then
                                ' The stored turn id selects the matching item in the list that
                                ' Turno bound.
                                .ddlTurno.SelectedValue = dr("Id_Turno")
                            End If

                            If Not IsDBNull(dr("Fecha")) Then
                                .tbxFecha.Controls(0).Text = dr("Fecha")
                            End If

                            If Not IsDBNull(dr("Programa")) Then
                                .tbxNPrograma.Text = dr("Programa")
                            End If
                            If Not IsDBNull(dr("E_Colgado")) Then
                                .tbxE_Colgado.Text = dr("E_Colgado")
                            End If
                            If Not IsDBNull(dr("E_Horno")) Then
                                .tbxE_Horno.Text = dr("E_Horno")
                            End If
                            If Not IsDBNull(dr("Gas_Inicio")) Then
                                .tbxGasInicio.Text = dr("Gas_Inicio")
                            End If
                            If Not IsDBNull(dr("Sup_Turno")) Then
                                .tbxSupTurno.Text = dr("Sup_Turno")
                            End If
                            If Not IsDBNull(dr("Asis_Desc")) Then
                                .tbxAsisDescolgado.Text = dr("Asis_Desc")
                            End If
                            If Not IsDBNull(dr("Kilogramo")) Then
                                .tbxKilogramos.Text = dr("Kilogramo")
                            End If
                            If Not IsDBNull(dr("N_Lote")) Then
                                .tbxNLote.Text = dr("N_Lote")
                            End If
                            If Not IsDBNull(dr("Alt_Inicial")) Then
                                .tbxAlturaInicial.Text = dr("Alt_Inicial")
                            End If
                            If Not IsDBNull(dr("Alt_Final")) Then
                                .tbxAlturaFinal.Text = dr("Alt_Final")
                            End If
                            If Not IsDBNull(dr("AlturaIntermedia")) Then
                                .tbxAlturaIntermedia.Text = dr("AlturaIntermedia")
                            End If
                            If Not IsDBNull(dr("N_Inmer_Horno")) Then
                                .tbxNInmerHorno.Text = dr("N_Inmer_Horno")
                            End If
                            If Not IsDBNull(dr("Doble_Inmersion")) Then
                                .tbxDobleInversion.Text = dr("Doble_Inmersion")
                            End If
                            If Not IsDBNull(dr("N_Viga_Cargada")) Then
                                .tbxNVigacargada.Text = dr("N_Viga_Cargada")
                            End If
                            If Not IsDBNull(dr("Tierra")) Then
                                .tbxTierra.Text = dr("Tierra")
                            End If
                            If Not IsDBNull(dr("Mate")) Then
                                .tbxMate.Text = dr("Mate")
                            End If
                            If Not IsDBNull(dr("Estano")) Then
                                .tbxEstano.Text = dr("Estano")
                            End If
                            If Not IsDBNull(dr("Aluminio")) Then
                                .tbxAluminio.Text = dr("Aluminio")
                            End If
                            If Not IsDBNull(dr("Plomo")) Then
                                .tbxPlomo.Text = dr("Plomo")
                            End If
                            If Not IsDBNull(dr("Acido_Clorihidrico")) Then
                                .tbxAcidoClori.Text = dr("Acido_Clorihidrico")
                            End If
                            If Not IsDBNull(dr("Desengrasante")) Then
                                .tbxDesengrasante.Text = dr("Desengrasante")
                            End If
                            If Not IsDBNull(dr("Cloruro_Zinc")) Then
                                .tbxCloruroZinc.Text = dr("Cloruro_Zinc")
                            End If
                            If Not IsDBNull(dr("Cloruro_Amoniaco")) Then
                                .tbxCloruroAmoniaco.Text = dr("Cloruro_Amoniaco")
                            End If
                            If Not IsDBNull(dr("Sal_Flux")) Then
                                .tbxSalFlux.Text = dr("Sal_Flux")
                            End If
                            If Not IsDBNull(dr("ProcesoTurno")) Then
                                ' The production, reprocess and total boxes take the stored
                                ' figures rather than sums recomputed from the grid.
                                .tbxProduccionTurno.Text = dr("ProcesoTurno")
                            End If
                            If Not IsDBNull(dr("Reproceso")) Then
                                .tbxReproceso.Text = dr("Reproceso")
                            End If
                            If Not IsDBNull(dr("Rechazado")) Then
                                .tbxRechazo.Text = dr("Rechazado")
                            End If
                            If Not IsDBNull(dr("Total")) Then
                                .tbxTotal.Text = dr("Total")
                            End If
                            If Not IsDBNull(dr("Inspector")) Then
                                .txtInspector.Text = dr("Inspector")
                            End If
                            ' Set on each header row, so any header at all puts the form in update
                            ' mode.
                            bolEstado_Nuevo = False

                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo

                    Else
                        bolEstado_Nuevo = True

                    End If
                    If Not dts Is Nothing Then
                        ' The detail table is bound only when it has rows; an empty one leaves the
                        ' grid on its previous source.
                        If dts.Tables(1).Rows.Count > 0 Then
                            .dtgPrincipal.DataSource = dts.Tables(1)
                        End If

                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If


            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Fills the report adapter with the control number box text, then shows the report in print
    ''' layout at percent zoom in a new report form.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)
        Dim FrmRpt As New frmReportes
        Try

            FrmRpt.paControlProduccion_rptTableAdapter.Fill(FrmRpt.dtsODBC.paControlProduccion_rpt, objform.tbxControl.Text.Trim)
            FrmRpt.rptDescolgadoProd.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            FrmRpt.rptDescolgadoProd.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            FrmRpt.rptDescolgadoProd.Visible = True
            FrmRpt.Show()
            Exit Sub
        Catch ex As Exception
            ' On any exception the fill and show steps run once more without the zoom setting; an
            ' exception inside this block is not caught within imprimir.
            FrmRpt.paControlProduccion_rptTableAdapter.Fill(FrmRpt.dtsODBC.paControlProduccion_rpt, objform.tbxControl.Text.Trim)
            FrmRpt.rptDescolgadoProd.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            FrmRpt.rptDescolgadoProd.Visible = True
            FrmRpt.Show()
        End Try

     
    End Sub

    ''' <summary>
    ''' Sets the save button's Enabled state from the Escribir column of each permission row for the
    ''' menu, so with several rows the last one wins. No rows or a Nothing dataset leave the button
    ''' as it was.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        Dim dts As New DataSet
        With objform
            dts = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dts Is Nothing Then
                If dts.Tables(0).Rows.Count > 0 Then
                    For Each dr As DataRow In dts.Tables(0).Rows
                        .btnGrabar.Enabled = dr("Escribir")
                    Next
                End If
            End If

        End With

    End Sub

    ''' <summary>
    ''' Same lookup as Permiso; the write flag is stored in bolReproceso, and the last row wins.
    ''' </summary>
    Private Sub PermisoReproceso(ByVal intMenu As Integer)
        Dim dts As New DataSet
        With objform
            dts = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dts Is Nothing Then
                If dts.Tables(0).Rows.Count > 0 Then
                    For Each dr As DataRow In dts.Tables(0).Rows
                        bolReproceso = dr("Escribir")
                    Next
                End If
            End If
        End With

    End Sub

End Class
