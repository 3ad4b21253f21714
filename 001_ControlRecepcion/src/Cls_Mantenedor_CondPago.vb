' Runs a window for maintaining payment conditions: it builds the form's grid, reads the user's
' permissions, loads the records, then shows the form and reacts to its events. Estado_formulario
' records whether the edit fields hold a new record or a grid row, and evtGrabar uses it to choose
' between insert and update. Permission flags read once in Permiso set which save and delete
' buttons are enabled each time the form is reset. Most save outcomes and every confirmed delete
' reload the grid through CargarForm, which also returns the form to new-record mode.
Option Explicit On
Public Class Cls_Mantenedor_CondPago

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to the form's custom events; the form is
    ''' created with this object and shown by the constructor.
    ''' </summary>
    Private WithEvents objform As New Frm_Mantenedor_Condpago
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    ''' <summary>
    ''' Holds an Estado value; it is zero until CargarForm first resets the form, and evtGrabar
    ''' treats any value other than Modificar as an insert.
    ''' </summary>
    Private Estado_formulario As Int32
    ''' <summary>
    ''' Filled by Permiso from the permission row; they stay False if no permission row is returned.
    ''' </summary>
    Private bolModificar, bolEliminar, bolNuevo As Boolean
    'Enum
    Enum ColGrid
        Id = 0
        Descripcion = 1
    End Enum

    Enum Estado
        Nuevo = 1
        Modificar = 2
    End Enum

#Region "Funciones Privadas"
    ''' <summary>
    ''' Order matters: the columns must exist before data is bound, and Permiso must set the flags
    ''' before CargarForm, which reads bolEliminar and, through limpiar_Formulario, bolNuevo.
    ''' </summary>
    Sub New(ByVal objformPrincipal As Form)
        'Cargamos datos iniciales del formulario
        ConfigurarGrilla()
        Permiso(My.Resources.msgValoresFormulario.FormadePagos)
        CargarForm()
        objform.Show(objformPrincipal)
    End Sub
    ''' <summary>
    ''' Keeps the description the row had before editing; a failed read leaves the previous value in
    ''' place.
    ''' </summary>
    Private Sub evtInicioEdicion(ByVal col As Integer, ByVal row As Integer) Handles objform.evtInicioEdicion
        With objform
            Try
                _nombre_actual = .dgrPrincipal.Item(ColGrid.Descripcion, row).Value
            Catch ex As Exception

            End Try
        End With
    End Sub
    Private Sub evtCancelar() Handles objform.evtCancelar
        With objform
            .Close()
        End With
    End Sub
    Private Sub evtKeyPress(ByVal _chr As Char) Handles objform.evtKeyPress
        With objform
            ' Enter only moves focus to the save button; it does not save by itself.
            If _chr = Chr(Keys.Enter) Then 'Si el usuario presiona enter.
                .btnGrabar.Focus()

            End If

        End With
    End Sub
    Private Sub evtNuevoRegion() Handles objform.evtNuevo
        With objform
            Try

                Call limpiar_Formulario()
            Catch ex As Exception

            End Try
        End With
    End Sub
    Private Sub evtGrabar() Handles objform.evtGrabar
        With objform
            Dim intIdRegion As Int32
            Try
                ' A blank or spaces-only name stops here, before any database call.
                If .tbxNombre.Text.Trim().Length = 0 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgCondPago.msgNombreCondPago, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    .tbxNombre.Focus()
                    Exit Sub
                End If
                'si es una modificacion
                If Me.Estado_formulario = Estado.Modificar Then

                    intIdRegion = clsBaseDatos.UpdCondPago(.tbxNombre.Text.Trim(), CInt(.txtId.Text))
                Else

                    ' The second argument is passed as a fixed 2 for every new record.
                    intIdRegion = clsBaseDatos.InsCondPago(.tbxNombre.Text.Trim(), 2)
                End If
                ' The database methods report through the sign of the result: positive is success,
                ' zero ends quietly, negative shows the error message. For example, an update
                ' returning 1 shows the done message and reloads, while one returning -1 shows the
                ' error and also reloads.
                If intIdRegion > 0 Then 'Se grabo el registro ok.

                    MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    CargarForm()

                ElseIf intIdRegion = 0 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    Exit Sub
                    'Error al grabar el registro
                Else
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    CargarForm()
                End If
            Catch ex As Exception
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                CargarForm()
            End Try
            ' This runs for every other outcome. The empty-name and zero exits keep the fields and
            ' the state so the user can save again.
            Call Limpiar_Controles()
        End With
    End Sub
    Private Sub evtEliminar() Handles objform.evtEliminar
        Dim filas_selecccionadas, i As Integer
        Dim intResp As Integer
        Dim pos As Integer
        With objform

            If MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then 'Se elimina el registro seleccionado

                ' GetRowCount minus one gives the loop's upper bound; with three rows selected it
                ' is 2, so indices 0, 1 and 2 are deleted, and with none selected it is -1 and the
                ' loop is skipped.
                filas_selecccionadas = .dgrPrincipal.Rows.GetRowCount(DataGridViewElementStates.Selected) - 1 'obtenemos todas las filas que fueron selecccionadas antes de modificar
                For i = 0 To filas_selecccionadas
                    Try
                        pos = filas_selecccionadas - i
                        ' Each selected row is deleted on its own; a failure shows a message for
                        ' that row and the loop goes on with the rest.
                        intResp = clsBaseDatos.DelCondpago(CInt(.dgrPrincipal.Item(ColGrid.Id, .dgrPrincipal.SelectedRows(i).Index).Value)) 'se elimina el registro
                        If intResp > 0 Then

                        ElseIf intResp = 0 Then
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                        Else
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        End If
                    Catch ex As Exception
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    End Try
                Next
                ' The grid is reloaded only once after all deletes, so the selected row indexes
                ' stay the same while the loop runs.
                Call CargarForm()
                Call Limpiar_Controles()
            End If
        End With
    End Sub
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            Try
                ' Editing happens in the text boxes, not the grid, so the grid and the row's cells
                ' are locked.
                .dgrPrincipal.ReadOnly = True
                .dgrPrincipal.Item(ColGrid.Id, row).ReadOnly = True
                .dgrPrincipal.Item(ColGrid.Descripcion, row).ReadOnly = True
                .txtId.Text = .dgrPrincipal.Item(ColGrid.Id, row).Value
                .tbxNombre.Text = .dgrPrincipal.Item(ColGrid.Descripcion, row).Value
                .grpRegión.Enabled = True
                .txtId.Enabled = False
                ' Save buttons follow the Modificar permission here, while limpiar_Formulario uses
                ' the Escribir permission for new records.
                .btnGrabar.Enabled = Me.bolModificar
                .btnGuardar.Enabled = Me.bolModificar
                Estado_formulario = Estado.Modificar
                .grpRegión.Text = My.Resources.msgCondPago.msgTituloGrpModificar
            Catch exc As Exception
            End Try

        End With
    End Sub

    ''' <summary>
    ''' Clears only the two fields; it does not change Estado_formulario or the buttons.
    ''' </summary>
    Private Sub Limpiar_Controles()
        With objform
            Try

                .txtId.Clear()
                .tbxNombre.Clear()
            Catch ex As Exception

            End Try

        End With
    End Sub

    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dgrPrincipal

                    Dim id As New DataGridViewTextBoxColumn
                    Dim descripcion As New DataGridViewTextBoxColumn
                    Dim data As New DataSet
                    'Creamos la columna
                    With id
                        ' DataPropertyName must match the column names of the table from
                        ' SelCondPago so that binding fills these columns.
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        ' Id stays hidden but is still read by evtEditCell and evtEliminar.
                        .Visible = False
                    End With
                    .Columns.Add(id)
                    With descripcion
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Descripcion"
                        .Width = 300
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = False
                        .DefaultCellStyle.Format = "N0"
                        .Visible = True
                    End With
                    .Columns.Add(descripcion)

                    'Configuramos las demás propiedades del control
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black

                End With
            Catch ex As Exception

            End Try

        End With
    End Sub

    Private Sub CargarForm()
        With objform
            Try
                Dim data As New DataSet
                data = clsBaseDatos.SelCondPago
                ' A Nothing result shows the error and leaves the current grid binding as it was.
                If Not data Is Nothing Then
                    If data.Tables(0).Rows.Count > 0 Then
                        .dgrPrincipal.ReadOnly = True
                        .dgrPrincipal.DataSource = data.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        .btnEliminar.Enabled = Me.bolEliminar
                    Else
                        ' An empty table is still bound so the grid shows no rows, and delete is
                        ' disabled whatever the permission says.
                        .btnEliminar.Enabled = False
                        .dgrPrincipal.DataSource = data.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception

            End Try
            ' Runs after any load outcome, including a swallowed exception, so the form always
            ' ends in new-record mode.
            .txtId.Enabled = False
            Call limpiar_Formulario()
        End With
    End Sub
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim data As New DataSet
            ' Exceptions here are not caught, so a failure propagates out of the constructor
            ' before the form is shown.
            data = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not data Is Nothing Then
                If data.Tables(0).Rows.Count > 0 Then
                    ' Each row overwrites the buttons and flags, so with several rows the last one
                    ' decides.
                    For Each fila As DataRow In data.Tables(0).Rows
                        ' The Eliminar, Escribir and Modificar columns must convert to Boolean;
                        ' Escribir governs the new button and both save buttons.
                        .btnEliminar.Enabled = CType(fila("Eliminar"), Boolean)
                        Me.bolEliminar = CType(fila("Eliminar"), Boolean)
                        .btnNuevo.Enabled = CType(fila("Escribir"), Boolean)
                        .btnGrabar.Enabled = CType(fila("Escribir"), Boolean)
                        .btnGuardar.Enabled = CType(fila("Escribir"), Boolean)
                        Me.bolNuevo = CType(fila("Escribir"), Boolean)
                        Me.bolModificar = CType(fila("Modificar"), Boolean)

                    Next
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Puts the form in new-record mode; saving is allowed only with the Escribir permission held
    ''' in bolNuevo.
    ''' </summary>
    Private Sub limpiar_Formulario()
        With objform
            .grpRegión.Enabled = True
            .txtId.Enabled = False
            .txtId.Clear()
            .tbxNombre.Clear()
            .tbxNombre.Focus()
            .btnGrabar.Enabled = Me.bolNuevo
            .btnGuardar.Enabled = Me.bolNuevo
            .grpRegión.Text = My.Resources.msgCondPago.msgTituloGrpNuevo
            Estado_formulario = Estado.Nuevo
        End With
    End Sub
#End Region
End Class
