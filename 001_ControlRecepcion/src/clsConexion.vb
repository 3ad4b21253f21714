Imports System.Data.SqlClient

Public Class ClsConexion

    Public SQL_SERVIDOR As String

    Sub BDD_(ByVal BDD As String)
        ' An empty server name falls back to a fixed default host, so a blank setting still yields
        ' a connection string.
        If mi_Servidor = "" Then
            mi_Servidor = "192.168.20.191"
        End If
        user = My.Settings.UsuarioBD
        pass = My.Settings.ClaveBD
        ' Combines server, the given database name and the stored credentials, with a 40-second
        ' connect timeout.
        StrCon = "Data Source=" & mi_Servidor & ";Initial Catalog=" & BDD & ";Persist Security Info=True;User ID=" & user & ";Password=" & pass & ";Connect Timeout=40"
    End Sub

End Class
