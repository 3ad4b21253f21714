''' <summary>
''' Runs a screen that lists production program lines against their receiving guides, reloading the
''' grid whenever the user applies or clears filters. Each filter group on the form is used only
''' while its checkbox is ticked, and the ticked groups are turned into a SQL condition. That
''' condition goes either to CLS_BaseDatos.SelInformeProd to fill the grid, or, in a differently
''' quoted form, to the report table adapter for printing. The lookup handlers pass values to and
''' from helper classes through the shared clsParametros fields. The constructor's call order
''' matters: shifts are loaded before the form is cleared, and grid columns are created before the
''' first load.
''' </summary>
Public Class Cls_InformeProduccion
#Region "Propiedades y Atributos"
#Region "Form"
    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below attach to this instance; every method
    ''' in the class reads and writes controls through it.
    ''' </summary>
    WithEvents objform As Frm_InformeProduccion 
#End Region
#Region "Clases"
    Private clsBaseDatos As CLS_BaseDatos
    Private clsUtiles As Cls_Utiles
#End Region
#Region "Atributos"
    Private _nombre_actual As String
#End Region
#Region "Enumeraciones-ListSort"
    Public Enum BusquedaCliente
        Desde = 1
        Hasta = 2
    End Enum
    ''' <summary>
    ''' The values must match the integer the form sends with evtAyudaBusquedaGuia. Desde and Hasta
    ''' pick the guide-number boxes, and DocRefDesde and DocRefHasta pick the client reference
    ''' boxes.
    ''' </summary>
    Public Enum BusquedaGuia
        Desde = 1
        Hasta = 2
        DocRefDesde = 3
        DocRefHasta = 4
    End Enum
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
        Abierta = 1
        Cerrada = 2
        Anulada = 3
    End Enum

#End Region

#End Region
#Region "Constructor"
''' <summary>
''' Builds the form and the data helpers, prepares it, and shows it non-modally. The steps run in a
''' set order because later ones rely on controls filled by earlier ones.
''' </summary>
Public Sub New(ByVal frmPrincipal As System.Windows.Forms.Form)
    objform = New Frm_InformeProduccion
    clsBaseDatos = New CLS_BaseDatos
    clsUtiles = New Cls_Utiles
    ' Must run before Limpiar. Limpiar sets ddlTurno.SelectedIndex to 0, and that only works once
    ' the combo has rows.
    Me.CargarTurno()
    Me.Limpiar()
    Me.Permiso(CInt(My.Resources.msgValoresFormulario.InformeProduccion))
    ' Columns are added before CargarForm binds the first DataSource, so the results bind into
    ' these columns through their DataPropertyName values.
    Me.ConfigurarGrilla()
    Me.CargarForm()
    ' Passing the main form makes it the owner of this window. Show, unlike ShowDialog, returns at
    ' once.
    objform.Show(frmPrincipal)
End Sub
#End Region
#Region "Eventos"
#Region "Form"
    ''' <summary>
    ''' Re-runs the query with whatever filter groups are ticked at that moment.
    ''' </summary>
    Private Sub evtFiltrar() Handles objform.evtFiltro
        Me.CargarForm()
    End Sub
    ''' <summary>
    ''' Clearing alone would leave stale rows in the grid, so the query runs again with no filters
    ''' ticked.
    ''' </summary>
    Private Sub evtLimpiar() Handles objform.evtLimpiar
        Me.Limpiar()
        Me.CargarForm()
    End Sub
    Private Sub evtCancelar() Handles objform.evtCancelar
        Me.objform.Close()
    End Sub
    Private Sub evtImprimir() Handles objform.evtImprimir
        With objform
            Me.imprimir()
        End With
    End Sub
    ''' <summary>
    ''' Llamado is 1 for the start program box and 2 for the end box. The current number is placed
    ''' in clsParametros.Id_Nro_Programa, the helper is built, and whatever that shared field holds
    ''' afterwards is written back. If the box is empty, the field keeps its earlier value, and that
    ''' value ends up in the box. Non-numeric text makes CInt throw before the helper is built.
    ''' </summary>
    Private Sub evtAyudaPrograma(ByVal Llamado As Integer) Handles objform.evtAyudaPrograma
        With objform
            If Llamado = 2 Then
                If Not .tbxPrgFinal.Text.Trim = "" Then
                    clsParametros.Id_Nro_Programa = CInt(.tbxPrgFinal.Text.Trim)
                End If
            End If
            If Llamado = 1 Then
                If Not .tbxPrgInicio.Text.Trim = "" Then
                    clsParametros.Id_Nro_Programa = CInt(.tbxPrgInicio.Text.Trim)
                End If
            End If

            ' Only the construction is needed; the instance is not used again. The exchange with
            ' this handler happens entirely through clsParametros.
            Dim clsayudaPrograma As New Cls_AyudaPrograma(objform)
            If Llamado = 2 Then
                .tbxPrgFinal.Text = clsParametros.Id_Nro_Programa.ToString
                .tbxPrgFinal.Focus()
            End If
            If Llamado = 1 Then
                .tbxPrgInicio.Text = clsParametros.Id_Nro_Programa.ToString
                .tbxPrgInicio.Focus()
            End If
        End With
    End Sub     
    ''' <summary>
    ''' Each branch follows the evtAyudaPrograma pattern: it seeds a shared clsParametros field from
    ''' a box, builds Cls_AyudaGuia, then copies the field back and focuses the box. Guide-number
    ''' boxes use Nro_Guia with a second argument of 1. Reference boxes use Doc_Ref with 2.
    ''' </summary>
    Private Sub evtAyudaBusquedaGuia(ByVal intBusqueda As Integer) Handles objform.evtAyudaBusquedaGuia
        With objform
            Select Case intBusqueda
                Case BusquedaGuia.Desde
                    ' A branch acts only when the form's Name equals the msgInformeProduccion
                    ' resource string; any other name makes the event do nothing.
                    Select Case objform.Name                      
                        Case My.Resources.msgFormulario.msgInformeProduccion
                            If Not .tbxRecepInicio.Text.Trim = "" Then
                                clsParametros.Nro_Guia = CInt(.tbxRecepInicio.Text.Trim)
                            End If
                            Dim clsayudaGuia As New Cls_AyudaGuia(objform, 1, 0)
                            .tbxRecepInicio.Text = clsParametros.Nro_Guia.ToString
                            .tbxRecepInicio.Focus()
                    End Select

                Case BusquedaGuia.Hasta
                    Select Case objform.Name                   
                        Case My.Resources.msgFormulario.msgInformeProduccion
                            If Not .tbxRecepFinal.Text.Trim = "" Then
                                clsParametros.Nro_Guia = CInt(.tbxRecepFinal.Text.Trim)
                            End If
                            Dim clsayudaGuia As New Cls_AyudaGuia(objform, 1, 0)
                            .tbxRecepFinal.Text = clsParametros.Nro_Guia.ToString
                            .tbxRecepFinal.Focus()
                    End Select             
                Case BusquedaGuia.DocRefDesde
                    Select Case objform.Name                     
                        Case My.Resources.msgFormulario.msgInformeProduccion
                            If Not .tbxDesdeDocRefCliente.Text.Trim = "" Then
                                clsParametros.Doc_Ref = CInt(.tbxDesdeDocRefCliente.Text.Trim)
                            End If
                            Dim clsayudaGuia As New Cls_AyudaGuia(objform, 2, 0)
                            .tbxDesdeDocRefCliente.Text = clsParametros.Doc_Ref.ToString
                            .tbxDesdeDocRefCliente.Focus()
                    End Select                  
                Case BusquedaGuia.DocRefHasta
                    Select Case objform.Name                     
                        Case My.Resources.msgFormulario.msgInformeProduccion
                            If Not .tbxHastaDocRefCliente.Text.Trim = "" Then
                                clsParametros.Doc_Ref = CInt(.tbxHastaDocRefCliente.Text.Trim)
                            End If
                            Dim clsayudaGuia As New Cls_AyudaGuia(objform, 2, 0)
                            .tbxHastaDocRefCliente.Text = clsParametros.Doc_Ref.ToString
                            .tbxHastaDocRefCliente.Focus()
                    End Select              
            End Select
        End With
    End Sub
#End Region
#End Region
#Region "Metodos"
    ''' <summary>
    ''' Fills the grid from SelInformeProd using the current filter. A Nothing result clears the
    ''' grid, shows an error and disables printing. An empty table is still bound, so the grid shows
    ''' no rows, but printing is disabled. Any exception, including one thrown while building the
    ''' filter, is shown as a message box.
    ''' </summary>
    Private Sub CargarForm()
        With objform
            Try
                Dim Ds As New DataSet
                Dim strFiltro As String = Me.FormarFiltro()
                Ds = clsBaseDatos.SelInformeProd(strFiltro)
                If Not Ds Is Nothing Then
                    ' Printing is enabled only when at least one row came back, so the report is
                    ' never opened for an empty result from this screen.
                    If Ds.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = Ds.Tables(0)
                        .btnImprimir.Enabled = True                       
                    Else
                        .dtgPrincipal.DataSource = Ds.Tables(0)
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
    ''' Makes range bounds numeric before they are put into the SQL text. For example, "42" gives
    ''' "42", while "12a" or a value beyond the Long range gives the word NULL. A comparison against
    ''' NULL is unknown in SQL, so that bound lets no row through.
    ''' </summary>
    Private Function NumeroFiltro(ByVal strValor As String) As String
        Dim lngValor As Long
        If Long.TryParse(strValor, lngValor) Then
            Return lngValor.ToString
        End If
        Return "NULL"
    End Function

    ''' <summary>
    ''' Joins each ticked group's conditions with "And ". The IIf checks whether strScript is still
    ''' empty, so the first condition gets no prefix. For example, with only the program range 10 to
    ''' 20 ticked, the result is " 'Where (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA &gt;= 10)And
    ''' (TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA &lt;= 20)'". Every condition here must be repeated in
    ''' FormarFiltroImprimir, which uses single quoting.
    ''' </summary>
    Private Function FormarFiltro() As String
        With objform
            Dim strScript As String = ""

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Rango Fecha de Recepcion                              
            If .chkRangoFecRecepcion.Checked Then
                ' Style 112 turns the date into yyyymmdd text, which drops the time of day. Text
                ' built that way sorts in date order, so a string comparison against the Format
                ' result acts as an inclusive day range. The quotes are doubled because the whole
                ' filter is later wrapped as a quoted literal.
                strScript = "(convert(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) >= ''" & Format(.dtpDesdeFecRecepcion.Value, "yyyyMMdd") & "'') "
                strScript = strScript & "and (convert(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) <= ''" & Format(.dtpHastaFecRecepcion.Value, "yyyyMMdd") & "'') "
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Rango Nro de Programa                             
            If .chkRangoNroPrg.Checked Then                         
                If Not .tbxPrgInicio.Text.Trim = "" Then
                    ' Inside a ticked group, each bound is optional, so a group can give just a
                    ' lower limit, just an upper limit, or both.
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA >= " & NumeroFiltro(.tbxPrgInicio.Text.Trim) & ")"                   
                End If
                If Not .tbxPrgFinal.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA <= " & NumeroFiltro(.tbxPrgFinal.Text.Trim) & ")"
                    End If
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Rango Nro de Recepcion                                
            If .chkRangoNroRecep.Checked Then
                If Not .tbxRecepInicio.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_GUIA_ENCABEZADO.NRO_GUIA >= " & NumeroFiltro(.tbxRecepInicio.Text.Trim) & ")"
                End If
                If Not .tbxRecepFinal.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_GUIA_ENCABEZADO.NRO_GUIA <= " & NumeroFiltro(.tbxRecepFinal.Text.Trim) & ")"
                End If
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Rango de Turno                               
            If .chkRangoTurno.Checked Then
                ' The selected value is inserted as it stands, so ddlTurno must have a selection.
                ' A Nothing SelectedValue would throw on ToString.
                strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PROGRAMA_ENCABEZADO.Turno=" & .ddlTurno.SelectedValue.ToString & ")"
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Documento de Referencia Cliente
            If .chkDocRefCliente.Checked Then
                If Not .tbxDesdeDocRefCliente.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_GUIA_ENCABEZADO.DOC_REFERENCIA >= " & NumeroFiltro(.tbxDesdeDocRefCliente.Text.Trim) & ")"
                End If
                If Not .tbxHastaDocRefCliente.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_GUIA_ENCABEZADO.DOC_REFERENCIA <= " & NumeroFiltro(.tbxHastaDocRefCliente.Text.Trim) & ")"
                End If
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Cliente                              
            If .chkPorCliente.Checked Then
                ' The name is matched anywhere in Nombre_Fantasia. A quote in the text becomes
                ' four quotes because it goes through two levels of quoting. For example, O'Brien
                ' becomes O''''Brien, which is O''Brien once the outer literal is read, and
                ' O'Brien inside the inner one.
                strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_CLIENTES.Nombre_Fantasia like ''%" & .tbxPorCliente.Text.Trim.Replace("'", "''''") & "%'')"

            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Producto
            If .chkPorProducto.Checked Then
                ' When both product boxes are filled, a BETWEEN is built with % appended to each
                ' bound. When only one is filled, it becomes a prefix LIKE. If neither is filled,
                ' the ticked group adds nothing.
                If (.tbxDesdeProducto.Text.Trim <> "") And (.tbxhastaProducto.Text.Trim <> "") Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PRODUCTOS.DESCRIPCION between ''" & .tbxDesdeProducto.Text.Trim.Replace("'", "''''") & "%''and ''" & .tbxhastaProducto.Text.Trim.Replace("'", "''''") & "%'')"
                ElseIf (.tbxDesdeProducto.Text.Trim <> "") Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PRODUCTOS.DESCRIPCION Like ''" & .tbxDesdeProducto.Text.Trim.Replace("'", "''''") & "%'')"
                ElseIf (.tbxhastaProducto.Text.Trim <> "") Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PRODUCTOS.DESCRIPCION Like ''" & .tbxhastaProducto.Text.Trim.Replace("'", "''''") & "%'')"
                End If
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Diferencia                                
            If .chkDiferencia.Checked Then
                ' Keeps lines where the programmed quantity differs from the guide quantity, or
                ' where the hung count differs from the unhung count. The outer parentheses keep
                ' the OR from binding to the neighbouring And conditions.
                strScript = strScript & IIf(strScript = "", "", "And ") & "((TBL_PROGRAMA_DETALLE.CANTIDAD <> TBL_GUIA_DETALLE.CANTIDAD) or " & "(TBL_PROGRAMA_DETALLE.CANT_COLGADO <> TBL_PROGRAMA_DETALLE.CANT_DESCOLGADO))"
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            If strScript.Trim <> "" Then
                ' The result is a single quoted literal starting with Where, not a bare clause.
                ' That is why the inner quotes in the conditions above are doubled.
                strScript = " 'Where " & strScript & "'"
            Else
                ' With no conditions, a quoted blank literal is still sent, so SelInformeProd
                ' always gets a literal.
                strScript = "' '"
            End If
            Return strScript
        End With
    End Function

    ''' <summary>
    ''' Builds the same conditions as FormarFiltro but with plain single quoting, returning a bare "
    ''' Where ..." clause or an empty string. The result goes straight to the report table adapter.
    ''' strFiltroReporte returns the caption shown on the report.
    ''' </summary>
    Private Function FormarFiltroImprimir(ByRef strFiltroReporte As String) As String
        With objform

            Dim strScript As String = ""

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Rango Fecha de Recepcion
            If .chkRangoFecRecepcion.Checked Then
                ' Only the date group writes caption text, and CStr formats the date in the
                ' current culture. If only non-date groups are ticked, the caption ends up as just
                ' "Filtro : ".
                strFiltroReporte = "Fec. Guía Desde  >= " & CStr(.dtpDesdeFecRecepcion.Value)
                strScript = "(convert(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) >= '" & Format(.dtpDesdeFecRecepcion.Value, "yyyyMMdd") & "') "
                strScript = strScript & "and (convert(CHAR(10),TBL_GUIA_ENCABEZADO.FECHA,112) <= '" & Format(.dtpHastaFecRecepcion.Value, "yyyyMMdd") & "') "
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Rango Nro de Programa
            If .chkRangoNroPrg.Checked Then
                If Not .tbxPrgInicio.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA >= " & NumeroFiltro(.tbxPrgInicio.Text.Trim) & ")"                   
                End If
                If Not .tbxPrgFinal.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA <= " & NumeroFiltro(.tbxPrgFinal.Text.Trim) & ")"
                    End If
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Rango Nro de Recepcion                                
            If .chkRangoNroRecep.Checked Then
                If Not .tbxRecepInicio.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_GUIA_ENCABEZADO.NRO_GUIA >= " & NumeroFiltro(.tbxRecepInicio.Text.Trim) & ")"
                End If
                If Not .tbxRecepFinal.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_GUIA_ENCABEZADO.NRO_GUIA <= " & NumeroFiltro(.tbxRecepFinal.Text.Trim) & ")"
                End If
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Rango de Turno
            If .chkRangoTurno.Checked Then
                strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PROGRAMA_ENCABEZADO.Turno=" & .ddlTurno.SelectedValue.ToString & ")"
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Documento de Referencia Cliente
            If .chkDocRefCliente.Checked Then
                If Not .tbxDesdeDocRefCliente.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_GUIA_ENCABEZADO.DOC_REFERENCIA >= " & NumeroFiltro(.tbxDesdeDocRefCliente.Text.Trim) & ")"
                End If
                If Not .tbxHastaDocRefCliente.Text.Trim = "" Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_GUIA_ENCABEZADO.DOC_REFERENCIA <= " & NumeroFiltro(.tbxHastaDocRefCliente.Text.Trim) & ")"
                End If
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Cliente
            If .chkPorCliente.Checked Then
                ' Only one level of quoting applies here, so a quote is doubled once. O'Brien
                ' becomes O''Brien.
                strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_CLIENTES.Nombre_Fantasia like '%" & .tbxPorCliente.Text.Trim.Replace("'", "''") & "%')"
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Producto
            If .chkPorProducto.Checked Then
                If (.tbxDesdeProducto.Text.Trim <> "") And (.tbxhastaProducto.Text.Trim <> "") Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PRODUCTOS.DESCRIPCION between '" & .tbxDesdeProducto.Text.Trim.Replace("'", "''") & "%'and '" & .tbxhastaProducto.Text.Trim.Replace("'", "''") & "%')"
                ElseIf (.tbxDesdeProducto.Text.Trim <> "") Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PRODUCTOS.DESCRIPCION Like '" & .tbxDesdeProducto.Text.Trim.Replace("'", "''") & "%')"
                ElseIf (.tbxhastaProducto.Text.Trim <> "") Then
                    strScript = strScript & IIf(strScript = "", "", "And ") & "(TBL_PRODUCTOS.DESCRIPCION Like '" & .tbxhastaProducto.Text.Trim.Replace("'", "''") & "%')"
                End If
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Filtro por Diferencia
            If .chkDiferencia.Checked Then
                strScript = strScript & IIf(strScript = "", "", "And ") & "((TBL_PROGRAMA_DETALLE.CANTIDAD <> TBL_GUIA_DETALLE.CANTIDAD) or " & "(TBL_PROGRAMA_DETALLE.CANT_COLGADO <> TBL_PROGRAMA_DETALLE.CANT_DESCOLGADO))"
            End If
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            If strScript.Trim <> "" Then
                ' The "Filtro : " prefix is added only when some condition exists. With no
                ' conditions the caption stays as the empty string imprimir passed in.
                strFiltroReporte = "Filtro : " & strFiltroReporte
                strScript = " Where " & strScript & ""
            Else
                strScript = ""
            End If


            Return strScript
        End With
    End Function

    ''' <summary>
    ''' Adds the grid columns by hand. Each column's DataPropertyName must match a column name in
    ''' the table returned by SelInformeProd. Columns appear in the order they are added, not the
    ''' order they are declared.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal
                    Dim Columna_ID As New DataGridViewTextBoxColumn
                    Dim ColFec_Rec As New DataGridViewTextBoxColumn
                    Dim Columna_Subtitulo As New DataGridViewTextBoxColumn
                    Dim ColDiferencia2 As New DataGridViewTextBoxColumn
                    Dim ColDoc_Refer As New DataGridViewTextBoxColumn
                    Dim ColCant_Proc As New DataGridViewTextBoxColumn
                    Dim ColCliente As New DataGridViewTextBoxColumn
                    Dim ColProducto As New DataGridViewTextBoxColumn
                    Dim ColCantidad As New DataGridViewTextBoxColumn
                    Dim ColCant_Cuelg As New DataGridViewTextBoxColumn
                    Dim ColDiferencia As New DataGridViewTextBoxColumn
                    Dim ColNro_Prog As New DataGridViewTextBoxColumn
                    Dim ColCant_Desc As New DataGridViewTextBoxColumn
                    Dim ColKilos As New DataGridViewTextBoxColumn
                 
                
                    With ColFec_Rec
                        .DataPropertyName = "FECHA"
                        .HeaderText = "Fec. Recep."
                        .ToolTipText = "Fecha Recepción"
                        .Width = 90
                        .ReadOnly = True
                        .Visible = True
                    End With
                    ' Receiving date is added first, so it is the leftmost column, even though
                    ' Columna_ID is declared before it.
                    .Columns.Add(ColFec_Rec)

                    With Columna_ID
                        .DataPropertyName = "NRO_GUIA"
                        .HeaderText = "N° Guía"
                        .Width = 60
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    End With
                    .Columns.Add(Columna_ID)
                    With ColNro_Prog
                        .DataPropertyName = "NRO_PROGRAMA"
                        .HeaderText = "N° Prog."
                        .Width = 60
                        .ToolTipText = "N° de Programa"
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    End With
                    .Columns.Add(ColNro_Prog)
                    With Columna_Subtitulo
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Turno"
                        .Width = 80
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(Columna_Subtitulo)
                   With ColDoc_Refer
                        .DataPropertyName = "DOC_REFERENCIA"
                        .HeaderText = "Doc. Ref."
                        .ToolTipText = "Doc.Refer."
                        .Width = 60
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    End With
                    .Columns.Add(ColDoc_Refer)
                    With ColCliente
                        .DataPropertyName = "Nombre_Fantasia"
                        .HeaderText = "Cliente"
                        .Width = 120
                        .ToolTipText = "Nombre de Fantasia"
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(ColCliente)
                    With ColProducto
                        .DataPropertyName = "NomProducto"
                        .HeaderText = "Producto"
                        .Width = 130
                        .ToolTipText = "Nombre de Producto"
                        .ReadOnly = True
                        .Visible = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    End With
                    .Columns.Add(ColProducto)
                    With ColCant_Proc
                        .DataPropertyName = "Cant_Rec"
                        .HeaderText = "Cant. Rec."
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColCant_Proc)
                    With ColCantidad
                        .DataPropertyName = "CANTIDAD"
                        .HeaderText = "Cant. Prog."
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColCantidad)
                     With ColCant_Cuelg
                        .DataPropertyName = "CANT_COLGADO"
                        .HeaderText = "Cant. Colg."
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColCant_Cuelg)
                    ' This first "Difer." column, bound to DifColgada, sits right after the hung
                    ' quantity. The second one, bound to DifDescol, comes after Kilos.
                    With ColDiferencia
                        .DataPropertyName = "DifColgada"
                        .HeaderText = "Difer."
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColDiferencia)
                    With ColCant_Desc
                        .DataPropertyName = "CANT_DESCOLGADO"
                        .HeaderText = "Cant. Desc."
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColCant_Desc)
                    With ColKilos
                        .DataPropertyName = "KILOS_DESCOL"
                        .HeaderText = "Kilos"
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    End With
                    .Columns.Add(ColKilos)
                    With ColDiferencia2
                        .DataPropertyName = "DifDescol"
                        .HeaderText = "Difer."
                        .Width = 50
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Visible = True
                    End With
                    .Columns.Add(ColDiferencia2)
                    ' Selected rows get a light blue background with black text, replacing the
                    ' default highlight colours.
                    With .DefaultCellStyle
                        .SelectionBackColor = Color.LightSteelBlue
                        .SelectionForeColor = Color.Black
                    End With                   
                    .AllowUserToDeleteRows = False
                    .AllowUserToAddRows = False
                End With
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Unticks each filter group, then sets the group's Enabled from its checkbox, which leaves
    ''' every group disabled. It also empties the text boxes, sets both dates to the current time
    ''' and selects the first shift. It only resets controls; the caller must reload the grid.
    ''' </summary>
    Private Sub Limpiar()
        With objform
            .chkRangoNroPrg.Checked = False
            ' Enabled is copied from the checkbox rather than set to False, so each group stays
            ' tied to the state of its checkbox.
            .grpRangosNrpPrg.Enabled = .chkRangoNroPrg.Checked
            .chkRangoFecRecepcion.Checked = False
            .grpFecRecepcion.Enabled = .chkRangoFecRecepcion.Checked
            .chkRangoNroRecep.Checked = False
            .grpRangoNroRecep.Enabled = .chkRangoNroRecep.Checked
            .chkRangoTurno.Checked = False
            .grpRangoTurno.Enabled = .chkRangoTurno.Checked
            .chkDocRefCliente.Checked = False
            .grpDocRefCliente.Enabled = .chkDocRefCliente.Checked
            .chkPorCliente.Checked = False
            .grpProcliente.Enabled = .chkPorCliente.Checked
            .chkPorProducto.Checked = False
            .grpPorProducto.Enabled = .chkPorProducto.Checked

            .tbxDesdeDocRefCliente.Clear()
            .tbxDesdeProducto.Clear()
            .tbxHastaDocRefCliente.Clear()
            .tbxhastaProducto.Clear()
            .tbxPorCliente.Clear()
            .tbxPrgFinal.Clear()
            .tbxPrgInicio.Clear()
            .tbxRecepFinal.Clear()
            .tbxRecepInicio.Clear()
            ' Both dates get the current time, so a newly ticked date range covers just the
            ' current day once style 112 drops the time.
            .dtpDesdeFecRecepcion.Value = Now
            .ddlTurno.SelectedIndex = 0
            .dtpHastaFecRecepcion.Value = Now

        End With
    End Sub

    ''' <summary>
    ''' The print button is disabled while the report is built. The report form's table adapter is
    ''' then filled using the bare WHERE clause from FormarFiltroImprimir. The caption is passed as
    ''' the report's "Filtro" parameter before the viewer is shown.
    ''' </summary>
    Private Sub imprimir()
        With objform
            .btnImprimir.Enabled = False

            Dim strFiltroReporte As String = ""

            Dim lpa As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
            Dim script As String = Me.FormarFiltroImprimir(strFiltroReporte)
            Dim rep As New frmReportes

            ' The report's data comes from this separate Fill call, not from the grid's DataTable.
            ' Its filter must therefore stay in step with FormarFiltro for the report to match the
            ' screen.
            rep.paInformeProduccion_RptTableAdapter.Fill(rep.dtsODBC.paInformeProduccion_Rpt, script)
            ' The third argument makes the Filtro parameter visible, so the filter caption shows
            ' on the report.
            lpa.Add(New Microsoft.Reporting.WinForms.ReportParameter("Filtro", strFiltroReporte, True))
            rep.rptInformeProduccion.LocalReport.SetParameters(lpa)
            ' Print layout shows the report as pages, the way it will print.
            rep.rptInformeProduccion.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            rep.rptInformeProduccion.Visible = True
            rep.Show()
            .btnImprimir.Enabled = True

        End With
        
    End Sub

    ''' <summary>
    ''' Loads the shift list into ddlTurno. The combo's SelectedValue later goes into the Turno
    ''' condition, so this must run before Limpiar and before any filtering.
    ''' </summary>
    Private Sub CargarTurno()
        With objform
            Try
                ' Seleccion gets a one-element column array whose only entry is an empty string.
                Dim Columnas(0) As String
                Columnas(0) = ""
                Dim Ds As New DataSet
                Ds = clsBaseDatos.Seleccion("Turno", Columnas, -1)
                If Not Ds Is Nothing Then
                    If Ds.Tables(0).Rows.Count > 0 Then
                        .ddlTurno.DataSource = Ds.Tables(0)
                    Else
                        .ddlTurno.DataSource = Ds.Tables(0)
                        ' An empty result is still bound, and the status label shows the
                        ' no-results message rather than a dialog.
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception

            End Try
        End With
    End Sub

    Private Sub Permiso(ByVal intMenu As Integer)
        With objform
            Dim Ds As New DataSet
            Ds = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not Ds Is Nothing Then
                If Ds.Tables(0).Rows.Count > 0 Then
                    For Each row As DataRow In Ds.Tables(0).Rows

                    Next
                End If
            End If
        End With
    End Sub
#End Region

End Class
