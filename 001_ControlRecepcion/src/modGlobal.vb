Imports clsConector

''' <summary>
''' Session-wide values and the start of the program: connection, login, parameters and shifts, then
''' the main window.
''' </summary>
Module modGlobal

    Public clsCarga As Conector
    Public StrCon As String
    Public mi_Servidor As String
    Public user As String
    Public pass As String
    Public codigocte As String

    Public Sub Main()
        Dim clsBaseDatos As CLS_BaseDatos
        Dim ds As DataSet

        Application.EnableVisualStyles()
        mi_Servidor = My.Settings.Servidor
        Try
            clsCarga = New Conector(My.Settings.dtsConexionODBC)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            Exit Sub
        End Try

        Dim clsLogin As New Cls_Login
        If clsParametros.Id_Usuario = 0 Then Exit Sub

        clsBaseDatos = New CLS_BaseDatos
        ds = clsBaseDatos.Cargar_Parametros()
        If Not ds Is Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
            clsParametros.Iva = ds.Tables(0).Rows(0)("Iva")
            clsParametros.CantDetGuia = ds.Tables(0).Rows(0)("CantidadDetGuia")
        End If
        clsBaseDatos.CargarTurno()

        Application.Run(New frmPrincipal)
    End Sub

    ''' <summary>
    ''' Makes a new line's row current in a grid bound to a detail table: the first data row without a
    ''' product (Id_Producto), or one added to the table, at column col. Under Mono a click into the new row
    ''' (*) may add two data rows (one left blank) or none, and writing into a row with no data behind it
    ''' throws; on .NET it is the row picked.
    ''' </summary>
    Public Sub IrALineaNueva(ByVal dtg As DataGridView, ByVal col As Integer)
        Dim dtvDetalle As DataView = CType(dtg.DataSource, DataTable).DefaultView
        Dim intFila As Integer = 0
        Do While intFila < dtvDetalle.Count AndAlso dtvDetalle(intFila)("Id_Producto") & "" <> ""
            intFila += 1
        Loop
        If intFila <> dtg.CurrentRow.Index Or intFila = dtvDetalle.Count Then
            If intFila = dtvDetalle.Count Then dtvDetalle.Table.Rows.Add()
            dtg.CancelEdit()
            dtg.CurrentCell = dtg.Item(col, intFila)
        End If
    End Sub

End Module
