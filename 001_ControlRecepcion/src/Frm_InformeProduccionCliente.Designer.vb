<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_InformeProduccionCliente
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Status = New System.Windows.Forms.StatusStrip
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.grpDetalle = New System.Windows.Forms.GroupBox
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grpEncabezado = New System.Windows.Forms.GroupBox
        Me.grpProcliente = New System.Windows.Forms.GroupBox
        Me.tbxPorCliente = New System.Windows.Forms.TextBox
        Me.chkPorCliente = New System.Windows.Forms.CheckBox
        Me.chkRangoFecRecepcion = New System.Windows.Forms.CheckBox
        Me.grpFecPrograma = New System.Windows.Forms.GroupBox
        Me.tbxFechaRecepcionHasta = New Controles.Texto(Me.components)
        Me.tbxFechaRecepcionDesde = New Controles.Texto(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnLimpiar = New System.Windows.Forms.Button
        Me.btnBusqueda = New System.Windows.Forms.Button
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.Status.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        Me.grpProcliente.SuspendLayout()
        Me.grpFecPrograma.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 467)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(690, 22)
        Me.Status.SizingGrip = False
        Me.Status.TabIndex = 107
        Me.Status.Text = "Listo"
        '
        'staLabel
        '
        Me.staLabel.AutoToolTip = True
        Me.staLabel.BackColor = System.Drawing.SystemColors.Control
        Me.staLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.staLabel.Name = "staLabel"
        Me.staLabel.Size = New System.Drawing.Size(675, 17)
        Me.staLabel.Spring = True
        Me.staLabel.Text = "Listo"
        Me.staLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'staProgress
        '
        Me.staProgress.Name = "staProgress"
        Me.staProgress.Size = New System.Drawing.Size(100, 16)
        Me.staProgress.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'grpDetalle
        '
        Me.grpDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDetalle.Controls.Add(Me.dtgPrincipal)
        Me.grpDetalle.Location = New System.Drawing.Point(12, 157)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(657, 242)
        Me.grpDetalle.TabIndex = 0
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Resultado"
        '
        'dtgPrincipal
        '
        Me.dtgPrincipal.AllowUserToResizeRows = False
        Me.dtgPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgPrincipal.Location = New System.Drawing.Point(9, 18)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(642, 211)
        Me.dtgPrincipal.TabIndex = 0
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(586, 405)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(83, 39)
        Me.btnCancelar.TabIndex = 6
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'RAZON_SOCIAL
        '
        Me.RAZON_SOCIAL.DataPropertyName = "RAZON_SOCIAL"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.RAZON_SOCIAL.DefaultCellStyle = DataGridViewCellStyle1
        Me.RAZON_SOCIAL.HeaderText = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Name = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Visible = False
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.grpProcliente)
        Me.grpEncabezado.Controls.Add(Me.chkPorCliente)
        Me.grpEncabezado.Controls.Add(Me.chkRangoFecRecepcion)
        Me.grpEncabezado.Controls.Add(Me.grpFecPrograma)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 28)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(657, 123)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Búsqueda"
        '
        'grpProcliente
        '
        Me.grpProcliente.Controls.Add(Me.tbxPorCliente)
        Me.grpProcliente.Enabled = False
        Me.grpProcliente.Location = New System.Drawing.Point(9, 37)
        Me.grpProcliente.Name = "grpProcliente"
        Me.grpProcliente.Size = New System.Drawing.Size(144, 74)
        Me.grpProcliente.TabIndex = 3
        Me.grpProcliente.TabStop = False
        Me.grpProcliente.Text = "Por Cliente"
        '
        'tbxPorCliente
        '
        Me.tbxPorCliente.BackColor = System.Drawing.SystemColors.Window
        Me.tbxPorCliente.Location = New System.Drawing.Point(6, 20)
        Me.tbxPorCliente.MaxLength = 10
        Me.tbxPorCliente.Name = "tbxPorCliente"
        Me.tbxPorCliente.Size = New System.Drawing.Size(132, 20)
        Me.tbxPorCliente.TabIndex = 0
        '
        'chkPorCliente
        '
        Me.chkPorCliente.AutoSize = True
        Me.chkPorCliente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPorCliente.Location = New System.Drawing.Point(9, 19)
        Me.chkPorCliente.Name = "chkPorCliente"
        Me.chkPorCliente.Size = New System.Drawing.Size(77, 17)
        Me.chkPorCliente.TabIndex = 2
        Me.chkPorCliente.Text = "Por Cliente"
        Me.chkPorCliente.UseVisualStyleBackColor = True
        '
        'chkRangoFecRecepcion
        '
        Me.chkRangoFecRecepcion.AutoSize = True
        Me.chkRangoFecRecepcion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRangoFecRecepcion.Location = New System.Drawing.Point(180, 19)
        Me.chkRangoFecRecepcion.Name = "chkRangoFecRecepcion"
        Me.chkRangoFecRecepcion.Size = New System.Drawing.Size(155, 17)
        Me.chkRangoFecRecepcion.TabIndex = 4
        Me.chkRangoFecRecepcion.Text = "Rango por Fec. Recepción"
        Me.chkRangoFecRecepcion.UseVisualStyleBackColor = True
        '
        'grpFecPrograma
        '
        Me.grpFecPrograma.Controls.Add(Me.tbxFechaRecepcionHasta)
        Me.grpFecPrograma.Controls.Add(Me.tbxFechaRecepcionDesde)
        Me.grpFecPrograma.Controls.Add(Me.Label8)
        Me.grpFecPrograma.Controls.Add(Me.Label9)
        Me.grpFecPrograma.Enabled = False
        Me.grpFecPrograma.Location = New System.Drawing.Point(180, 37)
        Me.grpFecPrograma.Name = "grpFecPrograma"
        Me.grpFecPrograma.Size = New System.Drawing.Size(157, 74)
        Me.grpFecPrograma.TabIndex = 5
        Me.grpFecPrograma.TabStop = False
        Me.grpFecPrograma.Text = "Rangos de Fec. Recepción"
        '
        'tbxFechaRecepcionHasta
        '
        Me.tbxFechaRecepcionHasta.Location = New System.Drawing.Point(51, 43)
        Me.tbxFechaRecepcionHasta.Name = "tbxFechaRecepcionHasta"
        Me.tbxFechaRecepcionHasta.Size = New System.Drawing.Size(100, 20)
        Me.tbxFechaRecepcionHasta.TabIndex = 1
        Me.tbxFechaRecepcionHasta.TipoDato = Controles.Texto.TipoDatos.Fecha
        Me.tbxFechaRecepcionHasta.ValidarDatos = Controles.Texto.ValidarDato.Ninguna
        '
        'tbxFechaRecepcionDesde
        '
        Me.tbxFechaRecepcionDesde.Location = New System.Drawing.Point(51, 16)
        Me.tbxFechaRecepcionDesde.Name = "tbxFechaRecepcionDesde"
        Me.tbxFechaRecepcionDesde.Size = New System.Drawing.Size(100, 20)
        Me.tbxFechaRecepcionDesde.TabIndex = 0
        Me.tbxFechaRecepcionDesde.TipoDato = Controles.Texto.TipoDatos.Fecha
        Me.tbxFechaRecepcionDesde.ValidarDatos = Controles.Texto.ValidarDato.Ninguna
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Hasta"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Desde"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(690, 25)
        Me.ToolStrip1.TabIndex = 111
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar.Location = New System.Drawing.Point(483, 406)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(97, 38)
        Me.btnLimpiar.TabIndex = 5
        Me.btnLimpiar.Text = "Limpiar"
        Me.btnLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar.UseVisualStyleBackColor = True
        '
        'btnBusqueda
        '
        Me.btnBusqueda.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnBusqueda.Image = My.Resources.Resources.Buscar
        Me.btnBusqueda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBusqueda.Location = New System.Drawing.Point(286, 405)
        Me.btnBusqueda.Name = "btnBusqueda"
        Me.btnBusqueda.Size = New System.Drawing.Size(88, 39)
        Me.btnBusqueda.TabIndex = 3
        Me.btnBusqueda.Text = "Buscar"
        Me.btnBusqueda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBusqueda.UseVisualStyleBackColor = True
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(380, 406)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(97, 38)
        Me.btnImprimir.TabIndex = 4
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'Frm_InformeProduccionCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 489)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnBusqueda)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_InformeProduccionCliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informe de Producción por Cliente"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        Me.grpProcliente.ResumeLayout(False)
        Me.grpProcliente.PerformLayout()
        Me.grpFecPrograma.ResumeLayout(False)
        Me.grpFecPrograma.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents staLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents staProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents grpDetalle As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpEncabezado As System.Windows.Forms.GroupBox
    Friend WithEvents dtgPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents btnBusqueda As System.Windows.Forms.Button
    Friend WithEvents grpFecPrograma As System.Windows.Forms.GroupBox
    Friend WithEvents chkRangoFecRecepcion As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grpProcliente As System.Windows.Forms.GroupBox
    Friend WithEvents tbxPorCliente As System.Windows.Forms.TextBox
    Friend WithEvents chkPorCliente As System.Windows.Forms.CheckBox
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents tbxFechaRecepcionHasta As Controles.Texto
    Friend WithEvents tbxFechaRecepcionDesde As Controles.Texto
End Class
