<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Ingreso_Guia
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
        Me.chkRechazo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COD_COMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id_Producto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.servicio = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PaServicioSelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtsODBC = New Control_Recepcion.dtsODBC()
        Me.cmsEliminar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsEliminarDet = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnGrabar = New System.Windows.Forms.Button()
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpEncabezado = New System.Windows.Forms.GroupBox()
        Me.tbxNGuia = New System.Windows.Forms.TextBox()
        Me.lblNGuia = New System.Windows.Forms.Label()
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker()
        Me.tbxGlosa = New System.Windows.Forms.TextBox()
        Me.lblGlosa = New System.Windows.Forms.Label()
        Me.dtpFechaCompromiso = New System.Windows.Forms.DateTimePicker()
        Me.lblFechaCompromiso = New System.Windows.Forms.Label()
        Me.tbxDocRef = New System.Windows.Forms.TextBox()
        Me.lblDocReferencia = New System.Windows.Forms.Label()
        Me.lblFecha = New System.Windows.Forms.Label()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.tbxCodRut = New System.Windows.Forms.TextBox()
        Me.lblRutCliente = New System.Windows.Forms.Label()
        Me.tbxRazonSocial = New System.Windows.Forms.TextBox()
        Me.lblTotalCantidad = New System.Windows.Forms.Label()
        Me.tbxCantidad = New System.Windows.Forms.TextBox()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnNuevo = New System.Windows.Forms.ToolStripButton()
        Me.PaServicio_SelTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paServicio_SelTableAdapter()
        Me.Status.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaServicioSelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtsODBC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsEliminar.SuspendLayout()
        Me.grpEncabezado.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 469)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(662, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(647, 17)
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
        Me.grpDetalle.Enabled = False
        Me.grpDetalle.Location = New System.Drawing.Point(9, 158)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(634, 258)
        Me.grpDetalle.TabIndex = 7
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Detalles Guía"
        '
        'dtgPrincipal
        '
        Me.dtgPrincipal.AllowUserToAddRows = False
        Me.dtgPrincipal.AllowUserToDeleteRows = False
        Me.dtgPrincipal.AllowUserToResizeColumns = False
        Me.dtgPrincipal.AllowUserToResizeRows = False
        Me.dtgPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dtgPrincipal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chkRechazo, Me.Id, Me.COD_COMP, Me.Id_Producto, Me.Descripcion, Me.Cantidad, Me.servicio})
        Me.dtgPrincipal.ContextMenuStrip = Me.cmsEliminar
        Me.dtgPrincipal.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dtgPrincipal.Location = New System.Drawing.Point(9, 18)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowEditingIcon = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(612, 227)
        Me.dtgPrincipal.TabIndex = 8
        '
        'chkRechazo
        '
        Me.chkRechazo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.chkRechazo.FalseValue = "FALSE"
        Me.chkRechazo.HeaderText = "Rechazo"
        Me.chkRechazo.Name = "chkRechazo"
        Me.chkRechazo.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.chkRechazo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.chkRechazo.TrueValue = "TRUE"
        Me.chkRechazo.Visible = False
        '
        'Id
        '
        Me.Id.DataPropertyName = "Id"
        Me.Id.HeaderText = "Id"
        Me.Id.Name = "Id"
        Me.Id.Visible = False
        '
        'COD_COMP
        '
        Me.COD_COMP.DataPropertyName = "COD_COMP"
        Me.COD_COMP.HeaderText = "Cód. Producto"
        Me.COD_COMP.Name = "COD_COMP"
        Me.COD_COMP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.COD_COMP.Width = 110
        '
        'Id_Producto
        '
        Me.Id_Producto.DataPropertyName = "Id_Producto"
        Me.Id_Producto.HeaderText = "Id_Producto"
        Me.Id_Producto.Name = "Id_Producto"
        Me.Id_Producto.Visible = False
        '
        'Descripcion
        '
        Me.Descripcion.DataPropertyName = "Descripcion"
        Me.Descripcion.HeaderText = "Descripcion"
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Width = 290
        '
        'Cantidad
        '
        Me.Cantidad.DataPropertyName = "Cantidad"
        Me.Cantidad.HeaderText = "Cantidad"
        Me.Cantidad.Name = "Cantidad"
        Me.Cantidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cantidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Cantidad.Width = 80
        '
        'servicio
        '
        Me.servicio.DataPropertyName = "servicio"
        Me.servicio.DataSource = Me.PaServicioSelBindingSource
        Me.servicio.DisplayMember = "Descripcion"
        Me.servicio.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.servicio.HeaderText = "Servicio"
        Me.servicio.Name = "servicio"
        Me.servicio.ValueMember = "Descripcion"
        '
        'PaServicioSelBindingSource
        '
        Me.PaServicioSelBindingSource.DataMember = "paServicio_Sel"
        Me.PaServicioSelBindingSource.DataSource = Me.DtsODBC
        '
        'DtsODBC
        '
        Me.DtsODBC.DataSetName = "dtsODBC"
        Me.DtsODBC.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmsEliminar
        '
        Me.cmsEliminar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsEliminarDet})
        Me.cmsEliminar.Name = "cmsEliminar"
        Me.cmsEliminar.Size = New System.Drawing.Size(118, 26)
        '
        'cmsEliminarDet
        '
        Me.cmsEliminarDet.Name = "cmsEliminarDet"
        Me.cmsEliminarDet.Size = New System.Drawing.Size(117, 22)
        Me.cmsEliminarDet.Text = "Eliminar"
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(533, 423)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(85, 39)
        Me.btnCancelar.TabIndex = 11
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnGrabar
        '
        Me.btnGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrabar.Image = My.Resources.Resources.save_32
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(313, 423)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(90, 40)
        Me.btnGrabar.TabIndex = 9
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
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.tbxNGuia)
        Me.grpEncabezado.Controls.Add(Me.lblNGuia)
        Me.grpEncabezado.Controls.Add(Me.dtpFecha)
        Me.grpEncabezado.Controls.Add(Me.tbxGlosa)
        Me.grpEncabezado.Controls.Add(Me.lblGlosa)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaCompromiso)
        Me.grpEncabezado.Controls.Add(Me.lblFechaCompromiso)
        Me.grpEncabezado.Controls.Add(Me.tbxDocRef)
        Me.grpEncabezado.Controls.Add(Me.lblDocReferencia)
        Me.grpEncabezado.Controls.Add(Me.lblFecha)
        Me.grpEncabezado.Controls.Add(Me.btnBuscar)
        Me.grpEncabezado.Controls.Add(Me.tbxCodRut)
        Me.grpEncabezado.Controls.Add(Me.lblRutCliente)
        Me.grpEncabezado.Controls.Add(Me.tbxRazonSocial)
        Me.grpEncabezado.Location = New System.Drawing.Point(9, 28)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(634, 124)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Encabezado"
        '
        'tbxNGuia
        '
        Me.tbxNGuia.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxNGuia.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbxNGuia.Location = New System.Drawing.Point(83, 13)
        Me.tbxNGuia.MaxLength = 10
        Me.tbxNGuia.Name = "tbxNGuia"
        Me.tbxNGuia.ReadOnly = True
        Me.tbxNGuia.Size = New System.Drawing.Size(71, 20)
        Me.tbxNGuia.TabIndex = 2
        Me.tbxNGuia.TabStop = False
        Me.tbxNGuia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNGuia
        '
        Me.lblNGuia.AutoSize = True
        Me.lblNGuia.Location = New System.Drawing.Point(6, 17)
        Me.lblNGuia.Name = "lblNGuia"
        Me.lblNGuia.Size = New System.Drawing.Size(71, 13)
        Me.lblNGuia.TabIndex = 29
        Me.lblNGuia.Text = "Número Guía"
        '
        'dtpFecha
        '
        Me.dtpFecha.CustomFormat = "dd/MM/yyyy HH:mm"
        Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFecha.Location = New System.Drawing.Point(463, 13)
        Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.Size = New System.Drawing.Size(130, 20)
        Me.dtpFecha.TabIndex = 3
        '
        'tbxGlosa
        '
        Me.tbxGlosa.Location = New System.Drawing.Point(83, 92)
        Me.tbxGlosa.MaxLength = 100
        Me.tbxGlosa.Name = "tbxGlosa"
        Me.tbxGlosa.Size = New System.Drawing.Size(477, 20)
        Me.tbxGlosa.TabIndex = 6
        '
        'lblGlosa
        '
        Me.lblGlosa.AutoSize = True
        Me.lblGlosa.Location = New System.Drawing.Point(6, 96)
        Me.lblGlosa.Name = "lblGlosa"
        Me.lblGlosa.Size = New System.Drawing.Size(34, 13)
        Me.lblGlosa.TabIndex = 26
        Me.lblGlosa.Text = "Glosa"
        '
        'dtpFechaCompromiso
        '
        Me.dtpFechaCompromiso.CustomFormat = "dd/MM/yyyy HH:mm"
        Me.dtpFechaCompromiso.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFechaCompromiso.Location = New System.Drawing.Point(463, 64)
        Me.dtpFechaCompromiso.Name = "dtpFechaCompromiso"
        Me.dtpFechaCompromiso.Size = New System.Drawing.Size(130, 20)
        Me.dtpFechaCompromiso.TabIndex = 5
        '
        'lblFechaCompromiso
        '
        Me.lblFechaCompromiso.AutoSize = True
        Me.lblFechaCompromiso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFechaCompromiso.Location = New System.Drawing.Point(360, 68)
        Me.lblFechaCompromiso.Name = "lblFechaCompromiso"
        Me.lblFechaCompromiso.Size = New System.Drawing.Size(97, 13)
        Me.lblFechaCompromiso.TabIndex = 24
        Me.lblFechaCompromiso.Text = "Fecha Compromiso"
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
        Me.btnBuscar.TabStop = False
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
        Me.tbxRazonSocial.TabIndex = 2
        '
        'lblTotalCantidad
        '
        Me.lblTotalCantidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalCantidad.AutoSize = True
        Me.lblTotalCantidad.Location = New System.Drawing.Point(112, 444)
        Me.lblTotalCantidad.Name = "lblTotalCantidad"
        Me.lblTotalCantidad.Size = New System.Drawing.Size(76, 13)
        Me.lblTotalCantidad.TabIndex = 111
        Me.lblTotalCantidad.Text = "Total Cantidad"
        '
        'tbxCantidad
        '
        Me.tbxCantidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxCantidad.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxCantidad.Location = New System.Drawing.Point(194, 441)
        Me.tbxCantidad.MaxLength = 10
        Me.tbxCantidad.Name = "tbxCantidad"
        Me.tbxCantidad.ReadOnly = True
        Me.tbxCantidad.Size = New System.Drawing.Size(71, 20)
        Me.tbxCantidad.TabIndex = 112
        Me.tbxCantidad.TabStop = False
        Me.tbxCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(426, 423)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(88, 39)
        Me.btnImprimir.TabIndex = 10
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNuevo})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(662, 25)
        Me.ToolStrip1.TabIndex = 114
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
        'PaServicio_SelTableAdapter
        '
        Me.PaServicio_SelTableAdapter.ClearBeforeFill = True
        '
        'Frm_Ingreso_Guia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 491)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.tbxCantidad)
        Me.Controls.Add(Me.lblTotalCantidad)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.btnGrabar)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Ingreso_Guia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "31"
        Me.Text = "Ingreso de guía"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaServicioSelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtsODBC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsEliminar.ResumeLayout(False)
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
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents grpDetalle As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
    Friend WithEvents RAZON_SOCIAL As DataGridViewTextBoxColumn
    Friend WithEvents grpEncabezado As GroupBox
    Friend WithEvents tbxCodRut As TextBox
    Friend WithEvents lblRutCliente As Label
    Friend WithEvents tbxRazonSocial As TextBox
    Friend WithEvents btnBuscar As Button
    Friend WithEvents lblDocReferencia As Label
    Friend WithEvents tbxDocRef As TextBox
    Friend WithEvents dtpFechaCompromiso As DateTimePicker
    Friend WithEvents lblGlosa As Label
    Friend WithEvents tbxGlosa As TextBox
    Friend WithEvents dtpFecha As DateTimePicker
    Friend WithEvents lblNGuia As Label
    Friend WithEvents tbxNGuia As TextBox
    Friend WithEvents dtgPrincipal As DataGridView
    Friend WithEvents lblTotalCantidad As Label
    Friend WithEvents tbxCantidad As TextBox
    Friend WithEvents lblFechaCompromiso As Label
    Friend WithEvents lblFecha As Label
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmsEliminar As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsEliminarDet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DtsODBC As dtsODBC
    Friend WithEvents PaServicioSelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaServicio_SelTableAdapter As dtsODBCTableAdapters.paServicio_SelTableAdapter
    Friend WithEvents chkRechazo As DataGridViewCheckBoxColumn
    Friend WithEvents Id As DataGridViewTextBoxColumn
    Friend WithEvents COD_COMP As DataGridViewTextBoxColumn
    Friend WithEvents Id_Producto As DataGridViewTextBoxColumn
    Friend WithEvents Descripcion As DataGridViewTextBoxColumn
    Friend WithEvents Cantidad As DataGridViewTextBoxColumn
    Friend WithEvents servicio As DataGridViewComboBoxColumn
End Class
