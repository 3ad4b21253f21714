Imports System.Data.SqlClient
Imports Control_Recepcion.Cls_AyudaCliente
Imports Control_Recepcion.Cls_Utiles
Public Class Cls_InformeProcColgado
#Region "  ATRIBUTOS  "
    ''' <summary>
    ''' The single window this instance drives; its evtFiltro, evtLimpiar, evtCancelar, evtImprimir
    ''' and evtAyudaBusquedaCliente events are handled below, and every method reads its filter
    ''' controls.
    ''' </summary>
    WithEvents objform As New Frm_InformeProcColgado
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim clsUtiles As New Cls_Utiles
    Private _nombre_actual As String

#End Region

#Region "  ENUMERACIONES  "
    ''' <summary>
    ''' The values 1 and 2 are the integers the window passes as intBusqueda to
    ''' evtAyudaBusquedaCLiente, telling which RUT box (from or to) asked for help.
    ''' </summary>
    Public Enum BusquedaCliente
        Desde = 1
        Hasta = 2
    End Enum

    Public Enum BusquedaGuia
        Desde = 1
        Hasta = 2
    End Enum

    Public Enum ColGrid
        Id = 0
        Rut
        NombreCliente
        N_Guia
        FechaE
        FechaComp
        Cantidad
        Estado
    End Enum

    ''' <summary>
    ''' The value 0 (todas) stands beside the three concrete states as a choice meaning every state.
    ''' </summary>
    Public Enum ESTADOGUIA
        todas = 0
        Abierta = 1
        Cerrada = 2
        Anulada = 3
    End Enum
#End Region
    ''' <summary>
    ''' The order matters: Limpiar unchecks both filters so the first load is unfiltered, and
    ''' ConfigurarGrilla adds the bound columns before CargarForm sets the data source. Show with
    ''' the main form as owner opens the window modelessly, so the constructor returns at once.
    ''' </summary>
    Public Sub New(ByVal frmPrincipal As Form)
        Limpiar()
        ConfigurarGrilla()
        CargarForm()

        objform.Show(frmPrincipal)
    End Sub
#Region " EVENTOS OBJETO FORMULARIO "
    Private Sub evtFiltrar() Handles objform.evtFiltro
        CargarForm()
    End Sub
    ''' <summary>
    ''' Clearing first leaves both checkboxes off, so the reload returns every row.
    ''' </summary>
    Private Sub evtLimpiar() Handles objform.evtLimpiar
        Limpiar()
        CargarForm()
    End Sub
    Private Sub evtCancelar() Handles objform.evtCancelar
        objform.Close()
    End Sub
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            imprimir()
        End With
    End Sub

    ''' <summary>
    ''' For either box, the digits before the last two characters (dash and check digit) are parsed
    ''' into clsParametros.str_PorRut, the help object is created on the window, and str_PorRut is
    ''' then written back into the box. For example, "12345678-9" has length 10, its first 8
    ''' characters "12345678" are numeric, and str_PorRut becomes 12345678. Text of two characters
    ''' or fewer, or a non-numeric prefix, leaves str_PorRut with its previous value.
    ''' </summary>
    Private Sub evtAyudaBusquedaCLiente(ByVal intBusqueda As Integer) Handles objform.evtAyudaBusquedaCliente
        Dim ayudaCliente As Cls_AyudaCliente
        With objform
            Select Case intBusqueda
                Case BusquedaCliente.Desde
                    'GENERO OBJETO DE AYUDA 
                    Select Case objform.Name
                        ' The RUT is prepared only when the window's Name equals this resource
                        ' string; any other name leaves this event with no effect.
                        Case My.Resources.msgFormulario.msgInformeProduccionProcColgado
                            'solo si hay un rut ingresado
                            If .tbxRutDesde.Text.Trim.Length > 2 AndAlso IsNumeric(.tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2)) Then
                                clsParametros.str_PorRut = CInt(.tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2))
                            End If

                            ayudaCliente = New Cls_AyudaCliente(objform, BusquedaCliente.Desde)
                            .tbxRutDesde.Text = clsParametros.str_PorRut
                            .tbxRutDesde.Focus()

                    End Select

                Case BusquedaCliente.Hasta
                    Select Case objform.Name
                        Case My.Resources.msgFormulario.msgInformeProduccionProcColgado
                            'solo si hay un rut ingresado
                            If .tbxRutHasta.Text.Trim.Length > 2 AndAlso IsNumeric(.tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2)) Then
                                clsParametros.str_PorRut = CInt(.tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2))
                            End If

                            'GENERO OBJETO DE AYUDA 
                            ayudaCliente = New Cls_AyudaCliente(objform, BusquedaCliente.Desde)
                            If clsParametros.str_PorRut.ToString IsNot Nothing Then
                                .tbxRutHasta.Text = clsParametros.str_PorRut.ToString
                                .tbxRutHasta.Focus()
                            End If


                    End Select

            End Select
        End With
    End Sub

#End Region

#Region "   METODOS   "

    ''' <summary>
    ''' A Nothing dataset means the query failed: the grid is emptied, printing is disabled, and an
    ''' error message is shown. An empty first table is still bound, so old rows are cleared, but
    ''' printing stays off. Any exception is caught and ignored, which leaves the grid and button as
    ''' they were.
    ''' </summary>
    Private Sub CargarForm()
        With objform
            Try
                Dim dtsDatos As New DataSet
                'formo filtro 
                Dim filtro As String = FormarFiltro()

                dtsDatos = clsBaseDatos.SelInformeProcCOlgado(filtro)

                If Not dtsDatos Is Nothing Then
                    If dtsDatos.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = dtsDatos.Tables(0)
                        .btnImprimir.Enabled = True
                    Else
                        .dtgPrincipal.DataSource = dtsDatos.Tables(0)
                        .btnImprimir.Enabled = False
                    End If
                Else
                    .dtgPrincipal.DataSource = Nothing
                    .btnImprimir.Enabled = False
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception

            End Try
        End With
    End Sub


    ''' <summary>
    ''' Builds the condition as one quoted SQL text literal for SelInformeProcCOlgado. Inner
    ''' apostrophes are doubled and the whole string is wrapped as ' Where ...', or sent as '' when
    ''' no filter is active. For example, only a from-RUT of "12345678-9" gives ' Where
    ''' (CAST(Substring(Rut,1,len(Rut)-2) AS INT) &gt;= ''12345678'') '.
    ''' </summary>
    Private Function FormarFiltro() As String
        With objform
            Dim strFiltro As String = ""

            ' The RUT bounds count only when chkRangoCliente is checked, and each bound is
            ' optional. A box with two characters or fewer adds nothing, because two characters
            ' are always cut off as the dash and check digit. The stored Rut column is trimmed the
            ' same way before the cast, so both sides compare body numbers only.
            If .chkRangoCliente.Checked = True Then

                If .tbxRutDesde.Text.Trim() <> "" Then
                    'por si el rut viene con digito verificador lo ignora en la busqueda
                    If .tbxRutDesde.Text.Trim.Length > 2 Then
                        ' Apostrophes typed in the box are removed, so the value cannot end the
                        ' quoted literal early.
                        strFiltro = "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) >= ''" & .tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2).Replace("'", "") & "'') "
                    End If
                End If
                If .tbxRutHasta.Text.Trim() <> "" Then
                    'por si el rut viene con digito verificador lo ignora en la busqueda
                    If .tbxRutHasta.Text.Trim.Length > 2 Then
                        strFiltro += IIf(strFiltro <> "", "And ", "") & "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) <= ''" & .tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2).Replace("'", "") & "'')"
                    End If
                End If
            End If

            ' Style 112 turns the stored date into eight digits (year, month, day), which matches
            ' Format "yyyyMMdd". Fixed-width strings of this shape sort in date order, so both
            ' inclusive bounds work as text comparisons. The date test is independent of the RUT
            ' checkbox and is joined with "And " when a RUT condition already exists.
            If .chkFechaEmision.Checked() Then
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) >= ''" & Format(.dtpIngresoDesde.Value, "yyyyMMdd") & "'')"
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) <= ''" & Format(.dtpFIngresoHasta.Value, "yyyyMMdd") & "'')"
            End If

            If strFiltro.Trim <> "" Then
                strFiltro = " 'Where " & strFiltro & "'"
            Else
                strFiltro = "''"
            End If
            Return strFiltro
        End With
    End Function

    ''' <summary>
    ''' Builds the same conditions as FormarFiltro with single apostrophes and a plain " Where "
    ''' prefix, or an empty string when no filter is active. Its result is passed straight to the
    ''' report table adapter's Fill rather than embedded as a literal.
    ''' </summary>
    Private Function FormarFiltroImprimir() As String
        With objform
            Dim strFiltro As String = ""

            If .chkRangoCliente.Checked = True Then

                If .tbxRutDesde.Text.Trim() <> "" Then
                    'por si el rut viene con digito verificador lo ignora en la busqueda
                    If .tbxRutDesde.Text.Trim.Length > 2 Then
                        strFiltro = "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) >= '" & .tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2).Replace("'", "") & "') "
                    End If
                End If
                If .tbxRutHasta.Text.Trim() <> "" Then
                    'por si el rut viene con digito verificador lo ignora en la busqueda
                    If .tbxRutHasta.Text.Trim.Length > 2 Then
                        strFiltro += IIf(strFiltro <> "", "And ", "") & "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) <= '" & .tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2).Replace("'", "") & "')"
                    End If
                End If
            End If

            If .chkFechaEmision.Checked() Then
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) >= '" & Format(.dtpIngresoDesde.Value, "yyyyMMdd") & "')"
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) <= '" & Format(.dtpFIngresoHasta.Value, "yyyyMMdd") & "')"
            End If

            If strFiltro.Trim <> "" Then
                strFiltro = " Where " & strFiltro & ""
            Else
                strFiltro = ""
            End If
            Return strFiltro
        End With
    End Function

    ''' <summary>
    ''' Each column binds through DataPropertyName, so the names Fecha, Doc_Ref, Cliente,
    ''' DESCRIPCION, Cant_Colgado, Viga and NombreUsuario must match the columns the query returns.
    ''' The grid shows these in the order they are added. Any exception while building the columns
    ''' is swallowed.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal

                    Dim colFecha As System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colNGuia As System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colNombCliente As System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colProducto As System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colUsuario As System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colViga As System.Windows.Forms.DataGridViewTextBoxColumn

                    colFecha = New System.Windows.Forms.DataGridViewTextBoxColumn
                    colNGuia = New System.Windows.Forms.DataGridViewTextBoxColumn
                    colNombCliente = New System.Windows.Forms.DataGridViewTextBoxColumn
                    colProducto = New System.Windows.Forms.DataGridViewTextBoxColumn
                    colCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn
                    colViga = New System.Windows.Forms.DataGridViewTextBoxColumn
                    colUsuario = New System.Windows.Forms.DataGridViewTextBoxColumn

                    With colFecha
                        .DataPropertyName = "Fecha"
                        .HeaderText = "Fecha"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                        ' The dd-MM-yyyy format takes effect only when the bound value is a date
                        ' type; a text value shows as returned.
                        .DefaultCellStyle.Format = "dd-MM-yyyy"
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colFecha)

                    With colNGuia
                        .DataPropertyName = "Doc_Ref"
                        .HeaderText = "Doc. Ref"
                        .Width = 70
                        .ToolTipText = "Documento Referencia"
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(colNGuia)

                    With colNombCliente
                        .DataPropertyName = "Cliente"
                        .HeaderText = "Cliente"
                        .Width = 150
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colNombCliente)

                    With colProducto
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Producto"
                        ' Fill mode makes the product column take whatever width the fixed-width
                        ' columns leave.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colProducto)

                    With colCantidad
                        .DataPropertyName = "Cant_Colgado"
                        .HeaderText = "Cantidad"
                        .ToolTipText = "Cantidad de Colgado"
                        .Width = 70
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(colCantidad)


                    With colViga
                        .DataPropertyName = "Viga"
                        .HeaderText = "Viga"
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(colViga)

                    With colUsuario
                        .DataPropertyName = "NombreUsuario"
                        .HeaderText = "Usuario"
                        .Width = 70
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colUsuario)

                    ' Rows come only from the query; the user cannot add or delete them.
                    .AllowUserToDeleteRows = False
                    .AllowUserToAddRows = False

                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                End With
            Catch ex As Exception

            End Try
        End With
    End Sub


    Private Sub Limpiar()
        With objform
            .tbxRutDesde.Clear()
            .tbxRutHasta.Clear()

            .chkRangoCliente.Checked = False

            .chkFechaEmision.Checked = False


            ' Each group's Enabled follows its checkbox, and both checkboxes were just set off, so
            ' both groups end disabled.
            .grpRut.Enabled = .chkRangoCliente.Checked
            .grpFecha.Enabled = .chkFechaEmision.Checked

        End With
    End Sub

    ''' <summary>
    ''' The button is disabled while the adapter fills synchronously, so it cannot be clicked again
    ''' mid-load. It is enabled again right after Show, which returns immediately because the report
    ''' window is modeless. Each call opens a new frmReportes in print-layout mode.
    ''' </summary>
    Private Sub imprimir()
        With objform
            .btnImprimir.Enabled = False

            Dim filtro As String = FormarFiltroImprimir()


            Dim frm As New frmReportes
            frm.paInformeProcesoColgado_RptTableAdapter.Fill(frm.dtsODBC.paInformeProcesoColgado_Rpt, filtro)
            frm.rptInformeProcAuxColgado.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            CType(frm.rptInformeProcAuxColgado, System.Windows.Forms.Control).Visible = True
            frm.Show()

            .btnImprimir.Enabled = True

        End With
    End Sub

#End Region
End Class
