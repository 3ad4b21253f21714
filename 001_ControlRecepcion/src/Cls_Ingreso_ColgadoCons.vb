#Region "Librerias"
Imports Controles
Imports clsConector
Imports Control_Recepcion.Cls_Utiles
Imports System.Data.SqlClient
Imports System.Windows.Forms.DialogResult
#End Region

''' <summary>
''' Sits behind Frm_Ingreso_ColgadoCons. It creates and shows the form, then answers its help,
''' search, print and clear events. It does this by querying CLS_BaseDatos and either filling the
''' grid or opening a report.
''' </summary>
Public Class Cls_Ingreso_ColgadoCons
#Region "Propiedades"
    ''' <summary>
    ''' WithEvents is what connects the Handles clauses below to this form. The instance is created
    ''' with the field, so it already exists when the constructor body starts configuring it.
    ''' </summary>
    Private WithEvents objform As New Frm_Ingreso_ColgadoCons    'Instancia del formulario
    ''' <summary>
    ''' Used for the shift list and the grid query. The color table read in CargarGrilla is reached
    ''' through the class name, so it is shared rather than owned by this instance.
    ''' </summary>
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String

    Private clsUtiles As New Cls_Utiles
    Private bolEstado_Nuevo As Boolean
    Private intId_Programa As Integer
    Private intId_CLiente As Integer
    Private bolIniciado As Boolean
    Private intCantidad As Integer
    Private bolEstado As Boolean
   
    Private intId_Turno As Integer
    Private intControl As Integer
    Private bolGuardar As Boolean = False

    Private intId_Guia As Integer
#End Region

#Region "Funciones y Procedimientos"

    ''' <summary>
    ''' Sets the form up in a fixed order: print off, columns, today's date, shift list, then Show.
    ''' bolIniciado is True only while this setup runs.
    ''' </summary>
    Public Sub New(ByVal objformPrincipal As Form)
        With objform
            bolIniciado = True
            .btnImprimir.Enabled = False
            ' Columns must exist before CargarGrilla binds data. Its color loop addresses grid
            ' rows by position, and values reach these columns by DataPropertyName.
            ConfigurarGrilla()
            ' The text is in dd/MM/yyyy form. It is sent unchanged to the grid query (wrapped in
            ' quotes) and to the report, so whatever format is here is what both receive.
            .tbxFecha.Text = Microsoft.VisualBasic.Strings.Format(DateTime.Now(), "dd/MM/yyyy")
            evtRefrescarTurno()
            ' Show with an owner is non-modal, so the constructor returns while the form stays
            ' open. The form also stays above the main form.
            .Show(objformPrincipal)
            bolIniciado = False
        End With
    End Sub
    Enum bolEstadoForm
        Nuevo = -1
        Modificar = 0
    End Enum
    Enum ColDatos
        Id_Producto = 0
        Id_Cliente = 1
        ID_Programa = 2
         
    End Enum
    Enum ColGrid
        Id = 0
        Viga = 1
        NRO_GUIA = 2
        NRO_PROGRAMA = 3
        COD_COMP = 4
        Nombre_Fantasia = 5
        DESCRIPCION = 6
        Cantidad_Col = 7
        DOC_REFERENCIA = 8
        Id_Programa = 9
        Id_Viga = 10
        Id_Producto = 11
        FechaCol = 12
        ObservacionColgado = 12
        IDGUIA = 13
        Turno = 14
       
    End Enum
 
    ''' <summary>
    ''' Plain get and set over the private field, with no validation. The properties that follow
    ''' repeat the same pattern.
    ''' </summary>
    Public Property Id_Programa() As Integer
        Get
            Return intId_Programa
        End Get
        Set(value As Integer)
            intId_Programa = value
        End Set
    End Property

    Public Property int_Cantidad() As Integer
        Get
            Return intCantidad
        End Get
        Set(value As Integer)
            intCantidad = value
        End Set
    End Property

    Public Property Id_CLiente() As Integer
        Get
            Return intId_CLiente
        End Get
        Set(value As Integer)
            intId_CLiente = value
        End Set
    End Property

    Public Property Bol_Estado() As Boolean
        Get
            Return bolEstado
        End Get
        Set(value As Boolean)
            bolEstado = value
        End Set
    End Property

    Public Property Id_Control() As Integer
        Get
            Return intControl
        End Get
        Set(value As Integer)
            intControl = value
        End Set
    End Property

    Public Property Id_Turno() As Integer
        Get
            Return intId_Turno
        End Get
        Set(value As Integer)
            intId_Turno = value
        End Set
    End Property

    Public Property Id_Guia() As Integer
        Get
            Return intId_Guia
        End Get
        Set(value As Integer)
            intId_Guia = value
        End Set
    End Property
    ''' <summary>
    ''' Seleccion ayuda
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub evtAyudaPrograma() Handles objform.evtAyudaPrograma
        With objform
            ' Only a non-blank entry is copied into the shared clsParametros.Id_Nro_Programa. CInt
            ' throws on non-numeric text, and this handler has no Try. A blank box leaves the
            ' previously stored value in place.
            If .tbxNPrograma.Text.Trim <> "" Then
                clsParametros.Id_Nro_Programa = CInt(.tbxNPrograma.Text.Trim)
            End If
            Dim clsAyuda As New Cls_AyudaPrograma(objform)
            ' Whatever value Cls_AyudaPrograma left in the shared field becomes the box text. For
            ' example, typing 15 with nothing changed by the help shows 15 again.
            .tbxNPrograma.Text = clsParametros.Id_Nro_Programa.ToString
            .tbxNPrograma.Focus()
        End With


    End Sub
    ''' <summary>
    ''' Reruns the query with the current program, shift and date each time it is raised.
    ''' </summary>
    Private Sub evtBuscar() Handles objform.evtBuscar
        CargarGrilla()
    End Sub
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            Dim intNPrograma As Integer
            ' TryParse rejects blank and non-numeric text such as "" or "12a", which shows the
            ' message instead of the report. "0012" parses to 12.
            If Integer.TryParse(.tbxNPrograma.Text.Trim, intNPrograma) Then
                imprimir(intNPrograma)
            Else
                MsgBox(My.Resources.msgColgado.msgNumeroPrograma, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End If
        End With
    End Sub
    Private Sub evtLimpiar() Handles objform.evtLimpiar
        LimpiarPantalla()
    End Sub

    ''' <summary>
    ''' Public, so it can be called from outside as well as from the constructor. The constructor
    ''' calls it before Show, so the combo is already filled when the form appears.
    ''' </summary>
    Public Sub evtRefrescarTurno()
        With objform
            Try
                Dim strCriterio(0) As String
                Dim dtstRefrescarTurno As New DataSet
                dtstRefrescarTurno = clsBaseDatos.Seleccion("Turno", strCriterio, -1)
                ' There are three outcomes. Rows bind silently. An empty table still binds,
                ' emptying the list and reporting no results on the status bar. A Nothing dataset
                ' leaves the combo as it was and shows an error box.
                If Not dtstRefrescarTurno Is Nothing Then
                    If dtstRefrescarTurno.Tables(0).Rows.Count > 0 Then
                        .ddlTurno.DataSource = dtstRefrescarTurno.Tables(0)
                    Else
                        .ddlTurno.DataSource = dtstRefrescarTurno.Tables(0)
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
    ''' <summary>
    ''' Runs the grid query from the three on-screen filters and binds the result. Printing is
    ''' enabled only when rows come back, and each row is tinted from the shared color table. Errors
    ''' go to a message box. A Nothing dataset leaves the previous grid contents in place.
    ''' </summary>
    Private Sub CargarGrilla()
        With objform
            Try
                Dim dtsclientes As New DataSet
                Dim strFiltro(2) As String 'filtro para la busqueda
                ' Filters are positional: program text (may be blank), selected shift value, then
                ' the date text with single quotes made part of the string. For example, program
                ' 15 and shift 2 give {"15", "2", "'" & date & "'"}.
                strFiltro(0) = .tbxNPrograma.Text.Trim
                ' With no shift selected, CType gives Nothing, so this entry is empty rather than
                ' raising an error.
                strFiltro(1) = CType(.ddlTurno.SelectedValue, String)
                strFiltro(2) = "'" & CType(.tbxFecha.Text, String) & "'"

                dtsclientes = clsBaseDatos.Seleccion("ColgadoGrillaInforme", strFiltro, 2)
                If Not dtsclientes Is Nothing Then
                    If dtsclientes.Tables(0).Rows.Count > 0 Then
                        ' intRow advances in step with the data rows, so data row n is tinted in
                        ' grid row n. This pairing holds because the grid is bound to this same
                        ' table in its own order.
                        Dim intRow As Integer = 0
                        For Each dtrGrillaCliente As DataRow In dtsclientes.Tables(0).Rows
                            ' Binding happens before the first row is styled, so grid row intRow
                            ' exists when its color is set.
                            .dtgPrincipal.DataSource = dtsclientes.Tables(0)
                            .dtgPrincipal.AllowUserToResizeRows = False
                            .dtgPrincipal.AllowUserToAddRows = False
                            .btnImprimir.Enabled = True
                            ' Rows whose data column 14 is DBNull keep the default back color.
                            ' Other rows use that value as the lookup key.
                            If Not IsDBNull(dtrGrillaCliente.Item(14)) Then
                                Dim dc(0) As Data.DataColumn
                                Dim sKey(0) As String

                                'Define la columna primaria en el array
                                dc(0) = CLS_BaseDatos.dsColores.Tables(0).Columns(0)
                                ' Find needs a primary key, so the first column of the shared
                                ' color table is made the key. Setting it throws if that column
                                ' holds duplicate values, and the Catch below reports that.
                                CLS_BaseDatos.dsColores.Tables(0).PrimaryKey = dc

                                ' The key is passed as text, so a value of 3 in column 14 is
                                ' looked up as "3".
                                sKey(0) = dtrGrillaCliente.Item(14).ToString()
                                Dim row As DataRow = CLS_BaseDatos.dsColores.Tables(0).Rows.Find(sKey)
                                ' Find es un metodo del objeto DataTable devuelve un objeto DataRow
                                If Not row Is Nothing Then
                                    ' Column 4 holds a packed ARGB integer. For example, -16711936
                                    ' (hex FF00FF00) gives opaque green. When no color row
                                    ' matches, the grid row is left unchanged.
                                    .dtgPrincipal.Rows(intRow).DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(row.Item(4), Integer))
                                End If
                            End If
                            intRow = intRow + 1
                        Next
                        ' Only this path updates the status label. The empty path keeps the
                        ' label's earlier text.
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' An empty result is still bound so the old rows disappear, and printing
                        ' is turned off because nothing is listed.
                        .dtgPrincipal.DataSource = dtsclientes.Tables(0)
                        .btnImprimir.Enabled = False
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try

        End With
    End Sub
    'Configurar grilla
    Private Sub ConfigurarGrilla()
        ' Columns are added in a fixed order, and each DataPropertyName must match a result column
        ' name for data to show. A second call would add a duplicate set of columns, so it runs
        ' once, from the constructor. Any exception is swallowed, leaving whatever columns were
        ' already added.
        With objform
            Try
                With .dtgPrincipal

                    'Columnas

                    Dim dgcId As New DataGridViewTextBoxColumn()
                    With dgcId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Visible = False
                    End With
                    .Columns.Add(dgcId)


                    Dim dgcViga As New DataGridViewTextBoxColumn()
                    With dgcViga

                        .DataPropertyName = "Viga"
                        .HeaderText = "Viga"
                        .Width = 40
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


                    End With
                    .Columns.Add(dgcViga)


                    Dim dgcGuia As New DataGridViewTextBoxColumn()
                    With dgcGuia

                        .DataPropertyName = "NRO_GUIA"
                        .HeaderText = "N° Guia"
                        .Width = 70
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With
                    .Columns.Add(dgcGuia)


                    Dim dgcNPrograma As New DataGridViewTextBoxColumn()
                    With dgcNPrograma

                        .DataPropertyName = "Nro_programa"
                        .HeaderText = "N° Programa"
                        .Width = 70
                        .ReadOnly = True
                        .Visible = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With
                    .Columns.Add(dgcNPrograma)

                    Dim dgcProducto As New DataGridViewTextBoxColumn()
                    With dgcProducto
                        .DataPropertyName = "Cod_Comp"
                        .HeaderText = "Cód.Producto"
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(dgcProducto)

                    Dim dgcClinete As New DataGridViewTextBoxColumn()
                    With dgcClinete
                        .DataPropertyName = "Nombre_Fantasia"
                        .HeaderText = "Cliente"
                        .Width = 120
                        .ReadOnly = True
                        .Visible = True
                        ' Cliente and Producto both use Fill, so together they take the width left
                        ' over by the fixed columns.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    End With
                    .Columns.Add(dgcClinete)


                    Dim dgcDescripcio As New DataGridViewTextBoxColumn()
                    With dgcDescripcio
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Producto"
                        .Width = 150
                        .ReadOnly = True
                        .Visible = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    End With
                    .Columns.Add(dgcDescripcio)


                    Dim dgcCantidad_Col As New DataGridViewTextBoxColumn()
                    With dgcCantidad_Col

                        .DataPropertyName = "Cantidad_Col"
                        .HeaderText = "Cant."
                        .Width = 50
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With
                    .Columns.Add(dgcCantidad_Col)

                    Dim dgcDocumento As New DataGridViewTextBoxColumn()
                    With dgcDocumento
                        .DataPropertyName = "DOC_REFERENCIA"
                        .HeaderText = "Doc. Ref."
                        .Width = 70
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With
                    .Columns.Add(dgcDocumento)

                    Dim dgcIdProgrma As New DataGridViewTextBoxColumn()
                    With dgcIdProgrma
                        .DataPropertyName = "Id_Programa"
                        .HeaderText = "Id_Programa"
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(dgcIdProgrma)

                    Dim dgcIdViga As New DataGridViewTextBoxColumn()
                    With dgcIdViga
                        .DataPropertyName = "Id_Viga"
                        .HeaderText = "Id_Viga"
                        .Visible = False
                    End With
                    .Columns.Add(dgcIdViga)

                    Dim dgcIdProducto As New DataGridViewTextBoxColumn()
                    With dgcIdProducto
                        .DataPropertyName = "Id_Producto"
                        .HeaderText = "Id_Producto"
                        .Visible = False
                    End With
                    .Columns.Add(dgcIdProducto)


                    Dim dtcFecha As New DataGridViewTextBoxColumn
                    With dtcFecha
                        .DataPropertyName = "Fecha_Col"
                        .HeaderText = "FechaCol"
                        .Width = 80
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With
                    .Columns.Add(dtcFecha)

                    Dim dtcObservacionColgado As New DataGridViewTextBoxColumn
                    With dtcObservacionColgado
                        .DataPropertyName = "ObservacionColgado"
                        .HeaderText = "Observación"
                        ' AllCells sizing lets this column widen to fit its longest observation
                        ' text.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                        .ReadOnly = True
                        .Visible = True
                        .Width = 95
                        .MaxInputLength = 20
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

                    End With
                    .Columns.Add(dtcObservacionColgado)

                    Dim dtcIdGuia As New DataGridViewTextBoxColumn
                    With dtcIdGuia
                        .DataPropertyName = "Id_Guia"
                        .HeaderText = "Id_Guia"
                        .Visible = False
                    End With
                    .Columns.Add(dtcIdGuia)

                    Dim dtcTurno As New DataGridViewTextBoxColumn
                    With dtcTurno
                        .DataPropertyName = "Id_turnoColgado"
                        .HeaderText = "Turno"
                        .Visible = False
                    End With
                    .Columns.Add(dtcTurno)
                    ' Selection colors apply over the per-row back colors set in CargarGrilla, so
                    ' a tinted row still shows as selected.
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black

                End With
            Catch ex As Exception

            End Try

        End With

    End Sub
    ''' <summary>
    ''' Opens the report for program Id using the current shift and date text. These are the same
    ''' inputs as the grid query, but they go as separate adapter parameters, so the date is not
    ''' wrapped in quotes.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)
        ' The button stays off while Fill runs and comes back on after the report is shown. An
        ' exception from Fill is not caught here, so the button stays disabled in that case.
        objform.btnImprimir.Enabled = False
        Dim frmReport As New frmReportes
        ' Parameters are read from the form, not the grid, so the report follows the current
        ' filters even if they changed after the last search.
        frmReport.paConsColgado_rptTableAdapter.Fill(frmReport.dtsODBC.paConsColgado_rpt, Id, objform.ddlTurno.SelectedValue, objform.tbxFecha.Text)
        ' Print layout shows the report in pages, as it will print.
        frmReport.rptColgadoRpt.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        frmReport.rptColgadoRpt.Visible = True
        ' Non-modal, and each call creates a new frmReportes, so several report windows can be
        ' open at once.
        frmReport.Show()
        objform.btnImprimir.Enabled = True
    End Sub


    ''' <summary>
    ''' Reloads the grid for program 0, then empties the box and returns focus to it. Shift and date
    ''' are left unchanged. CargarGrilla handles its own errors, so this Catch only covers the
    ''' textbox steps.
    ''' </summary>
    Private Sub LimpiarPantalla()
        With objform
            Try
                ' The Integer 0 is converted to the text "0", so the following query filters on
                ' program 0.
                .tbxNPrograma.Text = 0
                ' Afterwards the grid holds whatever program 0 returns for the current shift and
                ' date, and the print button follows that result.
                CargarGrilla()
                .tbxNPrograma.Clear()
                .tbxNPrograma.Focus()
            Catch ex As Exception

            End Try

        End With

    End Sub
#End Region

End Class
