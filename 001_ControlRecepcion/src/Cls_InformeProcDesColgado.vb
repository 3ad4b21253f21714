' Drives the report form Frm_InformeProcDesColgado. It builds the grid columns, turns the form's
' checkboxes and text boxes into a SQL WHERE text, loads the matching rows through CLS_BaseDatos,
' and opens a printable report with the same criteria. The constructor runs Limpiar,
' ConfigurarGrilla and CargarForm in that order before showing the form. After that, the form's
' events drive everything: filter reloads, clear resets the criteria and reloads, and print builds
' a second filter and fills the report. The two filter builders read the same controls but quote
' differently, because one result is sent as a quoted string literal and the other is used as is.
Imports System.Data.SqlClient
Public Class Cls_InformeProcDesColgado
#Region "Propiedades"

    Public Enum BusquedaGuia
        Desde = 1
        Hasta = 2
    End Enum
    Public Enum BusquedaCliente
        Desde = 1
        Hasta = 2
    End Enum
    ''' <summary>
    ''' WithEvents is required for the Handles clauses below. The form is created together with this
    ''' controller, and every method works on this one instance.
    ''' </summary>
    Private WithEvents objform As New Frm_InformeProcDesColgado

    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles


    Private _nombre_actual As String
#End Region

    Public Enum ColGrid
        Id
        Rut
        NombreCliente
        N_Guia
        FechaE
        FechaComp
        Cantidad
        Estado
    End Enum

    Public Enum ESTADOGUIA
        todas = 0
        Abierta
        Cerrada
        Anulada
    End Enum

    ''' <summary>
    ''' Limpiar runs first so both checkboxes are unticked. FormarFiltro then yields "''" and the
    ''' first load is unfiltered. The columns are added before any DataSource is set.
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
    ''' The reset must come before the reload, or the grid would still show rows for the old
    ''' criteria.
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
    ''' intBusqueda is expected to be 1 or 2, matching BusquedaCliente. Any other value, or a form
    ''' whose Name differs from the resource string, does nothing.
    ''' </summary>
    Private Sub evtAyudaBusquedaCLiente(ByVal intBusqueda As Integer) Handles objform.evtAyudaBusquedaCliente
        Dim clsFrmAyudaClientes As Cls_AyudaCliente
        With objform
            Select Case intBusqueda
                Case BusquedaCliente.Desde
                    Select Case objform.Name
                        Case My.Resources.msgFormulario.msgInformeProduccionProcDescolgado
                            If Not (.tbxRutDesde.Text.Trim.Length > 2 AndAlso IsNumeric(.tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2))) Then
                            Else
                                ' Only the RUT body without its last two characters goes to the
                                ' lookup, and only when it is numeric, as CInt needs.
                                clsParametros.str_PorRut = CInt(.tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2))
                            End If
                            ' Both bounds open the lookup with 1. Afterwards the box is
                            ' overwritten with whatever clsParametros.str_PorRut holds, and focus
                            ' goes back to it.
                            clsFrmAyudaClientes = New Cls_AyudaCliente(objform, 1)
                            .tbxRutDesde.Text = clsParametros.str_PorRut
                            .tbxRutDesde.Focus()
                    End Select

                Case BusquedaCliente.Hasta
                    Select Case objform.Name
                        Case My.Resources.msgFormulario.msgInformeProduccionProcDescolgado
                            If Not (.tbxRutHasta.Text.Trim.Length > 2 AndAlso IsNumeric(.tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2))) Then
                            Else
                                clsParametros.str_PorRut = CInt(.tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2))
                            End If
                            ' Same pattern for the upper bound. The typed value reaches str_PorRut
                            ' only if it has more than two characters and a numeric body.
                            clsFrmAyudaClientes = New Cls_AyudaCliente(objform, 1)
                            .tbxRutHasta.Text = clsParametros.str_PorRut.ToString
                            .tbxRutHasta.Focus()
                    End Select
            End Select
        End With
    End Sub

#Region "Metodos"

    ''' <summary>
    ''' Loads the grid with the current filter. There are three outcomes: rows found binds them
    ''' read-only and enables printing; an empty table is still bound, so old rows disappear, but
    ''' printing stays off; and Nothing from the data layer clears the grid and shows an error
    ''' message.
    ''' </summary>
    Private Sub CargarForm()

        With objform
            ' Any exception raised inside is caught and ignored. The grid and the print button
            ' then keep their previous state.
            Try
                Dim dst As New DataSet
                Dim Filtro As String = FormarFiltro()


                dst = clsBaseDatos.SelInformeProcDesColgado(Filtro)

                If Not dst Is Nothing Then
                    If dst.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = dst.Tables(0)
                        .btnImprimir.Enabled = True
                    Else
                        .dtgPrincipal.DataSource = dst.Tables(0)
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
    ''' Builds the filter as text that is itself a SQL string literal, so every quote inside it is
    ''' doubled. For example, Desde "12345678-9" has its last two characters dropped, giving
    ''' (CAST(Substring(Rut,1,len(Rut)-2) AS INT) &gt;= ''12345678''). A quote typed by the user
    ''' becomes four quotes.
    ''' </summary>
    Private Function FormarFiltro() As String
        Dim frm As Frm_InformeProcDesColgado = objform
        FormarFiltro = ""
        'Rut
        With frm
            ' The RUT range applies only when its checkbox is ticked.
            If .chkRangoCliente.Checked Then
                ' The bounds are compared as numbers, so "9" sorts before "10000000".
                If .tbxRutDesde.Text.Trim <> "" Then
                    ' A box with two characters or fewer is ignored, which leaves that bound open.
                    If .tbxRutDesde.Text.Trim.Length > 2 Then
                        FormarFiltro = "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) >= ''" & .tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2).Replace("'", "''''") & "'') "
                    End If
                End If
                If .tbxRutHasta.Text.Trim <> "" Then
                    If .tbxRutHasta.Text.Trim.Length > 2 Then
                        ' IIf adds "And " only when a clause already exists, so either bound can
                        ' stand alone.
                        FormarFiltro = FormarFiltro & IIf(Not FormarFiltro = "", "And ", "") & "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) <= ''" & .tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2).Replace("'", "''''") & "'')"
                    End If
                End If
            End If
            'Fecha Emision
            If .chkFechaEmision.Checked Then
                ' Style 112 renders the stored date as yyyymmdd, and Format gives the picker value
                ' the same shape. Comparing the strings therefore works like comparing whole days,
                ' and both ends are inclusive, so rows on the Hasta day are included.
                FormarFiltro = FormarFiltro & IIf(Not FormarFiltro = "", "And ", "") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) >= ''" & Format(.dtpIngresoDesde.Value, "yyyyMMdd") & "'')"
                FormarFiltro = FormarFiltro & IIf(Not FormarFiltro = "", "And ", "") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) <= ''" & Format(.dtpFIngresoHasta.Value, "yyyyMMdd") & "'')"
            End If

            If Not FormarFiltro.Trim = "" Then
                ' The result is either " 'Where ...'" or "''", an empty literal, so the callee
                ' always receives a quoted argument.
                FormarFiltro = " 'Where " & FormarFiltro & "'"
            Else : FormarFiltro = "''"
            End If
        End With

    End Function

    ''' <summary>
    ''' Reads the same controls as FormarFiltro but doubles quotes only once and adds no outer
    ''' quotes. The result goes straight to the report adapter's Fill. The same Desde example gives
    ''' &gt;= '12345678'.
    ''' </summary>
    Private Function FormarFiltroImprimir() As String
        Dim frm As Frm_InformeProcDesColgado = objform
        FormarFiltroImprimir = ""
        'Rut
        With frm
            If .chkRangoCliente.Checked Then
                If .tbxRutDesde.Text.Trim <> "" Then
                    If .tbxRutDesde.Text.Trim.Length > 2 Then
                        FormarFiltroImprimir = "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) >= '" & .tbxRutDesde.Text.Trim.Substring(0, .tbxRutDesde.Text.Trim.Length - 2).Replace("'", "''") & "') "
                    End If
                End If
                If .tbxRutHasta.Text.Trim <> "" Then
                    If .tbxRutHasta.Text.Trim.Length > 2 Then
                        FormarFiltroImprimir = FormarFiltroImprimir & IIf(Not FormarFiltroImprimir = "", "And ", "") & "(CAST(Substring(Rut,1,len(Rut)-2) AS INT) <= '" & .tbxRutHasta.Text.Trim.Substring(0, .tbxRutHasta.Text.Trim.Length - 2).Replace("'", "''") & "')"
                    End If
                End If
            End If
            'Fecha Emision
            If .chkFechaEmision.Checked Then
                FormarFiltroImprimir = FormarFiltroImprimir & IIf(Not FormarFiltroImprimir = "", "And ", "") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) >= '" & Format(.dtpIngresoDesde.Value, "yyyyMMdd") & "')"
                FormarFiltroImprimir = FormarFiltroImprimir & IIf(Not FormarFiltroImprimir = "", "And ", "") & "(CONVERT(CHAR(10),TBL_PROCESO_EXPRESS.Fecha,112) <= '" & Format(.dtpFIngresoHasta.Value, "yyyyMMdd") & "')"
            End If

            If Not FormarFiltroImprimir.Trim = "" Then
                ' With nothing ticked the result is an empty string, not "''", so no WHERE clause
                ' is added.
                FormarFiltroImprimir = " Where " & FormarFiltroImprimir & ""
            Else : FormarFiltroImprimir = ""

            End If


        End With


    End Function

    ''' <summary>
    ''' Adds one read-only text column per result field, bound by DataPropertyName: Fecha, Doc_Ref,
    ''' Cliente, DESCRIPCION, Cant_Descolgado, Kilo, Viga and NombreUsuario. Only the constructor
    ''' calls it; a second call would add every column again.
    ''' </summary>
    Private Sub ConfigurarGrilla()

        With objform
            Try

                With .dtgPrincipal

                    Dim Colecha As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim ColDocRef As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim ColCliente As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim ColProducto As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim ColCant As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim ColKilo As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim ColViga As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim ColUsuario As New System.Windows.Forms.DataGridViewTextBoxColumn

                    With Colecha
                        .DataPropertyName = "Fecha"
                        .HeaderText = "Fecha"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                        ' Shows the date as day-month-year, whatever time part the value carries.
                        .DefaultCellStyle.Format = "dd-MM-yyyy"
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(Colecha)

                    With ColDocRef
                        .DataPropertyName = "Doc_Ref"
                        .HeaderText = "Doc. Ref"
                        .Width = 70
                        .ToolTipText = "Documento Referencia"
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(ColDocRef)

                    With ColCliente
                        .DataPropertyName = "Cliente"
                        .HeaderText = "Cliente"
                        .Width = 150
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(ColCliente)

                    With ColProducto
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Producto"
                        ' Producto takes whatever width the fixed-width columns leave over.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(ColProducto)

                    With ColCant
                        .DataPropertyName = "Cant_Descolgado"
                        .HeaderText = "Cantidad"
                        .ToolTipText = "Cantidad de Descolgado"
                        .Width = 70
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColCant)

                    With ColKilo
                        .DataPropertyName = "Kilo"
                        .HeaderText = "Kilo"
                        .Width = 55
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColKilo)

                    With ColViga
                        .DataPropertyName = "Viga"
                        .HeaderText = "Viga"
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColViga)

                    With ColUsuario
                        .DataPropertyName = "NombreUsuario"
                        .HeaderText = "Usuario"
                        .Width = 70
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(ColUsuario)

                    ' Rows come only from the query, so users can neither add nor delete them in
                    ' the grid.
                    .AllowUserToDeleteRows = False
                    .AllowUserToAddRows = False

                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black


                End With
            Catch ex As Exception
            End Try

        End With

    End Sub

    ''' <summary>
    ''' Clears the RUT boxes and unticks both filters. The date pickers keep their values, but they
    ''' are ignored while chkFechaEmision is off. The group boxes are set after the checkboxes so
    ''' they end up disabled.
    ''' </summary>
    Private Sub Limpiar()
        With objform

            .tbxRutDesde.Clear()
            .tbxRutHasta.Clear()
            .chkRangoCliente.Checked = False
            .chkFechaEmision.Checked = False
            .grpRut.Enabled = .chkRangoCliente.Checked
            .grpFecha.Enabled = .chkFechaEmision.Checked

        End With
    End Sub

    ''' <summary>
    ''' The print button is disabled while the report data loads and is re-enabled once the report
    ''' window is shown.
    ''' </summary>
    Private Sub imprimir()

        With objform
            .btnImprimir.Enabled = False
            Dim Filtro As String = FormarFiltroImprimir()
            Dim frmReporte As New frmReportes
            ' The print-style filter is passed with the dataset table, so the report shows the
            ' same rows as the grid under the current criteria.
            frmReporte.paInformeProcesoDesColgado_RptTableAdapter.Fill(frmReporte.dtsODBC.paInformeProcesoDesColgado_Rpt, Filtro)
            ' PrintLayout opens the report as it will look on paper rather than in the normal
            ' view.
            frmReporte.rptInformeProcAuxDescolgado.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            frmReporte.rptInformeProcAuxDescolgado.Visible = True
            frmReporte.Show()
            .btnImprimir.Enabled = True

        End With
    End Sub

#End Region
End Class
