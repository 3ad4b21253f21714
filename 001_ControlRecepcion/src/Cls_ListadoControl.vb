Imports clsConector
Public Class Cls_ListadoControl

#Region "declaracion de instancias de clases"
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below receive the form's events, and created at
    ''' field initialisation so the form already exists when the constructor body starts using it.
    ''' </summary>
    Private WithEvents objform As New Frm_ListadoControl
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Holds the form id given to the constructor; CargarForm and evtAyudaBusqueda compare it
    ''' against the two resource values to choose between the guide listing and the program listing.
    ''' </summary>
    Private _nombre_actual As String

#End Region

#Region "enumeraciones que definen una enumeracion  de columnas y   estados del grid"
    Enum ColGrid
        NRO_PROGRAMA
        Id_Cliente
        RAZON_SOCIAL
        IdGuia
        NRO_GUIA
        DOC_REFERENCIA
        DESCRIPCION
        FECHA
        CANTIDAD
        FEC_COMPROMISO
        ESTADO_GUIA
        Servicio
    End Enum

    ''' <summary>
    ''' Numbering for guide states with 0 meaning all states; the listing code sends
    ''' ddlEstado.SelectedIndex as the state number, so index 0 of the list means no state filter.
    ''' </summary>
    Enum ESTADOGUIA
        todas = 0
        Abierta = 1
        Cerrada = 2
        Anulada = 3
    End Enum
    ''' <summary>
    ''' Values the form sends with evtAyudaBusqueda to say which range box, start or end, the lookup
    ''' should fill.
    ''' </summary>
    Public Enum Busqueda
        RangoGuiaInicio = 1
        RangoGuiaHasta = 2
    End Enum
#End Region

    Private intId_Formulario

    ''' <summary>
    ''' Builds the screen in a fixed order: reset the filters, add the grid columns, record the form
    ''' id, adjust captions and the state list for the chosen mode, load the data, and only then
    ''' show the form, so it never appears with an empty, unconfigured grid.
    ''' </summary>
    Public Sub New(ByVal frmPrincipal As System.Windows.Forms.Form, ByVal Id_formulario As Integer)
        With objform
            Limpiar()
            ConfigurarGrilla()
            intId_Formulario = Id_formulario
            ' The group caption set here is read again by evtImprimir to decide which report to
            ' fill, so it also records the listing mode.
            Select Case Id_formulario
                Case My.Resources.msgValoresFormulario.ListadoControlRecepcion
                    .grpRangosGuias.Text = My.Resources.msgListadoControl.msgListadoGuia
                    .chkRangoGuia.Text = My.Resources.msgListadoControl.msgListadoGuia
                    .chkMostrar.Visible = True
                    ' Removes the item at index 4 from the state list; this needs at least five
                    ' items, and since this code is outside any Try, a shorter list would make the
                    ' constructor throw.
                    .ddlEstado.Items.RemoveAt(4)
                Case My.Resources.msgValoresFormulario.ListadoControlPrograma
                    .grpRangosGuias.Text = My.Resources.msgListadoControl.msgListadoPrograma
                    .chkRangoGuia.Text = My.Resources.msgListadoControl.msgListadoPrograma
                    .chkMostrar.Visible = False
                    ' Index 4 is removed before index 3 because removing 3 first would shift the
                    ' later item down and the second call would take the wrong item or fail.
                    .ddlEstado.Items.RemoveAt(4)
                    .ddlEstado.Items.RemoveAt(3)
            End Select

            CargarForm()
            .Show(frmPrincipal)
        End With
    End Sub

    ''' <summary>
    ''' Reloads the grid with whatever filters are currently set on the form.
    ''' </summary>
    Private Sub evtFiltrar() Handles objform.evtFiltro
        CargarForm()
    End Sub

    ''' <summary>
    ''' Resets every filter to its default and then reloads, so the grid shows the unfiltered
    ''' listing again.
    ''' </summary>
    Private Sub evtLimpiar() Handles objform.evtLimpiar
        Limpiar()
        CargarForm()
    End Sub


    Private Sub evtCancelar() Handles objform.evtCancelar
        objform.Close()
    End Sub
    Private Sub evtNuevo() Handles objform.evtNuevo
        Try
            With objform
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Any cell-edit event turns the whole grid read-only; the listing is only for viewing.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        Try
            With objform
                .dtgPrincipal.ReadOnly = True
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works only after the user confirms with Yes; indice is the number of selected rows minus
    ''' one, and fila counts down from indice to 0 so that rows are visited from last to first.
    ''' </summary>
    Private Sub evtEliminar() Handles objform.evtEliminar
        With objform
            If MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim indice As Integer = CInt(.dtgPrincipal.Rows.GetRowCount(DataGridViewElementStates.Selected)) - 1
                Dim fila, resp As Integer
                For n As Integer = 0 To indice
                    Try
                        fila = indice - n
                        ' Shows one of the two messages for each visited row, depending on resp;
                        ' exceptions raised in a pass are shown and the loop moves on to the next
                        ' row.
                        Select Case resp
                            Case Is > 0

                            Case 0
                                MsgBox(My.Resources.msgRegion.msgYaExiste, , My.Resources.Mensajes.msgMensaje)
                            Case Else
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
                        End Select
                    Catch ex As Exception
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
                    End Try
                Next
                ' Reloads the grid once after the loop, whatever each pass reported.
                CargarForm()
            End If
        End With
    End Sub



    ''' <summary>
    ''' Reads the same filter controls as the grid query but passes them as separate parameters to a
    ''' report table adapter instead of as a WHERE text; a value whose checkbox is off keeps its
    ''' default, 0 for numbers and "0" for dates.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir
        Dim frmReporte As New frmReportes
        Dim strSql As String = ""
        With objform
            Dim intRangoGuiaI As Integer = 0
            Dim intRangoGuiaII As Integer = 0
            Dim strBusquedaCliente As String = ""

            Dim strFemisioninicio As String = "0"
            Dim strFEmisionHasta As String = "0"
            Dim strFComproInicio As String = "0"
            Dim strFComproHasta As String = "0"
            Dim intEstadoGuia As Integer = 0
            Dim intMostrar As Integer = 0
            If .chkBuscarCLiente.Checked Then
                strBusquedaCliente = .tbxCliente.Text.Trim
            End If

            ' An empty range box gives 0; text that CInt cannot convert, such as "12a", shows the
            ' error message and leaves without opening any report.
            If .chkRangoGuia.Checked Then
                Try
                    If .tbxInicio.Text.Trim <> "" Then
                        intRangoGuiaI = CInt(.tbxInicio.Text.Trim)
                    Else
                        intRangoGuiaI = 0
                    End If

                    If .tbxFinal.Text.Trim <> "" Then
                        intRangoGuiaII = CInt(.tbxFinal.Text.Trim)
                    Else
                        intRangoGuiaII = 0
                    End If
                Catch ex As Exception
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
                    Exit Sub
                End Try
            End If

            If .chkFechaEmision.Checked Then
                ' Dates are sent as eight-digit yyyyMMdd text, the same layout the grid filter
                ' compares against.
                strFemisioninicio = Format(.dtpFemisionDesde.Value, "yyyyMMdd")
                strFEmisionHasta = Format(.dtpFemisionHasta.Value, "yyyyMMdd")
            End If

            If .chkFechaCompromiso.Checked Then
                strFComproInicio = Format(.dtpFCompromisoDesde.Value, "yyyyMMdd")
                strFComproHasta = Format(.dtpFCompromisoHasta.Value, "yyyyMMdd")
            End If

            If .chkEstadoGuia.Checked Then
                ' Index 0 of the state list means all states, so the state stays 0 and no state is
                ' sent.
                If .ddlEstado.SelectedIndex <> 0 Then
                    intEstadoGuia = .ddlEstado.SelectedIndex
                End If
            End If

            If .chkMostrar.Checked Then
                intMostrar = 1
            End If

            ' Chooses the report by the caption the constructor gave the group box; if the caption
            ' matches neither resource text, no report is filled or shown.
            Select Case .grpRangosGuias.Text
                Case My.Resources.msgListadoControl.msgListadoGuia
                    With frmReporte
                        .paListControlCons_rptTableAdapter.Fill(.dtsODBC.paListControlCons_rpt, intRangoGuiaI, intRangoGuiaII, strBusquedaCliente, strFemisioninicio, strFEmisionHasta, strFComproInicio, strFComproHasta, intEstadoGuia, intMostrar)
                        .rptListadoControl.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                        .rptListadoControl.Visible = True
                        .Show()
                    End With

                Case My.Resources.msgListadoControl.msgListadoPrograma
                    With frmReporte
                        ' The program report adapter takes no intMostrar argument, so the checkbox
                        ' has no effect on this report.
                        .paListControlConsProg_rptTableAdapter.Fill(.dtsODBC.paListControlConsProg_rpt, intRangoGuiaI, intRangoGuiaII, strBusquedaCliente, strFemisioninicio, strFEmisionHasta, strFComproInicio, strFComproHasta, intEstadoGuia)
                        .rptListadoControlProg.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                        .rptListadoControlProg.Visible = True
                        .Show()
                    End With
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Lets the user pick a guide or program number for a range box: the box's current value is
    ''' written to the shared clsParametros, the help class is constructed with the form, and the
    ''' value held in clsParametros afterwards is written back to the box.
    ''' </summary>
    Private Sub evtAyudaBusqueda(ByVal intBusqueda As Integer) Handles objform.evtAyudaBusqueda

        With objform
            Try
            Select Case intBusqueda
                Case Busqueda.RangoGuiaInicio
                    Select Case intId_Formulario
                        Case CInt(My.Resources.msgValoresFormulario.ListadoControlRecepcion)
                            ' If the box is empty, clsParametros keeps its earlier value, and that
                            ' value is what gets written back to the box after the help closes.
                            If .tbxInicio.Text.Trim <> "" Then
                                clsParametros.Nro_Guia = CInt(.tbxInicio.Text.Trim)
                            End If
                            ' The result is read from clsParametros.Nro_Guia, not from this
                            ' object, so the help class must leave its choice there.
                            Dim clsAyudaGuia1 As New Cls_AyudaGuia(objform, 1, 0)
                            .tbxInicio.Text = clsParametros.Nro_Guia.ToString
                            .tbxInicio.Focus()
                        Case CInt(My.Resources.msgValoresFormulario.ListadoControlPrograma)
                            If .tbxInicio.Text.Trim <> "" Then
                                clsParametros.Id_Nro_Programa = CInt(.tbxInicio.Text.Trim)
                            End If
                            ' The program help works through clsParametros.Id_Nro_Programa in the
                            ' same way the guide help uses Nro_Guia.
                            Dim clsAyudaGuia1 As New Cls_AyudaPrograma(objform)
                            .tbxInicio.Text = clsParametros.Id_Nro_Programa.ToString
                            .tbxInicio.Focus()
                    End Select

                Case Busqueda.RangoGuiaHasta
                    Select Case intId_Formulario
                        Case CInt(My.Resources.msgValoresFormulario.ListadoControlRecepcion)
                            If .tbxFinal.Text.Trim <> "" Then
                                clsParametros.Nro_Guia = CInt(.tbxFinal.Text.Trim)
                            End If
                            Dim clsAyudaGuia2 As New Cls_AyudaGuia(objform, 1, 0)
                            .tbxFinal.Text = clsParametros.Nro_Guia.ToString
                            .tbxFinal.Focus()
                        Case CInt(My.Resources.msgValoresFormulario.ListadoControlPrograma)
                            If .tbxFinal.Text.Trim <> "" Then
                                clsParametros.Id_Nro_Programa = CInt(.tbxFinal.Text.Trim)
                            End If
                            Dim clsAyudaGuia2 As New Cls_AyudaPrograma(objform)
                            .tbxFinal.Text = clsParametros.Id_Nro_Programa.ToString
                            .tbxFinal.Focus()
                    End Select

            End Select
            Catch ex As Exception
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
            End Try


        End With

    End Sub


    ''' <summary>
    ''' Central load step used by the constructor, filter and clear handlers: it builds the WHERE
    ''' text for the current mode, runs the matching query, binds the first table to the grid, and
    ''' enables printing only when there are rows.
    ''' </summary>
    Private Sub CargarForm()
        With objform
            Try
                Dim dtsDatos As New DataSet
                Dim FiltroSql As String
                ' If the form id matches neither case, dtsDatos stays a new DataSet with no
                ' tables, so Tables(0) throws and the catch shows the exception text.
                Select Case intId_Formulario
                    Case CInt(My.Resources.msgValoresFormulario.ListadoControlRecepcion)
                        FiltroSql = FormarFiltroGuia()
                        dtsDatos = clsBaseDatos.SelConsListado(FiltroSql)
                    Case CInt(My.Resources.msgValoresFormulario.ListadoControlPrograma)
                        FiltroSql = FormarFiltroPrograma()
                        dtsDatos = clsBaseDatos.SelConsListadoPrg(FiltroSql)
                End Select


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
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, , My.Resources.Mensajes.msgMensaje)
                End If

            Catch ex As Exception
                ' Errors from building the filter, such as CInt on a non-numeric range value, are
                ' shown here with the raw exception message.
                MsgBox(ex.Message, , My.Resources.Mensajes.msgMensaje)
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Adds thirteen unbound-by-position text columns that match result fields through
    ''' DataPropertyName; columns appear in the order they are added, and a field the query does not
    ''' return simply leaves its column empty.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        Try
            With objform
                With .dtgPrincipal
                    Dim colNroPrograma As New DataGridViewTextBoxColumn
                    Dim colIdCliente As New DataGridViewTextBoxColumn
                    Dim colRazonSocial As New DataGridViewTextBoxColumn
                    Dim colIdGuia As New DataGridViewTextBoxColumn
                    Dim colNroGuia As New DataGridViewTextBoxColumn
                    Dim colDocReferencia As New DataGridViewTextBoxColumn
                    Dim colDescripcion As New DataGridViewTextBoxColumn
                    Dim colFecha As New DataGridViewTextBoxColumn
                    Dim colCantidad As New DataGridViewTextBoxColumn
                    Dim colCantidadPrg As New DataGridViewTextBoxColumn
                    Dim colFecCompromiso As New DataGridViewTextBoxColumn
                    Dim colEstado As New DataGridViewTextBoxColumn
                    Dim colServicio As New DataGridViewTextBoxColumn

                    With colNroPrograma
                        .DataPropertyName = "NRO_PROGRAMA"
                        .HeaderText = "N° Prog."
                        .Width = 60
                        .Visible = True

                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With
                    .Columns.Add(colNroPrograma)

                    With colIdCliente
                        .DataPropertyName = "Id_Cliente"
                        .HeaderText = "Rut"
                        .ReadOnly = True
                        ' Kept hidden so the client key stays in each row without being shown.
                        .Visible = False
                    End With
                    .Columns.Add(colIdCliente)

                    With colRazonSocial
                        .DataPropertyName = "Razon_Social"
                        .HeaderText = "Nombre Cliente"
                        .Width = 130
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colRazonSocial)

                    With colIdGuia
                        .DataPropertyName = "Id"
                        .HeaderText = "IdGuia"
                        .ReadOnly = True
                        ' Hidden column carrying the guide's Id field for each row.
                        .Visible = False
                    End With
                    .Columns.Add(colIdGuia)

                    With colNroGuia
                        .DataPropertyName = "NRO_GUIA"
                        .HeaderText = "Nro_Guia"
                        .Width = 60
                        .ReadOnly = True

                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True
                    End With
                    .Columns.Add(colNroGuia)

                    With colDocReferencia
                        .DataPropertyName = "DOC_REFERENCIA"
                        .HeaderText = "Doc.Ref."
                        .Width = 60
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True
                    End With
                    .Columns.Add(colDocReferencia)

                    With colDescripcion
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Descripcion"
                        .Width = 150
                        ' Fill makes this column take whatever width the fixed-width columns
                        ' leave, so the grid spans the form.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colDescripcion)

                    With colFecha
                        .DataPropertyName = "Fecha"
                        .HeaderText = "Fecha Recep."
                        .Width = 70
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                        ' Display-only format; the bound value stays a date, and this shows it as
                        ' day-month-year.
                        .DefaultCellStyle.Format = "dd-MM-yyyy"
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colFecha)

                    With colCantidad
                        .DataPropertyName = "Cantidad"
                        .HeaderText = "Cant.Guia"
                        .Width = 60
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True
                    End With
                    .Columns.Add(colCantidad)

                    With colCantidadPrg
                        .DataPropertyName = "CantidadPrg"
                        .HeaderText = "Cant. Prog."
                        .Width = 60
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True
                    End With
                    .Columns.Add(colCantidadPrg)

                    With colFecCompromiso
                        .DataPropertyName = "Fec_Compromiso"
                        .HeaderText = "Fecha Comp."
                        .Width = 70
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                        .DefaultCellStyle.Format = "dd-MM-yyyy"
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colFecCompromiso)

                    With colEstado
                        .DataPropertyName = "Estado"
                        .HeaderText = "Estado"
                        .Width = 50
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colEstado)

                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    ' Grid-wide settings stop rows from being added or deleted by the user.
                    .AllowUserToDeleteRows = False
                    .AllowUserToAddRows = False

                    ' Added after the grid-wide style lines; the style applies to it the same as
                    ' to the earlier columns, and it becomes the last column shown.
                    With colServicio
                        .DataPropertyName = "Servicio"
                        .HeaderText = "Servicio"
                        .Width = 95
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colServicio)

                End With
            End With
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Resets every filter control to its default and disables each filter group, since each
    ''' group's Enabled is copied from its checkbox, which has just been set to False.
    ''' </summary>
    Private Sub Limpiar()
        With objform
            .tbxFinal.Clear()
            .tbxInicio.Clear()
            .tbxCliente.Clear()
            ' The pickers get a very wide default range, so turning on a date filter without
            ' touching the pickers still covers nearly every date; CDate reads these strings using
            ' the current culture's day and month order.
            .dtpFemisionDesde.Value = CDate("1-1-1900 ")
            .dtpFemisionHasta.Value = CDate("31-12-9998")
            .dtpFCompromisoDesde.Value = CDate("1-1-1900 ")
            .dtpFCompromisoHasta.Value = CDate("31-12-9998")
            .ddlEstado.SelectedIndex = 0
            .chkBuscarCLiente.Checked = False
            .chkEstadoGuia.Checked = False
            .chkFechaCompromiso.Checked = False
            .chkFechaEmision.Checked = False
            .chkRangoGuia.Checked = False

            ' These lines rely on the checkboxes having already been cleared above; moving them
            ' earlier would leave the groups enabled.
            .grpEstadoGuia.Enabled = .chkEstadoGuia.Checked
            .grpFecha.Enabled = .chkFechaEmision.Checked
            .grpFechaCompromiso.Enabled = .chkFechaCompromiso.Checked
            .grpRangosGuias.Enabled = .chkRangoGuia.Checked
            .grpBuscarCliente.Enabled = .chkBuscarCLiente.Checked
            .tbxInicio.Focus()
        End With
    End Sub

    ''' <summary>
    ''' Builds the guide WHERE clause as text wrapped in single quotes, for use as a string literal
    ''' inside the SQL that SelConsListado runs; each condition is added only when its checkbox is
    ''' on and is joined to the previous one with "And ".
    ''' </summary>
    Private Function FormarFiltroGuia() As String

        Dim strFiltro As String = ""
        With objform
            If .chkBuscarCLiente.Checked Then
                If .tbxCliente.Text.Trim <> "" Then
                    ' Quotes are doubled because this text sits inside a quoted literal: the LIKE
                    ' pattern gets '' and each quote in the client name becomes four, so a name
                    ' with one quote such as O'Hara is sent as O''''Hara.
                    strFiltro = "(TBL_CLIENTES.Nombre_Fantasia LIKE ''%" & .tbxCliente.Text.Trim.Replace("'", "''''") & "%'' ) "
                End If
            End If

            If .chkRangoGuia.Checked Then
                If .tbxInicio.Text.Trim <> "" Then
                    ' CInt gives the number back as plain digits, so " 007" becomes 7; non-numeric
                    ' text throws here, and CargarForm catches it.
                    strFiltro += IIf(strFiltro <> "", "And ", "") & "(TBL_GUIA_ENCABEZADO.NRO_GUIA >= " & CInt(.tbxInicio.Text.Trim).ToString & ")"
                End If
                If .tbxFinal.Text.Trim <> "" Then
                    strFiltro += IIf(strFiltro <> "", "And ", "") & "(TBL_GUIA_ENCABEZADO.NRO_GUIA <= " & CInt(.tbxFinal.Text.Trim).ToString & ")"
                End If
            End If

            If .chkFechaEmision.Checked Then
                ' Style 112 turns the date column into yyyyMMdd text, so a string comparison with
                ' the formatted picker value follows calendar order and ignores the time of day.
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) >= ''" & Format(.dtpFemisionDesde.Value, "yyyyMMdd") & "'')"
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) <= ''" & Format(.dtpFemisionHasta.Value, "yyyyMMdd") & "'')"
            End If

            If .chkFechaCompromiso.Checked Then
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_GUIA_ENCABEZADO.FEC_COMPROMISO,112) >= ''" & Format(.dtpFCompromisoDesde.Value, "yyyyMMdd") & "'')"
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_GUIA_ENCABEZADO.FEC_COMPROMISO,112) <= ''" & Format(.dtpFCompromisoHasta.Value, "yyyyMMdd") & "'')"
            End If

            If .chkEstadoGuia.Checked Then
                If .ddlEstado.SelectedIndex <> 0 Then
                    ' The state number written into the filter is the list index itself, so the
                    ' list order must follow the stored state numbers.
                    strFiltro += IIf(strFiltro <> "", "And ", "") & "(TBL_GUIA_DETALLE.ESTADO_GUIA = " & .ddlEstado.SelectedIndex.ToString & " or " & .ddlEstado.SelectedIndex.ToString & "=0)"
                End If
            End If

            If .chkMostrar.Checked Then
                ' Keeps only rows whose program number is null, meaning guides with no program
                ' linked in the query's join.
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA is null)"
            End If

            ' Example: client "ab" and range 10 to 20 give " 'Where (TBL_CLIENTES.Nombre_Fantasia
            ' LIKE ''%ab%'' ) And (TBL_GUIA_ENCABEZADO.NRO_GUIA >= 10)And
            ' (TBL_GUIA_ENCABEZADO.NRO_GUIA <= 20)'"; with no filters set, the result is " ''", an
            ' empty quoted literal.
            If strFiltro.Trim <> "" Then
                strFiltro = " 'Where " & strFiltro & "'"
            Else
                strFiltro = " ''"
            End If
        End With
        Return strFiltro
    End Function

    ''' <summary>
    ''' Same construction as FormarFiltroGuia, with two differences: the range boxes filter on the
    ''' program number, and the commitment dates filter on the program detail's Fecha_Programa.
    ''' </summary>
    Private Function FormarFiltroPrograma() As String

        Dim strFiltro As String = ""
        With objform
            If .chkBuscarCLiente.Checked Then
                If .tbxCliente.Text.Trim <> "" Then
                    strFiltro = "(TBL_CLIENTES.Nombre_Fantasia LIKE ''%" & .tbxCliente.Text.Trim.Replace("'", "''''") & "%'' ) "
                End If
            End If

            If .chkRangoGuia.Checked Then
                If .tbxInicio.Text.Trim <> "" Then
                    ' In this mode the range boxes hold program numbers, which evtAyudaBusqueda
                    ' fills through the program help.
                    strFiltro += IIf(strFiltro <> "", "And ", "") & "(TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA >= " & CInt(.tbxInicio.Text.Trim).ToString & ")"
                End If
                If .tbxFinal.Text.Trim <> "" Then
                    strFiltro += IIf(strFiltro <> "", "And ", "") & "(TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA <= " & CInt(.tbxFinal.Text.Trim).ToString & ")"
                End If
            End If

            If .chkFechaEmision.Checked Then
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) >= ''" & Format(.dtpFemisionDesde.Value, "yyyyMMdd") & "'')"
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) <= ''" & Format(.dtpFemisionHasta.Value, "yyyyMMdd") & "'')"
            End If

            If .chkFechaCompromiso.Checked Then
                ' The commitment date pickers are compared with the program date here, not with
                ' the guide's FEC_COMPROMISO.
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_PROGRAMA_DETALLE.Fecha_Programa,112) >= ''" & Format(.dtpFCompromisoDesde.Value, "yyyyMMdd") & "'')"
                strFiltro += IIf(strFiltro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_PROGRAMA_DETALLE.Fecha_Programa,112) <= ''" & Format(.dtpFCompromisoHasta.Value, "yyyyMMdd") & "'')"
            End If

            If .chkEstadoGuia.Checked Then
                If .ddlEstado.SelectedIndex <> 0 Then
                    strFiltro += IIf(strFiltro <> "", "And ", "") & "(TBL_GUIA_DETALLE.ESTADO_GUIA = " & .ddlEstado.SelectedIndex.ToString & " or " & .ddlEstado.SelectedIndex.ToString & "=0)"
                End If
            End If

            ' There is no chkMostrar condition in this mode; the constructor hides that checkbox
            ' for program listings.
            If strFiltro.Trim <> "" Then
                strFiltro = " 'Where " & strFiltro & "'"
            Else
                strFiltro = " ''"
            End If
        End With
        Return strFiltro
    End Function
End Class
