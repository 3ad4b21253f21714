Imports System.Data.SqlClient

Public Class Cls_AyudaVendedor

    Enum ColGrid
        Codigo
        Vendedor
    End Enum

    Private WithEvents objform As New Frm_AyudaVendedor
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles
    Private _nombre_actual As String


    ''' <summary>
    ''' Builds the grid, loads the list, and then shows the form modally, so the constructor returns
    ''' only after the user picks a row or cancels. The chosen code is read afterwards from
    ''' clsParametros.CodVendedor, which stays unchanged on cancel.
    ''' </summary>
    Public Sub New(ByVal frmPrincipal As Form)
        ConfigurarGrilla()
        CargarForm()
        objform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads cell 0 of the clicked row. That cell is the Codigo column because ConfigurarGrilla
    ''' adds it first. If the read fails, the exception is swallowed and the form stays open with
    ''' nothing stored.
    ''' </summary>
    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            Try
                clsParametros.CodVendedor = .dtgPrincipal.Item(0, row).Value
                .Close()
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub evtCancelar() Handles objform.evtCancelar
        With objform
            Try
                .Close()
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Re-runs the same query with the current text box contents, so the search boxes act as live
    ''' filters.
    ''' </summary>
    Private Sub evtRefrescarGrilla() Handles objform.evtRefrescarGrilla
        With objform
            CargarForm()
        End With
    End Sub

    Private Sub CargarForm()
        With objform
            Try
                Dim ds As New DataSet
                Dim _cadena As String
                ' The filter is built as a quoted literal that is itself wrapped in quotes, so
                ' each quote in the name is written four times. For example, O'Brien becomes
                ' O''''Brien.
                Dim _razonSocial As String = .tbxRazonSocial.Text.Trim.Replace("'", "''''")
                If .tbxRut.Text.Trim <> "" Then
                    ' Val reads only the leading digits, so "150abc" gives 150. Codigo is a lower
                    ' bound, not an exact match: "150" with name "ana" yields " 'Where Codigo>=150
                    ' and Descripcion like ''%ana%'''".
                    _cadena = " 'Where Codigo>=" & CLng(Val(.tbxRut.Text.Trim)) & " and Descripcion like ''%" & _razonSocial & "%'''"
                Else
                    _cadena = " 'Where  Descripcion like ''%" & _razonSocial & "%'''"
                End If
                ' A Nothing result is treated as a failed query. An empty table is a valid "no
                ' matches" result.
                ds = clsBaseDatos.SelAyudaVendedor(_cadena)
                If ds IsNot Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        ' Both branches bind the table, but the grid is set read-only only when
                        ' there are rows.
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = ds.Tables(0)
                    Else
                        .dtgPrincipal.DataSource = ds.Tables(0)
                    End If
                Else
                    .dtgPrincipal.DataSource = Nothing
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Columns bind by DataPropertyName, so they must match the names returned by SelAyudaVendedor.
    ''' Their order fixes the index evtEditCell reads. Errors are swallowed, which can leave the
    ''' grid partly configured.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal
                    Dim ColCodigo As New DataGridViewTextBoxColumn
                    Dim ColDescripcion As New DataGridViewTextBoxColumn
                    With ColCodigo
                        .DataPropertyName = "Codigo"
                        .HeaderText = "Código"
                        .Width = 110
                        .DefaultCellStyle.SelectionBackColor = Color.Gray
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(ColCodigo)
                    With ColDescripcion
                        .DataPropertyName = "DESCRIPCION"
                        .HeaderText = "Vendedor"
                        .Width = 200
                        .DefaultCellStyle.SelectionBackColor = Color.Gray
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(ColDescripcion)

                End With

            Catch ex As Exception

            End Try
        End With
    End Sub

End Class
