' Shows a grid of programs with their programmed quantity, hung quantity and difference, and
' prints the same data as a report. The constructor builds the grid columns, loads data, resets
' the filter controls and shows the form. Later form events reload the grid through CargarForm.
' CargarForm passes the WHERE text built by FormarFiltro, plus a 0/1 difference flag, to
' clsBaseDatos.SelProgramaColgado. Printing applies the same criteria as numeric and date
' parameters to a report table adapter. The help search swaps program numbers with
' Cls_AyudaPrograma through the shared clsParametros.Id_Nro_Programa.
Imports System.Data

Public Class Cls_ProgramaColg
#Region "Declaracion de Variables"
    ''' <summary>
    ''' WithEvents is required for the Handles clauses below to bind to this form's events; the form
    ''' exists as soon as this class is constructed.
    ''' </summary>
    Private WithEvents objform As New Frm_ProgramaColg
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles
    Private _nombre_actual As String
    Private intId_Formulario
#End Region
#Region "Enumeradores"
    ''' <summary>
    ''' Values must match the integer that the form raises with evtAyudaBusqueda: 1 selects the
    ''' start box and 2 the end box.
    ''' </summary>
    Enum Busqueda
        RangoGuiaInicio = 1
        RangoGuiaHasta = 2
    End Enum
    Enum ESTADOGUIA
        todas = 0
        Abierta = 1
        Cerrada = 2
        Anulada = 3
    End Enum
    Enum ColGrid
        NRO_PROGRAMA = 0
        Id_Cliente = 1
        NRO_GUIA = 2
        RAZON_SOCIAL = 3
        IdGuia = 4
        DESCRIPCION = 5
        FECHA = 6
        CANTIDAD = 7
        FEC_COMPROMISO = 8
        ESTADO_GUIA = 9
        DOC_REFERENCIA = 10
    End Enum
#End Region
#Region "Eventos del Form"
    Sub New(ByVal frmPrincipal As Form, ByVal Id_formulario As Integer)
        With objform
            ' Columns are added before any DataSource is set, so the bound table fills these
            ' columns by DataPropertyName.
            Call ConfigurarGrilla()
            Me.intId_Formulario = Id_formulario
            Call CargarForm()
            ' Limpiar runs after the first load, so that load uses whatever the filter controls
            ' hold when the form is created.
            Call Limpiar()
            .Show(frmPrincipal)
        End With
    End Sub
    Private Sub evtFiltrar() Handles objform.evtFiltro
        Call CargarForm()
    End Sub
    ''' <summary>
    ''' Reloading after the reset leaves both checkboxes unchecked, so the reload sends the empty
    ''' filter " ''" and shows everything the query returns.
    ''' </summary>
    Private Sub evtLimpiar() Handles objform.evtLimpiar
        Call Limpiar()
        Call CargarForm()
    End Sub
    Private Sub evtCancelar() Handles objform.evtCancelar
        objform.Close()
    End Sub
    Private Sub evtImprimir() Handles objform.evtImprimir
        Dim frm_Prog_Disponible As New frmReportes

        With objform

            .btnImprimir.Enabled = False
            ' Zero and "0" are the values sent to the report for any criterion whose checkbox is
            ' off or whose box is blank.
            Dim dblinicio As Decimal = 0
            Dim dblFinal As Decimal = 0
            Dim strfecha_emision_desde As String = "0"
            Dim strfecha_emision_asta As String = "0"
            If .chkRangoGuia.Checked Then
                Try
                    ' CType to Decimal throws on non-numeric text; the catch re-enables the
                    ' button, which was disabled above, and aborts without printing.
                    If .tbxInicio.Text.Trim <> "" Then dblinicio = CType(.tbxInicio.Text.Trim, Decimal)
                    If .tbxFinal.Text.Trim <> "" Then dblFinal = CType(.tbxFinal.Text.Trim, Decimal)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    .btnImprimir.Enabled = True
                    Exit Sub
                End Try
            End If
            If .chkFechaEmision.Checked Then
                ' The text of the picker's first child control is read; empty text means no lower
                ' bound. Formatting as yyyyMMdd makes the string order match the date order.
                If .dtpFechaDesde.Controls(0).Text <> "" Then strfecha_emision_desde = Format(CDate(.dtpFechaDesde.Controls(0).Text), "yyyyMMdd")
                If .dtpFechaHasta.Controls(0).Text <> "" Then strfecha_emision_asta = Format(CDate(.dtpFechaHasta.Controls(0).Text), "yyyyMMdd")
            End If
            Dim contador As Integer = 0
            ' This is the same 0/1 flag that CargarForm sends, so the grid and the report agree on
            ' the difference option.
            If objform.chkDiferencia.Checked Then contador = 1
            frm_Prog_Disponible.paProgramaColgado_RptTableAdapter.Fill(frm_Prog_Disponible.dtsODBC.paProgramaColgado_Rpt, dblinicio, dblFinal, strfecha_emision_desde, strfecha_emision_asta, contador)

            frm_Prog_Disponible.rptProgramadoColgado.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            frm_Prog_Disponible.rptProgramadoColgado.Visible = True
            ' Show is non-modal, so the button is enabled again as soon as the report window
            ' opens.
            frm_Prog_Disponible.Show()
            .btnImprimir.Enabled = True

        End With
    End Sub
    ''' <summary>
    ''' Before the helper opens, the typed number is placed in clsParametros.Id_Nro_Programa. If the
    ''' box is blank, the previous shared value stays. Once the Cls_AyudaPrograma constructor
    ''' returns, the box is overwritten with whatever that shared field then holds.
    ''' </summary>
    Private Sub evtAyudaBusqueda(ByVal intBusqueda As Integer) Handles objform.evtAyudaBusqueda
        Dim objAyudaPrograma As Cls_AyudaPrograma
        With objform
            Select Case intBusqueda
                Case Busqueda.RangoGuiaInicio
                    Try
                        If .tbxInicio.Text.Trim <> "" Then
                            ' CInt throws on text that is not an integer or is out of Integer
                            ' range; the message is shown and the helper is not opened.
                            clsParametros.Id_Nro_Programa = CInt(.tbxInicio.Text.Trim)
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        Exit Sub
                    End Try
                    objAyudaPrograma = New Cls_AyudaPrograma(objform)
                    .tbxInicio.Text = clsParametros.Id_Nro_Programa.ToString
                    .tbxInicio.Focus()
                Case Busqueda.RangoGuiaHasta
                    Try
                        If .tbxFinal.Text.Trim <> "" Then
                            clsParametros.Id_Nro_Programa = CInt(.tbxFinal.Text.Trim)
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        Exit Sub
                    End Try
                    objAyudaPrograma = New Cls_AyudaPrograma(objform)
                    .tbxFinal.Text = clsParametros.Id_Nro_Programa.ToString
                    .tbxFinal.Focus()
            End Select
        End With
    End Sub


#End Region
#Region "Procedimientos del Form"

    ''' <summary>
    ''' There are three outcomes. Rows returned make the grid read-only and enable printing. An
    ''' empty table is still bound, so the headers remain but printing is disabled. A Nothing result
    ''' clears the grid and shows the failure message. Any exception, including a bad number in
    ''' FormarFiltro, is shown as a message.
    ''' </summary>
    Private Sub CargarForm()
        With objform
            Try
                Dim Ds_Formularios As New DataSet
                Dim strFiltro As String = FormarFiltro()
                Dim intDiferencia As Integer = 0
                If objform.chkDiferencia.Checked Then intDiferencia = 1
                Ds_Formularios = clsBaseDatos.SelProgramaColgado(strFiltro, intDiferencia)
                If Not Ds_Formularios Is Nothing Then
                    ' Only the first table of the returned DataSet is used.
                    If Ds_Formularios.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = Ds_Formularios.Tables(0)
                        .btnImprimir.Enabled = True
                    Else
                        .dtgPrincipal.DataSource = Ds_Formularios.Tables(0)
                        .btnImprimir.Enabled = False
                    End If
                Else
                    .dtgPrincipal.DataSource = Nothing
                    .btnImprimir.Enabled = False
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Nine bound columns are built. Headers and widths are fixed here, and the Fill columns share
    ''' the leftover width.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        Dim col As DataGridViewTextBoxColumn
        With objform
            Try
                With .dtgPrincipal

                    col = New DataGridViewTextBoxColumn
                    With col
                        .DataPropertyName = "NRO_PROGRAMA" : .HeaderText = "N° Prog." : .Width = 60 : .ReadOnly = True : .Visible = True : .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With : .Columns.Add(col)
                    col = New DataGridViewTextBoxColumn
                    With col
                        .DataPropertyName = "Nombre_Fantasia" : .HeaderText = "Cliente" : .Width = 120 : .ReadOnly = True : .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill : .Visible = True
                    End With : .Columns.Add(col)

                    col = New DataGridViewTextBoxColumn
                    With col
                        .DataPropertyName = "NRO_GUIA" : .HeaderText = "N° Guia" : .Width = 65 : .ReadOnly = True : .Visible = True : .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With : .Columns.Add(col)
                    col = New DataGridViewTextBoxColumn
                    With col
                        .DataPropertyName = "Descripcion" : .HeaderText = "Producto" : .Width = 150 : .ReadOnly = True : .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill : .Visible = True
                    End With : .Columns.Add(col)
                    col = New DataGridViewTextBoxColumn
                    With col
                        .DataPropertyName = "CANTIDAD" : .HeaderText = "Cant. Progamada" : .Width = 65 : .ReadOnly = True : .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight : .Visible = True
                    End With : .Columns.Add(col)
                    col = New DataGridViewTextBoxColumn
                    With col
                        .DataPropertyName = "CANT_COLGADO" : .HeaderText = "Cant. Colgada" : .Width = 65 : .ReadOnly = True : .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight : .Visible = True
                    End With : .Columns.Add(col)
                    col = New DataGridViewTextBoxColumn
                    With col
                        .DataPropertyName = "DIFERENCIA" : .HeaderText = "Dif." : .Width = 65 : .ReadOnly = True : .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight : .Visible = True
                    End With : .Columns.Add(col)
                    col = New DataGridViewTextBoxColumn
                    With col
                        ' The dd-MM-yyyy format only takes effect when the bound Fecha value is a
                        ' date type.
                        .DataPropertyName = "Fecha" : .HeaderText = "Fecha" : .Width = 80 : .ReadOnly = True : .DefaultCellStyle.Format = "dd-MM-yyyy" : .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter : .Visible = True
                    End With : .Columns.Add(col)
                    col = New DataGridViewTextBoxColumn
                    With col
                        .DataPropertyName = "DOC_REFERENCIA" : .HeaderText = "Doc. Ref." : .Width = 65 : .ReadOnly = True : .Visible = True : .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With : .Columns.Add(col)

                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black

                    ' Row add and delete are blocked, so the grid shows query results only.
                    .AllowUserToDeleteRows = False
                    .AllowUserToAddRows = False

                End With
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Both checkboxes are unchecked before the group boxes copy their state, so both filter groups
    ''' end up disabled.
    ''' </summary>
    Private Sub Limpiar()
        With objform
            .tbxFinal.Clear()
            .tbxInicio.Clear()
            .chkFechaEmision.Checked = False
            .chkRangoGuia.Checked = False
            ' Blanking the inner text is what FormarFiltro and evtImprimir read as "no date
            ' bound".
            .dtpFechaDesde.Controls(0).Text = ""
            .dtpFechaHasta.Controls(0).Text = ""
            .grpFecha.Enabled = .chkFechaEmision.Checked
            .grpRangosGuias.Enabled = .chkRangoGuia.Checked
            .tbxInicio.Focus()
        End With

    End Sub
    ''' <summary>
    ''' Builds each active condition and joins them with "And ". The result is wrapped as a quoted
    ''' literal, which is why the date quotes are doubled. For example, start 10 and end 20 give "
    ''' 'Where (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA &gt;= 10)And
    ''' (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA &lt;= 20)'".
    ''' </summary>
    Private Function FormarFiltro() As String
        Dim strfiltro As String
        With objform
            strfiltro = ""
            If .chkRangoGuia.Checked Then
                If .tbxInicio.Text.Trim <> "" Then
                    strfiltro += IIf(strfiltro <> "", "And ", "")
                    ' CLng rejects non-numeric text with an exception that CargarForm catches.
                    ' Round-tripping the text through a Long means only digits reach the SQL
                    ' string.
                    strfiltro += "(TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA >= " + CLng(.tbxInicio.Text.Trim).ToString + ")"
                End If
                If .tbxFinal.Text.Trim <> "" Then
                    strfiltro += IIf(strfiltro <> "", "And ", "")
                    strfiltro += "(TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA <= " + CLng(.tbxFinal.Text.Trim).ToString + ")"
                End If
            End If
            If .chkFechaEmision.Checked Then
                If .dtpFechaDesde.Controls(0).Text <> "" Then
                    strfiltro += IIf(strfiltro <> "", "And ", "")
                    ' CONVERT style 112 yields yyyyMMdd, the same shape as the Format output, so
                    ' the comparison is by date order on strings.
                    strfiltro += "(CONVERT(CHAR(10),TBL_PROGRAMA_ENCABEZADO.FECHA,112) >= ''" + Format(CDate(.dtpFechaDesde.Controls(0).Text), "yyyyMMdd") + "'')"
                End If
                If .dtpFechaHasta.Controls(0).Text <> "" Then
                    strfiltro += IIf(strfiltro <> "", "And ", "")
                    strfiltro += "(CONVERT(CHAR(10),TBL_PROGRAMA_ENCABEZADO.FECHA,112) <= ''" + Format(CDate(.dtpFechaHasta.Controls(0).Text), "yyyyMMdd") + "'')"
                End If
            End If
            ' With no active condition the result is " ''", an empty quoted literal, rather than a
            ' blank string.
            If strfiltro.Trim <> "" Then
                strfiltro = " 'Where " + strfiltro + "'"
            Else
                strfiltro = " ''"
            End If
        End With
        Return strfiltro
    End Function
#End Region

End Class
