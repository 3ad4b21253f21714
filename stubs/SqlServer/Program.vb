' Stand-in for SQL Server: a small console server that speaks the TDS protocol to the program's
' clients (System.Data.SqlClient and the FreeTDS ODBC driver) on 127.0.0.1 and hands every statement
' to MariaDB through ODBC. It does only SQL Server's own part (procedure calls, name prefixes,
' parameter markers, return status, typed results, errors); data and answers all come from MariaDB.
' Start: mono SqlServer.exe [port] [MariaDB ODBC connection string]; what the command line leaves out
' comes from the settings Port and MariaDB of SqlServer.exe.config (App.config).
Imports System.Configuration
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Public MariaDB As String

    Sub Main(ByVal args As String())
        Dim port As String = ConfigurationManager.AppSettings("Port")
        MariaDB = ConfigurationManager.AppSettings("MariaDB")
        If args.Length > 0 Then port = args(0)
        If args.Length > 1 Then MariaDB = args(1)
        If port = "" Then port = "1433"

        Dim listener As New TcpListener(IPAddress.Loopback, CInt(port))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim session As New Session(listener.AcceptTcpClient())
            Dim thread As New Thread(AddressOf session.Run)
            thread.IsBackground = True
            thread.Start()
        Loop
    End Sub

End Module
