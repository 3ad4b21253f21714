<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCrystalReport
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.crvInforme = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.rdInforme = New CrystalDecisions.CrystalReports.Engine.ReportDocument()
        Me.SuspendLayout()
        '
        'crvInforme
        '
        Me.crvInforme.ActiveViewIndex = -1
        Me.crvInforme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvInforme.Cursor = System.Windows.Forms.Cursors.Default
        Me.crvInforme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvInforme.EnableDrillDown = False
        Me.crvInforme.Location = New System.Drawing.Point(0, 0)
        Me.crvInforme.Name = "crvInforme"
        Me.crvInforme.SelectionFormula = ""
        Me.crvInforme.Size = New System.Drawing.Size(562, 330)
        Me.crvInforme.TabIndex = 0
        Me.crvInforme.TabStop = False
        Me.crvInforme.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        Me.crvInforme.ViewTimeSelectionFormula = ""
        '
        'FrmCrystalReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(562, 330)
        Me.Controls.Add(Me.crvInforme)
        Me.DoubleBuffered = True
        Me.Name = "FrmCrystalReport"
        Me.Text = "Impresión de Documentos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvInforme As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents rdInforme As CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class
