' Stand-in for Crystal Reports' engine (namespace CrystalDecisions.CrystalReports.Engine). No .rpt file
' is read: Load keeps the file name, a parameter field exists once it is asked for by name and keeps
' the values applied to it, and the report has no database tables. Only the members the program uses.
Imports CrystalDecisions.Shared

Namespace CrystalReports.Engine

    Public Class ReportDocument
        Friend FileName As String
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property Database As New Database

        Public Sub Load(ByVal filename As String)
            Me.FileName = filename
        End Sub
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New ParameterFieldDefinitions
    End Class

    Public Class ParameterFieldDefinitions
        Inherits List(Of ParameterFieldDefinition)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ParameterFieldDefinition
            Get
                Dim field As ParameterFieldDefinition = Find(Function(f) f.Name = name)
                If field Is Nothing Then
                    field = New ParameterFieldDefinition(name)
                    Add(field)
                End If
                Return field
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Public ReadOnly Property Name As String
        Private applied As New ParameterValues

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        ''' <summary>A copy of the applied values; changes count once given to ApplyCurrentValues.</summary>
        Public ReadOnly Property CurrentValues As ParameterValues
            Get
                Dim values As New ParameterValues
                values.AddRange(applied)
                Return values
            End Get
        End Property

        Public Sub ApplyCurrentValues(ByVal values As ParameterValues)
            applied = values
        End Sub
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits List(Of Table)
    End Class

    Public Class Table
        Public ReadOnly Property Name As String
        Public Property LogOnInfo As New TableLogOnInfo

        Public Sub ApplyLogOnInfo(ByVal info As TableLogOnInfo)
            LogOnInfo = info
        End Sub
    End Class

End Namespace
