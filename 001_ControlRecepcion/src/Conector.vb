Imports System.Data.Odbc

Namespace Global.clsConector

    ''' <summary>
    ''' The program's one connection to the database (modGlobal.clsCarga). CLS_BaseDatos sends its
    ''' procedure calls on it as command texts, such as "paCiudad_Sel 1".
    ''' </summary>
    Public Class Conector

        Public sqlConexion As OdbcConnection

        Public Sub New(ByVal strConexion As String)
            sqlConexion = New OdbcConnection(strConexion)
            sqlConexion.Open()
        End Sub

        ''' <summary>Every result set of the command, in order, as Tables(0), Tables(1)...</summary>
        Public Function sqlCargaDS(ByVal cmd As OdbcCommand) As DataSet
            Dim ds As New DataSet
            Dim da As New OdbcDataAdapter(cmd)
            da.Fill(ds)
            Return ds
        End Function

        ''' <summary>The first column of the first row: an id or a result code.</summary>
        Public Function sqlCargaInt(ByVal cmd As OdbcCommand) As Integer
            Return CInt(cmd.ExecuteScalar())
        End Function

        Public Function Seleccion(ByVal strClase As String, ByVal strParametros As String) As DataSet
            Return sqlCargaDS(New OdbcCommand("pa" & strClase & "_Sel " & strParametros, sqlConexion))
        End Function

        Public Function Insertar(ByVal strClase As String, ByVal strParametros As String) As Integer
            Return sqlCargaInt(New OdbcCommand("pa" & strClase & "_Ins " & strParametros, sqlConexion))
        End Function

        Public Function Update(ByVal strClase As String, ByVal strParametros As String) As Integer
            Return sqlCargaInt(New OdbcCommand("pa" & strClase & "_Upd " & strParametros, sqlConexion))
        End Function

    End Class

End Namespace
