<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Ingreso_ColgadoCons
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Status = New System.Windows.Forms.StatusStrip
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.grpDetalle = New System.Windows.Forms.GroupBox
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView
        Me.btnGrabar = New System.Windows.Forms.Button
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grpEncabezado = New System.Windows.Forms.GroupBox
        Me.btnFiltrar = New System.Windows.Forms.Button
        Me.ddlTurno = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbxFecha = New Controles.Texto(Me.components)
        Me.btnBuscar = New System.Windows.Forms.Button
        Me.tbxNPrograma = New System.Windows.Forms.TextBox
        Me.lblNGuia = New System.Windows.Forms.Label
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
        Me.Status.Location = New System.Drawing.Point(0, 421)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(892, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(877, 17)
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
        Me.grpDetalle.Controls.Add(Me.btnGrabar)
        Me.grpDetalle.Controls.Add(Me.btnImprimir)
        Me.grpDetalle.Controls.Add(Me.btnCancelar)
        Me.grpDetalle.Location = New System.Drawing.Point(9, 116)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(878, 292)
        Me.grpDetalle.TabIndex = 3
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Detalles Ingresado Colgado"
        '
        'dtgPrincipal
        '
        Me.dtgPrincipal.AllowUserToAddRows = False
        Me.dtgPrincipal.AllowUserToDeleteRows = False
        Me.dtgPrincipal.AllowUserToResizeRows = False
        Me.dtgPrincipal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dtgPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgPrincipal.Location = New System.Drawing.Point(7, 19)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowEditingIcon = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(865, 214)
        Me.dtgPrincipal.TabIndex = 4
        '
        'btnGrabar
        '
        Me.btnGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrabar.Image = My.Resources.Resources.Limpiar
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(587, 239)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(86, 47)
        Me.btnGrabar.TabIndex = 5
        Me.btnGrabar.Text = "Limpiar"
        Me.btnGrabar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGrabar.UseVisualStyleBackColor = True
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(684, 239)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(89, 47)
        Me.btnImprimir.TabIndex = 6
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
        Me.btnCancelar.Location = New System.Drawing.Point(786, 239)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(85, 47)
        Me.btnCancelar.TabIndex = 7
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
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
        Me.grpEncabezado.Controls.Add(Me.btnFiltrar)
        Me.grpEncabezado.Controls.Add(Me.ddlTurno)
        Me.grpEncabezado.Controls.Add(Me.Label2)
        Me.grpEncabezado.Controls.Add(Me.Label1)
        Me.grpEncabezado.Controls.Add(Me.tbxFecha)
        Me.grpEncabezado.Controls.Add(Me.btnBuscar)
        Me.grpEncabezado.Controls.Add(Me.tbxNPrograma)
        Me.grpEncabezado.Controls.Add(Me.lblNGuia)
        Me.grpEncabezado.Location = New System.Drawing.Point(9, 9)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(878, 101)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Ingreso "
        '
        'btnFiltrar
        '
        Me.btnFiltrar.Location = New System.Drawing.Point(43, 59)
        Me.btnFiltrar.Name = "btnFiltrar"
        Me.btnFiltrar.Size = New System.Drawing.Size(75, 23)
        Me.btnFiltrar.TabIndex = 113
        Me.btnFiltrar.Text = "Filtrar"
        Me.btnFiltrar.UseVisualStyleBackColor = True
        '
        'ddlTurno
        '
        Me.ddlTurno.DisplayMember = "DESCRIPCION"
        Me.ddlTurno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTurno.FormattingEnabled = True
        Me.ddlTurno.Location = New System.Drawing.Point(385, 19)
        Me.ddlTurno.Name = "ddlTurno"
        Me.ddlTurno.Size = New System.Drawing.Size(155, 21)
        Me.ddlTurno.TabIndex = 111
        Me.ddlTurno.ValueMember = "Id"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(344, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "Turno"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(227, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Fecha"
        '
        'tbxFecha
        '
        Me.tbxFecha.Location = New System.Drawing.Point(270, 19)
        Me.tbxFecha.Name = "tbxFecha"
        Me.tbxFecha.Size = New System.Drawing.Size(69, 20)
        Me.tbxFecha.TabIndex = 30
        Me.tbxFecha.TipoDato = Controles.Texto.TipoDatos.Fecha
        Me.tbxFecha.ValidarDatos = Controles.Texto.ValidarDato.Obligatorio
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(183, 17)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(27, 23)
        Me.btnBuscar.TabIndex = 6
        Me.btnBuscar.TabStop = False
        Me.btnBuscar.Text = "..."
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'tbxNPrograma
        '
        Me.tbxNPrograma.BackColor = System.Drawing.SystemColors.Window
        Me.tbxNPrograma.Location = New System.Drawing.Point(106, 19)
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
        Me.lblNGuia.Location = New System.Drawing.Point(3, 22)
        Me.lblNGuia.Name = "lblNGuia"
        Me.lblNGuia.Size = New System.Drawing.Size(92, 13)
        Me.lblNGuia.TabIndex = 29
        Me.lblNGuia.Text = "Número Programa"
        '
        'Frm_Ingreso_ColgadoCons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 443)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.grpDetalle)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Ingreso_ColgadoCons"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "1"
        Me.Text = "Informe detalle"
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
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpEncabezado As System.Windows.Forms.GroupBox
    Friend WithEvents lblNGuia As System.Windows.Forms.Label
    Friend WithEvents tbxNPrograma As System.Windows.Forms.TextBox
    Friend WithEvents dtgPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents tbxFecha As Controles.Texto
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ddlTurno As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnFiltrar As System.Windows.Forms.Button

End Class
