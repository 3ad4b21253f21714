Imports System.Data.SqlClient

''' <summary>
''' One client of TBL_CLIENTES, read by its RUT through SqlClient on the connection string it is
''' given (StrCon).
''' </summary>
Public Class Clientes

    Private strConexion As String

    ''' <summary>RUT of the client to read.</summary>
    Public rutcte As String
    ''' <summary>Kind of look-up; the callers set 1, by RUT, the only one there is.</summary>
    Public tipo As Integer
    ''' <summary>Business name (RAZON_SOCIAL) of the client read by Leer.</summary>
    Public nomcte As String = ""

    Public Sub New(ByVal strCon As String)
        strConexion = strCon
    End Sub

    ''' <summary>
    ''' Reads the client whose RUT is rutcte into nomcte. False when no client has that RUT, or
    ''' when the query fails (its message is shown).
    ''' </summary>
    Public Function Leer() As Boolean
        nomcte = ""
        Try
            Using cnx As New SqlConnection(strConexion)
                Dim cmd As New SqlCommand("SELECT RAZON_SOCIAL FROM TBL_CLIENTES WHERE RUT = @rut", cnx)
                cmd.Parameters.AddWithValue("@rut", rutcte)
                cnx.Open()
                Dim valor As Object = cmd.ExecuteScalar()
                If valor Is Nothing OrElse IsDBNull(valor) Then
                    Return False
                End If
                nomcte = valor.ToString
                Return True
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

End Class
