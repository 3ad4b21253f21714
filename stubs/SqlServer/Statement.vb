' Part of the SQL Server stand-in: what SQL Server itself does with the program's statement texts
' before MariaDB sees them. "name args" and "exec name args" become CALL name(args) with the trailing
' arguments the procedure has and the call leaves out as NULL; database and dbo. prefixes are dropped;
' in parameterised text (sp_executesql) the @name markers become ? markers. Anything else is MariaDB's.
' One per client connection; procedures' parameter counts are kept for the connection's life.
Imports System.Data.Odbc
Imports System.Text.RegularExpressions

Public Class Statement

    Private db As OdbcConnection
    Private counts As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal db As OdbcConnection)
        Me.db = db
    End Sub

    ' marks: Nothing for a language batch; else it receives the @names replaced by ?, in order.
    Public Function Translate(ByVal text As String, ByRef isProc As Boolean, ByVal marks As List(Of String)) As String
        ' Work on the text outside quoted literals only.
        Dim parts As String() = Regex.Split(text.Trim().TrimEnd(";"c), "('(?:[^']|'')*')")
        For i As Integer = 0 To parts.Length - 1 Step 2
            parts(i) = Regex.Replace(parts(i), "\b(\w+\.\.|(\w+\.)?dbo\.)", "", RegexOptions.IgnoreCase)
            If marks IsNot Nothing Then
                parts(i) = Regex.Replace(parts(i), "(?<![@\w])@\w+", Function(x)
                                                                        marks.Add(x.Value)
                                                                        Return "?"
                                                                    End Function)
            End If
        Next
        Dim sql As String = String.Join("", parts).Trim()

        isProc = False
        Dim m As Match = Regex.Match(sql, "^(exec(ute)?\s+)?(\w+)(\s+(.*))?$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If Not m.Success Then Return sql
        Dim count As Integer = ParamCount(m.Groups(3).Value)
        If count < 0 AndAlso Not m.Groups(1).Success Then Return sql
        isProc = True
        Dim args As List(Of String) = SplitArgs(m.Groups(5).Value)
        While args.Count < count
            args.Add("NULL")
        End While
        Return "CALL " & m.Groups(3).Value & "(" & String.Join(", ", args) & ")"
    End Function

    ' An RPC call of a named procedure with n parameters.
    Public Function CallText(ByVal name As String, ByVal n As Integer) As String
        name = name.Replace("[", "").Replace("]", "")
        name = name.Substring(name.LastIndexOf("."c) + 1)
        Dim args As New List(Of String)
        While args.Count < Math.Max(n, ParamCount(name))
            args.Add(If(args.Count < n, "?", "NULL"))
        End While
        Return "CALL " & name & "(" & String.Join(", ", args) & ")"
    End Function

    ' Arguments separated by commas outside quotes and parentheses.
    Private Function SplitArgs(ByVal text As String) As List(Of String)
        Dim args As New List(Of String)
        If text.Trim() = "" Then Return args
        Dim quoted As Boolean = False
        Dim depth As Integer = 0, start As Integer = 0
        For i As Integer = 0 To text.Length - 1
            Select Case text(i)
                Case "'"c : quoted = Not quoted
                Case "("c : If Not quoted Then depth += 1
                Case ")"c : If Not quoted Then depth -= 1
                Case ","c
                    If Not quoted AndAlso depth = 0 Then
                        args.Add(text.Substring(start, i - start).Trim())
                        start = i + 1
                    End If
            End Select
        Next
        args.Add(text.Substring(start).Trim())
        Return args
    End Function

    ' Number of parameters of a procedure of the current MariaDB database, -1 when there is none.
    Private Function ParamCount(ByVal name As String) As Integer
        If counts.ContainsKey(name) Then Return counts(name)
        Using cmd As New OdbcCommand("SELECT (SELECT COUNT(*) FROM information_schema.PARAMETERS WHERE SPECIFIC_SCHEMA = DATABASE() AND SPECIFIC_NAME = ? AND ROUTINE_TYPE = 'PROCEDURE') FROM information_schema.ROUTINES WHERE ROUTINE_SCHEMA = DATABASE() AND ROUTINE_NAME = ? AND ROUTINE_TYPE = 'PROCEDURE'", db)
            cmd.Parameters.Add(New OdbcParameter With {.Value = name})
            cmd.Parameters.Add(New OdbcParameter With {.Value = name})
            Dim r As Object = cmd.ExecuteScalar()
            If r Is Nothing OrElse IsDBNull(r) Then Return -1
            counts(name) = CInt(r)
            Return CInt(r)
        End Using
    End Function

End Class
