Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Control_Recepcion.Frm_Ingreso_Descolgado
Imports Control_Recepcion.Cls_Utiles
''' <summary>
''' Runs the descolgado entry form: the constructor prepares the grid, shift list, colour table and
''' permissions, then shows the form, and the form's events call back into this class. A search by
''' program number fills the viga list (CargarPrograma), and a grid load (CargarGrilla) brings in
''' the rows for that program and viga and colours each row by shift. grabar sends every checked row
''' that has both a quantity and kilos to clsBaseDatos, shows a quantity alarm per saved row, then
''' reloads the grid. The bolGuardar flag is set by Permiso and by any successful save; it drives
''' the save button and whether printing first asks to save. dsColores is loaded once in the
''' constructor and must exist before CargarGrilla can colour rows.
''' </summary>
Public Class Cls_Ingreso_Descolgado
#Region " Variables "
    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below receive the form's custom events; each
    ''' instance of this class creates and owns its own form.
    ''' </summary>
    Private WithEvents objform As New Frm_Ingreso_Descolgado
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Variable para saber si el formulario esta en modo Nuevo
    ''' </summary>
    Private bolEstado_Nuevo As Boolean
    ''' <summary>
    ''' Variable para capturar Id_ControlViga
    ''' </summary>
    Private intId_ControlViga As Integer
    Enum ColDatos
        Id_ControlViga
        Id_Viga
    End Enum
    ''' <summary>
    ''' Variable para capturar Id_Viga
    ''' </summary>
    Private intId_Viga As Integer
    Private bolIniciado As Boolean

    ''' <summary>
    ''' Takes the Escribir value of the last permission row for the reproceso menu entry, loaded
    ''' once by PermisoReproceso in the constructor.
    ''' </summary>
    Private bolReproceso As Boolean
    ''' <summary>
    ''' Starts False. Permiso replaces it with the write permission, and grabar sets it True after
    ''' any row is saved. CargarGrilla copies it into btnGrabar.Enabled, and evtImprimir skips the
    ''' save prompt when it is True.
    ''' </summary>
    Private bolGuardar As Boolean = False
    ''' <summary>
    ''' Shift table from the "Turno" query. CargarGrilla makes column 0 its primary key for lookups
    ''' and reads column 4 as a packed ARGB integer for the row background.
    ''' </summary>
    Private dsColores As DataSet
#End Region
#Region "Enumeraciones"
    Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum
    ''' <summary>
    ''' Member order matches the order in which ConfigurarGrilla adds the columns, so each value
    ''' equals a grid column index. For example, Cantidad_Descol = 7, Kilo_Descol = 9, Reproceso =
    ''' 10, Motivo = 11 and ObservacionDescolgado = 17, which are the literal indexes used by
    ''' evtTotalcantidad, evtEditar and grabar.
    ''' </summary>
    Enum ColGrid
        Seleccionar 'check
        Id
        Viga
        NRO_PROGRAMA
        COD_COMP
        Nombre_Fantasia
        DESCRIPCION
        Cantidad_Descol
        Cant_Colgada
        Kilo_Descol
        Reproceso
        Motivo
        Id_Programa
        Id_Producto
        turnoDesColgado
        fechaCol
        fechaDesCol
        ObservacionDescolgado
    End Enum
#End Region
#Region "Constructor"
    ''' <summary>
    ''' The order matters. bolInicial stays True while controls are filled so that evtTotalcantidad
    ''' ignores the events this raises. The colour table and permissions are loaded before any grid
    ''' load reads them. ddlTurno is bound by evtRefrescarTurno before CapturarTurno sets its
    ''' SelectedValue. Show with an owner is modeless, so bolInicial is cleared as soon as the form
    ''' appears.
    ''' </summary>
    Public Sub New(ByVal objformPrincipal As Form, ByVal bolEstForm As Boolean)
        With objform
            .bolInicial = True
            ConfigurarControles()
            CargarColores()
            Permiso(My.Resources.msgValoresFormulario.IngresoDescolgado)
            ' Printing stays off until CargarGrilla finds at least one row for a program.
            .btnImprimir.Enabled = False
            PermisoReproceso(My.Resources.msgValoresFormulario.DescolgadoReproceso)
            ' Defaults the program date to today as dd/MM/yyyy text; grabar later sends this text,
            ' quoted, as the date parameter.
            .dtpFechaPrograma.Text = Format(Date.Now, "dd/MM/yyyy")
            ConfigurarGrilla()
            evtRefrescarTurno()
            CapturarTurno()
            .Show(objformPrincipal)
            .bolInicial = False
        End With
    End Sub
#End Region
#Region "Propiedad"
    Public Property Id_ControlViga() As Integer
        Get
            Return Me.intId_ControlViga
        End Get
        Set(ByVal value As Integer)
            Me.intId_ControlViga = value
        End Set
    End Property
    ''' <summary>
    ''' Propiedad para capturar la varible Id_Viga 
    ''' </summary>
    Public Property Id_Viga() As Integer
        Get
            Return intId_Viga
        End Get
        Set(ByVal value As Integer)
            intId_Viga = value
        End Set
    End Property
#End Region
#Region " Eventos "


    ''' <summary>
    ''' suma is a grid column index: 7 totals the quantities into tbxTotalCantidad and 9 totals the
    ''' kilos into tbxTotalKilo, and any other value changes neither box. Blank cells are skipped,
    ''' so cells of 12, blank and 8 give 20. An exception, such as a non-numeric cell, is swallowed
    ''' and the previous total stays on screen.
    ''' </summary>
    Private Sub evtTotalcantidad(ByVal suma As Integer) Handles objform.evtTotalCantidad
        If objform.bolInicial = False Then
            With objform
                Try
                    Dim Total As Double = 0
                    If suma = 7 Then
                        For ff As Integer = 0 To .dtgPrincipal.RowCount - 1
                            If .dtgPrincipal(7, ff).Value.ToString <> "" Then
                                Total += .dtgPrincipal(7, ff).Value
                            End If
                        Next ff
                        .tbxTotalCantidad.Text = Total.ToString
                    End If
                    If suma = 9 Then
                        For ff As Integer = 0 To .dtgPrincipal.RowCount - 1
                            If .dtgPrincipal(9, ff).Value.ToString <> "" Then
                                Total += .dtgPrincipal(9, ff).Value
                            End If
                        Next ff
                        .tbxTotalKilo.Text = Total.ToString
                    End If

                Catch ex As Exception

                End Try
            End With
        End If
    End Sub

    ''' <summary>
    ''' Seeds Id_Nro_Programa from the typed number, then constructs Cls_AyudaPrograma with the
    ''' form, and writes whatever Id_Nro_Programa holds afterwards back into the box. CInt is not
    ''' inside a Try here, so non-numeric text raises out of the handler.
    ''' </summary>
    Private Sub evtAyudaPrograma() Handles objform.evtAyudaPrograma
        With objform
            If .tbxNPrograma.Text.Trim <> "" Then
                Id_Nro_Programa = CInt(.tbxNPrograma.Text.Trim)
            End If
            Dim Cls_AyudaPrograma As New Cls_AyudaPrograma(objform)
            .tbxNPrograma.Text = Id_Nro_Programa.ToString
            .tbxNPrograma.Focus()
        End With
    End Sub

    ''' <summary>
    ''' Validation runs first because every path below converts the program number with CInt. When
    ''' nothing has been saved (bolGuardar False), the user is asked whether to save; answering yes
    ''' saves only if the save button is enabled. Printing happens on every path, whether saving was
    ''' chosen or declined.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir
        If Validar_Campo_vacio() Then Exit Sub
        With objform
            If bolGuardar = False Then
                If MsgBox(My.Resources.Mensajes.msgGuardar, MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                    If .btnGrabar.Enabled Then grabar()
                    imprimir(CInt(.tbxNPrograma.Text.Trim))
                Else
                    imprimir(CInt(.tbxNPrograma.Text.Trim))
                End If
            Else
                imprimir(CInt(.tbxNPrograma.Text.Trim))
            End If
        End With
    End Sub

    Private Sub evtGrabar() Handles objform.evtGrabar
        grabar()
    End Sub

    Private Sub evtBuscar() Handles objform.evtBuscar
        CargarPrograma()
    End Sub
    Private Sub EvtCargarGrilla() Handles objform.evtCargarGrilla
        CargarGrilla()
    End Sub

    ''' <summary>
    ''' Column 11 (Motivo) opens a prompt only when column 10 (Reproceso) is non-zero, pre-filled
    ''' with the current motive or "" when it is DBNull. Cancelling the prompt returns "", which
    ''' overwrites the cell. Column 0 toggles the check: DBNull is first treated as 0, then True
    ''' becomes 0 and anything else becomes 1.
    ''' </summary>
    Private Sub evtEditar(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditar
        Dim motivo As String
        With objform
            Select Case col
                Case 11
                    If .dtgPrincipal.Item(10, row).Value <> 0 Then
                        motivo = InputBox("Motivo", "Motivo de Reproceso", IIf(.dtgPrincipal.Item(11, row).Value Is DBNull.Value, "", .dtgPrincipal.Item(11, row).Value), , )
                        .dtgPrincipal.Item(11, row).Value = motivo
                    End If
                Case 0
                    If .dtgPrincipal.Item(col, row).Value Is DBNull.Value Then
                        .dtgPrincipal.Item(col, row).Value = 0
                    End If
                    If .dtgPrincipal.Item(col, row).Value = True Then
                        .dtgPrincipal.Item(col, row).Value = 0
                    Else
                        .dtgPrincipal.Item(col, row).Value = 1
                    End If
            End Select
        End With
    End Sub

#End Region
#Region " Metodos "
    ''' <summary>
    ''' Queries "DesColgadoGrilla" with the program number and the selected viga. In the DataRow
    ''' indexes below, Rw(7), Rw(9) and Rw(14) are positions in the returned table, not grid column
    ''' indexes. Sorting is disabled on every grid column, so the counter i keeps grid row i aligned
    ''' with DataRow i when colouring.
    ''' </summary>
    Public Sub CargarGrilla()
        With objform
            Try
                Dim dtsCarga As DataSet = New DataSet
                Dim Param(1) As String
                Param(0) = .tbxNPrograma.Text.Trim
                Param(1) = .ddlViga.SelectedValue
                dtsCarga = clsBaseDatos.Seleccion("DesColgadoGrilla", Param, 1)
                If IsNothing(dtsCarga) = False Then
                    If dtsCarga.Tables(0).Rows.Count > 0 Then
                        Dim sumaCant As Double = 0
                        Dim sumaKilo As Double = 0
                        Dim i As Integer = 0
                        For Each Rw As DataRow In dtsCarga.Tables(0).Rows
                            .dtgPrincipal.DataSource = dtsCarga.Tables(0)
                            .dtgPrincipal.AllowUserToResizeRows = False
                            .dtgPrincipal.AllowUserToAddRows = False
                            .btnImprimir.Enabled = True
                            ' Only rows with a quantity count toward both totals, and only such
                            ' rows enable saving. If no row has a quantity, btnGrabar keeps
                            ' whatever state it had before.
                            If IsDBNull(Rw(7)) = False Then
                                sumaCant += Rw(7)
                                sumaKilo += Rw(9)
                                .btnGrabar.Enabled = bolGuardar
                            End If
                            ' The row's shift value in column 14 is looked up by primary key in
                            ' dsColores. A missing shift leaves the row uncoloured.
                            If Not (IsDBNull(Rw(14))) Then
                                Dim PrimaryKey(0) As DataColumn
                                Dim Find(0) As String
                                PrimaryKey(0) = dsColores.Tables(0).Columns(0)
                                dsColores.Tables(0).PrimaryKey = PrimaryKey
                                Find(0) = Rw(14).ToString
                                Dim Rw2 As DataRow = dsColores.Tables(0).Rows.Find(Find)
                                If Not (Rw2 Is Nothing) Then
                                    ' FromArgb unpacks alpha, red, green and blue from the
                                    ' integer, so -65536 (0xFFFF0000) gives an opaque red
                                    ' background.
                                    .dtgPrincipal.Rows(i).DefaultCellStyle.BackColor = Color.FromArgb(CInt(Rw2(4)))
                                End If
                            End If
                            i += 1
                        Next
                        .tbxTotalCantidad.Text = sumaCant.ToString
                        .tbxTotalKilo.Text = sumaKilo.ToString
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        .dtpFechaPrograma.Focus()
                    Else
                        .dtgPrincipal.DataSource = dtsCarga.Tables(0)
                        .dtgPrincipal.AllowUserToAddRows = False
                        .btnImprimir.Enabled = False
                        .btnGrabar.Enabled = False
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
    ''' Loads the same "Turno" query that evtRefrescarTurno binds to ddlTurno, kept separately for
    ''' CargarGrilla's colour lookups. prm(0) is left unset.
    ''' </summary>
    Public Sub CargarColores()
        Dim prm(0) As String
        dsColores = clsBaseDatos.Seleccion("Turno", prm, -1)
    End Sub
    ''' <summary>
    ''' Sets up the date box as a date-typed text field through the custom Controles.Texto
    ''' enumerations.
    ''' </summary>
    Public Sub ConfigurarControles()
        With objform
            .dtpFechaPrograma.ValidarDatos = Controles.Texto.ValidarDato.Texto
            .dtpFechaPrograma.TipoDato = Controles.Texto.TipoDatos.Fecha
        End With
    End Sub
    ''' <summary>
    ''' Every returned row overwrites SelectedValue, so the Id of the last row is the one that stays
    ''' selected. This needs ddlTurno to be bound already, which is why the constructor calls
    ''' evtRefrescarTurno first.
    ''' </summary>
    Private Sub CapturarTurno()
        With objform
            Try
                Dim Param(0) As String
                Param(0) = ""
                Dim dtsTipo As DataSet = New DataSet
                dtsTipo = clsBaseDatos.Seleccion("CapturarTurno", Param, -1)
                If IsNothing(dtsTipo) = False Then
                    If dtsTipo.Tables(0).Rows.Count > 0 Then
                        For Each Rw As DataRow In dtsTipo.Tables(0).Rows
                            .ddlTurno.SelectedValue = Rw("Id")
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
    ''' Binds the shift list even when the result is empty and then reports no results in the status
    ''' bar. Exceptions are swallowed without a message.
    ''' </summary>
    Private Sub evtRefrescarTurno()
        With objform
            Try
                Dim Param(0) As String
                Param(0) = ""
                Dim dtsTipo As DataSet = New DataSet
                dtsTipo = clsBaseDatos.Seleccion("Turno", Param, -1)
                If IsNothing(dtsTipo) = False Then
                    If dtsTipo.Tables(0).Rows.Count > 0 Then
                        .ddlTurno.DataSource = dtsTipo.Tables(0)
                    Else
                        .ddlTurno.DataSource = dtsTipo.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Queries "Descolgado" with the program number. Rows make the viga and shift lists usable and
    ''' move focus to the viga list; the same assignments repeat once per row. An empty result binds
    ''' the empty table and disables both lists, so no grid load can pick a viga.
    ''' </summary>
    Private Sub CargarPrograma()
        With objform
            Try
                Dim Param(0) As String
                Dim dtsCarga As DataSet = New DataSet
                Param(0) = .tbxNPrograma.Text.Trim
                dtsCarga = clsBaseDatos.Seleccion("Descolgado", Param, 0)
                If IsNothing(dtsCarga) = False Then
                    If dtsCarga.Tables(0).Rows.Count > 0 Then
                        For Each Rw As DataRow In dtsCarga.Tables(0).Rows
                            .ddlViga.DataSource = dtsCarga.Tables(0)
                            .ddlViga.Enabled = True
                            .ddlViga.Focus()
                            .ddlTurno.Enabled = True
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        .ddlViga.DataSource = dtsCarga.Tables(0)
                        .ddlViga.Enabled = False
                        .ddlTurno.Enabled = False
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
    ''' Returns True, meaning stop, when the program box is blank; it also shows a message and
    ''' focuses the box, and every caller exits on True. If an exception occurs, the function's
    ''' default result of False lets callers continue.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean

        With objform
            Try
                ''''''''''''''''''''''''''''''''''''''
                '''Combrobar Campos vacios
                ''''''''''''''''''''''''''''''''''''''
                If .tbxNPrograma.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgColgado.msgNumeroPrograma, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    objform.tbxNPrograma.Focus()
                    Exit Function
                Else
                    Validar_Campo_vacio = False
                End If
            Catch ex As Exception

            End Try
        End With
    End Function
    ''' <summary>
    ''' The order of the Add calls sets the column indexes that ColGrid mirrors and that the rest of
    ''' the class hardcodes; inserting or moving a column shifts every later index. Each
    ''' DataPropertyName binds a column to the returned table by column name. The editable columns
    ''' are 0, 7, 9, 10, 11 and 17, and Reproceso and Motivo are hidden.
    ''' </summary>
    Private Sub ConfigurarGrilla()

        With objform
            Try



                With .dtgPrincipal

                    Dim oChk As New DataGridViewCheckBoxColumn
                    With oChk

                        ' Bound to the Seleccionar column, so grabar reads True here for the rows
                        ' the user checked.
                        .DataPropertyName = "Seleccionar"
                        .HeaderText = ""
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue


                        .Width = 20
                        .ReadOnly = False
                        .Visible = True
                        .SortMode = DataGridViewColumnSortMode.NotSortable

                    End With
                    .Columns.Add(oChk)

                    Dim ColId As New DataGridViewTextBoxColumn
                    With ColId

                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable

                    End With
                    .Columns.Add(ColId)

                    Dim objcollist_1 As New DataGridViewTextBoxColumn
                    With objcollist_1

                        .DataPropertyName = "Viga"
                        .HeaderText = "Viga"
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(objcollist_1)

                    Dim ColNro As New DataGridViewTextBoxColumn
                    With ColNro

                        .DataPropertyName = "Nro_programa"
                        .HeaderText = "N° Prog."
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .Width = 60
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True
                        .SortMode = DataGridViewColumnSortMode.NotSortable

                    End With
                    .Columns.Add(ColNro)
                    Dim objcollist_2 As New DataGridViewTextBoxColumn
                    With objcollist_2

                        .DataPropertyName = "Cod_Comp"
                        .HeaderText = "Cód.Producto"
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .Width = 90
                        .ReadOnly = True
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(objcollist_2)

                    Dim Colcliente As New DataGridViewTextBoxColumn
                    With Colcliente

                        .DataPropertyName = "Nombre_Fantasia"
                        .HeaderText = "Cliente"
                        .Width = 130
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .SortMode = DataGridViewColumnSortMode.NotSortable

                    End With
                    .Columns.Add(Colcliente)

                    Dim objcollista_3 As New DataGridViewTextBoxColumn
                    With objcollista_3
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Producto"
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .Width = 300
                        .ReadOnly = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Visible = True
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(objcollista_3)
                    Dim ColCantidad_DesCol As New DataGridViewTextBoxColumn
                    With ColCantidad_DesCol

                        .DataPropertyName = "Cantidad_DesCol"
                        .HeaderText = "Cant. Desc."
                        .Width = 60
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue

                        .ReadOnly = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                        .SortMode = DataGridViewColumnSortMode.NotSortable

                    End With
                    .Columns.Add(ColCantidad_DesCol)
                    Dim ColColgadas As New DataGridViewTextBoxColumn
                    With ColColgadas

                        .DataPropertyName = "Cant_Colgada"
                        .HeaderText = "Cant. Colg."
                        .Width = 60
                        .DefaultCellStyle.BackColor = Color.LightGoldenrodYellow
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                        .ToolTipText = "Cantidad"
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(ColColgadas)

                    Dim ColKilo_Descol As New DataGridViewTextBoxColumn
                    With ColKilo_Descol

                        .DataPropertyName = "Kilo_Descol"
                        .HeaderText = "Kilo"
                        .Width = 60
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue

                        .ReadOnly = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                        .SortMode = DataGridViewColumnSortMode.NotSortable

                    End With
                    .Columns.Add(ColKilo_Descol)
                    Dim ColReproceso As New DataGridViewTextBoxColumn
                    With ColReproceso

                        .DataPropertyName = "Reproceso"
                        .HeaderText = "Reproceso"
                        .Width = 80
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue

                        .ReadOnly = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable

                    End With
                    .Columns.Add(ColReproceso)

                    Dim ColMotivo As New DataGridViewTextBoxColumn
                    With ColMotivo

                        .DataPropertyName = "Motivo"
                        .HeaderText = "Motivo"
                        .Width = 60
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue


                        .ReadOnly = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = False
                        .SortMode = DataGridViewColumnSortMode.NotSortable

                    End With
                    .Columns.Add(ColMotivo)

                    Dim ColId_Prg_Enc As New DataGridViewTextBoxColumn
                    With ColId_Prg_Enc

                        .DataPropertyName = "Id_Prg_Enc"
                        .Visible = False

                    End With
                    .Columns.Add(ColId_Prg_Enc)
                    Dim ColId_Producto As New DataGridViewTextBoxColumn
                    With ColId_Producto

                        .DataPropertyName = "Id_Producto"
                        .Visible = False

                    End With
                    .Columns.Add(ColId_Producto)

                    Dim colIdturnoDesColgado As New DataGridViewTextBoxColumn
                    With colIdturnoDesColgado

                        .DataPropertyName = "Id_turnoDesColgado"
                        .Visible = False

                    End With
                    .Columns.Add(colIdturnoDesColgado)

                    Dim objcollist_17 As New DataGridViewTextBoxColumn
                    With objcollist_17
                        .DataPropertyName = "fecha_col"
                        .HeaderText = "Fecha Colg."
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .ReadOnly = True
                        .Width = 80
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                    End With
                    .Columns.Add(objcollist_17)

                    Dim objcollist_18 As New DataGridViewTextBoxColumn
                    With objcollist_18
                        .DataPropertyName = "fecha_descol"
                        .HeaderText = "Fecha Desc."
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .Width = 80
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True

                    End With
                    .Columns.Add(objcollist_18)

                    Dim ColObser_Colg As New DataGridViewTextBoxColumn
                    With ColObser_Colg

                        .DataPropertyName = "ObservacionDescolgado"
                        .HeaderText = "Observación"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .ReadOnly = False
                        ' Limits typed observations to 20 characters; grabar sends this cell
                        ' quoted, with its single quotes doubled.
                        .MaxInputLength = 20
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True

                    End With
                    .Columns.Add(ColObser_Colg)

                End With
            Catch ex As Exception

            End Try
        End With
    End Sub
    ''' <summary>
    ''' Fills the report's typed dataset through its table adapter for the given program Id and
    ''' shows the report modelessly. The print button is disabled while the fill runs and re-enabled
    ''' once Show returns.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)
        With objform
            .btnImprimir.Enabled = False
            Dim frmImpresion As New frmReportes
            frmImpresion.paConsDescolgado_rptTableAdapter.Fill(frmImpresion.dtsODBC.paConsDescolgado_rpt, Id)
            frmImpresion.rptDescolgado.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            frmImpresion.rptDescolgado.Visible = True
            frmImpresion.Show()
            .btnImprimir.Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' The Escribir value of the last permission row wins. If Cargar_Permiso returns nothing or no
    ''' rows, bolGuardar keeps its initial False.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim Ds As New DataSet
            Ds = clsBaseDatos.Cargar_Permiso(intMenu)
            If IsNothing(Ds) = False Then
                If Ds.Tables(0).Rows.Count > 0 Then
                    For Each rw As DataRow In Ds.Tables(0).Rows
                        bolGuardar = rw("Escribir")
                    Next
                End If
            End If
        End With
    End Sub
    Private Sub PermisoReproceso(ByVal intMenu As Integer)
        With objform
            Dim Ds As New DataSet
            Ds = clsBaseDatos.Cargar_Permiso(intMenu)
            If IsNothing(Ds) = False Then
                If Ds.Tables(0).Rows.Count > 0 Then
                    For Each rw As DataRow In Ds.Tables(0).Rows
                        bolReproceso = rw("Escribir")
                    Next
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Each row is sent on its own, and a failed row shows an error but does not stop the remaining
    ''' rows. The grid is reloaded only if at least one row was saved.
    ''' </summary>
    Private Sub grabar()
        If Validar_Campo_vacio() Then Exit Sub


        Dim Resultado As Integer
        Dim i As Integer

        Dim Aviso As Boolean = True
        Dim bolGrabado As Boolean = False
        Dim dtsAlarma As DataSet
        With objform
            dtsAlarma = New DataSet
            ' Clearing the selection first means the rows selected below are only those that
            ' raised an alarm during this save.
            .dtgPrincipal.ClearSelection()
            For i = 0 To .dtgPrincipal.RowCount - 1
                ' A row is sent only when both quantity (7) and kilos (9) are non-empty and the
                ' check in column 0 is set.
                If Not (.dtgPrincipal(7, i).Value.ToString = "") And Not (.dtgPrincipal(9, i).Value.ToString = "") Then
                    If .dtgPrincipal(0, i).Value = True Then
                        Dim prm(11) As String
                        prm(0) = .dtgPrincipal(1, i).Value
                        prm(1) = .dtgPrincipal(7, i).Value
                        ' Replaces the decimal comma with a dot, so "12,5" is sent as "12.5".
                        prm(2) = Replace(.dtgPrincipal(9, i).Value.ToString, ",", ".")
                        prm(3) = Id_Usuario.ToString
                        prm(4) = .dtgPrincipal(10, i).Value
                        ' Wraps the motive in single quotes and doubles any quote inside it, so
                        ' doesn't becomes 'doesn''t'; a DBNull motive is sent as ''.
                        prm(5) = "'" & Replace(Convert.ToString(IIf(Not IsDBNull(.dtgPrincipal(11, i).Value), .dtgPrincipal(11, i).Value, "")), "'", "''") & "'"
                        prm(6) = .dtgPrincipal(12, i).Value
                        prm(7) = .dtgPrincipal(13, i).Value
                        ' The selected shift is sent twice, in prm(8) and prm(9).
                        prm(8) = .ddlTurno.SelectedValue
                        prm(9) = .ddlTurno.SelectedValue
                        prm(10) = "'" & .dtpFechaPrograma.Text & "'"
                        prm(11) = "'" & Replace(Convert.ToString(.dtgPrincipal(17, i).Value), "'", "''") & "'"
                        ' A positive Resultado counts as success and is then passed to SelAlarma
                        ' as an identifier.
                        Resultado = clsBaseDatos.AgregarActualizarDatos("DesColgado", prm, 11, False)
                        If Resultado > 0 Then
                            bolGuardar = True
                            bolGrabado = True
                            dtsAlarma = clsBaseDatos.SelAlarma(2, Resultado, 0, 0)
                            If IsNothing(dtsAlarma) = False AndAlso dtsAlarma.Tables(0).Rows.Count > 0 Then
                                For Each Rw As DataRow In dtsAlarma.Tables(0).Rows
                                    ' Compares the unhung quantity with the hung quantity and
                                    ' selects the row plus shows a style-16 (critical) message
                                    ' when they differ, with one message for lower and another for
                                    ' higher. Equal quantities show nothing.
                                    If Rw("Cantidad_Descol") < Rw("Cantidad_col") Then
                                        .dtgPrincipal.Rows(i).Selected = True
                                        MsgBox(My.Resources.msgAlarma.msgDescolgadoColgadoMenor, 16, My.Resources.Mensajes.msgMensaje)
                                        Aviso = False
                                    End If
                                    If Rw("Cantidad_Descol") > Rw("Cantidad_col") Then
                                        .dtgPrincipal.Rows(i).Selected = True
                                        MsgBox(My.Resources.msgAlarma.msgDescolgadoColgadoMayor, 16, My.Resources.Mensajes.msgMensaje)
                                        Aviso = False
                                    End If
                                Next
                            End If
                        Else
                            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        End If
                    End If
                End If
            Next
            ' Reloading refreshes the totals and colours, and because bolGuardar is now True it
            ' also re-enables saving for rows that have a quantity.
            If bolGrabado Then
                CargarGrilla()
                MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End If
        End With
    End Sub

#End Region

End Class
