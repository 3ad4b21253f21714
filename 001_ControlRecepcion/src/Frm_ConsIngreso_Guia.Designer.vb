<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ConsIngreso_Guia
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
        Me.chkEstado = New System.Windows.Forms.CheckBox()
        Me.grpEstadoGuia = New System.Windows.Forms.GroupBox()
        Me.ddlEstado = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkFechaCompromiso = New System.Windows.Forms.CheckBox()
        Me.chkFechaEmision = New System.Windows.Forms.CheckBox()
        Me.chkRangoGuia = New System.Windows.Forms.CheckBox()
        Me.chkRangoCliente = New System.Windows.Forms.CheckBox()
        Me.grpRut = New System.Windows.Forms.GroupBox()
        Me.btnRangoClienteDesde = New System.Windows.Forms.Button()
        Me.btnRangoClienteHasta = New System.Windows.Forms.Button()
        Me.tbxRutHasta = New System.Windows.Forms.TextBox()
        Me.lblHasta = New System.Windows.Forms.Label()
        Me.tbxRutDesde = New System.Windows.Forms.TextBox()
        Me.lblRutCliente = New System.Windows.Forms.Label()
        Me.grpRangosGuias = New System.Windows.Forms.GroupBox()
        Me.btnRangoGuiaDesde = New System.Windows.Forms.Button()
        Me.btnRangoGuiaHasta = New System.Windows.Forms.Button()
        Me.tbxFinal = New System.Windows.Forms.TextBox()
        Me.tbxInicio = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grpFecha = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpFemisionHasta = New System.Windows.Forms.DateTimePicker()
        Me.dtpFemisionDesde = New System.Windows.Forms.DateTimePicker()
        Me.grpFechaCompromiso = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpFCompromisoHasta = New System.Windows.Forms.DateTimePicker()
        Me.dtpFCompromisoDesde = New System.Windows.Forms.DateTimePicker()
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
        Me.grpEstadoGuia.SuspendLayout()
        Me.grpRut.SuspendLayout()
        Me.grpRangosGuias.SuspendLayout()
        Me.grpFecha.SuspendLayout()
        Me.grpFechaCompromiso.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 468)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(973, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(958, 17)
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
        Me.grpDetalle.Location = New System.Drawing.Point(12, 152)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(944, 262)
        Me.grpDetalle.TabIndex = 21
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
        Me.dtgPrincipal.Size = New System.Drawing.Size(929, 230)
        Me.dtgPrincipal.TabIndex = 22
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(716, 420)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(83, 39)
        Me.btnCancelar.TabIndex = 25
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
        Me.grpEncabezado.Controls.Add(Me.chkEstado)
        Me.grpEncabezado.Controls.Add(Me.grpEstadoGuia)
        Me.grpEncabezado.Controls.Add(Me.chkFechaCompromiso)
        Me.grpEncabezado.Controls.Add(Me.chkFechaEmision)
        Me.grpEncabezado.Controls.Add(Me.chkRangoGuia)
        Me.grpEncabezado.Controls.Add(Me.chkRangoCliente)
        Me.grpEncabezado.Controls.Add(Me.grpRut)
        Me.grpEncabezado.Controls.Add(Me.grpRangosGuias)
        Me.grpEncabezado.Controls.Add(Me.grpFecha)
        Me.grpEncabezado.Controls.Add(Me.grpFechaCompromiso)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 28)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(944, 125)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Búsqueda"
        '
        'chkEstado
        '
        Me.chkEstado.AutoSize = True
        Me.chkEstado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkEstado.Location = New System.Drawing.Point(704, 12)
        Me.chkEstado.Name = "chkEstado"
        Me.chkEstado.Size = New System.Drawing.Size(59, 17)
        Me.chkEstado.TabIndex = 18
        Me.chkEstado.Text = "Estado"
        Me.chkEstado.UseVisualStyleBackColor = True
        '
        'grpEstadoGuia
        '
        Me.grpEstadoGuia.Controls.Add(Me.ddlEstado)
        Me.grpEstadoGuia.Controls.Add(Me.Label7)
        Me.grpEstadoGuia.Location = New System.Drawing.Point(702, 34)
        Me.grpEstadoGuia.Name = "grpEstadoGuia"
        Me.grpEstadoGuia.Size = New System.Drawing.Size(207, 74)
        Me.grpEstadoGuia.TabIndex = 19
        Me.grpEstadoGuia.TabStop = False
        Me.grpEstadoGuia.Text = "Estado"
        '
        'ddlEstado
        '
        Me.ddlEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlEstado.FormattingEnabled = True
        Me.ddlEstado.Items.AddRange(New Object() {"Todas", "Programada Incompleta", "Programada Completa", "Sin Programar", ""})
        Me.ddlEstado.Location = New System.Drawing.Point(79, 28)
        Me.ddlEstado.Name = "ddlEstado"
        Me.ddlEstado.Size = New System.Drawing.Size(100, 21)
        Me.ddlEstado.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "Estado Guía"
        '
        'chkFechaCompromiso
        '
        Me.chkFechaCompromiso.AutoSize = True
        Me.chkFechaCompromiso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFechaCompromiso.Location = New System.Drawing.Point(518, 12)
        Me.chkFechaCompromiso.Name = "chkFechaCompromiso"
        Me.chkFechaCompromiso.Size = New System.Drawing.Size(116, 17)
        Me.chkFechaCompromiso.TabIndex = 14
        Me.chkFechaCompromiso.Text = "Fecha Compromiso"
        Me.chkFechaCompromiso.UseVisualStyleBackColor = True
        '
        'chkFechaEmision
        '
        Me.chkFechaEmision.AutoSize = True
        Me.chkFechaEmision.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFechaEmision.Location = New System.Drawing.Point(334, 12)
        Me.chkFechaEmision.Name = "chkFechaEmision"
        Me.chkFechaEmision.Size = New System.Drawing.Size(95, 17)
        Me.chkFechaEmision.TabIndex = 10
        Me.chkFechaEmision.Text = "Fecha Emisión"
        Me.chkFechaEmision.UseVisualStyleBackColor = True
        '
        'chkRangoGuia
        '
        Me.chkRangoGuia.AutoSize = True
        Me.chkRangoGuia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRangoGuia.Location = New System.Drawing.Point(170, 12)
        Me.chkRangoGuia.Name = "chkRangoGuia"
        Me.chkRangoGuia.Size = New System.Drawing.Size(105, 17)
        Me.chkRangoGuia.TabIndex = 6
        Me.chkRangoGuia.Text = "Rango de Guías"
        Me.chkRangoGuia.UseVisualStyleBackColor = True
        '
        'chkRangoCliente
        '
        Me.chkRangoCliente.AutoSize = True
        Me.chkRangoCliente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRangoCliente.Location = New System.Drawing.Point(9, 12)
        Me.chkRangoCliente.Name = "chkRangoCliente"
        Me.chkRangoCliente.Size = New System.Drawing.Size(116, 17)
        Me.chkRangoCliente.TabIndex = 2
        Me.chkRangoCliente.Text = "Rango por Clientes"
        Me.chkRangoCliente.UseVisualStyleBackColor = True
        '
        'grpRut
        '
        Me.grpRut.Controls.Add(Me.btnRangoClienteDesde)
        Me.grpRut.Controls.Add(Me.btnRangoClienteHasta)
        Me.grpRut.Controls.Add(Me.tbxRutHasta)
        Me.grpRut.Controls.Add(Me.lblHasta)
        Me.grpRut.Controls.Add(Me.tbxRutDesde)
        Me.grpRut.Controls.Add(Me.lblRutCliente)
        Me.grpRut.Location = New System.Drawing.Point(7, 35)
        Me.grpRut.Name = "grpRut"
        Me.grpRut.Size = New System.Drawing.Size(157, 74)
        Me.grpRut.TabIndex = 3
        Me.grpRut.TabStop = False
        Me.grpRut.Text = "Rangos de Clientes"
        '
        'btnRangoClienteDesde
        '
        Me.btnRangoClienteDesde.Location = New System.Drawing.Point(129, 15)
        Me.btnRangoClienteDesde.Name = "btnRangoClienteDesde"
        Me.btnRangoClienteDesde.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoClienteDesde.TabIndex = 117
        Me.btnRangoClienteDesde.TabStop = False
        Me.btnRangoClienteDesde.Text = "..."
        Me.btnRangoClienteDesde.UseVisualStyleBackColor = True
        '
        'btnRangoClienteHasta
        '
        Me.btnRangoClienteHasta.Location = New System.Drawing.Point(129, 40)
        Me.btnRangoClienteHasta.Name = "btnRangoClienteHasta"
        Me.btnRangoClienteHasta.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoClienteHasta.TabIndex = 116
        Me.btnRangoClienteHasta.TabStop = False
        Me.btnRangoClienteHasta.Text = "..."
        Me.btnRangoClienteHasta.UseVisualStyleBackColor = True
        '
        'tbxRutHasta
        '
        Me.tbxRutHasta.Location = New System.Drawing.Point(56, 40)
        Me.tbxRutHasta.MaxLength = 12
        Me.tbxRutHasta.Name = "tbxRutHasta"
        Me.tbxRutHasta.Size = New System.Drawing.Size(71, 20)
        Me.tbxRutHasta.TabIndex = 5
        Me.tbxRutHasta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'tbxRutDesde
        '
        Me.tbxRutDesde.Location = New System.Drawing.Point(56, 16)
        Me.tbxRutDesde.MaxLength = 12
        Me.tbxRutDesde.Name = "tbxRutDesde"
        Me.tbxRutDesde.Size = New System.Drawing.Size(71, 20)
        Me.tbxRutDesde.TabIndex = 4
        Me.tbxRutDesde.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'grpRangosGuias
        '
        Me.grpRangosGuias.Controls.Add(Me.btnRangoGuiaDesde)
        Me.grpRangosGuias.Controls.Add(Me.btnRangoGuiaHasta)
        Me.grpRangosGuias.Controls.Add(Me.tbxFinal)
        Me.grpRangosGuias.Controls.Add(Me.tbxInicio)
        Me.grpRangosGuias.Controls.Add(Me.Label3)
        Me.grpRangosGuias.Controls.Add(Me.Label4)
        Me.grpRangosGuias.Location = New System.Drawing.Point(168, 35)
        Me.grpRangosGuias.Name = "grpRangosGuias"
        Me.grpRangosGuias.Size = New System.Drawing.Size(158, 74)
        Me.grpRangosGuias.TabIndex = 7
        Me.grpRangosGuias.TabStop = False
        Me.grpRangosGuias.Text = "Rangos de Guías"
        '
        'btnRangoGuiaDesde
        '
        Me.btnRangoGuiaDesde.Location = New System.Drawing.Point(127, 15)
        Me.btnRangoGuiaDesde.Name = "btnRangoGuiaDesde"
        Me.btnRangoGuiaDesde.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoGuiaDesde.TabIndex = 119
        Me.btnRangoGuiaDesde.TabStop = False
        Me.btnRangoGuiaDesde.Text = "..."
        Me.btnRangoGuiaDesde.UseVisualStyleBackColor = True
        '
        'btnRangoGuiaHasta
        '
        Me.btnRangoGuiaHasta.Location = New System.Drawing.Point(127, 40)
        Me.btnRangoGuiaHasta.Name = "btnRangoGuiaHasta"
        Me.btnRangoGuiaHasta.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoGuiaHasta.TabIndex = 118
        Me.btnRangoGuiaHasta.TabStop = False
        Me.btnRangoGuiaHasta.Text = "..."
        Me.btnRangoGuiaHasta.UseVisualStyleBackColor = True
        '
        'tbxFinal
        '
        Me.tbxFinal.BackColor = System.Drawing.SystemColors.Window
        Me.tbxFinal.Location = New System.Drawing.Point(53, 41)
        Me.tbxFinal.MaxLength = 10
        Me.tbxFinal.Name = "tbxFinal"
        Me.tbxFinal.Size = New System.Drawing.Size(71, 20)
        Me.tbxFinal.TabIndex = 9
        Me.tbxFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxInicio
        '
        Me.tbxInicio.BackColor = System.Drawing.SystemColors.Window
        Me.tbxInicio.Location = New System.Drawing.Point(53, 15)
        Me.tbxInicio.MaxLength = 10
        Me.tbxInicio.Name = "tbxInicio"
        Me.tbxInicio.Size = New System.Drawing.Size(71, 20)
        Me.tbxInicio.TabIndex = 8
        Me.tbxInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Inicio"
        '
        'grpFecha
        '
        Me.grpFecha.Controls.Add(Me.Label1)
        Me.grpFecha.Controls.Add(Me.Label2)
        Me.grpFecha.Controls.Add(Me.dtpFemisionHasta)
        Me.grpFecha.Controls.Add(Me.dtpFemisionDesde)
        Me.grpFecha.Location = New System.Drawing.Point(332, 35)
        Me.grpFecha.Name = "grpFecha"
        Me.grpFecha.Size = New System.Drawing.Size(165, 74)
        Me.grpFecha.TabIndex = 11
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
        Me.dtpFemisionHasta.Location = New System.Drawing.Point(62, 41)
        Me.dtpFemisionHasta.Name = "dtpFemisionHasta"
        Me.dtpFemisionHasta.ShowUpDown = True
        Me.dtpFemisionHasta.Size = New System.Drawing.Size(97, 20)
        Me.dtpFemisionHasta.TabIndex = 13
        '
        'dtpFemisionDesde
        '
        Me.dtpFemisionDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFemisionDesde.Location = New System.Drawing.Point(62, 15)
        Me.dtpFemisionDesde.Name = "dtpFemisionDesde"
        Me.dtpFemisionDesde.ShowUpDown = True
        Me.dtpFemisionDesde.Size = New System.Drawing.Size(97, 20)
        Me.dtpFemisionDesde.TabIndex = 12
        '
        'grpFechaCompromiso
        '
        Me.grpFechaCompromiso.Controls.Add(Me.Label5)
        Me.grpFechaCompromiso.Controls.Add(Me.Label6)
        Me.grpFechaCompromiso.Controls.Add(Me.dtpFCompromisoHasta)
        Me.grpFechaCompromiso.Controls.Add(Me.dtpFCompromisoDesde)
        Me.grpFechaCompromiso.Location = New System.Drawing.Point(516, 35)
        Me.grpFechaCompromiso.Name = "grpFechaCompromiso"
        Me.grpFechaCompromiso.Size = New System.Drawing.Size(166, 74)
        Me.grpFechaCompromiso.TabIndex = 15
        Me.grpFechaCompromiso.TabStop = False
        Me.grpFechaCompromiso.Text = "Fecha Compromiso"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Hasta"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Desde"
        '
        'dtpFCompromisoHasta
        '
        Me.dtpFCompromisoHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFCompromisoHasta.Location = New System.Drawing.Point(60, 41)
        Me.dtpFCompromisoHasta.Name = "dtpFCompromisoHasta"
        Me.dtpFCompromisoHasta.ShowUpDown = True
        Me.dtpFCompromisoHasta.Size = New System.Drawing.Size(97, 20)
        Me.dtpFCompromisoHasta.TabIndex = 17
        '
        'dtpFCompromisoDesde
        '
        Me.dtpFCompromisoDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFCompromisoDesde.Location = New System.Drawing.Point(60, 16)
        Me.dtpFCompromisoDesde.Name = "dtpFCompromisoDesde"
        Me.dtpFCompromisoDesde.ShowUpDown = True
        Me.dtpFCompromisoDesde.Size = New System.Drawing.Size(97, 20)
        Me.dtpFCompromisoDesde.TabIndex = 16
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNuevo, Me.btnEliminar, Me.ddlReporte, Me.btnImprimir})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(973, 25)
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
        Me.ddlReporte.AutoSize = False
        Me.ddlReporte.CausesValidation = False
        Me.ddlReporte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlReporte.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ddlReporte.Items.AddRange(New Object() {"Resumido", "Detallado"})
        Me.ddlReporte.Name = "ddlReporte"
        Me.ddlReporte.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ddlReporte.Size = New System.Drawing.Size(121, 23)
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
        Me.btnLimpiar.Location = New System.Drawing.Point(607, 420)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(97, 38)
        Me.btnLimpiar.TabIndex = 24
        Me.btnLimpiar.Text = "Limpiar"
        Me.btnLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar.UseVisualStyleBackColor = True
        '
        'btnBusqueda
        '
        Me.btnBusqueda.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnBusqueda.Image = My.Resources.Resources.Buscar
        Me.btnBusqueda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBusqueda.Location = New System.Drawing.Point(505, 420)
        Me.btnBusqueda.Name = "btnBusqueda"
        Me.btnBusqueda.Size = New System.Drawing.Size(88, 39)
        Me.btnBusqueda.TabIndex = 23
        Me.btnBusqueda.Text = "Buscar"
        Me.btnBusqueda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBusqueda.UseVisualStyleBackColor = True
        '
        'Frm_ConsIngreso_Guia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 490)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnBusqueda)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_ConsIngreso_Guia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta de Guías"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        Me.grpEstadoGuia.ResumeLayout(False)
        Me.grpEstadoGuia.PerformLayout()
        Me.grpRut.ResumeLayout(False)
        Me.grpRut.PerformLayout()
        Me.grpRangosGuias.ResumeLayout(False)
        Me.grpRangosGuias.PerformLayout()
        Me.grpFecha.ResumeLayout(False)
        Me.grpFecha.PerformLayout()
        Me.grpFechaCompromiso.ResumeLayout(False)
        Me.grpFechaCompromiso.PerformLayout()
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
    Friend WithEvents grpFechaCompromiso As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpFCompromisoHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFCompromisoDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpRangosGuias As System.Windows.Forms.GroupBox
    Friend WithEvents tbxFinal As System.Windows.Forms.TextBox
    Friend WithEvents tbxInicio As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ddlEstado As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents btnBusqueda As System.Windows.Forms.Button
    Friend WithEvents grpRut As System.Windows.Forms.GroupBox
    Friend WithEvents tbxRutDesde As System.Windows.Forms.TextBox
    Friend WithEvents lblRutCliente As System.Windows.Forms.Label
    Friend WithEvents tbxRutHasta As System.Windows.Forms.TextBox
    Friend WithEvents lblHasta As System.Windows.Forms.Label
    Friend WithEvents ddlReporte As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents chkRangoCliente As System.Windows.Forms.CheckBox
    Friend WithEvents chkRangoGuia As System.Windows.Forms.CheckBox
    Friend WithEvents chkFechaEmision As System.Windows.Forms.CheckBox
    Friend WithEvents chkFechaCompromiso As System.Windows.Forms.CheckBox
    Friend WithEvents grpEstadoGuia As System.Windows.Forms.GroupBox
    Friend WithEvents chkEstado As System.Windows.Forms.CheckBox
    Friend WithEvents btnRangoClienteHasta As System.Windows.Forms.Button
    Friend WithEvents btnRangoClienteDesde As System.Windows.Forms.Button
    Friend WithEvents btnRangoGuiaDesde As System.Windows.Forms.Button
    Friend WithEvents btnRangoGuiaHasta As System.Windows.Forms.Button
End Class
