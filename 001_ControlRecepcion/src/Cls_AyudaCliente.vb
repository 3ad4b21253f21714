''' <summary>
''' Client lookup dialog. The constructor builds the grid columns and fills the grid from the
''' database, filtered by the form's Rut and business-name boxes. It then shows the form modally and
''' disposes it once it closes. The result goes back through the shared clsParametros rather than a
''' return value: a cell edit event copies either the Rut or the business name of the chosen row
''' there, depending on the search mode passed in, and closes the form. Refresh re-runs the filtered
''' query, and cancel closes with nothing written.
''' </summary>
Public Class Cls_AyudaCliente
    Dim WithEvents objform As New Frm_AyudaCliente
    Dim clsBaseDatos As New CLS_BaseDatos
    Dim clsUtiles As New Cls_Utiles

    Dim _nombre_actual As String
    Dim Llamado As Integer
    ''' <summary>
    ''' Values expected in intLlamado; any value other than PorRut makes a selection write the
    ''' business name instead of the Rut.
    ''' </summary>
    Public Enum LlamadoBusqueda
        PorRut = 1
        PorNombre = 2
    End Enum

    ''' <summary>
    ''' Column indexes used to read cells: Rut is 0 and Razon_Social is 1, matching the order in
    ''' which ConfigurarGrilla adds the columns.
    ''' </summary>
    Public Enum ColGrid
        Rut
        Razon_Social

    End Enum

    Public Sub New(ByVal frmPrincipal As Form, ByVal intLlamado As Integer)
        Llamado = intLlamado

        ConfigurarGrilla()
        CargarForm()
        ' Cleared before the modal dialog so that, in Rut mode, a cancelled lookup leaves it empty
        ' when the constructor returns.
        clsParametros.str_PorRut = ""

        objform.ShowDialog()
        objform.Dispose()

    End Sub

    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            ' Any exception while reading the cell, such as from a row index outside the grid, is
            ' swallowed and the form stays open.
            Try
                If LlamadoBusqueda.PorRut = Llamado Then
                    clsParametros.str_PorRut = .dtgPrincipal.Item(ColGrid.Rut, row).Value
                Else
                    clsParametros.str_RazonSocial = .dtgPrincipal.Item(ColGrid.Razon_Social, row).Value
                End If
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

    Private Sub evtCancelar() Handles objform.evtCancelar
        With objform
            Try
                .Close()
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub CargarForm()
        With objform
            Try

                ' The whole clause is built as one quoted SQL literal with doubled inner quotes,
                ' and each apostrophe the user types becomes four so it is still doubled after
                ' that literal is unquoted once. For example, Rut box "12" with an empty name box
                ' gives 'where Rut like ''%12%'' and Razon_Social like ''%%''', and the empty box
                ' matches any name.
                Dim sql_where As String = "'where Rut like ''%" & .tbxRut.Text.Trim().Replace("'", "''''") & "%'' and Razon_Social like ''%" & .tbxRazonSocial.Text.Trim().Replace("'", "''''") & "%'''"
                Dim DSTablaDatos As New DataSet

                DSTablaDatos = clsBaseDatos.SelAyudaCliente(sql_where)
                ' A Nothing result counts as a failed query, so the grid is cleared and an error
                ' shown; an empty table is still bound, so old rows disappear.
                If Not DSTablaDatos Is Nothing Then
                    If DSTablaDatos.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = DSTablaDatos.Tables(0)
                    Else
                        .dtgPrincipal.DataSource = DSTablaDatos.Tables(0)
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

    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal

                    'Id
                    Dim ColumnaID As New DataGridViewTextBoxColumn
                    Dim ColumnaRazonSocial As New DataGridViewTextBoxColumn

                    'Propiedades
                    With ColumnaID
                        ' DataPropertyName binds this column to the result field of that name, so
                        ' values appear only if the query returns Rut and RAZON_SOCIAL fields.
                        .DataPropertyName = "Rut"
                        .HeaderText = "Rut"
                        .Width = 110
                        .DefaultCellStyle.SelectionBackColor = Color.Gray
                        .ReadOnly = True
                        .Visible = True
                    End With
                    'AGREGO LA COLUMNA
                    .Columns.Add(ColumnaID)

                    'Propiedades
                    With ColumnaRazonSocial

                        .DataPropertyName = "RAZON_SOCIAL"
                        .HeaderText = "Razón Social"
                        .Width = 200
                        .DefaultCellStyle.SelectionBackColor = Color.Gray
                        .ReadOnly = True
                        .Visible = True
                    End With
                    'AGREGO LA COLUMNA
                    .Columns.Add(ColumnaRazonSocial)

                End With
            Catch ex As Exception

            End Try

        End With
    End Sub

End Class
