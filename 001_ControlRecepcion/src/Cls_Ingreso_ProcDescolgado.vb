' Handles a form that records, per date, beam and shift, how much product was taken down, its
' weight, reprocessed units and a reprocess reason. The constructor checks the save permission,
' sets the date to today and builds the grid columns. It then loads the beam list for that date,
' binds the shift list and selects the current shift before showing the form. The form raises
' events: loading the grid queries rows for the chosen date and beam, and saving writes each
' filled row and then checks it against the hung count. The shared bolGuardar flag lets the print
' event offer to save only when nothing has been saved yet.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO.StringWriter
Imports clsConector.CLS_BaseDatos

Public Class Cls_Ingreso_ProcDescolgado
    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below bind the form's evtImprimir, evtGrabar,
    ''' evtCargarGrilla and evtEditar events to this class. The form is created together with the
    ''' class instance.
    ''' </summary>
    Private WithEvents objform As New Frm_Ingreso_ProcDescolgado
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles
    Private bolEstado_Nuevo As Boolean
    ''' <summary>
    ''' Backing field for the Id_ControlViga property, which only reads and writes it.
    ''' </summary>
    Private intId_ControlViga As Integer
    Private intId_Viga As Integer
    ''' <summary>
    ''' Set True at the start of the constructor and back to False after the form is shown, so it is
    ''' True only while construction runs.
    ''' </summary>
    Private bolIniciado As Boolean
    ''' <summary>
    ''' Becomes True in grabar once any row update returns a positive count. It is not reset
    ''' afterwards, so later print requests stop asking to save.
    ''' </summary>
    Private bolGuardar As Boolean = False

    ''' <summary>
    ''' The values match Visual Basic's numeric True (-1) and False (0).
    ''' </summary>
    Public Enum bolEstado
        Nuevo = -1
        Modificar = 0

    End Enum

    Public Enum ColDatos
        Id_ControlViga = 0
        Id_Viga = 1
    End Enum


    ''' <summary>
    ''' Indexes follow the order in which ConfigurarGrilla adds the columns. grabar uses the literal
    ''' indexes 0, 3, 4, 5 and 6 for the same columns, so inserting or reordering columns must
    ''' change both.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        Nombre_Fantasia = 1
        DESCRIPCION = 2
        Cantidad_Descol = 3
        Kilo_Descol = 4
        Reproceso = 5
        Motivo = 6
    End Enum
    ''' <summary>
    ''' The order matters. The date must be set before CargarColgadoViga formats it. The shift list
    ''' must be bound by evtRefrescarTurno before CapturarTurno can select a value in it. Permiso
    ''' runs outside any Try, so a failure there escapes to the caller before the form is shown.
    ''' </summary>
    Public Sub New(ByVal objformPrincipal As Form, ByVal bolEstForm As Boolean)
        With objform

            bolIniciado = True

            Permiso(My.Resources.msgValoresFormulario.ProcesoAuxiliarDescolgado)

            ' CargarColgadoViga and EvtCargarGrilla send this value as an eight-digit yyyyMMdd
            ' string, so the time part is dropped.
            .dtpFechaPrograma.Value = Date.Now

            ConfigurarGrilla()

            CargarColgadoViga()
            evtRefrescarTurno()
            CapturarTurno()
            ' Show with an owner is not modal, so the constructor finishes while the form stays
            ' open.
            .Show(objformPrincipal)
            bolIniciado = False
        End With
    End Sub
#Region "PROPIEDADES"
    Public Property Id_ControlViga() As Integer
        Get
            Return intId_ControlViga
        End Get
        Set(ByVal Value As Integer)
            intId_ControlViga = Value
        End Set
    End Property
    Public Property Id_Viga() As Integer
        Get
            Return intId_Viga
        End Get
        Set(ByVal Value As Integer)
            intId_Viga = Value
        End Set
    End Property
#End Region

#Region "EVENTOS"

    Private Sub evtImprimir() Handles objform.evtImprimir
        ' The user is asked to save only while nothing has been saved. Answering Yes runs the same
        ' grabar used by the save event.
        If bolGuardar = False Then
            If MsgBox(My.Resources.Mensajes.msgGuardar, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                grabar()
            End If
        End If
    End Sub

    Private Sub evtGrabar() Handles objform.evtGrabar
        grabar()
    End Sub
    Private Sub EvtCargarGrilla() Handles objform.evtCargarGrilla
        Dim dataRow As DataRow
        Dim clsDatasetGrilla As New Data.DataSet
        With objform
            Try
                ' The grid query takes the date and the selected beam. If the beam list is empty,
                ' SelectedValue cannot convert to an integer; the Catch then shows the exception
                ' message and leaves the grid as it was.
                clsDatasetGrilla = clsBaseDatos.SelProcDescolgadoVigaGrilla(Format(.dtpFechaPrograma.Value, "yyyyMMdd"), CInt(.ddlViga.SelectedValue))
                If Not clsDatasetGrilla Is Nothing Then
                    If clsDatasetGrilla.Tables(0).Rows.Count > 0 Then
                        ' The binding sits inside the loop, so it repeats once per row with the
                        ' same table. The result is the same as binding once.
                        For Each dataRow In clsDatasetGrilla.Tables(0).Rows
                            .dtgPrincipal.DataSource = clsDatasetGrilla.Tables(0)
                            .dtgPrincipal.AllowUserToResizeRows = False
                            .dtgPrincipal.AllowUserToAddRows = False
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' An empty table is still bound, so rows from an earlier date or beam are
                        ' cleared from the grid.
                        .dtgPrincipal.DataSource = clsDatasetGrilla.Tables(0)
                        .dtgPrincipal.AllowUserToAddRows = False
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch exc As Exception
                MsgBox(exc.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    Private Sub CapturarTurno()
        Dim dataRow As DataRow
        Dim clsDataset As New Data.DataSet
        ' The lookup receives a one-element array holding an empty string as its parameter values.
        Dim strArreglo_Valores(0) As String
        strArreglo_Valores(0) = ""
        With objform
            Try
                clsDataset = clsBaseDatos.Seleccion("CapturarTurno", strArreglo_Valores, -1)
                If Not clsDataset Is Nothing Then
                    If clsDataset.Tables(0).Rows.Count > 0 Then
                        ' If the query returns several rows, each assignment replaces the previous
                        ' one, so the last row's Id ends up selected.
                        For Each dataRow In clsDataset.Tables(0).Rows
                            .ddlTurno.SelectedValue = dataRow("Id")
                        Next
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch exc As Exception
                MsgBox(exc.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    Private Sub evtRefrescarTurno()
        Dim clsDataset As New Data.DataSet
        Dim strArreglo_Valores(0) As String
        strArreglo_Valores(0) = ""
        With objform
            Try

                ' Any exception here is shown in a message, and the shift list stays unbound.
                clsDataset = clsBaseDatos.Seleccion("Turno", strArreglo_Valores, -1)

                If Not clsDataset Is Nothing Then
                    If clsDataset.Tables(0).Rows.Count > 0 Then
                        ' The table is bound whether or not it has rows; an empty result also
                        ' writes the no-results text to the status label.
                        .ddlTurno.DataSource = clsDataset.Tables(0)
                    Else
                        .ddlTurno.DataSource = clsDataset.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch exc As Exception
                MsgBox(exc.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Loads the beams that have records for the chosen date. The list is enabled and focused only
    ''' when rows come back, and disabled when the result is empty, so no beam can be picked.
    ''' </summary>
    Private Sub CargarColgadoViga()
        Dim dataRow As DataRow
        Dim clsDataset As New Data.DataSet
        With objform
            Try
                clsDataset = clsBaseDatos.SelProcDescolgadoViga(Format(.dtpFechaPrograma.Value, "yyyyMMdd"))
                If Not clsDataset Is Nothing Then
                    If clsDataset.Tables(0).Rows.Count > 0 Then
                        For Each dataRow In clsDataset.Tables(0).Rows
                            .ddlViga.DataSource = clsDataset.Tables(0)
                            .ddlViga.Enabled = True
                            .ddlViga.Focus()

                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        .ddlViga.DataSource = clsDataset.Tables(0)
                        .ddlViga.Enabled = False
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch exc As Exception
                MsgBox(exc.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

#End Region
#Region "FUNCIONES"

    ''' <summary>
    ''' Always returns False, so grabar always goes on to write the rows.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean
        With objform
            Try
                Validar_Campo_vacio = False
            Catch exc As Exception

            End Try
        End With
    End Function
    ''' <summary>
    ''' Each column binds by DataPropertyName, so these names must match the columns returned by
    ''' SelProcDescolgadoVigaGrilla. Quantity, weight and reprocess are editable. The reason column
    ''' is read-only and is filled only through evtEditar.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal
                    '--------------------------------------------------------- 'COLUMNA ID
                    Dim colId As New DataGridViewTextBoxColumn()
                    With colId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(colId)
                    '--------------------------------------------------------- 'COLUMNA NOMBRE_FANTASIA
                    Dim colNombre_Fantasia As New DataGridViewTextBoxColumn()
                    With colNombre_Fantasia
                        .DataPropertyName = "Nombre_Fantasia"
                        .HeaderText = "Cliente"
                        .Width = 120
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True

                    End With
                    .Columns.Add(colNombre_Fantasia)
                    '--------------------------------------------------------- 'COLUMNA DESCRIPCION
                    Dim colDESCRIPCION As New DataGridViewTextBoxColumn()
                    With colDESCRIPCION
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Producto"
                        .Width = 150
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True

                    End With
                    .Columns.Add(colDESCRIPCION)
                    '---------------------------------------------------------COLUMNA CANTIDAD DESCOLGADA
                    Dim CantidadDesc As New DataGridViewTextBoxColumn()
                    With CantidadDesc
                        .DataPropertyName = "Cant_Descolgado"
                        .HeaderText = "Cantidad"
                        .Width = 60
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True

                    End With
                    .Columns.Add(CantidadDesc)
                    '---------------------------------------------------------COLUMNA KILO DESCOLGADA
                    Dim KiloDesc As New DataGridViewTextBoxColumn()
                    With KiloDesc
                        .DataPropertyName = "KILO"
                        .HeaderText = "Kilo"
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .Width = 60
                        .ReadOnly = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True

                    End With
                    .Columns.Add(KiloDesc)

                    '---------------------------------------------------------COLUMNA REPROCESO DESCOLGADA
                    Dim Reproceso As New DataGridViewTextBoxColumn()
                    With Reproceso
                        .DataPropertyName = "reproceso"
                        .HeaderText = "Reproceso"
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .Width = 80
                        .ReadOnly = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True

                    End With
                    .Columns.Add(Reproceso)

                    '---------------------------------------------------------COLUMNA MOTIVO DESCOLGADA
                    Dim Motivo As New DataGridViewTextBoxColumn()
                    With Motivo
                        .DataPropertyName = "Motivo"
                        .HeaderText = "Motivo"
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .Width = 80
                        .ReadOnly = True

                        .Visible = True

                    End With
                    .Columns.Add(Motivo)
                    '---------------------------------------------------------------------------------
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                End With
            Catch exc As Exception

            End Try
        End With

    End Sub

    ''' <summary>
    ''' Fills the report dataset for the given Id and opens the report modally in print layout.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)
        Dim objReportes As New frmReportes
        objReportes.paConsDescolgado_rptTableAdapter.Fill(objReportes.dtsODBC.paConsDescolgado_rpt, Id)
        objReportes.rptDescolgado.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        objReportes.rptDescolgado.Visible = True
        objReportes.ShowDialog()
    End Sub
    ''' <summary>
    ''' Enables the save button from the Escribir column of the permission rows; with several rows
    ''' the last one decides. A null dataset or an empty table leaves the button as the designer set
    ''' it.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        Dim clsDataset As New Data.DataSet
        Dim Row As DataRow
        With objform

            clsDataset = clsBaseDatos.Cargar_Permiso(intMenu)

            If Not clsDataset Is Nothing Then
                If clsDataset.Tables(0).Rows.Count > 0 Then
                    For Each Row In clsDataset.Tables(0).Rows
                        .btnGrabar.Enabled = Row("Escribir")
                    Next
                End If
            End If
        End With
    End Sub
    Private Sub grabar()
        With objform
            Dim intNumSql As Integer
            Dim bolPaso As Boolean = False
            Dim bolPasoGrabado As Boolean = True
            Dim Tabla As Data.DataSet = New DataSet
            Dim DataRowAlarma As DataRow
            Dim J = 0
            If Validar_Campo_vacio() = False Then
                ' Clearing first means that, after the loop, only rows flagged by the alarm check
                ' stay selected.
                .dtgPrincipal.ClearSelection()
                For J = 0 To .dtgPrincipal.RowCount - 1
                    ' A row is written only when both quantity (column 3) and weight (column 4)
                    ' hold values; other rows are skipped silently.
                    If Not IsDBNull(.dtgPrincipal.Item(4, J).Value) And Not IsDBNull(.dtgPrincipal.Item(3, J).Value) Then
                        If Not .dtgPrincipal.Item(3, J).ToString = "" And Not .dtgPrincipal.Item(4, J).ToString = "" Then
                            ' Sends quantity, the row Id, weight, reprocess (0 when empty), reason
                            ' (empty text when null) and the selected shift. There is no Try here,
                            ' so a cell that cannot convert ends the loop and the exception goes
                            ' to the event's caller.
                            intNumSql = clsBaseDatos.UpdProceso(CType(.dtgPrincipal.Item(3, J).Value, Integer), CType(.dtgPrincipal.Item(0, J).Value, Integer), CType(.dtgPrincipal.Item(4, J).Value, Decimal), CType(IIf(Not IsDBNull(.dtgPrincipal.Item(5, J).Value), .dtgPrincipal.Item(5, J).Value, 0), Integer), CStr(IIf(Not IsDBNull(.dtgPrincipal.Item(6, J).Value), .dtgPrincipal.Item(6, J).Value, "")), CType(.ddlTurno.SelectedValue, Integer))
                            ' A positive return counts as a successful write for this row and
                            ' marks the form as saved.
                            If intNumSql > 0 Then
                                bolPaso = True
                                bolGuardar = True
                                ' After the write, the row's totals are read back by its Id so
                                ' they can be compared.
                                Tabla = clsBaseDatos.SelAlarma(4, CType(.dtgPrincipal.Item(0, J).Value, Integer), 0, 0)
                                If Not Tabla Is Nothing Then
                                    If Tabla.Tables(0).Rows.Count > 0 Then
                                        For Each DataRowAlarma In Tabla.Tables(0).Rows
                                            ' Taken-down plus reprocessed must equal the hung
                                            ' count. For example, hung 10, taken down 8 and
                                            ' reprocess 2 gives 10, so no alarm. Taken down 7 and
                                            ' reprocess 2 gives 9, so the row is selected and a
                                            ' warning shown. The update is already written either
                                            ' way.
                                            If DataRowAlarma("Cant_Descolgado") + DataRowAlarma("Reproceso") <> DataRowAlarma("Cant_Colgado") Then
                                                .dtgPrincipal.Rows(J).Selected = True
                                                MsgBox(My.Resources.msgAlarma.msgDescolgadoColgadoMayor, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                                                bolPasoGrabado = False
                                            End If
                                        Next
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next J
                ' Success is reported if any row was written, even when alarm warnings appeared
                ' for some rows.
                If bolPaso = True Then
                    MsgBox(My.Resources.msgProceso.frmGrabadoExistoso, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                Else
                    MsgBox(My.Resources.msgProceso.frmGrabadoNoExistoso, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Only clicks on the reason column are handled. The prompt appears only when the row's
    ''' reprocess value is present and not zero, and it is prefilled with the current reason, or
    ''' empty text when the cell is null.
    ''' </summary>
    Private Sub evtEditar(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditar
        Dim Reproceso As String
        With objform
            Select Case col
                Case ColGrid.Motivo
                    If Not IsDBNull(.dtgPrincipal.Item(ColGrid.Reproceso, row).Value) AndAlso .dtgPrincipal.Item(ColGrid.Reproceso, row).Value <> 0 Then
                        Reproceso = InputBox("Motivo", "Motivo de Reproceso", IIf(.dtgPrincipal.Item(ColGrid.Motivo, row).Value Is System.DBNull.Value, "", .dtgPrincipal.Item(ColGrid.Motivo, row).Value))
                        ' InputBox returns empty text when cancelled, so empty text keeps any
                        ' existing reason.
                        If Reproceso <> "" Then
                            .dtgPrincipal.Item(ColGrid.Motivo, row).Value = Reproceso
                        End If
                    End If
            End Select
        End With
    End Sub
#End Region

End Class
