<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Control_Calidad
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
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Status = New System.Windows.Forms.StatusStrip
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.grpDetalle = New System.Windows.Forms.GroupBox
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grpEncabezado = New System.Windows.Forms.GroupBox
        Me.lblViga = New System.Windows.Forms.Label
        Me.ddlTurno = New System.Windows.Forms.ComboBox
        Me.btnBuscar = New System.Windows.Forms.Button
        Me.dtpFechaPrograma = New System.Windows.Forms.DateTimePicker
        Me.lblFechaPrograma = New System.Windows.Forms.Label
        Me.tbxNPrograma = New System.Windows.Forms.TextBox
        Me.lblNGuia = New System.Windows.Forms.Label
        Me.btn = New System.Windows.Forms.ToolStrip
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.btnGrabar = New System.Windows.Forms.Button
        Me.Status.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 470)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(1144, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(1129, 17)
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
        Me.grpDetalle.Location = New System.Drawing.Point(12, 88)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(1116, 321)
        Me.grpDetalle.TabIndex = 6
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Detalles Ingresado de Calidad"
        '
        'dtgPrincipal
        '
        Me.dtgPrincipal.AllowUserToAddRows = False
        Me.dtgPrincipal.AllowUserToDeleteRows = False
        Me.dtgPrincipal.AllowUserToResizeRows = False
        Me.dtgPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgPrincipal.Location = New System.Drawing.Point(9, 18)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowEditingIcon = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(1094, 290)
        Me.dtgPrincipal.TabIndex = 6
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(1005, 415)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(84, 42)
        Me.btnCancelar.TabIndex = 111
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'RAZON_SOCIAL
        '
        Me.RAZON_SOCIAL.DataPropertyName = "RAZON_SOCIAL"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.RAZON_SOCIAL.DefaultCellStyle = DataGridViewCellStyle18
        Me.RAZON_SOCIAL.HeaderText = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Name = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Visible = False
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.lblViga)
        Me.grpEncabezado.Controls.Add(Me.ddlTurno)
        Me.grpEncabezado.Controls.Add(Me.btnBuscar)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaPrograma)
        Me.grpEncabezado.Controls.Add(Me.lblFechaPrograma)
        Me.grpEncabezado.Controls.Add(Me.tbxNPrograma)
        Me.grpEncabezado.Controls.Add(Me.lblNGuia)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 28)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(1116, 54)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Ingreso "
        '
        'lblViga
        '
        Me.lblViga.AutoSize = True
        Me.lblViga.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblViga.Location = New System.Drawing.Point(459, 17)
        Me.lblViga.Name = "lblViga"
        Me.lblViga.Size = New System.Drawing.Size(35, 13)
        Me.lblViga.TabIndex = 110
        Me.lblViga.Text = "Turno"
        '
        'ddlTurno
        '
        Me.ddlTurno.DisplayMember = "DESCRIPCION"
        Me.ddlTurno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTurno.FormattingEnabled = True
        Me.ddlTurno.Location = New System.Drawing.Point(500, 13)
        Me.ddlTurno.Name = "ddlTurno"
        Me.ddlTurno.Size = New System.Drawing.Size(184, 21)
        Me.ddlTurno.TabIndex = 31
        Me.ddlTurno.ValueMember = "Id"
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(186, 12)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 23)
        Me.btnBuscar.TabIndex = 3
        Me.btnBuscar.Text = "..."
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'dtpFechaPrograma
        '
        Me.dtpFechaPrograma.Enabled = False
        Me.dtpFechaPrograma.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaPrograma.Location = New System.Drawing.Point(300, 14)
        Me.dtpFechaPrograma.Name = "dtpFechaPrograma"
        Me.dtpFechaPrograma.Size = New System.Drawing.Size(97, 20)
        Me.dtpFechaPrograma.TabIndex = 2
        Me.dtpFechaPrograma.TabStop = False
        Me.dtpFechaPrograma.Value = New Date(2008, 3, 1, 11, 8, 0, 0)
        '
        'lblFechaPrograma
        '
        Me.lblFechaPrograma.AutoSize = True
        Me.lblFechaPrograma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFechaPrograma.Location = New System.Drawing.Point(257, 17)
        Me.lblFechaPrograma.Name = "lblFechaPrograma"
        Me.lblFechaPrograma.Size = New System.Drawing.Size(37, 13)
        Me.lblFechaPrograma.TabIndex = 30
        Me.lblFechaPrograma.Text = "Fecha"
        '
        'tbxNPrograma
        '
        Me.tbxNPrograma.BackColor = System.Drawing.SystemColors.Window
        Me.tbxNPrograma.Location = New System.Drawing.Point(109, 14)
        Me.tbxNPrograma.MaxLength = 10
        Me.tbxNPrograma.Name = "tbxNPrograma"
        Me.tbxNPrograma.Size = New System.Drawing.Size(71, 20)
        Me.tbxNPrograma.TabIndex = 2
        Me.tbxNPrograma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNGuia
        '
        Me.lblNGuia.AutoSize = True
        Me.lblNGuia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNGuia.Location = New System.Drawing.Point(6, 17)
        Me.lblNGuia.Name = "lblNGuia"
        Me.lblNGuia.Size = New System.Drawing.Size(92, 13)
        Me.lblNGuia.TabIndex = 29
        Me.lblNGuia.Text = "Número Programa"
        '
        'btn
        '
        Me.btn.Location = New System.Drawing.Point(0, 0)
        Me.btn.Name = "btn"
        Me.btn.Size = New System.Drawing.Size(1144, 25)
        Me.btn.TabIndex = 108
        Me.btn.Text = "ToolStrip1"
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(888, 415)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(84, 42)
        Me.btnImprimir.TabIndex = 110
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'btnGrabar
        '
        Me.btnGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrabar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnGrabar.Image = My.Resources.Resources.save_32
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(772, 415)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(84, 42)
        Me.btnGrabar.TabIndex = 109
        Me.btnGrabar.Text = "Grabar"
        Me.btnGrabar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGrabar.UseVisualStyleBackColor = True
        '
        'Frm_Control_Calidad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1144, 492)
        Me.Controls.Add(Me.btnGrabar)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btn)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.btnCancelar)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Control_Calidad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "701"
        Me.Text = "Ingreso Control de calidad"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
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
    Friend WithEvents lblNGuia As System.Windows.Forms.Label
    Friend WithEvents tbxNPrograma As System.Windows.Forms.TextBox
    Friend WithEvents dtgPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents lblFechaPrograma As System.Windows.Forms.Label
    Friend WithEvents dtpFechaPrograma As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents btn As System.Windows.Forms.ToolStrip
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
    Friend WithEvents ddlTurno As ComboBox
    Friend WithEvents lblViga As Label

End Class
