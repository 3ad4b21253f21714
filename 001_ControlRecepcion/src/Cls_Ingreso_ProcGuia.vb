''' <summary>
''' Lets the user pick a program date, lists the guide rows returned for that date in the form's
''' grid, and writes them back through a chain of database inserts. The constructor sets the save
''' permission, today's date and the grid columns before showing the form. From then on the form's
''' events drive the class: loading calls CargarGrilla, saving calls grabar, and printing offers to
''' save first. grabar walks the grid row by row, inserting a guide, its detail, one shared program
''' for the whole pass, a program line and finally a hang record. Each step runs only when the
''' previous one returned a positive id. A pass without exceptions reloads the grid, and the
''' bolGuardar flag records that something was stored, so printing stops prompting.
''' </summary>
Public Class Cls_Ingreso_ProcGuia

#Region "Enumeraciones"
    Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum
    ''' <summary>
    ''' Positions of the grid columns in the order ConfigurarGrilla adds them, from Id at 0 to
    ''' Motivo at 16. grabar reads cells by these values, so adding, removing or reordering a column
    ''' there must be mirrored here. For example, Viga is 5 because colId_Viga is the sixth column
    ''' added.
    ''' </summary>
    Enum ColGrid
        Id
        Id_Proc
        Doc_Ref
        DESCRIPCION
        Cant_Colgado
        Viga
        Producto
        Turno
        Cliente
        Cant_Desc
        Cant_Kilos
        Id_UsuarioModCol
        FechaModCol
        Id_UsuarioModDesCol
        FechaModDesCol
        Reproceso
        Motivo
    End Enum
    Enum ColDatos
        Id_ControlViga
        Id_Viga
    End Enum
#End Region

    ''' <summary>
    ''' The form is created with the instance, before the constructor body runs. WithEvents lets the
    ''' Handles clauses below receive its print, save and load events.
    ''' </summary>
    Dim WithEvents objform As New Frm_Ingreso_ProcGuia
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim _nombre_actual As String
    Dim clsUtiles As New Cls_Utiles
    Dim bolEstado_Nuevo As Boolean
    Dim intId_ControlViga, intId_Viga As Integer
    ''' <summary>
    ''' bolIniciado is True only while the constructor sets the form up. bolGuardar starts False and
    ''' becomes True once grabar gets a positive id from a program-line or hang insert, and
    ''' evtImprimir checks it.
    ''' </summary>
    Dim bolIniciado, bolGuardar As Boolean

#Region "PROPIEDADES"

    Public Property Id_ControlViga() As Integer
        Get
            Return intId_ControlViga
        End Get
        Set(ByVal value As Integer)
            intId_ControlViga = value
        End Set
    End Property

    Public Property Id_Viga() As Integer
        Get
            Return intId_Viga
        End Get
        Set(ByVal value As Integer)
            intId_Viga = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' objformPrincipal becomes the owner passed to Show. Permissions, date and columns are all set
    ''' before Show, so the grid already has its bound columns when data is first bound to it.
    ''' </summary>
    Sub New(ByVal objformPrincipal As Windows.Forms.Form, ByVal bolEstForm As Boolean)
        bolGuardar = False
        With objform
            bolIniciado = True
            Permiso(My.Resources.msgValoresFormulario.ProcesoAuxiliarGPMasivo)
            objform.dtpFechaPrograma.Value = Date.Now
            ConfigurarGrilla()
            .Show(objformPrincipal)
            bolIniciado = False
        End With
    End Sub
    ''' <summary>
    ''' Prompts only when nothing has been stored yet by this instance. Answering Yes runs the same
    ''' save as the save button, and any other answer does nothing.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            If bolGuardar = False Then
                If MsgBox(My.Resources.Mensajes.msgGuardar, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                    grabar()
                End If
            End If
        End With
    End Sub
    Private Sub evtGrabar() Handles objform.evtGrabar
        grabar()
    End Sub
    Private Sub EvtCargarGrilla() Handles objform.evtCargarGrilla
        CargarGrilla()
    End Sub
    ''' <summary>
    ''' Always returns False, so grabar's early exit is never taken and every grid row is processed.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean
        With objform
            Try
                Validar_Campo_vacio = False
            Catch ex As Exception

            End Try
        End With
    End Function
    ''' <summary>
    ''' Builds 17 text columns bound by DataPropertyName to the fields SelProcGuia returns. Only the
    ''' document reference, product description and quantity are visible, and all three are
    ''' read-only. The hidden columns still hold the values grabar sends to the database. Any error
    ''' while building is swallowed, leaving whatever columns were added before it.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal

                    Dim colId As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colId_Proc As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colDoc_ref As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colDescripcion As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colCantColgado As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colId_Viga As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colId_Producto As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colId_Turno As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colId_Cliente As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colCantDescolgado As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim colCantKilos As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim Id_UsuarioModCol As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim FechaModCol As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim UsuarioModCol As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim FechaModDesCol As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim Reproceso As New System.Windows.Forms.DataGridViewTextBoxColumn
                    Dim Motivo As New System.Windows.Forms.DataGridViewTextBoxColumn

                    With colId
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(colId)

                    With colId_Proc
                        .DataPropertyName = "Id_Proc"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(colId_Proc)

                    With colDoc_ref
                        .DataPropertyName = "Doc_Ref"
                        .HeaderText = "Doc. Ref."
                        .ToolTipText = "Documento de Referencia"
                        .Width = 150
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(colDoc_ref)

                    With colDescripcion
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Producto"
                        .Width = 300
                        ' Fill makes the description stretch over the width left by the other
                        ' visible columns, so its fixed Width is only a starting size.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colDescripcion)

                    With colCantColgado
                        .DataPropertyName = "Cant_Colgado"
                        .HeaderText = "Cantidad"
                        .Width = 60
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(colCantColgado)

                    With colId_Viga
                        .DataPropertyName = "Id_Viga"
                        .HeaderText = "Id_Viga"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(colId_Viga)

                    With colId_Producto
                        .DataPropertyName = "Id_Producto"
                        .HeaderText = "Id_Producto"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(colId_Producto)

                    With colId_Turno
                        .DataPropertyName = "Id_Turno"
                        .HeaderText = "Id_Turno"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(colId_Turno)

                    With colId_Cliente
                        .DataPropertyName = "Id_Cliente"
                        .HeaderText = "Id_Cliente"
                        .Width = 80
                        .Visible = False
                    End With
                    .Columns.Add(colId_Cliente)

                    With colCantDescolgado
                        .DataPropertyName = "Cant_DesColgado"
                        .HeaderText = "Cant. Descol."
                        .ToolTipText = "Catidad de descolgada"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = False

                    End With
                    .Columns.Add(colCantDescolgado)

                    With colCantKilos
                        .DataPropertyName = "Cant_Kilos"
                        .HeaderText = "Cant. Kilos."
                        .Width = 60
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(colCantKilos)

                    With Id_UsuarioModCol
                        .DataPropertyName = "Id_UsuarioModCol"
                        .HeaderText = "Cant. Kilos."
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(Id_UsuarioModCol)

                    With FechaModCol
                        .DataPropertyName = "FechaModCol"
                        .HeaderText = "Cant. Kilos."
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(FechaModCol)

                    With UsuarioModCol
                        .DataPropertyName = "Id_UsuarioModDesCol"
                        .Visible = False
                    End With
                    .Columns.Add(UsuarioModCol)

                    With FechaModDesCol
                        .DataPropertyName = "FechaModDesCol"
                        .Visible = False
                    End With
                    .Columns.Add(FechaModDesCol)

                    With Reproceso
                        .DataPropertyName = "Reproceso"
                        .Visible = False
                    End With
                    .Columns.Add(Reproceso)

                    With Motivo
                        .DataPropertyName = "Motivo"
                        .Visible = False
                    End With
                    .Columns.Add(Motivo)

                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black

                End With
            Catch ex As Exception

            End Try
        End With
    End Sub


    ''' <summary>
    ''' Fills the report's table adapter with the rows for the given id and shows the report modally
    ''' in print layout. The call blocks until the report window is closed.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)

        Dim frmInforme As New frmReportes
        frmInforme.paConsDescolgado_rptTableAdapter.Fill(frmInforme.dtsODBC.paConsDescolgado_rpt, Id)

        frmInforme.rptDescolgado.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

        frmInforme.rptDescolgado.Visible = True
        frmInforme.ShowDialog()

    End Sub


    ''' <summary>
    ''' Enables the save button from the Escribir field of the permission rows for the given menu
    ''' value. Each row overwrites the previous setting, so with several rows the last one decides.
    ''' With no rows or no DataSet, the button keeps its designer state.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim datos As New DataSet
            datos = clsBaseDatos.Cargar_Permiso(intMenu)
            If datos Is Nothing = False Then
                If datos.Tables(0).Rows.Count > 0 Then
                    For Each dr As DataRow In datos.Tables(0).Rows
                        .btnGrabar.Enabled = dr("Escribir")
                    Next
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' For each grid row, the Id_Proc cell (index 1) feeds a chain of inserts: guide, guide detail,
    ''' program, program line, then hang record. Each step runs only if the previous one returned an
    ''' id above zero. Later rows reuse the program id kept in IdPr, so one pass yields one program
    ''' with a line per row. The success message appears after the loop whatever the per-row
    ''' results. An exception stops the loop, shows its message and skips the reload.
    ''' </summary>
    Private Sub grabar()
        Dim bolError As Boolean = False
        Dim Id, Id_ProcGuia, Id_ProcPrograma As Integer
        Dim IdPr, IdPrD, IdControl As Integer
        Dim bolIns As Boolean

        If Validar_Campo_vacio() = True Then
            Exit Sub
        End If
        Try
            With objform

                Id_ProcPrograma = 0
                bolIns = False
                Dim i As Integer

                For i = 0 To .dtgPrincipal.RowCount - 1
                    ' Reset per row so that a line id from an earlier row cannot carry over into
                    ' this row's check.
                    IdPrD = 0

                    Id_ProcGuia = clsBaseDatos.InsProcGuia(.dtgPrincipal.Item(1, i).Value)
                    If Id_ProcGuia > 0 Then
                        ' Keeps the guide id, which is passed later to the hang insert.
                        Id = Id_ProcGuia
                        IdControl = clsBaseDatos.InsProcGuiaDet(.dtgPrincipal.Item(1, i).Value, Id_ProcGuia)

                        If IdControl > 0 Then

                            ' bolIns becomes True after the first program insert, whatever id that
                            ' insert returned, so it runs at most once per save.
                            If bolIns = False Then
                                Id_ProcPrograma = clsBaseDatos.InsProcPrograma(Id_ProcGuia)
                                bolIns = True
                            Else
                                Id_ProcPrograma = IdPr
                            End If

                            If Id_ProcPrograma > 0 Then

                                IdPr = Id_ProcPrograma

                                IdPrD = clsBaseDatos.InsProcProgramaDet(.dtgPrincipal.Item(1, i).Value, IdPr, IdControl)
                                If IdPrD > 0 Then
                                    bolGuardar = True
                                End If
                            End If
                        End If
                    End If
                    ' The hang record is inserted only when this row's guide, detail, program and
                    ' program line all got ids, so it is never linked to another row's.
                    If IdPrD > 0 Then
                        ' Cells holding DBNull get defaults before the call. The descolgado
                        ' quantity, kilos and unhang user default to zero, the unhang date to the
                        ' current time, and the reason to an empty string. Kilos is passed in two
                        ' argument positions. IdControl is reused here to hold the hang record's
                        ' id.
                        IdControl = clsBaseDatos.InsProcColgado(2, IdPr, .dtgPrincipal.Item(ColGrid.Viga, i).Value, .dtgPrincipal.Item(ColGrid.Cliente, i).Value, .dtgPrincipal.Item(ColGrid.Producto, i).Value, .dtgPrincipal.Item(ColGrid.Cant_Colgado, i).Value, .dtgPrincipal.Item(ColGrid.Turno, i).Value, IIf(.dtgPrincipal.Item(ColGrid.Cant_Desc, i).Value Is DBNull.Value, 0, .dtgPrincipal.Item(ColGrid.Cant_Desc, i).Value), IIf(.dtgPrincipal.Item(ColGrid.Cant_Kilos, i).Value Is DBNull.Value, 0, .dtgPrincipal.Item(ColGrid.Cant_Kilos, i).Value), Id, .dtgPrincipal.Item(ColGrid.Id_UsuarioModCol, i).Value, .dtgPrincipal.Item(ColGrid.FechaModCol, i).Value, IIf(.dtgPrincipal.Item(ColGrid.Id_UsuarioModDesCol, i).Value Is DBNull.Value, 0, .dtgPrincipal.Item(ColGrid.Id_UsuarioModDesCol, i).Value), IIf(.dtgPrincipal.Item(ColGrid.FechaModDesCol, i).Value Is DBNull.Value, Now, .dtgPrincipal.Item(ColGrid.FechaModDesCol, i).Value), IIf(.dtgPrincipal.Item(ColGrid.Cant_Kilos, i).Value Is DBNull.Value, 0, .dtgPrincipal.Item(ColGrid.Cant_Kilos, i).Value), .dtgPrincipal.Item(ColGrid.Reproceso, i).Value, IIf(.dtgPrincipal.Item(ColGrid.Motivo, i).Value Is DBNull.Value, "", .dtgPrincipal.Item(ColGrid.Motivo, i).Value))

                        If IdControl > 0 Then
                            bolGuardar = True
                        End If
                    End If

                Next
                MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

            End With

        Catch ex As Exception
            bolError = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
        End Try
        ' Reloading only after a pass without exceptions shows what was stored for the selected
        ' date. After an error, the grid keeps its rows as they were.
        If bolError = False Then
            CargarGrilla()
        End If
    End Sub

    ''' <summary>
    ''' Queries the rows for the selected program date, formatted as a four-digit year, two-digit
    ''' month and two-digit day with no separators.
    ''' </summary>
    Private Sub CargarGrilla()
        With objform
            Try
                Dim datos As New DataSet
                datos = clsBaseDatos.SelProcGuia(Format(.dtpFechaPrograma.Value, "yyyyMMdd"))

                If datos Is Nothing = False Then
                    If datos.Tables(0).Rows.Count > 0 Then
                        ' The loop binds the same table once per row. The end state equals binding
                        ' it once, with row resizing and new-row entry turned off.
                        For Each dr As DataRow In datos.Tables(0).Rows
                            .dtgPrincipal.DataSource = datos.Tables(0)
                            .dtgPrincipal.AllowUserToResizeRows = False
                            .dtgPrincipal.AllowUserToAddRows = False
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' An empty table is still bound, so rows from an earlier date are cleared
                        ' and only new-row entry is turned off.
                        .dtgPrincipal.DataSource = datos.Tables(0)
                        .dtgPrincipal.AllowUserToAddRows = False
                    End If
                Else
                    ' A missing DataSet is treated as a failed query and leaves the grid
                    ' unchanged.
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try

        End With
    End Sub


End Class
