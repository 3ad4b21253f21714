<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ConsOT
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
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpDetalle = New System.Windows.Forms.GroupBox()
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpEncabezado = New System.Windows.Forms.GroupBox()
        Me.chkTipoServicio = New System.Windows.Forms.CheckBox()
        Me.chkRangoFecha = New System.Windows.Forms.CheckBox()
        Me.chkRangoOT = New System.Windows.Forms.CheckBox()
        Me.grpTipoServ = New System.Windows.Forms.GroupBox()
        Me.ddlEstado = New System.Windows.Forms.ComboBox()
        Me.grpRangosDeOT = New System.Windows.Forms.GroupBox()
        Me.tbxNOrdenHasta = New System.Windows.Forms.TextBox()
        Me.lblHasta = New System.Windows.Forms.Label()
        Me.tbxNOrdenDesde = New System.Windows.Forms.TextBox()
        Me.lblRutCliente = New System.Windows.Forms.Label()
        Me.grpFecha = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpFemisionHasta = New System.Windows.Forms.DateTimePicker()
        Me.dtpFemisionDesde = New System.Windows.Forms.DateTimePicker()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnNuevo = New System.Windows.Forms.ToolStripButton()
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton()
        Me.ddlReporte = New System.Windows.Forms.ToolStripComboBox()
        Me.btnImprimir = New System.Windows.Forms.ToolStripButton()
        Me.btnLimpiar = New System.Windows.Forms.Button()
        Me.btnBusqueda = New System.Windows.Forms.Button()
        Me.Status.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        Me.grpTipoServ.SuspendLayout()
        Me.grpRangosDeOT.SuspendLayout()
        Me.grpFecha.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 427)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(1103, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(1088, 17)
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
        Me.grpDetalle.Location = New System.Drawing.Point(12, 160)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(1074, 217)
        Me.grpDetalle.TabIndex = 13
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Resultado"
        '
        'dtgPrincipal
        '
        Me.dtgPrincipal.AllowUserToAddRows = False
        Me.dtgPrincipal.AllowUserToResizeRows = False
        Me.dtgPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgPrincipal.Location = New System.Drawing.Point(9, 19)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(1059, 185)
        Me.dtgPrincipal.TabIndex = 14
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(781, 383)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(83, 39)
        Me.btnCancelar.TabIndex = 17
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
        Me.grpEncabezado.Controls.Add(Me.chkTipoServicio)
        Me.grpEncabezado.Controls.Add(Me.chkRangoFecha)
        Me.grpEncabezado.Controls.Add(Me.chkRangoOT)
        Me.grpEncabezado.Controls.Add(Me.grpTipoServ)
        Me.grpEncabezado.Controls.Add(Me.grpRangosDeOT)
        Me.grpEncabezado.Controls.Add(Me.grpFecha)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 28)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(1074, 126)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Búsqueda"
        '
        'chkTipoServicio
        '
        Me.chkTipoServicio.AutoSize = True
        Me.chkTipoServicio.Location = New System.Drawing.Point(343, 19)
        Me.chkTipoServicio.Name = "chkTipoServicio"
        Me.chkTipoServicio.Size = New System.Drawing.Size(88, 17)
        Me.chkTipoServicio.TabIndex = 10
        Me.chkTipoServicio.Text = "Tipo Servicio"
        Me.chkTipoServicio.UseVisualStyleBackColor = True
        '
        'chkRangoFecha
        '
        Me.chkRangoFecha.AutoSize = True
        Me.chkRangoFecha.Location = New System.Drawing.Point(163, 19)
        Me.chkRangoFecha.Name = "chkRangoFecha"
        Me.chkRangoFecha.Size = New System.Drawing.Size(96, 17)
        Me.chkRangoFecha.TabIndex = 6
        Me.chkRangoFecha.Text = "Rangos Fecha"
        Me.chkRangoFecha.UseVisualStyleBackColor = True
        '
        'chkRangoOT
        '
        Me.chkRangoOT.AutoSize = True
        Me.chkRangoOT.Location = New System.Drawing.Point(9, 19)
        Me.chkRangoOT.Name = "chkRangoOT"
        Me.chkRangoOT.Size = New System.Drawing.Size(81, 17)
        Me.chkRangoOT.TabIndex = 2
        Me.chkRangoOT.Text = "Rangos OT"
        Me.chkRangoOT.UseVisualStyleBackColor = True
        '
        'grpTipoServ
        '
        Me.grpTipoServ.Controls.Add(Me.ddlEstado)
        Me.grpTipoServ.Location = New System.Drawing.Point(343, 42)
        Me.grpTipoServ.Name = "grpTipoServ"
        Me.grpTipoServ.Size = New System.Drawing.Size(126, 78)
        Me.grpTipoServ.TabIndex = 11
        Me.grpTipoServ.TabStop = False
        Me.grpTipoServ.Text = "Tipo Servicio"
        '
        'ddlEstado
        '
        Me.ddlEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlEstado.FormattingEnabled = True
        Me.ddlEstado.Items.AddRange(New Object() {"Todas", "Normal", "Preferencia", "Express"})
        Me.ddlEstado.Location = New System.Drawing.Point(6, 19)
        Me.ddlEstado.Name = "ddlEstado"
        Me.ddlEstado.Size = New System.Drawing.Size(100, 21)
        Me.ddlEstado.TabIndex = 12
        '
        'grpRangosDeOT
        '
        Me.grpRangosDeOT.Controls.Add(Me.tbxNOrdenHasta)
        Me.grpRangosDeOT.Controls.Add(Me.lblHasta)
        Me.grpRangosDeOT.Controls.Add(Me.tbxNOrdenDesde)
        Me.grpRangosDeOT.Controls.Add(Me.lblRutCliente)
        Me.grpRangosDeOT.Location = New System.Drawing.Point(9, 42)
        Me.grpRangosDeOT.Name = "grpRangosDeOT"
        Me.grpRangosDeOT.Size = New System.Drawing.Size(138, 78)
        Me.grpRangosDeOT.TabIndex = 3
        Me.grpRangosDeOT.TabStop = False
        Me.grpRangosDeOT.Text = "Rangos de OT"
        '
        'tbxNOrdenHasta
        '
        Me.tbxNOrdenHasta.Location = New System.Drawing.Point(56, 42)
        Me.tbxNOrdenHasta.MaxLength = 12
        Me.tbxNOrdenHasta.Name = "tbxNOrdenHasta"
        Me.tbxNOrdenHasta.Size = New System.Drawing.Size(71, 20)
        Me.tbxNOrdenHasta.TabIndex = 5
        Me.tbxNOrdenHasta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHasta
        '
        Me.lblHasta.AutoSize = True
        Me.lblHasta.Location = New System.Drawing.Point(12, 42)
        Me.lblHasta.Name = "lblHasta"
        Me.lblHasta.Size = New System.Drawing.Size(35, 13)
        Me.lblHasta.TabIndex = 19
        Me.lblHasta.Text = "Hasta"
        '
        'tbxNOrdenDesde
        '
        Me.tbxNOrdenDesde.Location = New System.Drawing.Point(56, 16)
        Me.tbxNOrdenDesde.MaxLength = 12
        Me.tbxNOrdenDesde.Name = "tbxNOrdenDesde"
        Me.tbxNOrdenDesde.Size = New System.Drawing.Size(71, 20)
        Me.tbxNOrdenDesde.TabIndex = 4
        Me.tbxNOrdenDesde.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRutCliente
        '
        Me.lblRutCliente.AutoSize = True
        Me.lblRutCliente.Location = New System.Drawing.Point(12, 16)
        Me.lblRutCliente.Name = "lblRutCliente"
        Me.lblRutCliente.Size = New System.Drawing.Size(38, 13)
        Me.lblRutCliente.TabIndex = 17
        Me.lblRutCliente.Text = "Desde"
        '
        'grpFecha
        '
        Me.grpFecha.Controls.Add(Me.Label1)
        Me.grpFecha.Controls.Add(Me.Label2)
        Me.grpFecha.Controls.Add(Me.dtpFemisionHasta)
        Me.grpFecha.Controls.Add(Me.dtpFemisionDesde)
        Me.grpFecha.Location = New System.Drawing.Point(163, 42)
        Me.grpFecha.Name = "grpFecha"
        Me.grpFecha.Size = New System.Drawing.Size(165, 78)
        Me.grpFecha.TabIndex = 7
        Me.grpFecha.TabStop = False
        Me.grpFecha.Text = "Fecha Emisión"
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
        'dtpFemisionHasta
        '
        Me.dtpFemisionHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFemisionHasta.Location = New System.Drawing.Point(60, 38)
        Me.dtpFemisionHasta.Name = "dtpFemisionHasta"
        Me.dtpFemisionHasta.Size = New System.Drawing.Size(97, 20)
        Me.dtpFemisionHasta.TabIndex = 9
        '
        'dtpFemisionDesde
        '
        Me.dtpFemisionDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFemisionDesde.Location = New System.Drawing.Point(60, 12)
        Me.dtpFemisionDesde.Name = "dtpFemisionDesde"
        Me.dtpFemisionDesde.Size = New System.Drawing.Size(97, 20)
        Me.dtpFemisionDesde.TabIndex = 8
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNuevo, Me.btnEliminar, Me.ddlReporte, Me.btnImprimir})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1103, 25)
        Me.ToolStrip1.TabIndex = 111
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnNuevo
        '
        Me.btnNuevo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNuevo.Image = My.Resources.Resources.documents_32
        Me.btnNuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(23, 22)
        Me.btnNuevo.Text = "ToolStripButton1"
        Me.btnNuevo.ToolTipText = "Nuevo"
        '
        'btnEliminar
        '
        Me.btnEliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEliminar.Image = My.Resources.Resources.delete_32
        Me.btnEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(23, 22)
        Me.btnEliminar.Text = "Anular"
        Me.btnEliminar.ToolTipText = "Anular"
        '
        'ddlReporte
        '
        Me.ddlReporte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlReporte.Items.AddRange(New Object() {"Resumido", "Detallado"})
        Me.ddlReporte.Name = "ddlReporte"
        Me.ddlReporte.Size = New System.Drawing.Size(121, 25)
        '
        'btnImprimir
        '
        Me.btnImprimir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(23, 22)
        Me.btnImprimir.Text = "ToolStripButton4"
        Me.btnImprimir.ToolTipText = "Imprimir"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar.Location = New System.Drawing.Point(538, 383)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(97, 38)
        Me.btnLimpiar.TabIndex = 15
        Me.btnLimpiar.Text = "Limpiar"
        Me.btnLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar.UseVisualStyleBackColor = True
        '
        'btnBusqueda
        '
        Me.btnBusqueda.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnBusqueda.Image = My.Resources.Resources.Buscar
        Me.btnBusqueda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBusqueda.Location = New System.Drawing.Point(664, 383)
        Me.btnBusqueda.Name = "btnBusqueda"
        Me.btnBusqueda.Size = New System.Drawing.Size(88, 39)
        Me.btnBusqueda.TabIndex = 16
        Me.btnBusqueda.Text = "Buscar"
        Me.btnBusqueda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBusqueda.UseVisualStyleBackColor = True
        '
        'Frm_ConsOT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1103, 449)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnBusqueda)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_ConsOT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta de Orden de Trabajo"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        Me.grpTipoServ.ResumeLayout(False)
        Me.grpRangosDeOT.ResumeLayout(False)
        Me.grpRangosDeOT.PerformLayout()
        Me.grpFecha.ResumeLayout(False)
        Me.grpFecha.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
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
    Friend WithEvents dtpFemisionHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFemisionDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents ddlEstado As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents btnBusqueda As System.Windows.Forms.Button
    Friend WithEvents grpRangosDeOT As System.Windows.Forms.GroupBox
    Friend WithEvents tbxNOrdenDesde As System.Windows.Forms.TextBox
    Friend WithEvents lblRutCliente As System.Windows.Forms.Label
    Friend WithEvents tbxNOrdenHasta As System.Windows.Forms.TextBox
    Friend WithEvents lblHasta As System.Windows.Forms.Label
    Friend WithEvents ddlReporte As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents grpTipoServ As System.Windows.Forms.GroupBox
    Friend WithEvents chkTipoServicio As System.Windows.Forms.CheckBox
    Friend WithEvents chkRangoFecha As System.Windows.Forms.CheckBox
    Friend WithEvents chkRangoOT As System.Windows.Forms.CheckBox
End Class
