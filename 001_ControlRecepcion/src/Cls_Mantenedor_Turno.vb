''' <summary>
''' Maintains the list of work shifts: each one has a name, a start time, an end time and a colour.
''' It drives a Frm_Mantenedor_Turno through the form's events and reads and writes rows through
''' CLS_BaseDatos. The constructor builds the grid columns, reads the user's permissions into the
''' bolNuevo/bolModificar/bolEliminar flags and resets the editor, in that order, because
''' Limpiar_Controles uses those flags. The Estado_formulario field carries the editor mode from a
''' grid double-edit (Modificar) or a reset (Nuevo) to evtGrabar, which picks insert or update from
''' it. CargarForm reloads and recolours the grid after every successful save or delete.
''' </summary>
Public Class Cls_Mantenedor_Turno

    Private WithEvents objform As New Frm_Mantenedor_Turno
    Private clsBaseDatos As New CLS_BaseDatos
    ''' <summary>
    ''' Holds the description of the row where grid editing last started; evtInicioEdicion sets it.
    ''' </summary>
    Private _nombre_actual As String
    ''' <summary>
    ''' Holds one of the Estado values; Limpiar_Controles sets Nuevo and evtEditCell sets Modificar.
    ''' </summary>
    Private Estado_formulario As Integer
    ''' <summary>
    ''' Permission flags copied from the last row returned by Cargar_Permiso; they decide whether
    ''' the save buttons and the delete button are enabled each time the editor or grid is
    ''' refreshed.
    ''' </summary>
    Private bolModificar As Boolean
    Private bolEliminar As Boolean
    Private bolNuevo As Boolean

    Public Sub New(ByVal objformPrincipal As Form)
        ConfigurarGrilla()
        ' Must run before Limpiar_Controles, because that call enables the save buttons from
        ' bolNuevo.
        Permiso(My.Resources.msgValoresFormulario.Turnos)
        Limpiar_Controles()

        ' When the caller is the form named by msgIngrPrograma, the editor opens modally;
        ' otherwise it opens modeless and owned by the caller.
        Select Case objformPrincipal.Name
            Case My.Resources.msgFormulario.msgIngrPrograma
                objform.ShowDialog()
            Case Else
                objform.Show(objformPrincipal)
        End Select

    End Sub

    ''' <summary>
    ''' Grid column positions; they match the order in which ConfigurarGrilla adds the columns, and
    ''' Color (4) is also used as a position in the loaded DataTable.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        Descripcion = 1
        Hora_Inicio = 2
        Hora_termino = 3
        Color = 4
    End Enum

    ''' <summary>
    ''' Editor mode read by evtGrabar: Nuevo inserts and Modificar updates the row whose id is in
    ''' txtId.
    ''' </summary>
    Public Enum Estado
        Nuevo = 1
        Modificar = 2
    End Enum


    Private Sub evtInicioEdicion(ByVal col As Integer, ByVal row As Integer) Handles objform.evtInicioEdicion

        With objform
            Try
                ' Any failure reading the cell is ignored, and the previous value stays.
                _nombre_actual = .dgrPrincipal(ColGrid.Descripcion, row).Value
            Catch ex As Exception

            End Try
        End With

    End Sub

    Private Sub evtCancelar() Handles objform.evtCancelar
        With objform
            .Close()
        End With
    End Sub

    Private Sub evtNuevoRegion() Handles objform.evtNuevo
        With objform
            Try
                ' Returns the editor to insert mode with blank fields and the current time in both
                ' time boxes.
                Limpiar_Controles()
            Catch ex As Exception

            End Try

        End With
    End Sub

    Private Sub evtRefrescar() Handles objform.evtRefrescar
        With objform
            Try
                CargarForm()
            Catch ex As Exception

            End Try

        End With
    End Sub

    Private Sub evtGrabar() Handles objform.evtGrabar
        With objform

            Try
                Dim strParametros() As String
                Dim NodosAfectados As Integer

                ' Validar returns True when a check failed, so the save only runs when every check
                ' passed.
                If Not Validar() Then
                    strParametros = New String(5) {}

                    If Estado_formulario = Estado.Modificar Then
                        strParametros = New String(5) {}

                        strParametros(0) = .txtId.Text
                        ' The name is trimmed and each single quote is doubled so it can be
                        ' embedded as a quoted SQL literal, e.g. O'Neil becomes 'O''Neil'.
                        strParametros(1) = "'" & .tbxNombre.Text.Trim.Replace("'", "''") & "'"
                        ' The time is prefixed with a fixed date to form a quoted datetime
                        ' literal, e.g. 08:30:00 becomes '1900-01-01 08:30:00'.
                        strParametros(2) = "'1900-01-01 " & .mtbHoraInicio.Text & "'"
                        strParametros(3) = "'1900-01-01 " & .mtbHoraTermino.Text & "'"
                        strParametros(4) = clsParametros.Id_Usuario.ToString
                        ' The colour is stored as its ARGB integer; evtEditCell and CargarForm
                        ' turn it back with Color.FromArgb.
                        strParametros(5) = .tbxColor.BackColor.ToArgb()
                        ' Update path: element 0 carries the row id and the final argument is
                        ' False; the insert path below passes True and puts 2 in element 0.
                        NodosAfectados = clsBaseDatos.AgregarActualizarDatos("Turno", strParametros, 5, False)
                    Else
                        strParametros(0) = 2
                        strParametros(1) = "'" & .tbxNombre.Text.Trim.Replace("'", "''") & "'"
                        strParametros(2) = "'1900-01-01 " & .mtbHoraInicio.Text & "'"
                        strParametros(3) = "'1900-01-01 " & .mtbHoraTermino.Text & "'"
                        strParametros(4) = clsParametros.Id_Usuario.ToString
                        strParametros(5) = .tbxColor.BackColor.ToArgb()

                        NodosAfectados = clsBaseDatos.AgregarActualizarDatos("Turno", strParametros, 5, True)
                    End If

                    ' A positive count is success; 0 and any other value show the generic failure
                    ' message; -1 shows the shift-time message from msgTurno.
                    If NodosAfectados > 0 Then
                        MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        CargarForm()

                    ElseIf NodosAfectados = 0 Then
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    ElseIf NodosAfectados = -1 Then
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.msgTurno.msgHoraTurno, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Else
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        CargarForm()
                    End If
                End If

            Catch ex As Exception
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                CargarForm()
            End Try

            ' Runs whether or not the save succeeded, so the editor always ends in insert mode.
            Limpiar_Controles()
        End With

    End Sub

    Private Sub evtEliminar() Handles objform.evtEliminar
        With objform
            ' Deletes only after the user confirms.
            If MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim bolMsgBox As Boolean = False

                ' Walks the rows from last to first and deletes each selected row through
                ' DelTurno.
                For i As Integer = .dgrPrincipal.RowCount - 1 To 0 Step -1
                    Try
                        If .dgrPrincipal.Rows(i).Selected Then
                            Dim res As Integer

                            res = clsBaseDatos.DelTurno(.dgrPrincipal(ColGrid.Id, i).Value)
                            ' On success the row is deselected. On -1 an error is shown, the row
                            ' stays selected and bolMsgBox is set. Each failure in the loop is
                            ' reported on its own and the loop goes on.
                            If res > 0 Then
                                .dgrPrincipal.Rows(i).Selected = False
                            ElseIf res = -1 Then
                                MsgBox(My.Resources.Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                                .dgrPrincipal.Rows(i).Selected = True
                                bolMsgBox = True
                            ElseIf res = 0 Then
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

                ' When any row returned -1 the grid is not reloaded, so the rows that could not be
                ' deleted stay selected and visible.
                If bolMsgBox = False Then
                    CargarForm()
                End If
                Limpiar_Controles()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Copies the chosen row into the editor and switches to update mode; the save buttons follow
    ''' the Modificar permission rather than Escribir.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            Try
                Estado_formulario = Estado.Modificar
                .dgrPrincipal.ReadOnly = True
                .dgrPrincipal(0, row).ReadOnly = True
                .dgrPrincipal(1, row).ReadOnly = True
                .txtId.Text = .dgrPrincipal(ColGrid.Id, row).Value
                .tbxNombre.Text = .dgrPrincipal(ColGrid.Descripcion, row).Value
                ' The cell holds a date/time value; only its time part is shown, in the same
                ' HH:mm:ss layout that Validar parses.
                .mtbHoraInicio.Text = Format(.dgrPrincipal(ColGrid.Hora_Inicio, row).Value, "HH:mm:ss")
                .mtbHoraTermino.Text = Format(.dgrPrincipal(ColGrid.Hora_termino, row).Value, "HH:mm:ss")
                .tbxColor.BackColor = System.Drawing.Color.FromArgb(.dgrPrincipal(ColGrid.Color, row).Value)
                .grpRegión.Enabled = True
                .txtId.Enabled = False
                .btnGrabar.Enabled = bolModificar
                .btnGuardar.Enabled = bolModificar
                .grpRegión.Text = My.Resources.msgTurno.msgTituloGrpModificar

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With

    End Sub

    Private Sub Limpiar_Controles()
        Try
            With objform
                .txtId.Clear()
                .tbxNombre.Clear()
                ' New entries default both start and end to the current time of day.
                .mtbHoraInicio.Text = Format(Now, "HH:mm:ss")
                .mtbHoraTermino.Text = Format(Now, "HH:mm:ss")
                .grpRegión.Enabled = True
                .txtId.Enabled = False
                .txtId.Clear()
                .tbxNombre.Clear()
                .tbxNombre.Focus()
                .btnGrabar.Enabled = bolNuevo
                .btnGuardar.Enabled = bolNuevo
                .grpRegión.Text = My.Resources.msgTurno.msgTituloGrpNuevo
                ' Resetting the mode here means every path that calls this method, including
                ' CargarForm, leaves the next save as an insert.
                Estado_formulario = Estado.Nuevo

            End With
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds five unbound-by-default columns whose DataPropertyName values bind them to the Turno
    ''' table columns when CargarForm sets DataSource; Id and Color stay hidden. Any exception is
    ''' swallowed.
    ''' </summary>
    Private Sub ConfigurarGrilla()

        Try

            With objform
                With .dgrPrincipal
                    Dim colId As New DataGridViewTextBoxColumn
                    Dim colDescripcion As New DataGridViewTextBoxColumn
                    Dim colHoraInicio As New DataGridViewTextBoxColumn
                    Dim colHoraTermino As New DataGridViewTextBoxColumn
                    Dim colColor As New DataGridViewTextBoxColumn

                    Dim datset As New DataSet

                    ' Added first so it sits at ColGrid.Id; the later columns follow the same
                    ' order as ColGrid.
                    With colId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(colId)

                    With colDescripcion
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Descripción"
                        .Width = 150
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colDescripcion)

                    .DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black

                    With colHoraInicio
                        .DataPropertyName = "Hora_inicio"
                        .HeaderText = "Hrs. Inicio"
                        .DefaultCellStyle.Format = "HH:mm:ss"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colHoraInicio)

                    With colHoraTermino
                        .DataPropertyName = "Hora_Termino"
                        .HeaderText = "Hrs. Término"
                        .DefaultCellStyle.Format = "HH:mm:ss"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colHoraTermino)

                    With colColor
                        .DataPropertyName = "Color"
                        .Visible = False
                    End With
                    .Columns.Add(colColor)
                End With

            End With

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loads every Turno row through Seleccion with a single empty parameter and -1, binds the
    ''' first table to the grid and paints each row with the ARGB value in its fifth column.
    ''' </summary>
    Private Sub CargarForm()
        With objform
            Try
                Dim Ds As DataSet
                Dim strParametros(0) As String

                strParametros(0) = ""
                Ds = New DataSet
                Ds = clsBaseDatos.Seleccion("Turno", strParametros, -1)
                If Ds IsNot Nothing Then
                    If Ds.Tables(0).Rows.Count > 0 Then
                        Dim Cont As Integer = 0
                        ' The grid is hidden while rows are recoloured and shown again afterwards;
                        ' the Catch block also makes it visible after an error.
                        .dgrPrincipal.Visible = False
                        For Each drw As DataRow In Ds.Tables(0).Rows
                            ' DataSource is set inside the loop, so the table is already bound
                            ' when the first row's style is read; Cont keeps grid row and DataRow
                            ' indexes in step.
                            .dgrPrincipal.DataSource = Ds.Tables(0)
                            .dgrPrincipal.Rows(Cont).DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(drw(ColGrid.Color))
                            Cont += 1
                        Next
                        .dgrPrincipal.Visible = True
                        .dgrPrincipal.ReadOnly = True
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        ' Delete is enabled only when rows exist and the user holds the Eliminar
                        ' permission.
                        .btnEliminar.Enabled = bolEliminar

                    Else
                        .btnEliminar.Enabled = False
                        .dgrPrincipal.DataSource = Ds.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If

            Catch ex As Exception
                .dgrPrincipal.Visible = True
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try


            ' Runs after both success and failure, so the editor is always reset into insert mode
            ' after a reload.
            .tbxNombre.Text = ""

            .grpRegión.Enabled = True
            .txtId.Enabled = False
            Limpiar_Controles()
        End With
    End Sub

    ''' <summary>
    ''' Reads the permission rows for the given menu value; each row overwrites the buttons and
    ''' flags, so the last row wins. When no rows come back the flags keep their default False.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform

            Dim Ds As DataSet
            Dim Row As DataRow

            Ds = New DataSet
            Ds = clsBaseDatos.Cargar_Permiso(intMenu)

            If Ds IsNot Nothing Then
                If Ds.Tables(0).Rows.Count > 0 Then
                    For Each Row In Ds.Tables(0).Rows
                        ' Eliminar drives delete, Escribir drives new and save, and Modificar is
                        ' only stored for later use by evtEditCell.
                        .btnEliminar.Enabled = Row.Item("Eliminar")
                        bolEliminar = Row.Item("Eliminar")
                        .btnNuevo.Enabled = Row.Item("Escribir")
                        .btnGrabar.Enabled = Row.Item("Escribir")
                        .btnGuardar.Enabled = Row.Item("Escribir")
                        bolNuevo = Row.Item("Escribir")
                        bolModificar = Row.Item("Modificar")

                    Next
                End If
            End If

        End With
    End Sub

    ''' <summary>
    ''' Returns True when any check fails. All three checks run, so several messages can appear in
    ''' one call, and the last failing control gets focus.
    ''' </summary>
    Private Function Validar() As Boolean
        With objform
            Dim blnError As Boolean = False

            If .tbxNombre.Text.Trim.Length = 0 Then
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(My.Resources.msgTurno.msgNombreTurno, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                .tbxNombre.Focus()
                blnError = True
            End If

            ' Reads the HH:mm:ss text by position: characters 1–2 are hours, 4–5 minutes and 7–8
            ' seconds. Hours up to 24 and minutes and seconds up to 59 pass, e.g. 24:59:59 passes
            ' and 25:00:00 fails.
            If CInt(Mid(.mtbHoraInicio.Text, 1, 2)) > 24 Or
            CInt(Mid(.mtbHoraInicio.Text, 4, 2)) > 59 Or
            CInt(Mid(.mtbHoraInicio.Text, 7, 2)) > 59 Then

                MsgBox(My.Resources.msgTurno.msgHoraInicio, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                .mtbHoraInicio.Focus()
                blnError = True

            End If

            ' Same positional check for the end time; the start and end times are not compared
            ' with each other here.
            If CInt(Mid(.mtbHoraTermino.Text, 1, 2)) > 24 Or
                CInt(Mid(.mtbHoraTermino.Text, 4, 2)) > 59 Or
                CInt(Mid(.mtbHoraTermino.Text, 7, 2)) > 59 Then

                MsgBox(My.Resources.msgTurno.msgHoraTermino, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                .mtbHoraTermino.Focus()
                blnError = True

            End If

            Validar = blnError

        End With
    End Function

End Class
