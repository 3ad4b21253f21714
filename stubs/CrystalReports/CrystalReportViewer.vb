' Stand-in for Crystal Reports' viewer (namespace CrystalDecisions.Windows.Forms). No report is
' rendered: the viewer shows, plainly, the report's name and the parameter values it was given. The
' toolbar settings are kept, not drawn. Only the members the program uses.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace Windows.Forms

    ''' <summary>
    ''' Only None is defined in this stub; the Crystal Reports enum also has GroupTree and
    ''' ParameterPanel.
    ''' </summary>
    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Public Property ActiveViewIndex As Integer
        Public Property DisplayToolbar As Boolean
        Public Property EnableDrillDown As Boolean
        Public Property EnableRefresh As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property ShowExportButton As Boolean
        Public Property ShowGotoPageButton As Boolean
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowPageNavigateButtons As Boolean
        Public Property ShowParameterPanelButton As Boolean
        Public Property ShowPrintButton As Boolean
        Public Property ShowRefreshButton As Boolean
        Public Property ShowTextSearchButton As Boolean
        Public Property ShowZoomButton As Boolean
        ''' <summary>
        ''' This stub stores the formula and filters nothing, unlike Crystal Reports, where it
        ''' selects the records shown.
        ''' </summary>
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String
        Public Property ToolPanelView As ToolPanelViewType
        Private ReadOnly page As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True,
                                                   .ScrollBars = ScrollBars.Both}
        Private source As Object

        Public Sub New()
            Controls.Add(page)
        End Sub

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Dim report As ReportDocument = TryCast(value, ReportDocument)
                If report Is Nothing Then
                    page.Text = ""
                    Return
                End If
                page.Text = "Informe: " & report.GetType.Name & "  (" & report.FileName & ")"
                For Each field As ParameterFieldDefinition In report.DataDefinition.ParameterFields
                    Dim values As New List(Of String)
                    For Each v As ParameterDiscreteValue In field.CurrentValues
                        values.Add(Convert.ToString(v.Value))
                    Next
                    page.AppendText(vbCrLf & field.Name & " = " & String.Join(", ", values))
                Next
            End Set
        End Property
    End Class

End Namespace
