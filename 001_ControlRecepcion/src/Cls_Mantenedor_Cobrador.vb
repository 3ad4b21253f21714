' Runs a maintenance window for cobrador records: it builds a Frm_Mantenedor_Cobrador, reacts to
' its events, and reads and writes rows through CLS_BaseDatos. The constructor sets up the grid,
' loads permissions, loads the data and then shows the form. Estado_formulario is the shared
' switch that makes evtGrabar update or insert. Limpiar_Controles sets it to Nuevo and evtEditCell
' sets it to Modificar. The permission flags that Permiso fills are applied again to the buttons
' each time the controls are reset.
Imports System.Windows.Forms
Imports Control_Recepcion.Cls_Mantenedor_Cobrador

Public Class Cls_Mantenedor_Cobrador

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below attach to the form's custom events
    ''' once the constructor assigns the instance.
    ''' </summary>
    Private WithEvents objform As Frm_Mantenedor_Cobrador
#Region "Propiedades y Atributos"
    Private clsBaseDatos As CLS_BaseDatos

    Private _nombre_actual As String
    ''' <summary>
    ''' Holds an Estado value: Nuevo after any reset, and Modificar after a grid row is picked for
    ''' editing.
    ''' </summary>
    Private Estado_formulario As Integer

    Enum Estado
        Nuevo = 1
        Modificar = 2
    End Enum

    ''' <summary>
    ''' These values are grid column indexes and match the order in which ConfigurarGrilla adds the
    ''' columns (Id at 0, Descripcion at 1). Changing that order breaks every cell lookup here.
    ''' </summary>
    Enum ColGrid
        Id
        Descripcion
    End Enum

    ''' <summary>
    ''' All three flags stay False unless Permiso finds a permission row, so by default deleting,
    ''' creating and editing stay disabled whenever the controls are reset.
    ''' </summary>
    Private bolModificar As Boolean
    Private bolEliminar As Boolean
    Private bolNuevo As Boolean
#End Region

#Region "Constructor"
    ''' <summary>
    ''' The order of steps matters here. The grid columns must exist before CargarForm binds data,
    ''' and Permiso must run before CargarForm because CargarForm and Limpiar_Controles read the
    ''' permission flags. When the opener's Name equals the client maintenance form name, the form
    ''' is shown modally and disposed after it closes; otherwise it is shown modeless and owned by
    ''' the opener.
    ''' </summary>
    Public Sub New(ByVal objformPrincipal As Form)
        Me.objform = New Frm_Mantenedor_Cobrador

        clsBaseDatos = New CLS_BaseDatos
        Me.ConfigurarGrilla()
        Permiso(CInt(My.Resources.msgValoresFormulario.Cobradores))
        Me.CargarForm()

        Select Case objformPrincipal.Name
            Case My.Resources.msgFormulario.msgMantCliente
                objform.ShowDialog()
                objform.Dispose()
            Case Else
                Me.objform.Show(objformPrincipal)
        End Select

    End Sub
#End Region

#Region "Eventos"
    Private Sub evtInicioEdicion(ByVal col As Integer, ByVal row As Integer) Handles objform.evtInicioEdicion
        With Me.objform
            Try
                ' A bad row index or a Nothing value throws here, and the exception is swallowed,
                ' so _nombre_actual keeps its previous value.
                Me._nombre_actual = .dgrPrincipal.Item(ColGrid.Descripcion, row).Value

            Catch ex As Exception
                'si llegara a haber algun error, no hace nada!
            End Try
        End With
    End Sub
    Private Sub evtCancelar() Handles objform.evtCancelar
        With Me.objform
            .Close()
        End With
    End Sub
    Private Sub evtKeyPress(ByVal _chr As Char) Handles objform.evtKeyPress
        With Me.objform
            Select Case _chr
                ' Enter only moves focus to the save button, so the user still has to confirm the
                ' save.
                Case Microsoft.VisualBasic.ChrW(Keys.Enter)
                    .btnGrabar.Focus()
            End Select
        End With
    End Sub
    Private Sub evtNuevoRegion() Handles objform.evtNuevo
        With Me.objform
            Try
                Me.Limpiar_Controles()

            Catch ex As Exception
            End Try
        End With

    End Sub
    Private Sub evtGrabar() Handles objform.evtGrabar
        Dim intResult As Integer
        With Me.objform
            Try
                ' A blank or whitespace-only name stops the save. Execution then falls through to
                ' Limpiar_Controles at the end, so the form still returns to Nuevo mode.
                If .tbxNombre.Text.Trim.Length = 0 Then
                    Me.objform.staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgCobrador.msgNombreCobrador, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Exit Try
                End If
                If Me.Estado_formulario = Estado.Modificar Then
                    ' txtId was filled by evtEditCell. If it is empty, CInt throws, and the Catch
                    ' block shows the generic error and reloads the grid.
                    intResult = Me.clsBaseDatos.UpdCobrador(.tbxNombre.Text.Trim, CInt(.txtId.Text))
                Else
                    intResult = Me.clsBaseDatos.InsCobrador(.tbxNombre.Text.Trim, 2)
                End If

                ' The return value is read as follows: positive means success and the grid
                ' reloads; zero only resets the status text with no reload; negative shows an
                ' error and reloads.
                If intResult > 0 Then
                    MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Me.CargarForm()
                ElseIf intResult = 0 Then
                    Me.objform.staLabel.Text = My.Resources.Mensajes.msgListo

                Else
                    Me.objform.staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                    Me.CargarForm()

                End If

            Catch ex As Exception
                Me.objform.staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                Me.CargarForm()
            End Try

        End With
        ' This runs after every outcome, including validation failure and exceptions, and leaves
        ' the form in Nuevo state.
        Me.Limpiar_Controles()
    End Sub
    Private Sub evtEliminar() Handles objform.evtEliminar
        With Me.objform
            Dim hasError As Boolean
            Dim intResult As Integer
            If MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then

                hasError = False
                ' Each selected row is deleted on its own by its Id. A success deselects the row.
                ' A result of -1 keeps the row selected and sets hasError. Zero, other negative
                ' results and exceptions only show a message and do not set hasError.
                For i As Integer = .dgrPrincipal.RowCount() - 1 To 0 Step -1
                    Try
                        If .dgrPrincipal.Rows(i).Selected Then
                            intResult = Me.clsBaseDatos.DelCobrador(CInt(.dgrPrincipal.Item(ColGrid.Id, i).Value))
                            If intResult > 0 Then
                                .dgrPrincipal.Rows(i).Selected = False
                            ElseIf intResult = -1 Then
                                MsgBox(My.Resources.Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)

                                .dgrPrincipal.Rows(i).Selected = True
                                hasError = True
                            ElseIf intResult = 0 Then
                                Me.objform.staLabel.Text = My.Resources.Mensajes.msgListo
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                            Else
                                Me.objform.staLabel.Text = My.Resources.Mensajes.msgListo
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                            End If
                        End If
                    Catch ex As Exception
                        Me.objform.staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                    End Try
                Next
                ' The reload is skipped after any -1 result, so the rows that failed stay selected
                ' and visible. When every deletion succeeds, the grid is refreshed.
                If Not hasError Then
                    Me.CargarForm()
                End If
            End If
        End With
    End Sub
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With Me.objform
            Try
                ' The grid is locked before the row's values are copied into the edit fields.
                ' Saving is then allowed only if bolModificar is set, and the state switches to
                ' Modificar so evtGrabar updates instead of inserting.
                .dgrPrincipal.ReadOnly = True
                .dgrPrincipal.Item(ColGrid.Id, row).ReadOnly = True
                .dgrPrincipal.Item(ColGrid.Descripcion, row).ReadOnly = True

                .txtId.Text = .dgrPrincipal.Item(ColGrid.Id, row).Value
                .tbxNombre.Text = .dgrPrincipal.Item(ColGrid.Descripcion, row).Value
                .btnGuardar.Enabled = Me.bolModificar
                .btnGrabar.Enabled = Me.bolModificar
                .grpRegión.Enabled = True
                .txtId.Enabled = False

                Me.Estado_formulario = Estado.Modificar
                .grpRegión.Text = My.Resources.msgCobrador.msgTituloGrpModificar
            Catch ex As Exception

            End Try
        End With
    End Sub

    Private Sub evtImprimir() Handles objform.evtImprimir
        With Me.objform
            Try
                Me.imprimir()
            Catch ex As Exception
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub
#End Region

#Region "Metodos"

    ''' <summary>
    ''' Resets the edit area for a new entry: it clears both fields, gates the save buttons on
    ''' bolNuevo and sets the state to Nuevo. CargarForm, evtGrabar and evtNuevoRegion all end up
    ''' here.
    ''' </summary>
    Private Sub Limpiar_Controles()
        With Me.objform
            Try
                .grpRegión.Enabled = True
                .txtId.Enabled = False
                .txtId.Clear()

                .tbxNombre.Clear()

                .tbxNombre.Focus()
                .btnGuardar.Enabled = Me.bolNuevo
                .btnGrabar.Enabled = Me.bolNuevo
                .grpRegión.Text = My.Resources.msgCobrador.msgTituloGrpNuevo
                Me.Estado_formulario = Estado.Nuevo
            Catch ex As Exception

            End Try
        End With
    End Sub
    Private Sub ConfigurarGrilla()
        With Me.objform
            Dim col_Id As DataGridViewTextBoxColumn
            Dim col_Nombre As DataGridViewTextBoxColumn
            Dim dts As DataSet

            Try
                With .dgrPrincipal
                    col_Id = New DataGridViewTextBoxColumn
                    col_Nombre = New DataGridViewTextBoxColumn
                    dts = New DataSet

                    ' DataPropertyName ties each column to the "Id" and "Descripcion" fields of
                    ' the table that SelCobrador returns. The Id column stays hidden but its value
                    ' is still read for edits and deletes.
                    With col_Id
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(col_Id)

                    With col_Nombre
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Descripción"
                        .Width = 280
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(col_Nombre)

                    Me.objform.dgrPrincipal.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightSteelBlue
                    Me.objform.dgrPrincipal.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
                End With

            Catch ex As Exception

            End Try
        End With
    End Sub
    ''' <summary>
    ''' When a table comes back with rows, it is bound and delete follows bolEliminar. When it has
    ''' no rows, it is still bound (which empties the grid), delete is disabled and a no-results
    ''' status is shown. When Nothing comes back, an error is shown and the grid keeps its previous
    ''' data. Limpiar_Controles always runs afterwards, even when an exception was swallowed.
    ''' </summary>
    Private Sub CargarForm()
        With Me.objform
            Try
                Dim dts As New DataSet
                dts = Me.clsBaseDatos.SelCobrador(1)

                If Not dts Is Nothing Then
                    If dts.Tables(0).Rows.Count > 0 Then

                        .dgrPrincipal.ReadOnly = True
                        .dgrPrincipal.DataSource = dts.Tables(0)
                        Me.objform.staLabel.Text = My.Resources.Mensajes.msgListo
                        .btnEliminar.Enabled = Me.bolEliminar

                    Else
                        .btnEliminar.Enabled = False
                        .dgrPrincipal.DataSource = dts.Tables(0)
                        Me.objform.staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult

                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If

            Catch ex As Exception

            End Try
            Me.Limpiar_Controles()
        End With

    End Sub
    ''' <summary>
    ''' Each permission row overwrites the flags and buttons, so with several rows the last one
    ''' decides. The columns are converted implicitly to Boolean with no Try here, so a conversion
    ''' failure propagates out of the constructor.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With Me.objform
            Dim dts As New DataSet
            dts = Me.clsBaseDatos.Cargar_Permiso(intMenu)

            If Not dts Is Nothing Then
                If dts.Tables(0).Rows.Count > 0 Then
                    For Each dtr As DataRow In dts.Tables(0).Rows
                        .btnEliminar.Enabled = dtr("Eliminar")
                        bolEliminar = dtr("Eliminar")
                        .btnNuevo.Enabled = dtr("Escribir")
                        .btnGrabar.Enabled = dtr("Escribir")
                        .btnGuardar.Enabled = dtr("Escribir")
                        bolNuevo = dtr("Escribir")
                        bolModificar = dtr("Modificar")
                    Next
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Each call creates a new report form, fills its report table from the database through the
    ''' table adapter, and shows it in print layout. Any exception here reaches evtImprimir, which
    ''' reports it.
    ''' </summary>
    Private Sub imprimir()
        With Me.objform
            Dim frmRpt As frmReportes
            frmRpt = New frmReportes

            frmRpt.paCobradores_RptTableAdapter.Fill(frmRpt.dtsODBC.paCobradores_Rpt)
            frmRpt.rptCobrador.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            frmRpt.rptCobrador.Visible = True

            frmRpt.Show()
        End With
    End Sub
#End Region

End Class
