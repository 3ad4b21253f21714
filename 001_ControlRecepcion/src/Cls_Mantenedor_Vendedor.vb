' Runs a maintenance screen for salesperson records. It builds the grid columns, reads the user's
' rights for the Vendedores menu, loads the records into the grid, and then answers the form's
' events to create, edit, delete and print. Two fields carry state between the handlers:
' Estado_formulario decides whether a save inserts or updates, and Id_grilla holds the hidden Id
' of the row being edited, or 0 when creating. The constructor's order matters because the columns
' must exist before the data is bound, and the permission flags must be set before CargarForm and
' Limpiar_Controles copy them onto the buttons.
Imports System
Imports System.Windows.Forms
Imports clsConector


Public Class Cls_Mantenedor_Vendedor
    ''' <summary>
    ''' Form mode: Nuevo makes evtGrabar call InsVendedor and Modificar makes it call UpdVendedor.
    ''' Nuevo's value 1 is also the argument CargarForm passes to SelVendedor.
    ''' </summary>
    Public Enum Estado
        Nuevo = 1
        Modificar = 2
    End Enum
    ''' <summary>
    ''' Grid column positions, matching the order in which ConfigurarGrilla adds its columns;
    ''' evtEditCell and evtEliminar read cells through them.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        Codigo = 1
        Descripcion = 2
        Porcentaje = 3
    End Enum
    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below bind to the form's custom events.
    ''' </summary>
    Private WithEvents objform As Frm_Mantenedor_Vendedor
    Private clsBaseDatos As CLS_BaseDatos
    Private clsUtiles As Cls_Utiles
    Private _nombre_actual As String
    Private Estado_formulario As Integer
    Private intId_Grilla As Integer
    ''' <summary>
    ''' Permission flags filled by Permiso. They are copied back onto the buttons every time the
    ''' mode changes, so a reset never enables an action the user lacks rights for.
    ''' </summary>
    Private bolModificar, bolEliminar, bolNuevo As Boolean


    Public Sub New(ByVal objformPrincipal As Form)
        objform = New Frm_Mantenedor_Vendedor
        clsBaseDatos = New CLS_BaseDatos
        clsUtiles = New Cls_Utiles
        ConfigurarGrilla()
        Permiso(msgValoresFormulario.Vendedores)
        CargarForm()
        ' When the caller is the client maintenance form, this form is shown modally and the
        ' caller waits until it closes; any other caller gets a modeless window owned by it.
        Select Case objformPrincipal.Name
            Case msgFormulario.msgMantCliente
                objform.ShowDialog()
            Case Else
                objform.Show(objformPrincipal)
        End Select
    End Sub

#Region "PROPIEDADES"
    Property Id_grilla() As Integer
        Get
            Return intId_Grilla
        End Get
        Set(ByVal value As Integer)
            intId_Grilla = value
        End Set
    End Property

#End Region

#Region "EVENTOS DEL FORMULARIO"
    Private Sub evtInicioEdicion(ByVal col As Integer, ByVal row As Integer) Handles objform.evtInicioEdicion
        With objform
            Try
                ' Stores the column 1 (Codigo) value of the row being edited; any exception is
                ' swallowed, so the previous value stays.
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
            Select Case _chr
                ' Enter saves only while Grabar is enabled, so the keyboard shortcut follows the
                ' same permission gating as the button.
                Case (Microsoft.VisualBasic.ChrW(System.Windows.Forms.Keys.Enter))
                    If .btnGrabar.Enabled Then
                        evtGrabar()
                    End If
            End Select
        End With
    End Sub
    Private Sub evtNuevoRegion() Handles objform.evtNuevo
        With objform
            Try


                .grpRegión.Enabled = True
                .tbxId.Enabled = True
                .tbxId.Clear()
                .tbxNombre.Clear()
                .tbxPorcentaje.Clear()
                .tbxId.Focus()
                ' 0 marks a new record; the update path is the only one that sends Id_grilla.
                Id_grilla = 0
                .btnGuardar.Enabled = bolNuevo
                .btnGrabar.Enabled = bolNuevo
                .grpRegión.Text = msgVendedor.msgTituloGrpNuevo
                Estado_formulario = Estado.Nuevo
            Catch ex As Exception

            End Try

        End With
    End Sub
    Private Sub evtGrabar() Handles objform.evtGrabar
        With objform
            Try
                Dim intresultado As Integer
                ' Validar returns True when a check fails, so the save runs only on False. On
                ' failure nothing is cleared, and the user's input stays in place for correction.
                If Not Validar() Then
                    If Estado_formulario = Estado.Modificar Then
                        intresultado = clsBaseDatos.UpdVendedor(.tbxNombre.Text.Trim, Id_grilla, CInt(.tbxId.Text), CDbl(.tbxPorcentaje.Text))
                    Else
                        ' The insert sends the literal 2 where the update sends Id_grilla. CInt or
                        ' CDbl on non-numeric text throws, which lands in the Catch below.
                        intresultado = clsBaseDatos.InsVendedor(.tbxNombre.Text.Trim, 2, CInt(.tbxId.Text), CDbl(.tbxPorcentaje.Text))
                    End If
                    If intresultado > 0 Then
                        MsgBox(Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                        CargarForm()
                    ElseIf intresultado = 0 Then
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(msgVendedor.msgErrorExistente, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                    ElseIf intresultado = -1 Then
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(msgVendedor.msgErrorExistente, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                    Else
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                        CargarForm()
                    End If
                    ' Reached for every database result, so the inputs return to new-record mode
                    ' even after a rejected save.
                    Limpiar_Controles()
                End If

            Catch ex As Exception
                .staLabel.Text = Mensajes.msgListo
                MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                ' CargarForm ends by calling Limpiar_Controles, so a failed save also resets the
                ' inputs.
                CargarForm()
            End Try
        End With
    End Sub
    Private Sub evtEliminar() Handles objform.evtEliminar
        With objform
            Dim intResult As Integer
            If MsgBox(Mensajes.msgEliminar, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim bool As Boolean = False
                ' Scans from the last row up to the first. Each selected row's hidden Id is sent
                ' to DelVendedor, and an exception on one row is reported without stopping the
                ' loop.
                For fila As Integer = .dgrPrincipal.RowCount - 1 To 0 Step -1
                    Try
                        If (.dgrPrincipal.Rows(fila).Selected) Then
                            intResult = clsBaseDatos.DelVendedor(.dgrPrincipal(ColGrid.Id, fila).Value)
                            If intResult > 0 Then
                                .dgrPrincipal.Rows(fila).Selected = False
                            ElseIf intResult = -1 Then
                                MsgBox(Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, Mensajes.msgMensaje)
                                ' A -1 result leaves that row selected and sets bool, which skips
                                ' the reload further down so the failed row stays highlighted.
                                .dgrPrincipal.Rows(fila).Selected = True
                                bool = True
                            ElseIf intResult = 0 Then
                                .staLabel.Text = Mensajes.msgListo
                                MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                            Else
                                .staLabel.Text = Mensajes.msgListo
                                MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                            End If
                        End If
                    Catch ex As Exception
                        .staLabel.Text = Mensajes.msgListo
                        MsgBox(ex.Message, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                    End Try

                Next
                ' Example: rows A and B are selected and B returns -1. A is deleted in the
                ' database, but the grid is not reloaded, so it still shows A until the next load.
                If bool = False Then
                    CargarForm()
                End If
                Limpiar_Controles()
            End If

        End With
    End Sub
    ''' <summary>
    ''' Copies the clicked row into the inputs and switches to Modificar. The save button then
    ''' follows the modify right instead of the write right. tbxId stays editable, so an update can
    ''' send a new code together with the original Id_grilla.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            Try
                .dgrPrincipal.ReadOnly = True
                Id_grilla = .dgrPrincipal(ColGrid.Id, row).Value
                .tbxNombre.Text = .dgrPrincipal(ColGrid.Descripcion, row).Value
                .tbxPorcentaje.Text = .dgrPrincipal(ColGrid.Porcentaje, row).Value
                .tbxId.Text = .dgrPrincipal(ColGrid.Codigo, row).Value
                .grpRegión.Enabled = True
                .btnGuardar.Enabled = bolModificar
                .btnGrabar.Enabled = bolModificar
                Estado_formulario = Estado.Modificar
                .grpRegión.Text = msgVendedor.msgTituloGrpModificar
            Catch ex As Exception

            End Try

        End With
    End Sub
    ''' <summary>
    ''' Each call creates a new report form and fills its dataset through the table adapter before
    ''' showing it in print layout.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            Dim frmRpt As New frmReportes
            frmRpt.paVendedor_RptTableAdapter.Fill(frmRpt.dtsODBC.paVendedor_Rpt)
            frmRpt.rptVendedor.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            frmRpt.rptVendedor.Visible = True
            frmRpt.Show()
        End With
    End Sub
#End Region

#Region "METODOS Y FUNCIONES"
    ''' <summary>
    ''' Same reset as evtNuevoRegion: empties the inputs, sets Id_grilla to 0 and mode to Nuevo, and
    ''' gates the save buttons on the write right.
    ''' </summary>
    Private Sub Limpiar_Controles()
        With objform
            Try
                .grpRegión.Enabled = True
                .tbxId.Enabled = True
                .tbxId.Clear()
                .tbxNombre.Clear()
                .tbxPorcentaje.Clear()
                .tbxId.Focus()
                Id_grilla = 0
                .btnGuardar.Enabled = bolNuevo
                .btnGrabar.Enabled = bolNuevo
                .grpRegión.Text = msgVendedor.msgTituloGrpNuevo
                Estado_formulario = Estado.Nuevo
                Id_grilla = 0
            Catch ex As Exception

            End Try

        End With
    End Sub
    ''' <summary>
    ''' Columns are added by hand, and DataPropertyName binds each one to a column name in the table
    ''' returned by SelVendedor. The local variable names do not match the columns they hold:
    ''' Descripcion binds Codigo and Nombre binds Descripcion.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dgrPrincipal()
                    Dim codigo As New DataGridViewTextBoxColumn
                    Dim Descripcion As New DataGridViewTextBoxColumn
                    Dim Nombre As New DataGridViewTextBoxColumn
                    Dim Porcentaje As New DataGridViewTextBoxColumn

                    Dim dts As New DataSet
                    With codigo
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(codigo)

                    With Descripcion
                        .DataPropertyName = "Codigo"
                        .HeaderText = "Código"
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(Descripcion)

                    With Nombre
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Nombre"
                        .Width = 210
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(Nombre)

                    With Porcentaje
                        .DataPropertyName = "Porcentaje"
                        .HeaderText = "   $"
                        .Width = 45
                        ' CargarForm and evtEditCell set the whole grid to ReadOnly, which
                        ' overrides this column-level False.
                        .ReadOnly = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(Porcentaje)
                    .DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
                End With
            Catch ex As Exception

            End Try

        End With
    End Sub
    Private Sub CargarForm()
        With objform
            Try
                Dim dts As New DataSet
                ' A Nothing result only shows an error and leaves the old grid contents in place.
                dts = clsBaseDatos.SelVendedor(Estado.Nuevo)
                If dts IsNot Nothing Then

                    If dts.Tables(0).Rows.Count > 0 Then
                        .dgrPrincipal.ReadOnly = True
                        .dgrPrincipal.DataSource = dts.Tables(0)
                        .staLabel.Text = Mensajes.msgListo
                        .btnEliminar.Enabled = bolEliminar
                    Else
                        ' An empty table is still bound so old rows disappear, and Eliminar is
                        ' disabled because there is nothing to delete.
                        .dgrPrincipal.DataSource = dts.Tables(0)
                        .btnEliminar.Enabled = False
                        .staLabel.Text = Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                .staLabel.Text = Mensajes.msgListo
                MsgBox(Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
            End Try
            ' Runs after success, empty result or error alike, so every load leaves the inputs in
            ' new-record mode.
            Limpiar_Controles()
        End With
    End Sub
    ''' <summary>
    ''' Sets the buttons and flags from the permission table, converting each column value to
    ''' Boolean. With several rows, each one overwrites the last, so the final row wins. With no
    ''' rows or Nothing, the flags keep their default False and the buttons keep their designer
    ''' state.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim dts As New DataSet
            dts = clsBaseDatos.Cargar_Permiso(intMenu)
            If dts IsNot Nothing Then
                If dts.Tables(0).Rows.Count > 0 Then
                    For Each row As DataRow In dts.Tables(0).Rows
                        .btnEliminar.Enabled = row.Item("Eliminar")
                        bolEliminar = row.Item("Eliminar")
                        .btnNuevo.Enabled = row.Item("Escribir")
                        .btnGrabar.Enabled = row.Item("Escribir")
                        .btnGuardar.Enabled = row.Item("Escribir")
                        bolNuevo = row.Item("Escribir")
                        bolModificar = row.Item("Modificar")
                    Next
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Checks code, name and percentage in that order. It stops at the first failure, shows a
    ''' message, focuses that box and returns True. All checks passing gives False, the value
    ''' evtGrabar needs in order to save.
    ''' </summary>
    Private Function Validar() As Boolean
        With objform
            If .tbxId.Text.Trim.Length = 0 Then
                .staLabel.Text = Mensajes.msgListo
                MsgBox(msgVendedor.msgNombreCodigo, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                .tbxId.Focus()
                Return True
            End If
            ' Trim means text made only of spaces counts as empty: "   " gives length 0 and is
            ' rejected.
            If .tbxNombre.Text.Trim.Length = 0 Then
                .staLabel.Text = Mensajes.msgListo
                MsgBox(msgVendedor.msgNombreVendedor, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                .tbxNombre.Focus()
                Return True
            End If
            If .tbxPorcentaje.Text.Trim.Length = 0 Then
                .staLabel.Text = Mensajes.msgListo
                MsgBox(msgVendedor.msgPorcentaje, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                .tbxPorcentaje.Focus()
                Return True
            End If
            ' Only an exact zero is rejected here. Non-numeric text
            ' makes CDbl throw; from evtGrabar that lands in its Catch, which reports the
            ' operation as not done and reloads the grid.
            If CDbl(.tbxPorcentaje.Text.Trim) = 0 Then
                MsgBox(msgVendedor.msgProcentajeMayor, MsgBoxStyle.OkOnly, Mensajes.msgMensaje)
                .tbxPorcentaje.Focus()
                Return True
            End If
        End With
        Return False
    End Function

#End Region


End Class
