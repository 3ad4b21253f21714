Option Explicit On
Imports System.Data.SqlClient
Imports Control_Recepcion.clsParametros
Imports fecha

''' <summary>
''' Controller that owns a Frm_Ingreso_Colgado window and reacts to its events. It reads programs,
''' guias, products, vigas, turnos and permissions through CLS_BaseDatos, shows them in the form's
''' combos and grid, and writes colgado records back. The Bol_Estado flag switches Grabar between
''' inserting a new record and updating the grid row picked in evtEditCell.
''' </summary>
Public Class Cls_Ingreso_Colgado

#Region "Declaraciones"

    ''' <summary>
    ''' Nuevo is -1 and Modificar is 0, the same integers VB gives True and False when converted.
    ''' </summary>
    Enum bolEstadoForm
        Nuevo = -1
        Modificar = 0
    End Enum

    Enum ColDatos
        Id_Producto
        Id_Cliente
        ID_Programa
    End Enum
    ''' <summary>
    ''' Positional column indexes for dtgPrincipal, from Id = 0 to IDGUIA = 15. For example,
    ''' ColGrid.Id_Viga is 10 and ColGrid.Id_Turno is 12. They only line up because ConfigurarGrilla
    ''' adds its columns in exactly this order, so a column added, removed or moved there needs the
    ''' same change here.
    ''' </summary>
    Enum ColGrid
        Id

        Viga
        NRO_GUIA
        NRO_PROGRAMA
        COD_COMP
        Nombre_Fantasia
        DESCRIPCION
        Cantidad_Col
        DOC_REFERENCIA
        Id_Programa
        Id_Viga
        Id_Producto
        Id_Turno
        Fecha_Col
        ObservacionColgado
        IDGUIA
    End Enum

    ''' <summary>
    ''' Created together with this controller. WithEvents lets each Handles objform.* method below
    ''' receive the form's events.
    ''' </summary>
    Private WithEvents objform As New Frm_Ingreso_Colgado

    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' bolIniciado is True only while the constructor is running.
    ''' </summary>
    Private bolEstado_Nuevo, bolIniciado As Boolean
    Private intId_Programa, intId_CLiente As Integer
    Private intCantidad As Integer
    ''' <summary>
    ''' Backing field of Bol_Estado. True makes Grabar insert a new record. False makes it update
    ''' the row that evtEditCell loaded into the fields.
    ''' </summary>
    Private bolEstado As Boolean
    Private intId_Turno As Integer
    Private intControl As Integer
    ''' <summary>
    ''' Set to True after Grabar gets a positive result from the database.
    ''' </summary>
    Private bolGuardar As Boolean = False
    Private intId_Guia As Integer
    ''' <summary>
    ''' Filled by Permiso. bolGrabar must be True for Grabar to do anything. bolEliminar decides
    ''' whether CargarGrilla gives the grid the delete context menu. Both stay False if no
    ''' permission row is found.
    ''' </summary>
    Private bolGrabar, bolEliminar As Boolean
    ''' <summary>
    ''' Product code and description taken from the grid row being edited. The update branch of
    ''' Grabar sends them as quoted text.
    ''' </summary>
    Private strCodProducto, strDescProducto As String
    ''' <summary>
    ''' Turno rows loaded by CargarColores. CargarGrilla uses column 0 as the lookup key and column
    ''' 4 as the ARGB back colour for each grid row.
    ''' </summary>
    Private dsColores As New DataSet

#End Region

#Region "Constructor"
    ''' <summary>
    ''' The order of steps matters. The grid columns must exist before LimpiarPantalla can reach
    ''' CargarGrilla, and Permiso must run first so the delete menu and saving rights are known.
    ''' ddlTurno must be bound by evtRefrescarTurno before CapturarTurno selects a value in it. The
    ''' window opens non-modally over the given owner.
    ''' </summary>
    Public Sub New(ByVal objformPrincipal As System.Windows.Forms.Form, ByVal bolEstForm As Boolean)
        With objform
            bolIniciado = True
            ConfigurarGrilla()
            Permiso(My.Resources.msgValoresFormulario.IngresoColgado)
            LimpiarPantalla()
            Bol_Estado = True
            CargarViga()
            ' The dd/MM/yyyy text is the same format Validar_Campo_vacio compares grid dates
            ' against. Grabar also sends it as text.
            objform.dtpFechaPrograma.Text = Format(Date.Now, "dd/MM/yyyy")
            ' Binding the turno list first gives CapturarTurno items for its SelectedValue to
            ' match.
            evtRefrescarTurno()
            CapturarTurno()
            CargarColores()
            .Show(objformPrincipal)
            bolIniciado = False
        End With
    End Sub
    ''' <summary>
    ''' Runs the same "Turno" query as evtRefrescarTurno, with a one-slot empty field array and -1,
    ''' but keeps the rows in dsColores for row colouring instead of binding them.
    ''' </summary>
    Public Sub CargarColores()
        Dim campos(0) As String
        dsColores = clsBaseDatos.Seleccion("Turno", campos, -1)
    End Sub
#End Region

    ''' <summary>
    ''' Set by CargarValores from column 2 of its query, or by evtEditCell from the grid. Both
    ''' Grabar branches send it.
    ''' </summary>
    Public Property Id_Programa() As Integer
        Get
            Return intId_Programa
        End Get
        Set(ByVal value As Integer)
            intId_Programa = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the quantity the edited row had before any change. The update sends it as campos(4)
    ''' beside the new value from tbxCantidad.
    ''' </summary>
    Public Property int_Cantidad() As Integer
        Get
            Return intCantidad
        End Get
        Set(ByVal value As Integer)
            intCantidad = value
        End Set
    End Property
    Public Property Id_CLiente() As Integer
        Get
            Return intId_CLiente
        End Get
        Set(ByVal value As Integer)
            intId_CLiente = value
        End Set
    End Property
    Public Property Bol_Estado() As Boolean
        Get
            Return bolEstado
        End Get
        Set(ByVal value As Boolean)
            bolEstado = value
        End Set
    End Property
    ''' <summary>
    ''' Id of the grid row picked for editing. It is the first value sent in an update.
    ''' </summary>
    Public Property Id_Control() As Integer
        Get
            Return intControl
        End Get
        Set(ByVal value As Integer)
            intControl = value
        End Set
    End Property
    Public Property Id_Turno() As Integer
        Get
            Return intId_Turno
        End Get
        Set(ByVal value As Integer)
            intId_Turno = value
        End Set
    End Property

    ''' <summary>
    ''' Set by CargarValores from the selected guia.
    ''' </summary>
    Public Property Id_Guia() As Integer
        Get
            Return intId_Guia
        End Get
        Set(ByVal value As Integer)
            intId_Guia = value
        End Set
    End Property

#Region "Eventos del formulario"

    ''' <summary>
    ''' Stores the typed program number in the shared clsParametros before opening the
    ''' Cls_AyudaPrograma helper on this form. Afterwards it shows whatever
    ''' clsParametros.Id_Nro_Programa holds. If the box was empty, the earlier shared value is kept
    ''' and displayed.
    ''' </summary>
    Private Sub evtAyudaPrograma() Handles objform.evtAyudaPrograma
        With objform
            If (.tbxNPrograma.Text.Trim <> "") Then
                clsParametros.Id_Nro_Programa = .tbxNPrograma.Text.Trim
            End If
            Dim frm As New Cls_AyudaPrograma(objform)
            .tbxNPrograma.Text = clsParametros.Id_Nro_Programa.ToString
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
    ''' After a Yes answer, it walks the grid from the last row down to index 0 and calls DelColgado
    ''' with the hidden Id of each selected row. A positive result is silent. 0 shows msgYaExiste,
    ''' -2 reports related data, and any other non-positive value shows the generic failure. Each
    ''' row has its own Try, so one failure does not stop the rest. CargarPrograma then reloads the
    ''' grid.
    ''' </summary>
    Private Sub evtEliminar() Handles objform.evtEliminar
        With objform
            If MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim bolEliminado As Boolean = False
                Dim intValue As Integer

                Dim i As Integer
                For i = (.dtgPrincipal.RowCount - 1) To 0 Step -1
                    Try
                        If .dtgPrincipal.Rows(i).Selected Then
                            intValue = clsBaseDatos.DelColgado(.dtgPrincipal.Item(ColGrid.Id, i).Value)
                            If intValue <= 0 Then
                                If intValue = 0 Then
                                    .staLabel.Text = My.Resources.Mensajes.msgListo
                                    MsgBox(My.Resources.msgRegion.msgYaExiste, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                                ElseIf intValue = -2 Then
                                    MsgBox(My.Resources.msgColgado.msgExistenDatosRelacionado, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                                Else
                                    .staLabel.Text = My.Resources.Mensajes.msgListo
                                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                                End If
                            End If
                        End If

                    Catch ex As Exception
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    End Try
                Next
                CargarPrograma()

            End If
        End With
    End Sub
    ''' <summary>
    ''' Switches the form into modify mode for the clicked row. The product combo bound to table 0
    ''' is shown locked on the row's product, and the insert-mode combo is hidden. Viga, turno,
    ''' program number and quantity are copied into the controls, and the ids and product texts into
    ''' the fields that Grabar's update branch reads. Any exception is ignored, so the fields may be
    ''' only partly filled.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditar
        With objform
            Try
                Bol_Estado = False
                .ddlProducto.SelectedValue = .dtgPrincipal(ColGrid.Id_Producto, row).Value
                .ddlProductoOk.Visible = False
                .ddlProducto.Visible = True
                .ddlProducto.Enabled = False
                .ddlViga.SelectedValue = .dtgPrincipal(ColGrid.Id_Viga, row).Value
                .ddlTurno.SelectedValue = .dtgPrincipal(ColGrid.Id_Turno, row).Value
                .tbxNPrograma.Text = .dtgPrincipal(ColGrid.NRO_PROGRAMA, row).Value
                .tbxCantidad.Text = .dtgPrincipal(ColGrid.Cantidad_Col, row).Value
                int_Cantidad = .dtgPrincipal(ColGrid.Cantidad_Col, row).Value  'int_Cantidad: esto te direcciona a CANTIDAD en la base de datos
                Id_Control = .dtgPrincipal(ColGrid.Id, row).Value
                Id_Programa = .dtgPrincipal(ColGrid.Id_Programa, row).Value
                strCodProducto = .dtgPrincipal(ColGrid.COD_COMP, row).Value
                strDescProducto = .dtgPrincipal(ColGrid.DESCRIPCION, row).Value
                Bol_Estado = False
            Catch ex As Exception
            End Try

        End With
    End Sub
    ''' <summary>
    ''' The trimmed program number is converted to the Integer parameter of imprimir when it is
    ''' passed.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            If .tbxNPrograma.Text.Trim <> "" Then
                imprimir(.tbxNPrograma.Text.Trim)
            Else
                MsgBox(My.Resources.msgColgado.msgNumeroPrograma, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End If
        End With
    End Sub
    Private Sub evtLimpiar() Handles objform.evtLimpiar
        LimpiarPantalla()
    End Sub
    ''' <summary>
    ''' Returns to insert mode. ddlProductoOk (bound to the product table) becomes the visible
    ''' product choice, so Grabar's insert branch and the duplicate check read it.
    ''' </summary>
    Private Sub evtNuevo() Handles objform.evtNuevo
        objform.ddlProducto.Visible = False
        objform.ddlProductoOk.Visible = True
        Bol_Estado = True
        objform.tbxCantidad.Clear()
        objform.ddlProducto.Focus()
    End Sub
#End Region
#Region "Procedimientos de Carga"
    Private Sub evtCargarViga() Handles objform.evtViga
        CargarViga()
    End Sub
    ''' <summary>
    ''' Binds ddlTurno to the first table even when it has no rows, which empties the list, and
    ''' shows the no-results status. A null DataSet shows the generic failure. Exceptions are
    ''' swallowed.
    ''' </summary>
    Public Sub evtRefrescarTurno()
        With objform
            Try
                Dim campos(0) As String
                Dim dsDatos As New DataSet
                dsDatos = clsBaseDatos.Seleccion("Turno", campos, -1)
                If Not dsDatos Is Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        .ddlTurno.DataSource = dsDatos.Tables(0)
                    Else
                        .ddlTurno.DataSource = dsDatos.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If

                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
            End Try
        End With

    End Sub
#End Region
#Region "Métodos"
    ''' <summary>
    ''' Loads everything for the typed program number with the "Colgado" query. Table 0 feeds
    ''' ddlGuia and ddlProducto. Table 1 feeds the product code, name and ddlProductoOk combos. The
    ''' body runs once per row of table 0, rebinding the same tables and calling CargarValores and
    ''' CargarGrilla each time, so with 3 guia rows both run 3 times and the last pass sets the
    ''' final state. Whatever the result, the insert-mode product combo ends up visible.
    ''' </summary>
    Private Sub CargarPrograma()
        With objform
            Try
                If Not (.tbxNPrograma.Text.Trim = "") Then
                    Dim dsDatos = New DataSet
                    Dim Campos(0) As String
                    Campos(0) = .tbxNPrograma.Text.Trim
                    dsDatos = clsBaseDatos.Seleccion("Colgado", Campos, 0)
                    If Not dsDatos Is Nothing Then
                        If dsDatos.Tables(0).Rows.Count > 0 Then
                            For Each Col As DataRow In dsDatos.Tables(0).Rows
                                .ddlGuia.DataSource = dsDatos.Tables(0)
                                .ddlCodProducto.DataSource = dsDatos.Tables(1)
                                .ddlNomProducto.DataSource = dsDatos.Tables(1)
                                .ddlProducto.DataSource = dsDatos.Tables(0)
                                .ddlProductoOk.DataSource = dsDatos.Tables(1)
                                .ddlProducto.Enabled = True
                                .ddlViga.Enabled = True
                                .tbxCantidad.ReadOnly = False
                                ' txtCantColgar ends with Cant_Colgado from the last row of table
                                ' 1. CargarValores, called next, may overwrite it.
                                If dsDatos.Tables(1).Rows.Count > 0 Then
                                    For Each Fila As DataRow In dsDatos.Tables(1).Rows
                                        .txtCantColgar.Text = Fila("Cant_Colgado").ToString
                                    Next
                                End If
                                CargarValores()
                                CargarGrilla()

                            Next
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                        Else

                            ' With no guias, the lists are still bound so they empty out, the
                            ' inputs are locked, and CargarGrilla clears the grid.
                            .ddlProducto.DataSource = dsDatos.Tables(0)
                            .ddlProductoOk.DataSource = dsDatos.Tables(1)
                            .ddlProducto.Enabled = False
                            .ddlViga.Enabled = False
                            .tbxCantidad.ReadOnly = True
                            .txtCantColgar.Text = 0
                            CargarGrilla()
                        End If
                    Else
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    End If
                    .ddlProducto.Visible = False
                    .ddlProductoOk.Visible = True
                    .ddlProductoOk.Enabled = True
                Else
                    MsgBox(My.Resources.msgColgado.msgNumeroPrograma, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With

    End Sub
    ''' <summary>
    ''' Sends three values to "Colgadodatos": the program number, the ddlProducto value (or 0 when
    ''' it has none) and the selected guia. From each result row it takes Id_Programa from column 2,
    ''' Id_CLiente from column 1 and the count to hang. The last row wins. An empty result leaves
    ''' the previous values in place. The number passed to Seleccion here, and in the other calls,
    ''' equals the upper bound of the field array.
    ''' </summary>
    Private Sub CargarValores()
        With objform
            Try
                Dim Campos(2) As String
                Dim dsDatos = New DataSet
                Campos(0) = .tbxNPrograma.Text.Trim
                If IsNothing(.ddlProducto.SelectedValue) Then
                    Campos(1) = 0
                Else
                    Campos(1) = .ddlProducto.SelectedValue
                End If
                Campos(2) = .ddlGuia.SelectedValue
                dsDatos = clsBaseDatos.Seleccion("Colgadodatos", Campos, 2)
                If Not dsDatos Is Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        For Each Fila As DataRow In dsDatos.Tables(0).Rows
                            Id_Programa = Fila.Item(2)
                            Id_CLiente = Fila(1)
                            Id_Guia = .ddlGuia.SelectedValue
                            .txtCantColgar.Text = Fila("Cant_Colgado").ToString
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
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
    ''' Binds the "ColgadoGrilla" rows for the program number to dtgPrincipal. For each row it
    ''' colours the grid row at the same position. This relies on the bound rows keeping table
    ''' order, which the NotSortable columns keep. The delete menu is attached only with
    ''' bolEliminar, and printing is enabled only when rows exist. With no rows, the empty table is
    ''' bound, the menu is removed and printing is disabled.
    ''' </summary>
    Private Sub CargarGrilla()
        With objform
            Try
                Dim dsDatos = New DataSet
                Dim Campos(0) As String
                Dim dtcPKYV() As DataColumn
                Dim drvYV As DataRow
                Dim strValuesYV() As String
                Campos(0) = .tbxNPrograma.Text.Trim
                dsDatos = clsBaseDatos.Seleccion("ColgadoGrilla", Campos, 0)
                If Not dsDatos Is Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        Dim intCont As Integer = 0
                        For Each Fila As DataRow In dsDatos.Tables(0).Rows
                            .dtgPrincipal.DataSource = dsDatos.Tables(0)
                            ' Column 12 of the query holds the turno id. The combo ends on the
                            ' last row's turno.
                            .ddlTurno.SelectedValue = Fila.Item(12)
                            .dtgPrincipal.AllowUserToResizeRows = False
                            .dtgPrincipal.AllowUserToAddRows = False
                            .tbxCantidad.Clear()

                            If Not bolEliminar Then
                                .dtgPrincipal.ContextMenuStrip = Nothing
                            Else
                                .dtgPrincipal.ContextMenuStrip = .cmsEliminar
                            End If

                            ReDim dtcPKYV(0)
                            ReDim strValuesYV(0)
                            ' Making column 0 the primary key lets Rows.Find look up the turno.
                            ' Setting it again on each pass just repeats the same key.
                            dtcPKYV(0) = dsColores.Tables(0).Columns(0)
                            dsColores.Tables(0).PrimaryKey = dtcPKYV
                            strValuesYV(0) = Fila.Item(12).ToString
                            drvYV = dsColores.Tables(0).Rows.Find(strValuesYV)
                            If Not drvYV Is Nothing Then
                                ' Column 4 holds a packed ARGB integer. For example, -1 gives
                                ' opaque white. Rows whose turno is not found keep the default
                                ' colour.
                                .dtgPrincipal.Rows(intCont).DefaultCellStyle.BackColor = Color.FromArgb(drvYV.Item(4))
                            End If

                            .btnImprimir.Enabled = True
                            intCont = intCont + 1
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else

                        .dtgPrincipal.DataSource = dsDatos.Tables(0)
                        .dtgPrincipal.ContextMenuStrip = Nothing
                        .btnImprimir.Enabled = False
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
    ''' Returns True when saving must be blocked and False when Grabar may go on. An empty program
    ''' number gives a message and focus. An empty quantity only moves the focus. In insert mode, it
    ''' also rejects a grid row with the same viga, turno, product from ddlProductoOk, date
    ''' (formatted dd/MM/yyyy) and guia. An exception also returns True, so Grabar never saves after
    ''' an error here.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean
        With objform
            Try
                If (.tbxNPrograma.Text.Trim = "") Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgColgado.msgNumeroPrograma, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    ' Assigning to the function name sets the return value, and Exit Function
                    ' returns it at once.
                    Validar_Campo_vacio = True
                    .tbxNPrograma.Focus()
                    Exit Function
                End If
                If (.tbxCantidad.Text.Trim = "") Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    Validar_Campo_vacio = True
                    .tbxCantidad.Focus()
                    Exit Function
                End If
                If Bol_Estado = True Then
                    Dim i As Integer
                    For i = 0 To .dtgPrincipal.RowCount - 1
                        ' And evaluates every operand, unlike AndAlso. A match needs all the
                        ' conditions true at once. Changing only the viga, for example, is enough
                        ' to allow the record.
                        If (.ddlViga.SelectedValue = .dtgPrincipal.Item(ColGrid.Id_Viga, i).Value) And _
                            .ddlTurno.SelectedValue = .dtgPrincipal.Item(ColGrid.Id_Turno, i).Value AndAlso _
                            (.ddlProductoOk.SelectedValue = .dtgPrincipal.Item(ColGrid.Id_Producto, i).Value And _
                            .dtpFechaPrograma.Text = Format(.dtgPrincipal.Item(ColGrid.Fecha_Col, i).Value, "dd/MM/yyyy") And _
                            .ddlTurno.SelectedValue = .dtgPrincipal.Item(ColGrid.Id_Turno, i).Value And .ddlGuia.SelectedValue = .dtgPrincipal(ColGrid.IDGUIA, i).Value) Then
                            MsgBox(My.Resources.msgColgado.msgVigaProductoExiste, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                            Return True
                        End If

                    Next
                End If
                Return False
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                Return True
            End Try
        End With
    End Function
    ''' <summary>
    ''' Builds the grid columns in code, in the exact order that ColGrid indexes them. Each
    ''' DataPropertyName links a column to a query column by name. The hidden id columns carry the
    ''' values evtEditCell and the duplicate check read. Exceptions are swallowed, which would leave
    ''' the grid without some columns.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal
                    Dim Col_Id As New DataGridViewTextBoxColumn
                    Dim Col_ViGA As New DataGridViewTextBoxColumn
                    Dim Col_NroGuia As New DataGridViewTextBoxColumn
                    Dim Col_Nroprograma As New DataGridViewTextBoxColumn
                    Dim Col_COD_COMP As New DataGridViewTextBoxColumn
                    Dim Col_Nombre_Fantasia As New DataGridViewTextBoxColumn
                    Dim Col_DESCRIPCION As New DataGridViewTextBoxColumn
                    Dim Col_Cantidad As New DataGridViewTextBoxColumn
                    Dim Col_DocReferencia As New DataGridViewTextBoxColumn
                    Dim Col_Id_Programa As New DataGridViewTextBoxColumn
                    Dim Col_Id_Viga As New DataGridViewTextBoxColumn
                    Dim Col_Id_Producto As New DataGridViewTextBoxColumn
                    Dim Col_Id_Turno As New DataGridViewTextBoxColumn
                    Dim Col_Fecha As New DataGridViewTextBoxColumn
                    Dim Col_Observacion As New DataGridViewTextBoxColumn
                    Dim Col_IDGUIA As New DataGridViewTextBoxColumn


                    ' Col Id a la grilla
                    With Col_Id
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(Col_Id)

                    With Col_ViGA
                        .DataPropertyName = "Viga"
                        .HeaderText = "Viga"
                        .Width = 45
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_ViGA)

                    With Col_NroGuia
                        .DataPropertyName = "NRO_GUIA"
                        .HeaderText = "N° Guia"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .SortMode = DataGridViewColumnSortMode.NotSortable

                    End With
                    .Columns.Add(Col_NroGuia)

                    With Col_Nroprograma
                        .DataPropertyName = "NRO_PROGRAMA"
                        .HeaderText = "N° Prog."
                        .Width = 60
                        .ReadOnly = True
                        .Visible = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_Nroprograma)


                    With Col_COD_COMP
                        .DataPropertyName = "COD_COMP"
                        .HeaderText = "Cód.Producto"
                        .Width = 90
                        .ReadOnly = True
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_COD_COMP)
                    With Col_Nombre_Fantasia
                        .DataPropertyName = "Nombre_Fantasia"
                        .HeaderText = "Cliente"
                        .Width = 110
                        .ReadOnly = True
                        .Visible = True
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_Nombre_Fantasia)
                    With Col_DESCRIPCION
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Producto"
                        .Width = 140
                        .ReadOnly = True
                        .Visible = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_DESCRIPCION)
                    With Col_Cantidad
                        .DataPropertyName = "Cantidad_Col"
                        .HeaderText = "Cant."
                        .Width = 45
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_Cantidad)
                    With Col_DocReferencia
                        .DataPropertyName = "DOC_REFERENCIA"
                        .HeaderText = "Doc. Ref."
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_DocReferencia)

                    ' Id_Programa
                    With Col_Id_Programa
                        .DataPropertyName = "Id_Programa"
                        .HeaderText = "Id_Programa"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_Id_Programa)
                    ' Col_Id_Viga
                    With Col_Id_Viga
                        .DataPropertyName = "Id_Viga"
                        .HeaderText = "Id_Viga"
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_Id_Viga)
                    With Col_Id_Producto
                        .DataPropertyName = "Id_Producto"
                        .HeaderText = "Id_Producto"
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_Id_Producto)
                    With Col_Id_Turno
                        .DataPropertyName = "Id_Turno"
                        .HeaderText = "Id_Turno"
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_Id_Turno)
                    With Col_Fecha
                        .DataPropertyName = "Fecha_Col"
                        .HeaderText = "Fecha"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_Fecha)

                    With Col_Observacion
                        .DataPropertyName = "ObservacionColgado"
                        .HeaderText = "Observación"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                        .ReadOnly = True
                        .Visible = True
                        ' MaxInputLength only limits typing in a cell, and this column is
                        ' read-only.
                        .MaxInputLength = 20
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_Observacion)


                    With Col_IDGUIA
                        ' The bound name Id_GUIA differs from the enum member IDGUIA. That is
                        ' harmless because ColGrid works by position, not by name.
                        .DataPropertyName = "Id_GUIA"
                        .HeaderText = "Id_GUIA"
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(Col_IDGUIA)


                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                End With

            Catch ex As Exception
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Binds ddlViga to the SelViga result. The loop rebinds the same table once per row, and an
    ''' empty table is still bound so the list empties. Both a null result and an exception show the
    ''' generic failure.
    ''' </summary>
    Private Sub CargarViga()
        With objform
            Try
                Dim dsDatos = New DataSet
                dsDatos = clsBaseDatos.SelViga()
                If Not dsDatos Is Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        For Each Col As DataRow In dsDatos.Tables(0).Rows
                            .ddlViga.DataSource = dsDatos.Tables(0)
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        .ddlViga.DataSource = dsDatos.Tables(0)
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
    ''' Fills the typed report table for the given program id, with 0 and "a" as its other two
    ''' arguments, and opens the report in print layout. Show returns at once, so the print button
    ''' is disabled only while the report form is being set up.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)

        objform.btnImprimir.Enabled = False
        Dim frmrep As New frmReportes
        frmrep.paConsColgado_rptTableAdapter.Fill(frmrep.dtsODBC.paConsColgado_rpt, Id, 0, "a")
        frmrep.rptColgado.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        frmrep.rptColgado.Visible = True
        frmrep.Show()
        objform.btnImprimir.Enabled = True

    End Sub
    ''' <summary>
    ''' Does nothing unless the user has write permission and Validar_Campo_vacio returns False.
    ''' Text values are wrapped in single quotes with inner quotes doubled, the SQL string-literal
    ''' form, so it's ok becomes 'it''s ok'. Numbers go unquoted. A non-numeric quantity makes CInt
    ''' throw, which the Catch reports. A result of 0 or less changes nothing on screen.
    ''' </summary>
    Private Sub Grabar()
        If bolGrabar AndAlso Validar_Campo_vacio() = False Then
            With objform
                Try
                    Dim intResult As Integer
                    Dim dsRes As New DataSet
                    Dim campos(12) As String
                    If Bol_Estado = True Then  'ES NUEVO
                        ' The insert sends 13 values, indexes 0 to 12. The first is always 2, and
                        ' the final True passed to AgregarActualizarDatos selects insert rather
                        ' than update.
                        campos(0) = 2
                        campos(1) = Id_Programa
                        campos(2) = .ddlViga.SelectedValue
                        campos(3) = Id_CLiente
                        campos(4) = .ddlProductoOk.SelectedValue
                        campos(5) = CInt(.tbxCantidad.Text.Trim)
                        campos(6) = .ddlTurno.SelectedValue
                        campos(7) = clsParametros.Id_Usuario.ToString 'Usuario
                        campos(8) = .ddlGuia.SelectedValue
                        campos(9) = "'" & Replace(CStr(.ddlCodProducto.SelectedValue), "'", "''") & "'"
                        campos(10) = "'" & Replace(CStr(.ddlNomProducto.SelectedValue), "'", "''") & "'"
                        campos(11) = "'" & Replace(.dtpFechaPrograma.Text, "'", "''") & "'"
                        campos(12) = "'" & Replace(.txtObservacion.Text, "'", "''") & "'"
                        intResult = clsBaseDatos.AgregarActualizarDatos("Colgado", campos, 12, True)
                    Else     'ES MODIFICAR
                        'id_Control(0), Programa(1), id_producto(2), canti(3), cantidad (4), usuario (5)
                        ReDim campos(10)
                        campos(0) = Id_Control
                        campos(1) = Id_Programa
                        campos(2) = .ddlProducto.SelectedValue
                        campos(3) = CInt(.tbxCantidad.Text.Trim)
                        campos(4) = int_Cantidad
                        campos(5) = clsParametros.Id_Usuario.ToString
                        campos(6) = "'" & Replace(strCodProducto, "'", "''") & "'"
                        campos(7) = "'" & Replace(strDescProducto, "'", "''") & "'"
                        campos(8) = .ddlTurno.SelectedValue
                        campos(9) = "'" & Replace(.dtpFechaPrograma.Text, "'", "''") & "'"
                        campos(10) = "'" & Replace(.txtObservacion.Text, "'", "''") & "'"
                        intResult = clsBaseDatos.AgregarActualizarDatos("Colgado", campos, 10, False)
                    End If
                    If intResult > 0 Then
                        bolGuardar = True

                        'Si hay Alarma para esta Guia,Programa y Producto de Colgados y si el valor Ingresado es menor o mayor que lo planificado, muestra el msgbox

                        If .ddlProducto.Visible Then
                            dsRes = clsBaseDatos.SelAlarma(1, Id_Programa, .ddlProducto.SelectedValue, .ddlGuia.SelectedValue)
                        Else
                            dsRes = clsBaseDatos.SelAlarma(1, Id_Programa, .ddlProductoOk.SelectedValue, .ddlGuia.SelectedValue)
                        End If

                        If Not dsRes Is Nothing AndAlso dsRes.Tables(0).Rows.Count > 0 Then

                            ' For each alarm row with a non-null hung count, a count below
                            ' CANTIDAD shows the "menor" alarm and a count above it shows the
                            ' "mayor" alarm. For example, 8 against 10 warns low, while 10 against
                            ' 10 shows nothing.
                            For Each Fila As DataRow In dsRes.Tables(0).Rows
                                If Not IsDBNull(Fila("CANT_COLGADO")) Then
                                    If Fila("CANT_COLGADO") < Fila("CANTIDAD") Then
                                        MsgBox(My.Resources.msgAlarma.msgRecepColgadoMenor, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                                    End If
                                    If Fila("CANT_COLGADO") > Fila("CANTIDAD") Then
                                        MsgBox(My.Resources.msgAlarma.msgRecepColgadoMayor, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                                    End If
                                End If
                            Next

                            CargarGrilla()
                        Else
                            CargarGrilla()
                        End If

                        ' CargarPrograma rebinds the lists and the grid again, and CargarValores
                        ' refreshes the ids. The form is then set back to insert mode for the next
                        ' entry.
                        CargarPrograma()
                        CargarValores()
                        .ddlViga.Focus()
                        .txtObservacion.Clear()
                        Bol_Estado = True
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End Try

            End With
        End If

    End Sub
    ''' <summary>
    ''' Reads the Escribir and Eliminar flags for the given menu id. If several rows come back, the
    ''' last one decides. With no rows, both flags keep their default False.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            'Asigna los permisos sobre el menu segun tipo usuario
            Dim rowPermiso As DataRow
            Dim dsPermiso As DataSet = New DataSet

            dsPermiso = clsBaseDatos.Cargar_Permiso(intMenu)

            If Not dsPermiso Is Nothing AndAlso dsPermiso.Tables(0).Rows.Count > 0 Then
                For Each rowPermiso In dsPermiso.Tables(0).Rows
                    bolGrabar = rowPermiso("Escribir")
                    bolEliminar = rowPermiso("Eliminar")
                Next
            End If
            'Fin Permiso
        End With
    End Sub
    ''' <summary>
    ''' Runs "CapturarTurno" with a single empty field and selects the returned Id in ddlTurno. This
    ''' only works if ddlTurno is already bound. The last row wins, and an empty result leaves the
    ''' current selection.
    ''' </summary>
    Private Sub CapturarTurno()

        With objform
            Try
                Dim Campos(0) As String
                Campos(0) = ""
                Dim dsDatos = New DataSet
                dsDatos = clsBaseDatos.Seleccion("CapturarTurno", Campos, -1)
                If Not dsDatos Is Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        For Each Col As DataRow In dsDatos.Tables(0).Rows
                            .ddlTurno.SelectedValue = Col("Id")
                        Next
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
    ''' Writing 0 into the program box lets CargarPrograma pass its empty check and run the queries
    ''' for 0. Their result sets the locked or unlocked state of the inputs and the grid contents.
    ''' The box is then cleared and the print button and delete menu are turned off. Exceptions are
    ''' swallowed.
    ''' </summary>
    Private Sub LimpiarPantalla()
        With objform
            Try

                .tbxCantidad.Clear()
                .tbxNPrograma.Text = 0
                .txtObservacion.Clear()
                CargarPrograma()
                .tbxNPrograma.Clear()
                .tbxNPrograma.Focus()
                .btnImprimir.Enabled = False
                .dtgPrincipal.ContextMenuStrip = Nothing
            Catch ex As Exception
            End Try
        End With
    End Sub
#End Region
End Class
