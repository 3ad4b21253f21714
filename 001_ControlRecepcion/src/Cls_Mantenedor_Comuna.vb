''' <summary>
''' Runs a maintenance screen for comunas. It owns the form, reacts to the form's events, and calls
''' the database class to list, insert, update and delete comunas for the region and city selected
''' in the form. The constructor first builds the grid columns, then reads permissions, then loads
''' data, so the permission flags are set before CargarForm applies them to the buttons.
''' Estado_formulario and the three permission flags are shared state: they decide whether a save
''' inserts or updates, and which buttons are enabled. After a successful save, and after a delete
''' with no -1 result, CargarForm reloads the grid and returns the form to new-entry mode.
''' </summary>
Public Class Cls_Mantenedor_Comuna
    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to the form's custom events. The form is
    ''' created together with this class, so ConfigurarGrilla can work on its grid before the form
    ''' is shown.
    ''' </summary>
    Private WithEvents objform As New Frm_Mantenedor_Comuna
    Private clsBaseDatos As New CLS_BaseDatos()
    Private clsUtiles As New Cls_Utiles()
    '   Controles locales 
    Private _nombre_actual As String
    ''' <summary>
    ''' Form mode kept in Estado_formulario. evtGrabar updates only for Modificar and inserts for
    ''' any other value, including the initial zero.
    ''' </summary>
    Enum Estado
        Nuevo = 1
        Modificar = 2
    End Enum
    ''' <summary>
    ''' Column indexes in the order ConfigurarGrilla adds the columns: 0 is the hidden Id and 1 is
    ''' the visible name column.
    ''' </summary>
    Enum ColGrid
        Id = 0
        Region = 1
    End Enum
    Private Estado_formulario As Integer
    ''' <summary>
    ''' Becomes True after the first CargarForm loads the region and city lists. Later reloads then
    ''' refresh only the grid and keep the user's region and city selection.
    ''' </summary>
    Private Ingreso_Primera_vez As Boolean = False
    'Permiso
    Private bolModificar As Boolean
    ''' <summary>
    ''' Permission flags filled by Permiso from the last permission row read. They stay False when
    ''' no row comes back, which leaves the related buttons disabled each time CargarForm or a
    ''' handler reapplies them.
    ''' </summary>
    Private bolEliminar As Boolean
    Private bolNuevo As Boolean
    ''' <summary>
    ''' Order matters: the grid columns come first, then permissions, then CargarForm, which reads
    ''' bolNuevo and bolEliminar. When the caller is the client maintenance form, this form is shown
    ''' modally and disposed once closed. Otherwise it is shown modeless with the caller as owner,
    ''' and the constructor returns at once.
    ''' </summary>
    Sub New(ByVal objformPrincipal As Form)
        ' Se configura la grilla
        ConfigurarGrilla()
        Permiso(My.Resources.msgValoresFormulario.Comunas)
        ' Se cargan los controles del formulario
        CargarForm()
        If objformPrincipal.Name = My.Resources.msgFormulario.msgMantCliente Then
            objform.ShowDialog()
            objform.Dispose()
        Else
            objform.Show(objformPrincipal)
        End If
    End Sub
    ' Se selecciona la acción del dgr a realizar (editar celda)
    Private Sub evtInicioEdicion(ByVal col As Integer, ByVal row As Integer) Handles objform.evtInicioEdicion
        Dim f = objform
        Try
            _nombre_actual = f.dgrPrincipal.Item(ColGrid.Region, row).Value()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub evtCancelar() Handles objform.evtCancelar
        Dim fr = objform
        fr.Close()
    End Sub

    Private Sub evtKeyPress(ByVal _chr As Char) Handles objform.evtKeyPress
        Dim fr = objform
        ' Pressing Enter in the form saves through the same path as the save button.
        If _chr = Chr(Keys.Enter) Then
            evtGrabar()
        End If
    End Sub
    ''' <summary>
    ''' Switches to insert mode: it clears both fields, focuses the name box, and enables saving
    ''' only if the write permission in bolNuevo allows it.
    ''' </summary>
    Private Sub evtNuevoRegion() Handles objform.evtNuevo
        Dim f = objform
        Try
            f.grpCiudad.Enabled = True
            f.txtId.Enabled = False
            f.txtId.Clear()
            f.tbxNombre.Clear()
            f.tbxNombre.Focus()
            f.btnGuardar.Enabled = bolNuevo
            f.btnGrabar.Enabled = bolNuevo
            f.grpCiudad.Text = "Nueva Comuna"
            Estado_formulario = Estado.Nuevo
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rejects a blank or whitespace-only name. In Modificar mode it updates by the Id in txtId; in
    ''' any other mode it inserts under the city selected in ddlCiudad. A positive result counts as
    ''' success and reloads. Zero only resets the status text. A negative result or an exception
    ''' reports failure and reloads.
    ''' </summary>
    Private Sub evtGrabar() Handles objform.evtGrabar
        Dim f = objform
        Try
            Dim retorno As Integer
            If f.tbxNombre.Text.Trim.Length = 0 Then
                f.staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(My.Resources.msgComuna.msgNombreComuna, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                f.tbxNombre.Focus()
                Exit Sub
            Else
                Select Case Estado_formulario
                    Case Estado.Modificar
                        retorno = clsBaseDatos.UpdComuna(f.tbxNombre.Text.Trim, f.txtId.Text)
                    Case Else
                        retorno = clsBaseDatos.InsComuna(f.tbxNombre.Text.Trim, f.ddlCiudad.SelectedValue)
                End Select
                If retorno > 0 Then
                    MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    CargarForm()
                ElseIf retorno = 0 Then
                    f.staLabel.Text = My.Resources.Mensajes.msgListo
                Else
                    f.staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    CargarForm()
                End If
            End If
        Catch ex As Exception
            f.staLabel.Text = My.Resources.Mensajes.msgListo
            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            CargarForm()
        End Try
    End Sub
    Private Sub evtEliminar() Handles objform.evtEliminar
        Dim respuesta As MsgBoxResult
        Dim f = objform
        respuesta = MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.Mensajes.msgMensaje)
        '   Eliminar registro seleccionado
        If respuesta = MsgBoxResult.Yes Then
            Dim row As Integer
            Dim begin As Boolean = False
            ' Walks the rows from last to first and deletes each selected row by its Id cell.
            ' Example: with rows 0 to 4 and rows 1 and 3 selected, row 3 is deleted before row 1.
            For row = f.dgrPrincipal.RowCount - 1 To 0 Step -1
                Try
                    If f.dgrPrincipal.Rows(row).Selected Then
                        Dim retorno As Integer
                        retorno = clsBaseDatos.DelComuna(f.dgrPrincipal.Item(ColGrid.Id, row).Value())
                        If retorno > 0 Then
                            f.dgrPrincipal.Rows(row).Selected = False
                        ElseIf retorno = -1 Then
                            MsgBox(My.Resources.Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                            f.dgrPrincipal.Rows(row).Selected = True
                            begin = True
                        ElseIf retorno = 0 Then
                            f.staLabel.Text = My.Resources.Mensajes.msgListo
                            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        Else
                            f.staLabel.Text = My.Resources.Mensajes.msgListo
                            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        End If
                    End If
                Catch ex As Exception
                    f.staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End Try
            Next
            ' Reloads only when no row returned -1. The reload rebinds the grid and resets the
            ' form to new-entry mode.
            If Not begin Then CargarForm()
        End If
    End Sub

    ''' <summary>
    ''' Copies the clicked row's Id and name into the edit fields and switches to Modificar, so the
    ''' next save updates that Id. Saving is enabled only if bolModificar allows it. The grid is
    ''' forced read-only, so the name can be edited only in the text box.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        Dim f = objform
        Try
            f.dgrPrincipal.ReadOnly = True
            f.dgrPrincipal.Item(ColGrid.Id, row).ReadOnly = True
            f.dgrPrincipal.Item(ColGrid.Region, row).ReadOnly = True
            f.txtId.Text = f.dgrPrincipal.Item(ColGrid.Id, row).Value
            f.tbxNombre.Text = f.dgrPrincipal.Item(ColGrid.Region, row).Value
            f.grpCiudad.Enabled = True
            f.txtId.Enabled = False
            Estado_formulario = Estado.Modificar
            f.btnGuardar.Enabled = bolModificar
            f.btnGrabar.Enabled = bolModificar
            f.grpCiudad.Text = "Modificación de Comuna"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the city list for the selected region. An empty table is still bound, so cities of
    ''' the previous region disappear. A null DataSet or an exception unbinds the list and shows an
    ''' error.
    ''' </summary>
    Private Sub evtRefrescarCiudad() Handles objform.evtRefrescarCiudad
        Dim f = objform
        Try
            Dim dts As New DataSet
            dts = clsBaseDatos.SelCiudad(f.ddlRegion.SelectedValue)
            If Not dts Is Nothing Then
                If dts.Tables(0).Rows.Count > 0 Then
                    f.ddlCiudad.DataSource = dts.Tables(0)
                Else
                    f.ddlCiudad.DataSource = dts.Tables(0)
                    f.staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                End If
            Else
                ' Clearing the source clears DisplayMember too, so it is set again.
                f.ddlCiudad.DataSource = Nothing
                f.ddlCiudad.DisplayMember = "Ciudad"
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End If
        Catch ex As Exception
            f.ddlCiudad.DataSource = Nothing
            f.ddlCiudad.DisplayMember = "Ciudad"
            f.staLabel.Text = My.Resources.Mensajes.msgListo
            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
        End Try
    End Sub
    ''' <summary>
    ''' Rebinds the grid for the selected city by the same rules as the second half of CargarForm.
    ''' Whatever the outcome, it then clears the edit fields and disables the edit group, so the
    ''' user must choose New or a row before saving.
    ''' </summary>
    Private Sub evtRefrescarGrilla() Handles objform.evtRefrescarGrilla
        Dim f = objform
        Try
            Dim dts As New DataSet
            dts = clsBaseDatos.SelComuna(f.ddlCiudad.SelectedValue)
            If Not dts Is Nothing Then
                If dts.Tables(0).Rows.Count > 0 Then
                    f.dgrPrincipal.ReadOnly = True
                    f.dgrPrincipal.DataSource = dts.Tables(0)
                    f.staLabel.Text = My.Resources.Mensajes.msgListo
                    f.btnEliminar.Enabled = bolEliminar
                Else
                    f.btnEliminar.Enabled = False
                    f.dgrPrincipal.DataSource = dts.Tables(0)
                    f.staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                End If
            Else
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End If
        Catch ex As Exception
            f.dgrPrincipal.DataSource = Nothing
            f.btnEliminar.Enabled = False
            f.staLabel.Text = My.Resources.Mensajes.msgListo
            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
        End Try
        f.tbxNombre.Clear()
        f.txtId.Clear()
        f.grpCiudad.Enabled = False
    End Sub
    ''' <summary>
    ''' Builds the two grid columns by hand. Their DataPropertyName values bind them to the Id and
    ''' Comuna columns of the table that SelComuna returns. Errors are swallowed, leaving the grid
    ''' unchanged.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        Dim f = objform
        Try
            With f.dgrPrincipal
                'Configuración de grilla 
                Dim dtsgrid As New DataSet
                Dim col1 As New DataGridViewTextBoxColumn
                Dim col2 As New DataGridViewTextBoxColumn
                With col1
                    .DataPropertyName = "Id"
                    .HeaderText = "Id"
                    .Width = 80
                    .Visible = False
                End With
                .Columns.Add(col1)
                With col2
                    .DataPropertyName = "Comuna"
                    .HeaderText = "Comuna"
                    .Width = 280
                    ' Fill makes the name column widen to use the grid's remaining space.
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .ReadOnly = False
                    .DefaultCellStyle.Format = "N0"
                    .Visible = True
                End With
                .Columns.Add(col2)
                .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                .DefaultCellStyle.SelectionForeColor = Color.Black
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' On the first call only, it loads the regions and then the cities of the region selected
    ''' after binding. On every call it loads the comunas of the selected city and resets the form
    ''' to new-entry mode. On an exception it disables editing and saving and exits before that
    ''' reset.
    ''' </summary>
    Private Sub CargarForm()
        Dim f = objform
        Try

            If Not Ingreso_Primera_vez Then
                Dim ds As New DataSet
                Dim x() As String
                ReDim x(0)
                ds = clsBaseDatos.Seleccion("Region", x, -1)
                If Not ds Is Nothing Then
                    f.ddlRegion.DataSource = ds.Tables(0)
                End If
                Dim dts As New DataSet
                ' SelectedValue is read right after the region list is bound. If ds was Nothing,
                ' the combo keeps whatever source it had before.
                dts = clsBaseDatos.SelCiudad(f.ddlRegion.SelectedValue)
                If Not dts Is Nothing Then
                    If dts.Tables(0).Rows.Count > 0 Then
                        f.ddlCiudad.DataSource = dts.Tables(0)
                    Else
                        f.staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
                ' This is set even when the city query failed or returned nothing, so later
                ' reloads do not retry the lists.
                Ingreso_Primera_vez = True
            End If

            Dim dtsgrid As New DataSet
            dtsgrid = clsBaseDatos.SelComuna(f.ddlCiudad.SelectedValue)
            If Not dtsgrid Is Nothing Then
                ' An empty result is still bound, which removes rows left from a previous city,
                ' but deletion is then disabled.
                If dtsgrid.Tables(0).Rows.Count > 0 Then
                    f.dgrPrincipal.ReadOnly = True
                    f.dgrPrincipal.DataSource = dtsgrid.Tables(0)
                    f.staLabel.Text = My.Resources.Mensajes.msgListo
                    f.btnEliminar.Enabled = bolEliminar
                Else
                    f.btnEliminar.Enabled = False
                    f.dgrPrincipal.DataSource = dtsgrid.Tables(0)
                    f.staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                End If
            Else
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End If
        Catch ex As Exception
            f.dgrPrincipal.DataSource = Nothing
            f.btnEliminar.Enabled = False
            f.grpCiudad.Enabled = False
            f.btnGrabar.Enabled = False
            f.btnGuardar.Enabled = False
            f.staLabel.Text = My.Resources.Mensajes.msgListo
            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            Exit Sub
        End Try
        ' Reached only when no exception occurred: the form is left in insert mode, ready for a
        ' new name.
        f.tbxNombre.Text = ""
        f.grpCiudad.Enabled = True
        f.tbxNombre.Focus()
        f.txtId.Enabled = False
        f.btnGrabar.Enabled = bolNuevo
        f.btnGuardar.Enabled = bolNuevo
        f.grpCiudad.Text = "Nueva Comuna"
        Estado_formulario = Estado.Nuevo
    End Sub
    ''' <summary>
    ''' Reads the permission rows for the given menu value and copies Eliminar, Escribir and
    ''' Modificar into buttons and flags. With several rows, each one overwrites the previous, so
    ''' the last row wins. With no rows, the buttons keep their designer state and the flags stay
    ''' False.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        Dim f = objform
        Dim ds As New DataSet
        ds = clsBaseDatos.Cargar_Permiso(intMenu)
        If Not ds Is Nothing Then
            If ds.Tables(0).Rows.Count > 0 Then
                Dim Linea As DataRow
                For Each Linea In ds.Tables(0).Rows
                    f.btnEliminar.Enabled = Linea("Eliminar")
                    bolEliminar = Linea("Eliminar")
                    f.btnNuevo.Enabled = Linea("Escribir")
                    f.btnGrabar.Enabled = Linea("Escribir")
                    f.btnGuardar.Enabled = Linea("Escribir")
                    bolNuevo = Linea("Escribir")
                    bolModificar = Linea("Modificar")
                Next
            End If
        End If
    End Sub
End Class
