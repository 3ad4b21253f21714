Option Explicit On
''' <summary>
''' Connects the events raised by Frm_Mantenedor_Usuario to user queries and updates in
''' CLS_BaseDatos. It keeps the edit state, the row being edited and the permission flags shared
''' between the handlers.
''' </summary>
Public Class Cls_Mantenedor_Usuario
    ''' <summary>
    ''' WithEvents is required for the Handles clauses below to bind to the form's events. The form
    ''' is created together with this object, so every handler acts on that one instance.
    ''' </summary>
    Dim WithEvents objform As New Frm_Mantenedor_Usuario
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Holds the user name read from the grid when a cell edit starts. If reading the cell throws,
    ''' it keeps its previous value.
    ''' </summary>
    Dim _nombre_actual As String
    ''' <summary>
    ''' Decides whether evtGrabar updates or inserts. CargarForm and evtNuevoRegion set it to Nuevo,
    ''' and evtEditCell sets it to Modificar.
    ''' </summary>
    Dim Estado_formulario As Int32
    Enum Estado
        Nuevo = 1
        Modificar = 2
    End Enum
    ''' <summary>
    ''' The ordinals must match the order in which ConfigurarGrilla adds columns: Id 0,
    ''' NombreUsuario 1, Contraseña 2, Nombre 3, Menu 4. The sixth column, Menu_Despacho, has no
    ''' member here.
    ''' </summary>
    Enum ColGrid
        Id
        NombreUsuario
        Contraseña
        Nombre
        Menu

    End Enum
    ''' <summary>
    ''' Id of the grid row loaded for editing. It is reset to 0 whenever the fields are cleared for
    ''' a new entry.
    ''' </summary>
    Dim intId_Grilla As Int32
    ''' <summary>
    ''' Filled by PermisoUsuario and read later to re-enable buttons after clearing. If no
    ''' permission row is found, bolNuevo and bolEliminar keep their default False.
    ''' </summary>
    Dim bolModificar, bolEliminar, bolNuevo As Boolean

    ''' <summary>
    ''' Permissions are loaded before CargarForm, because CargarForm calls Limpiar_Controles, which
    ''' enables the save buttons from bolNuevo. The form is then shown with the caller's form as its
    ''' owner.
    ''' </summary>
    Sub New(ByVal objformPrincipal As Form)

        PermisoPrivilegio(My.Resources.msgValoresFormulario.Privilegio)
        PermisoUsuario(My.Resources.msgValoresFormulario.Usuarios)
        ConfigurarGrilla()
        CargarForm()
        objform.Show(objformPrincipal)
    End Sub

    Property Id_grilla() As Int32
        Set(ByVal value As Int32)
            intId_Grilla = value
        End Set
        Get
            Return intId_Grilla
        End Get
    End Property
    ''' <summary>
    ''' Records the user name of the row whose edit is starting. Any exception while reading the
    ''' cell is ignored.
    ''' </summary>
    Private Sub evtInicioEdicion(ByVal col As Integer, ByVal row As Integer) Handles objform.evtInicioEdicion
        With objform
            Try
                _nombre_actual = CStr(.dgrPrincipal.Item(ColGrid.NombreUsuario, row).Value)
            Catch ex As Exception

            End Try

        End With
    End Sub

    Private Sub evtCancelar() Handles objform.evtCancelar
        With objform
            .Close()
        End With
    End Sub
    ''' <summary>
    ''' Pressing Enter (character 13) saves only while btnGrabar is enabled, so the keyboard path
    ''' follows the same permission as the button.
    ''' </summary>
    Private Sub evtKeyPress(ByVal _chr As Char) Handles objform.evtKeyPress
        With objform
            If _chr = Chr(13) AndAlso .btnGrabar.Enabled Then
                evtGrabar()
            End If
        End With
    End Sub
    ''' <summary>
    ''' Clears the entry fields for a new user and sets Id_grilla to 0. It enables saving only if
    ''' bolNuevo allows it and puts the form in the Nuevo state.
    ''' </summary>
    Private Sub evtNuevoRegion() Handles objform.evtNuevo
        With objform
            Try
                .grpRegión.Enabled = True
                .tbxUsuario.Clear()
                .tbxContrasena.Clear()
                .tbxNombre.Clear()
                .tbxconfirmar.Clear()
                .tbxUsuario.Focus()
                Id_grilla = 0
                .btnGuardar.Enabled = bolNuevo
                .btnGrabar.Enabled = bolNuevo
                .grpRegión.Text = My.Resources.msgVendedor.msgTituloGrpNuevo
                Estado_formulario = Estado.Nuevo
            Catch ex As Exception

            End Try

        End With
    End Sub
    ''' <summary>
    ''' Validation stops at the first failing check, in this order: user, name, password present,
    ''' password length, confirmation. Each failure shows its own message and moves focus to the
    ''' relevant field.
    ''' </summary>
    Private Sub evtGrabar() Handles objform.evtGrabar
        With objform
            Try
                Dim intFilasAfectadas As Int32
                If .tbxUsuario.Text.Trim.Length = 0 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgUsuario.msgNombreUsuario, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    .tbxUsuario.Focus()
                ElseIf .tbxNombre.Text.Trim.Length = 0 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgUsuario.a, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    .tbxNombre.Focus()
                ElseIf .tbxContrasena.Text.Trim.Length = 0 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgUsuario.msgContraseña, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    .tbxContrasena.Focus()
                ' Length is measured after trimming. For example, "abc" (3 characters) is
                ' rejected, while "abcde" with surrounding spaces trims to 5 and passes.
                ElseIf .tbxContrasena.Text.Trim.Length < 5 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgUsuario.msgContraseñaLargo, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    .tbxContrasena.Focus()
                ' This comparison uses the untrimmed text, so a confirmation that differs only by
                ' spaces is rejected even though the saved value is trimmed.
                ElseIf .tbxconfirmar.Text <> .tbxContrasena.Text Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgUsuario.msgConfirmar, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    .tbxContrasena.Focus()
                Else
                    Dim Contraseña As String
                    ' The value sent to the database is the result of clsUtiles.GenerateHashMD5 on
                    ' the trimmed password, not the typed text.
                    Contraseña = clsUtiles.GenerateHashMD5(.tbxContrasena.Text.Trim)
                    ' In the Modificar state, Id_grilla identifies the row to update. Otherwise an
                    ' insert is made with the literal 2 as the second argument.
                    If Estado_formulario = Estado.Modificar Then
                        intFilasAfectadas = clsBaseDatos.UpdUsuario(.tbxUsuario.Text.Trim, Id_grilla, Contraseña, .tbxNombre.Text.Trim)
                    Else
                        intFilasAfectadas = clsBaseDatos.InsUsuario(.tbxUsuario.Text.Trim, 2, Contraseña, .tbxNombre.Text.Trim)
                    End If
                    ' Dispatches on the returned count. A positive count reloads and clears the
                    ' form. Zero shows an error. -1 offers reactivation. -2 only reports that the
                    ' user exists. Any other value shows a generic error and reloads.
                    If intFilasAfectadas > 0 Then
                        MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        CargarForm()
                        Limpiar_Controles()
                    ElseIf intFilasAfectadas = 0 Then
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.msgVendedor.msgErrorExistente, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    ElseIf intFilasAfectadas = -1 Then
                        MsgBox(My.Resources.msgUsuario.msgUsuarioExiste, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        ' Only on Yes is UpdUsuarioActivo called with the trimmed user name. The
                        ' grid is reloaded whether or not that update affected rows.
                        If MsgBox(My.Resources.msgUsuario.msgUsuarioActivar, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                            intFilasAfectadas = clsBaseDatos.UpdUsuarioActivo(.tbxUsuario.Text.Trim)
                            If intFilasAfectadas > 0 Then
                                MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                            Else
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                            End If
                            CargarForm()
                        End If
                    ElseIf intFilasAfectadas = -2 Then
                        MsgBox(My.Resources.msgUsuario.msgUsuarioExiste, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Else
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        CargarForm()
                    End If
                End If
            Catch ex As Exception
                ' Any exception is shown to the user. Reloading through CargarForm also resets the
                ' fields and returns the form to the Nuevo state.
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                CargarForm()
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Deletes every selected row after a single confirmation. Each row is handled inside its own
    ''' Try, so one failure shows a message but the loop continues. The grid is reloaded once at the
    ''' end.
    ''' </summary>
    Private Sub evtEliminar() Handles objform.evtEliminar

        With objform
            Dim i, Fila, row As Integer
            If MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                ' Fila is the last index among the selected rows. For example, 3 selected rows
                ' give Fila = 2, and the loop runs for i = 0, 1, 2.
                Fila = (.dgrPrincipal.Rows.GetRowCount(DataGridViewElementStates.Selected) - 1)
                For i = 0 To Fila
                    Try
                        row = CInt(Fila - i)
                        Dim intCantFilasELiminadas As Int32
                        ' Column 0 is the hidden Id column. The i-th selected row's Id is
                        ' converted to Integer and passed to DelUsuario.
                        intCantFilasELiminadas = clsBaseDatos.DelUsuario(CInt(.dgrPrincipal.Item(0, .dgrPrincipal.SelectedRows.Item(i).Index).Value))
                        If intCantFilasELiminadas > 0 Then
                        ElseIf intCantFilasELiminadas = 0 Then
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
                CargarForm()
                Limpiar_Controles()
            End If

        End With
    End Sub
    ''' <summary>
    ''' Loads the chosen row into the entry fields and makes the grid read-only. Both password boxes
    ''' are filled from the hidden Contraseña column through clsUtiles.DecryptTripleDES. Saving is
    ''' enabled according to bolModificar.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            Try
                Dim _cry As New System.Security.Cryptography.MD5CryptoServiceProvider()
                .dgrPrincipal.ReadOnly = True

                Id_grilla = CInt(.dgrPrincipal.Item(ColGrid.Id, row).Value)
                .tbxUsuario.Text = CStr(.dgrPrincipal.Item(ColGrid.NombreUsuario, row).Value)
                .tbxContrasena.Text = clsUtiles.DecryptTripleDES(.dgrPrincipal.Item(ColGrid.Contraseña, row).Value)
                .tbxconfirmar.Text = clsUtiles.DecryptTripleDES(.dgrPrincipal.Item(ColGrid.Contraseña, row).Value)

                .tbxNombre.Text = CStr(.dgrPrincipal.Item(ColGrid.Nombre, row).Value)
                .grpRegión.Enabled = True
                .btnGuardar.Enabled = bolModificar
                .btnGrabar.Enabled = bolModificar
                Estado_formulario = Estado.Modificar
                .grpRegión.Text = My.Resources.msgVendedor.msgTituloGrpModificar
            Catch ex As Exception

            End Try

        End With
    End Sub

    ''' <summary>
    ''' Does nothing if no cell is current. Otherwise it passes the current row's Id, user name and
    ''' Menu value to the Cls_Mantenedor_Privilegio constructor, then reloads the grid.
    ''' </summary>
    Private Sub evtPrivilegio() Handles objform.evtPrivilegio
        Dim clsMantenedor As Cls_Mantenedor_Privilegio
        With objform
            If .dgrPrincipal.CurrentCell Is Nothing Then Exit Sub
            clsMantenedor = New Cls_Mantenedor_Privilegio(.dgrPrincipal.Item(ColGrid.Id, .dgrPrincipal.CurrentCell.RowIndex).Value, .dgrPrincipal.Item(ColGrid.NombreUsuario, .dgrPrincipal.CurrentCell.RowIndex).Value, .dgrPrincipal.Item(ColGrid.Menu, .dgrPrincipal.CurrentCell.RowIndex).Value)
            CargarForm()

        End With
    End Sub
    Private Sub evtImprimir() Handles objform.evtImprimir
        imprimir()
    End Sub
    ''' <summary>
    ''' Resets the fields, the group title and Id_grilla, but not Estado_formulario. Callers such as
    ''' CargarForm set the state themselves.
    ''' </summary>
    Private Sub Limpiar_Controles()
        With objform
            Try
                .tbxUsuario.Clear()
                .tbxContrasena.Clear()
                .tbxNombre.Clear()
                .tbxconfirmar.Clear()
                .grpRegión.Text = My.Resources.msgVendedor.msgTituloGrpNuevo
                .btnGuardar.Enabled = bolNuevo
                .btnGrabar.Enabled = bolNuevo
                .tbxUsuario.Focus()
                Id_grilla = 0
            Catch ex As Exception

            End Try
        End With
    End Sub
    ''' <summary>
    ''' Columns are bound by DataPropertyName to the columns of the table returned by SelUsuario.
    ''' Only the user name is visible, and it fills the remaining width.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dgrPrincipal
                    Dim dst As New DataSet
                    ''Id
                    Dim tbcId As New DataGridViewTextBoxColumn
                    With tbcId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(tbcId)

                    Dim tbcNombreUsuario As New DataGridViewTextBoxColumn
                    With tbcNombreUsuario
                        .DataPropertyName = "NombreUsuario"
                        .HeaderText = "Usuario"
                        .Width = 200
                        .ReadOnly = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Visible = True
                    End With
                    .Columns.Add(tbcNombreUsuario)

                    Dim tbc3 As New DataGridViewTextBoxColumn
                    With tbc3
                        .DataPropertyName = "Contraseña"
                        .HeaderText = "Contraseña"
                        .Width = 210
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(tbc3)
                    Dim tbcnombre As New DataGridViewTextBoxColumn
                    With tbcnombre
                        .DataPropertyName = "Nombre"
                        .HeaderText = "Nombre"
                        .Width = 210
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(tbcnombre)
                    Dim tbcd As New DataGridViewTextBoxColumn
                    With tbcd
                        .DataPropertyName = "Menu"
                        .HeaderText = "menu"
                        .Width = 210
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(tbcd)
                    Dim tbcd2 As New DataGridViewTextBoxColumn
                    With tbcd2
                        .DataPropertyName = "Menu_Despacho"
                        .HeaderText = "menu"
                        .Width = 210
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(tbcd2)
                End With
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Rebinds the grid from SelUsuario. An empty table is still bound, so old rows disappear and
    ''' deleting is disabled. A null DataSet only shows an error.
    ''' </summary>
    Private Sub CargarForm()
        With objform
            Try
                Dim dst As New DataSet
                dst = clsBaseDatos.SelUsuario
                If Not dst Is Nothing Then
                    ' Tables(0) is read without a count check, so a DataSet with no tables raises
                    ' an exception that the Catch reports.
                    If dst.Tables(0).Rows.Count > 0 Then
                        .dgrPrincipal.ReadOnly = True
                        .dgrPrincipal.DataSource = dst.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        .btnEliminar.Enabled = bolEliminar
                    Else
                        .dgrPrincipal.DataSource = dst.Tables(0)
                        .btnEliminar.Enabled = False
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else

                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
            ' These steps run after the Try whatever the outcome, so every reload leaves the form
            ' cleared, enabled and in the Nuevo state.
            Limpiar_Controles()
            .grpRegión.Enabled = True
            Estado_formulario = Estado.Nuevo
        End With

    End Sub
    ''' <summary>
    ''' Enables btnPrivilegio from the LEER column. If there are several rows, the last one decides.
    ''' With no rows the button is disabled unless clsParametros.Id_Usuario is -1. A null DataSet
    ''' leaves the button unchanged.
    ''' </summary>
    Private Sub PermisoPrivilegio(ByVal intMenu As Int32)
        With objform
            Dim dst As New DataSet
            dst = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dst Is Nothing Then
                If dst.Tables(0).Rows.Count > 0 Then

                    For Each dr As DataRow In dst.Tables(0).Rows
                        .btnPrivilegio.Enabled = CBool(dr.Item("LEER"))
                    Next
                Else
                    If clsParametros.Id_Usuario <> -1 Then
                        .btnPrivilegio.Enabled = False
                    End If

                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' When clsParametros.Id_Usuario is -1, all three flags are set without any query. Otherwise
    ''' the buttons and flags come from the ESCRIBIR, ELIMINAR and MODIFICAR columns, and the last
    ''' row wins.
    ''' </summary>
    Private Sub PermisoUsuario(ByVal intMenu As Int32)
        With objform
            Dim dst As New DataSet

            If clsParametros.Id_Usuario = -1 Then
                bolModificar = True
                bolNuevo = True
                bolEliminar = True
            Else
                dst = clsBaseDatos.Cargar_Permiso(intMenu)
                If Not dst Is Nothing Then
                    If dst.Tables(0).Rows.Count > 0 Then

                        For Each dr As DataRow In dst.Tables(0).Rows

                            .btnNuevo.Enabled = CBool(dr("ESCRIBIR"))

                            .btnEliminar.Enabled = CBool(dr("ELIMINAR"))
                            ' The save buttons follow btnNuevo, so write permission controls both
                            ' creating and saving.
                            .btnGrabar.Enabled = .btnNuevo.Enabled
                            .btnGuardar.Enabled = .btnNuevo.Enabled
                            bolModificar = CBool(dr("MODIFICAR"))
                            bolEliminar = CBool(dr("ELIMINAR"))
                            bolNuevo = CBool(dr("ESCRIBIR"))
                        Next
                    Else
                        ' With no permission rows, new entries and deletion are disabled and
                        ' bolModificar is cleared.
                        If clsParametros.Id_Usuario <> -1 Then
                            .btnNuevo.Enabled = False

                            .btnEliminar.Enabled = False
                            bolModificar = False
                        Else
                            .btnNuevo.Enabled = True
                            bolModificar = True
                        End If
                    End If
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills the paUsuario_Rpt table through its table adapter before showing the report, so the
    ''' report renders current rows in print layout.
    ''' </summary>
    Private Sub imprimir()
        Dim objFrm As New frmReportes
        With objform
            objFrm.paUsuario_RptTableAdapter.Fill(objFrm.dtsODBC.paUsuario_Rpt)
            objFrm.rptUsuario.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            objFrm.rptUsuario.Visible = True
            objFrm.Show()
        End With
    End Sub

End Class
