<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ProgramaColg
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpDetalle = New System.Windows.Forms.GroupBox()
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView()
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpEncabezado = New System.Windows.Forms.GroupBox()
        Me.chkDiferencia = New System.Windows.Forms.CheckBox()
        Me.chkFechaEmision = New System.Windows.Forms.CheckBox()
        Me.chkRangoGuia = New System.Windows.Forms.CheckBox()
        Me.grpRangosGuias = New System.Windows.Forms.GroupBox()
        Me.btnBuscarRangoGuiaFinal = New System.Windows.Forms.Button()
        Me.btnGuiaBuscarInicio = New System.Windows.Forms.Button()
        Me.tbxFinal = New System.Windows.Forms.TextBox()
        Me.tbxInicio = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grpFecha = New System.Windows.Forms.GroupBox()
        Me.dtpFechaHasta = New fecha.UcsFecha()
        Me.dtpFechaDesde = New fecha.UcsFecha()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.btnLimpiar1 = New System.Windows.Forms.Button()
        Me.Status.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        Me.grpRangosGuias.SuspendLayout()
        Me.grpFecha.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 464)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(942, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(927, 17)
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
        Me.grpDetalle.Location = New System.Drawing.Point(12, 132)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(923, 274)
        Me.grpDetalle.TabIndex = 2
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Resultado"
        '
        'dtgPrincipal
        '
        Me.dtgPrincipal.AllowUserToAddRows = False
        Me.dtgPrincipal.AllowUserToDeleteRows = False
        Me.dtgPrincipal.AllowUserToOrderColumns = True
        Me.dtgPrincipal.AllowUserToResizeRows = False
        Me.dtgPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgPrincipal.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dtgPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dtgPrincipal.DefaultCellStyle = DataGridViewCellStyle2
        Me.dtgPrincipal.Location = New System.Drawing.Point(9, 19)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgPrincipal.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(906, 241)
        Me.dtgPrincipal.TabIndex = 0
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
        Me.grpEncabezado.Controls.Add(Me.chkDiferencia)
        Me.grpEncabezado.Controls.Add(Me.chkFechaEmision)
        Me.grpEncabezado.Controls.Add(Me.chkRangoGuia)
        Me.grpEncabezado.Controls.Add(Me.grpRangosGuias)
        Me.grpEncabezado.Controls.Add(Me.grpFecha)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 12)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(923, 114)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Búsqueda"
        '
        'chkDiferencia
        '
        Me.chkDiferencia.AutoSize = True
        Me.chkDiferencia.Location = New System.Drawing.Point(379, 14)
        Me.chkDiferencia.Name = "chkDiferencia"
        Me.chkDiferencia.Size = New System.Drawing.Size(119, 17)
        Me.chkDiferencia.TabIndex = 4
        Me.chkDiferencia.Text = "Filtrar Por diferencia"
        Me.chkDiferencia.UseVisualStyleBackColor = True
        '
        'chkFechaEmision
        '
        Me.chkFechaEmision.AutoSize = True
        Me.chkFechaEmision.Location = New System.Drawing.Point(182, 14)
        Me.chkFechaEmision.Name = "chkFechaEmision"
        Me.chkFechaEmision.Size = New System.Drawing.Size(95, 17)
        Me.chkFechaEmision.TabIndex = 2
        Me.chkFechaEmision.Text = "Fecha Emisión"
        Me.chkFechaEmision.UseVisualStyleBackColor = True
        '
        'chkRangoGuia
        '
        Me.chkRangoGuia.AutoSize = True
        Me.chkRangoGuia.Location = New System.Drawing.Point(6, 14)
        Me.chkRangoGuia.Name = "chkRangoGuia"
        Me.chkRangoGuia.Size = New System.Drawing.Size(121, 17)
        Me.chkRangoGuia.TabIndex = 0
        Me.chkRangoGuia.Text = "Rango de Programa"
        Me.chkRangoGuia.UseVisualStyleBackColor = True
        '
        'grpRangosGuias
        '
        Me.grpRangosGuias.Controls.Add(Me.btnBuscarRangoGuiaFinal)
        Me.grpRangosGuias.Controls.Add(Me.btnGuiaBuscarInicio)
        Me.grpRangosGuias.Controls.Add(Me.tbxFinal)
        Me.grpRangosGuias.Controls.Add(Me.tbxInicio)
        Me.grpRangosGuias.Controls.Add(Me.Label3)
        Me.grpRangosGuias.Controls.Add(Me.Label4)
        Me.grpRangosGuias.Location = New System.Drawing.Point(18, 34)
        Me.grpRangosGuias.Name = "grpRangosGuias"
        Me.grpRangosGuias.Size = New System.Drawing.Size(134, 74)
        Me.grpRangosGuias.TabIndex = 1
        Me.grpRangosGuias.TabStop = False
        Me.grpRangosGuias.Text = "Rangos de Programa"
        '
        'btnBuscarRangoGuiaFinal
        '
        Me.btnBuscarRangoGuiaFinal.Location = New System.Drawing.Point(99, 35)
        Me.btnBuscarRangoGuiaFinal.Name = "btnBuscarRangoGuiaFinal"
        Me.btnBuscarRangoGuiaFinal.Size = New System.Drawing.Size(29, 22)
        Me.btnBuscarRangoGuiaFinal.TabIndex = 37
        Me.btnBuscarRangoGuiaFinal.TabStop = False
        Me.btnBuscarRangoGuiaFinal.Text = "..."
        Me.btnBuscarRangoGuiaFinal.UseVisualStyleBackColor = True
        '
        'btnGuiaBuscarInicio
        '
        Me.btnGuiaBuscarInicio.Location = New System.Drawing.Point(99, 13)
        Me.btnGuiaBuscarInicio.Name = "btnGuiaBuscarInicio"
        Me.btnGuiaBuscarInicio.Size = New System.Drawing.Size(29, 22)
        Me.btnGuiaBuscarInicio.TabIndex = 20
        Me.btnGuiaBuscarInicio.TabStop = False
        Me.btnGuiaBuscarInicio.Text = "..."
        Me.btnGuiaBuscarInicio.UseVisualStyleBackColor = True
        '
        'tbxFinal
        '
        Me.tbxFinal.BackColor = System.Drawing.SystemColors.Window
        Me.tbxFinal.Location = New System.Drawing.Point(38, 37)
        Me.tbxFinal.MaxLength = 10
        Me.tbxFinal.Name = "tbxFinal"
        Me.tbxFinal.Size = New System.Drawing.Size(55, 20)
        Me.tbxFinal.TabIndex = 2
        Me.tbxFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxInicio
        '
        Me.tbxInicio.BackColor = System.Drawing.SystemColors.Window
        Me.tbxInicio.Location = New System.Drawing.Point(38, 14)
        Me.tbxInicio.MaxLength = 10
        Me.tbxInicio.Name = "tbxInicio"
        Me.tbxInicio.Size = New System.Drawing.Size(55, 20)
        Me.tbxInicio.TabIndex = 1
        Me.tbxInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Inicio"
        '
        'grpFecha
        '
        Me.grpFecha.Controls.Add(Me.dtpFechaHasta)
        Me.grpFecha.Controls.Add(Me.dtpFechaDesde)
        Me.grpFecha.Controls.Add(Me.Label1)
        Me.grpFecha.Controls.Add(Me.Label2)
        Me.grpFecha.Location = New System.Drawing.Point(195, 34)
        Me.grpFecha.Name = "grpFecha"
        Me.grpFecha.Size = New System.Drawing.Size(156, 74)
        Me.grpFecha.TabIndex = 3
        Me.grpFecha.TabStop = False
        Me.grpFecha.Text = "Fecha Emisión"
        '
        'dtpFechaHasta
        '
        Me.dtpFechaHasta.Location = New System.Drawing.Point(55, 39)
        Me.dtpFechaHasta.Name = "dtpFechaHasta"
        Me.dtpFechaHasta.Size = New System.Drawing.Size(72, 25)
        Me.dtpFechaHasta.TabIndex = 2
        '
        'dtpFechaDesde
        '
        Me.dtpFechaDesde.Location = New System.Drawing.Point(55, 14)
        Me.dtpFechaDesde.Name = "dtpFechaDesde"
        Me.dtpFechaDesde.Size = New System.Drawing.Size(72, 25)
        Me.dtpFechaDesde.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Hasta"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Desde"
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(681, 412)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(78, 40)
        Me.btnImprimir.TabIndex = 4
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(852, 412)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(77, 40)
        Me.btnCancelar.TabIndex = 6
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBuscar.Location = New System.Drawing.Point(593, 412)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(82, 40)
        Me.btnBuscar.TabIndex = 3
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'btnLimpiar1
        '
        Me.btnLimpiar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar1.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar1.Location = New System.Drawing.Point(765, 412)
        Me.btnLimpiar1.Name = "btnLimpiar1"
        Me.btnLimpiar1.Size = New System.Drawing.Size(81, 40)
        Me.btnLimpiar1.TabIndex = 5
        Me.btnLimpiar1.Text = "Limpiar"
        Me.btnLimpiar1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar1.UseVisualStyleBackColor = True
        '
        'Frm_ProgramaColg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 486)
        Me.Controls.Add(Me.btnLimpiar1)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_ProgramaColg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informe  Programa Colgado"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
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
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpEncabezado As System.Windows.Forms.GroupBox
    Friend WithEvents dtgPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents grpFecha As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grpRangosGuias As System.Windows.Forms.GroupBox
    Friend WithEvents tbxFinal As System.Windows.Forms.TextBox
    Friend WithEvents tbxInicio As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents btnLimpiar1 As System.Windows.Forms.Button
    Friend WithEvents chkFechaEmision As System.Windows.Forms.CheckBox
    Friend WithEvents chkRangoGuia As System.Windows.Forms.CheckBox
    Friend WithEvents btnGuiaBuscarInicio As System.Windows.Forms.Button
    Friend WithEvents btnBuscarRangoGuiaFinal As System.Windows.Forms.Button
    Friend WithEvents dtpFechaHasta As fecha.UcsFecha
    Friend WithEvents dtpFechaDesde As fecha.UcsFecha
    Friend WithEvents chkDiferencia As System.Windows.Forms.CheckBox
End Class
