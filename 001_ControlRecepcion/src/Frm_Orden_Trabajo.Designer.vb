<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Orden_Trabajo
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
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView()
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnGrabar = New System.Windows.Forms.Button()
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.tclPrincipal = New System.Windows.Forms.TabControl()
        Me.tbpEncabezado = New System.Windows.Forms.TabPage()
        Me.grpEncabezado = New System.Windows.Forms.GroupBox()
        Me.btnAyudaOT = New System.Windows.Forms.Button()
        Me.tbxNroOrden = New System.Windows.Forms.TextBox()
        Me.lblNroOrden = New System.Windows.Forms.Label()
        Me.ddlVendedor = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblTelefono = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tbDocRef = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbxFechaCompromiso = New System.Windows.Forms.TextBox()
        Me.tbxRecFechaEmision = New System.Windows.Forms.TextBox()
        Me.btnRangoClienteDesde = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblNGuia = New System.Windows.Forms.Label()
        Me.tbxNGuia = New System.Windows.Forms.TextBox()
        Me.lblFechaCompromiso = New System.Windows.Forms.Label()
        Me.tbxTelefono = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbxValorAd3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbxValorAd2 = New System.Windows.Forms.TextBox()
        Me.tbxValorAd1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grpFlete = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbxFleteDireccion = New System.Windows.Forms.TextBox()
        Me.tbxFleteValor = New System.Windows.Forms.TextBox()
        Me.lblValorFlete = New System.Windows.Forms.Label()
        Me.ddlDespachar = New System.Windows.Forms.ComboBox()
        Me.lblDespachar = New System.Windows.Forms.Label()
        Me.ddlEstadoServicio = New System.Windows.Forms.ComboBox()
        Me.lblTipoServicio = New System.Windows.Forms.Label()
        Me.grpCondicionVenta = New System.Windows.Forms.GroupBox()
        Me.tbxCtaCte = New System.Windows.Forms.TextBox()
        Me.lblCtaCte = New System.Windows.Forms.Label()
        Me.tbxDocumentado = New System.Windows.Forms.TextBox()
        Me.tbxContado = New System.Windows.Forms.TextBox()
        Me.lblDocumentado = New System.Windows.Forms.Label()
        Me.lblContado = New System.Windows.Forms.Label()
        Me.tbxFacRut = New System.Windows.Forms.TextBox()
        Me.lblFacRut = New System.Windows.Forms.Label()
        Me.lblFacturar = New System.Windows.Forms.Label()
        Me.tbxFacturar = New System.Windows.Forms.TextBox()
        Me.lblDireccion = New System.Windows.Forms.Label()
        Me.tbxDireccion = New System.Windows.Forms.TextBox()
        Me.lblContacto = New System.Windows.Forms.Label()
        Me.grpPrecios = New System.Windows.Forms.GroupBox()
        Me.btnCambio = New System.Windows.Forms.Button()
        Me.tbxPExpress = New System.Windows.Forms.TextBox()
        Me.tbxPNormal = New System.Windows.Forms.TextBox()
        Me.lblPExpress = New System.Windows.Forms.Label()
        Me.lblPNormal = New System.Windows.Forms.Label()
        Me.dtpFechaEmision = New System.Windows.Forms.DateTimePicker()
        Me.tbxContacto = New System.Windows.Forms.TextBox()
        Me.lblFecha = New System.Windows.Forms.Label()
        Me.tbxCodRut = New System.Windows.Forms.TextBox()
        Me.lblRutCliente = New System.Windows.Forms.Label()
        Me.tbxRazonSocial = New System.Windows.Forms.TextBox()
        Me.tbpDetalle = New System.Windows.Forms.TabPage()
        Me.grpDetalle = New System.Windows.Forms.GroupBox()
        Me.tbxObservacion = New System.Windows.Forms.TextBox()
        Me.lblObservacion = New System.Windows.Forms.Label()
        Me.tbxCantidad = New System.Windows.Forms.TextBox()
        Me.lblTotalCantidad = New System.Windows.Forms.Label()
        Me.tbxTotalPrecio = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnNuevo = New System.Windows.Forms.ToolStripButton()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Status.SuspendLayout()
        Me.tclPrincipal.SuspendLayout()
        Me.tbpEncabezado.SuspendLayout()
        Me.grpEncabezado.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpFlete.SuspendLayout()
        Me.grpCondicionVenta.SuspendLayout()
        Me.grpPrecios.SuspendLayout()
        Me.tbpDetalle.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.dtgPrincipal.Location = New System.Drawing.Point(7, 25)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowEditingIcon = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(796, 365)
        Me.dtgPrincipal.TabIndex = 23
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 622)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(826, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(811, 17)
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
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(697, 573)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(85, 39)
        Me.btnCancelar.TabIndex = 28
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnGrabar
        '
        Me.btnGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrabar.Image = My.Resources.Resources.save_32
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(491, 573)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(90, 40)
        Me.btnGrabar.TabIndex = 26
        Me.btnGrabar.Text = "Grabar"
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
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(596, 573)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(88, 39)
        Me.btnImprimir.TabIndex = 27
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'tclPrincipal
        '
        Me.tclPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tclPrincipal.Controls.Add(Me.tbpEncabezado)
        Me.tclPrincipal.Controls.Add(Me.tbpDetalle)
        Me.tclPrincipal.Location = New System.Drawing.Point(6, 35)
        Me.tclPrincipal.Name = "tclPrincipal"
        Me.tclPrincipal.SelectedIndex = 0
        Me.tclPrincipal.Size = New System.Drawing.Size(815, 526)
        Me.tclPrincipal.TabIndex = 1
        Me.tclPrincipal.TabStop = False
        '
        'tbpEncabezado
        '
        Me.tbpEncabezado.Controls.Add(Me.grpEncabezado)
        Me.tbpEncabezado.Location = New System.Drawing.Point(4, 22)
        Me.tbpEncabezado.Name = "tbpEncabezado"
        Me.tbpEncabezado.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpEncabezado.Size = New System.Drawing.Size(807, 500)
        Me.tbpEncabezado.TabIndex = 0
        Me.tbpEncabezado.Text = "Encabezado"
        Me.tbpEncabezado.UseVisualStyleBackColor = True
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.btnAyudaOT)
        Me.grpEncabezado.Controls.Add(Me.tbxNroOrden)
        Me.grpEncabezado.Controls.Add(Me.lblNroOrden)
        Me.grpEncabezado.Controls.Add(Me.ddlVendedor)
        Me.grpEncabezado.Controls.Add(Me.Label5)
        Me.grpEncabezado.Controls.Add(Me.lblTelefono)
        Me.grpEncabezado.Controls.Add(Me.GroupBox2)
        Me.grpEncabezado.Controls.Add(Me.tbxTelefono)
        Me.grpEncabezado.Controls.Add(Me.GroupBox1)
        Me.grpEncabezado.Controls.Add(Me.grpFlete)
        Me.grpEncabezado.Controls.Add(Me.ddlDespachar)
        Me.grpEncabezado.Controls.Add(Me.lblDespachar)
        Me.grpEncabezado.Controls.Add(Me.ddlEstadoServicio)
        Me.grpEncabezado.Controls.Add(Me.lblTipoServicio)
        Me.grpEncabezado.Controls.Add(Me.grpCondicionVenta)
        Me.grpEncabezado.Controls.Add(Me.tbxFacRut)
        Me.grpEncabezado.Controls.Add(Me.lblFacRut)
        Me.grpEncabezado.Controls.Add(Me.lblFacturar)
        Me.grpEncabezado.Controls.Add(Me.tbxFacturar)
        Me.grpEncabezado.Controls.Add(Me.lblDireccion)
        Me.grpEncabezado.Controls.Add(Me.tbxDireccion)
        Me.grpEncabezado.Controls.Add(Me.lblContacto)
        Me.grpEncabezado.Controls.Add(Me.grpPrecios)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaEmision)
        Me.grpEncabezado.Controls.Add(Me.tbxContacto)
        Me.grpEncabezado.Controls.Add(Me.lblFecha)
        Me.grpEncabezado.Controls.Add(Me.tbxCodRut)
        Me.grpEncabezado.Controls.Add(Me.lblRutCliente)
        Me.grpEncabezado.Controls.Add(Me.tbxRazonSocial)
        Me.grpEncabezado.Location = New System.Drawing.Point(3, 3)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(795, 482)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        '
        'btnAyudaOT
        '
        Me.btnAyudaOT.Location = New System.Drawing.Point(746, 10)
        Me.btnAyudaOT.Name = "btnAyudaOT"
        Me.btnAyudaOT.Size = New System.Drawing.Size(27, 22)
        Me.btnAyudaOT.TabIndex = 122
        Me.btnAyudaOT.TabStop = False
        Me.btnAyudaOT.Text = "..."
        Me.btnAyudaOT.UseVisualStyleBackColor = True
        '
        'tbxNroOrden
        '
        Me.tbxNroOrden.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxNroOrden.Location = New System.Drawing.Point(667, 12)
        Me.tbxNroOrden.MaxLength = 12
        Me.tbxNroOrden.Name = "tbxNroOrden"
        Me.tbxNroOrden.ReadOnly = True
        Me.tbxNroOrden.Size = New System.Drawing.Size(71, 20)
        Me.tbxNroOrden.TabIndex = 50
        Me.tbxNroOrden.TabStop = False
        Me.tbxNroOrden.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNroOrden
        '
        Me.lblNroOrden.AutoSize = True
        Me.lblNroOrden.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNroOrden.Location = New System.Drawing.Point(602, 16)
        Me.lblNroOrden.Name = "lblNroOrden"
        Me.lblNroOrden.Size = New System.Drawing.Size(59, 13)
        Me.lblNroOrden.TabIndex = 51
        Me.lblNroOrden.Text = "Nro. Orden"
        '
        'ddlVendedor
        '
        Me.ddlVendedor.DisplayMember = "Descripcion"
        Me.ddlVendedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlVendedor.FormattingEnabled = True
        Me.ddlVendedor.Items.AddRange(New Object() {"Normal", "Preferencial", "Express"})
        Me.ddlVendedor.Location = New System.Drawing.Point(514, 208)
        Me.ddlVendedor.Name = "ddlVendedor"
        Me.ddlVendedor.Size = New System.Drawing.Size(188, 21)
        Me.ddlVendedor.TabIndex = 12
        Me.ddlVendedor.ValueMember = "Id"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(436, 211)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Vendedor"
        '
        'lblTelefono
        '
        Me.lblTelefono.AutoSize = True
        Me.lblTelefono.Location = New System.Drawing.Point(439, 163)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Size = New System.Drawing.Size(49, 13)
        Me.lblTelefono.TabIndex = 47
        Me.lblTelefono.Text = "Teléfono"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tbDocRef)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.tbxFechaCompromiso)
        Me.GroupBox2.Controls.Add(Me.tbxRecFechaEmision)
        Me.GroupBox2.Controls.Add(Me.btnRangoClienteDesde)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lblNGuia)
        Me.GroupBox2.Controls.Add(Me.tbxNGuia)
        Me.GroupBox2.Controls.Add(Me.lblFechaCompromiso)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 38)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(734, 54)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "RECEPCIÓN DE MATERIALES"
        '
        'tbDocRef
        '
        Me.tbDocRef.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbDocRef.Location = New System.Drawing.Point(296, 23)
        Me.tbDocRef.MaxLength = 12
        Me.tbDocRef.Name = "tbDocRef"
        Me.tbDocRef.ReadOnly = True
        Me.tbDocRef.Size = New System.Drawing.Size(65, 20)
        Me.tbDocRef.TabIndex = 2
        Me.tbDocRef.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(242, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 121
        Me.Label8.Text = "Doc. Ref."
        '
        'tbxFechaCompromiso
        '
        Me.tbxFechaCompromiso.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxFechaCompromiso.Location = New System.Drawing.Point(643, 23)
        Me.tbxFechaCompromiso.MaxLength = 12
        Me.tbxFechaCompromiso.Name = "tbxFechaCompromiso"
        Me.tbxFechaCompromiso.ReadOnly = True
        Me.tbxFechaCompromiso.Size = New System.Drawing.Size(69, 20)
        Me.tbxFechaCompromiso.TabIndex = 4
        Me.tbxFechaCompromiso.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxRecFechaEmision
        '
        Me.tbxRecFechaEmision.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxRecFechaEmision.Location = New System.Drawing.Point(473, 22)
        Me.tbxRecFechaEmision.MaxLength = 12
        Me.tbxRecFechaEmision.Name = "tbxRecFechaEmision"
        Me.tbxRecFechaEmision.ReadOnly = True
        Me.tbxRecFechaEmision.Size = New System.Drawing.Size(65, 20)
        Me.tbxRecFechaEmision.TabIndex = 3
        Me.tbxRecFechaEmision.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnRangoClienteDesde
        '
        Me.btnRangoClienteDesde.Location = New System.Drawing.Point(176, 21)
        Me.btnRangoClienteDesde.Name = "btnRangoClienteDesde"
        Me.btnRangoClienteDesde.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoClienteDesde.TabIndex = 118
        Me.btnRangoClienteDesde.TabStop = False
        Me.btnRangoClienteDesde.Text = "..."
        Me.btnRangoClienteDesde.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(391, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Fecha Emisión"
        '
        'lblNGuia
        '
        Me.lblNGuia.AutoSize = True
        Me.lblNGuia.Location = New System.Drawing.Point(22, 26)
        Me.lblNGuia.Name = "lblNGuia"
        Me.lblNGuia.Size = New System.Drawing.Size(71, 13)
        Me.lblNGuia.TabIndex = 29
        Me.lblNGuia.Text = "Número Guía"
        '
        'tbxNGuia
        '
        Me.tbxNGuia.AcceptsTab = True
        Me.tbxNGuia.BackColor = System.Drawing.SystemColors.Window
        Me.tbxNGuia.Location = New System.Drawing.Point(99, 22)
        Me.tbxNGuia.MaxLength = 10
        Me.tbxNGuia.Name = "tbxNGuia"
        Me.tbxNGuia.Size = New System.Drawing.Size(71, 20)
        Me.tbxNGuia.TabIndex = 1
        Me.tbxNGuia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFechaCompromiso
        '
        Me.lblFechaCompromiso.AutoSize = True
        Me.lblFechaCompromiso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFechaCompromiso.Location = New System.Drawing.Point(540, 26)
        Me.lblFechaCompromiso.Name = "lblFechaCompromiso"
        Me.lblFechaCompromiso.Size = New System.Drawing.Size(97, 13)
        Me.lblFechaCompromiso.TabIndex = 24
        Me.lblFechaCompromiso.Text = "Fecha Compromiso"
        '
        'tbxTelefono
        '
        Me.tbxTelefono.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxTelefono.Location = New System.Drawing.Point(513, 157)
        Me.tbxTelefono.MaxLength = 100
        Me.tbxTelefono.Name = "tbxTelefono"
        Me.tbxTelefono.ReadOnly = True
        Me.tbxTelefono.Size = New System.Drawing.Size(268, 20)
        Me.tbxTelefono.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbxValorAd3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tbxValorAd2)
        Me.GroupBox1.Controls.Add(Me.tbxValorAd1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 419)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(734, 54)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "VALORES POR SERVICIOS ADICIONALES"
        '
        'tbxValorAd3
        '
        Me.tbxValorAd3.BackColor = System.Drawing.SystemColors.Window
        Me.tbxValorAd3.Location = New System.Drawing.Point(607, 19)
        Me.tbxValorAd3.MaxLength = 10
        Me.tbxValorAd3.Name = "tbxValorAd3"
        Me.tbxValorAd3.Size = New System.Drawing.Size(72, 20)
        Me.tbxValorAd3.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(518, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Doble Inmersión"
        '
        'tbxValorAd2
        '
        Me.tbxValorAd2.BackColor = System.Drawing.SystemColors.Window
        Me.tbxValorAd2.Location = New System.Drawing.Point(404, 19)
        Me.tbxValorAd2.MaxLength = 10
        Me.tbxValorAd2.Name = "tbxValorAd2"
        Me.tbxValorAd2.Size = New System.Drawing.Size(72, 20)
        Me.tbxValorAd2.TabIndex = 22
        '
        'tbxValorAd1
        '
        Me.tbxValorAd1.BackColor = System.Drawing.SystemColors.Window
        Me.tbxValorAd1.Location = New System.Drawing.Point(233, 19)
        Me.tbxValorAd1.MaxLength = 10
        Me.tbxValorAd1.Name = "tbxValorAd1"
        Me.tbxValorAd1.Size = New System.Drawing.Size(75, 20)
        Me.tbxValorAd1.TabIndex = 21
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(326, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Perforaciones"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(221, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Desbarnizado/Despinturado/Desgalvanizado"
        '
        'grpFlete
        '
        Me.grpFlete.Controls.Add(Me.Label1)
        Me.grpFlete.Controls.Add(Me.tbxFleteDireccion)
        Me.grpFlete.Controls.Add(Me.tbxFleteValor)
        Me.grpFlete.Controls.Add(Me.lblValorFlete)
        Me.grpFlete.Location = New System.Drawing.Point(6, 329)
        Me.grpFlete.Name = "grpFlete"
        Me.grpFlete.Size = New System.Drawing.Size(543, 84)
        Me.grpFlete.TabIndex = 19
        Me.grpFlete.TabStop = False
        Me.grpFlete.Text = "DATOS FLETE"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Dirección"
        '
        'tbxFleteDireccion
        '
        Me.tbxFleteDireccion.Location = New System.Drawing.Point(77, 46)
        Me.tbxFleteDireccion.MaxLength = 100
        Me.tbxFleteDireccion.Name = "tbxFleteDireccion"
        Me.tbxFleteDireccion.Size = New System.Drawing.Size(322, 20)
        Me.tbxFleteDireccion.TabIndex = 20
        '
        'tbxFleteValor
        '
        Me.tbxFleteValor.BackColor = System.Drawing.SystemColors.Window
        Me.tbxFleteValor.Location = New System.Drawing.Point(77, 16)
        Me.tbxFleteValor.MaxLength = 50
        Me.tbxFleteValor.Name = "tbxFleteValor"
        Me.tbxFleteValor.Size = New System.Drawing.Size(64, 20)
        Me.tbxFleteValor.TabIndex = 19
        '
        'lblValorFlete
        '
        Me.lblValorFlete.AutoSize = True
        Me.lblValorFlete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorFlete.Location = New System.Drawing.Point(6, 23)
        Me.lblValorFlete.Name = "lblValorFlete"
        Me.lblValorFlete.Size = New System.Drawing.Size(31, 13)
        Me.lblValorFlete.TabIndex = 37
        Me.lblValorFlete.Text = "Valor"
        '
        'ddlDespachar
        '
        Me.ddlDespachar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlDespachar.FormattingEnabled = True
        Me.ddlDespachar.Items.AddRange(New Object() {"Si", "No"})
        Me.ddlDespachar.Location = New System.Drawing.Point(105, 302)
        Me.ddlDespachar.Name = "ddlDespachar"
        Me.ddlDespachar.Size = New System.Drawing.Size(108, 21)
        Me.ddlDespachar.TabIndex = 18
        '
        'lblDespachar
        '
        Me.lblDespachar.AutoSize = True
        Me.lblDespachar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDespachar.Location = New System.Drawing.Point(6, 305)
        Me.lblDespachar.Name = "lblDespachar"
        Me.lblDespachar.Size = New System.Drawing.Size(93, 13)
        Me.lblDespachar.TabIndex = 41
        Me.lblDespachar.Text = "Despachar cliente"
        '
        'ddlEstadoServicio
        '
        Me.ddlEstadoServicio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlEstadoServicio.FormattingEnabled = True
        Me.ddlEstadoServicio.Items.AddRange(New Object() {"Normal", "Preferencial", "Express"})
        Me.ddlEstadoServicio.Location = New System.Drawing.Point(81, 211)
        Me.ddlEstadoServicio.Name = "ddlEstadoServicio"
        Me.ddlEstadoServicio.Size = New System.Drawing.Size(108, 21)
        Me.ddlEstadoServicio.TabIndex = 11
        '
        'lblTipoServicio
        '
        Me.lblTipoServicio.AutoSize = True
        Me.lblTipoServicio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoServicio.Location = New System.Drawing.Point(3, 214)
        Me.lblTipoServicio.Name = "lblTipoServicio"
        Me.lblTipoServicio.Size = New System.Drawing.Size(69, 13)
        Me.lblTipoServicio.TabIndex = 39
        Me.lblTipoServicio.Text = "Tipo Servicio"
        '
        'grpCondicionVenta
        '
        Me.grpCondicionVenta.Controls.Add(Me.tbxCtaCte)
        Me.grpCondicionVenta.Controls.Add(Me.lblCtaCte)
        Me.grpCondicionVenta.Controls.Add(Me.tbxDocumentado)
        Me.grpCondicionVenta.Controls.Add(Me.tbxContado)
        Me.grpCondicionVenta.Controls.Add(Me.lblDocumentado)
        Me.grpCondicionVenta.Controls.Add(Me.lblContado)
        Me.grpCondicionVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCondicionVenta.Location = New System.Drawing.Point(4, 238)
        Me.grpCondicionVenta.Name = "grpCondicionVenta"
        Me.grpCondicionVenta.Size = New System.Drawing.Size(543, 54)
        Me.grpCondicionVenta.TabIndex = 13
        Me.grpCondicionVenta.TabStop = False
        Me.grpCondicionVenta.Text = "CONDICIÓN DE VENTA"
        '
        'tbxCtaCte
        '
        Me.tbxCtaCte.BackColor = System.Drawing.SystemColors.Window
        Me.tbxCtaCte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxCtaCte.Location = New System.Drawing.Point(401, 19)
        Me.tbxCtaCte.MaxLength = 50
        Me.tbxCtaCte.Name = "tbxCtaCte"
        Me.tbxCtaCte.Size = New System.Drawing.Size(72, 20)
        Me.tbxCtaCte.TabIndex = 15
        '
        'lblCtaCte
        '
        Me.lblCtaCte.AutoSize = True
        Me.lblCtaCte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCtaCte.Location = New System.Drawing.Point(347, 23)
        Me.lblCtaCte.Name = "lblCtaCte"
        Me.lblCtaCte.Size = New System.Drawing.Size(48, 13)
        Me.lblCtaCte.TabIndex = 40
        Me.lblCtaCte.Text = "Cta. Cte."
        '
        'tbxDocumentado
        '
        Me.tbxDocumentado.BackColor = System.Drawing.SystemColors.Window
        Me.tbxDocumentado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxDocumentado.Location = New System.Drawing.Point(230, 19)
        Me.tbxDocumentado.MaxLength = 50
        Me.tbxDocumentado.Name = "tbxDocumentado"
        Me.tbxDocumentado.Size = New System.Drawing.Size(72, 20)
        Me.tbxDocumentado.TabIndex = 14
        '
        'tbxContado
        '
        Me.tbxContado.BackColor = System.Drawing.SystemColors.Window
        Me.tbxContado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxContado.Location = New System.Drawing.Point(63, 19)
        Me.tbxContado.MaxLength = 50
        Me.tbxContado.Name = "tbxContado"
        Me.tbxContado.Size = New System.Drawing.Size(64, 20)
        Me.tbxContado.TabIndex = 13
        '
        'lblDocumentado
        '
        Me.lblDocumentado.AutoSize = True
        Me.lblDocumentado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocumentado.Location = New System.Drawing.Point(150, 23)
        Me.lblDocumentado.Name = "lblDocumentado"
        Me.lblDocumentado.Size = New System.Drawing.Size(74, 13)
        Me.lblDocumentado.TabIndex = 38
        Me.lblDocumentado.Text = "Documentado"
        '
        'lblContado
        '
        Me.lblContado.AutoSize = True
        Me.lblContado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContado.Location = New System.Drawing.Point(6, 23)
        Me.lblContado.Name = "lblContado"
        Me.lblContado.Size = New System.Drawing.Size(47, 13)
        Me.lblContado.TabIndex = 37
        Me.lblContado.Text = "Contado"
        '
        'tbxFacRut
        '
        Me.tbxFacRut.Location = New System.Drawing.Point(513, 183)
        Me.tbxFacRut.MaxLength = 12
        Me.tbxFacRut.Name = "tbxFacRut"
        Me.tbxFacRut.Size = New System.Drawing.Size(80, 20)
        Me.tbxFacRut.TabIndex = 10
        Me.tbxFacRut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFacRut
        '
        Me.lblFacRut.AutoSize = True
        Me.lblFacRut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFacRut.Location = New System.Drawing.Point(439, 186)
        Me.lblFacRut.Name = "lblFacRut"
        Me.lblFacRut.Size = New System.Drawing.Size(24, 13)
        Me.lblFacRut.TabIndex = 37
        Me.lblFacRut.Text = "Rut"
        '
        'lblFacturar
        '
        Me.lblFacturar.AutoSize = True
        Me.lblFacturar.Location = New System.Drawing.Point(6, 190)
        Me.lblFacturar.Name = "lblFacturar"
        Me.lblFacturar.Size = New System.Drawing.Size(58, 13)
        Me.lblFacturar.TabIndex = 35
        Me.lblFacturar.Text = "Enviado  a"
        '
        'tbxFacturar
        '
        Me.tbxFacturar.Location = New System.Drawing.Point(80, 184)
        Me.tbxFacturar.MaxLength = 100
        Me.tbxFacturar.Name = "tbxFacturar"
        Me.tbxFacturar.Size = New System.Drawing.Size(322, 20)
        Me.tbxFacturar.TabIndex = 9
        '
        'lblDireccion
        '
        Me.lblDireccion.AutoSize = True
        Me.lblDireccion.Location = New System.Drawing.Point(6, 139)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(52, 13)
        Me.lblDireccion.TabIndex = 33
        Me.lblDireccion.Text = "Dirección"
        '
        'tbxDireccion
        '
        Me.tbxDireccion.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxDireccion.Location = New System.Drawing.Point(80, 133)
        Me.tbxDireccion.MaxLength = 100
        Me.tbxDireccion.Name = "tbxDireccion"
        Me.tbxDireccion.ReadOnly = True
        Me.tbxDireccion.Size = New System.Drawing.Size(322, 20)
        Me.tbxDireccion.TabIndex = 6
        '
        'lblContacto
        '
        Me.lblContacto.AutoSize = True
        Me.lblContacto.Location = New System.Drawing.Point(6, 164)
        Me.lblContacto.Name = "lblContacto"
        Me.lblContacto.Size = New System.Drawing.Size(50, 13)
        Me.lblContacto.TabIndex = 31
        Me.lblContacto.Text = "Contacto"
        '
        'grpPrecios
        '
        Me.grpPrecios.Controls.Add(Me.btnCambio)
        Me.grpPrecios.Controls.Add(Me.tbxPExpress)
        Me.grpPrecios.Controls.Add(Me.tbxPNormal)
        Me.grpPrecios.Controls.Add(Me.lblPExpress)
        Me.grpPrecios.Controls.Add(Me.lblPNormal)
        Me.grpPrecios.Location = New System.Drawing.Point(555, 228)
        Me.grpPrecios.Name = "grpPrecios"
        Me.grpPrecios.Size = New System.Drawing.Size(183, 90)
        Me.grpPrecios.TabIndex = 16
        Me.grpPrecios.TabStop = False
        Me.grpPrecios.Text = "Precios"
        Me.grpPrecios.Visible = False
        '
        'btnCambio
        '
        Me.btnCambio.Enabled = False
        Me.btnCambio.Location = New System.Drawing.Point(301, 18)
        Me.btnCambio.Name = "btnCambio"
        Me.btnCambio.Size = New System.Drawing.Size(75, 23)
        Me.btnCambio.TabIndex = 39
        Me.btnCambio.Text = "Cambio"
        Me.btnCambio.UseVisualStyleBackColor = True
        '
        'tbxPExpress
        '
        Me.tbxPExpress.BackColor = System.Drawing.SystemColors.Window
        Me.tbxPExpress.Location = New System.Drawing.Point(75, 48)
        Me.tbxPExpress.MaxLength = 50
        Me.tbxPExpress.Name = "tbxPExpress"
        Me.tbxPExpress.ReadOnly = True
        Me.tbxPExpress.Size = New System.Drawing.Size(72, 20)
        Me.tbxPExpress.TabIndex = 17
        '
        'tbxPNormal
        '
        Me.tbxPNormal.BackColor = System.Drawing.SystemColors.Window
        Me.tbxPNormal.Location = New System.Drawing.Point(75, 20)
        Me.tbxPNormal.MaxLength = 50
        Me.tbxPNormal.Name = "tbxPNormal"
        Me.tbxPNormal.ReadOnly = True
        Me.tbxPNormal.Size = New System.Drawing.Size(64, 20)
        Me.tbxPNormal.TabIndex = 16
        '
        'lblPExpress
        '
        Me.lblPExpress.AutoSize = True
        Me.lblPExpress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPExpress.Location = New System.Drawing.Point(16, 51)
        Me.lblPExpress.Name = "lblPExpress"
        Me.lblPExpress.Size = New System.Drawing.Size(53, 13)
        Me.lblPExpress.TabIndex = 38
        Me.lblPExpress.Text = "Express $"
        '
        'lblPNormal
        '
        Me.lblPNormal.AutoSize = True
        Me.lblPNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPNormal.Location = New System.Drawing.Point(16, 23)
        Me.lblPNormal.Name = "lblPNormal"
        Me.lblPNormal.Size = New System.Drawing.Size(52, 13)
        Me.lblPNormal.TabIndex = 37
        Me.lblPNormal.Text = "Normal  $"
        '
        'dtpFechaEmision
        '
        Me.dtpFechaEmision.CausesValidation = False
        Me.dtpFechaEmision.CustomFormat = "dd/MM/yyyy HH:mm"
        Me.dtpFechaEmision.Enabled = False
        Me.dtpFechaEmision.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFechaEmision.Location = New System.Drawing.Point(137, 12)
        Me.dtpFechaEmision.Name = "dtpFechaEmision"
        Me.dtpFechaEmision.Size = New System.Drawing.Size(126, 20)
        Me.dtpFechaEmision.TabIndex = 5
        '
        'tbxContacto
        '
        Me.tbxContacto.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxContacto.Location = New System.Drawing.Point(80, 158)
        Me.tbxContacto.MaxLength = 100
        Me.tbxContacto.Name = "tbxContacto"
        Me.tbxContacto.ReadOnly = True
        Me.tbxContacto.Size = New System.Drawing.Size(322, 20)
        Me.tbxContacto.TabIndex = 7
        '
        'lblFecha
        '
        Me.lblFecha.AutoSize = True
        Me.lblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Location = New System.Drawing.Point(6, 16)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(125, 13)
        Me.lblFecha.TabIndex = 18
        Me.lblFecha.Text = "Fecha y hora  de emisión"
        '
        'tbxCodRut
        '
        Me.tbxCodRut.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxCodRut.Location = New System.Drawing.Point(80, 106)
        Me.tbxCodRut.MaxLength = 12
        Me.tbxCodRut.Name = "tbxCodRut"
        Me.tbxCodRut.ReadOnly = True
        Me.tbxCodRut.Size = New System.Drawing.Size(71, 20)
        Me.tbxCodRut.TabIndex = 4
        Me.tbxCodRut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRutCliente
        '
        Me.lblRutCliente.AutoSize = True
        Me.lblRutCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRutCliente.Location = New System.Drawing.Point(6, 110)
        Me.lblRutCliente.Name = "lblRutCliente"
        Me.lblRutCliente.Size = New System.Drawing.Size(59, 13)
        Me.lblRutCliente.TabIndex = 15
        Me.lblRutCliente.Text = "Rut Cliente"
        '
        'tbxRazonSocial
        '
        Me.tbxRazonSocial.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxRazonSocial.Location = New System.Drawing.Point(157, 106)
        Me.tbxRazonSocial.MaxLength = 10
        Me.tbxRazonSocial.Name = "tbxRazonSocial"
        Me.tbxRazonSocial.ReadOnly = True
        Me.tbxRazonSocial.Size = New System.Drawing.Size(245, 20)
        Me.tbxRazonSocial.TabIndex = 5
        Me.tbxRazonSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbpDetalle
        '
        Me.tbpDetalle.Controls.Add(Me.grpDetalle)
        Me.tbpDetalle.Location = New System.Drawing.Point(4, 22)
        Me.tbpDetalle.Name = "tbpDetalle"
        Me.tbpDetalle.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpDetalle.Size = New System.Drawing.Size(807, 500)
        Me.tbpDetalle.TabIndex = 1
        Me.tbpDetalle.Text = "Detalle"
        Me.tbpDetalle.UseVisualStyleBackColor = True
        '
        'grpDetalle
        '
        Me.grpDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDetalle.Controls.Add(Me.tbxObservacion)
        Me.grpDetalle.Controls.Add(Me.lblObservacion)
        Me.grpDetalle.Controls.Add(Me.dtgPrincipal)
        Me.grpDetalle.Enabled = False
        Me.grpDetalle.Location = New System.Drawing.Point(-4, -19)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(811, 532)
        Me.grpDetalle.TabIndex = 10
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Detalles Guía"
        '
        'tbxObservacion
        '
        Me.tbxObservacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxObservacion.Location = New System.Drawing.Point(83, 406)
        Me.tbxObservacion.MaxLength = 300
        Me.tbxObservacion.Multiline = True
        Me.tbxObservacion.Name = "tbxObservacion"
        Me.tbxObservacion.Size = New System.Drawing.Size(699, 99)
        Me.tbxObservacion.TabIndex = 116
        '
        'lblObservacion
        '
        Me.lblObservacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblObservacion.AutoSize = True
        Me.lblObservacion.Location = New System.Drawing.Point(10, 409)
        Me.lblObservacion.Name = "lblObservacion"
        Me.lblObservacion.Size = New System.Drawing.Size(67, 13)
        Me.lblObservacion.TabIndex = 115
        Me.lblObservacion.Text = "Observación"
        '
        'tbxCantidad
        '
        Me.tbxCantidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxCantidad.BackColor = System.Drawing.SystemColors.Window
        Me.tbxCantidad.Location = New System.Drawing.Point(367, 583)
        Me.tbxCantidad.MaxLength = 10
        Me.tbxCantidad.Name = "tbxCantidad"
        Me.tbxCantidad.ReadOnly = True
        Me.tbxCantidad.Size = New System.Drawing.Size(71, 20)
        Me.tbxCantidad.TabIndex = 25
        Me.tbxCantidad.TabStop = False
        Me.tbxCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalCantidad
        '
        Me.lblTotalCantidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalCantidad.AutoSize = True
        Me.lblTotalCantidad.Location = New System.Drawing.Point(265, 586)
        Me.lblTotalCantidad.Name = "lblTotalCantidad"
        Me.lblTotalCantidad.Size = New System.Drawing.Size(76, 13)
        Me.lblTotalCantidad.TabIndex = 113
        Me.lblTotalCantidad.Text = "Total Cantidad"
        '
        'tbxTotalPrecio
        '
        Me.tbxTotalPrecio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxTotalPrecio.BackColor = System.Drawing.SystemColors.Window
        Me.tbxTotalPrecio.Location = New System.Drawing.Point(155, 583)
        Me.tbxTotalPrecio.MaxLength = 10
        Me.tbxTotalPrecio.Name = "tbxTotalPrecio"
        Me.tbxTotalPrecio.ReadOnly = True
        Me.tbxTotalPrecio.Size = New System.Drawing.Size(71, 20)
        Me.tbxTotalPrecio.TabIndex = 24
        Me.tbxTotalPrecio.TabStop = False
        Me.tbxTotalPrecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(53, 586)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 13)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "Total Precio"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNuevo})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(826, 25)
        Me.ToolStrip1.TabIndex = 119
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnNuevo
        '
        Me.btnNuevo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNuevo.Image = My.Resources.Resources.documents_32
        Me.btnNuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(23, 22)
        Me.btnNuevo.Text = "Nuevo"
        '
        'Frm_Orden_Trabajo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 644)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.tbxTotalPrecio)
        Me.Controls.Add(Me.tclPrincipal)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnGrabar)
        Me.Controls.Add(Me.tbxCantidad)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.lblTotalCantidad)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Orden_Trabajo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "31"
        Me.Text = "Orden de trabajo"
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.tclPrincipal.ResumeLayout(False)
        Me.tbpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpFlete.ResumeLayout(False)
        Me.grpFlete.PerformLayout()
        Me.grpCondicionVenta.ResumeLayout(False)
        Me.grpCondicionVenta.PerformLayout()
        Me.grpPrecios.ResumeLayout(False)
        Me.grpPrecios.PerformLayout()
        Me.tbpDetalle.ResumeLayout(False)
        Me.grpDetalle.ResumeLayout(False)
        Me.grpDetalle.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents staLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents staProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents tclPrincipal As System.Windows.Forms.TabControl
    Friend WithEvents tbpEncabezado As System.Windows.Forms.TabPage
    Friend WithEvents grpEncabezado As System.Windows.Forms.GroupBox
    Friend WithEvents grpCondicionVenta As System.Windows.Forms.GroupBox
    Friend WithEvents tbxDocumentado As System.Windows.Forms.TextBox
    Friend WithEvents tbxContado As System.Windows.Forms.TextBox
    Friend WithEvents lblDocumentado As System.Windows.Forms.Label
    Friend WithEvents lblContado As System.Windows.Forms.Label
    Friend WithEvents tbxFacRut As System.Windows.Forms.TextBox
    Friend WithEvents lblFacRut As System.Windows.Forms.Label
    Friend WithEvents lblFacturar As System.Windows.Forms.Label
    Friend WithEvents tbxFacturar As System.Windows.Forms.TextBox
    Friend WithEvents lblDireccion As System.Windows.Forms.Label
    Friend WithEvents tbxDireccion As System.Windows.Forms.TextBox
    Friend WithEvents lblContacto As System.Windows.Forms.Label
    Friend WithEvents grpPrecios As System.Windows.Forms.GroupBox
    Friend WithEvents btnCambio As System.Windows.Forms.Button
    Friend WithEvents tbxPExpress As System.Windows.Forms.TextBox
    Friend WithEvents tbxPNormal As System.Windows.Forms.TextBox
    Friend WithEvents lblPExpress As System.Windows.Forms.Label
    Friend WithEvents lblPNormal As System.Windows.Forms.Label
    Friend WithEvents tbxNGuia As System.Windows.Forms.TextBox
    Friend WithEvents lblNGuia As System.Windows.Forms.Label
    Friend WithEvents dtpFechaEmision As System.Windows.Forms.DateTimePicker
    Friend WithEvents tbxContacto As System.Windows.Forms.TextBox
    Friend WithEvents lblFecha As System.Windows.Forms.Label
    Friend WithEvents tbxCodRut As System.Windows.Forms.TextBox
    Friend WithEvents lblRutCliente As System.Windows.Forms.Label
    Friend WithEvents tbxRazonSocial As System.Windows.Forms.TextBox
    Friend WithEvents tbpDetalle As System.Windows.Forms.TabPage
    Friend WithEvents grpDetalle As System.Windows.Forms.GroupBox
    Friend WithEvents tbxCtaCte As System.Windows.Forms.TextBox
    Friend WithEvents lblCtaCte As System.Windows.Forms.Label
    Friend WithEvents lblTipoServicio As System.Windows.Forms.Label
    Friend WithEvents ddlEstadoServicio As System.Windows.Forms.ComboBox
    Friend WithEvents ddlDespachar As System.Windows.Forms.ComboBox
    Friend WithEvents lblDespachar As System.Windows.Forms.Label
    Friend WithEvents grpFlete As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbxFleteDireccion As System.Windows.Forms.TextBox
    Friend WithEvents tbxFleteValor As System.Windows.Forms.TextBox
    Friend WithEvents lblValorFlete As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbxValorAd3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbxValorAd2 As System.Windows.Forms.TextBox
    Friend WithEvents tbxValorAd1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbxCantidad As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalCantidad As System.Windows.Forms.Label
    Friend WithEvents lblTelefono As System.Windows.Forms.Label
    Friend WithEvents tbxTelefono As System.Windows.Forms.TextBox
    Friend WithEvents lblObservacion As System.Windows.Forms.Label
    Friend WithEvents tbxObservacion As System.Windows.Forms.TextBox
    Friend WithEvents ddlVendedor As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbxTotalPrecio As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRangoClienteDesde As System.Windows.Forms.Button
    Friend WithEvents tbxFechaCompromiso As System.Windows.Forms.TextBox
    Friend WithEvents tbxRecFechaEmision As System.Windows.Forms.TextBox
    Friend WithEvents lblFechaCompromiso As System.Windows.Forms.Label
    Friend WithEvents tbxNroOrden As System.Windows.Forms.TextBox
    Friend WithEvents lblNroOrden As System.Windows.Forms.Label
    Friend WithEvents dtgPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents tbDocRef As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnAyudaOT As System.Windows.Forms.Button
End Class
