' Runs a maintenance screen for a table of records that each have an Id and a description. It
' lists them in a grid, inserts, updates and deletes them through CLS_BaseDatos, and reacts to the
' form's custom events through Handles clauses. The constructor builds the form, adds the grid
' columns, reads the user's permissions and then loads the data, in that order. CargarForm relies
' on bolEliminar, which Permiso has already set. Estado_formulario is shared between the handlers:
' edit start and reset switch it, and Grabar reads it to choose between update and insert.
Imports System.Data
Imports System.Windows.Forms
Public Class Cls_Mantenedor_CondVenta
    ''' <summary>
    ''' Grid column positions: the Id column is at index 0 and the description at index 1, matching
    ''' the order in which ConfigurarGrilla adds them.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        Descripcion = 1
    End Enum
    ''' <summary>
    ''' Form mode: in Nuevo, Grabar inserts a record; in Modificar, it updates the record whose Id
    ''' is in txtId.
    ''' </summary>
    Public Enum Estado
        Nuevo = 1
        Modificar = 2
    End Enum
    ''' <summary>
    ''' WithEvents is required so the Handles clauses below can bind to the form's events.
    ''' </summary>
    Private WithEvents objform As Frm_Mantenedor_Condventa
    Private clsBaseDatos As CLS_BaseDatos
    Private _nombre_actual As String
    Private Estado_formulario As Integer
    ''' <summary>
    ''' Permission flags set by Permiso and reapplied to the buttons each time the mode switches
    ''' between new and modify.
    ''' </summary>
    Private bolModificar As Boolean
    Private bolEliminar As Boolean
    Private bolNuevo As Boolean

#Region "EventosPantalla"

    Private Sub evtInicioEdicion(ByVal col As Integer, ByVal row As Integer) Handles objform.evtInicioEdicion
        With objform
            Try
                ' If the row index is invalid, the exception is swallowed and _nombre_actual keeps
                ' its previous value.
                _nombre_actual = CStr(.dgrPrincipal.Item(1, row).Value)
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
            ' Pressing Enter (character 13) moves focus to the save button instead of typing into
            ' the field.
            If _chr = CChar(Chr(13)) Then
                .btnGrabar.Focus()
            End If
        End With
    End Sub
    Private Sub evtNuevoRegion() Handles objform.evtNuevo
        With objform
            Try
                Call Limpiar_Controles()
            Catch ex As Exception
            End Try
        End With
    End Sub
    Private Sub evtGrabar() Handles objform.evtGrabar
        With objform
            Try
                Dim Resp As Integer = 0
                ' A blank or whitespace-only name shows a message without calling the database.
                ' Exit Try skips the result handling, but Limpiar_Controles after End Try still
                ' runs.
                If .tbxNombre.Text.Trim.Length = 0 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgCondVenta.msgNombreCondVenta, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Exit Try
                ElseIf Estado_formulario = Estado.Modificar Then
                    ' CInt throws on an empty or non-numeric txtId. The Catch below then reports
                    ' the error and reloads the grid.
                    Resp = clsBaseDatos.UpdCondVenta(.tbxNombre.Text.Trim, CInt(.txtId.Text))

                Else
                    Resp = clsBaseDatos.InsCondVenta(.tbxNombre.Text.Trim, 2)
                End If
                ' A positive result counts as success and reloads the grid. Zero only resets the
                ' status text. A negative result shows the error message and reloads.
                If Resp > 0 Then
                    MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Call CargarForm()
                ElseIf Resp = 0 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                Else
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Call CargarForm()
                End If
            Catch ex As Exception
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                Call CargarForm()
            End Try
            ' Runs after every save attempt, so the form always returns to Nuevo mode with empty
            ' fields.
            Call Limpiar_Controles()
        End With
    End Sub
    Private Sub evtEliminar() Handles objform.evtEliminar
        With objform
            If MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim i As Integer
                Dim Fila_Seleccionada As Integer
                Dim Resp As Integer = 0
                ' Upper loop bound is one less than the selected-row count, giving one pass per
                ' selected row. For example, 3 selected rows give Fila_Seleccionada = 2 and i = 0,
                ' 1, 2.
                Fila_Seleccionada = .dgrPrincipal.Rows.GetRowCount(DataGridViewElementStates.Selected) - 1
                For i = 0 To Fila_Seleccionada
                    Try
                        Dim x As Integer = Fila_Seleccionada - i
                        ' The Id comes from column 0 of each selected row. A failure on one row
                        ' shows a message, and the loop still moves on to the next row.
                        Resp = clsBaseDatos.DelCondVenta(CInt(.dgrPrincipal(0, .dgrPrincipal.SelectedRows(i).Index).Value))
                        If Resp > 0 Then
                        ElseIf Resp = 0 Then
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
                ' The grid is reloaded once, after every delete has been attempted.
                Call CargarForm()
                Call Limpiar_Controles()
            End If
        End With
    End Sub
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform

            Try
                ' Editing happens only in the text boxes, so the grid and the clicked row's cells
                ' are forced read-only.
                .dgrPrincipal.ReadOnly = True
                .dgrPrincipal.Item(0, row).ReadOnly = True
                .dgrPrincipal.Item(1, row).ReadOnly = True
                .txtId.Text = CStr(.dgrPrincipal.Item(0, row).Value)
                .tbxNombre.Text = CStr(.dgrPrincipal.Item(1, row).Value)
                .grpRegión.Enabled = True
                .txtId.Enabled = False
                ' The save buttons follow the modify permission rather than the write permission
                ' while a row is loaded.
                .btnGrabar.Enabled = bolModificar
                .btnGuardar.Enabled = bolModificar
                Estado_formulario = Estado.Modificar
                .grpRegión.Text = My.Resources.msgCondVenta.msgTituloGrpModificar
            Catch ex As Exception
            End Try
        End With
    End Sub
#End Region

#Region "Procedimientos"
    ''' <summary>
    ''' Resets the editor to Nuevo mode, with the save buttons following the write permission.
    ''' </summary>
    Private Sub Limpiar_Controles()
        With objform
            Try
                .grpRegión.Enabled = True
                .txtId.Enabled = False
                .txtId.Clear()
                .tbxNombre.Clear()
                .tbxNombre.Focus()
                .btnGrabar.Enabled = bolNuevo
                .btnGuardar.Enabled = bolNuevo
                .grpRegión.Text = My.Resources.msgCondVenta.msgTituloGrpNuevo
                Estado_formulario = Estado.Nuevo
            Catch ex As Exception
            End Try
        End With
    End Sub
    Private Sub ConfigurarGrilla()
        With objform
            Try
                Dim dgrPrincipal As DataGridView = .dgrPrincipal
                Dim col_id As New DataGridViewTextBoxColumn
                Dim col_logo As New DataGridViewTextBoxColumn
                Dim dstDatosSql As New DataSet
                ' The DataPropertyName values tie the columns to the Id and Descripcion fields of
                ' the table that CargarForm binds. The Id stays hidden but still holds the value
                ' read by edit and delete.
                With col_id
                    .DataPropertyName = "Id"
                    .HeaderText = "Id"
                    .Width = 80
                    .Visible = False
                End With
                dgrPrincipal.Columns.Add(col_id)
                With col_logo
                    .DataPropertyName = "Descripcion"
                    .HeaderText = "Descripción"
                    .Width = 300
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .ReadOnly = True
                    .Visible = True
                End With
                dgrPrincipal.Columns.Add(col_logo)
                dgrPrincipal.DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                dgrPrincipal.DefaultCellStyle.SelectionForeColor = Color.Black
            Catch ex As Exception
            End Try
        End With
    End Sub
    Private Sub CargarForm()
        With objform
            Try
                Dim ds As New DataSet
                ' A Nothing result shows an error and leaves the grid as it was. An empty table is
                ' still bound, which clears the grid and disables delete.
                ds = clsBaseDatos.SelCondVenta
                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        .dgrPrincipal.ReadOnly = True
                        .dgrPrincipal.DataSource = ds.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        .btnEliminar.Enabled = bolEliminar
                    Else
                        .btnEliminar.Enabled = False
                        .dgrPrincipal.DataSource = ds.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
            End Try
            ' These resets run whether or not loading succeeded, so the form always ends in Nuevo
            ' mode.
            .tbxNombre.Text = ""
            .grpRegión.Enabled = True
            .txtId.Enabled = False
            Estado_formulario = Estado.Nuevo
            .tbxNombre.Focus()
        End With
    End Sub
#End Region

#Region "Constructor y metodos Heredados"

    Sub New(ByVal objformPrincipal As Form)
        Me.objform = New Frm_Mantenedor_Condventa
        clsBaseDatos = New CLS_BaseDatos
        Call ConfigurarGrilla()
        ' Permissions must be loaded before CargarForm, which copies bolEliminar onto the delete
        ' button.
        Call Permiso(CInt(My.Resources.msgValoresFormulario.CondicionesdeVentas))
        Call Me.CargarForm()
        ' When the caller's Name matches the resource value, the form opens modally and is
        ' disposed once closed. Otherwise it opens modeless, owned by the caller.
        Select Case objformPrincipal.Name
            Case My.Resources.msgFormulario.msgMantCliente
                Me.objform.ShowDialog()
                Me.objform.Dispose()
            Case Else
                Me.objform.Show(objformPrincipal)
        End Select
    End Sub

    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim dsPermisos As New DataSet
            ' If the result is Nothing or has no rows, every flag stays False and the buttons keep
            ' their designer state.
            dsPermisos = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dsPermisos Is Nothing Then
                If dsPermisos.Tables(0).Rows.Count > 0 Then
                    ' Each row overwrites the same flags and buttons, so the last row returned
                    ' decides the final permissions.
                    For Each FilaP As DataRow In dsPermisos.Tables(0).Rows
                        .btnEliminar.Enabled = CBool(FilaP.Item("Eliminar"))
                        bolEliminar = CBool(FilaP.Item("Eliminar"))
                        .btnNuevo.Enabled = CBool(FilaP.Item("Escribir"))
                        .btnGrabar.Enabled = CBool(FilaP.Item("Escribir"))
                        .btnGuardar.Enabled = CBool(FilaP.Item("Escribir"))
                        bolNuevo = CBool(FilaP.Item("Escribir"))
                        bolModificar = CBool(FilaP.Item("Modificar"))
                    Next
                End If
            End If
        End With
    End Sub

#End Region

End Class
