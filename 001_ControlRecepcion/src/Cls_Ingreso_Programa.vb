''' <summary>
''' Drives a WinForms screen that builds a program from received guide lines. It builds the grid
''' columns, loads the lines in a date range, lets the user tick rows, and saves a program header
''' plus one detail per ticked row, then offers a report. The constructor sets up permissions, grid,
''' dates and the shift list before the first load, then shows the form owned by the caller. The
''' form's save, print, filter, edit and close events come back into this class through WithEvents.
''' Estado_Form decides whether grabar inserts a new header or reuses Id_Programa, and whether
''' CargarPrograma proposes the next program number. The column positions fixed by ConfigurarGrilla
''' and named in ColGrid are what grabar reads by plain index, so the two must stay in step.
''' </summary>
Public Class Cls_Ingreso_Programa

#Region "Enumeradores"
    'Enumeradores
    Public Enum ColGrid
        ''' <summary>
        ''' Members follow the order in which ConfigurarGrilla adds columns, so each value equals a
        ''' column index, from Id at 0 to Servicio at 17; grabar uses these same positions as bare
        ''' numbers.
        ''' </summary>
        Id
        Seleccionar
        FECHA
        NRO_GUIA
        Nombre_Fantasia
        LINEA
        COD_COMP
        DESCRIPCION
        DOC_REFERENCIA
        FECHA_COMPROMISO
        TOTAL
        Id_Cliente
        Id_Product0
        Total_Guia
        Prioridad
        Id_Det
        Comentario
        Servicio

    End Enum

    ''' <summary>
    ''' Nuevo and Modificar carry -1 and 0, the integer values VB gives True and False, which lines
    ''' up with the Boolean Estado_Form where True makes grabar insert a new header.
    ''' </summary>
    Public Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum
#End Region

#Region "Atributos"
    'Atributos

    Dim WithEvents objform As New Frm_Ingreso_Programa
    ''' <summary>
    ''' One data-access object serves every load and save in this class.
    ''' </summary>
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim _nombre_actual As String
    Dim clsUtiles As New Cls_Utiles
    Dim bolEstado_Nuevo As Boolean
    Dim intId_Guia As Integer
    Dim intId_CLiente As Integer
    Dim Strtr_Descripcion As String

    ''' <summary>
    ''' True only while the constructor runs, from before Permiso until after the form is shown.
    ''' </summary>
    Dim bolIniciado As Boolean
    Dim intId_Programa As Integer
#End Region

#Region "Constructores"
    'Constructores

    Sub New(ByVal objformPrincipal As Form, ByVal bolEstForm As Boolean, ByVal Id_Prog As Integer, ByVal NumeroProg As String)

        With objform

            bolIniciado = True
            ' Runs first so the save button's enabled state comes from the stored permission for
            ' this screen; Permiso has no Try, so a failure there reaches this constructor.
            Permiso(My.Resources.msgValoresFormulario.IngresoPrograma)

            ' Columns must exist before CargarPrograma binds data, so that bound fields land in
            ' the fixed positions grabar reads.
            ConfigurarGrilla()

            .tbxNPrograma.Text = NumeroProg

            ' Id_Programa and Estado_Form are set before the first load because CargarPrograma
            ' reads Estado_Form to decide whether to propose a new program number.
            Id_Programa = Id_Prog

            Estado_Form = bolEstForm
            ' The range starts on January 1 of the current year; the built string reads as January
            ' 1 whether it is parsed day-first or month-first.
            .dtpFecha.Value = CDate("01-01-" & Now.Year)
            ' The end of the range is today plus three days, e.g. the 10th gives the 13th.
            .dtpFechaTermino.Value = DateAdd("d", 3, Date.Now)
            ' The program date is written as dd/MM/yyyy text into the control's first child, and
            ' grabar passes this same text to InsPrograma.
            .dtpFechaPrograma.Controls(0).Text = Format(Date.Now, "dd/MM/yyyy")
            ' The shift list is filled before the load so ddlTurno already has a SelectedValue
            ' when saving.
            evtRefrescarTurno()
            CargarPrograma()

            ' Shown modeless with the caller as owner, so the constructor returns while the form
            ' stays open.
            .Show(objformPrincipal)
            bolIniciado = False

        End With

    End Sub
#End Region

#Region "Propiedades"

    ''' <summary>
    ''' True makes grabar insert a new header and CargarPrograma propose the next number; False
    ''' makes grabar attach details to Id_Programa.
    ''' </summary>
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

    Public Property Id_CLiente() As Integer
        Get
            Return intId_CLiente
        End Get
        Set(ByVal value As Integer)
            intId_CLiente = value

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

#End Region

#Region "Eventos"
    'Eventos
    Private Sub evtTurno() Handles objform.evtTurno

        ' Re-reads the shift list from the database into ddlTurno.
        With objform

            'RrefrescarTurno 

            evtRefrescarTurno()

        End With

    End Sub

    Private Sub evtImprimir() Handles objform.evtImprimir

        With objform


            Dim intId_prog As Integer
            ' Printing here runs only through the save prompt: with bolGuardado False, Yes saves
            ' then prints and No does nothing; with bolGuardado True nothing runs.
            If bolGuardado = False Then

                If MsgBox(My.Resources.Mensajes.msgGuardar, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                    ' The number is read before grabar because grabar reloads, and for a new
                    ' program CargarPrograma then replaces tbxNPrograma with the next number; the
                    ' text converts implicitly to Integer, so non-numeric text raises an error
                    ' here.
                    intId_prog = .tbxNPrograma.Text.Trim
                    grabar()
                    imprimir(intId_prog)
                End If
            End If

        End With
    End Sub

    Private Sub evtGrabar() Handles objform.evtGrabar

        Dim intId_prog As Integer
        ' Captured before saving for the same reason as in evtImprimir: the reload inside grabar
        ' can overwrite the number box.
        intId_prog = objform.tbxNPrograma.Text.Trim
        grabar()
        ' The print offer follows grabar whatever it reported, and prints by the number captured
        ' above.
        If MsgBox(My.Resources.Mensajes.msgImprimir, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
            imprimir(intId_prog)
        End If

    End Sub

    Private Sub evtBuscar() Handles objform.evtBuscar

    End Sub

    Private Sub evtEditar(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditar

        With objform

            ' Only the Seleccionar column reacts; clicks in other columns are left to the grid.
            Select Case col

                Case ColGrid.Seleccionar

                    ' An untouched checkbox cell holds DBNull, so it is given a value before the
                    ' toggle below compares it. The 1 and 0 written are kept as True and False, as
                    ' Seleccionar comes as a flag (paPrograma_Sel), which Validar_Campo_vacio and
                    ' grabar test for True.
                    If .dtgPrincipal(col, row).Value Is DBNull.Value Then
                        .dtgPrincipal(col, row).Value = 1
                    End If

                    ' A cell holding 1 or True becomes 0, and one holding 0 or False becomes 1.
                    If .dtgPrincipal(col, row).Value = True Then
                        .dtgPrincipal(col, row).Value = 0
                    Else

                        .dtgPrincipal(col, row).Value = 1

                    End If

            End Select

        End With

    End Sub

    ''' <summary>
    ''' Reloads with whatever dates are now in dtpFecha and dtpFechaTermino.
    ''' </summary>
    Private Sub evtFiltrar() Handles objform.evtFiltro

        CargarPrograma()

    End Sub

    Private Sub evtCerrar() Handles objform.evtCerrar

        With objform
            .Close()
        End With

    End Sub
#End Region

#Region "Métodos"
    ''' <summary>
    ''' Builds 18 columns in a fixed order, and DataPropertyName ties each to a field of the table
    ''' SelPrograma returns. The hidden columns still carry the ids and totals that grabar sends.
    ''' Any exception is caught and dropped, leaving whatever columns were already added.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        Try

            With objform.dtgPrincipal

                'AGREGAR COLUMNAS
                Dim colId As New DataGridViewTextBoxColumn()
                Dim colId_Det As New DataGridViewTextBoxColumn()
                Dim colSeleccionar As New DataGridViewCheckBoxColumn()
                Dim ColFECHA As New DataGridViewTextBoxColumn()
                Dim ColNumero_Guia As New DataGridViewTextBoxColumn
                Dim colNombre_Fantasia As New DataGridViewTextBoxColumn

                Dim colLinea As New DataGridViewTextBoxColumn()
                Dim colCod_Comp As New DataGridViewTextBoxColumn()
                Dim colDescripcion As New DataGridViewTextBoxColumn()
                Dim colDoc_Referencia As New DataGridViewTextBoxColumn()
                Dim colFec_Compromiso As New DataGridViewTextBoxColumn()
                Dim ColSeleccionaTOTAL As New DataGridViewTextBoxColumn()
                Dim ColSeleccionaTOTAL_Guia As New DataGridViewTextBoxColumn()

                Dim colId_Cliente As New DataGridViewTextBoxColumn()
                Dim colId_Producto As New DataGridViewTextBoxColumn()

                Dim colPrioridad As New DataGridViewTextBoxColumn()

                Dim colComentario As New DataGridViewTextBoxColumn()

                Dim colServicio As New DataGridViewTextBoxColumn()

#Region "Visible False"
                'HIDDEN'
                With colId
                    .DataPropertyName = "Id"
                    .HeaderText = "Id"
                    .Width = 80
                    .Visible = False
                End With
                ' The hidden column at index 0 holds the row's Id, which grabar sends as one of
                ' the detail arguments.
                .Columns.Add(colId)
#End Region
                'colSeleccionar
                With colSeleccionar
                    .DataPropertyName = "Seleccionar"
                    .HeaderText = ""
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    .Width = 20
                    ' Left editable so evtEditar can toggle it.
                    .ReadOnly = False
                    .Visible = True
                End With

                .Columns.Add(colSeleccionar)

                'colFECHA
                With ColFECHA
                    .DataPropertyName = "Fecha"
                    .HeaderText = "Fec.Recep."
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .DefaultCellStyle.Format = "dd-MM-yyyy"
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = True
                    .Visible = True

                End With
                .Columns.Add(ColFECHA)

                With ColNumero_Guia
                    .DataPropertyName = "NRO_GUIA"
                    .HeaderText = "Nro. Guía"
                    .Width = 50
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Visible = True
                End With
                .Columns.Add(ColNumero_Guia)

                With colNombre_Fantasia
                    .DataPropertyName = "Nombre_Fantasia"
                    .HeaderText = "Cliente"
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .Width = 120
                    .ReadOnly = True
                    .Visible = True
                End With
                .Columns.Add(colNombre_Fantasia)

                With colLinea
                    .DataPropertyName = "Linea"
                    .HeaderText = "Línea"
                    .Width = 50
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Visible = True
                End With

                .Columns.Add(colLinea)

                'colCod_Comp
                With colCod_Comp
                    .DataPropertyName = "COD_COMP"
                    .HeaderText = "Cód. Producto"
                    .Width = 100
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .Visible = False

                End With
                .Columns.Add(colCod_Comp)

                'colDescripcion
                With colDescripcion
                    .DataPropertyName = "Descripcion"
                    .HeaderText = "Descripción"
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .Visible = True
                End With
                .Columns.Add(colDescripcion)

                'colDoc_Referencia
                With colDoc_Referencia
                    .DataPropertyName = "DOC_REFERENCIA"
                    .HeaderText = "Doc. Ref."
                    .Width = 50
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Visible = True
                End With
                .Columns.Add(colDoc_Referencia)

                'colFec_Compromiso
                With colFec_Compromiso
                    .DataPropertyName = "FEC_COMPROMISO"
                    .HeaderText = "Fec. Comp."
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ToolTipText = "Fecha Compromiso"
                    .DefaultCellStyle.Format = "dd-MM-yyyy"
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    ' The commitment date stays editable, and the edited value is what grabar
                    ' sends from index 9.
                    .ReadOnly = False
                    .Visible = True
                End With
                .Columns.Add(colFec_Compromiso)

                With ColSeleccionaTOTAL

                    ' The program total at index 10 is editable; grabar compares it with
                    ' TOTAL_Guia at index 13 to build a "1" or "0" flag.
                    .DataPropertyName = "TOTAL_Prg"
                    .HeaderText = "Total"
                    .Width = 50
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = False
                    .Visible = True
                End With
                .Columns.Add(ColSeleccionaTOTAL)

                'VARIABLES NO VISIBLES
                'colId_Cliente
                With colId_Cliente
                    .DataPropertyName = "Id_Cliente"
                    .HeaderText = "Id"
                    .Width = 80
                    .Visible = False

                End With
                .Columns.Add(colId_Cliente)

                'colId_Producto
                With colId_Producto
                    .DataPropertyName = "Id_Producto"
                    .HeaderText = "Id"
                    .Width = 80
                    .Visible = False

                End With
                .Columns.Add(colId_Producto)

                'ColSeleccionaTOTAL_Guia
                With ColSeleccionaTOTAL_Guia

                    ' The hidden guide total at index 13 is used only in that comparison.
                    .DataPropertyName = "TOTAL_Guia"
                    .HeaderText = "Total"
                    .Width = 50
                    .ReadOnly = False
                    .Visible = False
                End With
                .Columns.Add(ColSeleccionaTOTAL_Guia)

                'colPrioridad
                With colPrioridad
                    ' A hidden priority letter; grabar maps N, P and E to 0, 1 and 2, and any
                    ' other value to -1.
                    .DataPropertyName = "Prioridad"
                    .HeaderText = "Prioridad"

                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .Width = 50

                    .ReadOnly = False
                    .Visible = False
                End With
                .Columns.Add(colPrioridad)

                'colId_Det
                With colId_Det
                    .DataPropertyName = "Id_Det"
                    .HeaderText = "Id"
                    .Width = 80
                    .Visible = False

                End With

                .Columns.Add(colId_Det)

                With colComentario
                    .DataPropertyName = "Comentario"
                    .HeaderText = "Comentario"
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .Width = 110
                    .ReadOnly = False
                    ' Typed comments are cut at 10 characters, and grabar sends this text from
                    ' index 16.
                    .MaxInputLength = 10
                    .Visible = True
                End With

                .Columns.Add(colComentario)

                With colServicio
                    .DataPropertyName = "Servicio"
                    .HeaderText = "Servicio"
                    .Width = 100
                    .ReadOnly = True
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    .Visible = True
                End With
                .Columns.Add(colServicio)

            End With
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Queries the lines between the two pickers and binds them to the grid; for a new program it
    ''' also fills tbxNPrograma from the second result table. A null result or any exception shows
    ''' the generic error message.
    ''' </summary>
    Private Sub CargarPrograma()

        Dim ds As New DataSet
        Dim row As DataRow
        Dim row_nro As DataRow

        With objform
            Try


                ' Dates go as yyyyMMdd text, e.g. the fifth of March is sent as the year digits
                ' followed by 0305.
                ds = clsBaseDatos.SelPrograma(Format(.dtpFecha.Value, "yyyyMMdd"), Format(.dtpFechaTermino.Value, "yyyyMMdd"))

                If ds IsNot Nothing Then
                    ' With rows, the grid is enabled and bolGuardado is reset to False. With none,
                    ' the empty table is still bound so old rows disappear, and the grid is
                    ' disabled.
                    If ds.Tables(0).Rows.Count > 0 Then
                        For Each row In ds.Tables(0).Rows

                            ' CARGAR DATOS
                            .dtgPrincipal.DataSource = ds.Tables(0)
                            .dtgPrincipal.AllowUserToAddRows = False
                            .dtgPrincipal.AllowUserToDeleteRows = False
                            .dtgPrincipal.Enabled = True
                        Next
                        bolGuardado = False
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        'CARGAR DATOS
                        .dtgPrincipal.DataSource = ds.Tables(0)
                        .dtgPrincipal.Enabled = False

                    End If
                    If Estado_Form = True Then


                        ' Table 1 carries the last program number in field Nro. It is read only
                        ' when Estado_Form is True, so in that case the query must return a second
                        ' table.
                        If ds.Tables(1).Rows.Count > 0 Then
                            For Each row_nro In ds.Tables(1).Rows
                                ' A blank Nro starts numbering at 1; otherwise the proposal is Nro
                                ' plus one, e.g. 41 gives 42. With several rows, the last one
                                ' wins.
                                If row_nro("Nro").ToString = "" Then
                                    .tbxNPrograma.Text = "1"
                                Else
                                    .tbxNPrograma.Text = row_nro("Nro") + 1
                                End If

                            Next
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                        Else
                            'CARGAR DATOS
                            .dtgPrincipal.DataSource = ds.Tables(1)


                        End If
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
    ''' Binds the second table of SelGuiaCargar's result read-only to the grid, with no adding or
    ''' deleting, and enables grpDetalle; an empty second table leaves the grid and status
    ''' unchanged.
    ''' </summary>
    Private Sub CargarEncabezado(ByVal Id As Integer)

        Dim ds As New DataSet
        Dim row As DataRow
        Dim row_detalle As DataRow

        With objform
            Try

                ds = clsBaseDatos.SelGuiaCargar(Id)


                If ds IsNot Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        For Each row In ds.Tables(0).Rows


                        Next

                    End If
                    If ds.Tables(1).Rows.Count > 0 Then
                        For Each row_detalle In ds.Tables(1).Rows

                            ' CARGAR DATOS
                            .dtgPrincipal.DataSource = ds.Tables(1)


                            .dtgPrincipal.ReadOnly = True
                            .dtgPrincipal.AllowUserToAddRows = False
                            .dtgPrincipal.AllowUserToDeleteRows = False


                            .grpDetalle.Enabled = True

                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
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
    ''' Stops at the first ticked row, so one tick is enough to pass. If an exception is caught, no
    ''' Return runs and the function yields False, the Boolean default, which lets grabar go on.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean

        Try
            With objform

                Dim bolPaso = False
                Dim i As Integer
                'Ver campos VACIOS...
                For i = 0 To .dtgPrincipal.RowCount - 1

                    ' A row counts as ticked only when column 1 holds True, as evtEditar sets it.
                    ' The function returns True when no row is ticked, and grabar saves only when
                    ' it returns False.
                    If .dtgPrincipal(1, i).Value = True Then

                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        bolPaso = True
                        Exit For
                    End If

                Next

                ' With no ticked row, the missing-detail message is shown and True tells grabar to
                ' skip saving.
                If bolPaso = False Then

                    MsgBox(My.Resources.msgIGuia.msgDetalle, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Return True

                Else
                    Return False

                End If


            End With


        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Fills ddlTurno from the Turno list; an empty result is still bound, and the status bar says
    ''' the search found nothing. Exceptions are dropped.
    ''' </summary>
    Private Sub evtRefrescarTurno()

        Dim ds As New DataSet
        Dim str_turno(0) As String
        str_turno(0) = ""

        With objform

            Try

                ds = clsBaseDatos.Seleccion("Turno", str_turno, -1)


                If ds IsNot Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then

                        .ddlTurno.DataSource = ds.Tables(0)
                    Else
                        .ddlTurno.DataSource = ds.Tables(0)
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
    ''' Opens a new report form on each call, fills its report table through the table adapter for
    ''' the given program number, and shows it in print layout. Both callers pass the number taken
    ''' from tbxNPrograma.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)
        Dim frmImp As New frmReportes
        frmImp.paConsPrograma_rptTableAdapter.Fill(frmImp.dtsODBC.paConsPrograma_rpt, Id)
        frmImp.rptPrograma.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        frmImp.rptPrograma.Visible = True
        frmImp.Show()

    End Sub
    ''' <summary>
    ''' Set True at the end of grabar; grabar then calls CargarPrograma, which sets it back to False
    ''' whenever the reload returns rows.
    ''' </summary>
    Dim bolGuardado As Boolean = False

    ''' <summary>
    ''' Saves the header for a new program and one detail per ticked row, reports the outcome, then
    ''' reloads the grid.
    ''' </summary>
    Private Sub grabar()

        With objform

            Dim intResultado As Integer
            Dim intResultado2 As Integer
            Dim bolFallo As Boolean = False
            Dim j As Integer

            ' Nothing is saved or reloaded when no row is ticked.
            If Not Validar_Campo_vacio() Then
                Try


                    If Estado_Form = False Then


                    ElseIf Estado_Form = True Then

                        ' The return value picks the path below: above 0 it is the new header id
                        ' used for the details, 0 gives the already-exists message, and below 0
                        ' gives the generic error.
                        intResultado = clsBaseDatos.InsPrograma(2, .tbxNPrograma.Text.Trim, .dtpFecha.Value, .dtpFechaTermino.Value, .ddlTurno.SelectedValue, .dtpFechaPrograma.Controls(0).Text)

                    End If
                    ' For an existing program the details attach to Id_Programa, so a value of 0
                    ' or less there takes the same message paths as a failed insert would.
                    If Estado_Form = False Then
                        intResultado = Id_Programa
                    End If


                    ' Details are written one call per ticked row. A failing row call does not
                    ' stop the loop or roll back rows already inserted, but the message then
                    ' tells of the failure.
                    If intResultado > 0 Then
                        For j = 0 To .dtgPrincipal.RowCount - 1

                            ' Rows whose checkbox was never touched hold DBNull and are skipped.
                            ' Only a value of True counts as selected.
                            If Not .dtgPrincipal(1, j).Value Is DBNull.Value Then
                                If .dtgPrincipal(1, j).Value = True Then

                                    ' Arguments by grid index: 15 Id_Det, 11 Id_Cliente, 12
                                    ' Id_Product0, 10 TOTAL, 5 LINEA and 9 FECHA_COMPROMISO. Next
                                    ' come a flag, "1" when TOTAL equals Total_Guia (e.g. 5 and 5)
                                    ' and "0" otherwise (3 and 5), and the Prioridad code. The
                                    ' list ends with 0 Id, 6 COD_COMP, 7 DESCRIPCION and 16
                                    ' Comentario.
                                    intResultado2 = clsBaseDatos.InsProgramaDet(2, intResultado, .dtgPrincipal(15, j).Value, .dtgPrincipal(11, j).Value, .dtgPrincipal(12, j).Value, .dtgPrincipal(10, j).Value, .dtgPrincipal(5, j).Value, .dtgPrincipal(9, j).Value,
                                                                                IIf(.dtgPrincipal(10, j).Value = .dtgPrincipal(13, j).Value, "1", "0"),
                                                                                                IIf(.dtgPrincipal(14, j).Value = "N", 0, IIf(.dtgPrincipal(14, j).Value = "P", 1, IIf(.dtgPrincipal(14, j).Value = "E", 2, -1))), .dtgPrincipal(0, j).Value,
                                             .dtgPrincipal(6, j).Value, .dtgPrincipal(7, j).Value, .dtgPrincipal(16, j).Value)
                                    ' Any row returning 0 or less marks the whole save as failed
                                    ' for the final message.
                                    bolFallo = bolFallo Or intResultado2 <= 0

                                End If
                            End If

                        Next
                        MsgBox(IIf(bolFallo, My.Resources.Mensajes.ErrorOperacionNorealizada, My.Resources.Mensajes.msgOperacionRealizada), MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                    ElseIf intResultado = 0 Then

                        .DialogResult = Windows.Forms.DialogResult.None
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.msgRegion.msgYaExiste, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                    Else
                        .DialogResult = Windows.Forms.DialogResult.None
                        .staLabel.Text = My.Resources.Mensajes.msgListo

                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                    End If
                    ' Reached after every branch above, including already-exists and error, so the
                    ' grid reloads either way; only an exception skips this.
                    bolGuardado = True
                    CargarPrograma()

                Catch ex As Exception

                    ' An exception shows its own message and no reload runs, so the ticks and
                    ' edits stay in the grid.
                    .DialogResult = Windows.Forms.DialogResult.None
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                End Try
            End If

        End With

    End Sub

    ''' <summary>
    ''' Sets btnGuardar from the Escribir field of the permission rows for the given menu. With
    ''' several rows the last one decides, and a null or empty result leaves the button's state
    ''' unchanged.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)

        Dim ds As DataSet
        Dim row As DataRow

        With objform

            ds = New DataSet
            ds = clsBaseDatos.Cargar_Permiso(intMenu)

            If Not ds Is Nothing Then

                If ds.Tables(0).Rows.Count > 0 Then

                    For Each row In ds.Tables(0).Rows

                        .btnGuardar.Enabled = row("Escribir")
                    Next

                End If


            End If
        End With
    End Sub

#End Region



End Class
