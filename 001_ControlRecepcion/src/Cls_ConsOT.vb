' Drives an order-listing screen: it fills the form's filters with wide defaults, asks the data
' layer for matching orders, and binds them to a grid whose columns are built in code. The form's
' events come back here to refilter, clear, open, create, delete or print orders. The grid's
' column order and the ColGrid indexes must stay in step, and printing first inserts the filtered
' orders on the database side and then opens a report. The constructor runs its steps in a fixed
' order before the form is shown.
Imports System.Drawing.Printing
Public Class Cls_ConsOT

    ''' <summary>
    ''' Only Id (0) and NRO_GUIA (4) are used as cell indexes here, and they match the positions
    ''' ConfigurarGrilla gives the hidden Id column and the guide column. Moving columns there
    ''' changes which cells these read.
    ''' </summary>
    Public Enum ColGrid
        Id
        Nro_Orden
        RAZON_SOCIAL
        Fecha
        NRO_GUIA
        DESCRIPCION
        DOC_REFERENCIA
        CANTIDAD
        Precio
    End Enum

    Public Enum ESTADOGUIA
        todas
        Abierta
        Cerrada
        Anulada
    End Enum

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below receive the form's events.
    ''' </summary>
    Private WithEvents objform As Frm_ConsOT
    Private clsBaseDatos As CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As Cls_Utiles

    ''' <summary>
    ''' The order matters: Limpiar sets the filter defaults that CargarForm reads, and the grid
    ''' columns are built before data is bound. Permissions are applied before the form is shown to
    ''' the caller's form as owner.
    ''' </summary>
    Sub New(ByVal frmPrincipal As Form)
        'Form
        objform = New Frm_ConsOT
        'Clases
        clsBaseDatos = New CLS_BaseDatos
        clsUtiles = New Cls_Utiles
        'Inicio
        Limpiar()
        ConfigurarGrilla()
        Permiso(CInt(My.Resources.msgValoresFormulario.ConsultaOrden))
        CargarForm()
        objform.Show(frmPrincipal)
    End Sub

    Private Sub evtFiltrar() Handles objform.evtFiltro
        CargarForm()
    End Sub

    ''' <summary>
    ''' Filters go back to their defaults, then the grid is reloaded with them.
    ''' </summary>
    Private Sub evtLimpiar() Handles objform.evtLimpiar
        Limpiar()
        CargarForm()
    End Sub

    Private Sub evtCancelar() Handles objform.evtCancelar
        objform.Close()
    End Sub

    Private Sub evtNuevo() Handles objform.evtNuevo
        With objform
            Try
                ' Creating the object is the whole action here. Any exception it throws is shown
                ' as a message instead of leaving this handler.
                Dim obj As New Cls_Orden_Trabajo(objform, True, 0)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' The order id comes from the hidden Id column of the clicked row, and the grid is set
    ''' read-only before the order object is built.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        ' A double-click on a column header sends row -1: no order to open, and no error to show.
        If row < 0 Then Exit Sub
        With objform
            Try
                .dtgPrincipal.ReadOnly = True
                Dim obj As New Cls_Orden_Trabajo(objform, False, .dtgPrincipal.Item(ColGrid.Id, row).Value)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    Private Sub evtEliminar() Handles objform.evtEliminar
        With objform
            If MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim returnvalue As Boolean = False
                Dim intResultado As Integer

                ' The loop walks from the last row to the first so that RemoveAt does not shift
                ' the rows that have not been visited yet.
                For i As Integer = .dtgPrincipal.RowCount - 1 To 0 Step -1
                    Try
                        If (.dtgPrincipal.Rows(i).Selected = True) Then
                            ' A positive result removes the row at once. A result of -1 keeps the
                            ' row selected and shows the delete error. Any other value shows the
                            ' "operation not done" message and leaves the row in place.
                            intResultado = clsBaseDatos.DelCons_OT(.dtgPrincipal.Item(ColGrid.Id, i).Value)
                            If intResultado > 0 Then
                                .dtgPrincipal.Rows(i).Selected = False
                                .dtgPrincipal.Rows.RemoveAt(i)
                            Else
                                If intResultado = -1 Then
                                    MsgBox(My.Resources.Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                                    .dtgPrincipal.Rows(i).Selected = True
                                    returnvalue = True
                                Else
                                    If intResultado = 0 Then
                                        .staLabel.Text = My.Resources.Mensajes.msgListo
                                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
                                    Else
                                        .staLabel.Text = My.Resources.Mensajes.msgListo
                                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
                                    End If
                                End If
                            End If
                        End If
                    Catch ex As Exception
                        ' An error on one row is shown, and the loop still goes on to the other
                        ' selected rows.
                        MsgBox(ex.Message, , My.Resources.Mensajes.msgMensaje)
                    End Try
                Next
                ' The grid is reloaded from the database after the loop, so it shows what was
                ' really deleted and not only the rows removed locally.
                CargarForm()
            End If
        End With
    End Sub

    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            ' This reads CurrentRow, and it depends on btnImprimir being enabled only when
            ' CargarForm has bound at least one row.
            imprimir(.dtgPrincipal.Item(ColGrid.Id, .dtgPrincipal.CurrentRow.Index).Value)
        End With
    End Sub

    Private Sub CargarForm()
        With objform
            Try
                Dim dsSelect As New DataSet


                ' The text boxes, status index and dates are passed whether or not their
                ' checkboxes are ticked, so Limpiar's wide date range is what lets every order
                ' through by default. Each date is sent as eight digits: year, month and day, each
                ' zero-padded.
                dsSelect = clsBaseDatos.SelConsOT(.tbxNOrdenDesde.Text.Trim, .tbxNOrdenHasta.Text.Trim, .ddlEstado.SelectedIndex, Format(.dtpFemisionDesde.Value, "yyyyMMdd"), Format(.dtpFemisionHasta.Value, "yyyyMMdd"))

                If Not dsSelect Is Nothing Then
                    If dsSelect.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = dsSelect.Tables(0)
                        .btnImprimir.Enabled = True
                    Else
                        .dtgPrincipal.DataSource = dsSelect.Tables(0)
                        .btnImprimir.Enabled = False
                    End If
                Else
                    ' A Nothing result is treated as a failed query. The grid is cleared and an
                    ' error is shown, the same as in the exception path below.
                    .dtgPrincipal.DataSource = Nothing
                    .btnImprimir.Enabled = False

                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                .dtgPrincipal.DataSource = Nothing
                .btnImprimir.Enabled = False
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    Private Sub ConfigurarGrilla()
        With objform
            Try
                ' Each column's DataPropertyName must match a column name in the table SelConsOT
                ' returns for the cells to be filled.
                With .dtgPrincipal
                    Dim ColId As New DataGridViewTextBoxColumn
                    Dim colNroOrden As New DataGridViewTextBoxColumn
                    Dim colCliente As New DataGridViewTextBoxColumn
                    Dim colFechaEmi As New DataGridViewTextBoxColumn
                    Dim colNGuia As New DataGridViewTextBoxColumn
                    Dim colProducto As New DataGridViewTextBoxColumn
                    Dim colDocRef As New DataGridViewTextBoxColumn
                    Dim colValor As New DataGridViewTextBoxColumn

                    With ColId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(ColId)

                    With colNroOrden
                        .DataPropertyName = "Nro_Orden"
                        .HeaderText = "NºOT"
                        .ToolTipText = "Número de Orden de Trabajo"
                        .Width = 60
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(colNroOrden)

                    With colCliente
                        .DataPropertyName = "Razon_Social"
                        .HeaderText = "Nombre Cliente"
                        .Width = 150
                        .ReadOnly = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Visible = True
                    End With
                    .Columns.Add(colCliente)

                    With colFechaEmi
                        .DataPropertyName = "Fecha"
                        .HeaderText = "Fecha Emisión"
                        .DefaultCellStyle.Format = "dd-MM-yyyy"
                        .Width = 90
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colFechaEmi)

                    With colNGuia
                        .DataPropertyName = "NRO_GUIA"
                        .HeaderText = "Nº Guía"
                        .Width = 60
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(colNGuia)

                    With colProducto
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Producto"
                        .Width = 150
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colProducto)

                    With colDocRef
                        .DataPropertyName = "DOC_REFERENCIA"
                        .HeaderText = "Doc.Ref."
                        .Width = 60
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(colDocRef)

                    With colValor
                        .DataPropertyName = "Precio"
                        .HeaderText = "Precio"
                        .Width = 80
                        .ReadOnly = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(colValor)

                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black

                    .AllowUserToDeleteRows = False
                    .AllowUserToAddRows = False
                End With
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub Limpiar()
        With objform
            .tbxNOrdenDesde.Clear()
            ' These strings are turned into Date values using the current culture's parsing. The
            ' earliest and far-future bounds make the date filter cover every order.
            .dtpFemisionDesde.Value = "1-1-1900 "
            .dtpFemisionHasta.Value = "31-12-9998"
            .ddlEstado.SelectedIndex = 0
            .chkRangoOT.Checked = False
            .chkRangoFecha.Checked = False
            .chkTipoServicio.Checked = False
            ' Each group box is enabled to match its checkbox, and all of them start unchecked, so
            ' the range controls begin disabled.
            .grpRangosDeOT.Enabled = .chkRangoOT.Checked
            .grpFecha.Enabled = .chkRangoFecha.Checked
            .grpTipoServ.Enabled = .chkTipoServicio.Checked
            .tbxNOrdenHasta.Clear()
            .tbxNOrdenDesde.Focus()
            .ddlReporte.SelectionLength = 0
            .ddlReporte.SelectedIndex = 0
        End With

    End Sub

    Private Sub imprimir(ByVal Id As Integer) 'Inútil, se le pasa la variable, pero no se usa
        Dim FilasAfectadas As Integer

        'Inserto todas las OT en quees necesario generar un reporte
        With objform
            ' The same filter values as CargarForm are sent here, so the rows inserted for the
            ' report match what the grid is showing. The return value is the affected-row count.
            FilasAfectadas = clsBaseDatos.InsCons_OT_(.tbxNOrdenDesde.Text.Trim, .tbxNOrdenHasta.Text.Trim, .ddlEstado.SelectedIndex, Format(.dtpFemisionDesde.Value, "yyyyMMdd"), Format(.dtpFemisionHasta.Value, "yyyyMMdd"))
        End With

        If FilasAfectadas > 0 Then
            ' Report choice 0 fills its dataset with no filter and reads the rows just inserted.
            If objform.ddlReporte.SelectedIndex = 0 Then
                Dim frm As New frmReportes
                frm.paConsOT_rptTableAdapter.Fill(frm.dtsODBC.paConsOT_rpt)
                frm.rpt_ConsOT.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                frm.rpt_ConsOT.Visible = True
                frm.Show()
            Else
                Dim Filtro As String = ""
                With objform
                    ' Each grid row's guide number is put in front of the list, with single quotes
                    ' doubled so the value stays one SQL string literal. For guides 12 then 15 the
                    ' list becomes "'15' ,'12' ,".
                    For i As Integer = 0 To .dtgPrincipal.Rows.Count - 1
                        Filtro = "'" & (.dtgPrincipal.Item(ColGrid.NRO_GUIA, i).Value.ToString().Replace("'", "''")) & "' ," & Filtro
                    Next
                End With
                ' Mid drops the trailing comma. With the example above this gives in('15' ,'12' ),
                ' which is matched against the guide number converted to text.
                Filtro = " WHERE   CONVERT(VARCHAR,TBL_GUIA_ENCABEZADO.NRO_GUIA) in(" & Mid(Filtro, 1, Filtro.Length - 1) & ")"
                Dim frm As New frmReportes

                frm.paOrdenTrabajo_RptTableAdapter.Fill(frm.dtsODBC.paOrdenTrabajo_Rpt, Filtro)
                frm.rptOrdenTrabajo.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                frm.rptOrdenTrabajo.Visible = True
                frm.Show()

            End If
        ElseIf FilasAfectadas = 0 Then
            With objform
                ' Setting DialogResult to None keeps the form open after the failure message.
                .DialogResult = DialogResult.None
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
            End With
        Else
            With objform
                .DialogResult = DialogResult.None
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)

            End With
        End If
    End Sub

    ''' <summary>
    ''' Only the Escribir value is applied, and only to btnNuevo. When there are several permission
    ''' rows, the last one read decides. When no rows come back, the button keeps its current state.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)

        With objform
            Dim dsPermiso As New DataSet
            Dim dtrPermiso As DataRow

            dsPermiso = clsBaseDatos.Cargar_Permiso(intMenu)

            If Not dsPermiso Is Nothing Then
                If dsPermiso.Tables(0).Rows.Count > 0 Then
                    For Each dtrPermiso In dsPermiso.Tables(0).Rows
                        .btnNuevo.Enabled = CBool(dtrPermiso.Item("Escribir"))
                    Next
                End If
            End If
        End With
    End Sub

End Class
