' Part of the SQL Server stand-in: one client connection. Reads TDS messages (pre-login, login,
' language batch, RPC, attention), runs the statements on its own MariaDB ODBC connection and writes
' the answer as TDS tokens. Byte layouts follow the published TDS specification [MS-TDS] from TDS 7.2 on
' (the clients here log in with 7.3 and 7.4).
Imports System.Data.Odbc
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Public Class Session

    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)
    Private Const DoneMore As Integer = &H1, DoneError As Integer = &H2, DoneCount As Integer = &H10, DoneAttn As Integer = &H20

    Private client As TcpClient
    Private net As NetworkStream
    Private db As OdbcConnection
    Private tsql As Statement
    Private version As Integer = &H74000004
    Private packetSize As Integer = 4096
    Private packetId As Integer = 1
    Private buffer As New MemoryStream
    Private w As New BinaryWriter(buffer)

    Public Sub New(ByVal client As TcpClient)
        Me.client = client
        net = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim m As Byte() = ReadMessage(type)
                If m Is Nothing Then Exit Do
                Try
                    Select Case type
                        Case &H12 : PreLogin()
                        Case &H10 : Login(m)
                        Case &H1 : Batch(m)
                        Case &H3 : Rpc(m)
                        ' An attention is only acknowledged with DONE_ATTN. Nothing can be
                        ' cancelled, because each batch or RPC runs to its end before the next
                        ' message is read, while SQL Server stops the running request.
                        Case &H6 : Done(&HFD, DoneAttn, 0) : Send()
                        Case Else : Throw New NotSupportedException("Unsupported TDS message type " & type)
                    End Select
                Catch ex As Exception When Not (TypeOf ex Is IOException OrElse TypeOf ex Is SocketException)
                    Fail(ex)
                    Done(&HFD, DoneError, 0)
                    Send()
                End Try
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---- messages ----

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim h(7) As Byte
        Do
            If Not ReadFull(h) Then Return Nothing
            type = h(0)
            Dim b(h(2) * 256 + h(3) - 9) As Byte
            If Not ReadFull(b) Then Return Nothing
            ms.Write(b, 0, b.Length)
        Loop Until (h(1) And 1) = 1
        Return ms.ToArray()
    End Function

    Private Function ReadFull(ByVal b As Byte()) As Boolean
        Dim got As Integer = 0
        While got < b.Length
            Dim n As Integer = net.Read(b, got, b.Length - got)
            If n = 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ' Sends what the token writer holds as one tabular-result message, cut into packets.
    Private Sub Send()
        Dim data As Byte() = buffer.ToArray()
        buffer.SetLength(0)
        Dim off As Integer = 0
        Do
            Dim n As Integer = Math.Min(packetSize - 8, data.Length - off)
            Dim last As Boolean = off + n >= data.Length
            Dim h As Byte() = {4, If(last, 1, 0), (n + 8) >> 8, (n + 8) And 255, 0, 51, packetId, 0}
            packetId = (packetId + 1) And 255
            net.Write(h, 0, 8)
            net.Write(data, off, n)
            off += n
        Loop Until off >= data.Length
    End Sub

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS
        Dim options As Byte()() = {New Byte() {11, 0, 11, 184, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim off As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            w.Write(CByte(i))
            w.Write(CByte(off >> 8)) : w.Write(CByte(off And 255))
            w.Write(CByte(0)) : w.Write(CByte(options(i).Length))
            off += options(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each o As Byte() In options
            w.Write(o)
        Next
        Send()
    End Sub

    ''' <summary>
    ''' Any login is accepted: neither the user name nor the password is checked, unlike SQL Server,
    ''' which rejects a login whose credentials it cannot verify.
    ''' </summary>
    Private Sub Login(ByVal m As Byte())
        version = Math.Min(BitConverter.ToInt32(m, 4), &H74000004)
        Dim size As Integer = BitConverter.ToInt32(m, 8)
        Dim database As String = Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 68), BitConverter.ToUInt16(m, 70) * 2)
        ' An empty database name gets a fixed name here, whereas SQL Server falls back on the
        ' login's default database.
        If database = "" Then database = "Evtanor"
        db = New OdbcConnection(MariaDB)
        db.Open()
        tsql = New Statement(db)

        ' The database name is only echoed in this ENVCHANGE token: the MariaDB connection string
        ' alone decides which database is used. SQL Server would switch to the named database, or
        ' refuse the login if that database does not exist.
        EnvChange(1, database, "master")
        w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(CByte(7))
        w.Write(CByte(5)) : w.Write(Collation) : w.Write(CByte(0))
        Dim name As String = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) : w.Write(CUShort(10 + name.Length * 2)) : w.Write(CByte(1))
        w.Write(CByte(version >> 24)) : w.Write(CByte((version >> 16) And 255)) : w.Write(CByte((version >> 8) And 255)) : w.Write(CByte(version And 255))
        WriteB(name)
        w.Write(New Byte() {11, 0, 11, 184})
        If size >= 512 AndAlso size <= 32767 Then packetSize = size
        EnvChange(4, packetSize.ToString(), "4096")
        Done(&HFD, 0, 0)
        Send()
    End Sub

    Private Sub Batch(ByVal m As Byte())
        ' the statement follows ALL_HEADERS, whose first four bytes are its length
        Dim p As Integer = BitConverter.ToInt32(m, 0)
        Dim isProc As Boolean
        Dim sql As String = tsql.Translate(Encoding.Unicode.GetString(m, p, m.Length - p), isProc, Nothing)
        Execute(sql, New List(Of Object), isProc, False)
    End Sub

    Private Sub Rpc(ByVal m As Byte())
        Dim p As Integer = BitConverter.ToInt32(m, 0)
        Dim name As String
        Dim n As Integer = BitConverter.ToUInt16(m, p)
        ' Only procedure id 10 is accepted. SQL Server also takes the other numbered system
        ' procedures, such as sp_prepare and sp_execute, which here end in the error path of Run.
        If n = &HFFFF Then
            ' a procedure given by number: only 10, sp_executesql, is used by the clients
            If BitConverter.ToUInt16(m, p + 2) <> 10 Then Throw New NotSupportedException("Unsupported RPC procedure id " & BitConverter.ToUInt16(m, p + 2))
            name = "sp_executesql"
            p += 4
        Else
            name = Encoding.Unicode.GetString(m, p + 2, n * 2)
            p += 2 + n * 2
        End If
        p += 2
        Dim names As New List(Of String), values As New List(Of Object)
        While p < m.Length AndAlso m(p) <> &H80 AndAlso m(p) <> &HFF
            names.Add(Encoding.Unicode.GetString(m, p + 1, m(p) * 2))
            p += 2 + m(p) * 2
            values.Add(ReadValue(m, p))
        End While

        Dim isProc As Boolean = True
        If name.ToLower() = "sp_executesql" Then
            ' The statement's @name markers become ? bound in order of appearance.
            Dim marks As New List(Of String)
            Dim sql As String = tsql.Translate(CStr(values(0)), isProc, marks)
            Dim args As New List(Of Object)
            For Each mark As String In marks
                Dim i As Integer = names.FindIndex(Function(x) String.Equals(x, mark, StringComparison.OrdinalIgnoreCase))
                ' A marker with no matching parameter is bound to NULL here, whereas SQL Server
                ' reports an undeclared variable. Values 0 and 1 are the statement and its
                ' parameter declarations, hence the i >= 2 test.
                args.Add(If(i >= 2, values(i), DBNull.Value))
            Next
            Execute(sql, args, isProc, True)
        Else
            Execute(tsql.CallText(name, values.Count), values, True, True)
        End If
    End Sub

    ' ---- execution ----

    ' Runs one MariaDB statement and writes its result sets, row count, return status and DONE tokens,
    ' as SQL Server answers a batch (isRpc False) or an RPC call; procedure results end in DONEINPROC.
    Private Sub Execute(ByVal sql As String, ByVal values As List(Of Object), ByVal isProc As Boolean, ByVal isRpc As Boolean)
        Dim inProc As Boolean = isProc OrElse isRpc
        Dim pending As Long = -1
        Dim status As Integer = 0
        Console.WriteLine(sql)
        Try
            Using cmd As New OdbcCommand(sql, db)
                For Each v As Object In values
                    cmd.Parameters.Add(New OdbcParameter With {.Value = If(v, DBNull.Value)})
                Next
                Using rd As OdbcDataReader = cmd.ExecuteReader()
                    Do
                        If rd.FieldCount > 0 Then
                            If pending >= 0 Then Done(If(inProc, &HFF, &HFD), DoneMore Or DoneCount, pending)
                            pending = Result(rd)
                        End If
                    Loop While rd.NextResult()
                    If pending < 0 AndAlso Not isProc AndAlso rd.RecordsAffected >= 0 Then pending = rd.RecordsAffected
                End Using
            End Using
        Catch ex As Exception
            Fail(ex)
            status = DoneError
        End Try
        If inProc Then
            If pending >= 0 Then Done(&HFF, DoneMore Or DoneCount, pending)
            ' The RETURNSTATUS token always carries 0, while SQL Server sends the value the
            ' procedure returned. It is left out after an error.
            If status = 0 Then w.Write(CByte(&H79)) : w.Write(0)
            Done(&HFE, status Or If(isRpc, 0, DoneMore), 0)
            If Not isRpc Then Done(&HFD, status, 0)
        Else
            Done(&HFD, status Or If(pending >= 0, DoneCount, 0), Math.Max(pending, 0))
        End If
        Send()
    End Sub

    ' Writes COLMETADATA and the rows of the reader's current result set; returns the row count.
    Private Function Result(ByVal rd As OdbcDataReader) As Long
        Dim n As Integer = rd.FieldCount
        Dim schema As DataTable = rd.GetSchemaTable()
        Dim types(n - 1) As Byte, sizes(n - 1) As Integer, scales(n - 1) As Integer
        w.Write(CByte(&H81)) : w.Write(CUShort(n))
        For i As Integer = 0 To n - 1
            Dim t As Type = rd.GetFieldType(i)
            Dim info As DataRow = schema.Rows(i)
            w.Write(0)
            w.Write(CUShort(1))
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Boolean : types(i) = &H68 : sizes(i) = 1
                Case TypeCode.Byte : types(i) = &H26 : sizes(i) = 1
                Case TypeCode.SByte, TypeCode.Int16 : types(i) = &H26 : sizes(i) = 2
                Case TypeCode.Int32, TypeCode.UInt16 : types(i) = &H26 : sizes(i) = 4
                Case TypeCode.Int64, TypeCode.UInt32 : types(i) = &H26 : sizes(i) = 8
                Case TypeCode.Single : types(i) = &H6D : sizes(i) = 4
                Case TypeCode.Double : types(i) = &H6D : sizes(i) = 8
                Case TypeCode.Decimal, TypeCode.UInt64 : types(i) = &H6A
                Case TypeCode.DateTime : types(i) = &H6F : sizes(i) = 8
                Case Else
                    ' Every other .NET type, byte arrays and Guid included, is sent as nvarchar
                    ' text through Convert.ToString, where SQL Server would use varbinary or
                    ' uniqueidentifier. A TimeSpan becomes a datetime on 1900-01-01 instead of SQL
                    ' Server's time type.
                    types(i) = If(t Is GetType(TimeSpan), &H6F, &HE7)
                    sizes(i) = 8
            End Select
            w.Write(types(i))
            Select Case types(i)
                Case &H6A
                    Dim precision As Integer = 38, scale As Integer = 0
                    If Not IsDBNull(info("NumericPrecision")) AndAlso info("NumericPrecision") > 0 Then precision = Math.Min(CInt(info("NumericPrecision")), 38)
                    If Not IsDBNull(info("NumericScale")) Then scale = Math.Min(Math.Max(CInt(info("NumericScale")), 0), precision)
                    If t Is GetType(UInt64) Then precision = 20 : scale = 0
                    sizes(i) = If(precision < 10, 5, If(precision < 20, 9, If(precision < 29, 13, 17)))
                    scales(i) = scale
                    w.Write(CByte(sizes(i))) : w.Write(CByte(precision)) : w.Write(CByte(scale))
                Case &HE7
                    ' nvarchar(4000), or nvarchar(max) for longer columns
                    Dim size As Integer = If(IsDBNull(info("ColumnSize")), 0, CInt(info("ColumnSize")))
                    sizes(i) = If(size <= 0 OrElse size > 4000, -1, 8000)
                    w.Write(CUShort(If(sizes(i) < 0, &HFFFF, 8000))) : w.Write(Collation)
                Case Else
                    w.Write(CByte(sizes(i)))
            End Select
            WriteB(rd.GetName(i))
        Next

        Dim rows As Long = 0
        Dim values(n - 1) As Object
        While rd.Read()
            rd.GetValues(values)
            w.Write(CByte(&HD1))
            For i As Integer = 0 To n - 1
                WriteValue(types(i), sizes(i), scales(i), values(i))
            Next
            rows += 1
        End While
        Return rows
    End Function

    Private Sub WriteValue(ByVal type As Byte, ByVal size As Integer, ByVal scale As Integer, ByVal v As Object)
        If v Is Nothing OrElse IsDBNull(v) Then
            If type <> &HE7 Then
                w.Write(CByte(0))
            ElseIf size < 0 Then
                w.Write(ULong.MaxValue)
            Else
                w.Write(UShort.MaxValue)
            End If
            Return
        End If
        Select Case type
            Case &H26
                w.Write(CByte(size))
                Select Case size
                    Case 1 : w.Write(CByte(v))
                    Case 2 : w.Write(CShort(v))
                    Case 4 : w.Write(CInt(v))
                    Case Else : w.Write(CLng(v))
                End Select
            Case &H68
                w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
            Case &H6D
                w.Write(CByte(size))
                If size = 4 Then w.Write(CSng(v)) Else w.Write(CDbl(v))
            Case &H6A
                ' sign byte, then the value times 10^scale as a little-endian integer
                Dim d As Decimal = Decimal.Round(CDec(v), scale, MidpointRounding.AwayFromZero) + New Decimal(0, 0, 0, False, CByte(scale))
                Dim bits As Integer() = Decimal.GetBits(d)
                w.Write(CByte(size)) : w.Write(CByte(If(d < 0, 0, 1)))
                For k As Integer = 0 To (size - 1) \ 4 - 1
                    w.Write(If(k < 3, bits(k), 0))
                Next
            Case &H6F
                ' days since 1900-01-01 and three-hundredths of a second since midnight
                Dim d As DateTime = If(TypeOf v Is TimeSpan, BaseDate.Add(CType(v, TimeSpan)), CDate(v))
                Dim days As Integer = (d.Date - BaseDate).Days
                Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.Ticks * 0.00003))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
            Case Else
                Dim s As String = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
                If size < 0 Then
                    ' PLP: total length, one chunk, terminator
                    Dim b As Byte() = Encoding.Unicode.GetBytes(s)
                    w.Write(CULng(b.Length))
                    If b.Length > 0 Then w.Write(b.Length) : w.Write(b)
                    w.Write(0)
                Else
                    If s.Length > 4000 Then s = s.Substring(0, 4000)
                    w.Write(CUShort(s.Length * 2)) : w.Write(Encoding.Unicode.GetBytes(s))
                End If
        End Select
    End Sub

    ' Reads one RPC parameter value (TYPE_INFO and data) at p and moves p past it.
    Private Function ReadValue(ByVal m As Byte(), ByRef p As Integer) As Object
        Dim type As Byte = m(p)
        Dim n As Integer
        p += 1
        Select Case type
            Case &H30, &H32 : n = 1
            Case &H34 : n = 2
            Case &H38, &H3B : n = 4
            Case &H7F, &H3D, &H3E : n = 8
            Case &H26, &H68, &H6D, &H6F
                n = m(p + 1)
                p += 2
            Case &H6A, &H6C
                Dim scale As Byte = m(p + 2)
                n = m(p + 3)
                p += 4
                If n = 0 Then Return DBNull.Value
                Dim b(11) As Byte
                Array.Copy(m, p + 1, b, 0, Math.Min(n - 1, 12))
                Dim d As New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), m(p) = 0, scale)
                p += n
                Return d
            Case &H28, &H2A
                ' date / datetime2: time in 10^-scale seconds (datetime2 only), then days since 0001-01-01
                Dim scale As Integer = If(type = &H2A, m(p), 0)
                If type = &H2A Then p += 1
                n = m(p)
                p += 1
                If n = 0 Then Return DBNull.Value
                Dim b(7) As Byte
                Array.Copy(m, p, b, 0, n - 3)
                Dim time As Long = BitConverter.ToInt64(b, 0) * CLng(10 ^ (7 - scale))
                Dim days As Integer = m(p + n - 3) + m(p + n - 2) * 256 + m(p + n - 1) * 65536
                p += n
                Return New DateTime(1, 1, 1).AddDays(days).AddTicks(time)
            Case &HE7, &HEF, &HA7, &HAF
                Dim unicode As Boolean = type = &HE7 OrElse type = &HEF
                Dim max As Integer = BitConverter.ToUInt16(m, p)
                p += 7
                Dim bytes As New MemoryStream
                If max = &HFFFF Then
                    ' PLP: total length (all ones = NULL), then chunks up to a zero-length one
                    If BitConverter.ToUInt64(m, p) = ULong.MaxValue Then p += 8 : Return DBNull.Value
                    p += 8
                    Do
                        n = BitConverter.ToInt32(m, p)
                        bytes.Write(m, p + 4, n)
                        p += 4 + n
                    Loop While n > 0
                Else
                    n = BitConverter.ToUInt16(m, p)
                    p += 2
                    If n = &HFFFF Then Return DBNull.Value
                    bytes.Write(m, p, n)
                    p += n
                End If
                Return If(unicode, Encoding.Unicode, Encoding.GetEncoding(1252)).GetString(bytes.ToArray())
            Case &H63, &H23
                ' ntext / text (a statement with ? markers comes so): maximum length and collation, then the
                ' length (all ones = NULL) and the data
                p += 9
                n = BitConverter.ToInt32(m, p)
                p += 4
                If n = -1 Then Return DBNull.Value
                p += n
                Return If(type = &H63, Encoding.Unicode, Encoding.GetEncoding(1252)).GetString(m, p - n, n)
            Case Else
                Throw New NotSupportedException("Unsupported parameter type 0x" & type.ToString("X2"))
        End Select
        Dim at As Integer = p
        p += n
        If n = 0 Then Return DBNull.Value
        Select Case type
            Case &H30, &H34, &H38, &H7F, &H26
                Select Case n
                    Case 1 : Return m(at)
                    Case 2 : Return BitConverter.ToInt16(m, at)
                    Case 4 : Return BitConverter.ToInt32(m, at)
                    Case Else : Return BitConverter.ToInt64(m, at)
                End Select
            Case &H32, &H68
                Return m(at) <> 0
            Case &H3B, &H3E, &H6D
                If n = 4 Then Return BitConverter.ToSingle(m, at)
                Return BitConverter.ToDouble(m, at)
            Case Else
                ' datetime: days since 1900-01-01, then three-hundredths of a second since midnight
                Return BaseDate.AddDays(BitConverter.ToInt32(m, at)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(m, at + 4) / 0.3))
        End Select
    End Function

    ' ---- tokens ----

    Private Sub WriteB(ByVal s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub EnvChange(ByVal type As Byte, ByVal newValue As String, ByVal oldValue As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + (newValue.Length + oldValue.Length) * 2))
        w.Write(type)
        WriteB(newValue)
        WriteB(oldValue)
    End Sub

    Private Sub Done(ByVal token As Byte, ByVal status As Integer, ByVal count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(0))
        w.Write(count)
    End Sub

    ' ERROR token: number 50000, state 1, class 16, the message (MariaDB's without the ODBC driver's
    ' [tags]), server name, no procedure, line 1.
    Private Sub Fail(ByVal ex As Exception)
        Dim message As String = ex.Message
        If TypeOf ex Is OdbcException AndAlso CType(ex, OdbcException).Errors.Count > 0 Then message = CType(ex, OdbcException).Errors(0).Message
        message = Text.RegularExpressions.Regex.Replace(message, "^(\[[^\]]*\])+", "")
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Dim server As String = "SqlServer"
        w.Write(CByte(&HAA))
        w.Write(CUShort(14 + (message.Length + server.Length) * 2))
        w.Write(50000) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(message.Length)) : w.Write(Encoding.Unicode.GetBytes(message))
        WriteB(server)
        WriteB("")
        w.Write(1)
        Console.WriteLine("error: " & message)
    End Sub

End Class
