<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Ingreso_Programa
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
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpEncabezado = New System.Windows.Forms.GroupBox()
        Me.dtpFechaPrograma = New fecha.UcsFecha()
        Me.lblFechaPrograma = New System.Windows.Forms.Label()
        Me.tbxNPrograma = New System.Windows.Forms.TextBox()
        Me.lblNGuia = New System.Windows.Forms.Label()
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker()
        Me.dtpFechaTermino = New System.Windows.Forms.DateTimePicker()
        Me.lblFechaTermino = New System.Windows.Forms.Label()
        Me.ddlTurno = New System.Windows.Forms.ComboBox()
        Me.lblTurno = New System.Windows.Forms.Label()
        Me.lblFecha = New System.Windows.Forms.Label()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.btnBuscar = New System.Windows.Forms.Button()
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
        Me.Status.Location = New System.Drawing.Point(0, 488)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(996, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(981, 17)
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
        Me.grpDetalle.Location = New System.Drawing.Point(9, 123)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(978, 314)
        Me.grpDetalle.TabIndex = 7
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Detalles Programa"
        '
        'dtgPrincipal
        '
        Me.dtgPrincipal.AllowUserToAddRows = False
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
        Me.dtgPrincipal.Size = New System.Drawing.Size(956, 283)
        Me.dtgPrincipal.TabIndex = 8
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
        Me.grpEncabezado.Controls.Add(Me.dtpFechaPrograma)
        Me.grpEncabezado.Controls.Add(Me.lblFechaPrograma)
        Me.grpEncabezado.Controls.Add(Me.tbxNPrograma)
        Me.grpEncabezado.Controls.Add(Me.lblNGuia)
        Me.grpEncabezado.Controls.Add(Me.dtpFecha)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaTermino)
        Me.grpEncabezado.Controls.Add(Me.lblFechaTermino)
        Me.grpEncabezado.Controls.Add(Me.ddlTurno)
        Me.grpEncabezado.Controls.Add(Me.lblTurno)
        Me.grpEncabezado.Controls.Add(Me.lblFecha)
        Me.grpEncabezado.Location = New System.Drawing.Point(9, 12)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(978, 105)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Encabezado"
        '
        'dtpFechaPrograma
        '
        Me.dtpFechaPrograma.Location = New System.Drawing.Point(318, 9)
        Me.dtpFechaPrograma.Name = "dtpFechaPrograma"
        Me.dtpFechaPrograma.Size = New System.Drawing.Size(72, 25)
        Me.dtpFechaPrograma.TabIndex = 3
        '
        'lblFechaPrograma
        '
        Me.lblFechaPrograma.AutoSize = True
        Me.lblFechaPrograma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFechaPrograma.Location = New System.Drawing.Point(277, 14)
        Me.lblFechaPrograma.Name = "lblFechaPrograma"
        Me.lblFechaPrograma.Size = New System.Drawing.Size(37, 13)
        Me.lblFechaPrograma.TabIndex = 30
        Me.lblFechaPrograma.Text = "Fecha"
        '
        'tbxNPrograma
        '
        Me.tbxNPrograma.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxNPrograma.Location = New System.Drawing.Point(109, 14)
        Me.tbxNPrograma.MaxLength = 10
        Me.tbxNPrograma.Name = "tbxNPrograma"
        Me.tbxNPrograma.ReadOnly = True
        Me.tbxNPrograma.Size = New System.Drawing.Size(71, 20)
        Me.tbxNPrograma.TabIndex = 2
        Me.tbxNPrograma.TabStop = False
        Me.tbxNPrograma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNGuia
        '
        Me.lblNGuia.AutoSize = True
        Me.lblNGuia.Location = New System.Drawing.Point(6, 17)
        Me.lblNGuia.Name = "lblNGuia"
        Me.lblNGuia.Size = New System.Drawing.Size(92, 13)
        Me.lblNGuia.TabIndex = 29
        Me.lblNGuia.Text = "Número Programa"
        '
        'dtpFecha
        '
        Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFecha.Location = New System.Drawing.Point(109, 41)
        Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.Size = New System.Drawing.Size(97, 20)
        Me.dtpFecha.TabIndex = 4
        Me.dtpFecha.Value = New Date(2008, 3, 1, 11, 8, 0, 0)
        '
        'dtpFechaTermino
        '
        Me.dtpFechaTermino.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaTermino.Location = New System.Drawing.Point(109, 68)
        Me.dtpFechaTermino.Name = "dtpFechaTermino"
        Me.dtpFechaTermino.Size = New System.Drawing.Size(97, 20)
        Me.dtpFechaTermino.TabIndex = 5
        '
        'lblFechaTermino
        '
        Me.lblFechaTermino.AutoSize = True
        Me.lblFechaTermino.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFechaTermino.Location = New System.Drawing.Point(6, 72)
        Me.lblFechaTermino.Name = "lblFechaTermino"
        Me.lblFechaTermino.Size = New System.Drawing.Size(78, 13)
        Me.lblFechaTermino.TabIndex = 24
        Me.lblFechaTermino.Text = "Fecha Termino"
        '
        'ddlTurno
        '
        Me.ddlTurno.DisplayMember = "Descripcion"
        Me.ddlTurno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTurno.FormattingEnabled = True
        Me.ddlTurno.Location = New System.Drawing.Point(318, 38)
        Me.ddlTurno.Name = "ddlTurno"
        Me.ddlTurno.Size = New System.Drawing.Size(127, 21)
        Me.ddlTurno.TabIndex = 6
        Me.ddlTurno.ValueMember = "Id"
        '
        'lblTurno
        '
        Me.lblTurno.AutoSize = True
        Me.lblTurno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurno.Location = New System.Drawing.Point(277, 41)
        Me.lblTurno.Name = "lblTurno"
        Me.lblTurno.Size = New System.Drawing.Size(35, 13)
        Me.lblTurno.TabIndex = 22
        Me.lblTurno.Text = "Turno"
        '
        'lblFecha
        '
        Me.lblFecha.AutoSize = True
        Me.lblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Location = New System.Drawing.Point(6, 41)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(65, 13)
        Me.lblFecha.TabIndex = 18
        Me.lblFecha.Text = "Fecha Inicio"
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(845, 444)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(95, 42)
        Me.btnCancelar.TabIndex = 12
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(645, 444)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(95, 41)
        Me.btnImprimir.TabIndex = 10
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.Image = My.Resources.Resources.save_32
        Me.btnGuardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGuardar.Location = New System.Drawing.Point(546, 444)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(93, 41)
        Me.btnGuardar.TabIndex = 9
        Me.btnGuardar.Text = "Grabar"
        Me.btnGuardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBuscar.Location = New System.Drawing.Point(746, 444)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(93, 41)
        Me.btnBuscar.TabIndex = 11
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'Frm_Ingreso_Programa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 510)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Ingreso_Programa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "31"
        Me.Text = "Ingreso de programa"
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
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpEncabezado As System.Windows.Forms.GroupBox
    Friend WithEvents lblTurno As System.Windows.Forms.Label
    Friend WithEvents ddlTurno As System.Windows.Forms.ComboBox
    Friend WithEvents dtpFechaTermino As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblNGuia As System.Windows.Forms.Label
    Friend WithEvents tbxNPrograma As System.Windows.Forms.TextBox
    Friend WithEvents dtgPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents lblFechaTermino As System.Windows.Forms.Label
    Friend WithEvents lblFecha As System.Windows.Forms.Label
    Friend WithEvents lblFechaPrograma As System.Windows.Forms.Label
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents dtpFechaPrograma As fecha.UcsFecha
End Class
