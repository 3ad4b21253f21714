' Shows the clients that are not blocked (name and RUT) in a read-only grid and lets the user pick
' one, storing its RUT in codigocte before closing. Typing a printable key in the grid remembers
' the current column in colum and opens a search panel seeded with that key. Pressing Enter in the
' search box reruns the query with a LIKE filter on that column. A double-click, Enter or Escape
' in the grid then picks the current row.
Imports System.Data.SqlClient

Public Class ayuClientesAll

    ''' <summary>
    ''' Holds the grid column index, as text, where typing started. FILTRAR compares it with 0 and 1
    ''' to choose the filtered column.
    ''' </summary>
    Dim colum As String
    Private Sub FormatGrid()
        Try


            '-- Permite cambiar el ancho de las columnas
            dgvAyuda.AutoResizeColumns()
            'Permite cambiar el ancho de la última columna
            dgvAyuda.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            dgvAyuda.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            With dgvAyuda
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToOrderColumns = True
                .AllowUserToResizeRows = False
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
                .BackColor = Color.White
                .BackgroundColor = Color.Lavender
                .BorderStyle = BorderStyle.None
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .DisplayedRowCount(True)
                .Dock = DockStyle.Fill
                .Font = New Font("Tahoma", 8)
                .MultiSelect = False
                .ReadOnly = True
                .RowHeadersVisible = False
                .RowsDefaultCellStyle.BackColor = Color.LightSteelBlue
                .SelectionMode = DataGridViewSelectionMode.CellSelect
                .ShowEditingIcon = False
            End With

            ' Column names match the SELECT aliases, so these lookups only work after the grid is
            ' bound to the query result.
            With dgvAyuda.Columns("RUT")
                .Width = 100
                .HeaderText = "Rut"
            End With


            With dgvAyuda.Columns("RAZON_SOCIAL")
                .Width = 300
                .HeaderText = "Nombre"
            End With

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ayuClientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ClassConexion As New ClsConexion
        ClassConexion.BDD_("Evtanor")

        Dim objSqlDataAdapter As SqlDataAdapter
        Dim objSqlConn As New SqlConnection(StrCon)

        Try
            ' The Finally block closes and disposes the connection whether or not the load fails.
            objSqlConn.Open()


            Dim strConsulta As String
            strConsulta = "SELECT     RAZON_SOCIAL, RUT"
            strConsulta &= " FROM TBL_CLIENTES"
            strConsulta &= " WHERE (Bloqueado = 0)"
            strConsulta &= " ORDER BY RUT"


            objSqlDataAdapter = New SqlDataAdapter(strConsulta, objSqlConn)
            Dim dsCargar As New DataSet
            ' The query selects RAZON_SOCIAL first, so it is column 0 and RUT is column 1, which
            ' the other handlers rely on.
            objSqlDataAdapter.Fill(dsCargar)

            dgvAyuda.DataSource = dsCargar.Tables(0)
            FormatGrid()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            objSqlConn.Close()
            objSqlConn.Dispose()
        End Try

    End Sub

    Private Sub dgvAyuda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvAyuda.KeyPress

        Dim Row As DataGridViewRow
        Dim colIndex As Integer
        ' With no current cell these reads fail silently and colIndex stays 0, so the search then
        ' targets the name column.
        Try
            Row = dgvAyuda.CurrentRow
            colIndex = dgvAyuda.CurrentCell.ColumnIndex

        Catch ex As Exception

        End Try

        Select Case e.KeyChar
            ' Covers printable ASCII from space (32) to tilde (126). Control keys such as Enter
            ' and Escape fall through and are handled in KeyDown.
            Case " "c To "~"c

                colum = colIndex

                Pn_Buscar.Visible = True
                txtBuscar.Text = e.KeyChar
                txtBuscar.Focus()
                ' Puts the caret after the seeded character so the user keeps typing. For example,
                ' pressing "a" on the Nombre column gives text "a" and colum "0".
                txtBuscar.SelectionStart = 1

        End Select

    End Sub

    Private Sub dgvAyuda_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAyuda.CellDoubleClick
        Dim cellContent As String
        Dim ColumnIndex As Integer, RowIndex As Integer
        ColumnIndex = e.ColumnIndex
        RowIndex = e.RowIndex
        ' Header cells report an index of -1, so clicks on headers are ignored.
        If ColumnIndex >= 0 And RowIndex >= 0 Then
            cellContent = dgvAyuda.Rows(RowIndex).Cells(1).Value
            codigocte = cellContent.ToString
            Me.Close()

        End If
    End Sub

    Sub FILTRAR()

        Dim ClassConexion As New ClsConexion
        ClassConexion.BDD_("Evtanor")

        Dim objSqlConn As New SqlConnection(StrCon)
        Dim sql As String = ""

        Try

            objSqlConn.Open()

            ' With blank search text the full list is reloaded. The @buscar parameter is still
            ' added but is not referenced.
            If Trim(txtBuscar.Text) = "" Then

                sql = "SELECT     RAZON_SOCIAL, RUT"
                sql &= " FROM TBL_CLIENTES"
                sql &= " WHERE (Bloqueado = 0)"
                sql &= " ORDER BY RUT"

            Else
                ' Following the earlier example, "a" in column 0 becomes '%a%' against
                ' RAZON_SOCIAL, sorted by name. Column 1 matches anywhere inside the RUT, sorted
                ' by RUT.
                Select Case colum

                    Case 1

                        sql = "SELECT     RAZON_SOCIAL, RUT"
                        sql &= " FROM TBL_CLIENTES"
                        sql &= " WHERE (Bloqueado = 0)"
                        sql &= " AND RUT LIKE @buscar"
                        sql &= " ORDER BY rut"

                    Case 0
                        sql = "SELECT     RAZON_SOCIAL, RUT"
                        sql &= " FROM TBL_CLIENTES"
                        sql &= " WHERE (Bloqueado = 0)"
                        sql &= " AND RAZON_SOCIAL LIKE @buscar"
                        sql &= " ORDER BY RAZON_SOCIAL"
                End Select
            End If

            Dim objSqlCommand = New SqlCommand(sql, objSqlConn)
            ' The search text is trimmed and wrapped in % wildcards, so it matches any substring.
            objSqlCommand.Parameters.AddWithValue("@buscar", "%" & txtBuscar.Text.Trim & "%")
            Dim objSqlDataAdapter = New SqlDataAdapter()
            objSqlDataAdapter.SelectCommand = objSqlCommand
            Dim dsCargar As New DataSet
            objSqlDataAdapter.Fill(dsCargar)

            dgvAyuda.DataSource = dsCargar.Tables(0)
            FormatGrid()
            Pn_Buscar.Visible = False
            dgvAyuda.Focus()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            objSqlConn.Close()
            objSqlConn.Dispose()
        End Try

    End Sub

    Private Sub txtBuscar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBuscar.KeyPress

        If e.KeyChar = Chr(13) Then
            FILTRAR()
            ' Hides the panel even when FILTRAR failed, since FILTRAR hides it only on success.
            Pn_Buscar.Visible = False
        End If

    End Sub

    Private Sub dgvAyuda_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvAyuda.KeyDown

        ' Enter and Escape both take the current row's RUT. If there is no current row, codigocte
        ' is set to 0 instead, and the form closes in either case.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
            Try

                Dim row As DataGridViewRow = dgvAyuda.Rows(dgvAyuda.CurrentRow.Index)
                codigocte = row.Cells(1).Value

            Catch ex As Exception
                codigocte = 0
            End Try
            Me.Close()
        End If


    End Sub
End Class
