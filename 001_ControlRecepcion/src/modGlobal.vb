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

End Module
