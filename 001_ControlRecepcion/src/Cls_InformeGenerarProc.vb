''' <summary>
''' Drives a report screen for process records: it opens a form, reads its filter controls, and
''' shows the matching rows in a grid or sends them to a printable report. The form raises events
''' for filter, clear, cancel, print and two help lookups, and the handlers here rebuild a WHERE
''' clause from whichever filters are checked. CargarForm passes FormarFiltro's quoted-literal
''' clause to clsBaseDatos.SelInformeGenerarProc, while imprimir passes FormarFiltroImprimir's plain
''' clause to a report table adapter, so the two builders must stay in step. Help lookups exchange
''' the chosen RUT or guide number through the shared clsParametros fields.
''' </summary>
Public Class Cls_InformeGenerarProc

    Private WithEvents objform As New Frm_InformeGenerarProc
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles

    Dim _nombre_actual As String


    Public Enum ESTADOGUIA
        todas
        Abierta
        Cerrada
        Anulada
    End Enum

    Public Enum ColGrid
        Id = 0
        Rut = 1
        NombreCliente = 2
        N_Guia = 3
        FechaE = 4
        FechaComp = 5
        Cantidad = 6
        Estado = 7

    End Enum

    Public Enum BusquedaGuia
        Desde = 1
        Hasta = 2
    End Enum
    Public Enum BusquedaCliente
        Desde = 1
        Hasta = 2
    End Enum

    ''' <summary>
    ''' The order matters: Limpiar unchecks every filter so the first load runs with an empty filter
    ''' and lists all rows, and ConfigurarGrilla adds the bound columns before CargarForm sets the
    ''' first DataSource. The form is shown modeless, owned by frmPrincipal.
    ''' </summary>
    Public Sub New(ByVal frmPrincipal As Form)
        Limpiar()
        ConfigurarGrilla()
        CargarForm()
        objform.Show(frmPrincipal)
    End Sub
    Private Sub evtFiltrar() Handles objform.evtFiltro
        CargarForm()
    End Sub

    ''' <summary>
    ''' Reloads after clearing so the grid returns to the unfiltered list instead of keeping the
    ''' last filtered result.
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
            Call imprimir()
        End With
    End Sub

#Region "AyudaCliente"

    ''' <summary>
    ''' intBusqueda selects which RUT box the lookup serves (BusquedaCliente values 1 and 2). The
    ''' box's RUT, minus its last two characters, seeds clsParametros.str_PorRut; once the
    ''' Cls_AyudaCliente object is created, whatever str_PorRut then holds is written back into the
    ''' box. If the box is too short or not numeric before the last two characters, str_PorRut keeps
    ''' its previous value.
    ''' </summary>
    Private Sub evtAyudaBusquedaCLiente(ByVal intBusqueda As Integer) Handles objform.evtAyudaBusquedaCliente
        With objform

            Select Case intBusqueda
                Case BusquedaCliente.Desde
                    ' The branch runs only when the form's Name equals the msgInformeGenerarProc
                    ' resource string; otherwise the event does nothing.
                    Select Case objform.Name
                        Case (My.Resources.msgFormulario.msgInformeGenerarProc)
                            ' Example: "0012345678-9" has length 12; Substring(0, 10) gives
                            ' "0012345678", and CInt then CStr store it as "12345678".
                            If .tbxRutDesde.Text.Trim.Length > 2 AndAlso IsNumeric(.tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2)) Then clsParametros.str_PorRut = CStr(CInt(.tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2)))
                            Dim frm As New Cls_AyudaCliente(objform, 1) 'Por RUT
                            .tbxRutDesde.Text = clsParametros.str_PorRut
                            .tbxRutDesde.Focus()
                    End Select
                Case BusquedaCliente.Hasta
                    Select Case objform.Name
                        Case (My.Resources.msgFormulario.msgInformeGenerarProc)
                            If .tbxRutHasta.Text.Trim.Length > 2 AndAlso IsNumeric(.tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2)) Then clsParametros.str_PorRut = CStr(CInt(.tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2)))
                            Dim frm As New Cls_AyudaCliente(objform, 1) 'Por RUT
                            .tbxRutHasta.Text = clsParametros.str_PorRut.ToString
                            .tbxRutHasta.Focus()
                    End Select
            End Select
        End With
    End Sub

#End Region

#Region "AyudaGuia"

    ''' <summary>
    ''' Same exchange as the client lookup but through clsParametros.Nro_Guia: a non-empty box seeds
    ''' it with CInt of its text, and after Cls_AyudaGuia is created the current Nro_Guia is written
    ''' back as text. An empty box leaves the previous Nro_Guia in place, so the box can receive a
    ''' number from an earlier lookup.
    ''' </summary>
    Private Sub evtAyudaBusquedaGuia(ByVal intBusqueda As Integer) Handles objform.evtAyudaBusquedaGuia
        With objform

            Select Case intBusqueda
                Case BusquedaGuia.Desde
                    Select Case objform.Name
                        Case (My.Resources.msgFormulario.msgInformeGenerarProc)
                            If .tbxInicio.Text.Trim <> "" Then clsParametros.Nro_Guia = CInt(.tbxInicio.Text.Trim)
                            Dim frm As New Cls_AyudaGuia(objform, 1, 0)
                            .tbxInicio.Text = clsParametros.Nro_Guia.ToString
                            .tbxInicio.Focus()
                    End Select
                Case BusquedaGuia.Hasta
                    Select Case objform.Name
                        Case (My.Resources.msgFormulario.msgInformeGenerarProc)
                            If .tbxFinal.Text.Trim <> "" Then clsParametros.Nro_Guia = CInt(.tbxFinal.Text.Trim)
                            Dim frm As New Cls_AyudaGuia(objform, 1, 0)
                            .tbxFinal.Text = clsParametros.Nro_Guia.ToString
                            .tbxFinal.Focus()
                    End Select
            End Select
        End With
    End Sub

#End Region

    ''' <summary>
    ''' Rebinds the grid from SelInformeGenerarProc with the current filter. There are three
    ''' outcomes: rows found (grid read-only, print enabled), an empty table (still bound so the
    ''' headers remain, print disabled), or Nothing (grid cleared, print disabled, generic error
    ''' message). FormarFiltro runs inside the Try, so a guide number that makes CLng throw ends
    ''' here with the exception text shown.
    ''' </summary>
    Private Sub CargarForm()
        With objform
            Try
                Dim ds As New DataSet
                Dim strfiltro As String = FormarFiltro()
                ds = clsBaseDatos.SelInformeGenerarProc(strfiltro)
                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = ds.Tables(0)
                        .btnImprimir.Enabled = True
                    Else
                        .dtgPrincipal.DataSource = ds.Tables(0)
                        .btnImprimir.Enabled = False
                    End If
                Else
                    .dtgPrincipal.DataSource = Nothing
                    .btnImprimir.Enabled = False
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                .dtgPrincipal.DataSource = Nothing
                .btnImprimir.Enabled = False
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Builds the WHERE clause as a quoted SQL string literal, so every quote inside it is doubled
    ''' once: value delimiters appear as '' and an apostrophe typed in a RUT box becomes ''''
    ''' (doubled for the value, doubled again for the enclosing literal). Only checked groups with
    ''' non-empty boxes contribute, joined with "And ". Example: RUT from "12345678-9" and guide
    ''' from 100 give " 'Where (CAST(Substring(Rut,1,len(Rut)-2) AS INT) &gt;= ''12345678'') And
    ''' (TBL_PROCESO_EXPRESS.Doc_Ref &gt;= 100)'". With no conditions the result is " ''", an empty
    ''' literal.
    ''' </summary>
    Private Function FormarFiltro() As String
        Dim filtro As String
        With objform
            filtro = ""
            If .chkRangoCliente.Checked Then
                If .tbxRutDesde.Text.Trim <> "" Then
                    ' A RUT of two characters or fewer adds no condition. The last two characters
                    ' are dropped both from the typed value and from the Rut column ("-9" in
                    ' "12345678-9"), so only the numeric body is compared.
                    If .tbxRutDesde.Text.Trim.Length > 2 Then
                        filtro = "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) >= ''" & (.tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2)).Replace("'", "''''") & "'') "
                    End If
                End If
                If .tbxRutHasta.Text.Trim <> "" Then
                    If .tbxRutHasta.Text.Trim.Length > 2 Then
                        filtro = filtro & IIf(filtro = "", "", "And ") & "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) <= ''" & (.tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2)).Replace("'", "''''") & "'')"
                    End If
                End If
            End If
            If .chkRangoGuia.Checked Then
                If .tbxInicio.Text.Trim <> "" Then
                    ' Guide bounds are inserted as unquoted numbers; CLng throws on text that is
                    ' not numeric.
                    filtro = filtro & IIf(filtro = "", "", "And ") & "(TBL_PROCESO_EXPRESS.Doc_Ref >= " & CLng(.tbxInicio.Text.Trim) & ")"
                End If
                If .tbxFinal.Text.Trim <> "" Then
                    filtro = filtro & IIf(filtro = "", "", "And ") & "(TBL_PROCESO_EXPRESS.Doc_Ref <= " & CLng(.tbxFinal.Text.Trim) & ")"
                End If
            End If
            If .chkFechaEmision.Checked Then
                ' Style 112 renders the date as yyyymmdd, matching Format "yyyyMMdd", so the text
                ' comparison follows date order and ignores time of day, and both bounds include
                ' their whole day. Both bounds are added whenever the box is checked, so a Desde
                ' later than Hasta yields no rows.
                filtro = filtro & IIf(filtro = "", "", "And ") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) >= ''" & Format(.dtpIngresoDesde.Value, "yyyyMMdd") & "'')"
                filtro = filtro & IIf(filtro = "", "", "And ") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) <= ''" & Format(.dtpFIngresoHasta.Value, "yyyyMMdd") & "'')"
            End If
            If filtro.Trim <> "" Then
                filtro = " 'Where " & filtro & "'"
            Else
                filtro = " ''"
            End If
        End With
        Return filtro
    End Function

    ''' <summary>
    ''' Applies the same conditions as FormarFiltro, but returns the bare clause (" Where ..." or an
    ''' empty string), which goes to the report table adapter as a parameter value, so quotes are
    ''' doubled only once. A change to one builder needs the matching change in the other, or the
    ''' printout and the grid will disagree.
    ''' </summary>
    Private Function FormarFiltroImprimir() As String
        Dim filtro As String
        With objform
            filtro = ""
            If .chkRangoCliente.Checked Then
                If .tbxRutDesde.Text.Trim <> "" Then
                    If .tbxRutDesde.Text.Trim.Length > 2 Then
                        filtro = "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) >= '" & (.tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2)).Replace("'", "''") & "') "
                    End If
                End If
                If .tbxRutHasta.Text.Trim <> "" Then
                    If .tbxRutHasta.Text.Trim.Length > 2 Then
                        filtro = filtro & IIf(filtro = "", "", "And ") & "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) <= '" & (.tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2)).Replace("'", "''") & "')"
                    End If
                End If
            End If
            If .chkRangoGuia.Checked Then
                If .tbxInicio.Text.Trim <> "" Then
                    filtro = filtro & IIf(filtro = "", "", "And ") & "(TBL_PROCESO_EXPRESS.Doc_Ref >= " & CLng(.tbxInicio.Text.Trim) & ")"
                End If
                If .tbxFinal.Text.Trim <> "" Then
                    filtro = filtro & IIf(filtro = "", "", "And ") & "(TBL_PROCESO_EXPRESS.Doc_Ref <= " & CLng(.tbxFinal.Text.Trim) & ")"
                End If
            End If
            If .chkFechaEmision.Checked Then
                filtro = filtro & IIf(filtro = "", "", "And ") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) >= '" & Format(.dtpIngresoDesde.Value, "yyyyMMdd") & "')"
                filtro = filtro & IIf(filtro = "", "", "And ") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) <= '" & Format(.dtpFIngresoHasta.Value, "yyyyMMdd") & "')"
            End If
            If filtro.Trim <> "" Then
                filtro = " Where " & filtro & ""
            Else
                filtro = ""
            End If
        End With
        Return filtro
    End Function

    ''' <summary>
    ''' Defines the eight bound columns. Each DataPropertyName must match a column name in the table
    ''' returned by SelInformeGenerarProc, or that column stays empty. Producto uses Fill, so it
    ''' takes the width left over by the fixed 70 and 150 columns and the auto-sized Fecha.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try

                With .dtgPrincipal
                    Dim ColFecha As New DataGridViewTextBoxColumn
                    Dim ColDoc_Ref As New DataGridViewTextBoxColumn
                    Dim ColCliente As New DataGridViewTextBoxColumn
                    Dim ColNum_Guia As New DataGridViewTextBoxColumn
                    Dim ColProducto As New DataGridViewTextBoxColumn
                    Dim ColNum_Programa As New DataGridViewTextBoxColumn
                    Dim ColCantidadColgado As New DataGridViewTextBoxColumn
                    Dim ColCantidadDescolgado As New DataGridViewTextBoxColumn

                    With ColFecha
                        .DataPropertyName = "Fecha"
                        .HeaderText = "Fecha"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                        ' The format applies only when the bound value is a date; text values are
                        ' shown as they arrive.
                        .DefaultCellStyle.Format = "dd-MM-yyyy"
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(ColFecha)

                    With ColDoc_Ref
                        .DataPropertyName = "Doc_Ref"
                        .HeaderText = "Doc. Ref"
                        .Width = 70
                        .ToolTipText = "Documento Referencia"
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColDoc_Ref)

                    With ColCliente
                        .DataPropertyName = "Cliente"
                        .HeaderText = "Cliente"
                        .Width = 150
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(ColCliente)


                    With ColNum_Guia
                        .DataPropertyName = "NRO_GUIA"
                        .HeaderText = "Nro.Guía"
                        .ToolTipText = "Número de Guía"
                        .Width = 70
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColNum_Guia)

                    With ColProducto
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Producto"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(ColProducto)

                    With ColNum_Programa
                        .DataPropertyName = "NRO_PROGRAMA"
                        .HeaderText = "Nro.Prog."
                        .ToolTipText = "Número de Programa"
                        .Width = 70
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColNum_Programa)

                    With ColCantidadColgado
                        .DataPropertyName = "Cant_Colgado"
                        .HeaderText = "Cant.Colg."
                        .ToolTipText = "Cantidad de Colgado"
                        .Width = 70
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColCantidadColgado)

                    With ColCantidadDescolgado
                        .DataPropertyName = "Cant_Descolgado"
                        .HeaderText = "Cant. Descolg."
                        .Width = 70
                        .ToolTipText = "Cantidad de Descolgado"
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColCantidadDescolgado)

                    objform.dtgPrincipal.AllowUserToDeleteRows = False
                    objform.dtgPrincipal.AllowUserToAddRows = False
                    objform.dtgPrincipal.DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    objform.dtgPrincipal.DefaultCellStyle.SelectionForeColor = Color.Black
                End With
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Clears the range boxes and unchecks all three filters, then disables each group to match its
    ''' box. The date pickers keep their values but are ignored while chkFechaEmision is unchecked.
    ''' </summary>
    Private Sub Limpiar()
        With objform
            .tbxRutDesde.Clear()
            .tbxFinal.Clear()
            .tbxInicio.Clear()
            .tbxRutHasta.Clear()

            .chkRangoCliente.Checked = False
            .chkFechaEmision.Checked = False
            .chkRangoGuia.Checked = False

            .grpRut.Enabled = .chkRangoCliente.Checked
            .grpFecha.Enabled = .chkFechaEmision.Checked
            .grpRangosGuias.Enabled = .chkRangoGuia.Checked
        End With
    End Sub

    ''' <summary>
    ''' Re-queries from the filter controls instead of printing the grid, so edits made after the
    ''' last Filtrar appear in the report but not in the grid. The print button stays disabled from
    ''' the start of the Fill until the report form has been shown.
    ''' </summary>
    Private Sub imprimir()
        With objform
            .btnImprimir.Enabled = False
            Dim strFiltro As String = FormarFiltroImprimir()
            Dim frmr As New frmReportes

            frmr.paInformeGenerarProceso_RptTableAdapter.Fill(frmr.dtsODBC.paInformeGenerarProceso_Rpt, strFiltro)
            ' PrintLayout shows the report paginated as it will print.
            frmr.rptInformeResumido.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            frmr.rptInformeResumido.Visible = True
            frmr.Show()
            .btnImprimir.Enabled = True
        End With
    End Sub

End Class
