''' <summary>
''' Drives a quality-control entry form: it loads a program's rows into a grid, takes per-row
''' control, rework and loss quantities, saves them through CLS_BaseDatos and prints reports. The
''' constructor reads the write permission, builds the grid columns, fills and preselects the shift
''' list, then shows the form; after that everything runs from form events routed here by Handles
''' clauses. Loading, saving and printing share the grid, whose column positions must match the
''' ColGrid enum, and three flags: bolIniciado mutes total recalculation during setup, bolEscribir
''' holds the write permission until a program loads, and bolGrabar decides whether printing first
''' offers to save.
''' </summary>
Public Class Cls_Control_Calidad

#Region "Variables"
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below receive the form's custom events; the form
    ''' is created with this object and only shown at the end of the constructor.
    ''' </summary>
    Private WithEvents objform As New Frm_Control_Calidad
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles
    Private bolEstado_Nuevo As Boolean
    ''' <summary>
    ''' True only while the constructor sets up the form, so grid changes made then do not trigger
    ''' the total recalculation in evtTotalcantidad.
    ''' </summary>
    Private bolIniciado As Boolean
    ''' <summary>
    ''' Read only by imprimir: False makes printing ask to save first. evtEditar sets it False,
    ''' while evtTotalcantidad and a finished guardar set it True.
    ''' </summary>
    Private bolGrabar As Boolean = False
    ''' <summary>
    ''' Write permission read by Permiso; CargarPrograma uses it to decide whether Grabar is enabled
    ''' once a program with rows is loaded.
    ''' </summary>
    Private bolEscribir As Boolean = False
    Private intId_Guia As Integer
#End Region

    Sub New(ByVal objformPrincipal As System.Windows.Forms.Form, ByVal bolEstForm As Boolean)
        ' Permiso runs before the grid and shift list exist; the two buttons are then disabled
        ' anyway, so Grabar stays off until CargarPrograma enables it from bolEscribir.
        With objform
            'Permisos
            Permiso(My.Resources.msgValoresFormulario.IngresarControlCalidad)
            bolIniciado = True
            .dtpFechaPrograma.Value = Date.Now()
            ConfigurarGrilla()
            .btnImprimir.Enabled = False
            .btnGrabar.Enabled = False
            bolIniciado = False
            ' The shift list must be bound before CapturarTurno sets its SelectedValue, so these
            ' two calls keep this order.
            Call evtRefrescarTurno()
            Call CapturarTurno()
            ' Shown modeless with the main form as owner; the constructor returns while the form
            ' stays open.
            .Show(objformPrincipal)
        End With
    End Sub
#Region "Eventos"
    ''' <summary>
    ''' Only the ESTADO_GUIA checkbox column is handled; clicks on any other column do nothing here.
    ''' </summary>
    Private Sub evtEditar(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditar
        With objform
            Select Case col

                Case ColGrid.ESTADO_GUIA

                    ' The checkbox cycles by its current value: empty becomes True, True becomes
                    ' 0, and a cleared box becomes 1 only when the programmed CANTIDAD equals
                    ' Total_Control.
                    If .dtgPrincipal(col, row).Value Is DBNull.Value Then
                        .dtgPrincipal(col, row).Value = True
                    ElseIf .dtgPrincipal(col, row).Value = True Then
                        .dtgPrincipal(col, row).Value = 0

                    ' Example: CANTIDAD 48 and Total_Control 48 closes the row; with a total of 45
                    ' the box stays 0 and the mismatch message is shown.
                    ElseIf .dtgPrincipal(ColGrid.CANTIDAD, row).Value = .dtgPrincipal(ColGrid.Total_Control, row).Value Then
                        .dtgPrincipal(col, row).Value = 1
                    Else
                        .dtgPrincipal(col, row).Value = 0
                        MsgBox(My.Resources.msgControlCalidad.msgAvisoNoConciden, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)

                    End If
                    ' Any change to the close flag marks the data as unsaved, so the next print
                    ' first offers to save.
                    bolGrabar = False
            End Select

        End With
    End Sub

    Private Sub evtGrabar() Handles objform.evtGrabar
        Call guardar()
    End Sub

    ''' <summary>
    ''' Both the search button and the form's grid-load event reload the grid from the program
    ''' number in the textbox.
    ''' </summary>
    Private Sub evtBuscar() Handles objform.evtBuscar
        Call CargarPrograma()
    End Sub

    Private Sub EvtCargarGrilla() Handles objform.evtCargarGrilla
        Call CargarPrograma()
    End Sub

    ''' <summary>
    ''' Recomputes the row's read-only Total_Control whenever the form reports a quantity change.
    ''' </summary>
    Private Sub evtTotalcantidad(ByVal intCol As Integer, ByVal intFila As Integer) Handles objform.evtTotalCantidad
        If Not bolIniciado Then
            With objform
                Try
                    ' Total is Control_Calidad + Merma + Reproceso, e.g. 40 + 5 + 3 = 48. If any
                    ' part cannot be added, the exception is swallowed and both the total and
                    ' bolGrabar stay as they were.
                    .dtgPrincipal(ColGrid.Total_Control, intFila).Value = .dtgPrincipal(ColGrid.Control_Calidad, intFila).Value + .dtgPrincipal(ColGrid.Merma, intFila).Value + .dtgPrincipal(ColGrid.Reproceso, intFila).Value
                    bolGrabar = True
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub

    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            .btnImprimir.Enabled = False
            ' The button is disabled while the report dialog is open. Without a numeric program
            ' number in the textbox the number message is shown instead.
            Dim intNPrograma As Integer
            ' A non-numeric entry never reaches imprimir, so neither the save prompt nor the
            ' report appears.
            If Integer.TryParse(.tbxNPrograma.Text.Trim, intNPrograma) Then
                imprimir(intNPrograma)
            Else
                MsgBox(My.Resources.msgColgado.msgNumeroPrograma, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End If
            .btnImprimir.Enabled = True
        End With
    End Sub
    ''' <summary>
    ''' Passes the typed program number to the lookup through clsParametros.Id_Nro_Programa, then
    ''' writes back whatever value that field holds once the Cls_AyudaPrograma object has been
    ''' created.
    ''' </summary>
    Private Sub evtAyudaPrograma() Handles objform.evtAyudaPrograma
        With objform
            ' A blank textbox leaves the value already in clsParametros.Id_Nro_Programa in place,
            ' so the previous number is written back.
            If .tbxNPrograma.Text.Trim <> "" Then
                clsParametros.Id_Nro_Programa = CInt(.tbxNPrograma.Text.Trim)
            End If
            Dim objAyuda As New Cls_AyudaPrograma(objform)

            .tbxNPrograma.Text = clsParametros.Id_Nro_Programa.ToString
            .tbxNPrograma.Focus()
        End With
    End Sub
    Private Sub evtAyudaViga(ByVal intId_programa As Integer, ByVal intId_Guia As Integer, ByVal intId_producto As Integer) Handles objform.evtAyudaViga
        With objform
            ' Opens the lookup for the program, guide and product ids sent by the grid's help
            ' button; nothing is read back from the object here.
            Dim objAyudaProducto As New Cls_AyudaViga(intId_programa, intId_Guia, intId_producto)

        End With
    End Sub
#End Region

#Region "Metodos"

    ''' <summary>
    ''' Loads the program typed in the textbox into the grid and sets the buttons from the result; a
    ''' blank textbox does nothing at all.
    ''' </summary>
    Private Sub CargarPrograma()
        Dim dstCalidad As DataSet
        Try
            With objform
                Try
                    If .tbxNPrograma.Text.Trim <> "" Then
                        dstCalidad = New DataSet
                        dstCalidad = clsBaseDatos.SelControlCalidad(.tbxNPrograma.Text.Trim)


                        ' A null DataSet means the query failed, which gives the generic error
                        ' message while the grid keeps its old rows.
                        If Not dstCalidad Is Nothing Then
                            ' With rows, the grid is bound, new-row entry is turned off, printing
                            ' is enabled and Grabar follows bolEscribir; the loop body is the same
                            ' for each row, so the outcome is that of a single pass.
                            If dstCalidad.Tables(0).Rows.Count > 0 Then
                                For Each drwCalidad As DataRow In dstCalidad.Tables(0).Rows
                                    .dtgPrincipal.DataSource = dstCalidad.Tables(0)
                                    .dtgPrincipal.AllowUserToResizeRows = False
                                    .dtgPrincipal.AllowUserToAddRows = False
                                    .btnImprimir.Enabled = True
                                    .btnGrabar.Enabled = bolEscribir
                                    .dtgPrincipal.Focus()
                                Next
                                .staLabel.Text = My.Resources.Mensajes.msgListo
                            Else
                                ' The empty table is still bound so the previous program's rows
                                ' disappear, and both buttons are disabled before the message is
                                ' shown.
                                .dtgPrincipal.DataSource = dstCalidad.Tables(0)
                                .dtgPrincipal.AllowUserToAddRows = False
                                .btnImprimir.Enabled = False
                                .btnGrabar.Enabled = False
                                MsgBox(My.Resources.msgControlCalidad.msgGuiaDespachada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                            End If
                        Else
                            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        End If


                    End If

                Catch ex As Exception
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End Try
            End With

        Catch ex As Exception
            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
        End Try
    End Sub


    ''' <summary>
    ''' Returns True and shows the no-data message only when no grid row has a Total_Control value;
    ''' guardar then stops before writing anything.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean
        Dim intCont As Integer
        Dim bolCap As Boolean
        With objform
            Try
                bolCap = False
                ' The first row that has a total clears the flag and ends the loop, so one filled
                ' row is enough to allow saving. An empty grid returns False, and so does any
                ' exception, since the function then ends without a Return.
                For intCont = 0 To .dtgPrincipal.RowCount - 1
                    If .dtgPrincipal(ColGrid.Total_Control, intCont).Value Is DBNull.Value Then
                        ' The uncommitted new row is not counted as an empty data row.
                        If .dtgPrincipal.Rows(intCont).IsNewRow = False Then
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                            bolCap = True
                        End If
                    Else
                        bolCap = False
                        Exit For
                    End If

                Next
                If bolCap Then
                    MsgBox(My.Resources.msgControlCalidad.msgNoHayDatos, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception

            End Try
        End With
    End Function

    ''' <summary>
    ''' Builds the grid columns in a fixed order; each position must match its ColGrid value, and
    ''' each DataPropertyName must match a column name returned by SelControlCalidad.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        Try
            With objform.dtgPrincipal

                ' The help button column takes index 0, which is why ColGrid starts at Id = 1.
                Dim btnCommand As New DataGridViewButtonColumn()
                With btnCommand
                    .Text = "Listar"
                    .Width = 40
                    .UseColumnTextForButtonValue = True
                    .HeaderText = "Ayuda"
                    .Name = "btnAyuda"
                End With
                .Columns.Add(btnCommand)

                'Id
                Dim txtId As New DataGridViewTextBoxColumn()
                With txtId
                    .DataPropertyName = "Id"
                    .HeaderText = "Id"
                    .Width = 80
                    .Visible = False
                End With
                .Columns.Add(txtId)

                'Nro Programa
                Dim txtNroPrograma As New DataGridViewTextBoxColumn()
                With txtNroPrograma
                    .DataPropertyName = "NRO_PROGRAMA"
                    .HeaderText = "Nro. Programa"
                    .Width = 50
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True

                End With
                .Columns.Add(txtNroPrograma)

                'Cliente
                Dim txtCliente As New DataGridViewTextBoxColumn()
                With txtCliente
                    .DataPropertyName = "Cliente"
                    .HeaderText = "Cliente"
                    .ReadOnly = True
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .Visible = True
                End With
                .Columns.Add(txtCliente)


                'Codigo Producto
                Dim txtCodigoProducto As New DataGridViewTextBoxColumn()
                With txtCodigoProducto
                    .DataPropertyName = "COD_COMP"
                    .HeaderText = "Cód.Producto"
                    .Width = 80
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .Visible = False
                End With
                .Columns.Add(txtCodigoProducto)

                'Producto
                Dim txtProducto As New DataGridViewTextBoxColumn()
                With txtProducto
                    .DataPropertyName = "DESCRIPCION"
                    .HeaderText = "Producto"
                    .ReadOnly = True
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .Visible = True
                End With
                .Columns.Add(txtProducto)

                'Cantidad
                Dim txtCantidad As New DataGridViewTextBoxColumn()
                With txtCantidad
                    .DataPropertyName = "CANTIDAD"
                    .HeaderText = "Programada"
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .Width = 70
                    .ReadOnly = True
                    .Visible = True
                End With
                .Columns.Add(txtCantidad)

                'Cant Colgada
                Dim txtCantCol As New DataGridViewTextBoxColumn()
                With txtCantCol
                    .DataPropertyName = "CantCol"
                    .HeaderText = "Cant.Colgada"
                    .Width = 80
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .Visible = True
                End With
                .Columns.Add(txtCantCol)

                'CantDescolgada
                Dim txtCantDescol As New DataGridViewTextBoxColumn()
                With txtCantDescol
                    .DataPropertyName = "CantDescol"
                    .HeaderText = "Cant.Descolgada"
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .Width = 80
                    .ReadOnly = True
                    .Visible = True
                End With
                .Columns.Add(txtCantDescol)

                'Kilos
                Dim txtKilo As New DataGridViewTextBoxColumn()
                With txtKilo
                    .DataPropertyName = "kilo"
                    .HeaderText = "Kilo"
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .Width = 50
                    .ReadOnly = True
                    .Visible = True
                End With
                .Columns.Add(txtKilo)

                'cant. controlcalidad
                Dim txtCantControl As New DataGridViewTextBoxColumn()
                ' Control_Calidad, Reproceso and Merma are the editable quantity columns, styled
                ' CornflowerBlue; read-only columns use LightSteelBlue with black text.
                With txtCantControl
                    .DataPropertyName = "Control_Calidad"
                    .HeaderText = "Control Calidad"
                    .Width = 80
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    .ReadOnly = False
                    .Visible = True

                End With
                .Columns.Add(txtCantControl)

                'Reproceso
                Dim txtReproceso As New DataGridViewTextBoxColumn()
                With txtReproceso
                    .DataPropertyName = "Reproceso"
                    .HeaderText = "Reproceso"
                    .Width = 70
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    .ReadOnly = False
                    .Visible = True

                End With
                .Columns.Add(txtReproceso)

                'mermas
                Dim txtMerma As New DataGridViewTextBoxColumn()
                With txtMerma
                    .DataPropertyName = "Merma"
                    .HeaderText = "Merma"
                    .Width = 50
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    .ReadOnly = False
                    .Visible = True
                End With
                .Columns.Add(txtMerma)

                'total merma+control
                Dim txtTotalControl As New DataGridViewTextBoxColumn()
                ' Read-only for the user: it is filled by evtTotalcantidad and compared with
                ' CantDescol and CANTIDAD when closing and saving.
                With txtTotalControl
                    .DataPropertyName = "Total_Control"
                    .HeaderText = "Total"
                    .Width = 50
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .Visible = True
                End With
                .Columns.Add(txtTotalControl)

                'Estado programa (COLGAR,DESCOLGAR,CDSF) 
                Dim chkCerrar As New DataGridViewCheckBoxColumn
                ' Editable close flag whose value cycle is controlled in evtEditar; its value goes
                ' to UpdControlCalidad on save.
                With chkCerrar
                    .DataPropertyName = "ESTADO_GUIA"
                    .HeaderText = "Cerrar"
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    .ToolTipText = "Cerrar programa"
                    .Width = 50
                    .ReadOnly = False
                    .Visible = True
                End With
                .Columns.Add(chkCerrar)

                'Id_producto
                Dim txtIdProducto As New DataGridViewTextBoxColumn()
                ' Hidden but still editable; guardar passes it to UpdControlCalidad and SelAlarma.
                With txtIdProducto
                    .DataPropertyName = "Id_producto"
                    .HeaderText = "Producto"
                    .Width = 50
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    .ReadOnly = False
                    .Visible = False
                End With
                .Columns.Add(txtIdProducto)

                'Motivo de merma
                Dim txtMotivoMerma As New DataGridViewTextBoxColumn()
                With txtMotivoMerma
                    .DataPropertyName = "MotivoMerma"
                    .HeaderText = "Motivo"
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .ReadOnly = False
                    .Visible = True
                End With
                .Columns.Add(txtMotivoMerma)

                'Id_guia
                Dim txtIdGuia As New DataGridViewTextBoxColumn()
                With txtIdGuia
                    .DataPropertyName = "Id_Guia"
                    .HeaderText = "Id_Guia"
                    .Width = 80
                    .ReadOnly = True
                    .Visible = False
                End With
                .Columns.Add(txtIdGuia)

                'Marca
                Dim chkMarca As New DataGridViewCheckBoxColumn
                ' Row flag that guardar uses to decide whether a rework row still needs its detail
                ' record; guardar sets it to 1 once that record is created.
                With chkMarca
                    .DataPropertyName = "Marca"
                    .HeaderText = ""
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    .Width = 20
                    .ReadOnly = False
                    .Visible = True
                End With
                .Columns.Add(chkMarca)
            End With

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads the permission rows for the given menu value and sets Grabar and bolEscribir from the
    ''' ESCRIBIR field.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        Dim dtsPermisos As DataSet
        With objform
            dtsPermisos = New DataSet
            dtsPermisos = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dtsPermisos Is Nothing Then
                If dtsPermisos.Tables(0).Rows.Count > 0 Then

                    ' Each row overwrites the previous one, so the last row's ESCRIBIR decides.
                    For Each drwDatos As DataRow In dtsPermisos.Tables(0).Rows
                        .btnGrabar.Enabled = drwDatos("ESCRIBIR")
                        bolEscribir = drwDatos("ESCRIBIR")
                    Next
                Else
                    ' With no permission rows bolEscribir keeps its initial False; a null DataSet
                    ' changes nothing at all.
                    .btnGrabar.Enabled = False
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Prints the control report for program Id. With unsaved changes (bolGrabar False) it asks
    ''' first, and answering No prints nothing.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)
        Try
            If bolGrabar = False Then
                ' On Yes it saves before filling the report, so the report reads the freshly
                ' written data; any exception, in saving or printing, is swallowed silently.
                If MsgBox(My.Resources.Mensajes.msgGuardar, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                    Call guardar()
                    Dim frmInforme As New frmReportes
                    frmInforme.paControlCalidad_rptTableAdapter.Fill(frmInforme.dtsODBC.paControlCalidad_rpt, Id)
                    frmInforme.rptControlCalidad.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                    frmInforme.rptControlCalidad.Visible = True
                    frmInforme.ShowDialog()
                End If
            Else
                ' Fills the report's dataset through the table adapter with the program number and
                ' shows it modally in print layout.
                Dim frmInforme As New frmReportes
                frmInforme.paControlCalidad_rptTableAdapter.Fill(frmInforme.dtsODBC.paControlCalidad_rpt, Id)
                frmInforme.rptControlCalidad.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                frmInforme.rptControlCalidad.Visible = True
                frmInforme.ShowDialog()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves every grid row whose total matches its CantDescol quantity. For saved rows with rework
    ''' it checks alarms and, for rows not yet marked, creates one program record per save with a
    ''' detail record for each such row. It ends by showing that program's report.
    ''' </summary>
    Private Sub guardar()
        Dim bolPrgControlCalidad As Boolean
        Dim intProgramaTemporal As Integer
        Try

            intProgramaTemporal = 0
            ' Stops before any write when no row has a total, as decided by Validar_Campo_vacio.
            If Validar_Campo_vacio() Then
                Exit Sub
            End If
            With objform
                ' Grabar stays disabled during the loop; an exception jumps to the message at the
                ' end and leaves it disabled until a later load enables it again.
                .btnGrabar.Enabled = False
                bolPrgControlCalidad = False
                Dim dst_Alarma As New DataSet
                ' Clears the selection so that rows selected later in the loop mark only the rows
                ' that raised an alarm.
                .dtgPrincipal.ClearSelection()
                For intFila As Integer = 0 To .dtgPrincipal.RowCount - 1
                    'si codigo producto es >0
                    ' Every loaded row has a Marca, and every row goes on, a set one too (Marca is a flag:
                    ' True is -1 as a number, so >= 0 would leave it out). A row with no total yet is
                    ' skipped, as a zero total is.
                    If Not .dtgPrincipal(ColGrid.Marca, intFila).Value Is DBNull.Value AndAlso Not .dtgPrincipal(ColGrid.Total_Control, intFila).Value Is DBNull.Value Then
                        Dim strEstado As String
                        'estado solo antes de ingresar en BD
                        If .dtgPrincipal(ColGrid.Marca, intFila).Value Is DBNull.Value Then
                            strEstado = "0"
                        ElseIf .dtgPrincipal(ColGrid.Marca, intFila).Value = True Then
                            strEstado = "1"
                        Else
                            strEstado = "0"
                        End If

                        'si el row esta habilitado, total de cantidades es igual a cantidad descolgada
                        If .dtgPrincipal(ColGrid.Total_Control, intFila).Value = .dtgPrincipal(ColGrid.CantDescol, intFila).Value _
                        And .dtgPrincipal(ColGrid.Total_Control, intFila).Value <> 0 Then

                            ' Reached only when Total_Control equals CantDescol and is not 0; for
                            ' example, CantDescol 48 with a total of 48 is saved, while 45 goes to
                            ' the alarm branch below. The selected shift from ddlTurno is sent
                            ' with the row.
                            Dim idGridControlCalidad As Integer = clsBaseDatos.UpdControlCalidad(.dtgPrincipal(ColGrid.Id, intFila).Value,
                                                                                                 .dtgPrincipal(ColGrid.Control_Calidad, intFila).Value,
                                                                                                 .dtgPrincipal(ColGrid.Reproceso, intFila).Value,
                                                                                                 .dtgPrincipal(ColGrid.Total_Control, intFila).Value,
                                                                                                 .dtgPrincipal(ColGrid.Merma, intFila).Value,
                                                                                                 .dtgPrincipal(ColGrid.Id_Guia, intFila).Value,
                                                                                                 .dtgPrincipal(ColGrid.ESTADO_GUIA, intFila).Value,
                                                                                                 .dtgPrincipal(ColGrid.Id_producto, intFila).Value,
                                                                                                 IIf(.dtgPrincipal(ColGrid.MotivoMerma, intFila).Value Is DBNull.Value, "", .dtgPrincipal(ColGrid.MotivoMerma, intFila).Value),
                                                                                                 IIf(.dtgPrincipal(ColGrid.Total_Control, intFila).Value = CInt(.dtgPrincipal(ColGrid.CantDescol, intFila).Value), 1, 0),
                                                                                                 .ddlTurno.SelectedValue)
                            ' A positive returned id means the row was written; otherwise the
                            ' rework and program steps are skipped for this row.
                            If idGridControlCalidad > 0 Then

                                If .dtgPrincipal(ColGrid.Reproceso, intFila).Value <> 0 Then
                                    ' For rows with rework, the alarm query is checked after the
                                    ' update, so it sees the values just written.
                                    dst_Alarma = clsBaseDatos.SelAlarma(3, .dtgPrincipal(ColGrid.Id, intFila).Value, .dtgPrincipal(ColGrid.Id_producto, intFila).Value, 0)
                                    If Not dst_Alarma Is Nothing AndAlso dst_Alarma.Tables(0).Rows.Count > 0 Then
                                        For Each dr As DataRow In dst_Alarma.Tables(0).Rows
                                            ' The first alarm row whose Total_Control differs from
                                            ' CANT_DESCOLGADO selects the grid row, shows one
                                            ' message and jumps past the remaining alarm rows.
                                            If dr("Total_Control") <> dr("CANT_DESCOLGADO") Then
                                                .dtgPrincipal.Rows(intFila).Selected = True
                                                MsgBox(My.Resources.msgAlarma.msgControlCalidad, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                                                GoTo Alarma
                                            End If
                                        Next
                                    End If
                                End If

Alarma:
                                ' Continues to the program step after the alarm check whether or
                                ' not an alarm was shown. Only rows with positive rework that are
                                ' not yet marked qualify.
                                If .dtgPrincipal(ColGrid.Total_Control, intFila).Value = .dtgPrincipal(ColGrid.CantDescol, intFila).Value AndAlso
                                   (.dtgPrincipal(ColGrid.Reproceso, intFila).Value > 0 And .dtgPrincipal(ColGrid.Marca, intFila).Value = False) Then

                                    ' The program header is inserted once per save; every later
                                    ' qualifying row reuses the same intProgramaTemporal so the
                                    ' table gets no duplicate header.
                                    If bolPrgControlCalidad = False Then
                                        intProgramaTemporal = clsBaseDatos.insProgramaControlCalidad(.tbxNPrograma.Text.Trim)
                                        bolPrgControlCalidad = True 'si ya se inserto el programa ya no vuelva  a entrar Evitar duplicidad tabla
                                    End If

                                    ' A header insert that returned 0 or less means no detail rows
                                    ' are created for this save.
                                    If intProgramaTemporal > 0 And .dtgPrincipal(ColGrid.Marca, intFila).Value = False And _
                                        .dtgPrincipal(ColGrid.Total_Control, intFila).Value = .dtgPrincipal(ColGrid.CantDescol, intFila).Value Then

                                        Dim idGridProgramaControlcalidad As Integer = clsBaseDatos.insProgramaDetalleControlCalidad(.dtgPrincipal(ColGrid.Id, intFila).Value, intProgramaTemporal)

                                        ' A zero detail id shows the generic message and leaves
                                        ' Marca unchanged; any other value sets Marca to 1, so the
                                        ' row fails the Marca = False test on later saves and gets
                                        ' no second detail record.
                                        If idGridProgramaControlcalidad = 0 Then
                                            MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                                        Else
                                            .dtgPrincipal(ColGrid.Marca, intFila).Value = 1
                                        End If
                                    End If
                                End If

                            End If
                        Else
                            ' A nonzero total that does not match CantDescol is selected and
                            ' reported; a total of 0 is skipped silently.
                            If .dtgPrincipal(ColGrid.Total_Control, intFila).Value <> 0 Then
                                .dtgPrincipal.Rows(intFila).Selected = True
                                MsgBox(My.Resources.msgAlarma.msgControlCalidad, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                            End If
                        End If
                    End If
                Next

                ' Marks the data as saved, so the next print does not ask again, then records the
                ' program through InsTmpControlCalidad.
                bolGrabar = True
                .btnGrabar.Enabled = True
                MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                Dim idTmp As Integer = clsBaseDatos.InsTmpControlCalidad(.tbxNPrograma.Text.Trim)
            End With
            ' The program report appears only when a header was created in this save; the wait
            ' cursor stays on until the modal report closes.
            If intProgramaTemporal > 0 Then
                objform.Cursor = Cursors.WaitCursor
                Dim frmNotaEntrada As New frmReportes
                frmNotaEntrada.paProgramaControlcalidad_rptTableAdapter.Fill(frmNotaEntrada.dtsODBC.paProgramaControlcalidad_rpt, intProgramaTemporal)
                frmNotaEntrada.rptPrgControlCalidad.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                frmNotaEntrada.rptPrgControlCalidad.Visible = True
                frmNotaEntrada.ShowDialog()
                objform.Cursor = Cursors.Arrow
            End If
        Catch ex As Exception
            ' Any exception in the save shows its own message, and the rows after the failing one
            ' are not processed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the shift list from the Turno selection; the caller must do this before CapturarTurno
    ''' picks the current shift.
    ''' </summary>
    Public Sub evtRefrescarTurno()
        With objform
            Try
                Dim strRelleno(0) As String
                Dim dstListas As New DataSet
                dstListas = clsBaseDatos.Seleccion("Turno", strRelleno, -1)
                If Not dstListas Is Nothing Then
                    If dstListas.Tables(0).Rows.Count > 0 Then
                        .ddlTurno.DataSource = dstListas.Tables(0)
                    Else
                        ' An empty result is still bound, which clears the list, and the status
                        ' bar reports that the search found nothing; a null DataSet shows the
                        ' error message instead.
                        .ddlTurno.DataSource = dstListas.Tables(0)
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
    ''' Selects in ddlTurno the shift id returned by the CapturarTurno query; it relies on the list
    ''' already being bound by evtRefrescarTurno.
    ''' </summary>
    Private Sub CapturarTurno()
        With objform
            Try
                Dim valorBusquedaN(0) As String
                valorBusquedaN(0) = ""
                Dim dts2 As New DataSet
                dts2 = clsBaseDatos.Seleccion("CapturarTurno", valorBusquedaN, -1)
                If Not dts2 Is Nothing Then
                    If dts2.Tables(0).Rows.Count > 0 Then
                        For Each drw2 As DataRow In dts2.Tables(0).Rows
                            ' Each returned row overwrites the selection, so with several rows the
                            ' last one wins; no rows leave the current selection unchanged.
                            .ddlTurno.SelectedValue = drw2.Item("Id")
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

#End Region

#Region "Enumeraciones"

    ''' <summary>
    ''' The values match VB's numeric forms of True (-1) and False (0).
    ''' </summary>
    Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum

    ''' <summary>
    ''' Grid column indexes in the order ConfigurarGrilla adds them, with the help button at 0;
    ''' reordering either one without the other sends the wrong cell values to the database.
    ''' </summary>
    Enum ColGrid

        Id = 1
        NRO_PROGRAMA = 2
        Cliente = 3
        COD_COMP = 4
        DESCRIPCION = 5
        CANTIDAD = 6
        CantCol = 7
        CantDescol = 8
        Kilo = 9
        Control_Calidad = 10
        Reproceso = 11
        Merma = 12
        Total_Control = 13
        ESTADO_GUIA = 14
        Id_producto = 15
        MotivoMerma = 16
        Id_Guia = 17
        Marca = 18
    End Enum

#End Region

End Class
