<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Registro_Empresa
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpNuevo = New System.Windows.Forms.GroupBox()
        Me.tbxTeléfono = New System.Windows.Forms.TextBox()
        Me.tbxComuna = New System.Windows.Forms.TextBox()
        Me.tbxCiudad = New System.Windows.Forms.TextBox()
        Me.tbxSucursal = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbxCodSucursal = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbxCodActividad = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblRut = New System.Windows.Forms.Label()
        Me.tbxRut = New System.Windows.Forms.TextBox()
        Me.tbxRazonSocial = New System.Windows.Forms.TextBox()
        Me.lblContacto2 = New System.Windows.Forms.Label()
        Me.lblContacto = New System.Windows.Forms.Label()
        Me.tbxDirección = New System.Windows.Forms.TextBox()
        Me.lblTelefono = New System.Windows.Forms.Label()
        Me.tbxGiroNegocio = New System.Windows.Forms.TextBox()
        Me.lblDirección = New System.Windows.Forms.Label()
        Me.lblRazonSocial = New System.Windows.Forms.Label()
        Me.lblRegion = New System.Windows.Forms.Label()
        Me.cmsInsCondVenta = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsinsVendedor = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VendedorIns = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsInsCobrador = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CobradorInsertar = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsInsComuna = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ComunaIns = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsInsCiudad = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CiudadIns = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsInsRegion = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnNuevo = New System.Windows.Forms.ToolStripButton()
        Me.btnGrabar = New System.Windows.Forms.Button()
        Me.btnLimpiar = New System.Windows.Forms.Button()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.Status.SuspendLayout()
        Me.grpNuevo.SuspendLayout()
        Me.cmsInsCondVenta.SuspendLayout()
        Me.cmsinsVendedor.SuspendLayout()
        Me.cmsInsCobrador.SuspendLayout()
        Me.cmsInsComuna.SuspendLayout()
        Me.cmsInsCiudad.SuspendLayout()
        Me.cmsInsRegion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 346)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(526, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(511, 17)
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
        'grpNuevo
        '
        Me.grpNuevo.Controls.Add(Me.tbxTeléfono)
        Me.grpNuevo.Controls.Add(Me.tbxComuna)
        Me.grpNuevo.Controls.Add(Me.tbxCiudad)
        Me.grpNuevo.Controls.Add(Me.tbxSucursal)
        Me.grpNuevo.Controls.Add(Me.Label4)
        Me.grpNuevo.Controls.Add(Me.tbxCodSucursal)
        Me.grpNuevo.Controls.Add(Me.Label2)
        Me.grpNuevo.Controls.Add(Me.tbxCodActividad)
        Me.grpNuevo.Controls.Add(Me.Label1)
        Me.grpNuevo.Controls.Add(Me.lblRut)
        Me.grpNuevo.Controls.Add(Me.tbxRut)
        Me.grpNuevo.Controls.Add(Me.tbxRazonSocial)
        Me.grpNuevo.Controls.Add(Me.lblContacto2)
        Me.grpNuevo.Controls.Add(Me.lblContacto)
        Me.grpNuevo.Controls.Add(Me.tbxDirección)
        Me.grpNuevo.Controls.Add(Me.lblTelefono)
        Me.grpNuevo.Controls.Add(Me.tbxGiroNegocio)
        Me.grpNuevo.Controls.Add(Me.lblDirección)
        Me.grpNuevo.Controls.Add(Me.lblRazonSocial)
        Me.grpNuevo.Controls.Add(Me.lblRegion)
        Me.grpNuevo.Location = New System.Drawing.Point(12, 34)
        Me.grpNuevo.Name = "grpNuevo"
        Me.grpNuevo.Size = New System.Drawing.Size(504, 264)
        Me.grpNuevo.TabIndex = 1
        Me.grpNuevo.TabStop = False
        Me.grpNuevo.Text = "Datos Empresa"
        '
        'tbxTeléfono
        '
        Me.tbxTeléfono.Location = New System.Drawing.Point(78, 233)
        Me.tbxTeléfono.MaxLength = 20
        Me.tbxTeléfono.Name = "tbxTeléfono"
        Me.tbxTeléfono.Size = New System.Drawing.Size(79, 20)
        Me.tbxTeléfono.TabIndex = 11
        '
        'tbxComuna
        '
        Me.tbxComuna.Location = New System.Drawing.Point(78, 207)
        Me.tbxComuna.MaxLength = 20
        Me.tbxComuna.Name = "tbxComuna"
        Me.tbxComuna.Size = New System.Drawing.Size(153, 20)
        Me.tbxComuna.TabIndex = 10
        '
        'tbxCiudad
        '
        Me.tbxCiudad.Location = New System.Drawing.Point(78, 181)
        Me.tbxCiudad.MaxLength = 20
        Me.tbxCiudad.Name = "tbxCiudad"
        Me.tbxCiudad.Size = New System.Drawing.Size(153, 20)
        Me.tbxCiudad.TabIndex = 9
        '
        'tbxSucursal
        '
        Me.tbxSucursal.Location = New System.Drawing.Point(78, 129)
        Me.tbxSucursal.MaxLength = 20
        Me.tbxSucursal.Name = "tbxSucursal"
        Me.tbxSucursal.Size = New System.Drawing.Size(153, 20)
        Me.tbxSucursal.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Teléfono"
        '
        'tbxCodSucursal
        '
        Me.tbxCodSucursal.Location = New System.Drawing.Point(279, 103)
        Me.tbxCodSucursal.MaxLength = 9
        Me.tbxCodSucursal.Name = "tbxCodSucursal"
        Me.tbxCodSucursal.Size = New System.Drawing.Size(74, 20)
        Me.tbxCodSucursal.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(200, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Cód. Sucursal"
        '
        'tbxCodActividad
        '
        Me.tbxCodActividad.Location = New System.Drawing.Point(88, 103)
        Me.tbxCodActividad.MaxLength = 6
        Me.tbxCodActividad.Name = "tbxCodActividad"
        Me.tbxCodActividad.Size = New System.Drawing.Size(49, 20)
        Me.tbxCodActividad.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Cód. Actividad"
        '
        'lblRut
        '
        Me.lblRut.AutoSize = True
        Me.lblRut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRut.Location = New System.Drawing.Point(6, 32)
        Me.lblRut.Name = "lblRut"
        Me.lblRut.Size = New System.Drawing.Size(24, 13)
        Me.lblRut.TabIndex = 43
        Me.lblRut.Text = "Rut"
        '
        'tbxRut
        '
        Me.tbxRut.Location = New System.Drawing.Point(78, 25)
        Me.tbxRut.MaxLength = 10
        Me.tbxRut.Name = "tbxRut"
        Me.tbxRut.Size = New System.Drawing.Size(79, 20)
        Me.tbxRut.TabIndex = 2
        '
        'tbxRazonSocial
        '
        Me.tbxRazonSocial.Location = New System.Drawing.Point(78, 51)
        Me.tbxRazonSocial.MaxLength = 40
        Me.tbxRazonSocial.Name = "tbxRazonSocial"
        Me.tbxRazonSocial.Size = New System.Drawing.Size(293, 20)
        Me.tbxRazonSocial.TabIndex = 3
        '
        'lblContacto2
        '
        Me.lblContacto2.AutoSize = True
        Me.lblContacto2.Location = New System.Drawing.Point(6, 214)
        Me.lblContacto2.Name = "lblContacto2"
        Me.lblContacto2.Size = New System.Drawing.Size(46, 13)
        Me.lblContacto2.TabIndex = 36
        Me.lblContacto2.Text = "Comuna"
        '
        'lblContacto
        '
        Me.lblContacto.AutoSize = True
        Me.lblContacto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContacto.Location = New System.Drawing.Point(6, 188)
        Me.lblContacto.Name = "lblContacto"
        Me.lblContacto.Size = New System.Drawing.Size(40, 13)
        Me.lblContacto.TabIndex = 31
        Me.lblContacto.Text = "Ciudad"
        '
        'tbxDirección
        '
        Me.tbxDirección.Location = New System.Drawing.Point(78, 155)
        Me.tbxDirección.MaxLength = 60
        Me.tbxDirección.Name = "tbxDirección"
        Me.tbxDirección.Size = New System.Drawing.Size(414, 20)
        Me.tbxDirección.TabIndex = 8
        '
        'lblTelefono
        '
        Me.lblTelefono.AutoSize = True
        Me.lblTelefono.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelefono.Location = New System.Drawing.Point(6, 162)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Size = New System.Drawing.Size(52, 13)
        Me.lblTelefono.TabIndex = 27
        Me.lblTelefono.Text = "Dirección"
        '
        'tbxGiroNegocio
        '
        Me.tbxGiroNegocio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxGiroNegocio.Location = New System.Drawing.Point(78, 77)
        Me.tbxGiroNegocio.MaxLength = 80
        Me.tbxGiroNegocio.Name = "tbxGiroNegocio"
        Me.tbxGiroNegocio.Size = New System.Drawing.Size(414, 20)
        Me.tbxGiroNegocio.TabIndex = 4
        '
        'lblDirección
        '
        Me.lblDirección.AutoSize = True
        Me.lblDirección.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirección.Location = New System.Drawing.Point(6, 84)
        Me.lblDirección.Name = "lblDirección"
        Me.lblDirección.Size = New System.Drawing.Size(69, 13)
        Me.lblDirección.TabIndex = 17
        Me.lblDirección.Text = "Giro Negocio"
        '
        'lblRazonSocial
        '
        Me.lblRazonSocial.AutoSize = True
        Me.lblRazonSocial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRazonSocial.Location = New System.Drawing.Point(6, 58)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Size = New System.Drawing.Size(68, 13)
        Me.lblRazonSocial.TabIndex = 13
        Me.lblRazonSocial.Text = "Razón social"
        '
        'lblRegion
        '
        Me.lblRegion.AutoSize = True
        Me.lblRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegion.Location = New System.Drawing.Point(6, 136)
        Me.lblRegion.Name = "lblRegion"
        Me.lblRegion.Size = New System.Drawing.Size(48, 13)
        Me.lblRegion.TabIndex = 9
        Me.lblRegion.Text = "Sucursal"
        '
        'cmsInsCondVenta
        '
        Me.cmsInsCondVenta.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.cmsInsCondVenta.Name = "cmsInsCobrador"
        Me.cmsInsCondVenta.Size = New System.Drawing.Size(125, 26)
        Me.cmsInsCondVenta.Text = "Insertar"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem2.Text = "Insertar"
        '
        'cmsinsVendedor
        '
        Me.cmsinsVendedor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VendedorIns})
        Me.cmsinsVendedor.Name = "cmsInsCobrador"
        Me.cmsinsVendedor.Size = New System.Drawing.Size(125, 26)
        Me.cmsinsVendedor.Text = "Insertar"
        '
        'VendedorIns
        '
        Me.VendedorIns.Name = "VendedorIns"
        Me.VendedorIns.Size = New System.Drawing.Size(124, 22)
        Me.VendedorIns.Text = "Insertar"
        '
        'cmsInsCobrador
        '
        Me.cmsInsCobrador.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CobradorInsertar})
        Me.cmsInsCobrador.Name = "cmsInsCobrador"
        Me.cmsInsCobrador.Size = New System.Drawing.Size(125, 26)
        Me.cmsInsCobrador.Text = "Insertar"
        '
        'CobradorInsertar
        '
        Me.CobradorInsertar.Name = "CobradorInsertar"
        Me.CobradorInsertar.Size = New System.Drawing.Size(124, 22)
        Me.CobradorInsertar.Text = "Insertar"
        '
        'cmsInsComuna
        '
        Me.cmsInsComuna.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComunaIns})
        Me.cmsInsComuna.Name = "cmsInsCobrador"
        Me.cmsInsComuna.Size = New System.Drawing.Size(125, 26)
        Me.cmsInsComuna.Text = "Insertar"
        '
        'ComunaIns
        '
        Me.ComunaIns.Name = "ComunaIns"
        Me.ComunaIns.Size = New System.Drawing.Size(124, 22)
        Me.ComunaIns.Text = "Insertar"
        '
        'cmsInsCiudad
        '
        Me.cmsInsCiudad.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CiudadIns})
        Me.cmsInsCiudad.Name = "cmsInsCobrador"
        Me.cmsInsCiudad.Size = New System.Drawing.Size(125, 26)
        Me.cmsInsCiudad.Text = "Insertar"
        '
        'CiudadIns
        '
        Me.CiudadIns.Name = "CiudadIns"
        Me.CiudadIns.Size = New System.Drawing.Size(124, 22)
        Me.CiudadIns.Text = "Insertar"
        '
        'cmsInsRegion
        '
        Me.cmsInsRegion.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.cmsInsRegion.Name = "cmsInsCobrador"
        Me.cmsInsRegion.Size = New System.Drawing.Size(125, 26)
        Me.cmsInsRegion.Text = "Insertar"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem1.Text = "Insertar"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(618, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(71, 336)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Usuarios"
        Me.GroupBox1.Visible = False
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
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNuevo})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(526, 25)
        Me.ToolStrip1.TabIndex = 109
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
        '
        'btnGrabar
        '
        Me.btnGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrabar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnGrabar.Image = My.Resources.Resources.save_32
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(249, 304)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(85, 39)
        Me.btnGrabar.TabIndex = 12
        Me.btnGrabar.Text = "Grabar"
        Me.btnGrabar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGrabar.UseVisualStyleBackColor = True
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar.Location = New System.Drawing.Point(340, 304)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(85, 39)
        Me.btnLimpiar.TabIndex = 13
        Me.btnLimpiar.Text = "Limpiar"
        Me.btnLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar.UseVisualStyleBackColor = True
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.salir
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCerrar.Location = New System.Drawing.Point(431, 304)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(85, 39)
        Me.btnCerrar.TabIndex = 14
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'Frm_Registro_Empresa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 368)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnGrabar)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.grpNuevo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Status)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Registro_Empresa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Registro de Empresa"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpNuevo.ResumeLayout(False)
        Me.grpNuevo.PerformLayout()
        Me.cmsInsCondVenta.ResumeLayout(False)
        Me.cmsinsVendedor.ResumeLayout(False)
        Me.cmsInsCobrador.ResumeLayout(False)
        Me.cmsInsComuna.ResumeLayout(False)
        Me.cmsInsCiudad.ResumeLayout(False)
        Me.cmsInsRegion.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents staLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents staProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents grpNuevo As System.Windows.Forms.GroupBox
    Friend WithEvents lblRegion As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblRazonSocial As System.Windows.Forms.Label
    Friend WithEvents tbxGiroNegocio As System.Windows.Forms.TextBox
    Friend WithEvents lblDirección As System.Windows.Forms.Label
    Friend WithEvents tbxDirección As System.Windows.Forms.TextBox
    Friend WithEvents lblTelefono As System.Windows.Forms.Label
    Friend WithEvents lblContacto As System.Windows.Forms.Label
    Friend WithEvents lblContacto2 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tbxRazonSocial As System.Windows.Forms.TextBox
    Friend WithEvents lblRut As System.Windows.Forms.Label
    Friend WithEvents tbxRut As System.Windows.Forms.TextBox
    Friend WithEvents cmsInsCobrador As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CobradorInsertar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsinsVendedor As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VendedorIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbxCodActividad As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbxCodSucursal As System.Windows.Forms.TextBox
    Friend WithEvents cmsInsRegion As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInsComuna As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ComunaIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInsCiudad As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CiudadIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmsInsCondVenta As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbxSucursal As System.Windows.Forms.TextBox
    Friend WithEvents tbxCiudad As System.Windows.Forms.TextBox
    Friend WithEvents tbxTeléfono As System.Windows.Forms.TextBox
    Friend WithEvents tbxComuna As System.Windows.Forms.TextBox
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
End Class
