' Runs the reception-note entry form: it listens to the form's events, fills the header and the
' detail grid from CLS_BaseDatos, checks the input and writes the note and its lines back. The
' constructor either starts a new note (next number, empty grid, optional client by RUT) or loads
' an existing one by Id. Estado_Form records which of the two is active, and save, delete and
' print all branch on it. Permission flags are read once at construction and decide whether saving
' and ticking lines for removal are allowed. The product and client pickers hand their choice back
' through clsParametros, which this class reads right after creating them, and a successful save
' reloads the note in modify mode.
Imports System.Data.SqlClient
Imports System.Data
Public Class Cls_Ingreso_Guia


    ''' <summary>
    ''' The form this class controls; WithEvents lets the Handles clauses below receive its custom
    ''' events.
    ''' </summary>
    Private WithEvents objform As New Frm_Ingreso_Guia
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim _nombre_actual As String
    Dim clsUtiles As New Cls_Utiles

    ''' <summary>
    ''' Values for Estado_Form: Nuevo marks a note not yet saved, Modificar one loaded from the
    ''' database or already written to it.
    ''' </summary>
    Enum bolEstado
        Nuevo = True
        Modificar = False
    End Enum
    ''' <summary>
    ''' Grid column positions; the code below indexes dtgPrincipal with these same numbers directly.
    ''' Id holds the detail line's database key, or 0 for a line not yet saved, and Grabar uses that
    ''' to choose between insert and update.
    ''' </summary>
    Enum ColGrid
        Rechazado = 0
        Id = 1
        CodComp = 2
        IdProducto = 3
        Descripcion = 4
        Cantidad = 5
        servicio = 6
    End Enum
    'Variables privadas 
    Dim bolEstado_Nuevo As Boolean
    Dim intId_Guia As Integer
    Dim intId_CLiente As Integer
    ''' <summary>
    ''' Set from the header's Pendiente column. A pending note keeps its grid editable and hides the
    ''' rejection column.
    ''' </summary>
    Dim bolPendiente As Boolean
    Dim Strtr_Descripcion As String
    ''' <summary>
    ''' Save permission for the current mode, set by Permiso; it stays False when no permission row
    ''' comes back.
    ''' </summary>
    Dim bolPermisoGrabar As Boolean
    ''' <summary>
    ''' True once Grabar succeeds in this session, which lets evtImprimir print without asking to
    ''' save first.
    ''' </summary>
    Dim bolGrabar As Boolean = False
    ''' <summary>
    ''' Shared by ValorMaximo, CargarCliente and CargarEncabezado; each call replaces what the
    ''' previous one loaded.
    ''' </summary>
    Dim dsResultados As New System.Data.DataSet
    ''' <summary>
    ''' Keeps the client picker from opening more than once. It is also set on cancel, so a client
    ''' lookup fired while the form closes opens no picker.
    ''' </summary>
    Public bolLost As Boolean = False
    ''' <summary>
    ''' Cleared when the loaded note has an Id_Prg, which stops the product picker from writing into
    ''' the grid.
    ''' </summary>
    Dim bolAgregar As Boolean = True
    ''' <summary>
    ''' Rejection permission from PermisoRechazo. When it is set, CargarEncabezado shows column 0 so
    ''' lines can be ticked for removal on save.
    ''' </summary>
    Public bol_Rechazo As Boolean
    'Propiedades  de la clase
    Public Sub New(ByVal objformPrincipal As Form, ByVal bolEstForm As Boolean, ByVal Rut As String, ByVal Id As Integer)
        ' bolInicial tells the event handlers that setup is under way: evtBuscar skips its lookup,
        ' and evtTotalcantidad recomputes only in modify mode, until the flag is cleared at the
        ' end.
        objform.bolInicial = True
        LimpiarFormulario()

        ' Must come after LimpiarFormulario, which ends by forcing Estado_Form to Nuevo. It must
        ' also come before Permiso, which picks its permission column from this state.
        Estado_Form = bolEstForm
        Permiso(My.Resources.msgValoresFormulario.GuiadeRecepcion)
        If Estado_Form = Cls_Ingreso_Guia.bolEstado.Modificar Then
            ' Rejection permission is only read for existing notes; for a new note bol_Rechazo
            ' stays False.
            Me.PermisoRechazo(My.Resources.msgValoresFormulario.GR_Rechazo)
            Me.Id_Guia = Id
            ' Actualizar 0 copies the header fields into the form and loads the detail lines. The
            ' RUT box is then locked and the search button hidden, so an existing note's client
            ' cannot be changed.
            Me.CargarEncabezado(Id, Actualizar:=0)
            objform.tbxCodRut.ReadOnly = True
            objform.btnBuscar.Visible = False
        Else
            ' New note: propose the next number, then load with Id -1, which leaves an empty grid
            ' that accepts new rows.
            Me.ValorMaximo()
            Me.CargarEncabezado(-1, 1)
            ' A RUT given by the caller is looked up straight away; otherwise the user picks the
            ' client through the search button.
            If Rut <> "" Then
                objform.tbxCodRut.Text = Rut
                Me.CargarCliente()

            Else
                objform.btnBuscar.Visible = True

            End If
        End If

        ' Shown with the caller as owner; Show returns without waiting for the form to close.
        objform.Show(objformPrincipal)
        ' In modify mode the change flag is reset after loading, so the loaded values alone do not
        ' count as unsaved changes in evtImprimir.
        If Estado_Form = False Then
            objform.bolCambio = False
        End If
        objform.bolInicial = False
    End Sub
    Public Property Estado_Form() As Boolean
        Get
            Return bolEstado_Nuevo
        End Get
        Set(ByVal value As Boolean)
            bolEstado_Nuevo = value
        End Set
    End Property
    Public Property Id_Guia() As Integer
        Get
            Return intId_Guia
        End Get
        Set(ByVal value As Integer)
            intId_Guia = value
        End Set
    End Property
    Public Property Id_CLiente() As Integer
        Get
            Return intId_CLiente
        End Get
        Set(ByVal value As Integer)
            intId_CLiente = value
        End Set
    End Property

    Public Property bolRechazo() As Boolean
        Get
            Return bol_Rechazo
        End Get
        Set(ByVal value As Boolean)
            bol_Rechazo = value
        End Set
    End Property

    ''' <summary>
    ''' Deleting by selection only works while the rejection column is hidden; with it shown, lines
    ''' are removed by ticking them and saving.
    ''' </summary>
    Private Sub evtEliminar() Handles objform.evtEliminar
        If Not objform.dtgPrincipal.Columns(0).Visible Then
            EliminarLinea()
        End If
    End Sub
    Private Sub evtGrabar() Handles objform.evtGrabar
        Grabar()
    End Sub
    ''' <summary>
    ''' Ignored while the constructor is still setting up the form.
    ''' </summary>
    Private Sub evtBuscar() Handles objform.evtBuscar
        With objform
            If Not .bolInicial Then
                CargarCliente()
            End If
        End With
    End Sub
    Private Sub evtFiltrar() Handles objform.evtFiltro
        CargarCliente()
    End Sub

    ''' <summary>
    ''' Looks up the product by the value in the edited cell and writes its COD_Comp into column 2
    ''' of that row. With several matches the last one wins; errors are swallowed.
    ''' </summary>
    Private Sub evtCodigoProd(ByVal col As Integer, ByVal row As Integer) Handles objform.evtCodProducto

        With objform
            Try
                Dim dsDatos As New DataSet
                Dim dtrDatos As DataRow
                dsDatos = clsBaseDatos.SelNomProducto(.dtgPrincipal.Item(col, row).Value)
                If Not dsDatos Is Nothing Then
                    If dsDatos.Tables(0).Rows.Count > 0 Then
                        For Each dtrDatos In dsDatos.Tables(0).Rows
                            .dtgPrincipal.Item(2, row).Value = dtrDatos("COD_Comp").ToString()
                        Next
                    End If
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Recomputes the total as the sum of column 5; for example, rows holding 3, empty and 5 give
    ''' 8. It runs after setup, and at any time in modify mode.
    ''' </summary>
    Private Sub evtTotalcantidad() Handles objform.evtTotalCantidad
        With objform
            If Not .bolInicial Or Estado_Form = False Then


                Try
                    Dim intContdorLinea As Integer = 0
                    For intLinea As Integer = 0 To .dtgPrincipal.RowCount - 1
                        ' A value in column 5 that cannot be converted raises an exception, which
                        ' leaves the previous total in place. An empty one is skipped: under Mono
                        ' the bound new row leaves blank rows.
                        If .dtgPrincipal.Item(5, intLinea).Value & "" <> "" Then
                            intContdorLinea += .dtgPrincipal.Item(5, intLinea).Value
                        End If
                    Next
                    .tbxCantidad.Text = intContdorLinea.ToString
                Catch ex As Exception
                End Try
            End If
        End With
    End Sub
    ''' <summary>
    ''' Opens the product picker and puts the chosen product into the grid. This only happens when
    ''' the note accepts added lines and saving is enabled.
    ''' </summary>
    Private Sub evtBuscarProductos() Handles objform.evtBuscarProductos
        With objform
            Try
                ' Under Mono a double-click puts the cell in edit mode, whose empty text would
                ' overwrite the chosen product when the edit ends.
                .dtgPrincipal.EndEdit()

                If bolAgregar = True Then


                    If .btnGrabar.Enabled AndAlso (Estado_Form = True Or Estado_Form = False) Then
                        Dim Cod_Producto As String
                        ' A DBNull code means the current row has no product yet, so the choice
                        ' goes to a new line. A filled code means the current row's product gets
                        ' replaced.
                        If Not IsDBNull(.dtgPrincipal.Item(2, .dtgPrincipal.CurrentRow.Index).Value) Then
                            Cod_Producto = .dtgPrincipal.Item(2, .dtgPrincipal.CurrentRow.Index).Value
                        Else
                            Cod_Producto = ""
                        End If
                        ' The picker's result is read from clsParametros after it is created.
                        Dim Formulario As New Cls_Mantenedor_ConsProductos(objform, .tbxCodRut.Text.Trim)
                        If Cod_Producto = "" Then
                            ' The line goes into the first data row without a product, or into one
                            ' added for it (under Mono the new row may have no data behind it).
                            IrALineaNueva(.dtgPrincipal, 2)
                            ' Id 0 marks the line as new so that Grabar inserts it. Quantity
                            ' starts at 0, which Validar_Campo_vacio rejects until the user enters
                            ' an amount.
                            .dtgPrincipal.Item(1, .dtgPrincipal.CurrentCell.RowIndex).Value = 0
                            .dtgPrincipal.Item(3, .dtgPrincipal.CurrentRow.Index).Value = clsParametros.Id_Producto
                            .dtgPrincipal.Item(2, .dtgPrincipal.CurrentRow.Index).Value = clsParametros.str_CodCompuesto
                            .dtgPrincipal.Item(4, .dtgPrincipal.CurrentRow.Index).Value = clsParametros.str_Descripcion
                            .dtgPrincipal.Item(5, .dtgPrincipal.CurrentRow.Index).Value = 0
                        Else
                            ' An empty code means nothing was picked, so the existing row is left
                            ' as it is.
                            If clsParametros.str_CodCompuesto <> "" Then
                                .dtgPrincipal.Item(3, .dtgPrincipal.CurrentRow.Index).Value = clsParametros.Id_Producto
                                .dtgPrincipal.Item(2, .dtgPrincipal.CurrentRow.Index).Value = clsParametros.str_CodCompuesto
                                .dtgPrincipal.Item(4, .dtgPrincipal.CurrentRow.Index).Value = clsParametros.str_Descripcion
                                .dtgPrincipal.Item(5, .dtgPrincipal.CurrentRow.Index).Value = 0
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Prints at once after a save in this session. Otherwise, with saving enabled and unsaved
    ''' changes, it offers to save first and prints only if that save succeeds; with no changes it
    ''' prints directly. With saving disabled, only an existing note is printed.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir

        Try
            If bolGrabar Then
                imprimir(Me.Id_Guia)
            Else
                If objform.btnGrabar.Enabled Then
                    If objform.bolCambio Then
                        If MsgBox(My.Resources.Mensajes.msgGuardar, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                            Grabar()
                            If bolGrabar Then
                                imprimir(Me.Id_Guia)
                            End If
                        End If
                    Else
                        imprimir(Me.Id_Guia)
                    End If
                Else
                    If Estado_Form = False Then
                        imprimir(Me.Id_Guia)
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub evtNuevo() Handles objform.evtNuevo
        LimpiarFormulario()
    End Sub

    Private Sub evtCancelar() Handles objform.evtCancelar

        bolLost = True
        objform.Close()

    End Sub
    ''' <summary>
    ''' Deletes the selected grid rows after one confirmation. For an existing note, each row is
    ''' first deleted in the database by its detail Id with mode 1. Status 1 removes it from the
    ''' grid, and status 2 shows an error and stops. For a new note, rows are only removed from the
    ''' grid.
    ''' </summary>
    Private Sub EliminarLinea()
        With objform
            If MsgBox(My.Resources.Mensajes.msgEliminarLinea, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                Dim bolEliminado As Boolean = False
                Dim intEstado As Integer
                ' Walks from the last row down so that RemoveAt does not shift rows not yet
                ' visited.
                For intLinea As Integer = .dtgPrincipal.RowCount - 1 To 0 Step -1
                    Try
                        If .dtgPrincipal.Rows(intLinea).Selected = True Then

                            If Estado_Form = False Then

                                intEstado = clsBaseDatos.DelGuiaDetLinea(.dtgPrincipal.Item(1, intLinea).Value, 1)
                                'Eliminar fisicamente
                            Else
                                'Eliminar 
                                intEstado = 1
                            End If

                            If intEstado = 1 Then
                                .dtgPrincipal.Rows.RemoveAt(intLinea)

                            ElseIf intEstado = 2 Then

                                MsgBox(My.Resources.Mensajes.msgErrorEliminar, MsgBoxStyle.Critical, My.Resources.Mensajes.msgMensaje)
                                Exit For
                            End If
                        End If
                    Catch ex As Exception

                    End Try
                Next
                ' intEstado holds the status of the last processed row. On 1, an existing note's
                ' detail is reloaded; Actualizar 1 leaves the header fields untouched.
                If intEstado = 1 Then
                    If Estado_Form = False Then
                        Me.CargarEncabezado(Me.Id_Guia, Actualizar:=1)
                    End If
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Removes the lines ticked in column 0; Grabar calls it after the note is saved. The
    ''' confirmation is asked at the first ticked row only, and answering No stops the loop with
    ''' nothing removed. For existing notes, each line is deleted in the database with mode 2 before
    ''' it is dropped from the grid.
    ''' </summary>
    Private Sub EliminarLineaPrograma()
        With objform
            Dim bolEliminado As Boolean = False

            Dim bolpreguntar As Boolean = False
            Dim intEstado As Integer
            For intLinea As Integer = .dtgPrincipal.RowCount - 1 To 0 Step -1
                Try
                    If .dtgPrincipal.Item(0, intLinea).Value = True Then
                        If bolpreguntar = False Then
                            bolpreguntar = True
                            If MsgBox(My.Resources.Mensajes.msgEliminarLinea, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.Mensajes.msgMensaje) = MsgBoxResult.Yes Then
                                bolEliminado = True
                            End If
                        End If
                        If bolEliminado = False Then
                            Exit For
                        End If
                        If Estado_Form = False Then

                            intEstado = clsBaseDatos.DelGuiaDetLinea(.dtgPrincipal.Item(1, intLinea).Value, 2)
                            'Eliminar fisicamente
                        Else
                            'Eliminar 
                            intEstado = 1
                        End If

                        If intEstado = 1 Then
                            .dtgPrincipal.Rows.RemoveAt(intLinea)

                        ElseIf intEstado = 2 Then

                        End If
                    End If
                Catch ex As Exception

                End Try
            Next
            ' Same reload as at the end of EliminarLinea, based on the status of the last ticked
            ' row.
            If intEstado = 1 Then
                If Estado_Form = False Then
                    Me.CargarEncabezado(Me.Id_Guia, Actualizar:=1)
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Proposes the next note number from the highest stored one. An empty n_mayor (no notes yet)
    ''' gives 1, and 41 gives 42.
    ''' </summary>
    Private Sub ValorMaximo()
        With objform
            Try

                dsResultados = clsBaseDatos.SelGuiaValorMaximo()
                If Not dsResultados Is Nothing Then
                    If dsResultados.Tables(0).Rows.Count > 0 Then
                        Dim Dtr As DataRow
                        For Each Dtr In dsResultados.Tables(0).Rows
                            If Dtr("n_mayor").ToString = "" Then
                                .tbxNGuia.Text = "1"
                            Else
                                .tbxNGuia.Text = Dtr("n_mayor") + 1
                            End If
                        Next
                    End If
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub


    ''' <summary>
    ''' Only acts for a new note. Exactly one client matching the RUT fills the name and unlocks the
    ''' detail; any other count opens the client picker, at most once while bolLost is set.
    ''' </summary>
    Private Sub CargarCliente()
        With objform

            Try

                If Estado_Form = True Then
                    dsResultados = clsBaseDatos.SelIGuiaClientes(.tbxCodRut.Text.Trim, Me.Id_CLiente)
                    If Not dsResultados Is Nothing Then
                        If dsResultados.Tables(0).Rows.Count = 1 Then
                            Dim Dtr As DataRow
                            For Each Dtr In dsResultados.Tables(0).Rows
                                .tbxRazonSocial.Text = Dtr("RAZON_SOCIAL").ToString
                                Me.Id_CLiente = Dtr("Id").ToString
                                ' Unlocks detail entry and saving; the save button follows the
                                ' permission read in Permiso.
                                .grpDetalle.Enabled = True
                                .btnGrabar.Enabled = bolPermisoGrabar
                                .btnBuscar.Visible = False
                                .btnImprimir.Enabled = True
                                .tbxDocRef.Focus()
                                .tbxCodRut.BackColor = Color.LightGoldenrodYellow
                                .tbxRazonSocial.BackColor = Color.LightGoldenrodYellow
                                .tbxCodRut.ReadOnly = True
                                .dtgPrincipal.DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                                .dtgPrincipal.ReadOnly = False
                            Next
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                        Else
                            ' The picker returns the RUT and client Id through clsParametros. An
                            ' empty RUT means nothing was chosen, so the guard is released and
                            ' focus returns to the RUT box. Otherwise the method calls itself to
                            ' load the chosen client, and bolLost stays True afterwards until
                            ' LimpiarFormulario clears it.
                            If Me.bolLost = False Then
                                bolLost = True
                                Dim Formulario As New Cls_Mantenedor_ConsClientes(objform, .tbxCodRut.Text.Trim)
                                .tbxCodRut.Text = clsParametros.str_Rut
                                Me.Id_CLiente = clsParametros.Id_TrasId_Cliente
                                If clsParametros.str_Rut = "" Then
                                    .tbxCodRut.Focus()
                                    bolLost = False
                                    Exit Sub
                                End If
                                Me.CargarCliente()
                                .tbxDocRef.Focus()
                            End If

                        End If
                    Else
                        ' A Nothing result from the lookup is reported as a failed operation.
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Loads note Id: table 0 holds the header and table 1 the detail lines. Actualizar 0 also
    ''' copies the header into the form and sets the editing rules; any other value only refreshes
    ''' the detail grid. Errors are swallowed.
    ''' </summary>
    Private Sub CargarEncabezado(ByVal Id As Integer, ByVal Actualizar As Short)
        With objform
            Try

                dsResultados = clsBaseDatos.SelGuiaCargar(Id)
                If Not dsResultados Is Nothing Then
                    If dsResultados.Tables(0).Rows.Count > 0 Then

                        Dim Dtr As DataRow
                        For Each Dtr In dsResultados.Tables(0).Rows
                            If Actualizar = 0 Then
                                Me.Id_Guia = Dtr("Id")
                                .tbxRazonSocial.Text = Dtr("RAZON_SOCIAL").ToString
                                .tbxCantidad.Text = Dtr("TOTAL").ToString
                                .tbxCodRut.Text = Dtr("RUT").ToString
                                .tbxDocRef.Text = Dtr("DOC_REFERENCIA").ToString
                                .tbxGlosa.Text = Dtr("Glosa").ToString
                                .tbxNGuia.Text = Dtr("NRO_GUIA").ToString
                                .dtpFecha.Value = Dtr("FECHA").ToString
                                .dtpFechaCompromiso.Value = Dtr("FEC_COMPROMISO").ToString
                                bolPendiente = Dtr("Pendiente")
                                Me.Id_CLiente = Dtr("Id_Cliente")

                                ' A note with an Id_Prg is tied to a program: dates and reference
                                ' are locked, and no lines can be added or picked. Saving is
                                ' allowed only while the note is pending and the user has
                                ' permission.
                                If Not IsDBNull(Dtr("Id_Prg")) Then
                                    .btnGrabar.Enabled = IIf(bolPendiente, bolPermisoGrabar, False)
                                    .tbxDocRef.ReadOnly = True
                                    .dtpFecha.Enabled = False
                                    .dtpFechaCompromiso.Enabled = False
                                    .dtgPrincipal.AllowUserToAddRows = False

                                    .dtgPrincipal.DefaultCellStyle.SelectionBackColor = Color.Gray
                                    bolAgregar = False
                                Else
                                    ' Free note: lines can be added, and code, description and
                                    ' quantity can be edited.
                                    bolAgregar = True
                                    .btnGrabar.Enabled = bolPermisoGrabar
                                    .dtgPrincipal.AllowUserToAddRows = True
                                    If .dtgPrincipal.AllowUserToAddRows Then
                                        .dtgPrincipal.Columns(5).ReadOnly = False
                                        .dtgPrincipal.Columns(2).ReadOnly = False
                                        .dtgPrincipal.Columns(4).ReadOnly = False
                                    Else
                                        .dtgPrincipal.Columns(5).ReadOnly = True
                                        .dtgPrincipal.Columns(5).DefaultCellStyle.SelectionBackColor = Color.Gray
                                        .dtgPrincipal.Columns(2).ReadOnly = True
                                        .dtgPrincipal.Columns(2).DefaultCellStyle.SelectionBackColor = Color.Gray
                                        .dtgPrincipal.Columns(4).ReadOnly = True
                                        .dtgPrincipal.Columns(4).DefaultCellStyle.SelectionBackColor = Color.Gray

                                        .dtgPrincipal.ContextMenuStrip = Nothing
                                    End If
                                End If
                            End If
                        Next
                    End If
                    ' Detail rules: a pending note stays editable with the rejection column
                    ' hidden. With rejection permission, column 0 is shown and editing follows the
                    ' save permission. Otherwise the grid is read-only unless saving is enabled.
                    If dsResultados.Tables(1).Rows.Count > 0 Then
                        Dim Dtr As DataRow
                        For Each Dtr In dsResultados.Tables(1).Rows
                            .dtgPrincipal.DataSource = dsResultados.Tables(1)
                            If bolPendiente Then
                                .dtgPrincipal.AllowUserToAddRows = True
                                .dtgPrincipal.ReadOnly = False
                                .tbxCodRut.ReadOnly = True
                                .tbxCodRut.BackColor = Color.White
                                .dtgPrincipal.Columns(0).Visible = False
                            ElseIf Me.bolRechazo Then
                                .dtgPrincipal.ReadOnly = Not bolPermisoGrabar
                                .btnGrabar.Enabled = bolPermisoGrabar
                                .dtgPrincipal.Columns(0).Visible = True
                            Else
                                .dtgPrincipal.ReadOnly = Not (.btnGrabar.Enabled)
                                .dtgPrincipal.Columns(0).Visible = False
                            End If

                            .grpDetalle.Enabled = True
                            .btnImprimir.Enabled = True
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' No detail lines: a new note (Id -1) only allows adding and deleting
                        ' rows. Any other Id binds the empty table, so the grid drops the lines
                        ' shown before.
                        If Id = -1 Then
                            .dtgPrincipal.AllowUserToAddRows = True
                            .dtgPrincipal.AllowUserToDeleteRows = True
                        Else
                            .dtgPrincipal.DataSource = dsResultados.Tables(1)
                            .dtgPrincipal.AllowUserToAddRows = True
                            .dtgPrincipal.AllowUserToDeleteRows = True
                        End If
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Returns True when something blocks saving, after telling the user what it is; False lets
    ''' Grabar go ahead. Checks run in order (lines, dates, RUT, reference, total) and stop at the
    ''' first failure. If anything throws, the empty Catch ends the function with its default False.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean

        With objform
            Try
                Dim bolCampoVacio As Boolean = False
                Dim int_Limite As Integer
                ' The bottom new row is left out when row adding is on; for example, 4 rows with
                ' adding allowed checks rows 0 to 2. A limit below 0 means there are no lines at
                ' all.
                If .dtgPrincipal.AllowUserToAddRows = True Then
                    int_Limite = .dtgPrincipal.RowCount - 2
                Else
                    int_Limite = .dtgPrincipal.RowCount - 1
                End If
                If int_Limite >= 0 Then
                    For cont As Integer = 0 To int_Limite

                        ' A quantity of "0" counts as missing, so every line needs a non-zero
                        ' amount as well as a code and a description. A row with no data behind it,
                        ' or with none of the three, is no line: under Mono the bound new row
                        ' leaves such blank rows.
                        If .dtgPrincipal.Rows(cont).DataBoundItem IsNot Nothing AndAlso .dtgPrincipal.Item(5, cont).Value & .dtgPrincipal.Item(4, cont).Value & .dtgPrincipal.Item(2, cont).Value & "" <> "" AndAlso (.dtgPrincipal.Item(5, cont).Value.ToString = "" Or .dtgPrincipal.Item(4, cont).Value.ToString = "" Or .dtgPrincipal.Item(2, cont).Value.ToString = "" Or .dtgPrincipal.Item(5, cont).Value.ToString = "0") AndAlso Not .dtgPrincipal.Rows(cont).IsNewRow Then
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                            bolCampoVacio = True
                            Exit For

                        End If
                    Next
                    If bolCampoVacio Then
                        MsgBox(My.Resources.msgIGuia.msgDetalle, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                        Return True
                    End If
                Else
                    MsgBox(My.Resources.msgIGuia.msgDetalle, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Return True
                End If


                ' A due date earlier than the note date blocks the save and puts focus on the due
                ' date.
                If .dtpFechaCompromiso.Value < .dtpFecha.Value Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgIGuia.msgLafechaDebeSerMayor, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .dtpFechaCompromiso.Focus()
                    Exit Function
                End If

                ' Unlike the other checks, this message is only a warning: the checks below still
                ' run and the save goes ahead. DateDiff counts calendar days, so a note dated
                ' Monday with a due date of Tuesday gives 1 and triggers the warning.
                If (DateDiff("d", .dtpFecha.Value, .dtpFechaCompromiso.Value) < 2) Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgIGuia.msgLafechaorgura, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = False
                    .dtpFechaCompromiso.Focus()
                End If


                If .tbxCodRut.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgIGuia.msgRut, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxCodRut.Focus()
                    Exit Function
                End If


                If .tbxDocRef.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgIGuia.msgDocReferencia, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxDocRef.Focus()
                    Exit Function
                End If


                ' tbxCantidad is filled by evtTotalcantidad or from the loaded header. When it is
                ' empty, focus goes to the reference box.
                If .tbxCantidad.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgIGuia.msgDetalle, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxDocRef.Focus()
                    Exit Function
                End If
                Return False
            Catch ex As Exception
            End Try
        End With
    End Function

    Private Sub ConfigurarGrilla()
        Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a fresh note. It clears fields and flags, reloads the grid, sets default
    ''' dates, proposes the next number and ends by setting Estado_Form to Nuevo.
    ''' </summary>
    Private Sub LimpiarFormulario()
        With objform
            Try
                .bolCambio = False
                Me.Id_CLiente = 0
                .btnImprimir.Enabled = False
                .btnGrabar.Enabled = False
                .tbxCodRut.Clear()
                .tbxCodRut.BackColor = Color.White
                .tbxNGuia.Clear()
                .tbxCantidad.Clear()
                .tbxCodRut.ReadOnly = False
                .tbxCodRut.TabStop = True
                .tbxDocRef.Clear()
                ' Releases the client-picker guard so that a new lookup can open the picker again.
                bolLost = False
                .tbxGlosa.Clear()
                .tbxRazonSocial.Clear()
                .tbxRazonSocial.BackColor = Color.White
                .dtgPrincipal.Visible = False
                .dtgPrincipal.Visible = True
                .grpDetalle.Enabled = False
                bolGrabar = False
                .tbxCodRut.Focus()
                clsParametros.str_Rut = ""
                Id_CLiente = 0
                ' Id 0 with Actualizar -2 copies no header fields and rebinds the grid to the
                ' detail loaded for Id 0.
                CargarEncabezado(0, -2)
                .btnBuscar.Visible = True
                .tbxDocRef.ReadOnly = False
                .dtpFecha.Enabled = True
                .dtpFechaCompromiso.Enabled = True
                .dtpFecha.Value = Date.Now
                ' The due date defaults to three days ahead, moved to five when three lands on a
                ' weekend (weekday 1 or 7, with Sunday as first day). From a Wednesday, +3 is
                ' Saturday, so +5 gives Monday; from a Monday, +3 is Thursday and stays.
                If DatePart(DateInterval.Weekday, DateAdd("d", 3, Now)) = 1 Or DatePart(DateInterval.Weekday, DateAdd("d", 3, Now)) = 7 Then
                    .dtpFechaCompromiso.Value = DateAdd("d", 5, Date.Now)
                Else
                    .dtpFechaCompromiso.Value = DateAdd("d", 3, Date.Now)
                End If

                .dtgPrincipal.AllowUserToAddRows = True
                Me.ValorMaximo()
                Estado_Form = bolEstado.Nuevo
            Catch ex As Exception
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Fills and opens the report for the note number in tbxNGuia, passed as both ends of the
    ''' range, with the other filters given as "0". A non-numeric number box makes CInt throw, and
    ''' the Catch in evtImprimir absorbs that.
    ''' </summary>
    Private Sub imprimir(ByVal Id As Integer)
        Dim nguia, sid_planta, sid_cliente, si_estado, fechasol_i, fechasol_f, scodigoag, sguia, si_cliente, si_estadocontrol, si_planta As String
        Dim ival As Integer = 0

        Dim ntrans As Integer = 0
        Dim itrans As Integer = 0
        sid_planta = "0"
        sid_cliente = "0"
        si_estado = "0"
        fechasol_i = "0"
        fechasol_f = "0"
        scodigoag = "0"
        sguia = "0"
        si_cliente = "0"
        si_estadocontrol = "0"
        si_planta = "0"
        ntrans = 0
        itrans = CInt(objform.tbxNGuia.Text.Trim)
        ntrans = CInt(objform.tbxNGuia.Text.Trim)

        Dim Formulario As New frmReportes
        Formulario.paGuiaCargar_rptTableAdapter.Fill(Formulario.dtsODBC.paGuiaCargar_rpt, _
                                                         sid_planta, _
                                                         sid_cliente, _
                                                         itrans, _
                                                         ntrans, _
                                                         si_estado, _
                                                         fechasol_i, _
                                                         fechasol_f, _
                                                         scodigoag, _
                                                         ival)
        Formulario.rptViewGuia.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Formulario.rptViewGuia.Visible = True
        Formulario.Show()
    End Sub
    ''' <summary>
    ''' Reads save permission for the given menu: the Modificar column in modify mode, Escribir for
    ''' a new note. With several rows the last one wins.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        With objform

            Dim dtsDatos As New DataSet
            Dim dtrDatos As DataRow
            dtsDatos = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dtsDatos Is Nothing Then
                If dtsDatos.Tables(0).Rows.Count > 0 Then
                    For Each dtrDatos In dtsDatos.Tables(0).Rows
                        If Estado_Form = Cls_Ingreso_Guia.bolEstado.Modificar Then
                            bolPermisoGrabar = dtrDatos("Modificar")
                        Else
                            bolPermisoGrabar = dtrDatos("Escribir")
                        End If
                    Next
                End If
            End If

        End With

    End Sub
    ''' <summary>
    ''' Rejection permission comes from the Modificar column of the given menu. With no rows,
    ''' bol_Rechazo keeps its previous value.
    ''' </summary>
    Private Sub PermisoRechazo(ByVal intMenu As Integer)
        With objform

            Dim dtsDatos As New DataSet
            Dim dtrDatos As DataRow
            dtsDatos = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dtsDatos Is Nothing Then
                If dtsDatos.Tables(0).Rows.Count > 0 Then
                    For Each dtrDatos In dtsDatos.Tables(0).Rows
                        bolRechazo = dtrDatos("Modificar")
                    Next
                End If
            End If

        End With

    End Sub
    ''' <summary>
    ''' Saves the note once Validar_Campo_vacio passes: updates or inserts the header, writes each
    ''' line, removes ticked lines, then reloads in modify mode. A header result above 0 is the note
    ''' Id, 0 reports that the note already exists, and anything else means a failed operation.
    ''' </summary>
    Private Sub Grabar()
        If Not Me.Validar_Campo_vacio() Then
            With objform
                Try
                    Dim bolEliminado As String = 0
                    Dim intInsertado As Integer
                    Dim intInsDetGuia As Integer
                    Dim intFilaGrilla As Integer
                    Dim intLinGrilla As Integer
                    If Estado_Form = False Then
                        intInsertado = clsBaseDatos.UpdGuia(.tbxNGuia.Text.Trim, .tbxDocRef.Text.Trim, .dtpFechaCompromiso.Value, .dtpFecha.Value, Me.Id_CLiente, Me.Id_Guia, .tbxGlosa.Text.Trim, .tbxCantidad.Text.Trim, bolEliminado)
                    Else
                        intInsertado = clsBaseDatos.InsGuia(.tbxNGuia.Text.Trim, .tbxDocRef.Text.Trim, .dtpFechaCompromiso.Value, .dtpFecha.Value, Me.Id_CLiente, 2, .tbxGlosa.Text.Trim, .tbxCantidad.Text.Trim, bolEliminado)
                    End If
                    If intInsertado > 0 Then

                        ' Same bottom-row exclusion as in Validar_Campo_vacio.
                        If .dtgPrincipal.AllowUserToAddRows Then
                            intFilaGrilla = .dtgPrincipal.RowCount - 2
                        Else
                            intFilaGrilla = .dtgPrincipal.RowCount - 1
                        End If
                        For Intlinea As Integer = 0 To intFilaGrilla

                            ' Rows with no quantity are skipped. An Id of "0" marks a line added
                            ' in this session; it is inserted under the note and numbered by grid
                            ' position, so the third row gives 3. Any other Id updates that stored
                            ' line.
                            If .dtgPrincipal.Item(5, Intlinea).Value & "" <> "" Then
                                If .dtgPrincipal.Item(1, Intlinea).Value.ToString = "0" Then

                                    intInsDetGuia = clsBaseDatos.InsGuiaDetalle(intInsertado, Intlinea + 1, .dtgPrincipal.Item(3, Intlinea).Value, .dtgPrincipal.Item(5, Intlinea).Value, Me.Id_CLiente, 2, .dtgPrincipal.Item(2, Intlinea).Value, .dtgPrincipal.Item(4, Intlinea).Value, .dtgPrincipal.Item(6, Intlinea).Value)

                                Else
                                    intInsDetGuia = clsBaseDatos.UpdGuiaDetalle(.dtgPrincipal.Item(3, Intlinea).Value, .dtgPrincipal.Item(5, Intlinea).Value, .dtgPrincipal.Item(1, Intlinea).Value, .dtgPrincipal.Item(2, Intlinea).Value, .dtgPrincipal.Item(4, Intlinea).Value, .dtgPrincipal.Item(6, Intlinea).Value)
                                End If

                            End If
                        Next
                        'Elimina las lineas que perteneces auna programa
                        If objform.dtgPrincipal.Columns(0).Visible = True Then
                            EliminarLineaPrograma()
                        End If
                        ' The returned value becomes the note's key. Switching to Modificar and
                        ' reloading rebinds the grid with the stored line Ids, so a second save
                        ' updates the lines instead of inserting them again.
                        Id_Guia = intInsertado
                        ' Acá le devuelve el código
                        .bolCambio = False
                        .btnGrabar.Enabled = bolPermisoGrabar
                        bolGrabar = True
                        Me.Estado_Form = bolEstado.Modificar
                        CargarEncabezado(Me.Id_Guia, Actualizar:=0)
                        .bolCambio = False
                        MsgBox(My.Resources.msgIGuia.msgIngresoGuiaCorrecto, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                    ElseIf intInsertado = 0 Then
                        .DialogResult = Windows.Forms.DialogResult.None
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.msgRegion.msgYaExiste, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Else

                        .DialogResult = Windows.Forms.DialogResult.None
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    End If
                Catch ex As Exception
                    .btnGrabar.DialogResult = Windows.Forms.DialogResult.None
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End Try
            End With
        End If
    End Sub

End Class
