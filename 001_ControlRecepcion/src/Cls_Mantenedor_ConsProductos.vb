Public Class Cls_Mantenedor_ConsProductos
    ''' <summary>
    ''' Declared WithEvents so that each Handles clause below is wired to this form's events; every
    ''' handler and loader works on this one form instance.
    ''' </summary>
    Private WithEvents objform As New Frm_Mantenedor_ConsProductos
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles
    Private _nombre_actual As String
    ''' <summary>
    ''' Holds the caller's form Name; every mode check compares it against the two resource names
    ''' that switch the screen into product-selection mode.
    ''' </summary>
    Private strNomFormulario As String
    ''' <summary>
    ''' Assigned only when the form opens modeless, to the form passed in as owner.
    ''' </summary>
    Private NombreFormulario As Form
    ''' <summary>
    ''' Values run 0, 1, 2, then jump to 4, so CodComp, Descripcion and Nombre_Fantasia match the
    ''' grid positions built in ConfigurarGrilla, where index 3 is the hidden Codigo_Prod column.
    ''' </summary>
    Public Enum ColGrid
        Id
        Codigo
        RazonSocial
        CodComp = 4
        Descripcion
        Nombre_Fantasia
    End Enum

    '******************************************************
    'Procedimiento:     Cls_Mantenedor_ConsProductos
    'Llamado por:       Control
    'Propósito:         Crea nueva instancia de form para edicion de datos
    '******************************************************
    Public Sub New(ByVal frmPrincipal As Form, ByVal Rut As String)
        strNomFormulario = frmPrincipal.Name

        ' Columns must exist before CargarForm binds a DataSource, because they are added with
        ' DataPropertyName set and are matched to the table's columns by name.
        Me.ConfigurarGrilla()
        Me.Permiso(My.Resources.msgValoresFormulario.Productos)
        Me.CargarForm(Rut)

        ' In selection mode the code box is locked and the form is modal, so the constructor does
        ' not return until evtEditCell or evtCerrar has closed it and set the values in
        ' clsParametros.
        If strNomFormulario = My.Resources.msgProductos.frmNombreFormularioIG Or strNomFormulario = My.Resources.msgProductos.msgNombreFormularioProceso Then
            Me.objform.tbxCodigo.ReadOnly = True
            Me.objform.tbxCodigo.BackColor = Color.LightGoldenrodYellow
            Me.objform.ShowDialog()
        Else
            Me.NombreFormulario = frmPrincipal
            ' Otherwise the form opens modeless and owned by the caller, and the constructor
            ' returns at once.
            Me.objform.Show(frmPrincipal)
        End If

    End Sub

    Private Sub evtFiltrar(ByVal Codigo As String) Handles objform.evtFiltro
        Me.Filtro(Codigo)
    End Sub

    Private Sub evtNuevo() Handles objform.evtNuevo
        With Me.objform
            Try
                Dim intCodigo As Cls_Mantenedor_Productos
                ' The product editor is built with True, id 0 and the typed code; the grid is then
                ' reloaded with the same code filter so that the result shows.
                intCodigo = New Cls_Mantenedor_Productos(True, 0, .tbxCodigo.Text.Trim)
                Me.Filtro(.tbxCodigo.Text.Trim)

            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With Me.objform
            Try

                'Condicion se agrego para que cuando se hace doble click 
                'se obtenga el codigo del producto
                If strNomFormulario = My.Resources.msgProductos.frmNombreFormularioIG Or strNomFormulario = My.Resources.msgProductos.msgNombreFormularioProceso Then
                    ' Reads cells by grid position: 0 is Id, 5 is Descripcion, 4 is Cod_Comp, in
                    ' the order ConfigurarGrilla adds the columns.
                    clsParametros.Id_Producto = .dgrPrincipal.Item(0, row).Value
                    clsParametros.str_Descripcion = .dgrPrincipal.Item(5, row).Value
                    clsParametros.str_CodCompuesto = .dgrPrincipal.Item(4, row).Value
                    .Close()
                Else
                    .dgrPrincipal.ReadOnly = True
                    Dim intCodigo As Cls_Mantenedor_Productos
                    ' Passes False, the row Id, and the cell at ColGrid.Codigo (index 1), which is
                    ' the column bound to "CodCliente".
                    intCodigo = New Cls_Mantenedor_Productos(False, .dgrPrincipal.Item(0, row).Value, .dgrPrincipal.Item(ColGrid.Codigo, row).Value)
                    Me.Filtro(.tbxCodigo.Text.Trim)
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub evtCerrar() Handles objform.evtCerrar
        With Me.objform
            Try
                If strNomFormulario = My.Resources.msgProductos.frmNombreFormularioIG Or strNomFormulario = My.Resources.msgProductos.msgNombreFormularioProceso Then
                    ' Closing from selection mode clears the id to 0 and the two strings to empty,
                    ' so the caller receives no product from an earlier pick.
                    clsParametros.Id_Producto = 0
                    clsParametros.str_Descripcion = ""
                    clsParametros.str_CodCompuesto = ""
                    .Close()
                Else
                    .Close()
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub evtEliminar() Handles objform.evtEliminar
        With objform
            If MsgBox(My.Resources.Mensajes.msgEliminar, vbYesNo + vbQuestion, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim b As Boolean = False

                ' Rows are visited from the last one down to index 0, and only the selected rows
                ' are sent to DelProductosEliminar.
                For i As Integer = .dgrPrincipal.RowCount - 1 To 0 Step -1
                    Try
                        If .dgrPrincipal.Rows(i).Selected = True Then

                            Dim Id As Integer = clsBaseDatos.DelProductosEliminar(.dgrPrincipal.Item(0, i).Value)
                            ' A positive result means success and the row is deselected. -1 shows
                            ' the delete-error message and leaves the row selected. 0 or any other
                            ' negative shows the generic message.
                            If Id > 0 Then
                                .dgrPrincipal.Rows(i).Selected = False
                            ElseIf Id = -1 Then
                                MsgBox(My.Resources.Mensajes.msgErrorEliminar, vbCritical, My.Resources.Mensajes.msgMensaje)
                                .dgrPrincipal.Rows(i).Selected = True
                                ' Any -1 result blocks the reload below, so the rows that failed
                                ' stay highlighted. Example: with three rows selected and the
                                ' middle one returning -1, the other two are deselected and the
                                ' grid is not refreshed.
                                b = True
                            ElseIf Id = 0 Then
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
                            Else
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
                            End If
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, , My.Resources.Mensajes.msgMensaje)
                    End Try
                Next

                If b = False Then Me.Filtro(.tbxCodigo.Text.Trim)


            End If
        End With
    End Sub

    Private Sub evtLimpiar() Handles objform.evtLimpiar
        With Me.objform

                ' Selection mode keeps the locked code and reloads the grid with it. The normal
                ' mode clears both filters and reloads with an empty code.
                If strNomFormulario = My.Resources.msgProductos.frmNombreFormularioIG Or strNomFormulario = My.Resources.msgProductos.msgNombreFormularioProceso Then
                    .tbxDescripcion.Clear()
                    Me.CargarForm(.tbxCodigo.Text.Trim)
                Else
                    .tbxCodigo.Clear()
                    .tbxDescripcion.Clear()
                    Me.CargarForm("")
                End If


        End With
    End Sub

    Private Sub evtImprimir() Handles objform.evtImprimir
        Me.imprimir()
    End Sub

    Private Sub Filtro(ByVal Codigo As String)

        Dim Cod As String = ""

            ' An empty code stays empty, so CargarForm receives either the trimmed text or "".
            If Codigo <> "" Then
                Cod = Codigo
            End If

            Me.CargarForm(Cod)

    End Sub
    Private Sub CargarForm(ByVal Filtro As String)
        With Me.objform
            Try

                ' Codes longer than 8 characters lose their last two. For example, "1234567890"
                ' (10) becomes "12345678" and a 9-character code becomes 7. The shortened value is
                ' written back to the text box.
                If Filtro.Length > 8 Then
                    Filtro = Mid(Filtro, 1, Filtro.Length - 2)
                End If
                .tbxCodigo.Text = Filtro

                Dim ds As New DataSet
                ' The query uses the code filter together with the trimmed description text, so
                ' both boxes narrow the result.
                ds = clsBaseDatos.SelProductos(Filtro, .tbxDescripcion.Text.Trim)
                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then

                        .dgrPrincipal.ReadOnly = True
                        .dgrPrincipal.DataSource = ds.Tables(0)

                    Else
                        ' An empty table is still bound, so old rows disappear from the grid.
                        .dgrPrincipal.DataSource = ds.Tables(0)
                    End If
                Else
                    ' A null DataSet clears the grid and shows the generic error, the same as any
                    ' exception raised while loading.
                    .dgrPrincipal.DataSource = Nothing
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                .dgrPrincipal.DataSource = Nothing
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub
    Private Sub ConfigurarGrilla()
        With Me.objform
            Try
                Dim dgrCol As DataGridView = .dgrPrincipal

                Dim Id As New DataGridViewTextBoxColumn
                Dim CodCliente As New DataGridViewTextBoxColumn
                Dim RazonSocial As New DataGridViewTextBoxColumn
                Dim Codigo_Prod As New DataGridViewTextBoxColumn
                Dim CodigoCompuesto As New DataGridViewTextBoxColumn
                Dim Descripcion As New DataGridViewTextBoxColumn
                Dim NombreFantasia As New DataGridViewTextBoxColumn
                Dim Ds As New DataSet

                ' The first four columns are hidden but still take indices 0–3, so the visible
                ' columns begin at index 4.
                With Id
                    .DataPropertyName = "Id"
                    .HeaderText = "Id"
                    .Width = 80
                    .Visible = False
                End With
                dgrCol.Columns.Add(Id)

                With CodCliente
                    .DataPropertyName = "CodCliente"
                    .HeaderText = "Código Cliente"
                    .Width = 80
                    .Visible = False
                End With
                dgrCol.Columns.Add(CodCliente)

                With RazonSocial
                    .DataPropertyName = "Razon_Social"
                    .HeaderText = "Razón Social"
                    .Width = 80
                    .Visible = False
                End With
                dgrCol.Columns.Add(RazonSocial)


                With Codigo_Prod
                    .DataPropertyName = "Codigo_Prod"
                    .HeaderText = "Cód. Producto"
                    .Width = 80
                    .Visible = False
                End With
                dgrCol.Columns.Add(Codigo_Prod)

                With CodigoCompuesto
                    ' The DataPropertyName values must match the column names returned by
                    ' SelProductos, or the cells stay empty.
                    .DataPropertyName = "Cod_Comp"
                    .HeaderText = "Cód. Grupo"
                    .Width = 120
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                    .Visible = True
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End With
                dgrCol.Columns.Add(CodigoCompuesto)

                With Descripcion
                    .DataPropertyName = "Descripcion"
                    .HeaderText = "Descripción"
                    .Width = 380
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .Visible = True
                End With
                dgrCol.Columns.Add(Descripcion)

                With NombreFantasia
                    .DataPropertyName = "Nombre_Fantasia"
                    .HeaderText = "Nombre"
                    .Width = 120
                    .Visible = True
                End With
                dgrCol.Columns.Add(NombreFantasia)


                dgrCol.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightSteelBlue
                dgrCol.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
            Catch ex As Exception
            End Try
        End With
    End Sub
    Private Sub Permiso(ByVal intMenu As Integer)
        With Me.objform
            Dim Ds As New DataSet
            Ds = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not Ds Is Nothing Then
                If Ds.Tables(0).Rows.Count > 0 Then
                    ' Each permission row overwrites both buttons, so when several rows come back
                    ' the last row decides. The "Eliminar" and "Escribir" values are converted to
                    ' Boolean for Enabled.
                    For Each row As DataRow In Ds.Tables(0).Rows
                        .btnEliminar.Enabled = row.Item("Eliminar")
                        .btnNuevo.Enabled = row.Item("Escribir")
                    Next
                Else
                    ' No permission rows disables both Delete and New. A null DataSet leaves the
                    ' buttons in their designer state.
                    .btnEliminar.Enabled = False
                    .btnNuevo.Enabled = False
                End If
            End If
        End With
    End Sub
    Private Sub imprimir()
        With Me.objform
            Dim frmRep As New frmReportes

            ' The report is filled with the same trimmed code and description that filter the
            ' grid, so the printout lists the rows on screen.
            frmRep.paProductos_RptTableAdapter.Fill(frmRep.dtsODBC.paProductos_Rpt, .tbxCodigo.Text.Trim, .tbxDescripcion.Text.Trim)
            frmRep.rptProducto.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            frmRep.rptProducto.Visible = True
            ' The report form opens modeless and does not block this screen.
            frmRep.Show()
        End With
    End Sub
End Class
