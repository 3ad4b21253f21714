Imports clsConector.CLS_BaseDatos
Imports Control_Recepcion.Cls_Utiles
''' <summary>
''' Drives a query screen over guide headers, acting as the controller for a Frm_ConsIngreso_Guia
''' that it creates and whose events it handles. The constructor runs in a fixed order: Limpiar
''' resets the filters, Permiso sets the buttons, ConfigurarGrilla adds the bound columns,
''' CargarForm runs the first query, and only then is the form shown. Each query is built by
''' FormarFiltro from the checked filter groups and sent to clsBaseDatos.SelConsGuia. Printing reads
''' the same controls into separate report parameters. Edit and delete read the hidden Id column of
''' the grid. The help buttons exchange values with the lookup screens through the shared
''' clsParametros fields.
''' </summary>
Public Class Cls_ConsIngreso_Guia
#Region "Declaraciones"
    ''' <summary>
    ''' Matched against the intBusqueda argument of evtAyudaBusquedaCLiente: 1 fills the "from" RUT
    ''' box and 2 fills the "to" RUT box.
    ''' </summary>
    Enum BusquedaCliente As Integer
        Desde = 1
        Hasta = 2
    End Enum
    Enum BusquedaGuia As Integer
        Desde = 1
        Hasta = 2

    End Enum

    ''' <summary>
    ''' Created when the field is initialised, which happens before the constructor body runs, so
    ''' Limpiar, Permiso and ConfigurarGrilla can already reach its controls; the Handles clauses
    ''' below bind to this field.
    ''' </summary>
    WithEvents objform As New Frm_ConsIngreso_Guia
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim clsUtiles As New Cls_Utiles
    Dim _nombre_actual As String

    ''' <summary>
    ''' Its numbering matches how ddlEstado.SelectedIndex is used in FormarFiltro and imprimir:
    ''' index 0 means no state condition, and any other index is sent as the state code.
    ''' </summary>
    Enum ESTADOGUIA As Integer
        todas = 0
        Abierta = 1
        Cerrada = 2
        Anulada = 3
    End Enum
#End Region

    ''' <summary>
    ''' Column positions in dtgPrincipal. Id = 0 is the hidden first column added by
    ''' ConfigurarGrilla, and evtEditCell and evtEliminar read each row's key from it.
    ''' </summary>
    Enum ColGrid
        Id = 0
        Rut = 1
        NombreCliente = 2
        N_Guia = 3
        FechaE = 4
        FechaComp = 5
        Cantidad = 6
        Estado = 7
    End Enum
    ''' <summary>
    ''' frmPrincipal becomes the owner of the screen. Limpiar has to run before CargarForm so that
    ''' the first load has every filter checkbox off and returns the unfiltered list.
    ''' ConfigurarGrilla also has to run before CargarForm, so that the DataTable binds to the
    ''' predefined columns through their DataPropertyName values.
    ''' </summary>
    Public Sub New(ByVal frmPrincipal As Form)

        Limpiar()
        ' The resource value is converted to an integer and passed to Permiso as the menu
        ' identifier whose permission rows are looked up.
        Permiso(CInt(My.Resources.msgValoresFormulario.ConsultaGuia))
        ConfigurarGrilla()
        'inicia contenido del formulario
        CargarForm()
        ' Shown non-modally with an owner, so the constructor returns while the screen stays open
        ' and its events keep arriving here.
        objform.Show(frmPrincipal)


    End Sub
#Region "Eventos"


    ''' <summary>
    ''' Re-runs the query with whatever filter groups are currently checked.
    ''' </summary>
    Private Sub evtFiltrar() Handles objform.evtFiltro
        CargarForm()
    End Sub
    ''' <summary>
    ''' Limpiar unchecks every filter group, so the reload that follows returns the full list.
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
            Catch ex As Exception

            End Try
        End With

    End Sub
    ''' <summary>
    ''' Only the row index is used, to read the hidden Id, which is handed to Cls_Ingreso_Guia along
    ''' with this form, False and an empty string. Any exception thrown while reading the Id or
    ''' opening that screen is caught and produces no message.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            Try
                .dtgPrincipal.ReadOnly = True
                Dim otraForm As Cls_Ingreso_Guia = New Cls_Ingreso_Guia(Me.objform, False, "", CInt(.dtgPrincipal.Item(ColGrid.Id, row).Value))
            Catch ex As Exception

            End Try
        End With
    End Sub
    ''' <summary>
    ''' After one confirmation, tries to delete every selected row through DelGuiaAnulada, handling
    ''' each row on its own, then reloads the grid.
    ''' </summary>
    Private Sub evtEliminar() Handles objform.evtEliminar
        With objform
            If MsgBox(My.Resources.Mensajes.msgEliminar, CType(MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, MsgBoxStyle), My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim noEliminado As Boolean = False

                ' Walks from the last row to the first so that RemoveAt never shifts the rows
                ' still to be visited. For example, with rows 2 and 3 selected, removing row 3
                ' first leaves row 2 at index 2.
                For i As Integer = .dtgPrincipal.RowCount - 1 To 0 Step -1
                    Try
                        If .dtgPrincipal.Rows(i).Selected = True Then
                            ' Return codes from DelGuiaAnulada: a positive value drops the row
                            ' from the grid, -1 shows the delete-error message and keeps the row
                            ' selected, and 0 or any other negative value shows the "operation not
                            ' performed" message.
                            Dim ok As Integer = clsBaseDatos.DelGuiaAnulada(CInt(.dtgPrincipal.Item(ColGrid.Id, i).Value))
                            If ok > 0 Then
                                ' The row is deselected before it is removed, so the selection
                                ' state does not refer to a row that is gone.
                                .dtgPrincipal.Rows(i).Selected = False
                                .dtgPrincipal.Rows.RemoveAt(i)
                            ElseIf ok = -1 Then
                                MsgBox(My.Resources.Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                                .dtgPrincipal.Rows(i).Selected = True
                                noEliminado = True
                            ElseIf ok = 0 Then
                                .staLabel.Text = My.Resources.Mensajes.msgListo
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                            Else
                                .staLabel.Text = My.Resources.Mensajes.msgListo
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                            End If

                        End If

                    Catch exc As Exception
                        ' The Try sits inside the loop, so one failing row only shows its message
                        ' and the remaining selected rows are still processed.
                        MsgBox(exc.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    End Try
                Next
                ' Re-queries after the loop so the grid matches the database whether every delete
                ' succeeded, some did, or none did.
                CargarForm()

            End If
        End With
    End Sub
    ''' <summary>
    ''' Printing reads the filter controls directly, so it does not depend on the grid having been
    ''' refreshed first.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            imprimir()
        End With
    End Sub

#Region "Eventos Botones Ayuda"
    ''' <summary>
    ''' The RUT typed in the box is trimmed of its last two characters, for example "12345678-9"
    ''' becomes "12345678". CInt then removes leading zeros, and the result is stored in
    ''' clsParametros.str_PorRut before the client help screen opens. Whatever that field holds once
    ''' the Cls_AyudaCliente constructor returns is written back into the box.
    ''' </summary>
    Private Sub evtAyudaBusquedaCLiente(ByVal intBusqueda As Integer) Handles objform.evtAyudaBusquedaCliente
        With objform
            Select Case intBusqueda
                Case BusquedaCliente.Desde
                    ' Acts only when the form's Name equals the msgConsIngrGuia resource string;
                    ' with any other name nothing happens.
                    Select Case objform.Name
                        Case My.Resources.msgFormulario.msgConsIngrGuia
                            ' The Length > 2 guard keeps Substring from getting a negative length.
                            ' If the text is too short or not numeric, str_PorRut keeps its
                            ' previous value, and that value is what is written back into the box.
                            If .tbxRutDesde.Text.Trim.Length > 2 AndAlso IsNumeric(.tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2)) Then
                                clsParametros.str_PorRut = CStr(CInt(.tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2)))
                            End If
                            Dim ayuda = New Cls_AyudaCliente(Me.objform, 1)
                            .tbxRutDesde.Text = clsParametros.str_PorRut
                            .tbxRutDesde.Focus()
                    End Select
                Case BusquedaCliente.Hasta
                    Select Case objform.Name
                        Case My.Resources.msgFormulario.msgConsIngrGuia
                            If .tbxRutHasta.Text.Trim.Length > 2 AndAlso IsNumeric(.tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2)) Then
                                clsParametros.str_PorRut = CStr(CInt(.tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2)))
                            End If
                            Dim ayuda = New Cls_AyudaCliente(Me.objform, 1)
                            .tbxRutHasta.Text = clsParametros.str_PorRut.ToString
                            .tbxRutHasta.Focus()
                    End Select

            End Select
        End With
    End Sub
    ''' <summary>
    ''' Works like the client help. A non-empty box is parsed into clsParametros.Nro_Guia,
    ''' Cls_AyudaGuia is opened with (form, 1, 0), and Nro_Guia is then copied back into the same
    ''' box. An empty box leaves Nro_Guia at its previous value.
    ''' </summary>
    Private Sub evtAyudaBusquedaGuia(ByVal intBusqueda As Integer) Handles objform.evtAyudaBusquedaGuia
        With objform
            Select Case intBusqueda
                Case BusquedaGuia.Desde
                    Select Case objform.Name
                        Case My.Resources.msgFormulario.msgConsIngrGuia
                            If .tbxInicio.Text.Trim <> "" Then
                                clsParametros.Nro_Guia = CInt(.tbxInicio.Text.Trim)
                            End If
                            Dim ayuda = New Cls_AyudaGuia(Me.objform, 1, 0)
                            .tbxInicio.Text = clsParametros.Nro_Guia.ToString
                            .tbxInicio.Focus()
                    End Select
                Case BusquedaGuia.Hasta
                    Select Case objform.Name
                        Case My.Resources.msgFormulario.msgConsIngrGuia
                            If .tbxFinal.Text.Trim <> "" Then
                                clsParametros.Nro_Guia = CInt(.tbxFinal.Text.Trim)
                            End If
                            Dim ayuda = New Cls_AyudaGuia(Me.objform, 1, 0)
                            .tbxFinal.Text = clsParametros.Nro_Guia.ToString
                            .tbxFinal.Focus()
                    End Select

            End Select
        End With
    End Sub
#End Region
#End Region
#Region "Funciones"
    ''' <summary>
    ''' A Nothing result and any exception are both handled the same way: the grid is unbound,
    ''' printing is disabled and a message is shown. An empty table is still bound, so the grid
    ''' clears, but Imprimir is disabled because there is nothing to print.
    ''' </summary>
    Private Sub CargarForm()
        With objform
            Try

                Dim tbl_NotaCd As New DataSet
                ' FormarFiltro is called inside the Try, so a non-numeric guide number that makes
                ' CInt throw there ends up in the Catch below.
                Dim ConsultaBuscador As String = FormarFiltro()
                tbl_NotaCd = clsBaseDatos.SelConsGuia(ConsultaBuscador)

                If tbl_NotaCd IsNot Nothing Then
                    ' Only Tables(0) is read, so the data layer's first table is the result set.
                    If tbl_NotaCd.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = tbl_NotaCd.Tables(0)
                        .btnImprimir.Enabled = True
                    Else
                        .dtgPrincipal.DataSource = tbl_NotaCd.Tables(0)
                        .btnImprimir.Enabled = False
                    End If

                Else
                    .dtgPrincipal.DataSource = Nothing
                    .btnImprimir.Enabled = False
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If

            Catch exc As Exception
                .dtgPrincipal.DataSource = Nothing
                .btnImprimir.Enabled = False
                MsgBox(exc.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Builds a WHERE fragment and wraps it in single quotes, so the returned text is itself a SQL
    ''' string literal. Every quote inside it is doubled for that reason. For example, if only
    ''' RutDesde is filled, with "12345678-9", the result is " 'Where
    ''' (CAST(Substring(Rut,1,len(Rut)-2) AS INT) &gt;= ''12345678'') '". With no active filter the
    ''' result is " ''".
    ''' </summary>
    Private Function FormarFiltro() As String
        Dim filtro As String = ""
        With objform
            If .chkRangoCliente.Checked = True Then
                If .tbxRutDesde.Text.Trim <> "" Then

                    If .tbxRutDesde.Text.Trim.Length > 2 Then
                        ' The database strips the last two characters from the stored Rut and
                        ' casts the rest to INT, so ranges compare numerically: 9999999 sorts
                        ' below 10000000, which would not hold in text order. A quote typed by the
                        ' user becomes four quotes because the value sits inside the outer
                        ' literal.
                        filtro = "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) >= ''" & .tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2).Replace("'", "''''") & "'') "
                    End If
                End If
                If .tbxRutHasta.Text.Trim <> "" Then
                    If .tbxRutHasta.Text.Trim.Length > 2 Then
                        ' IIf adds "And " only when an earlier condition already exists, so the
                        ' first condition never starts with a connector.
                        filtro = filtro & IIf(filtro <> "", "And ", "") & "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) <= ''" & .tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2).Replace("'", "''''") & "'')"
                    End If
                End If
            End If


            If .chkRangoGuia.Checked = True Then
                If .tbxInicio.Text.Trim <> "" Then
                    ' CInt both validates and normalises the number, so "007" is written as 7 and
                    ' the guide number is placed in the SQL without quotes.
                    filtro = filtro & IIf(filtro <> "", "And ", "") & "(TBL_GUIA_ENCABEZADO.NRO_GUIA >= " & CInt(.tbxInicio.Text.Trim).ToString & ")"
                End If
                If .tbxFinal.Text.Trim <> "" Then
                    filtro = filtro & IIf(filtro <> "", "And ", "") & "(TBL_GUIA_ENCABEZADO.NRO_GUIA <= " & CInt(.tbxFinal.Text.Trim).ToString & ")"
                End If
            End If

            If .chkFechaEmision.Checked = True Then
                ' CONVERT style 112 gives yyyymmdd, and the picker value is formatted the same
                ' way, so comparing the strings gives date order and ignores the time of day. A
                ' row stamped late on the "Hasta" day therefore still matches.
                filtro = filtro & IIf(filtro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) >= ''" & Format(.dtpFemisionDesde.Value, "yyyyMMdd") & "'')"
                filtro = filtro & IIf(filtro <> "", "And ", "") & "(CONVERT(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) <= ''" & Format(.dtpFemisionHasta.Value, "yyyyMMdd") & "'')"
            End If
            If .chkFechaCompromiso.Checked = True Then
                filtro = filtro & IIf(filtro <> "", "And ", "") & "(CONVERT(CHAR(10),FEC_COMPROMISO,112) >= ''" & Format(.dtpFCompromisoDesde.Value, "yyyyMMdd") & "'')"
                filtro = filtro & IIf(filtro <> "", "And ", "") & "(CONVERT(CHAR(10),FEC_COMPROMISO,112) <= ''" & Format(.dtpFCompromisoHasta.Value, "yyyyMMdd") & "'')"
            End If
            If .chkEstado.Checked = True Then
                If .ddlEstado.SelectedIndex <> 0 Then
                    ' The selected index is written into the SQL as the ESTADO_GUIA value, so the
                    ' combo's item order must match the stored state codes. Index 0 adds no
                    ' condition at all.
                    filtro = filtro & IIf(filtro <> "", "And ", "") & "(TBL_GUIA_ENCABEZADO.ESTADO_GUIA = " & .ddlEstado.SelectedIndex.ToString & " or " & .ddlEstado.SelectedIndex.ToString & "=0)"
                End If
            End If
            ' An empty filter becomes the two-quote empty literal, so SelConsGuia still receives a
            ' well-formed SQL string.
            If filtro.Trim <> "" Then
                filtro = " 'Where " & filtro & "'"
            Else
                filtro = " ''"
            End If
            Return filtro
        End With
    End Function
    ''' <summary>
    ''' Columns are added by hand and bound through DataPropertyName, so they follow the field names
    ''' of the result set rather than their positions. Any exception raised while building them is
    ''' caught and not reported.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                Dim Colgrid2 As DataGridView = .dtgPrincipal

                Dim Colid As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
                Dim ColRut As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
                Dim ColNombreCliente As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
                Dim ColNumeroGuia As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
                Dim ColFechaEmision As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
                Dim ColDocumentoReferencia As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
                Dim ColFComp As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
                Dim Estado As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
                Dim Cantidadtotal As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
                Dim Cantidadpendiente As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn

                With Colid
                    .DataPropertyName = "Id"
                    .HeaderText = "Id"

                    .Width = 80
                    ' Hidden but still bound, so every row keeps its key for edit and delete.
                    .Visible = False
                    Colgrid2.Columns.Add(Colid)
                End With


                With ColRut
                    .DataPropertyName = "Rut"
                    .HeaderText = "Rut"
                    .Width = 120
                    .ReadOnly = True
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .Visible = True
                    Colgrid2.Columns.Add(ColRut)
                End With
                With ColNombreCliente
                    .DataPropertyName = "Razon_Social"
                    .HeaderText = "Nombre Cliente"
                    .Width = 200
                    .ReadOnly = True
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .Visible = True
                    Colgrid2.Columns.Add(ColNombreCliente)
                End With
                With ColNumeroGuia
                    .DataPropertyName = "NRO_GUIA"
                    .HeaderText = "Nro_Guia"
                    .Width = 60
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = True
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .Visible = True
                    Colgrid2.Columns.Add(ColNumeroGuia)
                End With
                With ColFechaEmision
                    .DataPropertyName = "Fecha"
                    .HeaderText = "Fecha Emisión"
                    .Width = 120
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = True
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .Visible = True
                    Colgrid2.Columns.Add(ColFechaEmision)
                End With
                With ColDocumentoReferencia
                    .DataPropertyName = "DOC_REFERENCIA"
                    .HeaderText = "Doc. Ref."
                    .Width = 60
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = True
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .Visible = True
                    Colgrid2.Columns.Add(ColDocumentoReferencia)
                End With
                With ColFComp
                    .DataPropertyName = "Fec_Compromiso"
                    .HeaderText = "Fecha Comp."
                    .Width = 130
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .ReadOnly = True
                    .Visible = True
                    Colgrid2.Columns.Add(ColFComp)
                End With
                With Estado
                    .DataPropertyName = "Estado"
                    .HeaderText = "Estado"
                    .Width = 50
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = True
                    .Visible = True
                    Colgrid2.Columns.Add(Estado)
                End With

                With Cantidadtotal
                    .DataPropertyName = "Total"
                    .HeaderText = "Cant. Total"
                    .Width = 60
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = True
                    .Visible = True
                    Colgrid2.Columns.Add(Cantidadtotal)
                End With


                With Cantidadpendiente
                    .DataPropertyName = "Pendiente"
                    .HeaderText = "Pend."
                    .Width = 50
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .ToolTipText = "Pendiente"
                    .ReadOnly = True
                    .Visible = True
                    Colgrid2.Columns.Add(Cantidadpendiente)
                End With

                .dtgPrincipal.DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                .dtgPrincipal.DefaultCellStyle.SelectionForeColor = Color.Black
                ' Stops users from adding or deleting rows directly in the grid, so removals only
                ' happen through evtEliminar and its database call.
                .dtgPrincipal.AllowUserToDeleteRows = False
                .dtgPrincipal.AllowUserToAddRows = False

            Catch exc As Exception

            End Try
        End With
    End Sub
    ''' <summary>
    ''' Restores the default filter state: all text boxes empty, the date pickers set to a very wide
    ''' range, the first item selected in both combos, and every filter checkbox off with its group
    ''' disabled to match.
    ''' </summary>
    Private Sub Limpiar()
        With objform

            .tbxRutDesde.Clear()

            .tbxFinal.Clear()
            .tbxInicio.Clear()

            ' The date strings are converted to Date using the current culture and are written day
            ' first. Because the range is so wide, ticking a date filter without touching the
            ' pickers still matches effectively every row.
            .dtpFemisionDesde.Value = "1-1-1900 "
            .dtpFemisionHasta.Value = "31-12-9998"
            .dtpFCompromisoDesde.Value = "1-1-1900 "
            .dtpFCompromisoHasta.Value = "31-12-9998"
            .ddlEstado.SelectedIndex = 0
            .tbxRutHasta.Clear()

            .tbxRutDesde.Focus()

            .ddlReporte.SelectedIndex = 0
            .ddlReporte.SelectedIndex = 0
            .chkRangoCliente.Checked = False
            .chkFechaEmision.Checked = False
            .chkRangoGuia.Checked = False
            .chkFechaCompromiso.Checked = False
            .chkEstado.Checked = False
            ' Each group's Enabled follows its checkbox, which has just been cleared, so every
            ' filter group starts out disabled.
            .grpRut.Enabled = .chkRangoCliente.Checked
            .grpFecha.Enabled = .chkFechaEmision.Checked
            .grpRangosGuias.Enabled = .chkRangoGuia.Checked
            .grpFechaCompromiso.Enabled = .chkFechaCompromiso.Checked
            .grpEstadoGuia.Enabled = .chkEstado.Checked
        End With
    End Sub
    ''' <summary>
    ''' Reads the same filter controls as FormarFiltro, but passes them to the report as separate
    ''' parameters. Each unused criterion is sent as "0" or 0. Unlike FormarFiltro, the RUTs are
    ''' sent as text after dropping the last two characters, without the CInt step.
    ''' </summary>
    Private Sub imprimir()
        With objform
            Dim Inicio_Guia As Integer = 0
            Dim Final_Guia As Integer = 0
            Dim RUT_Desde As String = "0"
            Dim RUT_Hasta As String = "0"
            Dim Fec_Desde As String = "0"
            Dim Fec_Hasta As String = "0"
            Dim Fec_Compr_Desde As String = "0"
            Dim Fec_Compr_Hasta As String = "0"
            Dim Estado As Integer = 0


            If .chkRangoCliente.Checked = True Then
                If .tbxRutDesde.Text.Trim.Length > 2 Then
                    RUT_Desde = .tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2)
                End If
                If .tbxRutHasta.Text.Trim.Length > 2 Then
                    RUT_Hasta = .tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2)
                End If
            End If
            If .chkRangoGuia.Checked = True Then
                If .tbxInicio.Text.Trim <> "" Then
                    ' CInt is not wrapped in a Try in this method, so non-numeric text here raises
                    ' its exception out of evtImprimir.
                    Inicio_Guia = CInt(.tbxInicio.Text.Trim)
                Else
                    Inicio_Guia = 0
                End If

                If .tbxFinal.Text.Trim <> "" Then
                    Final_Guia = CInt(.tbxFinal.Text.Trim)
                Else
                    Final_Guia = 0
                End If
            End If

            If .chkFechaEmision.Checked = True Then
                Fec_Desde = Format(.dtpFemisionDesde.Value, "yyyyMMdd")
                Fec_Hasta = Format(.dtpFemisionHasta.Value, "yyyyMMdd")
            End If

            If .chkFechaCompromiso.Checked = True Then
                Fec_Compr_Desde = Format(.dtpFCompromisoDesde.Value, "yyyyMMdd")
                Fec_Compr_Hasta = Format(.dtpFCompromisoHasta.Value, "yyyyMMdd")
            End If
            If .chkEstado.Checked = True Then
                If .ddlEstado.SelectedIndex <> 0 Then
                    ' Holds the selected index as the state code; it stays 0 when the state filter
                    ' is off or index 0 is chosen.
                    Estado = .ddlEstado.SelectedIndex
                End If

            End If
            ' Report index 0 fills and shows the summary report (paGuiaCons_rpt); any other index
            ' uses the detail report (paGuiaCargar_rpt).
            If .ddlReporte.SelectedIndex = 0 Then
                Dim frmreporte As frmReportes = New frmReportes()
                ' The nine arguments are passed in a fixed order: RUT range, guide range,
                ' issue-date range, commitment-date range, then state. A new frmReportes instance
                ' is created for each print.
                frmreporte.paGuiaCons_rptTableAdapter.Fill(frmreporte.dtsODBC.paGuiaCons_rpt, RUT_Desde, RUT_Hasta, Inicio_Guia, Final_Guia, Fec_Desde, Fec_Hasta, Fec_Compr_Desde, Fec_Compr_Hasta, Estado)
                frmreporte.rptGuiaConsResumido.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

                frmreporte.rptGuiaConsResumido.Visible = True

                frmreporte.Show()
            Else
                Dim frmreporte As frmReportes = New frmReportes()

                frmreporte.paGuiaCargar_rptTableAdapter.Fill(frmreporte.dtsODBC.paGuiaCargar_rpt, RUT_Desde, RUT_Hasta, Inicio_Guia, Final_Guia, Fec_Desde, Fec_Hasta, Fec_Compr_Desde, Fec_Compr_Hasta, Estado)
                frmreporte.rptViewGuia.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

                frmreporte.rptViewGuia.Visible = True

                frmreporte.Show()
            End If


        End With
    End Sub

#Region "Funciones y Eventos Datagridview"
    ''' <summary>
    ''' Loads the permission rows for the given menu and sets the New and Delete buttons from the
    ''' Escribir and Eliminar columns. Each row overwrites the previous one, so the last row
    ''' decides. If nothing is returned, the buttons keep their designer state.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim TblPermiso As New DataSet
            TblPermiso = clsBaseDatos.Cargar_Permiso(intMenu)

            If TblPermiso IsNot Nothing AndAlso TblPermiso.Tables(0).Rows.Count > 0 Then
                For Each r As DataRow In TblPermiso.Tables(0).Rows
                    .btnNuevo.Enabled = CBool(r("Escribir"))
                    .btnEliminar.Enabled = CBool(r("Eliminar"))
                Next
            End If


        End With
    End Sub
#End Region

#End Region

End Class
