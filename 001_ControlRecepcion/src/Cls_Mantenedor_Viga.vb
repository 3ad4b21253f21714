''' <summary>
''' Runs a maintenance screen for "Viga" records: it builds the grid, loads permissions and data
''' from CLS_BaseDatos, and reacts to the form's events to create, edit and delete records. The form
''' holds the controls, while this class holds the logic and the shared state. The field
''' Estado_formulario selects between insert (1) and update (2) on save. The bolNuevo, bolModificar
''' and bolEliminar flags, read once from the permission query, decide which buttons each later step
''' turns on. CargarForm reloads the grid and always resets the state to Nuevo, so callers that need
''' to keep edit mode must restore it afterwards.
''' </summary>
Public Class Cls_Mantenedor_Viga

	Private WithEvents objform As New Frm_Mantenedor_Viga

	Private clsBaseDatos As New CLS_BaseDatos

	Private _nombre_actual As String
	Private Estado_formulario As Integer

	Private bolModificar As Boolean
	Private bolEliminar As Boolean
	Private bolNuevo As Boolean

	''' <summary>
	''' The grid columns must exist before CargarForm binds data. Permiso must run before CargarForm
	''' because CargarForm enables btnEliminar from bolEliminar.
	''' </summary>
	Sub New(ByVal objformPrincipal As Form)
		ConfigurarGrilla()
		Permiso(My.Resources.msgValoresFormulario.Vigas)
		CargarForm()

		' The form opens modally only when the caller's name matches the msgMantColgado resource.
		' Otherwise it opens modeless, owned by the caller.
		Select Case objformPrincipal.Name
			Case My.Resources.msgFormulario.msgMantColgado
				objform.ShowDialog()
			Case Else
				objform.Show(objformPrincipal)
		End Select

	End Sub

	Private Sub evtInicioEdicion(ByVal col As Integer, ByVal row As Integer) Handles objform.evtInicioEdicion
		With objform

			Try
				' Column 1 is the hidden "Viga" column. Any error, such as an invalid row index,
				' is silently ignored and leaves the previous value in place.
				_nombre_actual = .dgrPrincipal.Item(1, row).Value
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
			' Enter saves only while btnGrabar is enabled. Its state follows the bolNuevo or
			' bolModificar permission, so a user without write rights cannot save from the
			' keyboard.
			If _chr = Chr(Keys.Enter) AndAlso .btnGrabar.Enabled Then
				evtGrabar()
			End If
		End With
	End Sub

	Private Sub evtNuevoRegion() Handles objform.evtNuevo
		With objform
			Try
				Limpiar_Controles()
			Catch ex As Exception

			End Try
		End With
	End Sub

	Private Sub evtGrabar() Handles objform.evtGrabar

		With objform

			Dim intResultado_insert As Integer
			' The state is captured here because CargarForm, called on failure below, resets it to
			' Nuevo.
			Dim intEstado_actual As Integer = Estado_formulario

			Try

				If .tbxNombre.Text.Trim.Length = 0 Then
					.staLabel.Text = My.Resources.Mensajes.msgListo
					MsgBox(My.Resources.msgViga.msgNombreViga, 0 + 0, My.Resources.Mensajes.msgMensaje)
					.tbxNombre.Focus()
					' Exit Try stops the save without touching the database. The user stays on the
					' empty field.
					Exit Try
				End If

				If .tbxDescripcion.Text.Trim.Length = 0 Then
					.staLabel.Text = My.Resources.Mensajes.msgListo
					MsgBox(My.Resources.msgViga.msgDescripcion, 0 + 0, My.Resources.Mensajes.msgMensaje)
					.tbxDescripcion.Focus()
					Exit Try
				End If

				' State 2 is set by evtEditCell and updates the record whose Id is in txtId. Any
				' other state inserts a new record.
				If Estado_formulario = 2 Then
					intResultado_insert = clsBaseDatos.UpdViga(.tbxNombre.Text.Trim(), .txtId.Text, .tbxDescripcion.Text.Trim)
				Else
					intResultado_insert = clsBaseDatos.InsViga(.tbxNombre.Text.Trim(), 2, .tbxDescripcion.Text.Trim)
				End If

				' A positive result reloads and clears the form. Zero only shows a message and
				' keeps the state. A negative result reloads the grid but then restores the
				' captured state. For example, a failed update in state 2 stays in state 2, so the
				' next save updates again instead of inserting.
				If intResultado_insert > 0 Then
					MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
					CargarForm()
					Limpiar_Controles()
				ElseIf intResultado_insert = 0 Then
					.staLabel.Text = My.Resources.Mensajes.msgListo
					MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
				Else
					.staLabel.Text = My.Resources.Mensajes.msgListo
					MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
					CargarForm()
					Estado_formulario = intEstado_actual
				End If

			Catch ex As Exception
				.staLabel.Text = My.Resources.Mensajes.msgListo
				MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
				CargarForm()
				Estado_formulario = intEstado_actual
			End Try

		End With

	End Sub


	Private Sub evtEliminar() Handles objform.evtEliminar

		With objform

			If MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, My.Resources.Mensajes.msgMensaje) = vbYes Then

				Dim i As Integer
				Dim bolnoEliminados As Boolean = False
				Dim intResultado_elim As Integer

				' The loop walks every grid row and deletes only the selected ones, passing the
				' value in column 0 (Id) to DelViga.
				For i = .dgrPrincipal.RowCount - 1 To 0 Step -1

					Try

						If .dgrPrincipal.Rows(i).Selected Then

							intResultado_elim = clsBaseDatos.DelViga(.dgrPrincipal.Item(0, i).Value)

							If intResultado_elim > 0 Then
								.dgrPrincipal.Rows(i).Selected = False
							ElseIf intResultado_elim = -1 Then
								MsgBox(My.Resources.Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
								.dgrPrincipal.Rows(i).Selected = True
								bolnoEliminados = True
							ElseIf intResultado_elim = 0 Then
								.staLabel.Text = My.Resources.Mensajes.msgListo
								MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
							Else
								.staLabel.Text = My.Resources.Mensajes.msgListo
								MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
							End If

						End If

					Catch ex As Exception
						.staLabel.Text = My.Resources.Mensajes.msgListo
						MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
					End Try

				Next

				' If any delete returned -1, the grid is not reloaded. This leaves the failed rows
				' still highlighted.
				If bolnoEliminados = False Then
					CargarForm()
				End If

				Limpiar_Controles()

			End If

		End With

	End Sub

	Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
		With objform
			Try
				' The grid is made read-only so that selecting a row only loads its values into
				' the edit fields.
				.dgrPrincipal.ReadOnly = True
				.dgrPrincipal.Item(0, row).ReadOnly = True
				.dgrPrincipal.Item(1, row).ReadOnly = True
				.txtId.Text = .dgrPrincipal.Item(0, row).Value
				.tbxNombre.Text = .dgrPrincipal.Item(1, row).Value
				' Index 3 is the hidden Descripcion column, because the columns are added in the
				' order Id, Viga, Cadena, Descripcion.
				.tbxDescripcion.Text = .dgrPrincipal.Item(3, row).Value

				.grpRegión.Enabled = True
				.txtId.Enabled = False
				.btnGuardar.Enabled = bolModificar
				.btnGrabar.Enabled = bolModificar
				' Switching to state 2 makes the next evtGrabar call UpdViga. The save buttons now
				' depend on the modify permission.
				Estado_formulario = 2
				.grpRegión.Text = My.Resources.msgViga.msgTituloGrpModificar
			Catch ex As Exception
				Limpiar_Controles()
			End Try
		End With
	End Sub

	Private Sub Limpiar_Controles()
		With objform
			Try
				.grpRegión.Enabled = True
				.txtId.Enabled = False
				.txtId.Clear()
				.tbxNombre.Clear()
				.tbxDescripcion.Clear()
				.tbxNombre.Focus()
				' A new entry is allowed only with the write permission. Limpiar_Controles also
				' returns the form to state 1.
				.btnGuardar.Enabled = bolNuevo
				.btnGrabar.Enabled = bolNuevo
				.grpRegión.Text = My.Resources.msgViga.msgTituloGrpNuevo
				Estado_formulario = 1
			Catch ex As Exception

			End Try
		End With

	End Sub

	Private Sub ConfigurarGrilla()

		With objform
			Try

				With .dgrPrincipal

					Dim col1 As New DataGridViewTextBoxColumn
					Dim col5 As New DataGridViewTextBoxColumn

					Dim col2 As New DataGridViewTextBoxColumn
					Dim col4 As New DataGridViewTextBoxColumn

					With col1
						.DataPropertyName = "Id"
						.HeaderText = "Id"
						.Width = 80
						.Visible = False
					End With
					' The add order fixes the column indexes 0 to 3 that the event handlers read
					' by position.
					.Columns.Add(col1)

					With col2
						.DataPropertyName = "Viga"
						.HeaderText = "Viga"
						.Width = 160
						.ReadOnly = False
						.Visible = False
					End With
					.Columns.Add(col2)

					' This is the only visible column. It shows the "Cadena" field under the
					' "Viga" header and fills the remaining width.
					With col4
						.DataPropertyName = "Cadena"
						.HeaderText = "Viga"
						.Width = 160
						.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
						.ReadOnly = True
						.Visible = True
					End With
					.Columns.Add(col4)

					.DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
					.DefaultCellStyle.SelectionForeColor = Color.Black

					With col5
						.DataPropertyName = "Descripcion"
						.HeaderText = "Descripción"
						.Width = 100
						.ReadOnly = True
						.Visible = False
					End With
					.Columns.Add(col5)

				End With

			Catch ex As Exception

			End Try
		End With

	End Sub
	Private Sub CargarForm()
		With objform
			Try
				Dim ds As New DataSet

				ds = clsBaseDatos.SelViga

				If Not ds Is Nothing Then

					' An empty table is still bound so the grid clears. Delete is disabled because
					' there is nothing to remove.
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
				MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
			End Try

			' These resets run whether or not the load succeeded. They clear only the name,
			' leaving the Id and description fields as they were.
			.tbxNombre.Text = ""
			.grpRegión.Enabled = True
			.txtId.Enabled = False
			Estado_formulario = Estado.Nuevo
			.tbxNombre.Focus()

		End With
	End Sub
	Private Sub Permiso(ByVal intMenu As Integer)
		With objform
			Dim drConsultaPermisos As DataRow
			Dim dsConsultaPermisos As New DataSet
			' Each permission field is read as a Boolean. If no rows come back, the buttons keep
			' their designer state and the flags stay False.
			dsConsultaPermisos = clsBaseDatos.Cargar_Permiso(intMenu)
			If Not dsConsultaPermisos Is Nothing Then
				If dsConsultaPermisos.Tables(0).Rows.Count > 0 Then
					' With several rows, each one overwrites the flags, so the last row decides.
					For Each drConsultaPermisos In dsConsultaPermisos.Tables(0).Rows
						.btnEliminar.Enabled = drConsultaPermisos("Eliminar")
						bolEliminar = drConsultaPermisos("Eliminar")
						.btnNuevo.Enabled = drConsultaPermisos("Escribir")
						.btnGrabar.Enabled = drConsultaPermisos("Escribir")
						.btnGuardar.Enabled = drConsultaPermisos("Escribir")
						bolNuevo = drConsultaPermisos("Escribir")
						bolModificar = drConsultaPermisos("Modificar")
					Next
				End If
			End If
		End With
	End Sub

	Enum ColGrid
		Id
		Turno
		Cadena
		Descripcion
	End Enum

	''' <summary>
	''' These values match the 1 and 2 that Limpiar_Controles, evtEditCell and evtGrabar use for
	''' Estado_formulario.
	''' </summary>
	Enum Estado
		Nuevo = 1
		Modificar = 2
	End Enum

End Class
