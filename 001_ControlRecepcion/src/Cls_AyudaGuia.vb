''' <summary>
''' Opens a modal lookup of guides and writes the picked row's guide number or reference document
''' into clsParametros before the constructor returns. The constructor first stores the call mode
''' and the search mode. It then builds the grid columns, loads the data and blocks in ShowDialog,
''' while the form's events drive reloading, picking and cancelling. CargarForm turns the two text
''' boxes and the search mode into one quoted filter string for the "AyudaGuia" query. evtEditCell
''' reads the chosen cell by the column positions that ConfigurarGrilla fixed.
''' </summary>
Public Class Cls_AyudaGuia

    Private WithEvents objform As New Frm_AyudaGuia
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles
    Private _nombre_actual As String

    ''' <summary>
    ''' Compared against LlamadoBusqueda to decide which clsParametros field a pick writes.
    ''' </summary>
    Private Llamado As Integer
    ''' <summary>
    ''' Compared against Busq to choose the extra query condition; any other value adds none.
    ''' </summary>
    Private Busqueda As Integer
    Public Enum Busq As Integer
        Otro = 0
        OT = 1
    End Enum
    Public Enum LlamadoBusqueda As Integer
        PorGuia = 1
        PorDocRef = 2
    End Enum
    ''' <summary>
    ''' Column positions in the order ConfigurarGrilla adds them (Nro_Guia 0, Cliente 1, Doc_Ref 2);
    ''' evtEditCell reads cells by these indexes, so adding or reordering columns must keep both in
    ''' step.
    ''' </summary>
    Public Enum ColGrid As Integer
        Nro_Guia
        Cliente
        Doc_Ref
    End Enum

    Public Sub New(ByVal frmPrincipal As Form, ByVal intLlamado As Integer, _
                   ByVal intBusqueda As Integer)

        Llamado = intLlamado
        Busqueda = intBusqueda
        ' Columns are created before any data is bound, so their positions match ColGrid.
        ConfigurarGrilla()
        CargarForm()
        ' Blocks until the dialog closes, so any picked value is already in clsParametros when New
        ' returns.
        objform.ShowDialog()
    End Sub

#Region "Eventos Formularios"

    ''' <summary>
    ''' 'Al Seleccionar escoge el nroGuia
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) _
     Handles objform.evtEditCell

        With objform
            Try
                ' With a Llamado outside both cases nothing is written, but the dialog still
                ' closes.
                Select Case Llamado
                    Case LlamadoBusqueda.PorGuia
                        'Al Seleccionar escoge el nroGuia /*INGRESO*/
                        clsParametros.Nro_Guia = CInt(.dtgPrincipal.Item(ColGrid.Nro_Guia, row).Value)
                    Case LlamadoBusqueda.PorDocRef
                        'Al Seleccionar escoge el Doc_Ref /*BUSCAR*/
                        clsParametros.Doc_Ref = CInt(.dtgPrincipal.Item(ColGrid.Doc_Ref, row).Value)
                End Select
                .Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Refrescar Grilla
    ''' </summary>
    Private Sub evtRefrescarGrilla() _
     Handles objform.evtRefrescarGrilla

        With objform
            CargarForm()
        End With

    End Sub


    ''' <summary>
    ''' Evento que indica que se desea cerrar la ayuda.
    ''' </summary>
    Private Sub evtCancelar() _
        Handles objform.evtCancelar

        With objform
            Try
                .Close()
            Catch ex As Exception
                Exit Sub
            End Try
        End With

    End Sub

#End Region

#Region "Carga de Form"

    Private Sub CargarForm()

        With objform
            Try
                Dim dtsDatos As DataSet
                Dim arrParam As String()
                Dim strFiltro As String = ""

                Dim strCondQuery As String = ""
                ' Busq.OT keeps only guides whose Id has no row in TBL_ORDEN_TRABAJO.Id_GUIA.
                Select Case Busqueda
                    Case Busq.OT
                        strCondQuery = " (NOT (TBL_GUIA_ENCABEZADO.Id IN (SELECT Id_GUIA FROM TBL_ORDEN_TRABAJO))) "
                    Case Busq.Otro
                        strCondQuery = ""
                End Select

                ' The filter is one quoted SQL literal, so the LIKE pattern's quotes are doubled
                ' and each quote the user types becomes four. Example, Busq.OT, tbxRut "45", name
                ' "O'Hara": " 'Where  (NOT (...)) and  Nro_Guia>=45 and Nombre_Fantasia Like
                ' ''%O''''Hara%'''". Val keeps the leading number, so "45x" gives 45 and "x" gives
                ' 0; a number too large for CLng throws and is reported by the Catch.
                If .tbxRut.Text.Trim <> "" Then
                    strFiltro = " 'Where  " & IIf(strCondQuery = "", "", strCondQuery + " and ") & " Nro_Guia>=" & _
                        CStr(CLng(Val(.tbxRut.Text.Trim))) + " and Nombre_Fantasia Like ''%" & _
                        .tbxRazonSocial.Text.Trim.Replace("'", "''''") & "%'''"
                ElseIf .tbxRazonSocial.Text.Trim <> "" Then
                    strFiltro = " 'Where  " & IIf(strCondQuery = "", "", strCondQuery + " and ") & _
                        "   Nombre_Fantasia Like ''%" & _
                        .tbxRazonSocial.Text.Trim.Replace("'", "''''") & "%'''"
                Else
                    ' With both boxes blank, Busq.Otro sends just two spaces (no Where) and
                    ' Busq.OT sends only the quoted condition.
                    strFiltro = IIf(strCondQuery = "", "  ", " 'Where  " & strCondQuery & "'")
                End If

                dtsDatos = New DataSet
                ReDim arrParam(0)
                arrParam(0) = strFiltro
                dtsDatos = clsBaseDatos.Seleccion("AyudaGuia", arrParam, 0)

                ' A Nothing result clears the grid and reports failure; an empty table is still
                ' bound so old rows disappear.
                If Not dtsDatos Is Nothing Then
                    If dtsDatos.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = dtsDatos.Tables(0)
                    Else
                        .dtgPrincipal.DataSource = dtsDatos.Tables(0)
                    End If
                Else
                    .dtgPrincipal.DataSource = Nothing
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, _
                        MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With

    End Sub

#End Region

#Region "DataGridView"

    ''' <summary>
    ''' Each column binds by DataPropertyName to a field of the query result, with the same
    ''' selection colours on all three.
    ''' </summary>
    Private Sub ConfigurarGrilla()

        With objform
            Try
                With .dtgPrincipal

                    '//////////////////////////////
                    'COLUMNAS GENERALES DEL SISTEMA
                    '//////////////////////////////

                    '----NRO_GUIA
                    Dim colLot As New DataGridViewTextBoxColumn
                    With colLot
                        .DataPropertyName = "NRO_GUIA"
                        .HeaderText = "Nro. Guía"
                        .Width = 80
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End With
                    .Columns.Add(colLot)

                    '----Nombre_Fantasia
                    Dim colNom As New DataGridViewTextBoxColumn
                    With colNom
                        .DataPropertyName = "Nombre_Fantasia"
                        .HeaderText = "Nombre"
                        .Width = 200
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colNom)

                    '----DOC_REFERENCIA
                    Dim colDocRef As New DataGridViewTextBoxColumn
                    With colDocRef
                        .DataPropertyName = "DOC_REFERENCIA"
                        .HeaderText = "Doc. Ref"
                        .ToolTipText = "Documento Referencia"
                        .Width = 80
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                    End With
                    .Columns.Add(colDocRef)

                End With

            Catch ex As Exception
                ' An error here leaves the grid with whatever columns were added before it.
                Exit Sub
            End Try
        End With

    End Sub

#End Region

End Class
