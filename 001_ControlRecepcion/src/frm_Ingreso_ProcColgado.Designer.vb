<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Ingreso_ProcColgado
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpDetalle = New System.Windows.Forms.GroupBox()
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnGrabar = New System.Windows.Forms.Button()
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpEncabezado = New System.Windows.Forms.GroupBox()
        Me.ddlTurno = New System.Windows.Forms.ComboBox()
        Me.ddlViga = New System.Windows.Forms.ComboBox()
        Me.lblViga = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker()
        Me.tbxDocRef = New System.Windows.Forms.TextBox()
        Me.lblDocReferencia = New System.Windows.Forms.Label()
        Me.lblFecha = New System.Windows.Forms.Label()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.tbxCodRut = New System.Windows.Forms.TextBox()
        Me.lblRutCliente = New System.Windows.Forms.Label()
        Me.tbxRazonSocial = New System.Windows.Forms.TextBox()
        Me.lblTotalCantidad = New System.Windows.Forms.Label()
        Me.tbxCantidad = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnNuevo = New System.Windows.Forms.ToolStripButton()
        Me.btnEliminar = New System.Windows.Forms.Button()
        Me.Status.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 423)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(596, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(581, 17)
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
        Me.grpDetalle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpDetalle.Controls.Add(Me.dtgPrincipal)
        Me.grpDetalle.Enabled = False
        Me.grpDetalle.Location = New System.Drawing.Point(9, 127)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(568, 236)
        Me.grpDetalle.TabIndex = 7
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Detalles Colgado"
        '
        'dtgPrincipal
        '
        Me.dtgPrincipal.AllowUserToResizeRows = False
        Me.dtgPrincipal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dtgPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgPrincipal.Location = New System.Drawing.Point(9, 18)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowEditingIcon = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(546, 205)
        Me.dtgPrincipal.TabIndex = 8
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = Global.Control_Recepcion.My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(467, 374)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(85, 42)
        Me.btnCancelar.TabIndex = 12
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnGrabar
        '
        Me.btnGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrabar.Image = Global.Control_Recepcion.My.Resources.Resources.save_32
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(271, 374)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(90, 42)
        Me.btnGrabar.TabIndex = 10
        Me.btnGrabar.Text = "Grabar"
        Me.btnGrabar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGrabar.UseVisualStyleBackColor = True
        '
        'RAZON_SOCIAL
        '
        Me.RAZON_SOCIAL.DataPropertyName = "RAZON_SOCIAL"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.RAZON_SOCIAL.DefaultCellStyle = DataGridViewCellStyle2
        Me.RAZON_SOCIAL.HeaderText = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Name = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Visible = False
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.ddlTurno)
        Me.grpEncabezado.Controls.Add(Me.ddlViga)
        Me.grpEncabezado.Controls.Add(Me.lblViga)
        Me.grpEncabezado.Controls.Add(Me.Label1)
        Me.grpEncabezado.Controls.Add(Me.dtpFecha)
        Me.grpEncabezado.Controls.Add(Me.tbxDocRef)
        Me.grpEncabezado.Controls.Add(Me.lblDocReferencia)
        Me.grpEncabezado.Controls.Add(Me.lblFecha)
        Me.grpEncabezado.Controls.Add(Me.btnBuscar)
        Me.grpEncabezado.Controls.Add(Me.tbxCodRut)
        Me.grpEncabezado.Controls.Add(Me.lblRutCliente)
        Me.grpEncabezado.Controls.Add(Me.tbxRazonSocial)
        Me.grpEncabezado.Location = New System.Drawing.Point(9, 28)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(568, 93)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Encabezado"
        '
        'ddlTurno
        '
        Me.ddlTurno.DisplayMember = "DESCRIPCION"
        Me.ddlTurno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTurno.FormattingEnabled = True
        Me.ddlTurno.Location = New System.Drawing.Point(83, 14)
        Me.ddlTurno.Name = "ddlTurno"
        Me.ddlTurno.Size = New System.Drawing.Size(141, 21)
        Me.ddlTurno.TabIndex = 24
        Me.ddlTurno.ValueMember = "Id"
        '
        'ddlViga
        '
        Me.ddlViga.DisplayMember = "Viga"
        Me.ddlViga.FormattingEnabled = True
        Me.ddlViga.Location = New System.Drawing.Point(463, 65)
        Me.ddlViga.Name = "ddlViga"
        Me.ddlViga.Size = New System.Drawing.Size(91, 21)
        Me.ddlViga.TabIndex = 6
        Me.ddlViga.ValueMember = "Id"
        '
        'lblViga
        '
        Me.lblViga.AutoSize = True
        Me.lblViga.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblViga.Location = New System.Drawing.Point(414, 68)
        Me.lblViga.Name = "lblViga"
        Me.lblViga.Size = New System.Drawing.Size(28, 13)
        Me.lblViga.TabIndex = 23
        Me.lblViga.Text = "Viga"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Turno"
        '
        'dtpFecha
        '
        Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFecha.Location = New System.Drawing.Point(463, 13)
        Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.Size = New System.Drawing.Size(97, 20)
        Me.dtpFecha.TabIndex = 2
        '
        'tbxDocRef
        '
        Me.tbxDocRef.Location = New System.Drawing.Point(463, 40)
        Me.tbxDocRef.MaxLength = 7
        Me.tbxDocRef.Name = "tbxDocRef"
        Me.tbxDocRef.Size = New System.Drawing.Size(70, 20)
        Me.tbxDocRef.TabIndex = 4
        Me.tbxDocRef.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDocReferencia
        '
        Me.lblDocReferencia.AutoSize = True
        Me.lblDocReferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocReferencia.Location = New System.Drawing.Point(360, 43)
        Me.lblDocReferencia.Name = "lblDocReferencia"
        Me.lblDocReferencia.Size = New System.Drawing.Size(85, 13)
        Me.lblDocReferencia.TabIndex = 20
        Me.lblDocReferencia.Text = "Doc. Referencia"
        '
        'lblFecha
        '
        Me.lblFecha.AutoSize = True
        Me.lblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Location = New System.Drawing.Point(405, 17)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(37, 13)
        Me.lblFecha.TabIndex = 18
        Me.lblFecha.Text = "Fecha"
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(156, 39)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(24, 21)
        Me.btnBuscar.TabIndex = 4
        Me.btnBuscar.Text = "..."
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'tbxCodRut
        '
        Me.tbxCodRut.Location = New System.Drawing.Point(83, 39)
        Me.tbxCodRut.MaxLength = 12
        Me.tbxCodRut.Name = "tbxCodRut"
        Me.tbxCodRut.Size = New System.Drawing.Size(71, 20)
        Me.tbxCodRut.TabIndex = 3
        Me.tbxCodRut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRutCliente
        '
        Me.lblRutCliente.AutoSize = True
        Me.lblRutCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRutCliente.Location = New System.Drawing.Point(6, 43)
        Me.lblRutCliente.Name = "lblRutCliente"
        Me.lblRutCliente.Size = New System.Drawing.Size(59, 13)
        Me.lblRutCliente.TabIndex = 15
        Me.lblRutCliente.Text = "Rut Cliente"
        '
        'tbxRazonSocial
        '
        Me.tbxRazonSocial.Enabled = False
        Me.tbxRazonSocial.Location = New System.Drawing.Point(83, 65)
        Me.tbxRazonSocial.MaxLength = 10
        Me.tbxRazonSocial.Name = "tbxRazonSocial"
        Me.tbxRazonSocial.Size = New System.Drawing.Size(271, 20)
        Me.tbxRazonSocial.TabIndex = 5
        Me.tbxRazonSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalCantidad
        '
        Me.lblTotalCantidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalCantidad.AutoSize = True
        Me.lblTotalCantidad.Location = New System.Drawing.Point(46, 389)
        Me.lblTotalCantidad.Name = "lblTotalCantidad"
        Me.lblTotalCantidad.Size = New System.Drawing.Size(76, 13)
        Me.lblTotalCantidad.TabIndex = 111
        Me.lblTotalCantidad.Text = "Total Cantidad"
        '
        'tbxCantidad
        '
        Me.tbxCantidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxCantidad.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxCantidad.Location = New System.Drawing.Point(128, 386)
        Me.tbxCantidad.MaxLength = 10
        Me.tbxCantidad.Name = "tbxCantidad"
        Me.tbxCantidad.ReadOnly = True
        Me.tbxCantidad.Size = New System.Drawing.Size(71, 20)
        Me.tbxCantidad.TabIndex = 9
        Me.tbxCantidad.TabStop = False
        Me.tbxCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNuevo})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(596, 25)
        Me.ToolStrip1.TabIndex = 120
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnNuevo
        '
        Me.btnNuevo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNuevo.Image = Global.Control_Recepcion.My.Resources.Resources.documents_32
        Me.btnNuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(23, 22)
        Me.btnNuevo.Text = "Nuevo"
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.Image = Global.Control_Recepcion.My.Resources.Resources.delete_32
        Me.btnEliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEliminar.Location = New System.Drawing.Point(369, 374)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(90, 42)
        Me.btnEliminar.TabIndex = 11
        Me.btnEliminar.Text = "Eliminar"
        Me.btnEliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEliminar.UseVisualStyleBackColor = True
        '
        'frm_Ingreso_ProcColgado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(596, 445)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.tbxCantidad)
        Me.Controls.Add(Me.lblTotalCantidad)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnGrabar)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Ingreso_ProcColgado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "31"
        Me.Text = "Proceso Colgado"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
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
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpEncabezado As System.Windows.Forms.GroupBox
    Friend WithEvents tbxCodRut As System.Windows.Forms.TextBox
    Friend WithEvents lblRutCliente As System.Windows.Forms.Label
    Friend WithEvents tbxRazonSocial As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents lblDocReferencia As System.Windows.Forms.Label
    Friend WithEvents tbxDocRef As System.Windows.Forms.TextBox
    Friend WithEvents dtpFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtgPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents lblTotalCantidad As System.Windows.Forms.Label
    Friend WithEvents tbxCantidad As System.Windows.Forms.TextBox
    Friend WithEvents lblFecha As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblViga As System.Windows.Forms.Label
    Friend WithEvents ddlViga As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.Button
    Friend WithEvents ddlTurno As System.Windows.Forms.ComboBox
End Class
