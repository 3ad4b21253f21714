''' <summary>
''' Drives a reprocess-entry form: it wraps Frm_Reprocesos, reacts to its events, and moves values
''' between the form's controls and CLS_BaseDatos. A session runs in order: the constructor clears
''' the form and reads the user's rights; a search by program number loads the razón social list and
''' stores intId_Programa; loading data binds the product and reprocess lists and switches to insert
''' mode; choosing a reprocess either resets to a new entry (value 0) or fills the controls from the
''' stored record and switches to modify mode. Saving inserts or updates depending on bolModificar
''' and then reloads the list, and printing opens a report for the selected reprocess. The mode
''' flags, the permission copies and intId_Programa are the state these handlers share.
''' </summary>
Public Class Cls_Reprocesos
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below receive the form's events; the form is
    ''' created together with this object, before the constructor body runs.
    ''' </summary>
    Dim WithEvents objform As New Frm_Reprocesos
    ''' <summary>
    ''' Data access for every query and save in this class; queries come back as DataSets and saves
    ''' as an Integer result code.
    ''' </summary>
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim _nombre_actual As String
    Dim clsUtiles As New Cls_Utiles
    Dim bolEstado_Nuevo As Boolean
    Dim bolIniciado As Boolean
    ''' <summary>
    ''' Mode flags. When bolModificar is True, the next save runs UpdReproceso; otherwise it runs
    ''' InsReproceso. Permiso first sets both flags from the user's rights, and evtCargarDatos and
    ''' CargarReproceso later set them as a pair, one True and the other False.
    ''' </summary>
    Dim bolModificar As Boolean
    Dim bolInsertar As Boolean
    ''' <summary>
    ''' Copies of the permission row that Permiso sets and nothing else changes; the save button is
    ''' enabled only when the current mode flag and its matching permission are both True.
    ''' </summary>
    Dim bolPermisoModificar As Boolean
    Dim bolPermisoInsertar As Boolean
    ''' <summary>
    ''' Header id of the searched program, taken from Id_Encabezado in CargarPrograma. It keys
    ''' inserts and the rejected-reprocess queries, so a search must run before loading data or
    ''' saving a new entry, or the value from an earlier search, or 0, is used.
    ''' </summary>
    Dim intId_Programa As Integer

    Public Enum IdMenu
        Reprocesos = 702
    End Enum

    ''' <summary>
    ''' The two values equal VB's numeric True (-1) and False (0).
    ''' </summary>
    Public Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum
    ''' <summary>
    ''' Zero-based positions of thirteen grid columns, Id at 0 through Id_producto at 12.
    ''' </summary>
    Public Enum ColGrid

        Id = 0
        NRO_PROGRAMA = 1
        COD_COMP = 2
        DESCRIPCION = 3
        CANTIDAD = 4
        CantCol = 5
        CantDescol = 6
        Control_Calidad = 7
        Reproceso = 8
        Merma = 9
        Total_Control = 10
        ESTADO_GUIA = 11
        Id_producto = 12
    End Enum

    ''' <summary>
    ''' Clears the form and reads the reprocess rights before showing it, so the mode and permission
    ''' flags are set before any event handler can run. Show with an owner is non-modal, so the
    ''' constructor returns while the form stays open.
    ''' </summary>
    Sub New(ByVal objformPrincipal As Form)

        With objform

            'Llamado a funciones de validaciones
            Limpiar_Formulario()
            ' The menu id comes from a resource value; Permiso fills the mode flags and the
            ' permission copies from the rights stored for it.
            Permiso(My.Resources.msgValoresFormulario.Reproceso)


            bolIniciado = False
            ' The product group stays disabled until evtCargarDatos or CargarReproceso enables it,
            ' so nothing can be entered before a program's data is loaded.
            .grpProducto.Enabled = False
            bolIniciado = False
            ' Visualisa formulario
            .Show(objformPrincipal)
        End With

    End Sub

    ''' <summary>
    ''' Passes the typed program number to the shared clsParametros.Id_Nro_Programa, lets
    ''' Cls_AyudaPrograma work with the form, then writes the shared value back to the box and
    ''' focuses it. With a blank box, the value already held in the shared field is kept and shown
    ''' again.
    ''' </summary>
    Private Sub evtAyudaPrograma() Handles objform.evtAyudaPrograma
        With objform

            If .tbxN_Programa.Text.Trim <> "" Then
                clsParametros.Id_Nro_Programa = .tbxN_Programa.Text.Trim
            End If
            ' The object is only constructed. The next line reads clsParametros.Id_Nro_Programa
            ' after this constructor returns, so any change the constructor makes to that field
            ' lands in the box.
            Dim ClsAyudaPrograma As New Cls_AyudaPrograma(objform)
            .tbxN_Programa.Text = clsParametros.Id_Nro_Programa.ToString
            .tbxN_Programa.Focus()
        End With
    End Sub

    ''' <summary>
    ''' Saves the form as one reprocess record. Each of the eleven items sends a flag "1" or "0",
    ''' its trimmed quantity text, its kilos as a Double, its product id and its product name;
    ''' unchecked items send product id 0 and an empty name. The treatment and follow-up boxes
    ''' become "1"/"0" flags. An update is keyed by ddlReproceso.SelectedValue; an insert is keyed
    ''' by intId_Programa and also sends the selected razón social.
    ''' </summary>
    Private Sub evtGrabar() Handles objform.evtGrabar
        Try
            ' Kilo texts are converted with CDbl after every "." is turned into ","; CDbl follows
            ' the current culture, so on a comma-decimal system "2.5" becomes "2,5" and parses as
            ' 2.5. An empty or non-numeric kilo box makes CDbl throw, and the Catch below shows
            ' the message without saving anything.
            Dim intRetorno As Integer
            ' IIf evaluates all of its arguments, so each product combo's SelectedValue and Text
            ' are read even for unchecked items; for an unchecked item, CInt(IIf(False, value, 0))
            ' still yields 0.
            With objform
                ' bolModificar is True after CargarReproceso has loaded a stored record, or when
                ' Permiso set it from the modify right and no load has changed it since.
                If bolModificar = True Then
                    'Update
                    intRetorno = clsBaseDatos.UpdReproceso(.ddlReproceso.SelectedValue, IIf(.chkItem1.Checked = True, "1", "0"), .tbxCantidad1.Text.Trim, _
                                                            IIf(.chkItem2.Checked = True, "1", "0"), .tbxCantidad2.Text.Trim, _
                                                            IIf(.chkItem3.Checked = True, "1", "0"), .tbxCantidad3.Text.Trim, _
                                                            IIf(.chkItem4.Checked = True, "1", "0"), .tbxCantidad4.Text.Trim, _
                                                            IIf(.chkItem5.Checked = True, "1", "0"), .tbxCantidad5.Text.Trim, _
                                                            IIf(.chkItem6.Checked = True, "1", "0"), .tbxCantidad6.Text.Trim, _
                                                            IIf(.chkItem7.Checked = True, "1", "0"), .tbxCantidad7.Text.Trim, _
                                                            IIf(.chkItem8.Checked = True, "1", "0"), .tbxCantidad8.Text.Trim, _
                                                            IIf(.chkItem9.Checked = True, "1", "0"), .tbxCantidad9.Text.Trim, _
                                                            IIf(.chkItem10.Checked = True, "1", "0"), .tbxCantidad10.Text.Trim, _
                                                            IIf(.chkItem11.Checked = True, "1", "0"), .tbxCantidad11.Text.Trim, _
                                                            IIf(.chkTratamiento1.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento2.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento3.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento4.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento5.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento6.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento7.Checked = True, "1", "0"), _
                                                            IIf(.chkSeguimiento1.Checked = True, "1", "0"), _
                                                            IIf(.chkSeguimiento2.Checked = True, "1", "0"), _
                                                            IIf(.chkSeguimiento3.Checked = True, "1", "0"), _
                                                            .tbxResponsable.Text.Trim, .dtpFechaResponsable.Value.ToString, _
                                                            CDbl(.tbxKilo1.Text.Trim.Replace(".", ",")), CDbl(.tbxKilo2.Text.Trim.Replace(".", ",")), _
                                                            CDbl(.tbxKilo3.Text.Trim.Replace(".", ",")), CDbl(.tbxKilo4.Text.Trim.Replace(".", ",")), _
                                                            CDbl(.tbxKilo5.Text.Trim.Replace(".", ",")), CDbl(.tbxKilo6.Text.Trim.Replace(".", ",")), _
                                                            CDbl(.tbxKilo7.Text.Trim.Replace(".", ",")), CDbl(.tbxKilo8.Text.Trim.Replace(".", ",")), _
                                                            CDbl(.tbxKilo9.Text.Trim.Replace(".", ",")), CDbl(.tbxKilo10.Text.Trim.Replace(".", ",")), _
                                                            CDbl(.tbxKilo11.Text.Trim.Replace(".", ",")), _
                                                            CInt(IIf(.chkItem1.Checked = True, .ddlProducto1.SelectedValue, 0)), CInt(IIf(.chkItem2.Checked = True, .ddlProducto2.SelectedValue, 0)), _
                                                            CInt(IIf(.chkItem3.Checked = True, .ddlProducto3.SelectedValue, 0)), CInt(IIf(.chkItem4.Checked = True, .ddlProducto4.SelectedValue, 0)), _
                                                            CInt(IIf(.chkItem5.Checked = True, .ddlProducto5.SelectedValue, 0)), CInt(IIf(.chkItem6.Checked = True, .ddlProducto6.SelectedValue, 0)), _
                                                            CInt(IIf(.chkItem7.Checked = True, .ddlProducto7.SelectedValue, 0)), CInt(IIf(.chkItem8.Checked = True, .ddlProducto8.SelectedValue, 0)), _
                                                            CInt(IIf(.chkItem9.Checked = True, .ddlProducto9.SelectedValue, 0)), CInt(IIf(.chkItem10.Checked = True, .ddlProducto10.SelectedValue, 0)), _
                                                            CInt(IIf(.chkItem11.Checked = True, .ddlProducto11.SelectedValue, 0)), _
                                                             IIf(.chkItem1.Checked = True, .ddlProducto1.Text, ""), IIf(.chkItem2.Checked = True, .ddlProducto2.Text, ""), _
                                                             IIf(.chkItem3.Checked = True, .ddlProducto3.Text, ""), IIf(.chkItem4.Checked = True, .ddlProducto4.Text, ""), _
                                                             IIf(.chkItem5.Checked = True, .ddlProducto5.Text, ""), IIf(.chkItem6.Checked = True, .ddlProducto6.Text, ""), _
                                                             IIf(.chkItem7.Checked = True, .ddlProducto7.Text, ""), IIf(.chkItem8.Checked = True, .ddlProducto8.Text, ""), _
                                                             IIf(.chkItem9.Checked = True, .ddlProducto9.Text, ""), IIf(.chkItem10.Checked = True, .ddlProducto10.Text, ""), _
                                                             IIf(.chkItem11.Checked = True, .ddlProducto11.Text, ""), _
                                                             .tbxTratamiento.Text.Trim, .tbxObservacion.Text.Trim)


                Else

                    'Insert
                    intRetorno = clsBaseDatos.InsReproceso(intId_Programa, IIf(.chkItem1.Checked = True, "1", "0"), .tbxCantidad1.Text.Trim, _
                                                            IIf(.chkItem2.Checked = True, "1", "0"), .tbxCantidad2.Text.Trim, _
                                                            IIf(.chkItem3.Checked = True, "1", "0"), .tbxCantidad3.Text.Trim, _
                                                            IIf(.chkItem4.Checked = True, "1", "0"), .tbxCantidad4.Text.Trim, _
                                                            IIf(.chkItem5.Checked = True, "1", "0"), .tbxCantidad5.Text.Trim, _
                                                            IIf(.chkItem6.Checked = True, "1", "0"), .tbxCantidad6.Text.Trim, _
                                                            IIf(.chkItem7.Checked = True, "1", "0"), .tbxCantidad7.Text.Trim, _
                                                            IIf(.chkItem8.Checked = True, "1", "0"), .tbxCantidad8.Text.Trim, _
                                                            IIf(.chkItem9.Checked = True, "1", "0"), .tbxCantidad9.Text.Trim, _
                                                            IIf(.chkItem10.Checked = True, "1", "0"), .tbxCantidad10.Text.Trim, _
                                                            IIf(.chkItem11.Checked = True, "1", "0"), .tbxCantidad11.Text.Trim, _
                                                            IIf(.chkTratamiento1.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento2.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento3.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento4.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento5.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento6.Checked = True, "1", "0"), _
                                                            IIf(.chkTratamiento7.Checked = True, "1", "0"), _
                                                            IIf(.chkSeguimiento1.Checked = True, "1", "0"), _
                                                            IIf(.chkSeguimiento2.Checked = True, "1", "0"), _
                                                            IIf(.chkSeguimiento3.Checked = True, "1", "0"), _
                                                            .tbxResponsable.Text.Trim, .dtpFechaResponsable.Value.ToString, _
                                                            CDbl(.tbxKilo1.Text.Trim.Replace(".", ",")), CDbl(.tbxKilo2.Text.Trim.Replace(".", ",")), _
                                                            CDbl(.tbxKilo3.Text.Trim.Replace(".", ",")), CDbl(.tbxKilo4.Text.Trim.Replace(".", ",")), _
                                                            CDbl(.tbxKilo5.Text.Trim.Replace(".", ",")), CDbl(.tbxKilo6.Text.Trim.Replace(".", ",")), _
                                                            CDbl(.tbxKilo7.Text.Trim.Replace(".", ",")), CDbl(.tbxKilo8.Text.Trim.Replace(".", ",")), _
                                                            CDbl(.tbxKilo9.Text.Trim.Replace(".", ",")), CDbl(.tbxKilo10.Text.Trim.Replace(".", ",")), _
                                                            CDbl(.tbxKilo11.Text.Trim.Replace(".", ",")), _
                                                            CInt(IIf(.chkItem1.Checked = True, .ddlProducto1.SelectedValue, 0)), CInt(IIf(.chkItem2.Checked = True, .ddlProducto2.SelectedValue, 0)), _
                                                            CInt(IIf(.chkItem3.Checked = True, .ddlProducto3.SelectedValue, 0)), CInt(IIf(.chkItem4.Checked = True, .ddlProducto4.SelectedValue, 0)), _
                                                            CInt(IIf(.chkItem5.Checked = True, .ddlProducto5.SelectedValue, 0)), CInt(IIf(.chkItem6.Checked = True, .ddlProducto6.SelectedValue, 0)), _
                                                            CInt(IIf(.chkItem7.Checked = True, .ddlProducto7.SelectedValue, 0)), CInt(IIf(.chkItem8.Checked = True, .ddlProducto8.SelectedValue, 0)), _
                                                            CInt(IIf(.chkItem9.Checked = True, .ddlProducto9.SelectedValue, 0)), CInt(IIf(.chkItem10.Checked = True, .ddlProducto10.SelectedValue, 0)), _
                                                            CInt(IIf(.chkItem11.Checked = True, .ddlProducto11.SelectedValue, 0)), _
                                                             IIf(.chkItem1.Checked = True, .ddlProducto1.Text, ""), IIf(.chkItem2.Checked = True, .ddlProducto2.Text, ""), _
                                                             IIf(.chkItem3.Checked = True, .ddlProducto3.Text, ""), IIf(.chkItem4.Checked = True, .ddlProducto4.Text, ""), _
                                                             IIf(.chkItem5.Checked = True, .ddlProducto5.Text, ""), IIf(.chkItem6.Checked = True, .ddlProducto6.Text, ""), _
                                                             IIf(.chkItem7.Checked = True, .ddlProducto7.Text, ""), IIf(.chkItem8.Checked = True, .ddlProducto8.Text, ""), _
                                                             IIf(.chkItem9.Checked = True, .ddlProducto9.Text, ""), IIf(.chkItem10.Checked = True, .ddlProducto10.Text, ""), _
                                                             IIf(.chkItem11.Checked = True, .ddlProducto11.Text, ""), _
                                                             CInt(.ddlrazonSocial.SelectedValue), .tbxTratamiento.Text.Trim, _
                                                             .tbxObservacion.Text.Trim)
                End If

                ' A positive result counts as success. The reprocess selector is set to 0, so
                ' CargarReproceso takes its new-entry path, refreshes the reprocess list and
                ' clears the form for the next record.
                If intRetorno > 0 Then
                    MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    .ddlReproceso.SelectedValue = 0
                    CargarReproceso()
                ElseIf intRetorno = 0 Then
                    ' Zero and negative results show the same not-done message and leave the form
                    ' unchanged, so the user can correct it and save again.
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            End With
        Catch ex As Exception
            ' Any exception, such as a failed number conversion, is shown with its own text, and
            ' neither the form nor the mode is reset.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
        End Try
    End Sub

    ''' <summary>
    ''' A search only reloads the program's razón social list and intId_Programa; the product lists
    ''' are bound later by evtCargarDatos.
    ''' </summary>
    Private Sub evtBuscar() Handles objform.evtBuscar
        CargarPrograma()
    End Sub

    ''' <summary>
    ''' Binds the product and reprocess lists for the current program and razón social, then puts
    ''' the form into insert mode. Eleven DataSets are fetched with identical arguments so that each
    ''' product combo gets its own DataTable; combos on one form bound to a shared table would share
    ''' one current position through the form's BindingContext and move together.
    ''' </summary>
    Private Sub evtCargarDatos() Handles objform.evtCargarDatos
        With objform
            Try

                Dim dtsReproceso As New DataSet
                Dim dtsProducto As New DataSet
                Dim dtsProducto2 As New DataSet
                Dim dtsProducto3 As New DataSet
                Dim dtsProducto4 As New DataSet
                Dim dtsProducto5 As New DataSet
                Dim dtsProducto6 As New DataSet
                Dim dtsProducto7 As New DataSet
                Dim dtsProducto8 As New DataSet
                Dim dtsProducto9 As New DataSet
                Dim dtsProducto10 As New DataSet

                ' Table 0 holds the product list and table 1 the existing reprocess records; only
                ' this first result feeds ddlReproceso.
                dtsReproceso = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                dtsProducto = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                dtsProducto2 = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                dtsProducto3 = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                dtsProducto4 = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                dtsProducto5 = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                dtsProducto6 = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                dtsProducto7 = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                dtsProducto8 = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                dtsProducto9 = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                dtsProducto10 = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)

                ' Everything in this block, including the switch to insert mode, needs the first
                ' DataSet to be non-Nothing; the other ten are checked separately inside it.
                If dtsReproceso IsNot Nothing Then
                    ' A list is rebound only when its table has rows, so an empty result leaves
                    ' the combo with its previous source. ddlReproceso is refreshed only when
                    ' there are both product rows and reprocess rows.
                    If dtsReproceso.Tables(0).Rows.Count > 0 Then
                        .ddlProducto1.DataSource = dtsReproceso.Tables(0)
                        If dtsReproceso.Tables(1).Rows.Count > 0 Then
                            .ddlReproceso.DataSource = dtsReproceso.Tables(1)
                        End If
                    End If
                    ' The remaining blocks repeat the same check for each copy: dtsProducto goes
                    ' to ddlProducto2, and so on, with the combo number one ahead of the DataSet
                    ' suffix.
                    If dtsProducto IsNot Nothing Then
                        If dtsProducto.Tables(0).Rows.Count > 0 Then
                            .ddlProducto2.DataSource = dtsProducto.Tables(0)
                        End If
                    End If
                    If dtsProducto2 IsNot Nothing Then
                        If dtsProducto2.Tables(0).Rows.Count > 0 Then
                            .ddlProducto3.DataSource = dtsProducto2.Tables(0)
                        End If
                    End If
                    If dtsProducto3 IsNot Nothing Then
                        If dtsProducto3.Tables(0).Rows.Count > 0 Then
                            .ddlProducto4.DataSource = dtsProducto3.Tables(0)
                        End If
                    End If
                    If dtsProducto4 IsNot Nothing Then
                        If dtsProducto4.Tables(0).Rows.Count > 0 Then
                            .ddlProducto5.DataSource = dtsProducto4.Tables(0)
                        End If
                    End If
                    If dtsProducto5 IsNot Nothing Then
                        If dtsProducto5.Tables(0).Rows.Count > 0 Then
                            .ddlProducto6.DataSource = dtsProducto5.Tables(0)
                        End If
                    End If
                    If dtsProducto6 IsNot Nothing Then
                        If dtsProducto6.Tables(0).Rows.Count > 0 Then
                            .ddlProducto7.DataSource = dtsProducto6.Tables(0)
                        End If
                    End If
                    If dtsProducto7 IsNot Nothing Then
                        If dtsProducto7.Tables(0).Rows.Count > 0 Then
                            .ddlProducto8.DataSource = dtsProducto7.Tables(0)
                        End If
                    End If
                    If dtsProducto8 IsNot Nothing Then
                        If dtsProducto8.Tables(0).Rows.Count > 0 Then
                            .ddlProducto9.DataSource = dtsProducto8.Tables(0)
                        End If
                    End If
                    If dtsProducto9 IsNot Nothing Then
                        If dtsProducto9.Tables(0).Rows.Count > 0 Then
                            .ddlProducto10.DataSource = dtsProducto9.Tables(0)
                        End If
                    End If
                    If dtsProducto10 IsNot Nothing Then
                        If dtsProducto10.Tables(0).Rows.Count > 0 Then
                            .ddlProducto11.DataSource = dtsProducto10.Tables(0)
                        End If
                    End If

                    ' Clearing after binding applies the -1 selection to the freshly bound lists
                    ' and sets every quantity and kilo box to 0, so a save straight after loading
                    ' sends zeros for all items.
                    Limpiar_Formulario()
                    bolModificar = False
                    bolInsertar = True
                    .grpProducto.Enabled = True
                    ' Enabled only when the user holds the insert right; without it the lists load
                    ' but nothing can be saved.
                    .btnGrabar.Enabled = bolInsertar AndAlso bolPermisoInsertar
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Delegates to CargarReproceso, which evtGrabar also calls after a successful save.
    ''' </summary>
    Private Sub evtCargarReproceso() Handles objform.evtCargarReproceso
        CargarReproceso()
    End Sub

    ''' <summary>
    ''' Shows the wait cursor only while imprimir runs; imprimir handles its own exceptions, so the
    ''' arrow cursor is restored afterwards.
    ''' </summary>
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            .Cursor = Cursors.WaitCursor
            imprimir()
            ' UseWaitCursor is cleared as well as Cursor, so neither form-level wait indicator
            ' stays on.
            .UseWaitCursor = False
            .Cursor = Cursors.Arrow
        End With

    End Sub

#Region "Funciones"
    ''' <summary>
    ''' Resets the entry area to a blank record. All item, treatment and follow-up boxes are
    ''' unchecked, the text fields are cleared, every quantity and kilo box is set to 0 and made
    ''' read-only, every product combo gets -1, and the date is set to today. It does not touch the
    ''' mode flags or buttons, so callers set those themselves.
    ''' </summary>
    Private Sub Limpiar_Formulario()
        With objform
            .chkItem1.Checked = False
            .chkItem2.Checked = False
            .chkItem3.Checked = False
            .chkItem4.Checked = False
            .chkItem5.Checked = False
            .chkItem6.Checked = False
            .chkItem7.Checked = False
            .chkItem8.Checked = False
            .chkItem9.Checked = False
            .chkItem10.Checked = False
            .chkItem11.Checked = False

            .chkTratamiento1.Checked = False
            .chkTratamiento2.Checked = False
            .chkTratamiento3.Checked = False
            .chkTratamiento4.Checked = False
            .chkTratamiento5.Checked = False
            .chkTratamiento6.Checked = False
            .chkTratamiento7.Checked = False
            .tbxTratamiento.Clear()

            .chkSeguimiento1.Checked = False
            .chkSeguimiento2.Checked = False
            .chkSeguimiento3.Checked = False
            .tbxResponsable.Clear()

            ' The Integer 0 becomes the text "0"; keeping a number in every kilo box lets
            ' evtGrabar convert all eleven with CDbl even for unused items, where an empty box
            ' would make CDbl throw.
            .tbxCantidad1.Text = 0
            .tbxCantidad1.BackColor = Color.LightGoldenrodYellow

            .tbxCantidad2.Text = 0
            .tbxCantidad2.BackColor = Color.LightGoldenrodYellow

            .tbxCantidad3.Text = 0
            .tbxCantidad3.BackColor = Color.LightGoldenrodYellow

            .tbxCantidad4.Text = 0
            .tbxCantidad4.BackColor = Color.LightGoldenrodYellow

            .tbxCantidad5.Text = 0
            .tbxCantidad5.BackColor = Color.LightGoldenrodYellow

            .tbxCantidad6.Text = 0
            .tbxCantidad6.BackColor = Color.LightGoldenrodYellow

            .tbxCantidad7.Text = 0
            .tbxCantidad7.BackColor = Color.LightGoldenrodYellow

            .tbxCantidad8.Text = 0
            .tbxCantidad8.BackColor = Color.LightGoldenrodYellow

            .tbxCantidad9.Text = 0
            .tbxCantidad9.BackColor = Color.LightGoldenrodYellow

            .tbxCantidad10.Text = 0
            .tbxCantidad10.BackColor = Color.LightGoldenrodYellow

            .tbxCantidad11.Text = 0
            .tbxCantidad11.BackColor = Color.LightGoldenrodYellow

            ' Locked until a record is loaded; CargarReproceso unlocks the quantity box of each
            ' item whose stored flag is True.
            .tbxCantidad1.ReadOnly = True
            .tbxCantidad2.ReadOnly = True
            .tbxCantidad3.ReadOnly = True
            .tbxCantidad4.ReadOnly = True
            .tbxCantidad5.ReadOnly = True
            .tbxCantidad6.ReadOnly = True
            .tbxCantidad7.ReadOnly = True
            .tbxCantidad8.ReadOnly = True
            .tbxCantidad9.ReadOnly = True
            .tbxCantidad10.ReadOnly = True
            .tbxCantidad11.ReadOnly = True

            .tbxKilo1.Text = 0
            .tbxKilo1.BackColor = Color.LightGoldenrodYellow
            .tbxKilo2.Text = 0
            .tbxKilo2.BackColor = Color.LightGoldenrodYellow
            .tbxKilo3.Text = 0
            .tbxKilo3.BackColor = Color.LightGoldenrodYellow
            .tbxKilo4.Text = 0
            .tbxKilo4.BackColor = Color.LightGoldenrodYellow
            .tbxKilo5.Text = 0
            .tbxKilo5.BackColor = Color.LightGoldenrodYellow
            .tbxKilo6.Text = 0
            .tbxKilo6.BackColor = Color.LightGoldenrodYellow
            .tbxKilo7.Text = 0
            .tbxKilo7.BackColor = Color.LightGoldenrodYellow
            .tbxKilo8.Text = 0
            .tbxKilo8.BackColor = Color.LightGoldenrodYellow
            .tbxKilo9.Text = 0
            .tbxKilo9.BackColor = Color.LightGoldenrodYellow
            .tbxKilo10.Text = 0
            .tbxKilo10.BackColor = Color.LightGoldenrodYellow
            .tbxKilo11.Text = 0
            .tbxKilo11.BackColor = Color.LightGoldenrodYellow

            .tbxKilo1.ReadOnly = True
            .tbxKilo2.ReadOnly = True
            .tbxKilo3.ReadOnly = True
            .tbxKilo4.ReadOnly = True
            .tbxKilo5.ReadOnly = True
            .tbxKilo6.ReadOnly = True
            .tbxKilo7.ReadOnly = True
            .tbxKilo8.ReadOnly = True
            .tbxKilo9.ReadOnly = True
            .tbxKilo10.ReadOnly = True
            .tbxKilo11.ReadOnly = True

            ' When -1 matches no entry in a bound list, the combo ends with no selection, so no
            ' product appears chosen.
            .ddlProducto1.SelectedValue = -1
            .ddlProducto2.SelectedValue = -1
            .ddlProducto3.SelectedValue = -1
            .ddlProducto4.SelectedValue = -1
            .ddlProducto5.SelectedValue = -1
            .ddlProducto6.SelectedValue = -1
            .ddlProducto7.SelectedValue = -1
            .ddlProducto8.SelectedValue = -1
            .ddlProducto9.SelectedValue = -1
            .ddlProducto10.SelectedValue = -1
            .ddlProducto11.SelectedValue = -1
            ' Format turns Now into "dd-MM-yyyy" text, which is converted back to a Date when
            ' assigned under the current culture; the time of day is dropped.
            .dtpFechaResponsable.Value = Format(Now, "dd-MM-yyyy")

            .tbxObservacion.Clear()
        End With

    End Sub

    ''' <summary>
    ''' Looks up the typed program number. Every returned row writes its Id_Encabezado into
    ''' intId_Programa, so when several rows come back the last one sets the id. The same table
    ''' becomes the razón social list. A blank box does nothing.
    ''' </summary>
    Private Sub CargarPrograma()
        With objform
            Try
                If .tbxN_Programa.Text.Trim <> "" Then
                    Dim dtsReproceso As New DataSet
                    dtsReproceso = clsBaseDatos.SelReproceso(.tbxN_Programa.Text.Trim)
                    If dtsReproceso IsNot Nothing Then
                        If dtsReproceso.Tables(0).Rows.Count > 0 Then
                            Dim dtsrReproceso As DataRow
                            For Each dtsrReproceso In dtsReproceso.Tables(0).Rows
                                intId_Programa = dtsrReproceso("Id_Encabezado")
                                .ddlrazonSocial.DataSource = dtsReproceso.Tables(0)
                            Next
                            ' The ready status is shown only when the search found rows.
                            .staLabel.Text = My.Resources.Mensajes.msgListo
                        Else
                            ' With no rows, the empty table still replaces the razón social list,
                            ' and entry, printing and saving are turned off; intId_Programa keeps
                            ' the value from the previous search.
                            .ddlrazonSocial.DataSource = dtsReproceso.Tables(0)
                            .grpProducto.Enabled = False
                            .btnImprimir.Enabled = False
                            .btnGrabar.Enabled = False
                        End If
                    Else
                        ' A Nothing result from the query is reported as a failed operation, and
                        ' the lists keep their previous contents.
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    End If
                End If
            Catch ex As Exception
                ' Unlike the other handlers, this one shows the generic not-done message instead
                ' of the exception text.
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Switches the form according to the reprocess selector. The value 0 means a new entry: insert
    ''' mode, a refreshed reprocess list and a cleared form. Any other value loads that record with
    ''' SelReprocesoCargar, copies its columns into the controls and switches to modify mode.
    ''' </summary>
    Private Sub CargarReproceso()
        With objform
            Try
                Dim dtsReproceso As New DataSet
                If .ddlReproceso.SelectedValue = 0 Then
                    bolModificar = False
                    bolInsertar = True
                    .grpProducto.Enabled = True
                    .btnGrabar.Enabled = bolInsertar AndAlso bolPermisoInsertar
                    ' The list is rebound only when table 1 has rows, so an empty result leaves
                    ' the old list in place.
                    dtsReproceso = clsBaseDatos.SelReprocesoRechazado(intId_Programa, .tbxN_Programa.Text.Trim, .ddlrazonSocial.SelectedValue)
                    If dtsReproceso.Tables(1).Rows.Count > 0 Then
                        .ddlReproceso.DataSource = dtsReproceso.Tables(1)
                    End If

                    ' Clearing after the rebind also resets the product combos; Exit Sub keeps the
                    ' load path below from running for the value 0.
                    Limpiar_Formulario()
                    Exit Sub
                End If
                ' Each returned row is written over the same controls, so when there are several
                ' rows the last one is what the form shows.
                dtsReproceso = clsBaseDatos.SelReprocesoCargar(.ddlReproceso.SelectedValue)
                ' With no rows, nothing changes: the form keeps its previous contents, mode and
                ' save-button state.
                If dtsReproceso.Tables(0).Rows.Count > 0 Then
                    Dim dtsReproceso_Items As DataRow
                    For Each dtsReproceso_Items In dtsReproceso.Tables(0).Rows

                        ' The Integer 0 converts to False.
                        bolEstado_Nuevo = 0
                        .grpProducto.Enabled = True
                        ' Until the end of the row the save button follows bolInsertar, the value
                        ' from before this load, and the insert permission.
                        .btnGrabar.Enabled = bolInsertar AndAlso bolPermisoInsertar
                        ' Boolean columns feed the check boxes directly. A DBNull in any column
                        ' read below makes the conversion throw; the Catch shows the message, and
                        ' the controls already set keep their new values.
                        .chkItem1.Checked = dtsReproceso_Items("Motivo1")
                        ' Each of the eleven items follows this pattern. A True flag copies the
                        ' stored quantity and kilos and unlocks the quantity box. A False flag
                        ' zeroes both boxes, locks them, selects product 0 and unchecks the item.
                        ' For example, Motivo1 False with cantidad1 = 12 still shows 0, because
                        ' the stored quantity is not read.
                        If dtsReproceso_Items("Motivo1") = True Then

                            .tbxCantidad1.Text = dtsReproceso_Items("cantidad1")
                            .tbxKilo1.Text = dtsReproceso_Items("Kilo1")
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto1")
                            ' Only the quantity box is unlocked here; the kilo box keeps the
                            ' read-only state left by Limpiar_Formulario or an earlier load.
                            .tbxCantidad1.ReadOnly = False
                            .chkItem1.Checked = dtsReproceso_Items("Motivo1")

                        Else
                            .tbxCantidad1.Text = 0
                            .tbxKilo1.Text = 0
                            .ddlProducto1.SelectedValue = 0
                            .tbxCantidad1.ReadOnly = True
                            .tbxKilo1.ReadOnly = True
                            .chkItem1.Checked = False
                        End If

                        If dtsReproceso_Items("Motivo2") = True Then
                            .tbxCantidad2.Text = dtsReproceso_Items("cantidad2")
                            .tbxKilo2.Text = dtsReproceso_Items("Kilo2")
                            .tbxCantidad2.ReadOnly = False
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto2")
                            .chkItem2.Checked = dtsReproceso_Items("Motivo2")
                        Else
                            .tbxCantidad2.Text = 0
                            .tbxKilo2.Text = 0
                            .ddlProducto2.SelectedValue = 0
                            .tbxCantidad2.ReadOnly = True
                            .tbxKilo2.ReadOnly = True
                            .chkItem2.Checked = False
                        End If

                        If dtsReproceso_Items("Motivo3") = True Then
                            .tbxCantidad3.Text = dtsReproceso_Items("cantidad3")
                            .tbxKilo3.Text = dtsReproceso_Items("Kilo3")
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto3")
                            .tbxCantidad3.ReadOnly = False
                            .chkItem3.Checked = dtsReproceso_Items("Motivo3")
                        Else
                            .tbxCantidad3.Text = 0
                            .tbxKilo3.Text = 0
                            .ddlProducto3.SelectedValue = 0
                            .tbxCantidad3.ReadOnly = True
                            .tbxKilo3.ReadOnly = True
                            .chkItem3.Checked = False
                        End If

                        If dtsReproceso_Items("Motivo4") = True Then
                            .tbxCantidad4.Text = dtsReproceso_Items("cantidad4")
                            .tbxCantidad4.ReadOnly = False
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto4")
                            .tbxKilo4.Text = dtsReproceso_Items("Kilo4")
                            .chkItem4.Checked = dtsReproceso_Items("Motivo4")
                        Else
                            .tbxCantidad4.Text = 0
                            .tbxKilo4.Text = 0
                            .ddlProducto4.SelectedValue = 0
                            .tbxCantidad4.ReadOnly = True
                            .tbxKilo4.ReadOnly = True
                            .chkItem4.Checked = False
                        End If

                        If dtsReproceso_Items("Motivo5") = True Then
                            .tbxCantidad5.Text = dtsReproceso_Items("cantidad5")
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto5")
                            .tbxCantidad5.ReadOnly = False
                            .tbxKilo5.Text = dtsReproceso_Items("Kilo5")
                            .chkItem5.Checked = dtsReproceso_Items("Motivo5")
                        Else
                            .tbxCantidad5.Text = 0
                            .tbxKilo5.Text = 0
                            .ddlProducto5.SelectedValue = 0
                            .tbxCantidad5.ReadOnly = True
                            .tbxKilo5.ReadOnly = True
                            .chkItem5.Checked = False
                        End If

                        If dtsReproceso_Items("Motivo6") = True Then
                            .tbxCantidad6.Text = dtsReproceso_Items("cantidad6")
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto6")
                            .tbxCantidad6.ReadOnly = False
                            .tbxKilo6.Text = dtsReproceso_Items("Kilo6")
                            .chkItem6.Checked = dtsReproceso_Items("Motivo6")
                        Else
                            .tbxCantidad6.Text = 0
                            .tbxKilo6.Text = 0
                            .ddlProducto6.SelectedValue = 0
                            .tbxCantidad6.ReadOnly = True
                            .tbxKilo6.ReadOnly = True
                            .chkItem6.Checked = False
                        End If

                        If dtsReproceso_Items("Motivo7") = True Then
                            .tbxCantidad7.Text = dtsReproceso_Items("cantidad7")
                            .tbxCantidad7.ReadOnly = False
                            .chkItem7.Checked = dtsReproceso_Items("Motivo7")
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto7")
                            .tbxKilo7.Text = dtsReproceso_Items("Kilo7")
                        Else
                            .tbxCantidad7.Text = 0
                            .tbxKilo7.Text = 0
                            .ddlProducto7.SelectedValue = 0
                            .tbxCantidad7.ReadOnly = True
                            .tbxKilo7.ReadOnly = True
                            .chkItem7.Checked = False
                        End If

                        If dtsReproceso_Items("Motivo8") = True Then
                            .tbxCantidad8.Text = dtsReproceso_Items("cantidad8")
                            .tbxCantidad8.ReadOnly = False
                            .chkItem8.Checked = dtsReproceso_Items("Motivo8")
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto8")
                            .tbxKilo8.Text = dtsReproceso_Items("Kilo8")
                        Else
                            .tbxCantidad8.Text = 0
                            .tbxKilo8.Text = 0
                            .ddlProducto8.SelectedValue = 0
                            .tbxCantidad8.ReadOnly = True
                            .tbxKilo8.ReadOnly = True
                            .chkItem8.Checked = False
                        End If

                        If dtsReproceso_Items("Motivo9") = True Then
                            .tbxCantidad9.Text = dtsReproceso_Items("cantidad9")
                            .tbxCantidad9.ReadOnly = False
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto9")
                            .chkItem9.Checked = dtsReproceso_Items("Motivo9")
                            .tbxKilo9.Text = dtsReproceso_Items("Kilo9")
                        Else
                            .tbxCantidad9.Text = 0
                            .tbxKilo9.Text = 0
                            .ddlProducto9.SelectedValue = 0
                            .tbxKilo9.ReadOnly = True
                            .tbxCantidad9.ReadOnly = True
                            .chkItem9.Checked = False
                        End If

                        If dtsReproceso_Items("Motivo10") = True Then
                            .tbxCantidad10.Text = dtsReproceso_Items("cantidad10")
                            .tbxCantidad10.ReadOnly = False
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto10")
                            .chkItem10.Checked = dtsReproceso_Items("Motivo10")
                            .tbxKilo10.Text = dtsReproceso_Items("Kilo10")
                        Else
                            .tbxCantidad10.Text = 0
                            .tbxKilo10.Text = 0
                            .ddlProducto10.SelectedValue = 0
                            .tbxKilo10.ReadOnly = True
                            .tbxCantidad10.ReadOnly = True
                            .chkItem10.Checked = False
                        End If

                        If dtsReproceso_Items("Motivo11") = True Then
                            .tbxCantidad11.Text = dtsReproceso_Items("cantidad11")
                            .tbxCantidad11.ReadOnly = False
                            .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto11")
                            .chkItem11.Checked = dtsReproceso_Items("Motivo11")
                            .tbxKilo11.Text = dtsReproceso_Items("Kilo11")
                        Else
                            .tbxCantidad11.Text = 0
                            .tbxKilo11.Text = 0
                            .ddlProducto11.SelectedValue = 0
                            .tbxKilo11.ReadOnly = True
                            .tbxCantidad11.ReadOnly = True
                            .chkItem11.Checked = False
                        End If

                        ' The treatment and follow-up flags and the free-text fields come straight
                        ' from the row, independent of the item flags.
                        .chkTratamiento1.Checked = dtsReproceso_Items("Tratamiento1")
                        .chkTratamiento2.Checked = dtsReproceso_Items("Tratamiento2")
                        .chkTratamiento3.Checked = dtsReproceso_Items("Tratamiento3")
                        .chkTratamiento4.Checked = dtsReproceso_Items("Tratamiento4")
                        .chkTratamiento5.Checked = dtsReproceso_Items("Tratamiento5")
                        .chkTratamiento6.Checked = dtsReproceso_Items("Tratamiento6")
                        .chkTratamiento7.Checked = dtsReproceso_Items("Tratamiento7")
                        .tbxTratamiento.Text = dtsReproceso_Items("Trat_Descripcion")
                        .tbxObservacion.Text = dtsReproceso_Items("Observaciones")

                        .chkSeguimiento1.Checked = dtsReproceso_Items("Seguimiento1")
                        .chkSeguimiento2.Checked = dtsReproceso_Items("Seguimiento2")
                        .chkSeguimiento3.Checked = dtsReproceso_Items("Seguimiento3")
                        ' Responsable is copied as text; together with the date below, it is sent
                        ' back unchanged on the next update unless the user edits it.
                        .tbxResponsable.Text = dtsReproceso_Items("Responsable")


                        ' These lines run after all eleven item blocks, so each product combo ends
                        ' on the row's stored product id and replaces the 0 chosen in any False
                        ' branch. If a stored id is not in a combo's list, that combo is left
                        ' without a selection.
                        .ddlProducto1.SelectedValue = dtsReproceso_Items("Id_Producto1")
                        .ddlProducto2.SelectedValue = dtsReproceso_Items("Id_Producto2")
                        .ddlProducto3.SelectedValue = dtsReproceso_Items("Id_Producto3")
                        .ddlProducto4.SelectedValue = dtsReproceso_Items("Id_Producto4")
                        .ddlProducto5.SelectedValue = dtsReproceso_Items("Id_Producto5")
                        .ddlProducto6.SelectedValue = dtsReproceso_Items("Id_Producto6")
                        .ddlProducto7.SelectedValue = dtsReproceso_Items("Id_Producto7")
                        .ddlProducto8.SelectedValue = dtsReproceso_Items("Id_Producto8")
                        .ddlProducto9.SelectedValue = dtsReproceso_Items("Id_Producto9")
                        .ddlProducto10.SelectedValue = dtsReproceso_Items("Id_Producto10")
                        .ddlProducto11.SelectedValue = dtsReproceso_Items("Id_Producto11")
                        ' The stored date is formatted as "dd-MM-yyyy" text and converted back on
                        ' assignment, which drops its time of day.
                        .dtpFechaResponsable.Value = Format(dtsReproceso_Items("Fecha"), "dd-MM-yyyy")

                        ' Set last for each row, so the save button follows the modify right for
                        ' the loaded record, and the next evtGrabar runs an update keyed by this
                        ' selection.
                        bolModificar = True
                        bolInsertar = False
                        .btnGrabar.Enabled = bolModificar AndAlso bolPermisoModificar
                    Next
                End If
            Catch ex As Exception
                ' Errors, including null column values, are shown with the exception text, and the
                ' mode flags keep whatever they held before the failing row.
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Reads the rights for menu intMenu. Each row overwrites both mode flags and both permission
    ''' copies, so the last row wins. An empty result only disables the save button and leaves the
    ''' flags as they were, which is False at construction; a Nothing result changes nothing.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)

        With objform
            Dim dtsPermiso As New DataSet
            dtsPermiso = clsBaseDatos.Cargar_Permiso(intMenu)
            If dtsPermiso IsNot Nothing Then
                If dtsPermiso.Tables(0).Rows.Count > 0 Then
                    Dim obj As DataRow
                    For Each obj In dtsPermiso.Tables(0).Rows
                        ' The MODIFICAR and ESCRIBIR values are converted to Boolean on
                        ' assignment, so a DBNull there throws out of Permiso, and with it out of
                        ' the constructor.
                        bolModificar = obj("MODIFICAR")
                        bolInsertar = obj("ESCRIBIR")
                        bolPermisoModificar = bolModificar
                        bolPermisoInsertar = bolInsertar
                    Next
                Else
                    .btnGrabar.Enabled = False
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Fills the report table for the selected ddlReproceso value and opens a new report window
    ''' each time. Exceptions are caught here, shown in a message, and the print button is enabled
    ''' again.
    ''' </summary>
    Private Sub imprimir()
        Try
            ' Disabled while the report data is filled, so repeated clicks cannot start another
            ' fill; both the success path and the Catch turn it back on.
            objform.btnImprimir.Enabled = False
            Dim objformReporte As New frmReportes
            ' The selected reprocess id is the only parameter of the report query.
            objformReporte.paReproceso_RptTableAdapter.Fill(objformReporte.dtsODBC.paReproceso_Rpt, objform.ddlReproceso.SelectedValue)

            ' Print layout shows the report as pages, the way it will print.
            objformReporte.rptReproceso.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            objformReporte.rptReproceso.Visible = True
            ' Show returns immediately, so the button is enabled again while the report window
            ' stays open.
            objformReporte.Show()
            objform.btnImprimir.Enabled = True
        Catch ex As Exception
            objform.btnImprimir.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
        End Try

    End Sub
#End Region

End Class
