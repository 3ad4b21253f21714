''' <summary>
''' Loads a program's lines into a grid by the program number typed on the form, and lets the user
''' tick lines, edit totals, commitment dates and comments, pick a turn and a program date, and
''' save. The constructor checks permissions, fills the turn list, builds the grid columns and shows
''' the form without blocking; after that, the form's events drive the work. Search and filter both
''' reload through CargarPrograma, which also copies the program id, turn and date from the loaded
''' rows. Guardar first updates the program header, then EliminarLinea deletes ticked lines, writes
''' back the unticked ones and reloads. Llamado_Form set to True switches everything into a
''' read-only consultation mode, and ColGrid positions must match the order in which
''' ConfigurarGrilla adds columns.
''' </summary>
Public Class Cls_Corregir_Programa
    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below receive the form's custom events; the form
    ''' is created together with this object and shown by the constructor.
    ''' </summary>
    Private WithEvents objform As New Frm_Corregir_Programa
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Backing field of Llamado_Form: True means consultation (read-only), False means correction.
    ''' </summary>
    Private bolEstado_Nuevo As Boolean
    Private intId_Guia As Integer
    ''' <summary>
    ''' Set only by CargarPrograma from the loaded rows and sent as the key by evtGuardar, so it
    ''' stays 0 until a search has returned rows.
    ''' </summary>
    Private intId_Programa As Integer
    Private intId_CLiente As Integer

    Private Strtr_Descripcion As String
    ''' <summary>
    ''' True only while the constructor runs, from before the first setup call until after Show
    ''' returns.
    ''' </summary>
    Private bolIniciado As Boolean

    Public Sub New(ByVal objformPrincipal As Windows.Forms.Form, ByVal bolEstForm As Boolean)
        MyBase.New()
        With objform
            bolIniciado = True
            ' Permissions are applied first; in consultation mode the two buttons are hidden right
            ' afterwards, whatever their enabled state.
            Permiso(My.Resources.msgValoresFormulario.CorregirPrograma)
            ' Must be assigned before ConfigurarGrilla, which reads it to hide the tick column and
            ' to lock the commitment date column.
            Llamado_Form = bolEstForm
            ' The turn list is bound before any program is loaded, so that CargarPrograma can
            ' later set ddlTurno.SelectedValue from a row.
            evtRefrescarTurno()
            Call ConfigurarGrilla()
            If Llamado_Form = True Then
                .Text = "Consulta de programa"
                .btnAgregar.Visible = False
                .btnGuardar.Visible = False
                .dtgPrincipal.ReadOnly = True
            Else
                .Text = "Corregir programa"
                .btnGuardar.Visible = True

            End If
            ' Show with an owner is non-modal: the constructor returns at once, and from then on
            ' the form lives only through its events.
            .Show(objformPrincipal)
            bolIniciado = False
        End With
    End Sub
    ''' <summary>
    ''' True for consultation; it also makes evtEditar ignore clicks, skips EliminarLinea and
    ''' suppresses the delete prompt in CargarPrograma.
    ''' </summary>
    Public Property Llamado_Form() As Boolean
        Get
            Return bolEstado_Nuevo
        End Get
        Set(ByVal Value As Boolean)
            bolEstado_Nuevo = Value
        End Set
    End Property
    Public Property Id_Guia() As Integer
        Get
            Return intId_Guia
        End Get
        Set(ByVal Value As Integer)
            intId_Guia = Value
        End Set
    End Property
    Public Property Id_Programa() As Integer
        Get
            Return intId_Programa
        End Get
        Set(ByVal Value As Integer)
            intId_Programa = Value
        End Set
    End Property
    Public Property Id_CLiente() As Integer
        Get
            Return intId_CLiente
        End Get
        Set(ByVal Value As Integer)
            intId_CLiente = Value
        End Set
    End Property
    ''' <summary>
    ''' Values are column positions. In the grid they follow the order in which ConfigurarGrilla
    ''' adds columns (NRO_GUIA 3 comes before Nombre_Fantasia 4, and COD_COMP is implicitly 6).
    ''' CargarPrograma uses the same numbers to index DataRow fields, so the query has to return its
    ''' fields in this order. Id_Programa, at 13, is the column bound to Id_ProgDet.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        Seleccionar = 1
        FECHA = 2
        Nombre_Fantasia = 4
        NRO_GUIA = 3
        LINEA = 5
        COD_COMP
        DESCRIPCION = 7
        DOC_REFERENCIA = 8
        FECHA_COMPROMISO = 9
        TOTAL = 10
        Id_Cliente = 11
        Id_Product0 = 12
        Id_Programa = 13
        Turno = 14
        CantColgado = 15
        Comentario = 16
        FechaPrg = 17
        Servicio = 18
    End Enum
    ''' <summary>
    ''' -1 and 0 are the integer values Visual Basic gives True and False.
    ''' </summary>
    Public Enum bolEstado As Integer
        Nuevo = -1
        Modificar = 0
    End Enum
    ''' <summary>
    ''' Sets every row's tick to the same value at once, in response to the form's mark/unmark
    ''' event.
    ''' </summary>
    Private Sub evtMarcar(ByVal bolMarcar As Boolean) Handles objform.evtMarcar
        With objform
            Dim i As Integer
            ' A tick still being edited (the menu opened on it) is ended first; left in edit, it would
            ' write its own value back over the mark when the cell is left.
            .dtgPrincipal.EndEdit()
            For i = 0 To .dtgPrincipal.RowCount - 1
                ' Seleccionar is a flag (paConsPrograma_Sel). Validar_Campo_vacio and EliminarLinea
                ' test for True.
                .dtgPrincipal(ColGrid.Seleccionar, i).Value = bolMarcar
            Next
        End With
    End Sub
    Private Sub evtBuscar() Handles objform.evtBuscar
        Call CargarPrograma()
    End Sub
    ''' <summary>
    ''' Saving needs a loaded program, because the header key comes from Id_Programa, which only
    ''' CargarPrograma fills in.
    ''' </summary>
    Private Sub evtGuardar() Handles objform.evtGuardar
        With objform

            Try
                Dim intUpd As Integer
                ' The date goes as the picker's display text, not as a Date value.
                intUpd = clsBaseDatos.UpdPrograma(Id_Programa, .ddlTurno.SelectedValue, .dtpFecha.Text)
                ' The lines are touched only after the header update reports affected rows. A
                ' negative result shows no message and leaves the lines as they are.
                If intUpd > 0 Then
                    Call EliminarLinea()
                    MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                ElseIf intUpd = 0 Then
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If

            Catch ex As Exception
                ' On an exception the status bar is reset and the exception text is shown; no
                ' lines are processed.
                .staLabel.Text = My.Resources.Mensajes.msgListo
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

            End Try
        End With
    End Sub
    Private Sub evtEditar(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditar
        With objform
            ' In consultation mode a click changes nothing.
            If Llamado_Form = True Then
            ElseIf col = ColGrid.Seleccionar Then
                ' Toggles the tick by hand. Worked cases: DBNull becomes False, True becomes
                ' False, False becomes True. So the first click on a null cell leaves it unticked,
                ' and only the second click ticks it.
                If IsDBNull(.dtgPrincipal(col, row).Value) Then
                    .dtgPrincipal(col, row).Value = False
                ElseIf .dtgPrincipal(col, row).Value = True Then
                    .dtgPrincipal(col, row).Value = False
                Else
                    .dtgPrincipal(col, row).Value = True
                End If

            End If
        End With
    End Sub
    Private Sub evtFiltrar() Handles objform.evtFiltro
        Call CargarPrograma()

    End Sub
    Private Sub evtAgregar() Handles objform.evtAgregar
        With objform
            ' This reads the Id_Programa of the row holding the current cell; with no program
            ' listed there is none, and Agregar does nothing.
            If .dtgPrincipal.CurrentCell Is Nothing Then Exit Sub
            ' Opens the entry screen with False as its second argument, the Id_Programa column of
            ' the current row and the typed program number. No reference is kept, so this class
            ' never hears back from it.
            Dim clsIngresoPrograma As Cls_Ingreso_Programa = New Cls_Ingreso_Programa(objform, False, .dtgPrincipal(ColGrid.Id_Programa, .dtgPrincipal.CurrentCell.RowIndex).Value, .tbxNPrograma.Text.Trim)
        End With
    End Sub
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform

            Dim frmR As New frmReportes
            ' The report is filled by the text in the program box, not by Id_Programa, so it
            ' prints whatever number is typed, even one that was never searched.
            frmR.paConsPrograma_rptTableAdapter.Fill(frmR.dtsODBC.paConsPrograma_rpt, objform.tbxNPrograma.Text.Trim)
            frmR.rptPrograma.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            frmR.rptPrograma.Visible = True
            frmR.Show()

        End With
    End Sub
    Private Sub evtAyudaPrograma() Handles objform.evtAyudaPrograma
        Dim clsAyudaPrg As Cls_AyudaPrograma
        With objform
            ' A blank box leaves the previous Id_Nro_Programa in place, so the help screen starts
            ' from the last number used.
            If .tbxNPrograma.Text.Trim <> "" Then
                clsParametros.Id_Nro_Programa = .tbxNPrograma.Text.Trim
            End If

            clsAyudaPrg = New Cls_AyudaPrograma(objform)
            ' Whatever Id_Nro_Programa holds once the help constructor returns is written back
            ' into the box.
            .tbxNPrograma.Text = clsParametros.Id_Nro_Programa.ToString
            .tbxNPrograma.Focus()
        End With

    End Sub
    Private Sub evtRefrescarTurno()
        With objform
            Try
                Dim strCamposTurno() As String
                ReDim strCamposTurno(0)
                strCamposTurno(0) = ""
                Dim dtsturno As New DataSet
                dtsturno = clsBaseDatos.Seleccion("Turno", strCamposTurno, -1)
                If Not dtsturno Is Nothing Then
                    ' An empty table is still bound, so the combo ends up empty and the status bar
                    ' reports no results. Any exception is swallowed silently and the combo stays
                    ' as it was.
                    If dtsturno.Tables(0).Rows.Count > 0 Then
                        .ddlTurno.DataSource = dtsturno.Tables(0)
                    Else
                        .ddlTurno.DataSource = dtsturno.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception

            End Try
        End With
    End Sub
#Region "Metodos"
    ''' <summary>
    ''' Reloads the grid for the trimmed program number. It is also called after EliminarLinea, so
    ''' it is the point where the whole screen is refreshed.
    ''' </summary>
    Private Sub CargarPrograma()
        With objform
            Try
                Dim dtsArt As New DataSet
                dtsArt = clsBaseDatos.SelConsPrograma(.tbxNPrograma.Text.Trim)
                If Not dtsArt Is Nothing Then
                    ' With rows: bind them, then walk each row to set per-cell locks and copy
                    ' header values.
                    If dtsArt.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.DataSource = dtsArt.Tables(0)
                        Dim idRow As Integer = 0
                        For Each dat As DataRow In dtsArt.Tables(0).Rows
                            'si el nro de colgadolog es mayor a cero y aun quedan cantidades por colgado deja la cantidad modificable
                            If Llamado_Form = False Then
                            End If
                            ' A total equal to the hung quantity is locked. For example, TOTAL 10
                            ' with CantColgado 10 is read-only, while 10 with 4 stays editable.
                            ' Back colour is set per column, so whichever branch the last row
                            ' takes decides the colour for the whole column.
                            If dat(ColGrid.TOTAL) = dat(ColGrid.CantColgado) Then
                                .dtgPrincipal(ColGrid.TOTAL, idRow).ReadOnly = True
                                .dtgPrincipal.Columns(ColGrid.TOTAL).DefaultCellStyle.BackColor = Color.LightSteelBlue
                                .dtgPrincipal.DefaultCellStyle.SelectionForeColor = Color.Black
                            Else
                                .dtgPrincipal(ColGrid.TOTAL, idRow).ReadOnly = False
                                .dtgPrincipal(ColGrid.FECHA_COMPROMISO, .dtgPrincipal.CurrentRow.Index).ReadOnly = False
                                .dtgPrincipal.Columns(ColGrid.TOTAL).DefaultCellStyle.BackColor = Color.CornflowerBlue
                                .dtgPrincipal.Columns(ColGrid.FECHA_COMPROMISO).DefaultCellStyle.BackColor = Color.CornflowerBlue
                            End If
                            idRow += 1

                            ' These are assigned on every pass, so the turn, date and Id_Programa
                            ' of the last row are the ones left on the form and used by
                            ' evtGuardar.
                            .ddlTurno.SelectedValue = dat(ColGrid.Turno)
                            .dtpFecha.Text = dat(ColGrid.FechaPrg)
                            Me.Id_Programa = dat(ColGrid.Id_Programa)
                            .dtgPrincipal.AllowUserToAddRows = False
                            .dtgPrincipal.AllowUserToDeleteRows = False
                        Next
                        .dtgPrincipal.Enabled = True
                        .ddlTurno.Focus()
                        .btnImprimir.Enabled = True
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' Zero rows in correction mode means the program has no lines left, for
                        ' instance after EliminarLinea removed the last one. The user is then
                        ' asked whether to delete the whole program.
                        If Llamado_Form = False Then
                            If dtsArt.Tables(0).Rows.Count = 0 Then
                                Call Eliminar()
                            End If
                        End If
                        ' The empty table is still bound so that old rows disappear; the grid and
                        ' printing are then disabled.
                        .dtgPrincipal.DataSource = dtsArt.Tables(0)
                        .dtgPrincipal.Enabled = False
                        .btnImprimir.Enabled = False
                    End If
                Else
                    ' A Nothing result from the query counts as a failed operation.
                    .btnImprimir.Enabled = False
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With

    End Sub
    ''' <summary>
    ''' Returns True, after a warning, when no row is ticked. Worked cases: with 3 rows and none
    ''' ticked, the loop ends with i = 3 = RowCount, so True. If row 1 is ticked, Exit For leaves i
    ''' = 1, so False. An exception is swallowed and the function returns its default, False.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean
        With objform
            Try
                Dim i As Integer
                For i = 0 To .dtgPrincipal.RowCount - 1
                    If .dtgPrincipal(ColGrid.Seleccionar, i).Value = True Then
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        Exit For
                    End If
                Next
                If i = objform.dtgPrincipal.RowCount Then
                    MsgBox(My.Resources.msgIGuia.msgDetalle, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    Exit Function
                Else
                    Validar_Campo_vacio = False
                End If

            Catch ex As Exception

            End Try
        End With
    End Function
    ''' <summary>
    ''' Adds the columns once, in the fixed order that ColGrid positions rely on. DataPropertyName
    ''' ties each column to a table field by name when CargarPrograma sets DataSource. Exceptions
    ''' are swallowed, so a failure part-way leaves only the columns added so far.
    ''' </summary>
    Private Sub ConfigurarGrilla()

        With objform
            Try
                Dim dtgDetalle As System.Windows.Forms.DataGridView = .dtgPrincipal
                Dim TxtCol_Id As New DataGridViewTextBoxColumn
                With TxtCol_Id
                    .DataPropertyName = "Id"
                    .HeaderText = "Id"   ' Aqui tengo el nombre de mi columna 
                    .Width = 80
                    .Visible = False
                End With
                dtgDetalle.Columns.Add(TxtCol_Id)

                Dim TxtBol_Selec As New System.Windows.Forms.DataGridViewCheckBoxColumn
                With TxtBol_Selec
                    .DataPropertyName = "Seleccionar"
                    .HeaderText = ""   ' Aqui tengo el nombre de mi columna 
                    .Width = 20
                    .ReadOnly = False
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    ' The tick column only makes sense when lines can be deleted, so it is hidden
                    ' in consultation mode.
                    If Llamado_Form = True Then
                        .Visible = False
                    Else
                        .Visible = True
                    End If
                End With
                dtgDetalle.Columns.Add(TxtBol_Selec)

                Dim TxtCol_Fecha As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Fecha
                    .DataPropertyName = "Fecha"
                    .HeaderText = "Fec. Guía Recep."   ' Aqui tengo el nombre de mi columna 
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .DefaultCellStyle.Format = "dd-MM-yyyy"
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = True
                    .Visible = True
                End With
                dtgDetalle.Columns.Add(TxtCol_Fecha)

                Dim TxtCol_nroGuia As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_nroGuia
                    .DataPropertyName = "NRO_GUIA"
                    .HeaderText = "Nro. Guía"   ' Aqui tengo el nombre de mi columna 
                    .Width = 50
                    .ReadOnly = True
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Visible = True
                End With
                dtgDetalle.Columns.Add(TxtCol_nroGuia)

                Dim TxtCol_Cliente As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Cliente
                    .DataPropertyName = "Nombre_Fantasia"
                    .HeaderText = "Cliente"   ' Aqui tengo el nombre de mi columna 
                    .Width = 120
                    .ReadOnly = True
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .Visible = True
                End With
                dtgDetalle.Columns.Add(TxtCol_Cliente)

                Dim TxtCol_Linea As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Linea
                    .DataPropertyName = "Linea"
                    .HeaderText = "Línea"   ' Aqui tengo el nombre de mi columna 
                    .Width = 50
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Visible = True

                End With
                dtgDetalle.Columns.Add(TxtCol_Linea)

                Dim TxtCol_codComp As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_codComp
                    .DataPropertyName = "COD_COMP"
                    .HeaderText = "Cód. Producto"   ' Aqui tengo el nombre de mi columna 
                    .Width = 100
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .Visible = False
                End With
                dtgDetalle.Columns.Add(TxtCol_codComp)

                Dim TxtCol_Descripcion As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Descripcion
                    .DataPropertyName = "Descripcion"
                    .HeaderText = "Descripción"   ' Aqui tengo el nombre de mi columna 
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .Width = 230
                    .ReadOnly = True
                    .Visible = True
                End With
                dtgDetalle.Columns.Add(TxtCol_Descripcion)

                Dim TxtCol_DocRef As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_DocRef
                    .DataPropertyName = "DOC_REFERENCIA"
                    .HeaderText = "Doc. Ref."   ' Aqui tengo el nombre de mi columna 
                    .Width = 50
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ReadOnly = True
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Visible = True
                End With
                dtgDetalle.Columns.Add(TxtCol_DocRef)

                Dim TxtCol_Fec_Compromiso As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Fec_Compromiso
                    .DataPropertyName = "FEC_COMPROMISO"
                    .HeaderText = "Fec. Comp."   ' Aqui tengo el nombre de mi columna 
                    .ToolTipText = "Fecha Compromiso"
                    .DefaultCellStyle.Format = "dd-MM-yyyy"
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    'si esta en estado modificación se llama desde un boton, se bloquea la fecha. Si está en estado Modificación es edit
                    If Llamado_Form = True Then
                        .ReadOnly = True
                    Else
                        .ReadOnly = False
                    End If
                    .Visible = True
                End With
                dtgDetalle.Columns.Add(TxtCol_Fec_Compromiso)

                Dim TxtCol_TOTAL As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_TOTAL
                    .DataPropertyName = "TOTAL"
                    .HeaderText = "Total"   ' Aqui tengo el nombre de mi columna 
                    .Width = 50
                    ' Editable at column level; CargarPrograma then locks individual cells whose
                    ' total is already fully hung.
                    .ReadOnly = False
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Visible = True
                End With
                dtgDetalle.Columns.Add(TxtCol_TOTAL)

                Dim TxtCol_Id_clie As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Id_clie
                    .DataPropertyName = "Id_Cliente"
                    .HeaderText = "Id"   ' Aqui tengo el nombre de mi columna 
                    .Width = 80
                    .Visible = False
                End With
                dtgDetalle.Columns.Add(TxtCol_Id_clie)

                Dim TxtCol_Id_prod As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Id_prod
                    .DataPropertyName = "Id_Producto"
                    .HeaderText = "Id"   ' Aqui tengo el nombre de mi columna 
                    .Width = 80
                    .Visible = False
                End With
                dtgDetalle.Columns.Add(TxtCol_Id_prod)

                Dim TxtCol_Id_ProgDet As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Id_ProgDet
                    .DataPropertyName = "Id_ProgDet"
                    .HeaderText = "Id"   ' Aqui tengo el nombre de mi columna 
                    .Width = 80
                    .Visible = False
                End With
                dtgDetalle.Columns.Add(TxtCol_Id_ProgDet)

                Dim TxtCol_Id_turno As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Id_turno
                    .DataPropertyName = "Turno"
                    .HeaderText = "Turno"   ' Aqui tengo el nombre de mi columna 
                    .Width = 80
                    .Visible = False
                End With
                dtgDetalle.Columns.Add(TxtCol_Id_turno)

                Dim TxtCol_cantcolgadolog As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_cantcolgadolog
                    .DataPropertyName = "CANT_COLGADO"
                    .HeaderText = "Cant. Colgado"   ' Aqui tengo el nombre de mi columna 
                    .Width = 80
                    .Visible = False
                End With
                dtgDetalle.Columns.Add(TxtCol_cantcolgadolog)

                Dim TxtCol_Glosa As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Glosa
                    .DataPropertyName = "Glosa"
                    .HeaderText = "Comentario"   ' Aqui tengo el nombre de mi columna 
                    .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .Width = 120
                    ' Comments are capped at 10 characters at input time.
                    .MaxInputLength = 10
                    .ReadOnly = False
                    .Visible = True
                End With
                dtgDetalle.Columns.Add(TxtCol_Glosa)

                Dim TxtCol_FecPrg As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_FecPrg
                    .DataPropertyName = "Fecha_Prg"
                    .Visible = False
                End With
                dtgDetalle.Columns.Add(TxtCol_FecPrg)

                Dim TxtCol_Servicio As New System.Windows.Forms.DataGridViewTextBoxColumn
                With TxtCol_Servicio
                    .DataPropertyName = "Servicio"
                    .HeaderText = "Servicio"   ' Aqui tengo el nombre de mi columna 
                    .Width = 100
                    .ReadOnly = True
                    .Visible = True
                End With
                dtgDetalle.Columns.Add(TxtCol_Servicio)

            Catch ex As Exception

            End Try
        End With
    End Sub
    ''' <summary>
    ''' Deletes the whole program by its typed number, only after a Yes on the confirmation box. A
    ''' positive result is silent; -1, -2, 0 and any other value each show their own message. The
    ''' grid is not reloaded here; CargarPrograma just binds the empty table after this returns.
    ''' </summary>
    Private Sub Eliminar()
        With objform
            If (MsgBox(My.Resources.Mensajes.msgEliminar, MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes) Then
                Try
                    Dim intMod As Integer
                    intMod = clsBaseDatos.DelPrograma(.tbxNPrograma.Text.Trim)
                    If intMod > 0 Then
                    ElseIf intMod = -1 Then
                        MsgBox(My.Resources.Mensajes.msgNoExisteElPrograma, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                    ElseIf intMod = -2 Then
                        MsgBox(My.Resources.Mensajes.msgProgramaNoExiste, MsgBoxStyle.Information, My.Resources.Mensajes.msgMensaje)
                    ElseIf intMod = 0 Then
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Else
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End Try
            End If
        End With
    End Sub
    ''' <summary>
    ''' Enables Guardar and Agregar from the Modificar and Escribir fields of the permission rows.
    ''' Each row overwrites the previous one, so the last row returned decides. With no rows, or
    ''' Nothing, the buttons keep their designer state.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        Dim tblpermiso As New System.Data.DataSet
        With objform
            tblpermiso = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not tblpermiso Is Nothing AndAlso tblpermiso.Tables(0).Rows.Count > 0 Then
                For Each tblPer As DataRow In tblpermiso.Tables(0).Rows
                    .btnGuardar.Enabled = tblPer("Modificar")
                    .btnAgregar.Enabled = tblPer("Escribir")
                Next
            End If
        End With
    End Sub
    ''' <summary>
    ''' Runs only after the header update succeeded, and does nothing in consultation mode. Ticked
    ''' rows are deleted in the database and removed from the grid; every unticked row has its
    ''' total, commitment date and comment written back.
    ''' </summary>
    Private Sub EliminarLinea()
        Dim bolEliminado As Boolean
        With objform
            Try
                If Not Llamado_Form Then
                    bolEliminado = False
                    ' Walks backwards so RemoveAt does not shift rows not yet visited. With rows
                    ' 0–2 and row 1 ticked: i = 2 is updated, i = 1 is removed, and row 0 still
                    ' sits at index 0. Walking forwards, removing row 1 would move row 2 into
                    ' index 1, and that row would be skipped.
                    For i As Integer = .dtgPrincipal.RowCount - 1 To 0 Step -1
                        ' The else branch sends TOTAL twice to UpdProgramaDet, once in the second
                        ' argument and once in the fifth, with zeros in between.
                        If .dtgPrincipal(ColGrid.Seleccionar, i).Value = True Then
                            Dim intEliminado As Integer
                            ' A ticked row goes to UpdConsPrograma with its line, guide number,
                            ' the typed program number, the row Id and 1 as the last argument.
                            intEliminado = clsBaseDatos.UpdConsPrograma(.dtgPrincipal(ColGrid.LINEA, i).Value, .dtgPrincipal(ColGrid.NRO_GUIA, i).Value, .tbxNPrograma.Text.Trim, .dtgPrincipal(ColGrid.Id, i).Value, 1)
                            ' On success the row leaves the grid at once; on -1 it stays,
                            ' highlighted as selected, and bolEliminado blocks the reload so the
                            ' highlight stays visible.
                            If intEliminado > 0 Then
                                .dtgPrincipal.Rows(i).Selected = False
                                .dtgPrincipal.Rows.RemoveAt(i)
                            ElseIf intEliminado = -1 Then
                                MsgBox(My.Resources.Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                                .dtgPrincipal.Rows(i).Selected = True
                                bolEliminado = True
                            ElseIf intEliminado = 0 Then
                                .staLabel.Text = My.Resources.Mensajes.msgListo
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                            Else
                                .staLabel.Text = My.Resources.Mensajes.msgListo
                                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                            End If
                        Else
                            'actualiza valor de historico compromiso
                            Dim intUPD As Integer = clsBaseDatos.UpdProgramaDet(.dtgPrincipal(ColGrid.Id, i).Value, .dtgPrincipal(ColGrid.TOTAL, i).Value, 0, 0, .dtgPrincipal(ColGrid.TOTAL, i).Value, .dtgPrincipal(ColGrid.FECHA_COMPROMISO, i).Value, .dtgPrincipal(ColGrid.Comentario, i).Value)
                        End If
                    Next
                    ' The reload runs only when no deletion reported -1. If every line was
                    ' removed, the reload finds zero rows and leads to the program-delete prompt
                    ' in CargarPrograma.
                    If bolEliminado = False Then
                        Call CargarPrograma()
                    End If


                End If
            Catch ex As Exception
                ' On any exception, the save button's DialogResult is set to None before the error
                ' message is shown.
                .btnGuardar.DialogResult = Windows.Forms.DialogResult.None
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub
#End Region
End Class
