' Runs a quality-control report window: it fills the shift list, sets up the grid columns and
' loads rows from the database, filtered by an optional reception-date range and an optional
' shift. The form raises filter, clear, cancel and print events. Filter and clear reload the grid
' through FormarFiltro. Print sends the same filter to an insert call and then opens a report
' viewer. The filter goes to the database layer as one quoted text value, with inner quotes
' doubled. Every method reads or writes the single objform instance made with the class.
Imports fecha.CFecha
Imports Controles.CControles
Imports Microsoft.Reporting.WinForms
Public Class Cls_InformeControlCalidad
    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to this form's events. The form is created
    ''' with the class, so it exists before the constructor's calls touch its controls.
    ''' </summary>
    Dim WithEvents objform As New Frm_InformeControlCalidad
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim clsUtiles As New Cls_Utiles
    Dim _nombre_actual As String

    Public Sub New(ByVal frmPrincipal As Form)
        ' Shifts are loaded first because Limpiar sets SelectedIndex to 0, which needs a filled
        ' list.
        Call CargarTurno()
        Call Limpiar()

        ' ConfigurarGrilla must run before CargarForm: the columns and their DataPropertyName
        ' bindings have to exist before a table is assigned as DataSource.
        Call Permiso(My.Resources.msgValoresFormulario.InformeControlCalidad)
        Call ConfigurarGrilla()
        Call CargarForm()
        ' The form is shown last, owned by the main form, so it appears already filled. Everything
        ' after this is driven by the form's events.
        objform.Show(frmPrincipal)
    End Sub

    Private Sub evtFiltrar() Handles objform.evtFiltro
        Call CargarForm()
    End Sub

    Private Sub evtLimpiar() Handles objform.evtLimpiar
        ' Limpiar unchecks only the shift filter and sets both dates to now. The date checkbox
        ' keeps its state, so if it was checked the reload filters to today's date.
        Call Limpiar()
        Call CargarForm()
    End Sub

    Private Sub evtCancelar() Handles objform.evtCancelar
        objform.Close()
    End Sub

    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            Call imprimir()
        End With
    End Sub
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


    ''' <summary>
    ''' There are three outcomes. Rows found bind the grid and enable printing. An empty table still
    ''' binds, which clears the grid, but printing is disabled. Nothing returned clears the grid and
    ''' shows an error. Exceptions, including those from building the filter, are shown in a message
    ''' box.
    ''' </summary>
    Private Sub CargarForm()
        With objform
            Try
                Dim dts As New DataSet
                Dim strFiltro As String

                strFiltro = FormarFiltro()
                'a) Tabla Maestro
                dts = clsBaseDatos.SelInformeControlCalidad(strFiltro)

                ' A Nothing result is treated as a failed database operation, unlike an empty
                ' result.
                If Not dts Is Nothing Then
                    If dts.Tables(0).Rows.Count > 0 Then
                        ' Printing is allowed only when the current filter returns at least one
                        ' row, so the print button always reflects the last load.
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = dts.Tables(0)
                        .btnImprimir.Enabled = True
                    Else
                        .dtgPrincipal.DataSource = dts.Tables(0)
                        .btnImprimir.Enabled = False
                    End If
                Else
                    .dtgPrincipal.DataSource = Nothing
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    .btnImprimir.Enabled = False
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Builds the filter text for the grid query. For example, with only the shift filter checked
    ''' and SelectedValue 2, it returns " 'Where (TBL_CONTROL_VIGA_DATOS.Id_Turno=2)'". With neither
    ''' checkbox checked it returns two single quotes, an empty quoted value.
    ''' </summary>
    Private Function FormarFiltro() As String
        With objform
            Dim strFiltro As String
            strFiltro = ""


            'Si seleccionó rango Fecha Recepcion
            If .chkRangoFecRecepcion.Checked = True Then

                ' Style 112 turns the stored date into yyyymmdd text, which matches Format
                ' "yyyyMMdd", so the text comparison orders by date. Times are dropped, so both
                ' bounds cover whole days. The quotes are doubled because the whole fragment is
                ' later wrapped in single quotes.
                strFiltro = "(convert(CHAR(10),TBL_CONTROL_VIGA_DATOS.Fecha,112) >= ''" & Format(.dtpDesdeFecRecepcion.Value, "yyyyMMdd") & "'') "
                strFiltro = strFiltro & "and (convert(CHAR(10),TBL_CONTROL_VIGA_DATOS.Fecha,112) <= ''" & Format(.dtpHastaFecRecepcion.Value, "yyyyMMdd") & "'') "

            End If


            ' Turno
            If .chkRangoTurno.Checked Then
                ' "And " is added only when a date clause is already there. The shift combo must
                ' have a selected value here, or ToString is called on Nothing and throws.
                strFiltro = strFiltro + IIf(strFiltro <> "", "And ", "") + "(TBL_CONTROL_VIGA_DATOS.Id_Turno=" + .ddlTurno.SelectedValue.ToString + ")"
            End If

            If Not (strFiltro.Trim) = "" Then
                ' The leading space and outer single quotes make the fragment one quoted value for
                ' the database layer.
                strFiltro = " 'Where " & strFiltro & "'"
            Else
                strFiltro = "''"
            End If

            Return strFiltro
        End With
    End Function

    ''' <summary>
    ''' Builds the same text as FormarFiltro, except that with no filter it returns a quoted single
    ''' space instead of two quotes.
    ''' </summary>
    Private Function FormarFiltroImprimir(ByRef strFiltroReporte As String) As String
        With objform
            Dim strFiltro As String = ""

            'Si seleccionó rango Fecha Recepcion
            If .chkRangoFecRecepcion.Checked = True Then
                strFiltro = "(convert(CHAR(10),TBL_CONTROL_VIGA_DATOS.Fecha,112) >= ''" & Format(.dtpDesdeFecRecepcion.Value, "yyyyMMdd") & "'') "
                strFiltro = strFiltro & "and (convert(CHAR(10),TBL_CONTROL_VIGA_DATOS.Fecha,112) <= ''" & Format(.dtpHastaFecRecepcion.Value, "yyyyMMdd") & "'') "

            End If
            ' Turno
            If .chkRangoTurno.Checked Then
                strFiltro = strFiltro + IIf(strFiltro <> "", "And ", "") + "(TBL_CONTROL_VIGA_DATOS.Id_Turno=" + .ddlTurno.SelectedValue.ToString + ")"
            End If

            If Not (strFiltro.Trim) = "" Then
                strFiltro = " 'Where " & strFiltro & "'"
            Else
                strFiltro = "' '"
            End If


            Return strFiltro
        End With
    End Function

    ''' <summary>
    ''' Columns are matched to result fields by DataPropertyName, so the query must return
    ''' Nombre_Fantasia, descripcion, cantidad_descol, kilo_descol, Turno, Sup_Turno, E_Horno,
    ''' Inspector and FECHA under these names.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                Dim dgv As DataGridView = .dtgPrincipal

                Dim colNombreFantasia As New DataGridViewTextBoxColumn
                With colNombreFantasia
                    .DataPropertyName = "Nombre_Fantasia"
                    .HeaderText = "Cliente"
                    .Width = 200
                    .ReadOnly = True
                    ' In Fill mode, Cliente and Material share the width left over by the
                    ' fixed-width columns.
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .Visible = True
                End With
                dgv.Columns.Add(colNombreFantasia)

                Dim colMaterial As New DataGridViewTextBoxColumn
                With colMaterial
                    .DataPropertyName = "descripcion"
                    .HeaderText = "Material"
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .ReadOnly = True
                    .Visible = True
                End With
                dgv.Columns.Add(colMaterial)

                Dim colCantidad As New DataGridViewTextBoxColumn
                With colCantidad
                    .DataPropertyName = "cantidad_descol"
                    .HeaderText = "Cantidad"
                    .Width = 70
                    .ReadOnly = True
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Visible = True
                End With
                dgv.Columns.Add(colCantidad)

                Dim colKilos As New DataGridViewTextBoxColumn
                With colKilos
                    .DataPropertyName = "kilo_descol"
                    .HeaderText = "Kilos"
                    .Width = 70
                    .ReadOnly = True
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Visible = True
                    ' DisplayedCells sizes Kilos to the values on screen, not to the 70 set above.
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                End With
                dgv.Columns.Add(colKilos)

                Dim colTurno As New DataGridViewTextBoxColumn
                With colTurno
                    .DataPropertyName = "Turno"
                    .HeaderText = "Turno"
                    .Width = 70
                    .ReadOnly = True
                    .Visible = True
                End With
                dgv.Columns.Add(colTurno)

                Dim colSup_Turno As New DataGridViewTextBoxColumn
                With colSup_Turno
                    .DataPropertyName = "Sup_Turno"
                    .HeaderText = "Supervisor"
                    .Width = 110
                    .ReadOnly = True
                    .Visible = True
                End With
                dgv.Columns.Add(colSup_Turno)

                Dim colEncargadoHono As New DataGridViewTextBoxColumn
                With colEncargadoHono
                    .DataPropertyName = "E_Horno"
                    .HeaderText = "Enc. Horno"
                    .ToolTipText = "Encargado del horno"
                    .Width = 110
                    .ReadOnly = True
                    .Visible = True
                End With
                dgv.Columns.Add(colEncargadoHono)

                Dim colInspector As New DataGridViewTextBoxColumn
                With colInspector
                    .DataPropertyName = "Inspector"
                    .HeaderText = "Inspector"
                    .Width = 120
                    .ReadOnly = True
                    .Visible = True
                End With
                dgv.Columns.Add(colInspector)

                Dim colfecha As New DataGridViewTextBoxColumn
                With colfecha
                    .DataPropertyName = "FECHA"
                    .HeaderText = "Fecha"
                    .Width = 70
                    .ReadOnly = True
                    .Visible = True
                End With
                dgv.Columns.Add(colfecha)

                ' Se mantiene color de celda al salir de la grilla
                dgv.DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                dgv.DefaultCellStyle.SelectionForeColor = Color.Black
                ' The grid is display-only: rows can't be added or deleted, and every column is
                ' ReadOnly.
                dgv.AllowUserToDeleteRows = False
                dgv.AllowUserToAddRows = False

            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Resets the filter controls. Each group box is enabled only while its checkbox is checked,
    ''' matching how FormarFiltro reads those checkboxes.
    ''' </summary>
    Private Sub Limpiar()
        With objform
            .grpFecRecepcion.Enabled = .chkRangoFecRecepcion.Checked
            .chkRangoTurno.Checked = False
            .grpRangoTurno.Enabled = .chkRangoTurno.Checked
            .dtpDesdeFecRecepcion.Value = Now
            ' Choosing index 0 needs at least one shift loaded. When CargarTurno bound an empty
            ' table, the selection is left unset.
            If .ddlTurno.Items.Count > 0 Then
                .ddlTurno.SelectedIndex = 0 ' No podría tener 0 registros
            End If
            .dtpHastaFecRecepcion.Value = Now
        End With
    End Sub

    Private Sub imprimir()
        With objform
            ' The button is disabled while printing so a second click can't start another run.
            ' Finally turns it back on in every case.
            .btnImprimir.Enabled = False
            Try
            Dim strFiltro As String
            Dim strFiltroReporte As String = ""


            Dim lista As New List(Of ReportParameter)
            strFiltro = FormarFiltroImprimir(strFiltroReporte)
            strFiltro = FormarFiltro()

            Dim nRegistrosInsertados As Integer
            ' The insert call receives the grid's filter and returns how many rows it inserted.
            nRegistrosInsertados = clsBaseDatos.insTmpInformeControlcalidad(strFiltro)

            ' With zero rows inserted, no report opens and no message is shown.
            If nRegistrosInsertados > 0 Then
                Dim frmRpt As New frmReportes
                ' The filter string is not passed here. This call fills the report's own table
                ' through the viewer's table adapter.
                frmRpt.PaInformeControlCalidad_RptTableAdapter.Fill(frmRpt.dtsODBC.paInformeControlCalidad_Rpt)
                ' PrintLayout opens the viewer in its page-layout view instead of the normal
                ' interactive view.
                frmRpt.rptInformeControlCalidad.SetDisplayMode(DisplayMode.PrintLayout)
                frmRpt.rptInformeControlCalidad.Visible = True
                frmRpt.Show()
            End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            Finally
                .btnImprimir.Enabled = True
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Loads shifts into the combo that the shift filter reads. An exception or a Nothing result
    ''' leaves the combo unbound and shows a message.
    ''' </summary>
    Private Sub CargarTurno()

        With objform
            Try
                Dim strEstado(0) As String
                strEstado(0) = ""
                Dim dts As New DataSet
                ' The selection call receives the table name, a one-element array holding an empty
                ' string, and -1.
                dts = clsBaseDatos.Seleccion("Turno", strEstado, -1)

                If Not dts Is Nothing Then
                    If dts.Tables(0).Rows.Count > 0 Then
                        .ddlTurno.DataSource = dts.Tables(0)
                    Else
                        ' An empty shift list is still bound. Limpiar then leaves the selection
                        ' unset.
                        .ddlTurno.DataSource = dts.Tables(0)
                        ' The empty result is reported in the status bar instead of a message box.
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim dts As New DataSet

            dts = clsBaseDatos.Cargar_Permiso(intMenu)

            If Not dts Is Nothing AndAlso dts.Tables(0).Rows.Count > 0 Then
                For Each row As DataRow In dts.Tables(0).Rows
                Next
            End If
        End With
    End Sub

    Public Enum ESTADOGUIA
        todas = 0
        Abierta = 1
        Cerrada = 2
        Anulada = 3
    End Enum

    Public Enum BusquedaGuia
        Desde = 1
        Hasta = 2
        DocRefDesde = 3
        DocRefHasta = 4
    End Enum
    Public Enum BusquedaCliente
        Desde = 1
        Hasta = 2
    End Enum
End Class
