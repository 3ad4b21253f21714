<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_InformeGenerarProc
    Inherits System.Windows.Forms.Form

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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Status = New System.Windows.Forms.StatusStrip
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.grpDetalle = New System.Windows.Forms.GroupBox
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grpEncabezado = New System.Windows.Forms.GroupBox
        Me.chkFechaEmision = New System.Windows.Forms.CheckBox
        Me.chkRangoGuia = New System.Windows.Forms.CheckBox
        Me.chkRangoCliente = New System.Windows.Forms.CheckBox
        Me.grpRut = New System.Windows.Forms.GroupBox
        Me.btnRangoClienteDesde = New System.Windows.Forms.Button
        Me.btnRangoClienteHasta = New System.Windows.Forms.Button
        Me.tbxRutHasta = New System.Windows.Forms.TextBox
        Me.lblHasta = New System.Windows.Forms.Label
        Me.tbxRutDesde = New System.Windows.Forms.TextBox
        Me.lblRutCliente = New System.Windows.Forms.Label
        Me.grpRangosGuias = New System.Windows.Forms.GroupBox
        Me.btnRangoGuiaDesde = New System.Windows.Forms.Button
        Me.btnRangoGuiaHasta = New System.Windows.Forms.Button
        Me.tbxFinal = New System.Windows.Forms.TextBox
        Me.tbxInicio = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.grpFecha = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpFIngresoHasta = New System.Windows.Forms.DateTimePicker
        Me.dtpIngresoDesde = New System.Windows.Forms.DateTimePicker
        Me.btnLimpiar = New System.Windows.Forms.Button
        Me.btnBusqueda = New System.Windows.Forms.Button
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.Status.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        Me.grpRut.SuspendLayout()
        Me.grpRangosGuias.SuspendLayout()
        Me.grpFecha.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 455)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(804, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(789, 17)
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
        Me.grpDetalle.Location = New System.Drawing.Point(12, 118)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(780, 283)
        Me.grpDetalle.TabIndex = 14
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
        Me.dtgPrincipal.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(765, 252)
        Me.dtgPrincipal.TabIndex = 15
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(579, 407)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(83, 39)
        Me.btnCancelar.TabIndex = 19
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'RAZON_SOCIAL
        '
        Me.RAZON_SOCIAL.DataPropertyName = "RAZON_SOCIAL"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.RAZON_SOCIAL.DefaultCellStyle = DataGridViewCellStyle4
        Me.RAZON_SOCIAL.HeaderText = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Name = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Visible = False
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.chkFechaEmision)
        Me.grpEncabezado.Controls.Add(Me.chkRangoGuia)
        Me.grpEncabezado.Controls.Add(Me.chkRangoCliente)
        Me.grpEncabezado.Controls.Add(Me.grpRut)
        Me.grpEncabezado.Controls.Add(Me.grpRangosGuias)
        Me.grpEncabezado.Controls.Add(Me.grpFecha)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 3)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(780, 109)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Búsqueda"
        '
        'chkFechaEmision
        '
        Me.chkFechaEmision.AutoSize = True
        Me.chkFechaEmision.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFechaEmision.Location = New System.Drawing.Point(172, 12)
        Me.chkFechaEmision.Name = "chkFechaEmision"
        Me.chkFechaEmision.Size = New System.Drawing.Size(94, 17)
        Me.chkFechaEmision.TabIndex = 10
        Me.chkFechaEmision.Text = "Fecha Ingreso"
        Me.chkFechaEmision.UseVisualStyleBackColor = True
        '
        'chkRangoGuia
        '
        Me.chkRangoGuia.AutoSize = True
        Me.chkRangoGuia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRangoGuia.Location = New System.Drawing.Point(581, 10)
        Me.chkRangoGuia.Name = "chkRangoGuia"
        Me.chkRangoGuia.Size = New System.Drawing.Size(126, 17)
        Me.chkRangoGuia.TabIndex = 6
        Me.chkRangoGuia.Text = "Rango Doc. Por Ref."
        Me.chkRangoGuia.UseVisualStyleBackColor = True
        Me.chkRangoGuia.Visible = False
        '
        'chkRangoCliente
        '
        Me.chkRangoCliente.AutoSize = True
        Me.chkRangoCliente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRangoCliente.Location = New System.Drawing.Point(9, 12)
        Me.chkRangoCliente.Name = "chkRangoCliente"
        Me.chkRangoCliente.Size = New System.Drawing.Size(116, 17)
        Me.chkRangoCliente.TabIndex = 2
        Me.chkRangoCliente.Text = "Rango por Clientes"
        Me.chkRangoCliente.UseVisualStyleBackColor = True
        '
        'grpRut
        '
        Me.grpRut.Controls.Add(Me.btnRangoClienteDesde)
        Me.grpRut.Controls.Add(Me.btnRangoClienteHasta)
        Me.grpRut.Controls.Add(Me.tbxRutHasta)
        Me.grpRut.Controls.Add(Me.lblHasta)
        Me.grpRut.Controls.Add(Me.tbxRutDesde)
        Me.grpRut.Controls.Add(Me.lblRutCliente)
        Me.grpRut.Location = New System.Drawing.Point(9, 28)
        Me.grpRut.Name = "grpRut"
        Me.grpRut.Size = New System.Drawing.Size(157, 74)
        Me.grpRut.TabIndex = 3
        Me.grpRut.TabStop = False
        Me.grpRut.Text = "Rangos de Clientes"
        '
        'btnRangoClienteDesde
        '
        Me.btnRangoClienteDesde.Location = New System.Drawing.Point(125, 15)
        Me.btnRangoClienteDesde.Name = "btnRangoClienteDesde"
        Me.btnRangoClienteDesde.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoClienteDesde.TabIndex = 117
        Me.btnRangoClienteDesde.TabStop = False
        Me.btnRangoClienteDesde.Text = "..."
        Me.btnRangoClienteDesde.UseVisualStyleBackColor = True
        '
        'btnRangoClienteHasta
        '
        Me.btnRangoClienteHasta.Location = New System.Drawing.Point(125, 40)
        Me.btnRangoClienteHasta.Name = "btnRangoClienteHasta"
        Me.btnRangoClienteHasta.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoClienteHasta.TabIndex = 116
        Me.btnRangoClienteHasta.TabStop = False
        Me.btnRangoClienteHasta.Text = "..."
        Me.btnRangoClienteHasta.UseVisualStyleBackColor = True
        '
        'tbxRutHasta
        '
        Me.tbxRutHasta.Location = New System.Drawing.Point(52, 42)
        Me.tbxRutHasta.MaxLength = 12
        Me.tbxRutHasta.Name = "tbxRutHasta"
        Me.tbxRutHasta.Size = New System.Drawing.Size(71, 20)
        Me.tbxRutHasta.TabIndex = 5
        Me.tbxRutHasta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHasta
        '
        Me.lblHasta.AutoSize = True
        Me.lblHasta.Location = New System.Drawing.Point(8, 42)
        Me.lblHasta.Name = "lblHasta"
        Me.lblHasta.Size = New System.Drawing.Size(35, 13)
        Me.lblHasta.TabIndex = 19
        Me.lblHasta.Text = "Hasta"
        '
        'tbxRutDesde
        '
        Me.tbxRutDesde.Location = New System.Drawing.Point(52, 16)
        Me.tbxRutDesde.MaxLength = 12
        Me.tbxRutDesde.Name = "tbxRutDesde"
        Me.tbxRutDesde.Size = New System.Drawing.Size(71, 20)
        Me.tbxRutDesde.TabIndex = 4
        Me.tbxRutDesde.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRutCliente
        '
        Me.lblRutCliente.AutoSize = True
        Me.lblRutCliente.Location = New System.Drawing.Point(8, 16)
        Me.lblRutCliente.Name = "lblRutCliente"
        Me.lblRutCliente.Size = New System.Drawing.Size(38, 13)
        Me.lblRutCliente.TabIndex = 17
        Me.lblRutCliente.Text = "Desde"
        '
        'grpRangosGuias
        '
        Me.grpRangosGuias.Controls.Add(Me.btnRangoGuiaDesde)
        Me.grpRangosGuias.Controls.Add(Me.btnRangoGuiaHasta)
        Me.grpRangosGuias.Controls.Add(Me.tbxFinal)
        Me.grpRangosGuias.Controls.Add(Me.tbxInicio)
        Me.grpRangosGuias.Controls.Add(Me.Label3)
        Me.grpRangosGuias.Controls.Add(Me.Label4)
        Me.grpRangosGuias.Location = New System.Drawing.Point(581, 28)
        Me.grpRangosGuias.Name = "grpRangosGuias"
        Me.grpRangosGuias.Size = New System.Drawing.Size(158, 74)
        Me.grpRangosGuias.TabIndex = 7
        Me.grpRangosGuias.TabStop = False
        Me.grpRangosGuias.Text = "Rango Doc. Por Ref."
        Me.grpRangosGuias.Visible = False
        '
        'btnRangoGuiaDesde
        '
        Me.btnRangoGuiaDesde.Location = New System.Drawing.Point(127, 11)
        Me.btnRangoGuiaDesde.Name = "btnRangoGuiaDesde"
        Me.btnRangoGuiaDesde.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoGuiaDesde.TabIndex = 119
        Me.btnRangoGuiaDesde.TabStop = False
        Me.btnRangoGuiaDesde.Text = "..."
        Me.btnRangoGuiaDesde.UseVisualStyleBackColor = True
        '
        'btnRangoGuiaHasta
        '
        Me.btnRangoGuiaHasta.Location = New System.Drawing.Point(127, 36)
        Me.btnRangoGuiaHasta.Name = "btnRangoGuiaHasta"
        Me.btnRangoGuiaHasta.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoGuiaHasta.TabIndex = 118
        Me.btnRangoGuiaHasta.TabStop = False
        Me.btnRangoGuiaHasta.Text = "..."
        Me.btnRangoGuiaHasta.UseVisualStyleBackColor = True
        '
        'tbxFinal
        '
        Me.tbxFinal.BackColor = System.Drawing.SystemColors.Window
        Me.tbxFinal.Location = New System.Drawing.Point(53, 35)
        Me.tbxFinal.MaxLength = 10
        Me.tbxFinal.Name = "tbxFinal"
        Me.tbxFinal.Size = New System.Drawing.Size(71, 20)
        Me.tbxFinal.TabIndex = 9
        Me.tbxFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxInicio
        '
        Me.tbxInicio.BackColor = System.Drawing.SystemColors.Window
        Me.tbxInicio.Location = New System.Drawing.Point(53, 12)
        Me.tbxInicio.MaxLength = 10
        Me.tbxInicio.Name = "tbxInicio"
        Me.tbxInicio.Size = New System.Drawing.Size(71, 20)
        Me.tbxInicio.TabIndex = 8
        Me.tbxInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Inicio"
        '
        'grpFecha
        '
        Me.grpFecha.Controls.Add(Me.Label1)
        Me.grpFecha.Controls.Add(Me.Label2)
        Me.grpFecha.Controls.Add(Me.dtpFIngresoHasta)
        Me.grpFecha.Controls.Add(Me.dtpIngresoDesde)
        Me.grpFecha.Location = New System.Drawing.Point(172, 28)
        Me.grpFecha.Name = "grpFecha"
        Me.grpFecha.Size = New System.Drawing.Size(165, 74)
        Me.grpFecha.TabIndex = 11
        Me.grpFecha.TabStop = False
        Me.grpFecha.Text = "Fecha Ingreso"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Hasta"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Desde"
        '
        'dtpFIngresoHasta
        '
        Me.dtpFIngresoHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFIngresoHasta.Location = New System.Drawing.Point(60, 38)
        Me.dtpFIngresoHasta.Name = "dtpFIngresoHasta"
        Me.dtpFIngresoHasta.ShowUpDown = True
        Me.dtpFIngresoHasta.Size = New System.Drawing.Size(97, 20)
        Me.dtpFIngresoHasta.TabIndex = 13
        '
        'dtpIngresoDesde
        '
        Me.dtpIngresoDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpIngresoDesde.Location = New System.Drawing.Point(60, 12)
        Me.dtpIngresoDesde.Name = "dtpIngresoDesde"
        Me.dtpIngresoDesde.ShowUpDown = True
        Me.dtpIngresoDesde.Size = New System.Drawing.Size(97, 20)
        Me.dtpIngresoDesde.TabIndex = 12
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar.Location = New System.Drawing.Point(370, 407)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(97, 38)
        Me.btnLimpiar.TabIndex = 17
        Me.btnLimpiar.Text = "Limpiar"
        Me.btnLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar.UseVisualStyleBackColor = True
        '
        'btnBusqueda
        '
        Me.btnBusqueda.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnBusqueda.Image = My.Resources.Resources.Buscar
        Me.btnBusqueda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBusqueda.Location = New System.Drawing.Point(479, 407)
        Me.btnBusqueda.Name = "btnBusqueda"
        Me.btnBusqueda.Size = New System.Drawing.Size(88, 39)
        Me.btnBusqueda.TabIndex = 18
        Me.btnBusqueda.Text = "Buscar"
        Me.btnBusqueda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBusqueda.UseVisualStyleBackColor = True
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(263, 407)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(97, 38)
        Me.btnImprimir.TabIndex = 16
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'Frm_InformeGenerarProc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 477)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnBusqueda)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_InformeGenerarProc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informe Resumido"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        Me.grpRut.ResumeLayout(False)
        Me.grpRut.PerformLayout()
        Me.grpRangosGuias.ResumeLayout(False)
        Me.grpRangosGuias.PerformLayout()
        Me.grpFecha.ResumeLayout(False)
        Me.grpFecha.PerformLayout()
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
    Friend WithEvents grpFecha As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpFIngresoHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpIngresoDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpRangosGuias As System.Windows.Forms.GroupBox
    Friend WithEvents tbxFinal As System.Windows.Forms.TextBox
    Friend WithEvents tbxInicio As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents btnBusqueda As System.Windows.Forms.Button
    Friend WithEvents grpRut As System.Windows.Forms.GroupBox
    Friend WithEvents tbxRutDesde As System.Windows.Forms.TextBox
    Friend WithEvents lblRutCliente As System.Windows.Forms.Label
    Friend WithEvents tbxRutHasta As System.Windows.Forms.TextBox
    Friend WithEvents lblHasta As System.Windows.Forms.Label
    Friend WithEvents chkRangoCliente As System.Windows.Forms.CheckBox
    Friend WithEvents chkRangoGuia As System.Windows.Forms.CheckBox
    Friend WithEvents chkFechaEmision As System.Windows.Forms.CheckBox
    Friend WithEvents btnRangoClienteHasta As System.Windows.Forms.Button
    Friend WithEvents btnRangoClienteDesde As System.Windows.Forms.Button
    Friend WithEvents btnRangoGuiaDesde As System.Windows.Forms.Button
    Friend WithEvents btnRangoGuiaHasta As System.Windows.Forms.Button
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
End Class
