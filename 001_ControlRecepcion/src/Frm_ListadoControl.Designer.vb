<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ListadoControl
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Status = New System.Windows.Forms.StatusStrip
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.grpDetalle = New System.Windows.Forms.GroupBox
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grpEncabezado = New System.Windows.Forms.GroupBox
        Me.chkMostrar = New System.Windows.Forms.CheckBox
        Me.chkEstadoGuia = New System.Windows.Forms.CheckBox
        Me.grpEstadoGuia = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ddlEstado = New System.Windows.Forms.ComboBox
        Me.chkBuscarCLiente = New System.Windows.Forms.CheckBox
        Me.chkFechaCompromiso = New System.Windows.Forms.CheckBox
        Me.chkFechaEmision = New System.Windows.Forms.CheckBox
        Me.chkRangoGuia = New System.Windows.Forms.CheckBox
        Me.grpBuscarCliente = New System.Windows.Forms.GroupBox
        Me.tbxCliente = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.grpRangosGuias = New System.Windows.Forms.GroupBox
        Me.btnBuscarRangoGuiaFinal = New System.Windows.Forms.Button
        Me.btnGuiaBuscarInicio = New System.Windows.Forms.Button
        Me.tbxFinal = New System.Windows.Forms.TextBox
        Me.tbxInicio = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.grpFecha = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpFemisionHasta = New System.Windows.Forms.DateTimePicker
        Me.dtpFemisionDesde = New System.Windows.Forms.DateTimePicker
        Me.grpFechaCompromiso = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.dtpFCompromisoHasta = New System.Windows.Forms.DateTimePicker
        Me.dtpFCompromisoDesde = New System.Windows.Forms.DateTimePicker
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnBuscar = New System.Windows.Forms.Button
        Me.btnLimpiar1 = New System.Windows.Forms.Button
        Me.Status.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        Me.grpEstadoGuia.SuspendLayout()
        Me.grpBuscarCliente.SuspendLayout()
        Me.grpRangosGuias.SuspendLayout()
        Me.grpFecha.SuspendLayout()
        Me.grpFechaCompromiso.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 464)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(1028, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(1013, 17)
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
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.grpDetalle.Controls.Add(Me.dtgPrincipal)
        Me.grpDetalle.Location = New System.Drawing.Point(12, 132)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(1009, 274)
        Me.grpDetalle.TabIndex = 20
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Resultado"
        '
        'dtgPrincipal
        '
        Me.dtgPrincipal.AllowUserToAddRows = False
        Me.dtgPrincipal.AllowUserToDeleteRows = False
        Me.dtgPrincipal.AllowUserToOrderColumns = True
        Me.dtgPrincipal.AllowUserToResizeRows = False
        Me.dtgPrincipal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.dtgPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgPrincipal.Location = New System.Drawing.Point(9, 19)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(992, 241)
        Me.dtgPrincipal.TabIndex = 21
        '
        'RAZON_SOCIAL
        '
        Me.RAZON_SOCIAL.DataPropertyName = "RAZON_SOCIAL"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.RAZON_SOCIAL.DefaultCellStyle = DataGridViewCellStyle7
        Me.RAZON_SOCIAL.HeaderText = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Name = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Visible = False
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.chkMostrar)
        Me.grpEncabezado.Controls.Add(Me.chkEstadoGuia)
        Me.grpEncabezado.Controls.Add(Me.grpEstadoGuia)
        Me.grpEncabezado.Controls.Add(Me.chkBuscarCLiente)
        Me.grpEncabezado.Controls.Add(Me.chkFechaCompromiso)
        Me.grpEncabezado.Controls.Add(Me.chkFechaEmision)
        Me.grpEncabezado.Controls.Add(Me.chkRangoGuia)
        Me.grpEncabezado.Controls.Add(Me.grpBuscarCliente)
        Me.grpEncabezado.Controls.Add(Me.grpRangosGuias)
        Me.grpEncabezado.Controls.Add(Me.grpFecha)
        Me.grpEncabezado.Controls.Add(Me.grpFechaCompromiso)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 12)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(1009, 114)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Búsqueda"
        '
        'chkMostrar
        '
        Me.chkMostrar.AutoSize = True
        Me.chkMostrar.Location = New System.Drawing.Point(815, 14)
        Me.chkMostrar.Name = "chkMostrar"
        Me.chkMostrar.Size = New System.Drawing.Size(186, 17)
        Me.chkMostrar.TabIndex = 19
        Me.chkMostrar.Text = "Mostrar Solamente  SIN Programa"
        Me.chkMostrar.UseVisualStyleBackColor = True
        '
        'chkEstadoGuia
        '
        Me.chkEstadoGuia.AutoSize = True
        Me.chkEstadoGuia.Location = New System.Drawing.Point(686, 14)
        Me.chkEstadoGuia.Name = "chkEstadoGuia"
        Me.chkEstadoGuia.Size = New System.Drawing.Size(86, 17)
        Me.chkEstadoGuia.TabIndex = 17
        Me.chkEstadoGuia.Text = "Estado Guía"
        Me.chkEstadoGuia.UseVisualStyleBackColor = True
        '
        'grpEstadoGuia
        '
        Me.grpEstadoGuia.Controls.Add(Me.Label7)
        Me.grpEstadoGuia.Controls.Add(Me.ddlEstado)
        Me.grpEstadoGuia.Location = New System.Drawing.Point(691, 38)
        Me.grpEstadoGuia.Name = "grpEstadoGuia"
        Me.grpEstadoGuia.Size = New System.Drawing.Size(184, 56)
        Me.grpEstadoGuia.TabIndex = 18
        Me.grpEstadoGuia.TabStop = False
        Me.grpEstadoGuia.Text = "Estado Guía"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "Estado Guía"
        '
        'ddlEstado
        '
        Me.ddlEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlEstado.FormattingEnabled = True
        Me.ddlEstado.Items.AddRange(New Object() {"Todas", "Programada Incompleta", "Programada Completa", "Sin Programar", "Anulada"})
        Me.ddlEstado.Location = New System.Drawing.Point(79, 16)
        Me.ddlEstado.Name = "ddlEstado"
        Me.ddlEstado.Size = New System.Drawing.Size(100, 21)
        Me.ddlEstado.TabIndex = 19
        '
        'chkBuscarCLiente
        '
        Me.chkBuscarCLiente.AutoSize = True
        Me.chkBuscarCLiente.Location = New System.Drawing.Point(467, 14)
        Me.chkBuscarCLiente.Name = "chkBuscarCLiente"
        Me.chkBuscarCLiente.Size = New System.Drawing.Size(94, 17)
        Me.chkBuscarCLiente.TabIndex = 14
        Me.chkBuscarCLiente.Text = "Buscar Cliente"
        Me.chkBuscarCLiente.UseVisualStyleBackColor = True
        '
        'chkFechaCompromiso
        '
        Me.chkFechaCompromiso.AutoSize = True
        Me.chkFechaCompromiso.Location = New System.Drawing.Point(302, 14)
        Me.chkFechaCompromiso.Name = "chkFechaCompromiso"
        Me.chkFechaCompromiso.Size = New System.Drawing.Size(116, 17)
        Me.chkFechaCompromiso.TabIndex = 10
        Me.chkFechaCompromiso.Text = "Fecha Compromiso"
        Me.chkFechaCompromiso.UseVisualStyleBackColor = True
        '
        'chkFechaEmision
        '
        Me.chkFechaEmision.AutoSize = True
        Me.chkFechaEmision.Location = New System.Drawing.Point(140, 14)
        Me.chkFechaEmision.Name = "chkFechaEmision"
        Me.chkFechaEmision.Size = New System.Drawing.Size(95, 17)
        Me.chkFechaEmision.TabIndex = 6
        Me.chkFechaEmision.Text = "Fecha Emisión"
        Me.chkFechaEmision.UseVisualStyleBackColor = True
        '
        'chkRangoGuia
        '
        Me.chkRangoGuia.AutoSize = True
        Me.chkRangoGuia.Location = New System.Drawing.Point(6, 14)
        Me.chkRangoGuia.Name = "chkRangoGuia"
        Me.chkRangoGuia.Size = New System.Drawing.Size(100, 17)
        Me.chkRangoGuia.TabIndex = 2
        Me.chkRangoGuia.Text = "Rango de Guía"
        Me.chkRangoGuia.UseVisualStyleBackColor = True
        '
        'grpBuscarCliente
        '
        Me.grpBuscarCliente.Controls.Add(Me.tbxCliente)
        Me.grpBuscarCliente.Controls.Add(Me.Label8)
        Me.grpBuscarCliente.Location = New System.Drawing.Point(467, 38)
        Me.grpBuscarCliente.Name = "grpBuscarCliente"
        Me.grpBuscarCliente.Size = New System.Drawing.Size(218, 56)
        Me.grpBuscarCliente.TabIndex = 15
        Me.grpBuscarCliente.TabStop = False
        Me.grpBuscarCliente.Text = "Buscar Cliente"
        '
        'tbxCliente
        '
        Me.tbxCliente.Location = New System.Drawing.Point(91, 17)
        Me.tbxCliente.MaxLength = 50
        Me.tbxCliente.Name = "tbxCliente"
        Me.tbxCliente.Size = New System.Drawing.Size(117, 20)
        Me.tbxCliente.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Nombre Cliente"
        '
        'grpRangosGuias
        '
        Me.grpRangosGuias.Controls.Add(Me.btnBuscarRangoGuiaFinal)
        Me.grpRangosGuias.Controls.Add(Me.btnGuiaBuscarInicio)
        Me.grpRangosGuias.Controls.Add(Me.tbxFinal)
        Me.grpRangosGuias.Controls.Add(Me.tbxInicio)
        Me.grpRangosGuias.Controls.Add(Me.Label3)
        Me.grpRangosGuias.Controls.Add(Me.Label4)
        Me.grpRangosGuias.Location = New System.Drawing.Point(6, 34)
        Me.grpRangosGuias.Name = "grpRangosGuias"
        Me.grpRangosGuias.Size = New System.Drawing.Size(128, 74)
        Me.grpRangosGuias.TabIndex = 3
        Me.grpRangosGuias.TabStop = False
        Me.grpRangosGuias.Text = "Rangos de Guías"
        '
        'btnBuscarRangoGuiaFinal
        '
        Me.btnBuscarRangoGuiaFinal.Location = New System.Drawing.Point(95, 35)
        Me.btnBuscarRangoGuiaFinal.Name = "btnBuscarRangoGuiaFinal"
        Me.btnBuscarRangoGuiaFinal.Size = New System.Drawing.Size(29, 22)
        Me.btnBuscarRangoGuiaFinal.TabIndex = 37
        Me.btnBuscarRangoGuiaFinal.TabStop = False
        Me.btnBuscarRangoGuiaFinal.Text = "..."
        Me.btnBuscarRangoGuiaFinal.UseVisualStyleBackColor = True
        '
        'btnGuiaBuscarInicio
        '
        Me.btnGuiaBuscarInicio.Location = New System.Drawing.Point(95, 13)
        Me.btnGuiaBuscarInicio.Name = "btnGuiaBuscarInicio"
        Me.btnGuiaBuscarInicio.Size = New System.Drawing.Size(29, 22)
        Me.btnGuiaBuscarInicio.TabIndex = 20
        Me.btnGuiaBuscarInicio.TabStop = False
        Me.btnGuiaBuscarInicio.Text = "..."
        Me.btnGuiaBuscarInicio.UseVisualStyleBackColor = True
        '
        'tbxFinal
        '
        Me.tbxFinal.BackColor = System.Drawing.SystemColors.Window
        Me.tbxFinal.Location = New System.Drawing.Point(38, 37)
        Me.tbxFinal.MaxLength = 10
        Me.tbxFinal.Name = "tbxFinal"
        Me.tbxFinal.Size = New System.Drawing.Size(55, 20)
        Me.tbxFinal.TabIndex = 5
        Me.tbxFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxInicio
        '
        Me.tbxInicio.BackColor = System.Drawing.SystemColors.Window
        Me.tbxInicio.Location = New System.Drawing.Point(38, 14)
        Me.tbxInicio.MaxLength = 10
        Me.tbxInicio.Name = "tbxInicio"
        Me.tbxInicio.Size = New System.Drawing.Size(55, 20)
        Me.tbxInicio.TabIndex = 4
        Me.tbxInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 18)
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
        Me.grpFecha.Location = New System.Drawing.Point(140, 34)
        Me.grpFecha.Name = "grpFecha"
        Me.grpFecha.Size = New System.Drawing.Size(156, 74)
        Me.grpFecha.TabIndex = 7
        Me.grpFecha.TabStop = False
        Me.grpFecha.Text = "Fecha Emisión"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Hasta"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Desde"
        '
        'dtpFemisionHasta
        '
        Me.dtpFemisionHasta.Checked = False
        Me.dtpFemisionHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFemisionHasta.Location = New System.Drawing.Point(51, 38)
        Me.dtpFemisionHasta.Name = "dtpFemisionHasta"
        Me.dtpFemisionHasta.ShowUpDown = True
        Me.dtpFemisionHasta.Size = New System.Drawing.Size(97, 20)
        Me.dtpFemisionHasta.TabIndex = 9
        '
        'dtpFemisionDesde
        '
        Me.dtpFemisionDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFemisionDesde.Location = New System.Drawing.Point(51, 12)
        Me.dtpFemisionDesde.Name = "dtpFemisionDesde"
        Me.dtpFemisionDesde.ShowUpDown = True
        Me.dtpFemisionDesde.Size = New System.Drawing.Size(97, 20)
        Me.dtpFemisionDesde.TabIndex = 8
        '
        'grpFechaCompromiso
        '
        Me.grpFechaCompromiso.Controls.Add(Me.Label5)
        Me.grpFechaCompromiso.Controls.Add(Me.Label6)
        Me.grpFechaCompromiso.Controls.Add(Me.dtpFCompromisoHasta)
        Me.grpFechaCompromiso.Controls.Add(Me.dtpFCompromisoDesde)
        Me.grpFechaCompromiso.Location = New System.Drawing.Point(302, 34)
        Me.grpFechaCompromiso.Name = "grpFechaCompromiso"
        Me.grpFechaCompromiso.Size = New System.Drawing.Size(159, 74)
        Me.grpFechaCompromiso.TabIndex = 11
        Me.grpFechaCompromiso.TabStop = False
        Me.grpFechaCompromiso.Text = "Fecha Compromiso"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Hasta"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Desde"
        '
        'dtpFCompromisoHasta
        '
        Me.dtpFCompromisoHasta.Checked = False
        Me.dtpFCompromisoHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFCompromisoHasta.Location = New System.Drawing.Point(53, 38)
        Me.dtpFCompromisoHasta.Name = "dtpFCompromisoHasta"
        Me.dtpFCompromisoHasta.ShowUpDown = True
        Me.dtpFCompromisoHasta.Size = New System.Drawing.Size(97, 20)
        Me.dtpFCompromisoHasta.TabIndex = 13
        '
        'dtpFCompromisoDesde
        '
        Me.dtpFCompromisoDesde.Checked = False
        Me.dtpFCompromisoDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFCompromisoDesde.Location = New System.Drawing.Point(53, 12)
        Me.dtpFCompromisoDesde.Name = "dtpFCompromisoDesde"
        Me.dtpFCompromisoDesde.ShowUpDown = True
        Me.dtpFCompromisoDesde.Size = New System.Drawing.Size(97, 20)
        Me.dtpFCompromisoDesde.TabIndex = 12
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(767, 412)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(78, 40)
        Me.btnImprimir.TabIndex = 23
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
        Me.btnCancelar.Location = New System.Drawing.Point(938, 412)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(77, 40)
        Me.btnCancelar.TabIndex = 25
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBuscar.Location = New System.Drawing.Point(679, 412)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(82, 40)
        Me.btnBuscar.TabIndex = 22
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'btnLimpiar1
        '
        Me.btnLimpiar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar1.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar1.Location = New System.Drawing.Point(851, 412)
        Me.btnLimpiar1.Name = "btnLimpiar1"
        Me.btnLimpiar1.Size = New System.Drawing.Size(81, 40)
        Me.btnLimpiar1.TabIndex = 24
        Me.btnLimpiar1.Text = "Limpiar"
        Me.btnLimpiar1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar1.UseVisualStyleBackColor = True
        '
        'Frm_ListadoControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 486)
        Me.Controls.Add(Me.btnLimpiar1)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_ListadoControl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Listado de Control"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        Me.grpEstadoGuia.ResumeLayout(False)
        Me.grpEstadoGuia.PerformLayout()
        Me.grpBuscarCliente.ResumeLayout(False)
        Me.grpBuscarCliente.PerformLayout()
        Me.grpRangosGuias.ResumeLayout(False)
        Me.grpRangosGuias.PerformLayout()
        Me.grpFecha.ResumeLayout(False)
        Me.grpFecha.PerformLayout()
        Me.grpFechaCompromiso.ResumeLayout(False)
        Me.grpFechaCompromiso.PerformLayout()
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
    Friend WithEvents grpBuscarCliente As System.Windows.Forms.GroupBox
    Friend WithEvents tbxCliente As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents btnLimpiar1 As System.Windows.Forms.Button
    Friend WithEvents chkFechaEmision As System.Windows.Forms.CheckBox
    Friend WithEvents chkRangoGuia As System.Windows.Forms.CheckBox
    Friend WithEvents chkFechaCompromiso As System.Windows.Forms.CheckBox
    Friend WithEvents grpEstadoGuia As System.Windows.Forms.GroupBox
    Friend WithEvents chkBuscarCLiente As System.Windows.Forms.CheckBox
    Friend WithEvents chkEstadoGuia As System.Windows.Forms.CheckBox
    Friend WithEvents btnGuiaBuscarInicio As System.Windows.Forms.Button
    Friend WithEvents btnBuscarRangoGuiaFinal As System.Windows.Forms.Button
    Friend WithEvents chkMostrar As System.Windows.Forms.CheckBox
End Class
