' Stand-in for Microsoft Report Viewer (namespace Microsoft.Reporting.WinForms). No report layout is
' rendered: the viewer shows, plainly, the report's name, the parameters it was given and the rows of
' each of its data sources in a grid. Only the members the program uses.

Public Enum DisplayMode
    PrintLayout
End Enum

Public Enum ZoomMode
    Percent
    PageWidth
End Enum

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class ReportParameter
    Friend ReadOnly Name As String
    Friend ReadOnly Value As String

    Public Sub New(ByVal name As String, ByVal value As String, ByVal visible As Boolean)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

Public Class LocalReport
    Public ReadOnly Property DataSources As New List(Of ReportDataSource)
    Public Property ReportEmbeddedResource As String
    Friend ReadOnly Parameters As New List(Of ReportParameter)

    Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
        For Each p As ReportParameter In parameters
            Me.Parameters.RemoveAll(Function(old) old.Name = p.Name)
            Me.Parameters.Add(p)
        Next
    End Sub
End Class

''' <summary>Shows its report the first time it becomes visible, and again on RefreshReport.</summary>
Public Class ReportViewer
    Inherits UserControl

    Public ReadOnly Property LocalReport As New LocalReport
    Public Property ZoomMode As ZoomMode
    Private ReadOnly header As New TextBox With {.Dock = DockStyle.Top, .Height = 60, .Multiline = True,
                                                 .ReadOnly = True, .ScrollBars = ScrollBars.Vertical}
    Private ReadOnly body As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 1}
    Private shown As Boolean

    Public Sub New()
        Controls.Add(body)
        Controls.Add(header)
    End Sub

    ''' <summary>One plain layout only.</summary>
    Public Sub SetDisplayMode(ByVal mode As DisplayMode)
    End Sub

    Public Sub RefreshReport()
        shown = True
        header.Text = "Informe: " & LocalReport.ReportEmbeddedResource
        For Each p As ReportParameter In LocalReport.Parameters
            header.AppendText(vbCrLf & p.Name & ": " & p.Value)
        Next
        body.Controls.Clear()
        body.RowStyles.Clear()
        body.RowCount = LocalReport.DataSources.Count
        For Each source As ReportDataSource In LocalReport.DataSources
            Dim box As New GroupBox With {.Text = source.Name, .Dock = DockStyle.Fill}
            box.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                    .DataSource = source.Value})
            body.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
            body.Controls.Add(box)
        Next
    End Sub

    Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
        MyBase.OnVisibleChanged(e)
        If Visible AndAlso Not shown Then RefreshReport()
    End Sub
End Class
