' Drives a data-entry form that ties a client, found by RUT, and a reference document to a process
' header and a grid of product lines with quantities and racks, which it saves line by line. The
' constructor builds the grid columns, fills the shift and rack lists, reads permissions and then
' shows the form, whose events route to the handlers here. Estado_Form is the shared switch.
' CargarProcAuxColgado sets it from whether the client and document already have lines, and Grabar
' uses it to choose between reusing Id_ProcAux and inserting a new header. Product and client
' choices come back through clsParametros once the lookup classes have been constructed.
Imports System.Data.OleDb

Public Class Cls_Ingreso_ProcColgado

    ''' <summary>
    ''' The form whose events the handlers below receive; every method reads and writes its controls
    ''' directly.
    ''' </summary>
    Private WithEvents objform As New frm_Ingreso_ProcColgado
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles

    'Enumeraciones
    Enum ColGrid
        ''' <summary>
        ''' Positions 0 to 6 follow the order in which ConfigurarGrilla adds its columns; the
        ''' methods here index cells with literal numbers, not these members.
        ''' </summary>
        Id = 0
        IdProduto = 1
        COD_COMPUESTO
        Descripcion
        Cantidad
        Id_Viga
        Viga
        Id_ProcAux
    End Enum

    Enum IdMenu
        CambioPrecio = 10001
        IngresoGuia = 301
    End Enum

    Enum bolEstado
        ''' <summary>
        ''' As Integers, VB's True is -1 and False is 0, so these name the two Estado_Form values:
        ''' True for a new process and False for one already stored.
        ''' </summary>
        Nuevo = -1
        Modificar = 0
    End Enum

    ' Variables
    Private bolEstado_Nuevo As Boolean
    Private intId_Guia As Integer
    Private intId_CLiente As Integer
    ''' <summary>
    ''' Header id of the loaded process, taken from the eighth field of the rows
    ''' CargarProcAuxColgado reads; Grabar attaches detail lines to it when Estado_Form is False.
    ''' </summary>
    Private intId_ProcAux As Integer
    Private Strtr_Descripcion As String
    ''' <summary>
    ''' True only while the constructor runs, so evtTotalcantidad ignores grid changes made during
    ''' setup.
    ''' </summary>
    Private bolIniciado As Boolean

    Private bolPermisoGrabar As Boolean
    Private bolGrabar As Boolean = False
    ''' <summary>
    ''' Delete permission read by Permiso; the constructor copies it into btnEliminar.Enabled.
    ''' </summary>
    Private bolEliminar As Boolean

    Public Sub New(ByVal objformPrincipal As Form, ByVal bolEstForm As Boolean, ByVal Rut As String, ByVal Id As Integer)
        With objform
            ' bolIniciado is raised first so that grid events fired while columns and lists are
            ' built do not recompute the total.
            bolIniciado = True
            ConfigurarGrilla()
            evtRefrescarTurno()
            ' Estado_Form must be set before Permiso, which reads it to choose between the
            ' Modificar and Escribir rights.
            Me.Estado_Form = bolEstForm
            Permiso(My.Resources.msgValoresFormulario.ProcesoAuxiliarColgado)
            .dtpFecha.Value = Date.Now
            Cargar_Viga()
            ' A Boolean in Select Case compares as 0 or -1, so False takes Case 0 and opens the
            ' form read-only for guide Id. True starts a new entry: it loads the client at once
            ' when a RUT is passed and otherwise shows the search button.
            Select Case bolEstForm
                Case 0
                    Me.Id_Guia = Id
                    .btnGrabar.Enabled = False
                    .dtgPrincipal.ReadOnly = True
                    .tbxCodRut.ReadOnly = True
                    .btnBuscar.Visible = False
                Case Else
                    Me.Id_CLiente = 0
                    If Rut <> "" Then
                        .tbxCodRut.Text = Rut
                        CargarCliente()
                    Else
                        .btnBuscar.Visible = True
                    End If
            End Select
            .btnEliminar.Enabled = bolEliminar
            bolIniciado = False
            ' Show with an owner opens the form modeless, so the constructor returns while the
            ' form stays open and its events keep calling into this instance.
            .Show(objformPrincipal)
        End With
    End Sub

    ' Propiedades
    Property Estado_Form() As Boolean
        Get
            Return Me.bolEstado_Nuevo
        End Get
        Set(ByVal bolEstNuevo As Boolean)
            Me.bolEstado_Nuevo = bolEstNuevo
        End Set
    End Property

    Property Id_Guia() As Integer
        Get
            Return Me.intId_Guia
        End Get
        Set(ByVal intid As Integer)
            Me.intId_Guia = intid
        End Set
    End Property

    Property Id_CLiente() As Integer
        Get
            Return Me.intId_CLiente
        End Get
        Set(ByVal intCliente As Integer)
            Me.intId_CLiente = intCliente
        End Set
    End Property

    Property Id_ProcAux() As Integer
        Get
            Return Me.intId_ProcAux
        End Get
        Set(ByVal intProc As Integer)
            Me.intId_ProcAux = intProc
        End Set
    End Property

    Private Sub evtGrabar() Handles objform.evtGrabar
        Grabar()
    End Sub

    Private Sub evtBuscar() Handles objform.evtBuscar
        CargarCliente()
    End Sub

    Private Sub evtEliminar() Handles objform.evtEliminar
        With objform
            If MsgBox(My.Resources.Mensajes.msgEliminarLinea, MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then

                ' The grid is walked from the last index down so that RemoveAt does not shift rows
                ' still to be visited. cuentaID keeps only the last database result, and that
                ' result decides the reload after the loop.
                Dim cuentaID, j, valor As Integer
                Dim bolBanderaElim As Boolean = False
                ' Cuando la guia sea nueva
                For j = .dtgPrincipal.RowCount - 1 To 0 Step -1
                    Try
                        If .dtgPrincipal.Rows(j).Selected = True Then
                            ' A value in column 7 marks a line already stored, which is deleted in
                            ' the database first. An empty one is a line never saved and is
                            ' removed from the grid only, matching how Grabar chooses between
                            ' insert and update.
                            If Not IsDBNull(.dtgPrincipal.Rows(j).Cells(7).Value) Then
                                cuentaID = clsBaseDatos.DelProcesoColgadoDet(.dtgPrincipal.Item(0, j).Value)
                                ' A result of 2 removes the row and 0 shows an error and stops the
                                ' walk; any other value leaves the row in place and moves on.
                                If cuentaID = 2 Then
                                    .dtgPrincipal.Rows.RemoveAt(j)
                                ElseIf cuentaID = 0 Then
                                    MsgBox(My.Resources.Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                                    Exit For
                                End If
                            Else
                                .dtgPrincipal.Rows.RemoveAt(j)
                            End If
                        End If
                    Catch ex As Exception
                        ' An exception ends the whole handler, so the reload below is skipped.
                        MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        Exit Sub
                    End Try
                Next
                ' Only the last processed row's result counts here: after a successful database
                ' delete on an existing process, CargarCliente runs again.
                If cuentaID = 2 Then
                    If Me.Estado_Form = False Then
                        CargarCliente()
                    End If

                End If
            End If
        End With

    End Sub

    Private Sub evtFiltrar() Handles objform.evtFiltro
        CargarProcAuxColgado()
    End Sub

    Private Sub evtSetearCliente() Handles objform.evtSetearCliente
        objform.tbxCodRut.Clear()
        objform.tbxRazonSocial.Clear()
        ' Clearing the id as well as the text makes the next CargarCliente pass 0 instead of the
        ' previous client's id.
        Id_CLiente = 0
    End Sub

    Private Sub evtCodigoProd(ByVal col As Integer, ByVal row As Integer) Handles objform.evtCodProducto
        With objform
            Try
                Dim dsBase As New DataSet
                Dim dr As DataRow
                ' Looks the product up by the edited cell's value. With several matching rows the
                ' last one's Id_Producto ends up in column 1, and any failure is ignored, leaving
                ' the row unchanged.
                dsBase = clsBaseDatos.SelNomProducto(.dtgPrincipal(col, row).Value)
                If dsBase IsNot Nothing Then
                    If dsBase.Tables(0).Rows.Count > 0 Then
                        For Each dr In dsBase.Tables(0).Rows
                            .dtgPrincipal.Item(1, row).Value = dr.Item("Id_Producto").ToString
                        Next
                    End If
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub evtTotalcantidad() Handles objform.evtTotalCantidad
        ' Skipped during construction so that setup does not write a total.
        If bolIniciado = False Then
            With objform
                Try
                    Dim intTotal, intCont As Integer
                    intTotal = 0
                    For intCont = 0 To .dtgPrincipal.RowCount - 1
                        ' Sums column 4 (Cantidad) over every row, e.g. 3 and 5 give "8". A cell
                        ' that cannot convert to Integer ends the sum and leaves tbxCantidad
                        ' unchanged. An empty one is skipped: under Mono the bound new row leaves
                        ' blank rows.
                        If .dtgPrincipal.Item(4, intCont).Value & "" <> "" Then
                            intTotal += .dtgPrincipal.Item(4, intCont).Value
                        End If
                    Next
                    .tbxCantidad.Text = intTotal.ToString
                Catch ex As Exception

                End Try
            End With
        End If
    End Sub

    Private Sub evtBuscarProductos() Handles objform.evtBuscarProductos
        With objform
            Try
                ' Any failure below, such as there being no current row, is swallowed and the grid
                ' keeps its values.
                Dim ObjFormMaterialSimple As Cls_Mantenedor_ConsProductos = New Cls_Mantenedor_ConsProductos(objform, .tbxCodRut.Text.Trim)
                ' The chosen product is read from clsParametros after the lookup is constructed.
                ' The rack comes from the current ddlViga selection, whose second field fills the
                ' visible Viga column. A new line goes into the first data row of the bound
                ' table without a product, or into one added for it (under Mono the new row may
                ' have no data behind it).
                If TypeOf .dtgPrincipal.DataSource Is DataTable AndAlso .dtgPrincipal.Item(1, .dtgPrincipal.CurrentRow.Index).Value & "" = "" Then
                    IrALineaNueva(.dtgPrincipal, 3)
                End If
                .dtgPrincipal.Item(1, .dtgPrincipal.CurrentRow.Index).Value = clsParametros.Id_Producto
                .dtgPrincipal.Item(3, .dtgPrincipal.CurrentRow.Index).Value = clsParametros.str_Descripcion
                ' Column 5 holds the rack id that Grabar saves with each line; column 6 only
                ' displays the rack's name.
                .dtgPrincipal.Item(5, .dtgPrincipal.CurrentRow.Index).Value = .ddlViga.SelectedValue
                .dtgPrincipal.Item(6, .dtgPrincipal.CurrentRow.Index).Value = .ddlViga.SelectedItem(1)
                .dtgPrincipal.Item(2, .dtgPrincipal.CurrentRow.Index).Value = clsParametros.str_CodCompuesto
            Catch ex As Exception

            End Try
        End With
    End Sub

    Private Sub evtNuevo() Handles objform.evtNuevo
        With objform
            Try
                ' Resets the client and the grid for a new entry; errors are ignored.
                LimpiarFormulario()
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub CargarCliente()
        Dim ds As New DataSet
        With objform
            Try
                ' Id_CLiente is passed along with the RUT, so once a lookup sets it, the recursive
                ' call below searches with that id.
                ds = clsBaseDatos.SelIGuiaClientes(objform.tbxCodRut.Text.Trim, Id_CLiente)
                If ds IsNot Nothing Then
                    ' Exactly one match locks the RUT, shows the company name and enables the
                    ' detail group; zero or several matches fall through to the client lookup.
                    If ds.Tables(0).Rows.Count = 1 Then
                        For Each dr As DataRow In ds.Tables(0).Rows
                            objform.tbxRazonSocial.Text = dr.Item("RAZON_SOCIAL").ToString
                            Id_CLiente = dr.Item("Id").ToString
                            objform.grpDetalle.Enabled = True
                            objform.btnBuscar.Visible = False
                            objform.tbxCodRut.BackColor = Color.LightGoldenrodYellow
                            objform.tbxCodRut.ReadOnly = True
                            objform.tbxDocRef.Focus()
                            objform.tbxRazonSocial.BackColor = Color.LightGoldenrodYellow
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' The lookup leaves its choice in clsParametros. A nonzero id reruns this
                        ' method with that id; 0 ends here with tbxCodRut holding whatever RUT
                        ' clsParametros held.
                        Dim ObjFormMaterialSimple As Cls_Mantenedor_ConsClientes = New Cls_Mantenedor_ConsClientes(objform, objform.tbxCodRut.Text.Trim)
                        .tbxCodRut.Text = clsParametros.str_Rut
                        Me.Id_CLiente = clsParametros.Id_TrasId_Cliente
                        If Id_CLiente <> 0 Then
                            CargarCliente()
                        End If
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    Private Sub CargarProcAuxColgado()
        With objform
            Try
                Dim dsProc As New DataSet
                ' Loads the lines stored for the RUT and reference document currently typed in the
                ' boxes.
                dsProc = clsBaseDatos.SelProcAuxColgado(.tbxCodRut.Text.Trim, .tbxDocRef.Text)
                If dsProc IsNot Nothing Then
                    If dsProc.Tables(0).Rows.Count > 0 Then
                        ' Binding inside the loop repeats the same table, so the effect is one
                        ' binding, with Id_ProcAux left at the last row's eighth field.
                        For Each dr As DataRow In dsProc.Tables(0).Rows
                            .dtgPrincipal.DataSource = dsProc.Tables(0)
                            Id_ProcAux = dr.Item(7)
                        Next
                        ' Existing lines mean an existing process, so Grabar will reuse
                        ' Id_ProcAux. An empty result binds an empty table and marks the entry as
                        ' new, so Grabar will insert a header.
                        Me.Estado_Form = False
                    Else
                        .dtgPrincipal.DataSource = dsProc.Tables(0)
                        Me.Estado_Form = True
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    Private Sub evtRefrescarTurno()
        With objform
            Try
                Dim strCampos(0) As String
                strCampos(0) = ""
                Dim ds As New DataSet
                ' Reads the shift table with a single empty field name and -1 as the last
                ' argument. An empty result is still bound, clearing the list, and the status bar
                ' reports it; exceptions are ignored.
                ds = clsBaseDatos.Seleccion("Turno", strCampos, -1)
                If ds IsNot Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        .ddlTurno.DataSource = ds.Tables(0)
                    Else
                        'Datagrilla vacia
                        .ddlTurno.DataSource = ds.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Returns True when something is missing, so Grabar saves only on False. Checks run in order:
    ''' grid lines, RUT, reference document, then the total in tbxCantidad, and the first failure
    ''' shows its message and returns. An exception also returns True, which blocks the save.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean

        With objform
            Try
                Dim intCont As Integer
                For intCont = 0 To .dtgPrincipal.RowCount - 1
                    ' A row other than the new-entry row with an empty Cantidad or Descripcion
                    ' ends the loop early. intCont then stays below RowCount and the detail
                    ' message is shown. The cells are read as text (a numeric one compared with ""
                    ' threw), and a row with no data behind it, or with neither quantity nor
                    ' description, is no line, as at the save: under Mono the bound grid's new row
                    ' leaves such blank rows.
                    If .dtgPrincipal.Rows(intCont).DataBoundItem IsNot Nothing AndAlso .dtgPrincipal.Item(4, intCont).Value & .dtgPrincipal.Item(3, intCont).Value & "" <> "" AndAlso (.dtgPrincipal.Item(4, intCont).Value & "" = "" Or .dtgPrincipal.Item(3, intCont).Value & "" = "") Then
                        If .dtgPrincipal.Rows(intCont).IsNewRow = False Then
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                            Exit For
                        End If
                    End If
                Next
                ' A For that runs to completion leaves intCont equal to RowCount. With 3 rows all
                ' filled it ends at 3 and the check passes; if row 1 lacks Cantidad, the loop
                ' stops at 1 and the detail message is shown.
                If intCont <> objform.dtgPrincipal.RowCount Then
                    MsgBox(My.Resources.msgIGuia.msgDetalle, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    Exit Function
                End If

                If .tbxCodRut.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgIGuia.msgRut, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxCodRut.Focus()
                    Exit Function
                ElseIf .tbxDocRef.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgIGuia.msgDocReferencia, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxDocRef.Focus()
                    Exit Function
                ' The total is empty here only when evtTotalcantidad has not written it since
                ' LimpiarFormulario cleared it.
                ElseIf .tbxCantidad.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgIGuia.msgDetalle, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxDocRef.Focus()
                    Exit Function
                End If
                Return False
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                Return True
            End Try
        End With

    End Function

    ''' <summary>
    ''' Columns are added in a fixed order that sets the cell indices used everywhere: 0 Id, 1
    ''' Id_Producto, 2 Cod_Comp, 3 Descripcion, 4 Cantidad, 5 Id_Viga, 6 Viga, 7 ProcExpress. Each
    ''' DataPropertyName ties a column to the same-named field of the table bound later, and the
    ''' constructor runs this before any table is bound.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal
                    Dim txtId As New DataGridViewTextBoxColumn
                    Dim txtcantidad As New DataGridViewTextBoxColumn
                    Dim txtColId_Producto As New DataGridViewTextBoxColumn
                    Dim txtColDescripcion As New DataGridViewTextBoxColumn
                    Dim txtColId_Viga As New DataGridViewTextBoxColumn
                    Dim txtColViga As New DataGridViewTextBoxColumn
                    Dim txtColProcExpress As New DataGridViewTextBoxColumn
                    Dim txtColCOD_COMPUESTO As New DataGridViewTextBoxColumn
                    Dim ds As New DataSet

                    With txtId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        ' Hidden key of a stored line; evtEliminar and Grabar pass column 0 to
                        ' delete or update that line.
                        .Visible = False
                    End With
                    .Columns.Add(txtId)

                    With txtColId_Producto
                        .DataPropertyName = "Id_Producto"
                        .HeaderText = "Descripción"
                        .Width = 310
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(txtColId_Producto)

                    With txtColCOD_COMPUESTO
                        .DataPropertyName = "Cod_Comp"
                        .HeaderText = "Codigo"
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(txtColCOD_COMPUESTO)

                    With txtColDescripcion
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Material"
                        .Width = 310
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(txtColDescripcion)

                    With txtcantidad
                        .DataPropertyName = "Cantidad"
                        .HeaderText = "Cantidad"
                        .Width = 80
                        ' Cantidad is the only editable visible column; the other shown cells are
                        ' filled from the product lookup and the rack list.
                        .ReadOnly = False
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(txtcantidad)

                    With txtColId_Viga
                        .DataPropertyName = "Id_Viga"
                        .HeaderText = "Viga"
                        .Width = 80
                        .ReadOnly = False
                        .Visible = False
                    End With
                    .Columns.Add(txtColId_Viga)

                    With txtColViga
                        .DataPropertyName = "Viga"
                        .HeaderText = "Viga"
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Width = 80
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(txtColViga)

                    With txtColProcExpress
                        .DataPropertyName = "ProcExpress"
                        .HeaderText = "ProcExpress"
                        .Width = 80
                        ' Hidden column at index 7, the one evtEliminar and Grabar test for a
                        ' value to tell stored lines from new ones.
                        .Visible = False
                    End With
                    .Columns.Add(txtColProcExpress)
                End With
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub LimpiarFormulario()
        With objform
            Try
                'Limpia textbox y grilla
                Id_CLiente = 0
                ' RUT and document are set to "0" before reloading, so the grid is refreshed for
                ' those values and CargarProcAuxColgado resets Estado_Form; the boxes are cleared
                ' right after.
                .tbxCodRut.Text = "0"
                .tbxDocRef.Text = "0"
                CargarProcAuxColgado()
                .tbxCodRut.Clear()
                .btnBuscar.Visible = True
                .tbxCodRut.BackColor = Color.White
                .tbxCantidad.Clear()
                .tbxDocRef.Clear()
                .tbxRazonSocial.Clear()
                ' Detail editing stays disabled until CargarCliente accepts a client.
                .grpDetalle.Enabled = False
                bolGrabar = False
                .tbxCodRut.Focus()
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub Cargar_Viga()
        With objform
            Try
                Dim dsVigas As New DataSet
                ' Binds the rack list that evtBuscarProductos reads for each added line; the loop
                ' rebinds the same table once per row.
                dsVigas = clsBaseDatos.SelViga()
                If dsVigas IsNot Nothing Then
                    If dsVigas.Tables(0).Rows.Count > 0 Then
                        Dim dr As DataRow
                        For Each dr In dsVigas.Tables(0).Rows
                            .ddlViga.DataSource = dsVigas.Tables(0)
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' With no racks, the client lookup opens instead and its RUT is copied
                        ' into tbxCodRut.
                        Dim ObjFormMaterialSimple As Cls_Mantenedor_ConsClientes = New Cls_Mantenedor_ConsClientes(objform, objform.tbxCodRut.Text.Trim)
                        .tbxCodRut.Text = clsParametros.str_Rut
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub


    ''' <summary>
    ''' There is no Try here, so a failing permission query raises into the constructor. Each
    ''' returned row overwrites the flags and the last row wins; with no rows, bolPermisoGrabar and
    ''' bolEliminar stay False and btnGrabar keeps its state.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        Dim ds As New DataSet
        With objform
            Dim dr As DataRow
            ds = clsBaseDatos.Cargar_Permiso(intMenu)
            If ds IsNot Nothing Then
                If ds.Tables(0).Rows.Count > 0 Then
                    For Each dr In ds.Tables(0).Rows
                        ' Existing records need the Modificar right and new ones the Escribir
                        ' right.
                        If Estado_Form = False Then
                            bolPermisoGrabar = dr.Item("Modificar")
                        Else
                            bolPermisoGrabar = dr.Item("Escribir")
                        End If
                        bolEliminar = dr.Item("Eliminar")
                        .btnGrabar.Enabled = bolPermisoGrabar
                    Next
                End If
            End If
        End With
    End Sub

    Private Sub Grabar()
        If Not Validar_Campo_vacio() Then
            With objform
                Try
                    Dim strCampos(5) As String
                    Dim cuentaIdAux, cuentaId, i As Integer
                    Dim bolFallo As Boolean = False
                    ' An existing process reuses the header id that CargarProcAuxColgado stored. A
                    ' new one first inserts a Proceso header with six fields: the fixed 2,
                    ' reference document, client, shift, total quantity and user.
                    If Estado_Form = False Then
                        cuentaIdAux = Id_ProcAux
                    Else
                        strCampos = New String(5) {}
                        strCampos(0) = 2
                        strCampos(1) = .tbxDocRef.Text.Trim
                        strCampos(2) = Me.Id_CLiente
                        strCampos(3) = .ddlTurno.SelectedValue
                        strCampos(4) = .tbxCantidad.Text.Trim
                        strCampos(5) = clsParametros.Id_Usuario.ToString
                        ' The result picks the branch below: a positive id goes on to the lines, 0
                        ' is reported as already existing and a negative value as a failed
                        ' operation.
                        cuentaIdAux = clsBaseDatos.AgregarActualizarDatos("Proceso", strCampos, 5, True)
                    End If
                    If cuentaIdAux > 0 Then
                        ' The last grid row is left out, so with 4 rows only indices 0 to 2 are
                        ' saved. Rows with an empty Cantidad are skipped in both branches.
                        For i = 0 To .dtgPrincipal.RowCount - 2
                            ' An empty column 7 marks a line not yet stored, which is inserted
                            ' under cuentaIdAux; a filled one is updated through its column 0 id.
                            If .dtgPrincipal.Rows(i).Cells(7).Value Is Nothing OrElse IsDBNull(.dtgPrincipal.Rows(i).Cells(7).Value) Then
                                If .dtgPrincipal.Item(4, i).Value & "" <> "" Then
                                    strCampos = New String(6) {}
                                    strCampos(0) = cuentaIdAux
                                    strCampos(1) = .dtgPrincipal.Item(1, i).Value
                                    strCampos(2) = .dtgPrincipal.Item(4, i).Value
                                    strCampos(3) = .dtgPrincipal.Item(5, i).Value
                                    strCampos(4) = clsParametros.Id_Usuario.ToString
                                    ' Code and description are passed as quoted text with each
                                    ' single quote doubled, so a'b becomes 'a''b'; the other
                                    ' fields are passed as they are.
                                    strCampos(5) = "'" & Replace(.dtgPrincipal.Item(2, i).Value & "", "'", "''") & "'"
                                    strCampos(6) = "'" & Replace(.dtgPrincipal.Item(3, i).Value & "", "'", "''") & "'"
                                    cuentaId = clsBaseDatos.AgregarActualizarDatos("ProcesoDet", strCampos, 6, True)
                                    bolFallo = bolFallo Or cuentaId <= 0
                                End If
                            Else
                                If .dtgPrincipal.Item(4, i).Value & "" <> "" Then
                                    cuentaId = clsBaseDatos.UpdProcesoColgadoDet(.dtgPrincipal.Item(0, i).Value, .dtgPrincipal.Item(1, i).Value, .dtgPrincipal.Item(4, i).Value, .dtgPrincipal.Item(5, i).Value, .dtgPrincipal.Item(2, i).Value, .dtgPrincipal.Item(3, i).Value)
                                    bolFallo = bolFallo Or cuentaId <= 0
                                End If
                            End If
                        Next
                        ' A line refused by the database (a result of 0 or less) turns the message into
                        ' the failed-operation one; the other lines stay saved.
                        MsgBox(IIf(bolFallo, My.Resources.Mensajes.ErrorOperacionNorealizada, My.Resources.msgProceso.frmGrabadoExistoso), MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        ' When lines were stored, the reload binds them and turns Estado_Form to
                        ' False, so the next save updates lines instead of inserting another
                        ' header.
                        Id_Guia = cuentaIdAux
                        CargarProcAuxColgado()
                        bolGrabar = True

                    ElseIf cuentaIdAux = 0 Then
                        ' DialogResult None keeps the form open after a refused header.
                        .DialogResult = Windows.Forms.DialogResult.None
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.msgRegion.msgYaExiste, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Else
                        .DialogResult = Windows.Forms.DialogResult.None
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    End If
                Catch ex As Exception
                    objform.btnGrabar.DialogResult = Windows.Forms.DialogResult.None
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End Try
            End With
        End If

    End Sub

End Class
