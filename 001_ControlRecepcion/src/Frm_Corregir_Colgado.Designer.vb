<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Corregir_Colgado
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpDetalle = New System.Windows.Forms.GroupBox()
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView()
        Me.cmsEliminar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tlmEliminar = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnGrabar = New System.Windows.Forms.Button()
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpEncabezado = New System.Windows.Forms.GroupBox()
        Me.txtObservacion = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ddlTurno = New System.Windows.Forms.ComboBox()
        Me.ddlNomProducto = New System.Windows.Forms.ComboBox()
        Me.ddlCodProducto = New System.Windows.Forms.ComboBox()
        Me.ddlGuia = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ddlViga = New System.Windows.Forms.ComboBox()
        Me.cmsInsViga = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ComunaIns = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.tbxCantidad = New System.Windows.Forms.TextBox()
        Me.lblCantidad = New System.Windows.Forms.Label()
        Me.lblViga = New System.Windows.Forms.Label()
        Me.dtpFechaPrograma = New System.Windows.Forms.DateTimePicker()
        Me.lblFechaPrograma = New System.Windows.Forms.Label()
        Me.tbxNPrograma = New System.Windows.Forms.TextBox()
        Me.lblNGuia = New System.Windows.Forms.Label()
        Me.ddlProducto = New System.Windows.Forms.ComboBox()
        Me.lblproducto = New System.Windows.Forms.Label()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.Status.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsEliminar.SuspendLayout()
        Me.grpEncabezado.SuspendLayout()
        Me.cmsInsViga.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 494)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(766, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(751, 17)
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
        Me.grpDetalle.Location = New System.Drawing.Point(9, 167)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(738, 267)
        Me.grpDetalle.TabIndex = 9
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Detalles Ingresado Colgado"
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
        Me.dtgPrincipal.ContextMenuStrip = Me.cmsEliminar
        Me.dtgPrincipal.Location = New System.Drawing.Point(6, 19)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowEditingIcon = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(716, 236)
        Me.dtgPrincipal.TabIndex = 10
        '
        'cmsEliminar
        '
        Me.cmsEliminar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlmEliminar})
        Me.cmsEliminar.Name = "cmsInsCobrador"
        Me.cmsEliminar.Size = New System.Drawing.Size(122, 26)
        Me.cmsEliminar.Text = "Eliminar"
        '
        'tlmEliminar
        '
        Me.tlmEliminar.Name = "tlmEliminar"
        Me.tlmEliminar.Size = New System.Drawing.Size(121, 22)
        Me.tlmEliminar.Text = "Eliminar"
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = Global.Control_Recepcion.My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(620, 440)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(85, 47)
        Me.btnCancelar.TabIndex = 8
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnGrabar
        '
        Me.btnGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrabar.Image = Global.Control_Recepcion.My.Resources.Resources.Limpiar
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(421, 440)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(86, 47)
        Me.btnGrabar.TabIndex = 7
        Me.btnGrabar.Text = "Limpiar"
        Me.btnGrabar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGrabar.UseVisualStyleBackColor = True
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
        Me.grpEncabezado.Controls.Add(Me.txtObservacion)
        Me.grpEncabezado.Controls.Add(Me.Label2)
        Me.grpEncabezado.Controls.Add(Me.ddlTurno)
        Me.grpEncabezado.Controls.Add(Me.ddlNomProducto)
        Me.grpEncabezado.Controls.Add(Me.ddlCodProducto)
        Me.grpEncabezado.Controls.Add(Me.ddlGuia)
        Me.grpEncabezado.Controls.Add(Me.Label1)
        Me.grpEncabezado.Controls.Add(Me.ddlViga)
        Me.grpEncabezado.Controls.Add(Me.btnBuscar)
        Me.grpEncabezado.Controls.Add(Me.tbxCantidad)
        Me.grpEncabezado.Controls.Add(Me.lblCantidad)
        Me.grpEncabezado.Controls.Add(Me.lblViga)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaPrograma)
        Me.grpEncabezado.Controls.Add(Me.lblFechaPrograma)
        Me.grpEncabezado.Controls.Add(Me.tbxNPrograma)
        Me.grpEncabezado.Controls.Add(Me.lblNGuia)
        Me.grpEncabezado.Controls.Add(Me.ddlProducto)
        Me.grpEncabezado.Controls.Add(Me.lblproducto)
        Me.grpEncabezado.Location = New System.Drawing.Point(9, 9)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(738, 152)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Ingreso "
        '
        'txtObservacion
        '
        Me.txtObservacion.BackColor = System.Drawing.SystemColors.Window
        Me.txtObservacion.Location = New System.Drawing.Point(109, 121)
        Me.txtObservacion.MaxLength = 20
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Size = New System.Drawing.Size(257, 20)
        Me.txtObservacion.TabIndex = 120
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "Observación"
        '
        'ddlTurno
        '
        Me.ddlTurno.DisplayMember = "DESCRIPCION"
        Me.ddlTurno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTurno.FormattingEnabled = True
        Me.ddlTurno.Location = New System.Drawing.Point(109, 9)
        Me.ddlTurno.Name = "ddlTurno"
        Me.ddlTurno.Size = New System.Drawing.Size(184, 21)
        Me.ddlTurno.TabIndex = 1
        Me.ddlTurno.ValueMember = "Id"
        '
        'ddlNomProducto
        '
        Me.ddlNomProducto.DisplayMember = "NomProducto"
        Me.ddlNomProducto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlNomProducto.Enabled = False
        Me.ddlNomProducto.FormattingEnabled = True
        Me.ddlNomProducto.Location = New System.Drawing.Point(520, 94)
        Me.ddlNomProducto.Name = "ddlNomProducto"
        Me.ddlNomProducto.Size = New System.Drawing.Size(139, 21)
        Me.ddlNomProducto.TabIndex = 116
        Me.ddlNomProducto.ValueMember = "NomProducto"
        Me.ddlNomProducto.Visible = False
        '
        'ddlCodProducto
        '
        Me.ddlCodProducto.DisplayMember = "Cod_Comp"
        Me.ddlCodProducto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlCodProducto.Enabled = False
        Me.ddlCodProducto.FormattingEnabled = True
        Me.ddlCodProducto.Location = New System.Drawing.Point(359, 94)
        Me.ddlCodProducto.Name = "ddlCodProducto"
        Me.ddlCodProducto.Size = New System.Drawing.Size(139, 21)
        Me.ddlCodProducto.TabIndex = 115
        Me.ddlCodProducto.ValueMember = "Cod_Comp"
        Me.ddlCodProducto.Visible = False
        '
        'ddlGuia
        '
        Me.ddlGuia.DisplayMember = "Id"
        Me.ddlGuia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlGuia.Enabled = False
        Me.ddlGuia.FormattingEnabled = True
        Me.ddlGuia.Location = New System.Drawing.Point(203, 91)
        Me.ddlGuia.Name = "ddlGuia"
        Me.ddlGuia.Size = New System.Drawing.Size(139, 21)
        Me.ddlGuia.TabIndex = 114
        Me.ddlGuia.ValueMember = "Id"
        Me.ddlGuia.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "Turno"
        '
        'ddlViga
        '
        Me.ddlViga.ContextMenuStrip = Me.cmsInsViga
        Me.ddlViga.DisplayMember = "Cadena"
        Me.ddlViga.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlViga.Enabled = False
        Me.ddlViga.FormattingEnabled = True
        Me.ddlViga.Location = New System.Drawing.Point(421, 35)
        Me.ddlViga.Name = "ddlViga"
        Me.ddlViga.Size = New System.Drawing.Size(103, 21)
        Me.ddlViga.TabIndex = 4
        Me.ddlViga.ValueMember = "Id"
        '
        'cmsInsViga
        '
        Me.cmsInsViga.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComunaIns})
        Me.cmsInsViga.Name = "cmsInsCobrador"
        Me.cmsInsViga.Size = New System.Drawing.Size(125, 26)
        Me.cmsInsViga.Text = "Insertar"
        '
        'ComunaIns
        '
        Me.ComunaIns.Name = "ComunaIns"
        Me.ComunaIns.Size = New System.Drawing.Size(124, 22)
        Me.ComunaIns.Text = "Insertar"
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(186, 36)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(27, 23)
        Me.btnBuscar.TabIndex = 6
        Me.btnBuscar.TabStop = False
        Me.btnBuscar.Text = "..."
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'tbxCantidad
        '
        Me.tbxCantidad.BackColor = System.Drawing.SystemColors.Window
        Me.tbxCantidad.Location = New System.Drawing.Point(109, 91)
        Me.tbxCantidad.MaxLength = 10
        Me.tbxCantidad.Name = "tbxCantidad"
        Me.tbxCantidad.ReadOnly = True
        Me.tbxCantidad.Size = New System.Drawing.Size(71, 20)
        Me.tbxCantidad.TabIndex = 6
        Me.tbxCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCantidad
        '
        Me.lblCantidad.AutoSize = True
        Me.lblCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidad.Location = New System.Drawing.Point(6, 94)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Size = New System.Drawing.Size(49, 13)
        Me.lblCantidad.TabIndex = 111
        Me.lblCantidad.Text = "Cantidad"
        Me.lblCantidad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblViga
        '
        Me.lblViga.AutoSize = True
        Me.lblViga.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblViga.Location = New System.Drawing.Point(387, 38)
        Me.lblViga.Name = "lblViga"
        Me.lblViga.Size = New System.Drawing.Size(28, 13)
        Me.lblViga.TabIndex = 109
        Me.lblViga.Text = "Viga"
        '
        'dtpFechaPrograma
        '
        Me.dtpFechaPrograma.Enabled = False
        Me.dtpFechaPrograma.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaPrograma.Location = New System.Drawing.Point(276, 34)
        Me.dtpFechaPrograma.Name = "dtpFechaPrograma"
        Me.dtpFechaPrograma.Size = New System.Drawing.Size(97, 20)
        Me.dtpFechaPrograma.TabIndex = 3
        Me.dtpFechaPrograma.TabStop = False
        Me.dtpFechaPrograma.Value = New Date(2008, 3, 1, 11, 8, 0, 0)
        '
        'lblFechaPrograma
        '
        Me.lblFechaPrograma.AutoSize = True
        Me.lblFechaPrograma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFechaPrograma.Location = New System.Drawing.Point(235, 38)
        Me.lblFechaPrograma.Name = "lblFechaPrograma"
        Me.lblFechaPrograma.Size = New System.Drawing.Size(37, 13)
        Me.lblFechaPrograma.TabIndex = 30
        Me.lblFechaPrograma.Text = "Fecha"
        '
        'tbxNPrograma
        '
        Me.tbxNPrograma.BackColor = System.Drawing.SystemColors.Window
        Me.tbxNPrograma.Location = New System.Drawing.Point(109, 38)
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
        Me.lblNGuia.Location = New System.Drawing.Point(6, 41)
        Me.lblNGuia.Name = "lblNGuia"
        Me.lblNGuia.Size = New System.Drawing.Size(92, 13)
        Me.lblNGuia.TabIndex = 29
        Me.lblNGuia.Text = "Número Programa"
        '
        'ddlProducto
        '
        Me.ddlProducto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ddlProducto.DisplayMember = "Descripcion"
        Me.ddlProducto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto.Enabled = False
        Me.ddlProducto.FormattingEnabled = True
        Me.ddlProducto.Location = New System.Drawing.Point(109, 64)
        Me.ddlProducto.Name = "ddlProducto"
        Me.ddlProducto.Size = New System.Drawing.Size(613, 21)
        Me.ddlProducto.TabIndex = 5
        Me.ddlProducto.ValueMember = "Id_Producto"
        '
        'lblproducto
        '
        Me.lblproducto.AutoSize = True
        Me.lblproducto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblproducto.Location = New System.Drawing.Point(6, 67)
        Me.lblproducto.Name = "lblproducto"
        Me.lblproducto.Size = New System.Drawing.Size(50, 13)
        Me.lblproducto.TabIndex = 22
        Me.lblproducto.Text = "Producto"
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.Image = Global.Control_Recepcion.My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(518, 440)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(89, 47)
        Me.btnImprimir.TabIndex = 108
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'Frm_Corregir_Colgado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 516)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnGrabar)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.grpDetalle)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Corregir_Colgado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "31"
        Me.Text = "Corregir datos al Colgado"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsEliminar.ResumeLayout(False)
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        Me.cmsInsViga.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents staLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents staProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents grpDetalle As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpEncabezado As System.Windows.Forms.GroupBox
    Friend WithEvents lblproducto As System.Windows.Forms.Label
    Friend WithEvents ddlProducto As System.Windows.Forms.ComboBox
    Friend WithEvents lblNGuia As System.Windows.Forms.Label
    Friend WithEvents tbxNPrograma As System.Windows.Forms.TextBox
    Friend WithEvents dtgPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents lblFechaPrograma As System.Windows.Forms.Label
    Friend WithEvents dtpFechaPrograma As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents lblViga As System.Windows.Forms.Label
    Friend WithEvents tbxCantidad As System.Windows.Forms.TextBox
    Friend WithEvents lblCantidad As System.Windows.Forms.Label
    Friend WithEvents ddlViga As System.Windows.Forms.ComboBox
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ddlGuia As System.Windows.Forms.ComboBox
    Friend WithEvents cmsInsViga As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ComunaIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ddlCodProducto As System.Windows.Forms.ComboBox
    Friend WithEvents ddlNomProducto As System.Windows.Forms.ComboBox
    Friend WithEvents cmsEliminar As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tlmEliminar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ddlTurno As System.Windows.Forms.ComboBox
    Friend WithEvents txtObservacion As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
