''' <summary>
''' Runs a client lookup and maintenance screen around one Frm_Mantenedor_ConsClientes instance. The
''' constructor applies permissions, builds the grid columns and does the first load, then shows the
''' form modally or modelessly depending on the caller's form name. Form events (filter, new, edit,
''' delete, clear, cancel, print, salesperson help) are handled here, and most end by reloading the
''' grid through Filtro and CargarForm. Selections go back to the caller through shared
''' clsParametros fields and the form's DialogResult. frmNomForm is set once in the constructor and
''' picks the behaviour of the constructor, evtEditCell and evtCancelar.
''' </summary>
Public Class Cls_Mantenedor_ConsClientes

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below bind to this form's custom events; the form
    ''' is created when the field initializes, before the constructor body runs.
    ''' </summary>
    Private WithEvents objform As New Frm_Mantenedor_ConsClientes
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles

    Private _nombre_actual As String
    ''' <summary>
    ''' Name of the calling form, compared with the msgCliente resource strings to choose between
    ''' selection mode (the four named callers) and plain maintenance mode.
    ''' </summary>
    Private frmNomForm As String

    ''' <summary>
    ''' True when Id_Usuario is -1; otherwise taken from the "Modificar" column of the permission
    ''' rows in Permiso.
    ''' </summary>
    Private bolModificar As Boolean

    ''' <summary>
    ''' Grid column indexes, valid only while ConfigurarGrilla adds columns in its current order: Id
    ''' is first, ClieRut second, and the hidden "Codigo" column is the thirteenth (index 12).
    ''' Inserting or removing a column before these shifts them and breaks evtEditCell and
    ''' evtEliminar.
    ''' </summary>
    Enum ColGrid
        Id = 0
        ClieRut = 1
        Codigo = 12
    End Enum

    Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum
    ''' <summary>
    ''' Values of the busqueda argument of evtAyudaVendedor: 1 fills tbxDesde, 2 fills tbxHasta.
    ''' </summary>
    Enum Busquedas
        VendedorInicio = 1
        VendedorHasta = 2
    End Enum


    Public Sub New(ByVal frmPrincipal As Form, ByVal Codigo As String)
        With objform
            ' Id_Usuario -1 skips the permission lookup, so the Nuevo and Eliminar buttons keep
            ' their designer state.
            If clsParametros.Id_Usuario <> -1 Then
                Permiso(CInt(My.Resources.msgValoresFormulario.Clientes))
            Else
                bolModificar = True
            End If

            frmNomForm = frmPrincipal.Name ' Name de la forma que llama para mantener la instancia

            ' Columns must exist before the first CargarForm so the bound table maps onto them
            ' through DataPropertyName.
            ConfigurarGrilla()
            ' ShowDialog blocks this constructor until the form closes, so for the four named
            ' callers the selection is already in clsParametros when New returns. Any other caller
            ' gets a modeless form owned by frmPrincipal and New returns at once.
            Select Case frmNomForm
                Case My.Resources.msgCliente.frmNombreFormulario
                    ' The first load filters by Codigo; tbxRut only shows the code afterwards.
                    CargarForm(Codigo)
                    .tbxRut.Text = Codigo
                    .ShowDialog()
                Case My.Resources.msgCliente.frmNombreFormrioIG
                    CargarForm(Codigo)
                    .grpCodVendedor.Visible = False
                    .chkRangoCodVendedor.Visible = False
                    .tbxRut.Text = Codigo
                    ' str_Rut is emptied before the dialog opens, so unless evtEditCell sets it,
                    ' the caller sees an empty value after the dialog closes.
                    clsParametros.str_Rut = ""
                    .ShowDialog()
                Case My.Resources.msgCliente.msgNombreFormularioProceso
                    .grpCodVendedor.Visible = False
                    .chkRangoCodVendedor.Visible = False
                    CargarForm(Codigo)
                    .tbxRut.Text = Codigo
                    ' Here str_Rut keeps its incoming value while the dialog is open and is
                    ' cleared only if the dialog ends without OK, such as through evtCancelar.
                    If .ShowDialog() <> DialogResult.OK Then
                        clsParametros.str_Rut = ""
                    End If
                Case My.Resources.msgCliente.msgNombreFormularioFacturacion
                    CargarForm(Codigo)
                    .grpCodVendedor.Visible = False
                    .chkRangoCodVendedor.Visible = False
                    .tbxRut.Text = Codigo
                    clsParametros.str_Rut = ""
                    .ShowDialog()
                Case Else
                    CargarForm("")
                    ' At startup the range group follows the checkbox's designer value.
                    .grpCodVendedor.Enabled = .chkRangoCodVendedor.Checked
                    .Show(frmPrincipal)
            End Select

        End With
    End Sub

    Private Sub evtFiltrar(ByVal Nombre As String, ByVal rut As String) Handles objform.evtFiltro
        Filtro(Nombre, rut)
    End Sub

    Private Sub evtNuevo() Handles objform.evtNuevo
        With objform
            Try
                ' The instance is not kept after the constructor returns; the grid is then
                ' reloaded with the current filter text. Any exception is ignored, and the reload
                ' is skipped in that case.
                Dim objMant As New Cls_Mantenedor_Clientes(True, 0)
                Filtro(.tbxNombre.Text.Trim, .tbxRut.Text.Trim)
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' In the four selection modes the chosen row is written to clsParametros and setting
    ''' DialogResult closes the modal form. In maintenance mode the row's Id goes to
    ''' Cls_Mantenedor_Clientes and the grid is reloaded.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            Try
                .dgrPrincipal.ReadOnly = True 'Filas en modo Readonly  para que no se pueda modificar
                Select Case frmNomForm
                    Case My.Resources.msgCliente.frmNombreFormulario
                        ' Unlike the other callers, this one receives index 12 (the hidden
                        ' "Codigo" column) in str_Rut, and Id_TrasId_Cliente is left unchanged.
                        clsParametros.str_Rut = .dgrPrincipal.Item(ColGrid.Codigo, row).Value
                        .DialogResult = DialogResult.OK
                        Exit Sub
                    Case My.Resources.msgCliente.frmNombreFormrioIG
                        clsParametros.str_Rut = .dgrPrincipal.Item(ColGrid.ClieRut, row).Value
                        clsParametros.Id_TrasId_Cliente = .dgrPrincipal.Item(ColGrid.Id, row).Value
                        .DialogResult = DialogResult.OK
                        Exit Sub
                    Case My.Resources.msgCliente.msgNombreFormularioProceso
                        clsParametros.str_Rut = .dgrPrincipal.Item(ColGrid.ClieRut, row).Value
                        clsParametros.Id_TrasId_Cliente = .dgrPrincipal.Item(ColGrid.Id, row).Value
                        .DialogResult = DialogResult.OK
                        Exit Sub
                    Case My.Resources.msgCliente.msgNombreFormularioFacturacion
                        clsParametros.str_Rut = .dgrPrincipal.Item(ColGrid.ClieRut, row).Value
                        clsParametros.Id_TrasId_Cliente = .dgrPrincipal.Item(ColGrid.Id, row).Value
                        .DialogResult = DialogResult.OK
                        Exit Sub
                End Select
                ' Reached only when frmNomForm matched none of the four selection callers, so only
                ' maintenance mode gets here.
                Dim objMant As New Cls_Mantenedor_Clientes(False, .dgrPrincipal.Item(ColGrid.Id, row).Value)
                Filtro(.tbxNombre.Text.Trim, .tbxRut.Text.Trim)
            Catch ex As Exception
                MsgBox(ex.Message, vbOKOnly, My.Resources.Mensajes.msgMensaje)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' One confirmation covers every selected row. Each row is deleted on its own and has its own
    ''' Try, so a failure on one row does not stop the others.
    ''' </summary>
    Private Sub evtEliminar() Handles objform.evtEliminar
        With objform
            If MsgBox(My.Resources.Mensajes.msgEliminar, vbQuestion + vbYesNo, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim bolError As Boolean = False
                Dim intId = 0
                Dim intRes = 0
                ' Rows stay in the grid during the loop; only the reload at the end refreshes it.
                For intId = .dgrPrincipal.RowCount - 1 To 0 Step -1
                    Try
                        If .dgrPrincipal.Rows(intId).Selected Then
                            intRes = clsBaseDatos.DelClienteEliminar(.dgrPrincipal.Item(ColGrid.Id, intId).Value)
                            ' A positive result deselects the row. -1 shows the delete error,
                            ' keeps the row selected and marks bolError. 0 and other negative
                            ' values only show the generic message and don't block the reload.
                            If intRes > 0 Then
                                .dgrPrincipal.Rows(intId).Selected = False
                            ElseIf intRes = -1 Then
                                MsgBox(My.Resources.Mensajes.msgErrorEliminar, vbCritical, My.Resources.Mensajes.msgMensaje)
                                .dgrPrincipal.Rows(intId).Selected = True
                                bolError = True
                            ElseIf intRes = 0 Then
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, vbOKOnly, My.Resources.Mensajes.msgMensaje)
                            Else
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, vbOKOnly, My.Resources.Mensajes.msgMensaje)
                            End If
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, vbOKOnly, My.Resources.Mensajes.msgMensaje)
                    End Try
                Next
                ' Any -1 skips the reload so failed rows stay visible and selected. For example,
                ' with three rows selected and the middle one returning -1, the other two are
                ' deselected, the middle stays selected and the grid is not refreshed.
                If bolError = False Then
                    Filtro(.tbxNombre.Text.Trim, .tbxRut.Text.Trim)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Resets the filter boxes and the blocked flag, then reloads with no text filter.
    ''' </summary>
    Private Sub evtLimpiar() Handles objform.evtLimpiar
        With objform
            .tbxRut.Clear()
            .tbxNombre.Clear()
            .tbxHasta.Clear()
            .tbxDesde.Clear()
            .chkBloqueado.Checked = False
            ' The salesperson group follows the range checkbox.
            .grpCodVendedor.Enabled = .chkRangoCodVendedor.Checked
            ' chkRangoCodVendedor is not reset, but with Desde and Hasta now empty CargarForm adds
            ' no range criteria.
            CargarForm("")
        End With
    End Sub

    ''' <summary>
    ''' Closing a modal form with Close also yields DialogResult.Cancel, so the process caller
    ''' clears str_Rut in the constructor. For the IG caller, Id_TrasId_Cliente is reset to 0 so no
    ''' client stays selected.
    ''' </summary>
    Private Sub evtCancelar() Handles objform.evtCancelar
        With objform
            Select Case frmNomForm
                Case My.Resources.msgCliente.frmNombreFormulario
                    .DialogResult = DialogResult.Cancel
                    Exit Sub
                Case My.Resources.msgCliente.frmNombreFormrioIG
                    clsParametros.Id_TrasId_Cliente = 0
                    .Close()
                Case Else
                    .Close()
            End Select
        End With
    End Sub

    Private Sub evtImprimir() Handles objform.evtImprimir
        imprimir()
    End Sub

    ''' <summary>
    ''' The typed code, if any, seeds clsParametros.CodVendedor before Cls_AyudaVendedor is built
    ''' with this form. The textbox is then read back from CodVendedor once that constructor
    ''' returns. If the box was empty, CodVendedor keeps whatever an earlier lookup left in it.
    ''' </summary>
    Private Sub evtAyudaVendedor(ByVal busqueda As Integer) Handles objform.evtAyudaVendedor
        With objform
            Select Case busqueda
                Case Busquedas.VendedorInicio
                    If .tbxDesde.Text.Trim <> "" Then
                        clsParametros.CodVendedor = .tbxDesde.Text.Trim
                    End If
                    Dim clsAyudaVendedor As New Cls_AyudaVendedor(objform)
                    .tbxDesde.Text = clsParametros.CodVendedor.ToString
                    .tbxDesde.Focus()
                Case Busquedas.VendedorHasta
                    If .tbxHasta.Text.Trim <> "" Then
                        clsParametros.CodVendedor = .tbxHasta.Text.Trim
                    End If
                    Dim clsAyudaVendedor As New Cls_AyudaVendedor(objform)
                    .tbxHasta.Text = clsParametros.CodVendedor.ToString
                    .tbxHasta.Focus()
            End Select
        End With
    End Sub

#Region "Funciones"


    ''' <summary>
    ''' The name wins over the rut. Nombre "ACME" with rut "76" gives "ACME"; both empty gives ""
    ''' and the load is not narrowed by this argument. CargarForm still passes tbxNombre separately.
    ''' </summary>
    Private Sub Filtro(ByVal Nombre As String, ByVal rut As String)
        Dim strFiltro As String = ""
        If Nombre <> "" Then
            strFiltro = Nombre
        ElseIf rut <> "" Then
            strFiltro = rut
        End If

        CargarForm(strFiltro)
    End Sub

    ''' <summary>
    ''' Loads the grid from SelCliente. An empty table is still bound so the grid clears. A Nothing
    ''' result clears the grid and shows a message. Exceptions are shown in a message.
    ''' </summary>
    Private Sub CargarForm(ByVal Filtro As String)
        With objform
            Try
                Dim ds As New DataSet
                Dim strCreterios As String = ""
                ' The range becomes a text fragment added to the query by SelCliente. Only values
                ' that parse as Integer are used, so "12a" is dropped and only digits reach the
                ' text. Desde 5 and Hasta 20 give " and TBL_VENDEDOR.Codigo >=5 and
                ' TBL_VENDEDOR.Codigo <=20", and either bound may appear alone.
                If .chkRangoCodVendedor.Checked Then
                    Dim intDesde As Integer
                    Dim intHasta As Integer
                    If .tbxDesde.Text.Trim <> "" AndAlso Integer.TryParse(.tbxDesde.Text.Trim, intDesde) Then
                        strCreterios = " and TBL_VENDEDOR.Codigo >=" & intDesde.ToString
                    End If
                    If .tbxHasta.Text.Trim <> "" AndAlso Integer.TryParse(.tbxHasta.Text.Trim, intHasta) Then
                        strCreterios = strCreterios & " and TBL_VENDEDOR.Codigo <=" & intHasta.ToString
                    End If

                End If
                ' The blocked flag goes as the string "1" or "0".
                ds = clsBaseDatos.SelCliente(Filtro, .tbxNombre.Text.Trim, IIf(.chkBloqueado.Checked, "1", "0"), strCreterios)
                If ds IsNot Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        ' ReadOnly is set here only when rows came back; an empty table is bound
                        ' without changing it.
                        .dgrPrincipal.ReadOnly = True
                        .dgrPrincipal.DataSource = ds.Tables(0)
                    Else
                        .dgrPrincipal.DataSource = ds.Tables(0)
                    End If
                Else
                    .dgrPrincipal.DataSource = Nothing
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, vbOKOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, vbOKOnly, My.Resources.Mensajes.msgMensaje)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Called only from the constructor; a second call would add every column again. Each column
    ''' binds by DataPropertyName to the same-named column of the SelCliente result. Any exception
    ''' is ignored, leaving whatever columns were added before it.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dgrPrincipal
                    Dim colId As New DataGridViewTextBoxColumn
                    With colId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        ' Hidden, but evtEditCell and evtEliminar read the client Id from it.
                        .Visible = False
                    End With
                    .Columns.Add(colId)
                    Dim colClieRut As New DataGridViewTextBoxColumn
                    With colClieRut
                        .DataPropertyName = "ClieRut"
                        .HeaderText = "Rut"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                        .Width = 100
                        .Visible = True
                    End With
                    .Columns.Add(colClieRut)
                    Dim colRazon_Social As New DataGridViewTextBoxColumn
                    With colRazon_Social
                        .DataPropertyName = "Razon_Social"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                        .HeaderText = "Razón Social"
                        .Width = 180
                        .Visible = True
                    End With
                    .Columns.Add(colRazon_Social)
                    Dim colDireccion As New DataGridViewTextBoxColumn
                    With colDireccion
                        .DataPropertyName = "Direccion"
                        .HeaderText = "Dirección"
                        .Width = 150
                        .Visible = True
                    End With
                    .Columns.Add(colDireccion)
                    Dim colCiudad As New DataGridViewTextBoxColumn
                    With colCiudad
                        .DataPropertyName = "Ciudad"
                        .HeaderText = "Ciudad"
                        .Width = 120
                        .Visible = True
                    End With
                    .Columns.Add(colCiudad)
                    Dim colComuna As New DataGridViewTextBoxColumn
                    With colComuna
                        .DataPropertyName = "Comuna"
                        .HeaderText = "Comuna"
                        .Width = 120
                        .Visible = True
                    End With
                    .Columns.Add(colComuna)
                    Dim colFono As New DataGridViewTextBoxColumn
                    With colFono
                        .DataPropertyName = "Telefono"
                        .HeaderText = "Teléfono"
                        .Width = 120
                        .Visible = True
                    End With
                    .Columns.Add(colFono)

                    Dim colFax As New DataGridViewTextBoxColumn
                    With colFax
                        .DataPropertyName = "Fax"
                        .HeaderText = "Fax"
                        .Width = 120
                        .Visible = True
                    End With
                    .Columns.Add(colFax)


                    Dim colContacto As New DataGridViewTextBoxColumn
                    With colContacto
                        .DataPropertyName = "Contacto"
                        .HeaderText = "Contacto"
                        .Width = 160
                        .Visible = True
                    End With

                    .Columns.Add(colContacto)
                    Dim colFonoContac As New DataGridViewTextBoxColumn
                    With colFonoContac
                        .DataPropertyName = "FonoContacto"
                        .HeaderText = "Tel. Contacto"
                        .Width = 160
                        .Visible = True
                    End With

                    .Columns.Add(colFonoContac)

                    Dim colContacto2 As New DataGridViewTextBoxColumn
                    With colContacto2
                        .DataPropertyName = "Contacto2"
                        .HeaderText = "Contacto 2"
                        .Width = 160
                        .Visible = True
                    End With

                    .Columns.Add(colContacto2)
                    Dim colFonoContac2 As New DataGridViewTextBoxColumn
                    With colFonoContac2
                        .DataPropertyName = "FonoContacto2"
                        .HeaderText = "Tel. Contacto 2 "
                        .Width = 160
                        .Visible = True
                    End With

                    .Columns.Add(colFonoContac2)
                    Dim colCod_Vend As New DataGridViewTextBoxColumn
                    With colCod_Vend
                        .DataPropertyName = "Codigo"
                        .HeaderText = "Codigo"
                        .Width = 160
                        ' Hidden; evtEditCell reads it for the frmNombreFormulario caller.
                        .Visible = False
                    End With

                    .Columns.Add(colCod_Vend)
                    Dim colNom_Vend As New DataGridViewTextBoxColumn
                    With colNom_Vend
                        ' Binds the result's DESCRIPCION column and shows it under the header
                        ' Vendedor.
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Vendedor"
                        .Width = 160
                        .Visible = True
                    End With

                    .Columns.Add(colNom_Vend)

                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue ' change background color on selection event
                    .DefaultCellStyle.SelectionForeColor = Color.Black ' change Fore color on selection event
                End With
            Catch ex As Exception

            End Try
        End With
    End Sub


    ''' <summary>
    ''' Each permission row overwrites the button states, so when several rows come back the last
    ''' one wins. Zero rows disable Eliminar and Nuevo and leave bolModificar as it was. A Nothing
    ''' result leaves everything unchanged.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim ds As New DataSet
            Dim row As DataRow

            ds = clsBaseDatos.Cargar_Permiso(intMenu)
            If ds IsNot Nothing Then
                If ds.Tables(0).Rows.Count > 0 Then
                    For Each row In ds.Tables(0).Rows
                        .btnEliminar.Enabled = row.Item("Eliminar")
                        .btnNuevo.Enabled = row.Item("Escribir")
                        bolModificar = row.Item("Modificar")
                    Next
                Else
                    .btnEliminar.Enabled = False
                    .btnNuevo.Enabled = False
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds the report filter like CargarForm but not identically. A name is sent as both code
    ''' and name, while a rut is sent only as code. The salesperson bounds are 0 when the range is
    ''' off, the box is empty or the text doesn't parse, and what 0 means is decided by the query.
    ''' The report form is filled through its table adapter and shown modelessly in print layout.
    ''' </summary>
    Private Sub imprimir()
        With objform
            Dim strCodigo As String = ""
            Dim strNombre As String = ""
            If .tbxNombre.Text.Trim <> "" Then
                strCodigo = .tbxNombre.Text.Trim
                strNombre = .tbxNombre.Text.Trim
            ElseIf .tbxRut.Text.Trim <> "" Then
                strCodigo = .tbxRut.Text.Trim
            End If
            Dim CodVendedorInicio As Integer = 0
            Dim CodVendedorHasta As Integer = 0
            If .chkRangoCodVendedor.Checked Then
                If .tbxDesde.Text.Trim <> "" Then
                    Integer.TryParse(.tbxDesde.Text.Trim, CodVendedorInicio)
                End If
                If .tbxHasta.Text.Trim <> "" Then
                    Integer.TryParse(.tbxHasta.Text.Trim, CodVendedorHasta)
                End If
            End If
            Dim frmReport As New frmReportes
            frmReport.paCliente_RptTableAdapter.Fill(frmReport.dtsODBC.paCliente_Rpt, strCodigo, strNombre, IIf(.chkBloqueado.Checked, 1, 0), CodVendedorInicio, CodVendedorHasta)
            frmReport.rptCliente.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            frmReport.rptCliente.Visible = True
            frmReport.Show()
        End With
    End Sub
#End Region

End Class
