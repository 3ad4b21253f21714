' Runs a modal window that lists guide detail records for a chosen program date. The ticked rows
' become guide, guide detail, program and program detail records through CLS_BaseDatos. The
' constructor applies the write permission, sets the date to today, builds the grid columns and
' then blocks in ShowDialog, so all later work runs from form events: loading the grid, saving and
' the print request. A successful save reloads the grid and sets bolGuardar, which the print
' handler checks before offering to save.
Imports Control_Recepcion.CLS_BaseDatos
Imports Control_Recepcion.CLS_Utiles

Public Class Cls_Ingreso_ProcGuiaDet
#Region "Declaraciones"
    ''' <summary>
    ''' Declared WithEvents so that the form's evtImprimir, evtGrabar and evtCargarGrilla events
    ''' reach the handlers in this class.
    ''' </summary>
    Private WithEvents objform As New Frm_Ingreso_ProcGuiaDet
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New CLS_Utiles
#End Region
#Region "Variables Locales"
    Private bolEstado_Nuevo As Boolean
    Private intId_ControlViga As Integer
    Private intId_Viga As Integer
#End Region
#Region "Enumeradores"
    ''' <summary>
    ''' Nuevo is -1 because Visual Basic converts True to -1 and False to 0, so these values line up
    ''' with a Boolean state.
    ''' </summary>
    Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum
    ''' <summary>
    ''' Only ColGrid.Id (0) is read here, and it matches the hidden Id column that ConfigurarGrilla
    ''' adds first.
    ''' </summary>
    Enum ColGrid
        Id
        Id_Proc
        Doc_Ref
        DESCRIPCION
        Cant_Colgado
        Viga
        Producto
        Turno
        Cliente
        Cant_Desc
        Cant_Kilos
    End Enum
    Enum ColDatos
        Id_ControlViga
        Id_Viga
    End Enum
#End Region
#Region "Variables Locales"
    ''' <summary>
    ''' Is True only while the dialog is open inside the constructor.
    ''' </summary>
    Private bolIniciado As Boolean
    ''' <summary>
    ''' Only grabar sets this to True, and nothing in this class sets it back to False.
    ''' </summary>
    Private bolGuardar As Boolean = False
#End Region
#Region "Nueva Instancia"
    ''' <summary>
    ''' Order matters: permission, date and columns must be set before ShowDialog, because
    ''' ShowDialog does not return until the window closes.
    ''' </summary>
    Sub New(ByVal objformPrincipal As Form, ByVal bolEstForm As Boolean)
        With objform
            bolIniciado = True
            Permiso(My.Resources.msgValoresFormulario.ProcesoAuxiliarGPDetalle)
            .dtpFechaPrograma.Value = Date.Now
            ConfigurarGrilla()
            .ShowDialog()
            bolIniciado = False
        End With
    End Sub
#End Region
#Region "Propiedades"
    Public Property Id_ControlViga As Integer
        Get
            Return intId_ControlViga
        End Get
        Set(value As Integer)
            intId_ControlViga = value
        End Set
    End Property

    Public Property Id_Viga As Integer
        Get
            Return intId_Viga
        End Get
        Set(value As Integer)
            intId_Viga = value
        End Set
    End Property
#End Region
#Region "Eventos"
    ''' <summary>
    ''' When nothing has been saved yet, the handler asks the user to save and runs grabar on Yes.
    ''' Once bolGuardar is True, it does nothing further.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            If bolGuardar = False Then
                If MsgBox(My.Resources.Mensajes.msgGuardar, vbYesNo + vbQuestion, My.Resources.Mensajes.msgMensaje) = vbYes Then
                    grabar()
                End If
            End If
        End With
    End Sub
    Private Sub evtGrabar() Handles objform.evtGrabar
        grabar()
    End Sub
    Private Sub EvtCargarGrilla() Handles objform.evtCargarGrilla
        CargarGrilla()
    End Sub
#End Region
#Region "Funciones"
    'funcion que verifica sin hay campos obligatorios que estan vacios
    Private Function Validar_Campo_vacio() As Boolean
        Try
            With objform
                Validar_Campo_vacio = False
            End With
        Catch ex As Exception

        End Try
    End Function
    'Funcion para dar formato a la Grilla
    Private Sub ConfigurarGrilla()
        Try
            With objform
                ' Columns bind by DataPropertyName, so the table from SelProcGuiaDet needs these
                ' column names. grabar reads positions 0 (Id) and 1 (Seleccionar) by index, so
                ' keep these two columns first.
                With .dtgPrincipal
                    Dim Fila As New DataGridViewTextBoxColumn
                    Dim chk As New DataGridViewCheckBoxColumn
                    Dim fecha As New DataGridViewTextBoxColumn
                    Dim DOC_REF As New DataGridViewTextBoxColumn
                    Dim nombre As New DataGridViewTextBoxColumn
                    With Fila
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(Fila)

                    With chk
                        .DataPropertyName = "Seleccionar"
                        .HeaderText = ""
                        .Width = 30
                        .Visible = True
                    End With
                    .Columns.Add(chk)

                    With fecha
                        .DataPropertyName = "Fecha"
                        .HeaderText = "Fecha"
                        ' The read-only columns show a gray selection background.
                        .DefaultCellStyle.SelectionBackColor = Color.Gray
                        .Width = 80
                        .DefaultCellStyle.Format = "dd-MM-yyyy"
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(fecha)

                    With DOC_REF
                        .DataPropertyName = "Doc_Ref"
                        .HeaderText = "Doc. Ref."
                        .ToolTipText = "Documento Referencia"
                        .Width = 100
                        .DefaultCellStyle.SelectionBackColor = Color.Gray
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(DOC_REF)

                    With nombre
                        .DataPropertyName = "Nombre_Fantasia"
                        .HeaderText = "Nombre"
                        .DefaultCellStyle.SelectionBackColor = Color.Gray
                        .Width = 200
                        .ReadOnly = True
                        ' Fill gives this column whatever width is left after the fixed-width
                        ' columns.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Visible = True
                    End With
                    .Columns.Add(nombre)
                End With
            End With

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills the report's table adapter with the rows for the given Id, switches the viewer to
    ''' print layout and shows the report modally.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)
        Dim reporte As New frmReportes
        reporte.paConsDescolgado_rptTableAdapter.Fill(reporte.dtsODBC.paConsDescolgado_rpt, Id)
        reporte.rptDescolgado.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        reporte.rptDescolgado.Visible = True
        reporte.ShowDialog()
    End Sub
    ''' <summary>
    ''' Enables Grabar from the Escribir field. If there are several rows, the last row wins. If the
    ''' call returns Nothing or no rows, the button keeps its designer state.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim dtsPermiso As New DataSet
            dtsPermiso = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dtsPermiso Is Nothing Then
                If dtsPermiso.Tables(0).Rows.Count > 0 Then
                    For Each Fila As DataRow In dtsPermiso.Tables(0).Rows
                        .btnGrabar.Enabled = Fila("Escribir")
                    Next
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Each ticked row runs a chain of inserts, and every id feeds the next call. For example, with
    ''' a row Id of 7: InsProcGuia(7) returns 120, InsProcGuiaDet(7, 120) returns 45,
    ''' InsProcPrograma(120) returns 30, and then InsProcProgramaDet(7, 30, 45) runs. A zero at any
    ''' step skips the rest of the chain for that row.
    ''' </summary>
    Private Sub grabar()
        Dim intResultadoP As Integer
        Dim intresultado As Integer
        Dim IdDetalle As Integer
        Dim Idcabecera As Integer
        Dim IdPrograma As Integer
        Dim entro As Boolean = False
        If Validar_Campo_vacio() = False Then
            Try
                With objform
                    ' Only the rows ticked in column 1 (Seleccionar) are saved; the edited value
                    ' counts a tick still being edited. Each later insert runs only when the one
                    ' before it returned an id above zero.
                    For Fila = 0 To .dtgPrincipal.RowCount - 1
                        If Not CBool(.dtgPrincipal.Item(1, Fila).EditedFormattedValue) Then Continue For
                        intResultadoP = clsBaseDatos.InsProcGuia(.dtgPrincipal.Item(ColGrid.Id, Fila).Value)
                        If intResultadoP > 0 Then
                            IdDetalle = intResultadoP


                            intresultado = clsBaseDatos.InsProcGuiaDet(.dtgPrincipal.Item(ColGrid.Id, Fila).Value, IdDetalle)
                            If intresultado > 0 Then
                                ' InsProcPrograma takes the guide id from InsProcGuia, not the
                                ' detail id.
                                Idcabecera = clsBaseDatos.InsProcPrograma(intResultadoP)

                                If Idcabecera > 0 Then
                                    IdPrograma = Idcabecera
                                    ' The chain's last result is written back into intResultadoP,
                                    ' which only decides whether bolGuardar is set.
                                    intResultadoP = clsBaseDatos.InsProcProgramaDet(.dtgPrincipal.Item(ColGrid.Id, Fila).Value, IdPrograma, intresultado)
                                    If intResultadoP > 0 Then
                                        bolGuardar = True
                                    End If
                                End If
                            End If

                        End If
                        ' A successful detail insert alone marks the save as done, even if the
                        ' program steps returned zero.
                        If intresultado > 0 Then
                            bolGuardar = True
                        End If

                    Next
                End With
            Catch ex As Exception
                ' An exception ends the loop at the failing row. The entro flag stops the grid
                ' from reloading, so the user's ticks stay visible after the error message.
                entro = True
                MsgBox(ex.Message, vbCritical, My.Resources.Mensajes.msgMensaje)
            End Try
            If entro = False Then
                CargarGrilla()
            End If
        End If
    End Sub

    Private Sub CargarGrilla()
        Try
            With objform
                Dim dtsRecepcion As New DataSet

                ' The program date is passed as eight digits in year, month and day order with no
                ' separators, so the time of day is dropped.
                dtsRecepcion = clsBaseDatos.SelProcGuiaDet(Format(.dtpFechaPrograma.Value, "yyyyMMdd"))
                If Not dtsRecepcion Is Nothing Then
                    If dtsRecepcion.Tables(0).Rows.Count > 0 Then
                        For Each fila As DataRow In dtsRecepcion.Tables(0).Rows
                            ' The same table is bound on every pass. After the loop, the grid
                            ' shows that table with no user-added rows or row resizing.
                            .dtgPrincipal.DataSource = dtsRecepcion.Tables(0)
                            .dtgPrincipal.AllowUserToResizeRows = False
                            .dtgPrincipal.AllowUserToAddRows = False
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' An empty result is still bound, so rows from an earlier date are cleared
                        ' from the grid.
                        .dtgPrincipal.DataSource = dtsRecepcion.Tables(0)
                        .dtgPrincipal.AllowUserToAddRows = False
                    End If
                Else
                    ' A Nothing result from SelProcGuiaDet shows a generic error and leaves the
                    ' grid as it was.
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            End With
        Catch ex As Exception
            ' Exceptions while loading are shown to the user and not rethrown, so a failed reload
            ' inside grabar does not undo the save.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
        End Try
    End Sub
#End Region
End Class
