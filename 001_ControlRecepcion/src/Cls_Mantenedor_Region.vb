' Runs a maintenance window for regions. The constructor builds the grid columns, reads the
' permission flags and loads every region from the database before showing the form. Form events
' are handled here: editing a row copies it into the text boxes and switches to modify mode,
' saving validates both fields and calls update or insert according to that mode, and deleting
' works through the selected grid rows. After a successful change the grid is reloaded and the
' editor is reset. The permission booleans filled by Permiso decide which buttons are enabled each
' time the editor is reset or a row is loaded.
Imports Control_Recepcion.My.Resources

Public Class Cls_Mantenedor_Region

#Region "Declaraciones"
    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to the form's events. The form is created at
    ''' field initialisation, before the constructor body runs, so ConfigurarGrilla can already
    ''' reach its grid.
    ''' </summary>
    Private WithEvents objform As New Frm_Mantenedor_Region
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles
    Private _nombre_actual As String
    ''' <summary>
    ''' Holds an Estado value. evtGrabar updates only when it is Modificar and inserts in every
    ''' other case.
    ''' </summary>
    Private Estado_formulario As Integer
    ''' <summary>
    ''' These flags are False until Permiso sets them, so a missing permission row leaves save and
    ''' delete disabled whenever the editor is reset or reloaded.
    ''' </summary>
    Dim bolModificar, bolEliminar, bolNuevo As Boolean

#End Region

    ''' <summary>
    ''' The call order matters. The columns must exist before CargarForm binds the DataSource so
    ''' they map by DataPropertyName, and Permiso must run before CargarForm because CargarForm
    ''' reads bolEliminar.
    ''' </summary>
    Sub New(ByVal objformPrincipal As Form)
        ConfigurarGrilla()
        Call Permiso(msgValoresFormulario.Region)
        CargarForm()

        ' When called from the form named msgFormulario.msgMantCliente, the window is shown
        ' modally and disposed once it closes. Any other caller gets a non-modal window owned by
        ' the caller.
        Select Case objformPrincipal.Name
            Case msgFormulario.msgMantCliente
                objform.ShowDialog()
                objform.Dispose()
            Case Else
                objform.Show(objformPrincipal)
        End Select
    End Sub

#Region "Codigo"
    Private Sub evtInicioEdicion(ByVal col As Integer, ByVal row As Integer) Handles objform.evtInicioEdicion
        Dim form = objform
        With form
            Try
                ' Stores the region name of the row being edited. Any exception, such as an
                ' invalid row index, is swallowed.
                _nombre_actual = .dgrPrincipal.Item(ColGrid.Region, row).Value
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub evtCancelar() Handles objform.evtCancelar
        Dim form = objform
        With form
            Me.objform.Close()
        End With
    End Sub

    Private Sub evtKeyPress(ByVal _chr As Char) Handles objform.evtKeyPress
        Dim form = objform
        With form
            ' Enter saves only while the save button is enabled, so the keyboard follows the same
            ' permission and mode rules as the button.
            If _chr = ControlChars.Cr AndAlso .btnGrabar.Enabled Then
                evtGrabar()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Puts the editor into new-region mode, using the same steps as Limpiar_Controles.
    ''' </summary>
    Private Sub evtNuevoRegion() Handles objform.evtNuevo
        Dim form = objform
        With form
            Try
                .grpRegión.Enabled = True
                .txtId.Enabled = True
                .txtId.Clear()
                .tbxNombre.Clear()
                .txtId.Focus()
                ' Both save buttons follow the write permission read by Permiso.
                .btnGrabar.Enabled = bolNuevo
                .btnGuardar.Enabled = bolNuevo
                .grpRegión.Text = "Nueva región"
                Me.Estado_formulario = Estado.Nuevo
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub evtGrabar() Handles objform.evtGrabar
        Dim form = objform

        With form
            Try
                Dim intRes As Integer

                ' The Id is checked before the name. Each failed check returns early and puts
                ' focus on the empty field.
                If .txtId.Text.Trim.Length = 0 Then
                    .staLabel.Text = msgListo
                    MsgBox(msgRegion.msgNumeroRegion, MsgBoxStyle.OkOnly, msgMensaje)
                    .txtId.Focus()
                    Exit Sub
                End If

                If .tbxNombre.Text.Trim.Length = 0 Then
                    .staLabel.Text = msgListo
                    MsgBox(msgRegion.msgNombreRegion, MsgBoxStyle.OkOnly, msgMensaje)
                    .tbxNombre.Focus()
                    Exit Sub
                End If

                If Me.Estado_formulario = Estado.Modificar Then
                    ' The name is trimmed before it is sent, but the Id text is passed as typed.
                    intRes = clsBaseDatos.UpdRegion(.tbxNombre.Text.Trim, .txtId.Text)
                Else
                    intRes = clsBaseDatos.InsRegion(.tbxNombre.Text.Trim, .txtId.Text)
                End If

                ' The result code chooses the outcome. A positive value reloads the grid and
                ' resets the editor. Zero is reported as an existing region and leaves the typed
                ' values in place. A negative value reports failure and reloads the grid.
                If intRes > 0 Then
                    MsgBox(msgOperacionRealizada, MsgBoxStyle.OkOnly, msgMensaje)
                    CargarForm()
                    Limpiar_Controles()
                ElseIf intRes = 0 Then
                    .staLabel.Text = msgListo
                    MsgBox(msgRegion.msgYaExiste, MsgBoxStyle.OkOnly, msgMensaje)
                Else
                    .staLabel.Text = msgListo
                    MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                    CargarForm()
                End If

            Catch ex As Exception
                ' An exception is handled like a negative result: a failure message followed by a
                ' reload.
                .staLabel.Text = msgListo
                MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                CargarForm()
            End Try
        End With
    End Sub

    ' Evento Eliminar
    Private Sub evtEliminar() Handles objform.evtEliminar
        Dim form = objform
        With form
            ' A single confirmation covers every selected row.
            If MsgBox(msgEliminar, MsgBoxStyle.YesNo + MsgBoxStyle.Question, msgMensaje) = MsgBoxResult.Yes Then
                Dim intRes As Integer
                Dim bolError As Boolean = False
                ' Rows are visited from the last to the first, and each selected row is deleted by
                ' the value in its Id column.
                For i As Integer = .dgrPrincipal.RowCount - 1 To 0 Step -1
                    Try
                        If .dgrPrincipal.Rows(i).Selected = True Then
                            intRes = clsBaseDatos.DelRegion(.dgrPrincipal.Item(ColGrid.Id, i).Value)
                            ' Success deselects the row. A result of -1 keeps the row selected and
                            ' sets the error flag. Zero and other codes show a generic message
                            ' without setting the flag.
                            If intRes > 0 Then
                                .dgrPrincipal.Rows(i).Selected = False
                            ElseIf intRes = -1 Then
                                MsgBox(msgErrorEliminar, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, msgMensaje)
                                .dgrPrincipal.Rows(i).Selected = True
                                bolError = True
                            ElseIf intRes = 0 Then
                                .staLabel.Text = msgListo
                                MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                            Else
                                .staLabel.Text = msgListo
                                MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                            End If
                        End If
                    Catch ex As Exception
                        .staLabel.Text = msgListo
                        MsgBox(ex.Message, MsgBoxStyle.OkOnly, msgMensaje)
                    End Try
                Next
                ' The grid is reloaded only when no row returned -1, so rows that failed stay
                ' selected and visible. The editor is reset in both cases.
                If bolError = False Then
                    CargarForm()
                End If
                Limpiar_Controles()
            End If
        End With
    End Sub

    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        Dim form = objform
        With form
            Try
                ' The whole grid becomes read-only, so changes are made only through the text
                ' boxes.
                .dgrPrincipal.ReadOnly = True
                .dgrPrincipal.Item(ColGrid.Id, row).ReadOnly = True
                .dgrPrincipal.Item(ColGrid.Region, row).ReadOnly = True

                .txtId.Text = .dgrPrincipal.Item(ColGrid.Id, row).Value
                .tbxNombre.Text = .dgrPrincipal.Item(ColGrid.Region, row).Value
                .grpRegión.Enabled = True
                ' The Id is locked in modify mode, so the Id sent to UpdRegion is the one loaded
                ' from the row.
                .txtId.Enabled = False
                ' Save buttons follow the modify permission here rather than the write permission.
                .btnGrabar.Enabled = bolModificar
                .btnGuardar.Enabled = bolModificar
                Me.Estado_formulario = Estado.Modificar
                .grpRegión.Text = "Modificación de la Región"
            Catch ex As Exception
            End Try
        End With
    End Sub

    ' Evento Reporte
    Private Sub reporte() Handles objform.evtReporte
        ' Each call opens a new non-modal report window.
        Dim frmReporte As New frmReportes
        frmReporte.Show()
    End Sub

    Private Sub Limpiar_Controles()
        Dim form = objform
        With form
            Try
                .grpRegión.Enabled = True
                .txtId.Enabled = True
                .txtId.Clear()
                .tbxNombre.Clear()
                .txtId.Focus()
                .btnGrabar.Enabled = bolNuevo
                .btnGuardar.Enabled = bolNuevo
                .grpRegión.Text = "Nueva región"
                Me.Estado_formulario = Estado.Nuevo
            Catch ex As Exception
            End Try
        End With
    End Sub

#End Region


#Region "Funciones y Procedimientos"
    ''' <summary>
    ''' Columns bind by DataPropertyName to the Id and Region fields of the table loaded in
    ''' CargarForm. Their order must match the ColGrid indexes.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        Dim form = objform
        With form
            Try
                With .dgrPrincipal
                    Dim datId As New DataGridViewTextBoxColumn
                    Dim datNomRegion As New DataGridViewTextBoxColumn
                    Dim _dataset As New DataSet
                    ' Columna de Id
                    With datId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(datId)
                    ' Columna de Región
                    With datNomRegion
                        .DataPropertyName = "Region"
                        .HeaderText = "Región"
                        .Width = 260
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = False
                        .Visible = True
                    End With
                    .Columns.Add(datNomRegion)
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                End With
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub CargarForm()
        Dim form = objform
        With form
            Try
                ' Uso de la Clase DataSet para almacenar datos
                Dim objDS As New DataSet
                ' The criteria array has a single element, which is Nothing, and it is passed to
                ' Seleccion together with -1.
                Dim arrCriterio(0) As String

                ' Almacenamos todos los datos del select
                objDS = clsBaseDatos.Seleccion("Region", arrCriterio, -1)

                ' A Nothing dataset only shows an error and leaves the grid unchanged. An empty
                ' table is still bound, which clears the grid, and delete is disabled.
                If IsNothing(objDS) = False Then
                    If objDS.Tables(0).Rows.Count > 0 Then
                        .dgrPrincipal.ReadOnly = True
                        .dgrPrincipal.DataSource = objDS.Tables(0)
                        .staLabel.Text = msgListo
                        .btnEliminar.Enabled = bolEliminar
                    Else
                        .dgrPrincipal.DataSource = objDS.Tables(0)
                        .btnEliminar.Enabled = False
                        .staLabel.Text = ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
                End If

            Catch ex As Exception
                MsgBox(ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, msgMensaje)
            End Try

            ' These steps run even after a load failure. They clear the name but not the Id and
            ' return the form to Nuevo mode.
            .tbxNombre.Text = ""
            .grpRegión.Enabled = True
            Estado_formulario = Estado.Nuevo
            .txtId.Focus()
        End With
    End Sub

    ''' <summary>
    ''' Reads the permission rows for the given menu. Each row overwrites the same flags, so the
    ''' last row decides. When there is no dataset or no rows, the flags keep their current values.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        Dim ds As New DataSet
        Dim row As DataRow
        Dim form = objform
        With form

            ds = clsBaseDatos.Cargar_Permiso(intMenu)
            If (ds IsNot Nothing AndAlso ds.Tables(0).Rows.Count > 0) Then
                For Each row In ds.Tables(0).Rows
                    ' The Eliminar column drives both the delete button now and bolEliminar, which
                    ' CargarForm reuses on later reloads.
                    .btnEliminar.Enabled = row.Item("Eliminar")
                    bolEliminar = row.Item("Eliminar")

                    ' The Escribir column enables new and save now and sets bolNuevo, which is
                    ' used when the editor is reset.
                    .btnNuevo.Enabled = row.Item("Escribir")
                    .btnGrabar.Enabled = row.Item("Escribir")
                    .btnGuardar.Enabled = row.Item("Escribir")
                    bolNuevo = row.Item("Escribir")


                    ' Modificar has no button of its own. It is applied only when evtEditCell
                    ' loads a row.
                    bolModificar = row.Item("Modificar")
                Next
            End If

        End With
    End Sub

    ' Enumeración para constantes de las columnas del grid
    Enum ColGrid
        ''' <summary>
        ''' These are the column indexes in the order ConfigurarGrilla adds the columns: Id first,
        ''' then Region.
        ''' </summary>
        Id = 0
        Region = 1
    End Enum

    ''' <summary>
    ''' Form mode kept in Estado_formulario. Nuevo means insert and Modificar means update.
    ''' </summary>
    Enum Estado
        Nuevo = 1
        Modificar = 2
    End Enum
#End Region

End Class
