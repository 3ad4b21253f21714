<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Mantenedor_Clientes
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
        Me.tbxGiro = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ddlCondVenta = New System.Windows.Forms.ComboBox()
        Me.cmsInsCondVenta = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbxFecha = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbxEmail = New System.Windows.Forms.TextBox()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.tbxOfDpto = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grpBloqueado = New System.Windows.Forms.GroupBox()
        Me.rtbMotivo = New System.Windows.Forms.RichTextBox()
        Me.rdbNo = New System.Windows.Forms.RadioButton()
        Me.rdbSi = New System.Windows.Forms.RadioButton()
        Me.lblBloqueado = New System.Windows.Forms.Label()
        Me.tbxNumero = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNombreFantasia = New System.Windows.Forms.Label()
        Me.tbxCodigo = New System.Windows.Forms.TextBox()
        Me.lblCodigo = New System.Windows.Forms.Label()
        Me.lblRut = New System.Windows.Forms.Label()
        Me.tbxNomFantansia = New System.Windows.Forms.TextBox()
        Me.tbxRut = New System.Windows.Forms.TextBox()
        Me.tbxRazonSocial = New System.Windows.Forms.TextBox()
        Me.grpPrecios = New System.Windows.Forms.GroupBox()
        Me.tbxPExpress = New System.Windows.Forms.TextBox()
        Me.tbxPNormal = New System.Windows.Forms.TextBox()
        Me.lblPExpress = New System.Windows.Forms.Label()
        Me.lblPNormal = New System.Windows.Forms.Label()
        Me.tbxTelContacto2 = New System.Windows.Forms.TextBox()
        Me.lbltelContacto2 = New System.Windows.Forms.Label()
        Me.tbxContacto2 = New System.Windows.Forms.TextBox()
        Me.lblContacto2 = New System.Windows.Forms.Label()
        Me.tbxtelContacto = New System.Windows.Forms.TextBox()
        Me.lblTelContacto = New System.Windows.Forms.Label()
        Me.tbxContacto = New System.Windows.Forms.TextBox()
        Me.lblContacto = New System.Windows.Forms.Label()
        Me.tbxFax = New System.Windows.Forms.TextBox()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.tbxTelefono = New System.Windows.Forms.TextBox()
        Me.lblTelefono = New System.Windows.Forms.Label()
        Me.ddlVendedor = New System.Windows.Forms.ComboBox()
        Me.cmsinsVendedor = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VendedorIns = New System.Windows.Forms.ToolStripMenuItem()
        Me.LblVendedor = New System.Windows.Forms.Label()
        Me.ddlCobrador = New System.Windows.Forms.ComboBox()
        Me.cmsInsCobrador = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CobradorInsertar = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCobrador = New System.Windows.Forms.Label()
        Me.ddlComuna = New System.Windows.Forms.ComboBox()
        Me.cmsInsComuna = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ComunaIns = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblComuna = New System.Windows.Forms.Label()
        Me.ddlCiudad = New System.Windows.Forms.ComboBox()
        Me.cmsInsCiudad = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CiudadIns = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCiudad = New System.Windows.Forms.Label()
        Me.tbxDireccion = New System.Windows.Forms.TextBox()
        Me.lblDirección = New System.Windows.Forms.Label()
        Me.lblRazonSocial = New System.Windows.Forms.Label()
        Me.ddlRegion = New System.Windows.Forms.ComboBox()
        Me.cmsInsRegion = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblRegion = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnGuardar = New System.Windows.Forms.ToolStripButton()
        Me.btnLimpiar = New System.Windows.Forms.ToolStripButton()
        Me.btnRegresar = New System.Windows.Forms.ToolStripButton()
        Me.Status.SuspendLayout()
        Me.grpNuevo.SuspendLayout()
        Me.cmsInsCondVenta.SuspendLayout()
        Me.grpBloqueado.SuspendLayout()
        Me.grpPrecios.SuspendLayout()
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
        Me.Status.Location = New System.Drawing.Point(0, 630)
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
        Me.grpNuevo.Controls.Add(Me.tbxGiro)
        Me.grpNuevo.Controls.Add(Me.Label5)
        Me.grpNuevo.Controls.Add(Me.ddlCondVenta)
        Me.grpNuevo.Controls.Add(Me.Label4)
        Me.grpNuevo.Controls.Add(Me.tbxFecha)
        Me.grpNuevo.Controls.Add(Me.Label3)
        Me.grpNuevo.Controls.Add(Me.tbxEmail)
        Me.grpNuevo.Controls.Add(Me.lblEmail)
        Me.grpNuevo.Controls.Add(Me.tbxOfDpto)
        Me.grpNuevo.Controls.Add(Me.Label2)
        Me.grpNuevo.Controls.Add(Me.grpBloqueado)
        Me.grpNuevo.Controls.Add(Me.tbxNumero)
        Me.grpNuevo.Controls.Add(Me.Label1)
        Me.grpNuevo.Controls.Add(Me.lblNombreFantasia)
        Me.grpNuevo.Controls.Add(Me.tbxCodigo)
        Me.grpNuevo.Controls.Add(Me.lblCodigo)
        Me.grpNuevo.Controls.Add(Me.lblRut)
        Me.grpNuevo.Controls.Add(Me.tbxNomFantansia)
        Me.grpNuevo.Controls.Add(Me.tbxRut)
        Me.grpNuevo.Controls.Add(Me.tbxRazonSocial)
        Me.grpNuevo.Controls.Add(Me.grpPrecios)
        Me.grpNuevo.Controls.Add(Me.tbxTelContacto2)
        Me.grpNuevo.Controls.Add(Me.lbltelContacto2)
        Me.grpNuevo.Controls.Add(Me.tbxContacto2)
        Me.grpNuevo.Controls.Add(Me.lblContacto2)
        Me.grpNuevo.Controls.Add(Me.tbxtelContacto)
        Me.grpNuevo.Controls.Add(Me.lblTelContacto)
        Me.grpNuevo.Controls.Add(Me.tbxContacto)
        Me.grpNuevo.Controls.Add(Me.lblContacto)
        Me.grpNuevo.Controls.Add(Me.tbxFax)
        Me.grpNuevo.Controls.Add(Me.lblFax)
        Me.grpNuevo.Controls.Add(Me.tbxTelefono)
        Me.grpNuevo.Controls.Add(Me.lblTelefono)
        Me.grpNuevo.Controls.Add(Me.ddlVendedor)
        Me.grpNuevo.Controls.Add(Me.LblVendedor)
        Me.grpNuevo.Controls.Add(Me.ddlCobrador)
        Me.grpNuevo.Controls.Add(Me.lblCobrador)
        Me.grpNuevo.Controls.Add(Me.ddlComuna)
        Me.grpNuevo.Controls.Add(Me.lblComuna)
        Me.grpNuevo.Controls.Add(Me.ddlCiudad)
        Me.grpNuevo.Controls.Add(Me.lblCiudad)
        Me.grpNuevo.Controls.Add(Me.tbxDireccion)
        Me.grpNuevo.Controls.Add(Me.lblDirección)
        Me.grpNuevo.Controls.Add(Me.lblRazonSocial)
        Me.grpNuevo.Controls.Add(Me.ddlRegion)
        Me.grpNuevo.Controls.Add(Me.lblRegion)
        Me.grpNuevo.Location = New System.Drawing.Point(12, 34)
        Me.grpNuevo.Name = "grpNuevo"
        Me.grpNuevo.Size = New System.Drawing.Size(504, 593)
        Me.grpNuevo.TabIndex = 1
        Me.grpNuevo.TabStop = False
        Me.grpNuevo.Text = "Datos Cliente"
        '
        'tbxGiro
        '
        Me.tbxGiro.Location = New System.Drawing.Point(79, 420)
        Me.tbxGiro.MaxLength = 50
        Me.tbxGiro.Name = "tbxGiro"
        Me.tbxGiro.Size = New System.Drawing.Size(413, 20)
        Me.tbxGiro.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 423)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Giro"
        '
        'ddlCondVenta
        '
        Me.ddlCondVenta.ContextMenuStrip = Me.cmsInsCondVenta
        Me.ddlCondVenta.DisplayMember = "Descripcion"
        Me.ddlCondVenta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlCondVenta.FormattingEnabled = True
        Me.ddlCondVenta.Location = New System.Drawing.Point(97, 390)
        Me.ddlCondVenta.Name = "ddlCondVenta"
        Me.ddlCondVenta.Size = New System.Drawing.Size(173, 21)
        Me.ddlCondVenta.TabIndex = 21
        Me.ddlCondVenta.ValueMember = "ID"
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 393)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Condición Venta"
        '
        'tbxFecha
        '
        Me.tbxFecha.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxFecha.Location = New System.Drawing.Point(319, 15)
        Me.tbxFecha.MaxLength = 15
        Me.tbxFecha.Name = "tbxFecha"
        Me.tbxFecha.ReadOnly = True
        Me.tbxFecha.Size = New System.Drawing.Size(75, 20)
        Me.tbxFecha.TabIndex = 50
        Me.tbxFecha.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(239, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Fecha"
        '
        'tbxEmail
        '
        Me.tbxEmail.Location = New System.Drawing.Point(79, 259)
        Me.tbxEmail.MaxLength = 30
        Me.tbxEmail.Name = "tbxEmail"
        Me.tbxEmail.Size = New System.Drawing.Size(196, 20)
        Me.tbxEmail.TabIndex = 16
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(6, 264)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(33, 13)
        Me.lblEmail.TabIndex = 48
        Me.lblEmail.Text = "EMail"
        '
        'tbxOfDpto
        '
        Me.tbxOfDpto.Location = New System.Drawing.Point(320, 129)
        Me.tbxOfDpto.MaxLength = 10
        Me.tbxOfDpto.Name = "tbxOfDpto"
        Me.tbxOfDpto.Size = New System.Drawing.Size(74, 20)
        Me.tbxOfDpto.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(268, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Of./Dpto."
        '
        'grpBloqueado
        '
        Me.grpBloqueado.Controls.Add(Me.rtbMotivo)
        Me.grpBloqueado.Controls.Add(Me.rdbNo)
        Me.grpBloqueado.Controls.Add(Me.rdbSi)
        Me.grpBloqueado.Controls.Add(Me.lblBloqueado)
        Me.grpBloqueado.Location = New System.Drawing.Point(6, 505)
        Me.grpBloqueado.Name = "grpBloqueado"
        Me.grpBloqueado.Size = New System.Drawing.Size(492, 82)
        Me.grpBloqueado.TabIndex = 26
        Me.grpBloqueado.TabStop = False
        Me.grpBloqueado.Text = "Bloqueado"
        '
        'rtbMotivo
        '
        Me.rtbMotivo.Location = New System.Drawing.Point(6, 37)
        Me.rtbMotivo.MaxLength = 100
        Me.rtbMotivo.Name = "rtbMotivo"
        Me.rtbMotivo.Size = New System.Drawing.Size(481, 39)
        Me.rtbMotivo.TabIndex = 29
        Me.rtbMotivo.Text = ""
        '
        'rdbNo
        '
        Me.rdbNo.AutoSize = True
        Me.rdbNo.Location = New System.Drawing.Point(206, 14)
        Me.rdbNo.Name = "rdbNo"
        Me.rdbNo.Size = New System.Drawing.Size(39, 17)
        Me.rdbNo.TabIndex = 27
        Me.rdbNo.TabStop = True
        Me.rdbNo.Text = "No"
        Me.rdbNo.UseVisualStyleBackColor = True
        '
        'rdbSi
        '
        Me.rdbSi.AutoSize = True
        Me.rdbSi.Location = New System.Drawing.Point(83, 14)
        Me.rdbSi.Name = "rdbSi"
        Me.rdbSi.Size = New System.Drawing.Size(34, 17)
        Me.rdbSi.TabIndex = 28
        Me.rdbSi.TabStop = True
        Me.rdbSi.Text = "Si"
        Me.rdbSi.UseVisualStyleBackColor = True
        '
        'lblBloqueado
        '
        Me.lblBloqueado.AutoSize = True
        Me.lblBloqueado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBloqueado.Location = New System.Drawing.Point(6, 16)
        Me.lblBloqueado.Name = "lblBloqueado"
        Me.lblBloqueado.Size = New System.Drawing.Size(58, 13)
        Me.lblBloqueado.TabIndex = 37
        Me.lblBloqueado.Text = "Bloqueado"
        '
        'tbxNumero
        '
        Me.tbxNumero.Location = New System.Drawing.Point(78, 125)
        Me.tbxNumero.MaxLength = 6
        Me.tbxNumero.Name = "tbxNumero"
        Me.tbxNumero.Size = New System.Drawing.Size(49, 20)
        Me.tbxNumero.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Nro."
        '
        'lblNombreFantasia
        '
        Me.lblNombreFantasia.AutoSize = True
        Me.lblNombreFantasia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreFantasia.Location = New System.Drawing.Point(239, 45)
        Me.lblNombreFantasia.Name = "lblNombreFantasia"
        Me.lblNombreFantasia.Size = New System.Drawing.Size(75, 13)
        Me.lblNombreFantasia.TabIndex = 45
        Me.lblNombreFantasia.Text = "Nom. Fantasia"
        '
        'tbxCodigo
        '
        Me.tbxCodigo.Location = New System.Drawing.Point(78, 19)
        Me.tbxCodigo.MaxLength = 8
        Me.tbxCodigo.Name = "tbxCodigo"
        Me.tbxCodigo.Size = New System.Drawing.Size(87, 20)
        Me.tbxCodigo.TabIndex = 2
        Me.tbxCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCodigo
        '
        Me.lblCodigo.AutoSize = True
        Me.lblCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodigo.Location = New System.Drawing.Point(6, 23)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(40, 13)
        Me.lblCodigo.TabIndex = 44
        Me.lblCodigo.Text = "Código"
        '
        'lblRut
        '
        Me.lblRut.AutoSize = True
        Me.lblRut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRut.Location = New System.Drawing.Point(6, 49)
        Me.lblRut.Name = "lblRut"
        Me.lblRut.Size = New System.Drawing.Size(24, 13)
        Me.lblRut.TabIndex = 43
        Me.lblRut.Text = "Rut"
        '
        'tbxNomFantansia
        '
        Me.tbxNomFantansia.Location = New System.Drawing.Point(320, 42)
        Me.tbxNomFantansia.MaxLength = 15
        Me.tbxNomFantansia.Name = "tbxNomFantansia"
        Me.tbxNomFantansia.Size = New System.Drawing.Size(173, 20)
        Me.tbxNomFantansia.TabIndex = 4
        '
        'tbxRut
        '
        Me.tbxRut.Location = New System.Drawing.Point(78, 45)
        Me.tbxRut.MaxLength = 10
        Me.tbxRut.Name = "tbxRut"
        Me.tbxRut.Size = New System.Drawing.Size(87, 20)
        Me.tbxRut.TabIndex = 3
        '
        'tbxRazonSocial
        '
        Me.tbxRazonSocial.Location = New System.Drawing.Point(78, 73)
        Me.tbxRazonSocial.MaxLength = 100
        Me.tbxRazonSocial.Name = "tbxRazonSocial"
        Me.tbxRazonSocial.Size = New System.Drawing.Size(414, 20)
        Me.tbxRazonSocial.TabIndex = 5
        '
        'grpPrecios
        '
        Me.grpPrecios.Controls.Add(Me.tbxPExpress)
        Me.grpPrecios.Controls.Add(Me.tbxPNormal)
        Me.grpPrecios.Controls.Add(Me.lblPExpress)
        Me.grpPrecios.Controls.Add(Me.lblPNormal)
        Me.grpPrecios.Location = New System.Drawing.Point(9, 449)
        Me.grpPrecios.Name = "grpPrecios"
        Me.grpPrecios.Size = New System.Drawing.Size(350, 50)
        Me.grpPrecios.TabIndex = 23
        Me.grpPrecios.TabStop = False
        Me.grpPrecios.Text = "Precios"
        '
        'tbxPExpress
        '
        Me.tbxPExpress.Location = New System.Drawing.Point(235, 20)
        Me.tbxPExpress.MaxLength = 50
        Me.tbxPExpress.Name = "tbxPExpress"
        Me.tbxPExpress.Size = New System.Drawing.Size(106, 20)
        Me.tbxPExpress.TabIndex = 25
        '
        'tbxPNormal
        '
        Me.tbxPNormal.Location = New System.Drawing.Point(64, 20)
        Me.tbxPNormal.MaxLength = 50
        Me.tbxPNormal.Name = "tbxPNormal"
        Me.tbxPNormal.Size = New System.Drawing.Size(106, 20)
        Me.tbxPNormal.TabIndex = 24
        '
        'lblPExpress
        '
        Me.lblPExpress.AutoSize = True
        Me.lblPExpress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPExpress.Location = New System.Drawing.Point(176, 23)
        Me.lblPExpress.Name = "lblPExpress"
        Me.lblPExpress.Size = New System.Drawing.Size(53, 13)
        Me.lblPExpress.TabIndex = 38
        Me.lblPExpress.Text = "Express $"
        '
        'lblPNormal
        '
        Me.lblPNormal.AutoSize = True
        Me.lblPNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPNormal.Location = New System.Drawing.Point(6, 23)
        Me.lblPNormal.Name = "lblPNormal"
        Me.lblPNormal.Size = New System.Drawing.Size(52, 13)
        Me.lblPNormal.TabIndex = 37
        Me.lblPNormal.Text = "Normal  $"
        '
        'tbxTelContacto2
        '
        Me.tbxTelContacto2.Location = New System.Drawing.Point(79, 363)
        Me.tbxTelContacto2.MaxLength = 50
        Me.tbxTelContacto2.Name = "tbxTelContacto2"
        Me.tbxTelContacto2.Size = New System.Drawing.Size(172, 20)
        Me.tbxTelContacto2.TabIndex = 20
        '
        'lbltelContacto2
        '
        Me.lbltelContacto2.Location = New System.Drawing.Point(6, 358)
        Me.lbltelContacto2.Name = "lbltelContacto2"
        Me.lbltelContacto2.Size = New System.Drawing.Size(70, 30)
        Me.lbltelContacto2.TabIndex = 37
        Me.lbltelContacto2.Text = "Teléfono (Contacto2)"
        '
        'tbxContacto2
        '
        Me.tbxContacto2.Location = New System.Drawing.Point(79, 337)
        Me.tbxContacto2.MaxLength = 100
        Me.tbxContacto2.Name = "tbxContacto2"
        Me.tbxContacto2.Size = New System.Drawing.Size(413, 20)
        Me.tbxContacto2.TabIndex = 19
        '
        'lblContacto2
        '
        Me.lblContacto2.AutoSize = True
        Me.lblContacto2.Location = New System.Drawing.Point(6, 341)
        Me.lblContacto2.Name = "lblContacto2"
        Me.lblContacto2.Size = New System.Drawing.Size(59, 13)
        Me.lblContacto2.TabIndex = 36
        Me.lblContacto2.Text = "Contacto 2"
        '
        'tbxtelContacto
        '
        Me.tbxtelContacto.Location = New System.Drawing.Point(79, 311)
        Me.tbxtelContacto.MaxLength = 50
        Me.tbxtelContacto.Name = "tbxtelContacto"
        Me.tbxtelContacto.Size = New System.Drawing.Size(172, 20)
        Me.tbxtelContacto.TabIndex = 18
        '
        'lblTelContacto
        '
        Me.lblTelContacto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelContacto.Location = New System.Drawing.Point(6, 306)
        Me.lblTelContacto.Name = "lblTelContacto"
        Me.lblTelContacto.Size = New System.Drawing.Size(70, 30)
        Me.lblTelContacto.TabIndex = 33
        Me.lblTelContacto.Text = "Teléfono (Contacto)"
        '
        'tbxContacto
        '
        Me.tbxContacto.Location = New System.Drawing.Point(79, 285)
        Me.tbxContacto.MaxLength = 100
        Me.tbxContacto.Name = "tbxContacto"
        Me.tbxContacto.Size = New System.Drawing.Size(413, 20)
        Me.tbxContacto.TabIndex = 17
        '
        'lblContacto
        '
        Me.lblContacto.AutoSize = True
        Me.lblContacto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContacto.Location = New System.Drawing.Point(6, 289)
        Me.lblContacto.Name = "lblContacto"
        Me.lblContacto.Size = New System.Drawing.Size(50, 13)
        Me.lblContacto.TabIndex = 31
        Me.lblContacto.Text = "Contacto"
        '
        'tbxFax
        '
        Me.tbxFax.Location = New System.Drawing.Point(320, 233)
        Me.tbxFax.MaxLength = 50
        Me.tbxFax.Name = "tbxFax"
        Me.tbxFax.Size = New System.Drawing.Size(172, 20)
        Me.tbxFax.TabIndex = 15
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Location = New System.Drawing.Point(268, 237)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(24, 13)
        Me.lblFax.TabIndex = 29
        Me.lblFax.Text = "Fax"
        '
        'tbxTelefono
        '
        Me.tbxTelefono.Location = New System.Drawing.Point(79, 233)
        Me.tbxTelefono.MaxLength = 50
        Me.tbxTelefono.Name = "tbxTelefono"
        Me.tbxTelefono.Size = New System.Drawing.Size(172, 20)
        Me.tbxTelefono.TabIndex = 14
        '
        'lblTelefono
        '
        Me.lblTelefono.AutoSize = True
        Me.lblTelefono.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelefono.Location = New System.Drawing.Point(6, 237)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Size = New System.Drawing.Size(49, 13)
        Me.lblTelefono.TabIndex = 27
        Me.lblTelefono.Text = "Teléfono"
        '
        'ddlVendedor
        '
        Me.ddlVendedor.ContextMenuStrip = Me.cmsinsVendedor
        Me.ddlVendedor.DisplayMember = "Descripcion"
        Me.ddlVendedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlVendedor.FormattingEnabled = True
        Me.ddlVendedor.Location = New System.Drawing.Point(320, 206)
        Me.ddlVendedor.Name = "ddlVendedor"
        Me.ddlVendedor.Size = New System.Drawing.Size(173, 21)
        Me.ddlVendedor.TabIndex = 13
        Me.ddlVendedor.ValueMember = "ID"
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
        'LblVendedor
        '
        Me.LblVendedor.AutoSize = True
        Me.LblVendedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVendedor.Location = New System.Drawing.Point(268, 210)
        Me.LblVendedor.Name = "LblVendedor"
        Me.LblVendedor.Size = New System.Drawing.Size(53, 13)
        Me.LblVendedor.TabIndex = 25
        Me.LblVendedor.Text = "Vendedor"
        '
        'ddlCobrador
        '
        Me.ddlCobrador.ContextMenuStrip = Me.cmsInsCobrador
        Me.ddlCobrador.DisplayMember = "Descripcion"
        Me.ddlCobrador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlCobrador.FormattingEnabled = True
        Me.ddlCobrador.Location = New System.Drawing.Point(79, 206)
        Me.ddlCobrador.Name = "ddlCobrador"
        Me.ddlCobrador.Size = New System.Drawing.Size(173, 21)
        Me.ddlCobrador.TabIndex = 12
        Me.ddlCobrador.ValueMember = "ID"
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
        'lblCobrador
        '
        Me.lblCobrador.AutoSize = True
        Me.lblCobrador.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCobrador.Location = New System.Drawing.Point(6, 210)
        Me.lblCobrador.Name = "lblCobrador"
        Me.lblCobrador.Size = New System.Drawing.Size(50, 13)
        Me.lblCobrador.TabIndex = 23
        Me.lblCobrador.Text = "Cobrador"
        '
        'ddlComuna
        '
        Me.ddlComuna.ContextMenuStrip = Me.cmsInsComuna
        Me.ddlComuna.DisplayMember = "Comuna"
        Me.ddlComuna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlComuna.FormattingEnabled = True
        Me.ddlComuna.Location = New System.Drawing.Point(320, 179)
        Me.ddlComuna.Name = "ddlComuna"
        Me.ddlComuna.Size = New System.Drawing.Size(173, 21)
        Me.ddlComuna.TabIndex = 11
        Me.ddlComuna.ValueMember = "ID"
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
        'lblComuna
        '
        Me.lblComuna.AutoSize = True
        Me.lblComuna.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComuna.Location = New System.Drawing.Point(268, 183)
        Me.lblComuna.Name = "lblComuna"
        Me.lblComuna.Size = New System.Drawing.Size(46, 13)
        Me.lblComuna.TabIndex = 21
        Me.lblComuna.Text = "Comuna"
        '
        'ddlCiudad
        '
        Me.ddlCiudad.ContextMenuStrip = Me.cmsInsCiudad
        Me.ddlCiudad.DisplayMember = "Ciudad"
        Me.ddlCiudad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlCiudad.FormattingEnabled = True
        Me.ddlCiudad.Location = New System.Drawing.Point(78, 179)
        Me.ddlCiudad.Name = "ddlCiudad"
        Me.ddlCiudad.Size = New System.Drawing.Size(173, 21)
        Me.ddlCiudad.TabIndex = 10
        Me.ddlCiudad.ValueMember = "ID"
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
        'lblCiudad
        '
        Me.lblCiudad.AutoSize = True
        Me.lblCiudad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCiudad.Location = New System.Drawing.Point(6, 183)
        Me.lblCiudad.Name = "lblCiudad"
        Me.lblCiudad.Size = New System.Drawing.Size(40, 13)
        Me.lblCiudad.TabIndex = 19
        Me.lblCiudad.Text = "Ciudad"
        '
        'tbxDireccion
        '
        Me.tbxDireccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxDireccion.Location = New System.Drawing.Point(78, 99)
        Me.tbxDireccion.MaxLength = 50
        Me.tbxDireccion.Name = "tbxDireccion"
        Me.tbxDireccion.Size = New System.Drawing.Size(414, 20)
        Me.tbxDireccion.TabIndex = 6
        '
        'lblDirección
        '
        Me.lblDirección.AutoSize = True
        Me.lblDirección.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirección.Location = New System.Drawing.Point(6, 103)
        Me.lblDirección.Name = "lblDirección"
        Me.lblDirección.Size = New System.Drawing.Size(30, 13)
        Me.lblDirección.TabIndex = 17
        Me.lblDirección.Text = "Calle"
        '
        'lblRazonSocial
        '
        Me.lblRazonSocial.AutoSize = True
        Me.lblRazonSocial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRazonSocial.Location = New System.Drawing.Point(6, 78)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Size = New System.Drawing.Size(68, 13)
        Me.lblRazonSocial.TabIndex = 13
        Me.lblRazonSocial.Text = "Razón social"
        '
        'ddlRegion
        '
        Me.ddlRegion.ContextMenuStrip = Me.cmsInsRegion
        Me.ddlRegion.DisplayMember = "Region"
        Me.ddlRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlRegion.FormattingEnabled = True
        Me.ddlRegion.Location = New System.Drawing.Point(78, 152)
        Me.ddlRegion.Name = "ddlRegion"
        Me.ddlRegion.Size = New System.Drawing.Size(173, 21)
        Me.ddlRegion.TabIndex = 9
        Me.ddlRegion.ValueMember = "ID"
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
        'lblRegion
        '
        Me.lblRegion.AutoSize = True
        Me.lblRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegion.Location = New System.Drawing.Point(6, 156)
        Me.lblRegion.Name = "lblRegion"
        Me.lblRegion.Size = New System.Drawing.Size(41, 13)
        Me.lblRegion.TabIndex = 9
        Me.lblRegion.Text = "Región"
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnGuardar, Me.btnLimpiar, Me.btnRegresar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(526, 25)
        Me.ToolStrip1.TabIndex = 109
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnGuardar
        '
        Me.btnGuardar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGuardar.Image = Global.Control_Recepcion.My.Resources.Resources.save_32
        Me.btnGuardar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(23, 22)
        Me.btnGuardar.Text = "ToolStripButton2"
        Me.btnGuardar.ToolTipText = "Grabar"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLimpiar.Image = Global.Control_Recepcion.My.Resources.Resources.Limpiar
        Me.btnLimpiar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(23, 22)
        Me.btnLimpiar.Text = "ToolStripButton1"
        Me.btnLimpiar.ToolTipText = "Limpiar formulario"
        '
        'btnRegresar
        '
        Me.btnRegresar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRegresar.Image = Global.Control_Recepcion.My.Resources.Resources.salir
        Me.btnRegresar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRegresar.Name = "btnRegresar"
        Me.btnRegresar.Size = New System.Drawing.Size(23, 22)
        Me.btnRegresar.Text = "ToolStripButton1"
        Me.btnRegresar.ToolTipText = "salir"
        '
        'Frm_Mantenedor_Clientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 652)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.grpNuevo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Status)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Mantenedor_Clientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mantenedor Clientes"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpNuevo.ResumeLayout(False)
        Me.grpNuevo.PerformLayout()
        Me.cmsInsCondVenta.ResumeLayout(False)
        Me.grpBloqueado.ResumeLayout(False)
        Me.grpBloqueado.PerformLayout()
        Me.grpPrecios.ResumeLayout(False)
        Me.grpPrecios.PerformLayout()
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
    Friend WithEvents ddlRegion As System.Windows.Forms.ComboBox
    Friend WithEvents lblRegion As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblRazonSocial As System.Windows.Forms.Label
    Friend WithEvents tbxDireccion As System.Windows.Forms.TextBox
    Friend WithEvents lblDirección As System.Windows.Forms.Label
    Friend WithEvents ddlCiudad As System.Windows.Forms.ComboBox
    Friend WithEvents lblCiudad As System.Windows.Forms.Label
    Friend WithEvents ddlComuna As System.Windows.Forms.ComboBox
    Friend WithEvents lblComuna As System.Windows.Forms.Label
    Friend WithEvents ddlCobrador As System.Windows.Forms.ComboBox
    Friend WithEvents lblCobrador As System.Windows.Forms.Label
    Friend WithEvents ddlVendedor As System.Windows.Forms.ComboBox
    Friend WithEvents LblVendedor As System.Windows.Forms.Label
    Friend WithEvents tbxTelefono As System.Windows.Forms.TextBox
    Friend WithEvents lblTelefono As System.Windows.Forms.Label
    Friend WithEvents tbxFax As System.Windows.Forms.TextBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents tbxContacto As System.Windows.Forms.TextBox
    Friend WithEvents lblContacto As System.Windows.Forms.Label
    Friend WithEvents tbxtelContacto As System.Windows.Forms.TextBox
    Friend WithEvents lblTelContacto As System.Windows.Forms.Label
    Friend WithEvents tbxTelContacto2 As System.Windows.Forms.TextBox
    Friend WithEvents lbltelContacto2 As System.Windows.Forms.Label
    Friend WithEvents tbxContacto2 As System.Windows.Forms.TextBox
    Friend WithEvents lblContacto2 As System.Windows.Forms.Label
    Friend WithEvents grpPrecios As System.Windows.Forms.GroupBox
    Friend WithEvents lblPNormal As System.Windows.Forms.Label
    Friend WithEvents lblPExpress As System.Windows.Forms.Label
    Friend WithEvents tbxPExpress As System.Windows.Forms.TextBox
    Friend WithEvents tbxPNormal As System.Windows.Forms.TextBox
    Friend WithEvents grpBloqueado As System.Windows.Forms.GroupBox
    Friend WithEvents lblBloqueado As System.Windows.Forms.Label
    Friend WithEvents rdbNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdbSi As System.Windows.Forms.RadioButton
    Friend WithEvents rtbMotivo As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnGuardar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLimpiar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRegresar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbxRazonSocial As System.Windows.Forms.TextBox
    Friend WithEvents lblNombreFantasia As System.Windows.Forms.Label
    Friend WithEvents tbxCodigo As System.Windows.Forms.TextBox
    Friend WithEvents lblCodigo As System.Windows.Forms.Label
    Friend WithEvents lblRut As System.Windows.Forms.Label
    Friend WithEvents tbxNomFantansia As System.Windows.Forms.TextBox
    Friend WithEvents tbxRut As System.Windows.Forms.TextBox
    Friend WithEvents cmsInsCobrador As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CobradorInsertar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsinsVendedor As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VendedorIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbxNumero As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbxOfDpto As System.Windows.Forms.TextBox
    Friend WithEvents cmsInsRegion As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInsComuna As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ComunaIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInsCiudad As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CiudadIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbxEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbxFecha As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ddlCondVenta As System.Windows.Forms.ComboBox
    Friend WithEvents tbxGiro As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmsInsCondVenta As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
End Class
