Imports Xunit

' The tests share one database (loaded afresh by run.sh) and the program's Shared session values.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Opens the program's connection as Sub Main does, through the SQL Server stand-in.</summary>
Friend Module Bd

    Friend Function Datos() As Control_Recepcion.CLS_BaseDatos
        If Control_Recepcion.modGlobal.clsCarga Is Nothing Then
            Control_Recepcion.modGlobal.clsCarga = New clsConector.Conector(Control_Recepcion.My.Settings.dtsConexionODBC)
        End If
        Control_Recepcion.clsParametros.Id_Usuario = -1
        Return New Control_Recepcion.CLS_BaseDatos
    End Function

End Module
