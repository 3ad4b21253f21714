''' <summary>
''' Lookup dialog for production control numbers. The constructor sets up a single Id column, loads
''' the rows from the AyudaControlProduccion selection and shows the form modally. Choosing a row
''' through the cell edit event copies its Id into the shared clsParametros.CodVendedor and closes
''' the form, so the caller reads the choice there after the constructor returns. Refresh reruns the
''' same query with no filter from the form, and cancel closes without writing anything.
''' </summary>
Public Class Cls_AyudaControlProduccion
    Dim WithEvents objform As New Frm_AyudaControlProduccion
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim clsUtiles As New Cls_Utiles

    Dim _nombre_actual As String


    ''' <summary>
    ''' Id is column 0, the only column ConfigurarGrilla adds to the grid.
    ''' </summary>
    Public Enum ColGrid
        Id

    End Enum

    Public Sub New(ByVal frmPrincipal As Form)

        ConfigurarGrilla()
        CargarForm()

        objform.ShowDialog()

    End Sub

    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            ' Any exception while reading the cell, such as an invalid row index, is swallowed and
            ' the dialog remains open.
            Try
                clsParametros.CodVendedor = .dtgPrincipal.Item(ColGrid.Id, row).Value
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

    Private Sub evtRefrescarGrilla() Handles objform.evtRefrescarGrilla
        With objform
            CargarForm()
        End With
    End Sub

    Private Sub CargarForm()
        With objform
            Try
                Dim DSVacio As New DataSet
                ' Parametros(1) declares two elements, indexes 0 and 1, both left as Nothing, so
                ' no filter values come from the form.
                Dim Parametros(1) As String
                Dim DSTablaDatos As New DataSet

                DSTablaDatos = clsBaseDatos.Seleccion("AyudaControlProduccion", Parametros, -1)
                If Not DSTablaDatos Is Nothing Then
                    If DSTablaDatos.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = DSTablaDatos.Tables(0)
                    Else
                        .dtgPrincipal.DataSource = DSTablaDatos.Tables(0)
                    End If
                Else
                    ' Tables.Add() creates and returns a new empty table, so a failed query leaves
                    ' the grid with no rows instead of the previous results.
                    .dtgPrincipal.DataSource = DSVacio.Tables.Add()
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try

        End With
    End Sub

    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal

                    'Id
                    Dim ColumnaID As New DataGridViewTextBoxColumn


                    Dim ColumnaRazonSocial As New DataGridViewTextBoxColumn

                    'Propiedades
                    With ColumnaID
                        ' The column binds by this name, so the selection result needs an Id field
                        ' for values to appear.
                        .DataPropertyName = "Id"
                        .HeaderText = "Número control producción"
                        .Width = 110
                        .DefaultCellStyle.SelectionBackColor = Color.Gray
                        .ReadOnly = True
                        .Visible = True
                    End With
                    'AGREGO LA COLUMNA
                    .Columns.Add(ColumnaID)



                End With
            Catch ex As Exception

            End Try

        End With
    End Sub

End Class
