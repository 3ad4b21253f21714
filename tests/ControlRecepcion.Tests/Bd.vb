Imports Xunit

' The tests share one database (loaded afresh by run.sh) and the program's Shared session values.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program's connection as Sub Main does, through the SQL Server stand-in. CR_PUERTO, when
''' set, is the stand-in's port on this machine (1433 otherwise), for the ODBC connection, the
''' TableAdapters and SqlClient alike.
''' </summary>
Friend Module Bd

    Friend Function Datos() As Control_Recepcion.CLS_BaseDatos
        If Control_Recepcion.modGlobal.clsCarga Is Nothing Then
            Dim strPuerto As String = Environment.GetEnvironmentVariable("CR_PUERTO")
            If Not String.IsNullOrEmpty(strPuerto) Then
                Control_Recepcion.My.Settings.Item("dtsConexionODBC") = Control_Recepcion.My.Settings.dtsConexionODBC.Replace("Port=1433", "Port=" & strPuerto)
                Control_Recepcion.modGlobal.mi_Servidor = "127.0.0.1," & strPuerto
            Else
                Control_Recepcion.modGlobal.mi_Servidor = Control_Recepcion.My.Settings.Servidor
            End If
            Control_Recepcion.modGlobal.clsCarga = New clsConector.Conector(Control_Recepcion.My.Settings.dtsConexionODBC)
        End If
        Control_Recepcion.clsParametros.Id_Usuario = -1
        Return New Control_Recepcion.CLS_BaseDatos
    End Function

End Module
