''' <summary>
''' Opens a modal lookup of programs, filtered by a date upper bound and an optional minimum program
''' number, and stores the chosen program number in clsParametros.Id_Nro_Programa. The constructor
''' builds two columns, loads rows through SelAyudaPrograma and then blocks in ShowDialog. While the
''' dialog is open, form events handle picking, reloading and cancelling.
''' </summary>
Public Class Cls_AyudaPrograma

    Private WithEvents objform As New Frm_AyudaPrograma
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles
    Private _nombre_actual As String

    ''' <summary>
    ''' Column positions in add order: NRO_PROGRAMA 0, FEChA 1; evtEditCell reads index 0.
    ''' </summary>
    Public Enum ColGrid As Integer
        NRO_PROGRAMA
        FEChA
    End Enum

    Public Sub New(ByVal frmPrincipal As Form)

        ConfigurarGrilla()
        ' Columns are added before binding so the program number sits at index 0.
        CargarForm()
        ' Blocks until the dialog closes, so the pick is already stored when New returns.
        objform.ShowDialog()
    End Sub

#Region "Eventos Formularios"

    ''' <summary>
    ''' 'Al Seleccionar escoge el nro de programa
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) _
     Handles objform.evtEditCell

        With objform
            Try
                'Al Seleccionar escoge el nro de programa
                clsParametros.Id_Nro_Programa = CInt(.dtgPrincipal.Item(ColGrid.NRO_PROGRAMA, row).Value)
                .Close()
            Catch ex As Exception
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Evento que indica que se desea cerrar la ayuda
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

    ''' <summary>
    ''' Refrescar Grilla
    ''' </summary>
    Private Sub evtRefrescarGrilla() _
     Handles objform.evtRefrescarGrilla

        With objform
            CargarForm()
        End With

    End Sub

#End Region

#Region "Carga Form"

    Private Sub CargarForm()

        With objform
            Try
                Dim dtsDatos As DataSet

                dtsDatos = New DataSet
                Dim strFiltro As String = ""

                ' CONVERT style 112 in SQL Server yields yyyymmdd and the picker date is formatted
                ' the same way. A plain string comparison therefore keeps rows dated on or before
                ' the picked day, whatever their time. tbxRut "30" adds Nro_Programa>=30, and Val
                ' turns non-numeric text into 0. The outer quotes make the whole filter one SQL
                ' literal, so the date's own quotes are doubled.
                If .tbxRut.Text.Trim <> "" Then
                    strFiltro = " 'Where Nro_Programa>=" & CStr(CLng(Val(.tbxRut.Text.Trim))) + " and CONVERT(CHAR(10),Fecha,112) <= ''" & Format(.dtpFecha.Value, "yyyyMMdd") & "'''"
                Else
                    strFiltro = " 'Where   CONVERT(CHAR(10),Fecha,112) <= ''" & Format(.dtpFecha.Value, "yyyyMMdd") & "'''"
                End If

                ' The whole quoted filter is the only argument.
                dtsDatos = clsBaseDatos.SelAyudaPrograma(strFiltro)

                ' A Nothing result clears the grid and reports failure; an empty table still
                ' replaces old rows.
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

    Private Sub ConfigurarGrilla()

        With objform
            Try
                With .dtgPrincipal
                    '//////////////////////////////
                    'COLUMNAS GENERALES DEL SISTEMA
                    '//////////////////////////////

                    '----NRO_PROGRAMA
                    Dim colNroPrograma As New DataGridViewTextBoxColumn
                    With colNroPrograma
                        .DataPropertyName = "NRO_PROGRAMA"
                        .HeaderText = "Nro. Programa"
                        .Width = 110
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        ' The number column sizes to the displayed cells, while Fecha takes the
                        ' remaining width.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End With
                    .Columns.Add(colNroPrograma)

                    '----Fecha
                    Dim colFecha As New DataGridViewTextBoxColumn
                    With colFecha
                        .DataPropertyName = "Fecha"
                        .HeaderText = "Fecha"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(colFecha)
                End With

            Catch ex As Exception
                Exit Sub
            End Try
        End With

    End Sub

#End Region

End Class
