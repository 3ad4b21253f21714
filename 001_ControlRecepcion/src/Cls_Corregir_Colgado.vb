' Controls a Windows form that looks up a program by its number, lists its Colgado records in a
' grid, and lets the user correct one record, delete selected records or print a report. The
' constructor sets up the grid, reads the user's permissions, clears the screen and loads the viga
' and turno lists before showing the form. After that, every action arrives through the form's
' events. CargarPrograma fills the product and guide lists and reloads the grid through
' CargarGrilla. evtEditCell copies a grid row into the controls and class fields, and Grabar sends
' those fields with the edited values as one update. Bol_Estado links the two: only picking a row
' sets it to False, only then does Grabar write, and Grabar resets it after a successful save.
Imports Control_Recepcion.My.Resources.msgValoresFormulario
Imports Control_Recepcion.My.Resources.Mensajes
Imports Control_Recepcion.My.Resources
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Control_Recepcion.clsParametros
Imports Microsoft.Reporting.WinForms


Public Class Cls_Corregir_Colgado

    ''' <summary>
    ''' The form this class drives. WithEvents is what lets the Handles clauses below receive its
    ''' events, and each instance of this class creates and owns one form.
    ''' </summary>
    Private WithEvents objform As New Frm_Corregir_Colgado
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles
    Private bolEstado_Nuevo As Boolean
    Private intId_Programa As Integer
    Private intId_CLiente As Integer
    ''' <summary>
    ''' True only while the constructor is setting up and showing the form.
    ''' </summary>
    Private bolIniciado As Boolean
    Private intCantidad As Integer
    Private bolEstado As Boolean
    Private intId_Turno As Integer
    ''' <summary>
    ''' Id (grid column 0) of the row picked in evtEditCell. Grabar sends it as the first update
    ''' value.
    ''' </summary>
    Private intControl As Integer
    ''' <summary>
    ''' Set to True by Grabar after an update succeeds.
    ''' </summary>
    Private bolGuardar As Boolean = False
    Private intId_Guia As Integer
    Private bolGrabar As Boolean 'Para Ingresar y Modificar el registro
    ''' <summary>
    ''' Permiso sets this to False for every permission row it reads. CargarGrilla attaches the
    ''' delete menu only when it is True.
    ''' </summary>
    Private bolEliminar As Boolean 'Para Eliminar el registro

    ''' <summary>
    ''' These values match Visual Basic's Boolean-to-integer conversion, where True is -1 and False
    ''' is 0. That lets Grabar compare the Boolean Bol_Estado with Nuevo and store Nuevo back into
    ''' it.
    ''' </summary>
    Enum bolEstadoForm
        Nuevo = -1
        Modificar = 0
    End Enum


    ''' <summary>
    ''' evtEditCell reads grid cells by these indexes. Entries 0 through 10 match the order in which
    ''' ConfigurarGrilla adds its columns, so moving any of those columns means updating this enum.
    ''' </summary>
    Enum ColGrid
        Id = 0
        Viga = 1
        NRO_PROGRAMA = 2
        COD_COMP = 3
        Nombre_Fantasia = 4
        DESCRIPCION = 5
        Cantidad_Col = 6
        Id_Programa = 7
        Id_Viga = 8
        Id_Producto = 9
        Id_Turno = 10
        Fecha_Col = 11
        ObservacionColgado = 12
        IDGUIA = 13
        NRO_GUIA = 14
        DOC_REFERENCIA = 15


    End Enum

    ''' <summary>
    ''' Positions of the Colgadodatos result columns. CargarValores reads column 1 as the client id
    ''' and column 2 as the program id.
    ''' </summary>
    Enum ColDatos
        Id_Producto
        Id_Cliente
        ID_Programa


    End Enum

    ''' <summary>
    ''' Order matters here. The grid columns must exist before LimpiarPantalla loads data into the
    ''' grid. Permiso must run before any load, so CargarGrilla can see bolEliminar. The turno list
    ''' must be bound before CapturarTurno selects a value in it.
    ''' </summary>
    Public Sub New(ByVal objformPrincipal As Form, ByVal bolEstForm As Boolean)



        With objform
            bolIniciado = True


            ConfigurarGrilla()
            Permiso(My.Resources.msgValoresFormulario.CorreccionColgado)

            LimpiarPantalla()
            ' Starts in the non-editing state, because True equals bolEstadoForm.Nuevo. Grabar
            ' writes nothing until a grid row has been picked.
            Bol_Estado = True
            CargarViga()
            objform.dtpFechaPrograma.Value = Date.Now

            evtRefrescarTurno()

            CapturarTurno()

            .Show(objformPrincipal)
            bolIniciado = False
        End With
    End Sub

    Property Id_Programa() As Integer
        Get
            Return intId_Programa
        End Get
        Set(ByVal Value As Integer)
            intId_Programa = Value
        End Set
    End Property

    ''' <summary>
    ''' Quantity of the picked row before editing. Grabar sends it alongside the new quantity.
    ''' </summary>
    Property int_Cantidad() As Integer
        Get
            Return intCantidad
        End Get
        Set(ByVal Value As Integer)
            intCantidad = Value
        End Set
    End Property

    Property Id_CLiente() As Integer
        Get
            Return intId_CLiente
        End Get
        Set(ByVal Value As Integer)
            intId_CLiente = Value
        End Set
    End Property

    Property Bol_Estado() As Boolean
        Get
            Return bolEstado
        End Get
        Set(ByVal Value As Boolean)
            bolEstado = Value
        End Set
    End Property

    Property Id_Control() As Integer
        Get
            Return intControl
        End Get
        Set(ByVal Value As Integer)
            intControl = Value
        End Set
    End Property

    Property Id_Turno() As Integer
        Get
            Return intId_Turno
        End Get
        Set(ByVal Value As Integer)
            intId_Turno = Value
        End Set
    End Property

    ''' <summary>
    ''' Set by CargarValores from the guide selected in ddlGuia.
    ''' </summary>
    Property Id_Guia() As Integer
        Get
            Return intId_Guia
        End Get
        Set(ByVal Value As Integer)
            intId_Guia = Value
        End Set
    End Property

    ''' <summary>
    ''' Keeps a typed program number in Id_Nro_Programa, opens the program help, then shows the
    ''' resulting number in the text box.
    ''' </summary>
    Private Sub evtAyudaPrograma() Handles objform.evtAyudaPrograma

        With objform
            If .tbxNPrograma.Text.Trim <> "" Then
                Id_Nro_Programa = .tbxNPrograma.Text.Trim
            End If

            Dim objAcc As New Cls_AyudaPrograma(objform)
            ' Whatever Id_Nro_Programa holds after Cls_AyudaPrograma has been created becomes the
            ' program number. If the box was empty, the previous value of Id_Nro_Programa is used.
            .tbxNPrograma.Text = Id_Nro_Programa.ToString
            .tbxNPrograma.Focus()

        End With

    End Sub


    Private Sub evtGrabar() Handles objform.evtGrabar

        Grabar()

    End Sub

    Private Sub evtBuscar() Handles objform.evtBuscar

        CargarPrograma()

    End Sub

    Private Sub evtCargar() Handles objform.evtCargar


        CargarValores()

    End Sub

    ''' <summary>
    ''' Deletes every selected grid row after one confirmation, then reloads the program.
    ''' </summary>
    Private Sub evtEliminar() Handles objform.evtEliminar
        Dim intresult As Integer

        With objform
            If MsgBox(msgEliminar, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim bolRegistro As Boolean = False

                ' Walks the rows from the last one up and deletes each selected row by its hidden
                ' Id in column 0. The grid is reloaded only once, after the loop ends.
                For i As Integer = .dtgPrincipal.RowCount - 1 To 0 Step -1
                    Try
                        If .dtgPrincipal.Rows(i).Selected Then
                            intresult = clsBaseDatos.DelColgado(.dtgPrincipal.Item(0, i).Value)
                            ' A positive result counts as success and shows nothing. A result of 0
                            ' shows the msgYaExiste message, -2 shows the related-data message,
                            ' and any other negative value shows the generic failure message.
                            If intresult <= 0 Then
                                If intresult = 0 Then
                                    .staLabel.Text = msgListo
                                    MsgBox(msgRegion.msgYaExiste, MsgBoxStyle.OkOnly, msgMensaje)
                                ElseIf intresult = -2 Then
                                    MsgBox(msgColgado.msgExistenDatosRelacionado, MsgBoxStyle.OkOnly, msgMensaje)
                                Else
                                    .staLabel.Text = msgListo
                                    MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                                End If

                            End If
                        End If
                    Catch ex As Exception
                        .staLabel.Text = msgListo
                        MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                    End Try
                Next
                CargarPrograma()
            End If
        End With

    End Sub

    ''' <summary>
    ''' Copies the picked grid row into the controls and into the fields that Grabar sends, putting
    ''' the form into edit state.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditar

        With objform
            Try
                .ddlProducto.SelectedValue = .dtgPrincipal.Item(ColGrid.Id_Producto, row).Value
                .ddlViga.SelectedValue = .dtgPrincipal.Item(ColGrid.Id_Viga, row).Value
                .tbxNPrograma.Text = .dtgPrincipal.Item(ColGrid.NRO_PROGRAMA, row).Value
                .tbxCantidad.Text = .dtgPrincipal.Item(ColGrid.Cantidad_Col, row).Value


                ' Keeps the quantity as it was before the user changes tbxCantidad. Grabar sends
                ' it as the previous quantity.
                int_Cantidad = .dtgPrincipal.Item(ColGrid.Cantidad_Col, row).Value
                Id_Control = .dtgPrincipal.Item(ColGrid.Id, row).Value
                Id_Programa = .dtgPrincipal.Item(ColGrid.Id_Programa, row).Value

                ' Switches Grabar to its update path. If any read above throws, this line is
                ' skipped and Grabar stays inactive.
                Bol_Estado = False

            Catch ex As Exception

            End Try

        End With

    End Sub

    ''' <summary>
    ''' Prints the report for the program number typed in the box, not for the picked row.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir

        With objform
            Dim intNroPrograma As Integer
            Try
                ' Text that CInt cannot convert, such as "12a", shows a message and stops here,
                ' before any report is built.
                intNroPrograma = CInt(.tbxNPrograma.Text.Trim)
            Catch ex As Exception
                MsgBox(msgColgado.msgNumeroPrograma, MsgBoxStyle.OkOnly, msgMensaje)
                .tbxNPrograma.Focus()
                Exit Sub
            End Try
            imprimir(intNroPrograma)
        End With
    End Sub

    Private Sub evtLimpiar() Handles objform.evtLimpiar

        LimpiarPantalla()

    End Sub

    Private Sub evtCargarViga() Handles objform.evtViga


        CargarViga()

    End Sub

    ''' <summary>
    ''' Binds all turnos to ddlTurno. Errors are ignored and leave the list unchanged.
    ''' </summary>
    Public Sub evtRefrescarTurno()


        With objform

            Try
                Dim strCadena(0) As String
                strCadena(0) = ""
                Dim ds As New DataSet
                ' This lookup passes no real parameter, so the count is -1. Throughout this class,
                ' the third argument to Seleccion equals the upper bound of the filled array, or
                ' -1 when no parameter is passed.
                ds = clsBaseDatos.Seleccion("Turno", strCadena, -1)

                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        .ddlTurno.DataSource = ds.Tables(0)
                    Else
                        ' The empty table is still bound, so old turnos disappear from the list,
                        ' and the status bar reports that no results were found.
                        .ddlTurno.DataSource = ds.Tables(0)

                        .staLabel.Text = ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                End If

            Catch ex As Exception
            End Try

        End With

    End Sub

    ''' <summary>
    ''' Loads the program typed in tbxNPrograma. If it has rows, editing is enabled and the lists
    ''' and grid are filled; if not, editing is locked and the grid is emptied.
    ''' </summary>
    Private Sub CargarPrograma()

        With objform
            Try
                If .tbxNPrograma.Text.Trim <> "" Then
                    Dim strCodigo(0) As String
                    strCodigo(0) = (.tbxNPrograma.Text.Trim)

                    Dim ds As New DataSet
                    ds = clsBaseDatos.Seleccion("ColgadoCorregir", strCodigo, 0)
                    If Not ds Is Nothing Then
                        If ds.Tables(0).Rows.Count > 0 Then
                            ' The bindings and the grid reload run once for each returned row.
                            ' With three rows, the same table is bound three times and
                            ' CargarGrilla queries the grid three times.
                            For Each row As DataRow In ds.Tables(0).Rows


                                ' Binding one DataTable to all four lists gives them a single
                                ' shared position on the form. Choosing a product therefore moves
                                ' the guide, code and name lists to the same row, and Grabar
                                ' relies on this when it reads the code and name.
                                .ddlGuia.DataSource = ds.Tables(0)
                                .ddlCodProducto.DataSource = ds.Tables(0)
                                .ddlNomProducto.DataSource = ds.Tables(0)
                                .ddlProducto.DataSource = ds.Tables(0)
                                .ddlProducto.Enabled = True
                                .ddlViga.Enabled = True
                                .tbxCantidad.ReadOnly = False
                                CargarGrilla()
                            Next
                            .staLabel.Text = msgListo
                        Else

                            ' When the program has no rows, product and viga are disabled and the
                            ' quantity box is made read-only, so no edit can be entered.
                            .ddlProducto.DataSource = ds.Tables(0)
                            .ddlProducto.Enabled = False
                            .ddlViga.Enabled = False
                            .tbxCantidad.ReadOnly = True
                            CargarGrilla()
                        End If
                    Else
                        MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                    End If
                Else
                    MsgBox(msgColgado.msgNumeroPrograma, MsgBoxStyle.OkOnly, msgMensaje)
                    Exit Sub
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, msgMensaje)
            End Try

        End With


    End Sub


    ''' <summary>
    ''' Fills Id_Programa, Id_CLiente and Id_Guia for the chosen program, product and guide.
    ''' </summary>
    Private Sub CargarValores()
        With objform
            Try
                Dim strCadena(2) As String
                Dim ds As New DataSet

                strCadena(0) = .tbxNPrograma.Text.Trim
                strCadena(1) = .ddlProducto.SelectedValue
                strCadena(2) = .ddlGuia.SelectedValue

                ' Parameters are the program number, the selected product id and the selected
                ' guide id, with 2 as the last index.
                ds = clsBaseDatos.Seleccion("Colgadodatos", strCadena, 2)

                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        For Each row As DataRow In ds.Tables(0).Rows
                            ' When several rows come back, the values from the last row are the
                            ' ones kept.
                            Id_Programa = row.Item(2)
                            Id_CLiente = row.Item(1)
                            Id_Guia = CInt(.ddlGuia.SelectedValue)

                        Next
                        .staLabel.Text = msgListo
                    End If
                Else
                    MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, msgMensaje)
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Fills the grid with the program's records and turns printing and the delete menu on or off
    ''' to match.
    ''' </summary>
    Private Sub CargarGrilla()

        With objform
            Try
                Dim ds As New DataSet
                Dim strCodigo(0) As String
                strCodigo(0) = .tbxNPrograma.Text.Trim
                ds = clsBaseDatos.Seleccion("ColgadoGrillaCorregir", strCodigo, 0)
                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        For Each row As DataRow In ds.Tables(0).Rows
                            .dtgPrincipal.DataSource = ds.Tables(0)
                            ' Column 10 of the result is the turno id. The last row's turno ends
                            ' up selected, replacing the one CapturarTurno chose at startup.
                            .ddlTurno.SelectedValue = row.Item(10)
                            .dtgPrincipal.AllowUserToResizeRows = False
                            .dtgPrincipal.AllowUserToAddRows = False
                            ' Clears the quantity box, so a value typed earlier is not saved
                            ' against a newly loaded grid.
                            .tbxCantidad.Clear()
                            If bolEliminar = False Then
                                .dtgPrincipal.ContextMenuStrip = Nothing
                            Else
                                .dtgPrincipal.ContextMenuStrip = .cmsEliminar
                            End If
                            .btnImprimir.Enabled = True
                        Next
                        .staLabel.Text = msgListo

                    Else
                        ' An empty result still replaces the grid's data. The delete menu is
                        ' removed and printing is disabled, since there is nothing to act on.
                        .dtgPrincipal.DataSource = ds.Tables(0)
                        .dtgPrincipal.ContextMenuStrip = Nothing
                        .btnImprimir.Enabled = False


                    End If
                Else
                    MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, msgMensaje)
            End Try

        End With


    End Sub

    ''' <summary>
    ''' Returns True when a required field is missing, so Grabar goes ahead only on False. Only the
    ''' first missing field, program number before quantity, is reported and given focus.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean

        With objform
            Try
                If .tbxNPrograma.Text.Trim = "" Then
                    .staLabel.Text = msgListo
                    MsgBox(msgColgado.msgNumeroPrograma, MsgBoxStyle.OkOnly, msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxNPrograma.Focus()
                    Exit Function

                End If

                If .tbxCantidad.Text.Trim = "" Then
                    .staLabel.Text = msgListo
                    MsgBox(msgColgado.msgCantidad, MsgBoxStyle.OkOnly, msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxCantidad.Focus()
                    Exit Function

                End If

                Validar_Campo_vacio = False

            Catch ex As Exception
            End Try
        End With

    End Function


    ''' <summary>
    ''' Adds the grid columns in a fixed order, each bound through DataPropertyName to a column of
    ''' the ColgadoGrillaCorregir result. The hidden Id, Id_Programa, Id_Viga, Id_Producto and
    ''' Id_Turno columns hold the keys that evtEditCell reads.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal
                    'Id
                    Dim clnId As New DataGridViewTextBoxColumn
                    With clnId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(clnId)

                    'Viga
                    Dim clnNro_Viga As New DataGridViewTextBoxColumn
                    With clnNro_Viga
                        .DataPropertyName = "Viga"
                        .HeaderText = "Viga"
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With
                    .Columns.Add(clnNro_Viga)

                    'Programa
                    Dim clnNro_Programa As New DataGridViewTextBoxColumn
                    With clnNro_Programa
                        .DataPropertyName = "NRO_PROGRAMA"
                        .HeaderText = "N° Programa"
                        .Width = 80
                        .ReadOnly = True
                        .Visible = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End With
                    .Columns.Add(clnNro_Programa)

                    'Codigo del producto
                    Dim clnProducto As New DataGridViewTextBoxColumn
                    With clnProducto
                        .DataPropertyName = "COD_COMP"
                        .HeaderText = "Cód.Producto"
                        .Width = 90
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(clnProducto)

                    'Cliente
                    Dim clnCliente As New DataGridViewTextBoxColumn
                    With clnCliente
                        .DataPropertyName = "Nombre_Fantasia"
                        .HeaderText = "Cliente"
                        .Width = 130
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(clnCliente)

                    'Nombre del producto
                    Dim clnNomProducto As New DataGridViewTextBoxColumn
                    With clnNomProducto
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Producto"
                        .Width = 570
                        .ReadOnly = True
                        .Visible = True
                        ' Fill makes the product description take up whatever width the other
                        ' columns leave.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    End With
                    .Columns.Add(clnNomProducto)

                    ''CANTIDAD
                    Dim clnCantidad As New DataGridViewTextBoxColumn
                    With clnCantidad
                        .DataPropertyName = "Cantidad_Col"
                        .HeaderText = "Cant."
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With
                    .Columns.Add(clnCantidad)


                    ''id programa
                    Dim clnID_programa As New DataGridViewTextBoxColumn
                    With clnID_programa
                        .DataPropertyName = "Id_Programa"
                        .HeaderText = "Id_Programa"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(clnID_programa)


                    'id_Viga
                    Dim clnId_Viga As New DataGridViewTextBoxColumn
                    With clnId_Viga
                        .DataPropertyName = "Id_Viga"
                        .HeaderText = "Id_Viga"
                        .Visible = False

                    End With
                    .Columns.Add(clnId_Viga)

                    ''id producto
                    Dim clnCod_Producto As New DataGridViewTextBoxColumn
                    With clnCod_Producto
                        .DataPropertyName = "Id_Producto"
                        .HeaderText = "Id_Producto"
                        .Visible = False

                    End With
                    .Columns.Add(clnCod_Producto)

                    ''id_Turno
                    Dim clnId_Turno As New DataGridViewTextBoxColumn
                    With clnId_Turno
                        .DataPropertyName = "Id_Turno"
                        .HeaderText = "Id_Turno"
                        .Visible = False
                    End With
                    .Columns.Add(clnId_Turno)

                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black

                    '    'Observacion
                    Dim clnObs As New DataGridViewTextBoxColumn
                    With clnObs
                        .DataPropertyName = "ObservacionColgado"
                        .HeaderText = "Observación"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                        .ReadOnly = True
                        .Visible = True
                        .MaxInputLength = 20
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(clnObs)

                    'Id_Guia
                    Dim clnIDGUIA As New DataGridViewTextBoxColumn
                    With clnIDGUIA
                        .DataPropertyName = "Id_GUIA"
                        .HeaderText = "Id_GUIA"
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(clnIDGUIA)

                    'Guia
                    Dim clnNRO_GUIA As New DataGridViewTextBoxColumn
                    With clnNRO_GUIA
                        .DataPropertyName = "NRO_GUIA"
                        .HeaderText = "N° Guia"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With
                    .Columns.Add(clnNRO_GUIA)

                    ' 'Documento
                    Dim clnNro_Doc_Ref As New DataGridViewTextBoxColumn
                    With clnNro_Doc_Ref
                        .DataPropertyName = "DOC_REFERENCIA"
                        .HeaderText = "Doc. Ref."
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(clnNro_Doc_Ref)

                End With
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Binds every viga to ddlViga. It is also run again when the form raises evtViga.
    ''' </summary>
    Private Sub CargarViga()

        With objform
            Try
                Dim strCodigo(0) As String
                Dim ds As New DataSet
                ' strCodigo(0) is left unset, and the array is passed with -1, the same way as the
                ' other lookups that take no parameter.
                ds = clsBaseDatos.Seleccion("Viga", strCodigo, -1)

                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        For Each row As DataRow In ds.Tables(0).Rows
                            .ddlViga.DataSource = ds.Tables(0)

                        Next
                        .staLabel.Text = msgListo
                    Else
                        .ddlViga.DataSource = ds.Tables(0)
                    End If
                Else
                    MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                End If

            Catch ex As Exception
                MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Id is the program number. The print button is disabled while the report is filled and shown,
    ''' then enabled again.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)
        objform.btnImprimir.Enabled = False

        Dim objreport As New frmReportes
        ' Fills the report's table from its query, using the program number plus a fixed 0 and an
        ' empty string, before the viewer is refreshed and shown.
        objreport.paConsColgado_rptTableAdapter.Fill(objreport.dtsODBC.paConsColgado_rpt, Id, 0, "")
        objreport.rptColgado.SetDisplayMode(DisplayMode.PrintLayout)
        objreport.rptColgado.RefreshReport()
        objreport.rptColgado.Visible = True
        objreport.Show()

        objform.btnImprimir.Enabled = True


    End Sub

    ''' <summary>
    ''' Saves the edits to the picked record, then checks the program's alarm totals and reloads the
    ''' screen. It runs only if the user has save permission and the required fields are filled.
    ''' </summary>
    Private Sub Grabar()

        If Validar_Campo_vacio() = False Then
            With objform
                Try

                    If bolGrabar = True Then

                        Dim ds As New DataSet
                        Dim intResult As Integer
                        Dim strCadena(10) As String



                        ' A Boolean True converts to -1, which is Nuevo, so only the False set by
                        ' evtEditCell reaches the update.
                        If Me.Bol_Estado <> bolEstadoForm.Nuevo Then ' Editar
                            ' The update values are: record Id, program id, product id, new
                            ' quantity, previous quantity, user, product code, product name,
                            ' turno, date, observation. The text values are quoted and the numbers
                            ' are not.
                            strCadena(0) = Id_Control
                            strCadena(1) = Id_Programa
                            strCadena(2) = .ddlProducto.SelectedValue
                            ' A non-numeric quantity makes CInt throw here. The Catch below
                            ' then ends the save and shows the error.
                            strCadena(3) = CInt(.tbxCantidad.Text.Trim)
                            strCadena(4) = Me.int_Cantidad
                            strCadena(5) = Id_Usuario.ToString
                            ' The code, name and observation are wrapped in single quotes, and any
                            ' apostrophe inside them is doubled. For example, O'Neil is sent as
                            ' 'O''Neil'.
                            strCadena(6) = ("'" & Replace(CStr(.ddlCodProducto.SelectedValue), "'", "''") & "'")
                            strCadena(7) = ("'" & Replace(CStr(.ddlNomProducto.SelectedValue), "'", "''") & "'")
                            strCadena(8) = .ddlTurno.SelectedValue
                            ' Sends the date exactly as the picker displays it. The constructor
                            ' initializes the picker to the current date.
                            strCadena(9) = "'" & .dtpFechaPrograma.Text & "'"
                            strCadena(10) = "'" & Replace(.txtObservacion.Text, "'", "''") & "'"
                            ' 10 is the last index of strCadena, and False is passed as the final
                            ' argument.
                            intResult = clsBaseDatos.AgregarActualizarDatos("Colgado", strCadena, 10, False)

                        End If

                        ' intResult stays 0 when the form is not in edit state, so nothing below
                        ' runs and nothing is reloaded.
                        If intResult > 0 Then
                            bolGuardar = True
                            ' Reads the program's totals for the chosen product and guide, so the
                            ' hung quantity can be compared with the expected quantity.
                            ds = clsBaseDatos.SelAlarma(1, Id_Programa, CInt(.ddlProducto.SelectedValue), .ddlGuia.SelectedValue)

                            If Not ds Is Nothing Then
                                If ds.Tables(0).Rows.Count > 0 Then
                                    For Each row As DataRow In ds.Tables(0).Rows

                                        If row.Item("CANT_COLGADO") IsNot Nothing Then
                                            ' For each row, a CANT_COLGADO below CANTIDAD shows
                                            ' the "less" alarm and one above it shows the "more"
                                            ' alarm; equal values show neither. For example, 8
                                            ' against 10 shows the "less" alarm.
                                            If row.Item("CANT_COLGADO") < row.Item("CANTIDAD") Then
                                                MsgBox(msgAlarma.msgRecepColgadoMenor, MsgBoxStyle.Critical, msgMensaje)
                                            End If
                                            If row.Item("CANT_COLGADO") > row.Item("CANTIDAD") Then
                                                MsgBox(msgAlarma.msgRecepColgadoMayor, MsgBoxStyle.Critical, msgMensaje)
                                            End If
                                        End If

                                    Next

                                End If
                                CargarGrilla()
                            Else

                                CargarGrilla()
                            End If
                            ' CargarPrograma reloads the lists and reloads the grid again.
                            CargarPrograma()
                            .ddlViga.Focus()
                            ' Nuevo converts to True, which returns the form to the non-editing
                            ' state. Another row must be picked before the next save.
                            Bol_Estado = bolEstadoForm.Nuevo

                        End If

                    End If

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, msgMensaje)
                End Try
            End With
        End If

    End Sub

    ''' <summary>
    ''' Reads the current user's rights for the given menu. If no row comes back, bolGrabar stays
    ''' False, and Grabar then does nothing.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)

        With objform

            Dim strCadena(1) As String
            strCadena(0) = Id_Usuario
            strCadena(1) = intMenu

            Dim ds As New DataSet
            ds = clsBaseDatos.Seleccion("Permiso", strCadena, 1)
            If Not ds Is Nothing Then
                If ds.Tables(0).Rows.Count > 0 Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        ' If several permission rows come back, the Modificar value of the last
                        ' one wins.
                        bolGrabar = row.Item("Modificar")
                        bolEliminar = False
                    Next
                End If
            End If
        End With

    End Sub


    ''' <summary>
    ''' Selects the current turno in ddlTurno. This works only after evtRefrescarTurno has bound the
    ''' turno list.
    ''' </summary>
    Private Sub CapturarTurno()
        With objform
            Try
                Dim strCodigo(0) As String
                strCodigo(0) = ""
                Dim ds As New DataSet
                ds = clsBaseDatos.Seleccion("CapturarTurno", strCodigo, -1)

                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        For Each row As DataRow In ds.Tables(0).Rows
                            ' With several rows, the Id of the last row ends up selected.
                            .ddlTurno.SelectedValue = row.Item("Id")
                        Next

                    End If
                Else
                    MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, msgMensaje)
            End Try

        End With

    End Sub

    ''' <summary>
    ''' Resets the screen: clears the quantity box, runs a load for program 0, empties the program
    ''' box and disables printing and the delete menu.
    ''' </summary>
    Private Sub LimpiarPantalla()
        With objform
            Try
                .tbxCantidad.Clear()
                ' Putting 0 in the box lets CargarPrograma pass its empty-text check, so it
                ' reloads the lists and grid for 0 instead of showing the missing-number message.
                ' The box is then emptied.
                .tbxNPrograma.Text = CInt(0)
                CargarPrograma()
                .tbxNPrograma.Clear()
                .tbxNPrograma.Focus()
                .btnImprimir.Enabled = False
                .dtgPrincipal.ContextMenuStrip = Nothing

            Catch ex As Exception

            End Try
        End With

    End Sub


End Class
