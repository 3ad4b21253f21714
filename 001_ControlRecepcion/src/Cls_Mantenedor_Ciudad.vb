' Runs the city maintenance screen. It builds the grid columns, reads the user's permissions,
' fills the region list and the city grid, and then shows the form. After that it reacts to the
' form's events to insert, update or delete cities through CLS_BaseDatos. The permission flags set
' once by Permiso decide which buttons later steps may enable. Estado_formulario switches saving
' between insert and update: evtEditCell sets it to Modificar and LimpiarPantalla returns it to
' Nuevo, and every save attempt and grid reload ends in that reset.
Imports System.Windows.Forms
Imports System.Data
Imports clsConector


Public Class Cls_Mantenedor_Ciudad

#Region "Declaracion de Variables"

    ''' <summary>
    ''' This is a field initializer, so the form exists and its events are wired before the
    ''' constructor body runs.
    ''' </summary>
    Private WithEvents objform As New Frm_Mantenedor_Ciudad
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles

    ''' <summary>
    ''' Holds the value of column 1 of the row where editing began, as read by evtInicioEdicion.
    ''' </summary>
    Private _nombre_actual As String
    ''' <summary>
    ''' Holds an Estado value and is 0 until LimpiarPantalla first runs; evtGrabar treats every
    ''' value other than Modificar as an insert.
    ''' </summary>
    Private Estado_formulario As Integer

    ''' <summary>
    ''' These are grid column indices that follow the order in which ConfigurarGrilla adds the
    ''' columns, so Region (1) is the column bound to "Ciudad" and holds the city name.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        Region
    End Enum

    Public Enum Estado
        Nuevo = 1
        Modificar
    End Enum

    ''' <summary>
    ''' Permission flags filled by Permiso and reused whenever buttons are re-enabled; they stay
    ''' False when no permission rows come back.
    ''' </summary>
    Private bolModificar As Boolean
    Private bolEliminar As Boolean
    Private bolNuevo As Boolean

#Region "Constructor"

    Public Sub New(ByVal objformPrincipal As System.Windows.Forms.Form)

        ' The columns must exist before CargarForm sets the grid's DataSource, so that rows bind
        ' to the Id and Ciudad columns defined there.
        ConfigurarGrilla()

        ' Permiso runs before CargarForm because CargarForm enables the delete and save buttons
        ' from the flags that Permiso sets.
        Permiso(My.Resources.msgValoresFormulario.Ciudad)

        CargarForm()

        ' When the caller's name matches msgMantCliente, the screen opens modally and is disposed
        ' once closed, so the constructor returns only after the user finishes. Any other caller
        ' gets a non-blocking window owned by it.
        Select Case objformPrincipal.Name

            Case My.Resources.msgFormulario.msgMantCliente
                objform.ShowDialog()
                objform.Dispose()
            Case Else
                objform.Show(objformPrincipal)
        End Select


    End Sub

#End Region

#Region "Instancia de Eventos"

    ''' <summary>
    ''' Any exception while reading the cell is swallowed, which leaves _nombre_actual at its
    ''' previous value.
    ''' </summary>
    Private Sub evtInicioEdicion(ByVal col As Integer, ByVal row As Integer) Handles objform.evtInicioEdicion
        With objform
            Try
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

    ''' <summary>
    ''' Pressing Enter saves by the same path as the save button.
    ''' </summary>
    Private Sub evtKeyPress(ByVal _chr As Char) Handles objform.evtKeyPress
        With objform
            If _chr = ChrW(Keys.Enter) Then
                evtGrabar()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Enables the editor and resets it to the new-city state; the id box stays disabled because
    ''' txtId is filled only from a grid row in evtEditCell.
    ''' </summary>
    Private Sub evtNuevoRegion() Handles objform.evtNuevo

        With objform
            Try
                .grpCiudad.Enabled = True
                .txtId.Enabled = False
                LimpiarPantalla()
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' In Modificar state this updates the row whose id is in txtId; otherwise it inserts the name
    ''' under the region selected in ddlRegion. Both calls return an integer code that is checked
    ''' below.
    ''' </summary>
    Private Sub evtGrabar() Handles objform.evtGrabar

        Dim intRes As Integer
        With objform
            Try
                ' A blank or all-space name is rejected. Exit Try skips the database call, but
                ' control still reaches the reload and reset after End Try.
                If .tbxNombre.Text.Trim.Length = 0 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgCiudad.msgNombreCiudad, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                    Exit Try
                End If
                If Estado_formulario = Estado.Modificar Then
                    intRes = clsBaseDatos.UpdCiudad(.tbxNombre.Text.Trim, .txtId.Text)
                Else
                    intRes = clsBaseDatos.InsCiudad(.tbxNombre.Text.Trim, .ddlRegion.SelectedValue)
                End If
                ' Codes above 0 mean success and 0 shows the failure message. -1 only resets the
                ' status text with no message, and any other negative value shows the failure
                ' message. For example, InsCiudad returning 1 shows the done message, while
                ' returning -3 shows the error.
                If intRes > 0 Then
                    MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                ElseIf intRes = 0 Then
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                ElseIf intRes = -1 Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                Else
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If

            Catch ex As Exception
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try

        End With
        ' The reload and reset run on every outcome, including validation failure and exceptions,
        ' so txtId is always cleared and the state returns to Nuevo. To retry an update, the user
        ' must pick the row from the grid again.
        CargarForm()
        LimpiarPantalla()

    End Sub

    ''' <summary>
    ''' After a Yes/No confirmation, deletes every selected grid row by passing that row's hidden Id
    ''' (column 0) to DelCiudad.
    ''' </summary>
    Private Sub evtEliminar() Handles objform.evtEliminar

        With objform

            Dim Res As MsgBoxResult
            Dim intRes As Integer
            Dim Bandera As Boolean
            Dim i As Integer

            Res = MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, My.Resources.Mensajes.msgMensaje)
            If Res = vbNo Then
                Exit Sub
            End If
            Bandera = False

            ' Rows are visited from last to first. Each row's call has its own Try, so an
            ' exception on one row shows a message and the loop continues with the rest.
            For i = .dgrPrincipal.RowCount - 1 To 0 Step -1

                Try

                    If .dgrPrincipal.Rows(i).Selected = True Then

                        intRes = clsBaseDatos.DelCiudad(.dgrPrincipal(0, i).Value)


                        ' Success deselects the row; a -1 result leaves the row selected and sets
                        ' Bandera.
                        If intRes > 0 Then
                            .dgrPrincipal.Rows(i).Selected = False

                        ElseIf intRes = -1 Then
                            MsgBox(My.Resources.Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                            .dgrPrincipal.Rows(i).Selected = True
                            Bandera = True
                        ElseIf intRes = 0 Then
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        Else
                            'Falle sin atrapar de origen no logro grabar tambien es un error
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                            MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        End If

                    End If
                Catch ex As Exception
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                End Try
            Next
            ' The grid is reloaded only when no row returned -1. For example, with three rows
            ' selected and the second returning -1, the other two are deleted but stay visible and
            ' deselected until the next refresh.
            If Bandera = False Then
                CargarForm()
            End If


        End With

    End Sub

    ''' <summary>
    ''' Copies the clicked row's id and name into the editor and switches to Modificar, so the next
    ''' save updates instead of inserting. From here the save buttons follow the Modificar
    ''' permission rather than Escribir.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            Try
                .dgrPrincipal.ReadOnly = True
                .dgrPrincipal(ColGrid.Id, row).ReadOnly = True
                .dgrPrincipal(ColGrid.Region, row).ReadOnly = True
                .txtId.Text = .dgrPrincipal.Item(ColGrid.Id, row).Value
                .tbxNombre.Text = .dgrPrincipal.Item(ColGrid.Region, row).Value
                .grpCiudad.Enabled = True
                .txtId.Enabled = False

                Estado_formulario = Estado.Modificar
                .btnGuardar.Enabled = bolModificar
                .btnGrabar.Enabled = bolModificar
                .grpCiudad.Text = "Modificación de una Ciudad"
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Re-queries cities for the region currently selected, without rebinding the region list as
    ''' CargarForm does. Unlike CargarForm, an exception here also unbinds the grid and disables
    ''' delete.
    ''' </summary>
    Private Sub evtRefrescarGrilla() Handles objform.evtRefrescarGrilla
        With objform
            Try
                Dim dsDatos As DataSet
                dsDatos = New DataSet
                dsDatos = clsBaseDatos.SelCiudad(.ddlRegion.SelectedValue)
                If Not dsDatos Is Nothing Then
                    ' Delete is enabled only when rows exist and the Eliminar permission is held.
                    ' An empty table is still bound, so the previous rows disappear.
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        .dgrPrincipal.ReadOnly = True
                        .dgrPrincipal.DataSource = dsDatos.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        .btnEliminar.Enabled = bolEliminar
                    Else
                        .btnEliminar.Enabled = False
                        .dgrPrincipal.DataSource = dsDatos.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If

            Catch ex As Exception
                .dgrPrincipal.DataSource = Nothing
                .btnEliminar.Enabled = False
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
            .tbxNombre.Text = ""
            .grpCiudad.Enabled = True
            ' Ending with LimpiarPantalla discards any edit in progress and returns to Nuevo.
            LimpiarPantalla()
        End With
    End Sub


#End Region

#Region "Metodos"

    ''' <summary>
    ''' Adds the hidden Id column first, then the visible Ciudad column that fills the remaining
    ''' width, which is the order the ColGrid indices rely on. Any exception is swallowed and leaves
    ''' the grid with whatever columns were already added.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        Dim colId As DataGridViewTextBoxColumn
        Dim colUnidCond As DataGridViewTextBoxColumn
        With objform
            Try


                With .dgrPrincipal


                    colId = New DataGridViewTextBoxColumn
                    colUnidCond = New DataGridViewTextBoxColumn
                    Dim dsDatos As New DataSet

                    With colId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(colId)

                    With colUnidCond
                        .DataPropertyName = "Ciudad"
                        .HeaderText = "Ciudad"
                        .Width = 280
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = False
                        .DefaultCellStyle.Format = "N0"
                        .Visible = True
                    End With
                    .Columns.Add(colUnidCond)

                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black

                End With
            Catch ex As Exception

            End Try

        End With

    End Sub

    ''' <summary>
    ''' Rebinds the region list, loads the cities of the selected region and resets the editor; this
    ''' runs at startup, after every save and after a delete with no -1 result.
    ''' </summary>
    Private Sub CargarForm()

        With objform
            Try
                Dim SelRegion As DataSet
                SelRegion = New DataSet
                ' A one-element array passed unchanged to Seleccion, together with "Region" and
                ' -1.
                Dim StrArray(0) As String
                ' The region list is rebound before the cities are queried, and the previous
                ' selection is restored, so SelCiudad receives the region being worked on.
                Dim regionActual As Object = .ddlRegion.SelectedValue
                SelRegion = clsBaseDatos.Seleccion("Region", StrArray, -1)
                If Not SelRegion Is Nothing Then
                    .ddlRegion.DataSource = SelRegion.Tables(0)
                    If Not regionActual Is Nothing Then
                        .ddlRegion.SelectedValue = regionActual
                    End If
                End If
                Dim dsDatos As DataSet
                dsDatos = New DataSet
                ' When the region list has no selection, SelectedValue is Nothing and is passed to
                ' SelCiudad as is.
                dsDatos = clsBaseDatos.SelCiudad(.ddlRegion.SelectedValue)
                If Not dsDatos Is Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        .dgrPrincipal.ReadOnly = True
                        .dgrPrincipal.DataSource = dsDatos.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        .btnEliminar.Enabled = bolEliminar
                    Else
                        .btnEliminar.Enabled = False
                        .dgrPrincipal.DataSource = dsDatos.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    ' A Nothing result shows the error and leaves the grid bound to its previous
                    ' rows.
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If

            Catch ex As Exception
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
            .tbxNombre.Text = ""
            .grpCiudad.Enabled = True
            .txtId.Enabled = False
            LimpiarPantalla()
        End With

    End Sub

    ''' <summary>
    ''' Loads the permission rows for the given menu value. Each row overwrites all the flags, so
    ''' with several rows the last one decides. When nothing comes back, the flags stay False and
    ''' the buttons keep their designer state.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)

        With objform
            Dim dsDatos As New DataSet
            dsDatos = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dsDatos Is Nothing Then
                If dsDatos.Tables(0).Rows.Count > 0 Then

                    For Each dr As DataRow In dsDatos.Tables(0).Rows
                        .btnEliminar.Enabled = CBool(dr.Item("Eliminar"))
                        bolEliminar = CBool(dr.Item("Eliminar"))
                        .btnNuevo.Enabled = CBool(dr.Item("Escribir"))
                        .btnGrabar.Enabled = CBool(dr.Item("Escribir"))
                        .btnGuardar.Enabled = CBool(dr.Item("Escribir"))
                        bolNuevo = CBool(dr.Item("Escribir"))
                        bolModificar = CBool(dr.Item("Modificar"))

                    Next
                End If
            End If

        End With

    End Sub

    ''' <summary>
    ''' Clears the id and name, sets Estado to Nuevo, and enables the save buttons only when the
    ''' Escribir permission held in bolNuevo allows it.
    ''' </summary>
    Private Sub LimpiarPantalla()
        With objform
            .txtId.Clear()
            .tbxNombre.Clear()
            .tbxNombre.Focus()
            .btnGuardar.Enabled = bolNuevo
            .btnGrabar.Enabled = bolNuevo
            .grpCiudad.Text = "Nueva Ciudad"
            Estado_formulario = Estado.Nuevo

        End With
    End Sub

#End Region

#End Region

End Class
