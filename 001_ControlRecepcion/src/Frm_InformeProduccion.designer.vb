<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_InformeProduccion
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpDetalle = New System.Windows.Forms.GroupBox()
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpEncabezado = New System.Windows.Forms.GroupBox()
        Me.chkPorProducto = New System.Windows.Forms.CheckBox()
        Me.grpPorProducto = New System.Windows.Forms.GroupBox()
        Me.tbxhastaProducto = New System.Windows.Forms.TextBox()
        Me.tbxDesdeProducto = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.grpProcliente = New System.Windows.Forms.GroupBox()
        Me.tbxPorCliente = New System.Windows.Forms.TextBox()
        Me.chkPorCliente = New System.Windows.Forms.CheckBox()
        Me.chkDocRefCliente = New System.Windows.Forms.CheckBox()
        Me.grpDocRefCliente = New System.Windows.Forms.GroupBox()
        Me.btnRangoDocRefDesde = New System.Windows.Forms.Button()
        Me.btnRangpDocRefFinal = New System.Windows.Forms.Button()
        Me.tbxHastaDocRefCliente = New System.Windows.Forms.TextBox()
        Me.tbxDesdeDocRefCliente = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkRangoTurno = New System.Windows.Forms.CheckBox()
        Me.grpRangoTurno = New System.Windows.Forms.GroupBox()
        Me.ddlTurno = New System.Windows.Forms.ComboBox()
        Me.chkRangoNroRecep = New System.Windows.Forms.CheckBox()
        Me.grpRangoNroRecep = New System.Windows.Forms.GroupBox()
        Me.btnrRangoNroRecep = New System.Windows.Forms.Button()
        Me.btnrangoNroRecphasta = New System.Windows.Forms.Button()
        Me.tbxRecepFinal = New System.Windows.Forms.TextBox()
        Me.tbxRecepInicio = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkRangoNroPrg = New System.Windows.Forms.CheckBox()
        Me.chkRangoFecRecepcion = New System.Windows.Forms.CheckBox()
        Me.grpFecRecepcion = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpHastaFecRecepcion = New System.Windows.Forms.DateTimePicker()
        Me.dtpDesdeFecRecepcion = New System.Windows.Forms.DateTimePicker()
        Me.grpRangosNrpPrg = New System.Windows.Forms.GroupBox()
        Me.btnRangoPrgDesde = New System.Windows.Forms.Button()
        Me.btnRangoPrgHasta = New System.Windows.Forms.Button()
        Me.tbxPrgFinal = New System.Windows.Forms.TextBox()
        Me.tbxPrgInicio = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnLimpiar = New System.Windows.Forms.Button()
        Me.btnBusqueda = New System.Windows.Forms.Button()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.chkDiferencia = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Status.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        Me.grpPorProducto.SuspendLayout()
        Me.grpProcliente.SuspendLayout()
        Me.grpDocRefCliente.SuspendLayout()
        Me.grpRangoTurno.SuspendLayout()
        Me.grpRangoNroRecep.SuspendLayout()
        Me.grpFecRecepcion.SuspendLayout()
        Me.grpRangosNrpPrg.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 480)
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
        Me.grpDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDetalle.Controls.Add(Me.dtgPrincipal)
        Me.grpDetalle.Location = New System.Drawing.Point(12, 229)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(999, 201)
        Me.grpDetalle.TabIndex = 28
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
        Me.dtgPrincipal.Location = New System.Drawing.Point(9, 18)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(984, 170)
        Me.dtgPrincipal.TabIndex = 29
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(906, 430)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(83, 39)
        Me.btnCancelar.TabIndex = 33
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'RAZON_SOCIAL
        '
        Me.RAZON_SOCIAL.DataPropertyName = "RAZON_SOCIAL"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.RAZON_SOCIAL.DefaultCellStyle = DataGridViewCellStyle9
        Me.RAZON_SOCIAL.HeaderText = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Name = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Visible = False
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.Label7)
        Me.grpEncabezado.Controls.Add(Me.chkDiferencia)
        Me.grpEncabezado.Controls.Add(Me.chkPorProducto)
        Me.grpEncabezado.Controls.Add(Me.grpPorProducto)
        Me.grpEncabezado.Controls.Add(Me.grpProcliente)
        Me.grpEncabezado.Controls.Add(Me.chkPorCliente)
        Me.grpEncabezado.Controls.Add(Me.chkDocRefCliente)
        Me.grpEncabezado.Controls.Add(Me.grpDocRefCliente)
        Me.grpEncabezado.Controls.Add(Me.chkRangoTurno)
        Me.grpEncabezado.Controls.Add(Me.grpRangoTurno)
        Me.grpEncabezado.Controls.Add(Me.chkRangoNroRecep)
        Me.grpEncabezado.Controls.Add(Me.grpRangoNroRecep)
        Me.grpEncabezado.Controls.Add(Me.chkRangoNroPrg)
        Me.grpEncabezado.Controls.Add(Me.chkRangoFecRecepcion)
        Me.grpEncabezado.Controls.Add(Me.grpFecRecepcion)
        Me.grpEncabezado.Controls.Add(Me.grpRangosNrpPrg)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 28)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(999, 200)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Búsqueda"
        '
        'chkPorProducto
        '
        Me.chkPorProducto.AutoSize = True
        Me.chkPorProducto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPorProducto.Location = New System.Drawing.Point(6, 103)
        Me.chkPorProducto.Name = "chkPorProducto"
        Me.chkPorProducto.Size = New System.Drawing.Size(88, 17)
        Me.chkPorProducto.TabIndex = 24
        Me.chkPorProducto.Text = "Por Producto"
        Me.chkPorProducto.UseVisualStyleBackColor = True
        '
        'grpPorProducto
        '
        Me.grpPorProducto.Controls.Add(Me.tbxhastaProducto)
        Me.grpPorProducto.Controls.Add(Me.tbxDesdeProducto)
        Me.grpPorProducto.Controls.Add(Me.Label11)
        Me.grpPorProducto.Controls.Add(Me.Label12)
        Me.grpPorProducto.Location = New System.Drawing.Point(6, 121)
        Me.grpPorProducto.Name = "grpPorProducto"
        Me.grpPorProducto.Size = New System.Drawing.Size(139, 74)
        Me.grpPorProducto.TabIndex = 25
        Me.grpPorProducto.TabStop = False
        Me.grpPorProducto.Text = "Por Producto"
        '
        'tbxhastaProducto
        '
        Me.tbxhastaProducto.BackColor = System.Drawing.SystemColors.Window
        Me.tbxhastaProducto.Location = New System.Drawing.Point(53, 38)
        Me.tbxhastaProducto.MaxLength = 10
        Me.tbxhastaProducto.Name = "tbxhastaProducto"
        Me.tbxhastaProducto.Size = New System.Drawing.Size(71, 20)
        Me.tbxhastaProducto.TabIndex = 27
        '
        'tbxDesdeProducto
        '
        Me.tbxDesdeProducto.BackColor = System.Drawing.SystemColors.Window
        Me.tbxDesdeProducto.Location = New System.Drawing.Point(53, 15)
        Me.tbxDesdeProducto.MaxLength = 10
        Me.tbxDesdeProducto.Name = "tbxDesdeProducto"
        Me.tbxDesdeProducto.Size = New System.Drawing.Size(71, 20)
        Me.tbxDesdeProducto.TabIndex = 26
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Final"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Inicio"
        '
        'grpProcliente
        '
        Me.grpProcliente.Controls.Add(Me.tbxPorCliente)
        Me.grpProcliente.Location = New System.Drawing.Point(804, 28)
        Me.grpProcliente.Name = "grpProcliente"
        Me.grpProcliente.Size = New System.Drawing.Size(144, 74)
        Me.grpProcliente.TabIndex = 22
        Me.grpProcliente.TabStop = False
        Me.grpProcliente.Text = "Por Cliente"
        '
        'tbxPorCliente
        '
        Me.tbxPorCliente.BackColor = System.Drawing.SystemColors.Window
        Me.tbxPorCliente.Location = New System.Drawing.Point(6, 20)
        Me.tbxPorCliente.MaxLength = 10
        Me.tbxPorCliente.Name = "tbxPorCliente"
        Me.tbxPorCliente.Size = New System.Drawing.Size(132, 20)
        Me.tbxPorCliente.TabIndex = 23
        '
        'chkPorCliente
        '
        Me.chkPorCliente.AutoSize = True
        Me.chkPorCliente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPorCliente.Location = New System.Drawing.Point(804, 10)
        Me.chkPorCliente.Name = "chkPorCliente"
        Me.chkPorCliente.Size = New System.Drawing.Size(77, 17)
        Me.chkPorCliente.TabIndex = 21
        Me.chkPorCliente.Text = "Por Cliente"
        Me.chkPorCliente.UseVisualStyleBackColor = True
        '
        'chkDocRefCliente
        '
        Me.chkDocRefCliente.AutoSize = True
        Me.chkDocRefCliente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDocRefCliente.Location = New System.Drawing.Point(641, 10)
        Me.chkDocRefCliente.Name = "chkDocRefCliente"
        Me.chkDocRefCliente.Size = New System.Drawing.Size(122, 17)
        Me.chkDocRefCliente.TabIndex = 17
        Me.chkDocRefCliente.Text = "Rango de Doc. Ref."
        Me.chkDocRefCliente.UseVisualStyleBackColor = True
        '
        'grpDocRefCliente
        '
        Me.grpDocRefCliente.Controls.Add(Me.btnRangoDocRefDesde)
        Me.grpDocRefCliente.Controls.Add(Me.btnRangpDocRefFinal)
        Me.grpDocRefCliente.Controls.Add(Me.tbxHastaDocRefCliente)
        Me.grpDocRefCliente.Controls.Add(Me.tbxDesdeDocRefCliente)
        Me.grpDocRefCliente.Controls.Add(Me.Label5)
        Me.grpDocRefCliente.Controls.Add(Me.Label6)
        Me.grpDocRefCliente.Location = New System.Drawing.Point(641, 28)
        Me.grpDocRefCliente.Name = "grpDocRefCliente"
        Me.grpDocRefCliente.Size = New System.Drawing.Size(158, 74)
        Me.grpDocRefCliente.TabIndex = 18
        Me.grpDocRefCliente.TabStop = False
        Me.grpDocRefCliente.Text = "Rango de Doc. Ref."
        '
        'btnRangoDocRefDesde
        '
        Me.btnRangoDocRefDesde.Location = New System.Drawing.Point(127, 14)
        Me.btnRangoDocRefDesde.Name = "btnRangoDocRefDesde"
        Me.btnRangoDocRefDesde.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoDocRefDesde.TabIndex = 119
        Me.btnRangoDocRefDesde.TabStop = False
        Me.btnRangoDocRefDesde.Text = "..."
        Me.btnRangoDocRefDesde.UseVisualStyleBackColor = True
        '
        'btnRangpDocRefFinal
        '
        Me.btnRangpDocRefFinal.Location = New System.Drawing.Point(127, 39)
        Me.btnRangpDocRefFinal.Name = "btnRangpDocRefFinal"
        Me.btnRangpDocRefFinal.Size = New System.Drawing.Size(27, 22)
        Me.btnRangpDocRefFinal.TabIndex = 118
        Me.btnRangpDocRefFinal.TabStop = False
        Me.btnRangpDocRefFinal.Text = "..."
        Me.btnRangpDocRefFinal.UseVisualStyleBackColor = True
        '
        'tbxHastaDocRefCliente
        '
        Me.tbxHastaDocRefCliente.BackColor = System.Drawing.SystemColors.Window
        Me.tbxHastaDocRefCliente.Location = New System.Drawing.Point(53, 38)
        Me.tbxHastaDocRefCliente.MaxLength = 10
        Me.tbxHastaDocRefCliente.Name = "tbxHastaDocRefCliente"
        Me.tbxHastaDocRefCliente.Size = New System.Drawing.Size(71, 20)
        Me.tbxHastaDocRefCliente.TabIndex = 20
        Me.tbxHastaDocRefCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxDesdeDocRefCliente
        '
        Me.tbxDesdeDocRefCliente.BackColor = System.Drawing.SystemColors.Window
        Me.tbxDesdeDocRefCliente.Location = New System.Drawing.Point(53, 15)
        Me.tbxDesdeDocRefCliente.MaxLength = 10
        Me.tbxDesdeDocRefCliente.Name = "tbxDesdeDocRefCliente"
        Me.tbxDesdeDocRefCliente.Size = New System.Drawing.Size(71, 20)
        Me.tbxDesdeDocRefCliente.TabIndex = 19
        Me.tbxDesdeDocRefCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Final"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Inicio"
        '
        'chkRangoTurno
        '
        Me.chkRangoTurno.AutoSize = True
        Me.chkRangoTurno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRangoTurno.Location = New System.Drawing.Point(498, 12)
        Me.chkRangoTurno.Name = "chkRangoTurno"
        Me.chkRangoTurno.Size = New System.Drawing.Size(107, 17)
        Me.chkRangoTurno.TabIndex = 14
        Me.chkRangoTurno.Text = "Rango por Turno"
        Me.chkRangoTurno.UseVisualStyleBackColor = True
        '
        'grpRangoTurno
        '
        Me.grpRangoTurno.Controls.Add(Me.ddlTurno)
        Me.grpRangoTurno.Location = New System.Drawing.Point(498, 28)
        Me.grpRangoTurno.Name = "grpRangoTurno"
        Me.grpRangoTurno.Size = New System.Drawing.Size(138, 74)
        Me.grpRangoTurno.TabIndex = 15
        Me.grpRangoTurno.TabStop = False
        Me.grpRangoTurno.Text = "Rangos por Turno"
        '
        'ddlTurno
        '
        Me.ddlTurno.DisplayMember = "Descripcion"
        Me.ddlTurno.FormattingEnabled = True
        Me.ddlTurno.Location = New System.Drawing.Point(7, 20)
        Me.ddlTurno.Name = "ddlTurno"
        Me.ddlTurno.Size = New System.Drawing.Size(127, 21)
        Me.ddlTurno.TabIndex = 16
        Me.ddlTurno.ValueMember = "Id"
        '
        'chkRangoNroRecep
        '
        Me.chkRangoNroRecep.AutoSize = True
        Me.chkRangoNroRecep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRangoNroRecep.Location = New System.Drawing.Point(334, 10)
        Me.chkRangoNroRecep.Name = "chkRangoNroRecep"
        Me.chkRangoNroRecep.Size = New System.Drawing.Size(137, 17)
        Me.chkRangoNroRecep.TabIndex = 10
        Me.chkRangoNroRecep.Text = "Rango de Nro.  Recep."
        Me.chkRangoNroRecep.UseVisualStyleBackColor = True
        '
        'grpRangoNroRecep
        '
        Me.grpRangoNroRecep.Controls.Add(Me.btnrRangoNroRecep)
        Me.grpRangoNroRecep.Controls.Add(Me.btnrangoNroRecphasta)
        Me.grpRangoNroRecep.Controls.Add(Me.tbxRecepFinal)
        Me.grpRangoNroRecep.Controls.Add(Me.tbxRecepInicio)
        Me.grpRangoNroRecep.Controls.Add(Me.Label1)
        Me.grpRangoNroRecep.Controls.Add(Me.Label2)
        Me.grpRangoNroRecep.Location = New System.Drawing.Point(334, 28)
        Me.grpRangoNroRecep.Name = "grpRangoNroRecep"
        Me.grpRangoNroRecep.Size = New System.Drawing.Size(158, 74)
        Me.grpRangoNroRecep.TabIndex = 11
        Me.grpRangoNroRecep.TabStop = False
        Me.grpRangoNroRecep.Text = "Rangos de Nro. Recepción"
        '
        'btnrRangoNroRecep
        '
        Me.btnrRangoNroRecep.Location = New System.Drawing.Point(127, 14)
        Me.btnrRangoNroRecep.Name = "btnrRangoNroRecep"
        Me.btnrRangoNroRecep.Size = New System.Drawing.Size(27, 22)
        Me.btnrRangoNroRecep.TabIndex = 119
        Me.btnrRangoNroRecep.TabStop = False
        Me.btnrRangoNroRecep.Text = "..."
        Me.btnrRangoNroRecep.UseVisualStyleBackColor = True
        '
        'btnrangoNroRecphasta
        '
        Me.btnrangoNroRecphasta.Location = New System.Drawing.Point(127, 39)
        Me.btnrangoNroRecphasta.Name = "btnrangoNroRecphasta"
        Me.btnrangoNroRecphasta.Size = New System.Drawing.Size(27, 22)
        Me.btnrangoNroRecphasta.TabIndex = 118
        Me.btnrangoNroRecphasta.TabStop = False
        Me.btnrangoNroRecphasta.Text = "..."
        Me.btnrangoNroRecphasta.UseVisualStyleBackColor = True
        '
        'tbxRecepFinal
        '
        Me.tbxRecepFinal.BackColor = System.Drawing.SystemColors.Window
        Me.tbxRecepFinal.Location = New System.Drawing.Point(53, 38)
        Me.tbxRecepFinal.MaxLength = 12
        Me.tbxRecepFinal.Name = "tbxRecepFinal"
        Me.tbxRecepFinal.Size = New System.Drawing.Size(71, 20)
        Me.tbxRecepFinal.TabIndex = 13
        Me.tbxRecepFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxRecepInicio
        '
        Me.tbxRecepInicio.BackColor = System.Drawing.SystemColors.Window
        Me.tbxRecepInicio.Location = New System.Drawing.Point(53, 15)
        Me.tbxRecepInicio.MaxLength = 11
        Me.tbxRecepInicio.Name = "tbxRecepInicio"
        Me.tbxRecepInicio.Size = New System.Drawing.Size(71, 20)
        Me.tbxRecepInicio.TabIndex = 12
        Me.tbxRecepInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Final"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Inicio"
        '
        'chkRangoNroPrg
        '
        Me.chkRangoNroPrg.AutoSize = True
        Me.chkRangoNroPrg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRangoNroPrg.Location = New System.Drawing.Point(170, 10)
        Me.chkRangoNroPrg.Name = "chkRangoNroPrg"
        Me.chkRangoNroPrg.Size = New System.Drawing.Size(144, 17)
        Me.chkRangoNroPrg.TabIndex = 6
        Me.chkRangoNroPrg.Text = "Rango de Nro. Programa"
        Me.chkRangoNroPrg.UseVisualStyleBackColor = True
        '
        'chkRangoFecRecepcion
        '
        Me.chkRangoFecRecepcion.AutoSize = True
        Me.chkRangoFecRecepcion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRangoFecRecepcion.Location = New System.Drawing.Point(9, 12)
        Me.chkRangoFecRecepcion.Name = "chkRangoFecRecepcion"
        Me.chkRangoFecRecepcion.Size = New System.Drawing.Size(155, 17)
        Me.chkRangoFecRecepcion.TabIndex = 2
        Me.chkRangoFecRecepcion.Text = "Rango por Fec. Recepción"
        Me.chkRangoFecRecepcion.UseVisualStyleBackColor = True
        '
        'grpFecRecepcion
        '
        Me.grpFecRecepcion.Controls.Add(Me.Label8)
        Me.grpFecRecepcion.Controls.Add(Me.Label9)
        Me.grpFecRecepcion.Controls.Add(Me.dtpHastaFecRecepcion)
        Me.grpFecRecepcion.Controls.Add(Me.dtpDesdeFecRecepcion)
        Me.grpFecRecepcion.Location = New System.Drawing.Point(9, 28)
        Me.grpFecRecepcion.Name = "grpFecRecepcion"
        Me.grpFecRecepcion.Size = New System.Drawing.Size(157, 74)
        Me.grpFecRecepcion.TabIndex = 3
        Me.grpFecRecepcion.TabStop = False
        Me.grpFecRecepcion.Text = "Rangos de Fec. Recepción"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Hasta"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Desde"
        '
        'dtpHastaFecRecepcion
        '
        Me.dtpHastaFecRecepcion.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpHastaFecRecepcion.Location = New System.Drawing.Point(52, 40)
        Me.dtpHastaFecRecepcion.Name = "dtpHastaFecRecepcion"
        Me.dtpHastaFecRecepcion.Size = New System.Drawing.Size(97, 20)
        Me.dtpHastaFecRecepcion.TabIndex = 5
        '
        'dtpDesdeFecRecepcion
        '
        Me.dtpDesdeFecRecepcion.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDesdeFecRecepcion.Location = New System.Drawing.Point(52, 14)
        Me.dtpDesdeFecRecepcion.Name = "dtpDesdeFecRecepcion"
        Me.dtpDesdeFecRecepcion.Size = New System.Drawing.Size(97, 20)
        Me.dtpDesdeFecRecepcion.TabIndex = 4
        '
        'grpRangosNrpPrg
        '
        Me.grpRangosNrpPrg.Controls.Add(Me.btnRangoPrgDesde)
        Me.grpRangosNrpPrg.Controls.Add(Me.btnRangoPrgHasta)
        Me.grpRangosNrpPrg.Controls.Add(Me.tbxPrgFinal)
        Me.grpRangosNrpPrg.Controls.Add(Me.tbxPrgInicio)
        Me.grpRangosNrpPrg.Controls.Add(Me.Label3)
        Me.grpRangosNrpPrg.Controls.Add(Me.Label4)
        Me.grpRangosNrpPrg.Location = New System.Drawing.Point(170, 28)
        Me.grpRangosNrpPrg.Name = "grpRangosNrpPrg"
        Me.grpRangosNrpPrg.Size = New System.Drawing.Size(158, 74)
        Me.grpRangosNrpPrg.TabIndex = 7
        Me.grpRangosNrpPrg.TabStop = False
        Me.grpRangosNrpPrg.Text = "Rangos de Nro. Programa"
        '
        'btnRangoPrgDesde
        '
        Me.btnRangoPrgDesde.Location = New System.Drawing.Point(127, 15)
        Me.btnRangoPrgDesde.Name = "btnRangoPrgDesde"
        Me.btnRangoPrgDesde.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoPrgDesde.TabIndex = 119
        Me.btnRangoPrgDesde.TabStop = False
        Me.btnRangoPrgDesde.Text = "..."
        Me.btnRangoPrgDesde.UseVisualStyleBackColor = True
        '
        'btnRangoPrgHasta
        '
        Me.btnRangoPrgHasta.Location = New System.Drawing.Point(127, 40)
        Me.btnRangoPrgHasta.Name = "btnRangoPrgHasta"
        Me.btnRangoPrgHasta.Size = New System.Drawing.Size(27, 22)
        Me.btnRangoPrgHasta.TabIndex = 118
        Me.btnRangoPrgHasta.TabStop = False
        Me.btnRangoPrgHasta.Text = "..."
        Me.btnRangoPrgHasta.UseVisualStyleBackColor = True
        '
        'tbxPrgFinal
        '
        Me.tbxPrgFinal.BackColor = System.Drawing.SystemColors.Window
        Me.tbxPrgFinal.Location = New System.Drawing.Point(53, 39)
        Me.tbxPrgFinal.MaxLength = 10
        Me.tbxPrgFinal.Name = "tbxPrgFinal"
        Me.tbxPrgFinal.Size = New System.Drawing.Size(71, 20)
        Me.tbxPrgFinal.TabIndex = 9
        Me.tbxPrgFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxPrgInicio
        '
        Me.tbxPrgInicio.BackColor = System.Drawing.SystemColors.Window
        Me.tbxPrgInicio.Location = New System.Drawing.Point(53, 16)
        Me.tbxPrgInicio.MaxLength = 9
        Me.tbxPrgInicio.Name = "tbxPrgInicio"
        Me.tbxPrgInicio.Size = New System.Drawing.Size(71, 20)
        Me.tbxPrgInicio.TabIndex = 8
        Me.tbxPrgInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Inicio"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1028, 25)
        Me.ToolStrip1.TabIndex = 111
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar.Location = New System.Drawing.Point(803, 431)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(97, 38)
        Me.btnLimpiar.TabIndex = 32
        Me.btnLimpiar.Text = "Limpiar"
        Me.btnLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar.UseVisualStyleBackColor = True
        '
        'btnBusqueda
        '
        Me.btnBusqueda.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnBusqueda.Image = My.Resources.Resources.Buscar
        Me.btnBusqueda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBusqueda.Location = New System.Drawing.Point(606, 430)
        Me.btnBusqueda.Name = "btnBusqueda"
        Me.btnBusqueda.Size = New System.Drawing.Size(88, 39)
        Me.btnBusqueda.TabIndex = 30
        Me.btnBusqueda.Text = "Buscar"
        Me.btnBusqueda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBusqueda.UseVisualStyleBackColor = True
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(700, 431)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(97, 38)
        Me.btnImprimir.TabIndex = 31
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'chkDiferencia
        '
        Me.chkDiferencia.AutoSize = True
        Me.chkDiferencia.Location = New System.Drawing.Point(170, 103)
        Me.chkDiferencia.Name = "chkDiferencia"
        Me.chkDiferencia.Size = New System.Drawing.Size(219, 17)
        Me.chkDiferencia.TabIndex = 26
        Me.chkDiferencia.Text = "Mostrar solamente que tienen  Diferencia"
        Me.chkDiferencia.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(189, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(190, 54)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "A. Muestra la difrencia Cant." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Recepcionada VS Programada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B. Muestra la d" & _
            "iferencia Cant. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Colgada VS Descolgada."
        '
        'Frm_InformeProduccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 502)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnBusqueda)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_InformeProduccion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informe de Producción"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        Me.grpPorProducto.ResumeLayout(False)
        Me.grpPorProducto.PerformLayout()
        Me.grpProcliente.ResumeLayout(False)
        Me.grpProcliente.PerformLayout()
        Me.grpDocRefCliente.ResumeLayout(False)
        Me.grpDocRefCliente.PerformLayout()
        Me.grpRangoTurno.ResumeLayout(False)
        Me.grpRangoNroRecep.ResumeLayout(False)
        Me.grpRangoNroRecep.PerformLayout()
        Me.grpFecRecepcion.ResumeLayout(False)
        Me.grpFecRecepcion.PerformLayout()
        Me.grpRangosNrpPrg.ResumeLayout(False)
        Me.grpRangosNrpPrg.PerformLayout()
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
    Friend WithEvents grpRangosNrpPrg As System.Windows.Forms.GroupBox
    Friend WithEvents tbxPrgFinal As System.Windows.Forms.TextBox
    Friend WithEvents tbxPrgInicio As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents btnBusqueda As System.Windows.Forms.Button
    Friend WithEvents grpFecRecepcion As System.Windows.Forms.GroupBox
    Friend WithEvents chkRangoFecRecepcion As System.Windows.Forms.CheckBox
    Friend WithEvents chkRangoNroPrg As System.Windows.Forms.CheckBox
    Friend WithEvents btnRangoPrgDesde As System.Windows.Forms.Button
    Friend WithEvents btnRangoPrgHasta As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtpHastaFecRecepcion As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDesdeFecRecepcion As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkRangoNroRecep As System.Windows.Forms.CheckBox
    Friend WithEvents grpRangoNroRecep As System.Windows.Forms.GroupBox
    Friend WithEvents btnrRangoNroRecep As System.Windows.Forms.Button
    Friend WithEvents btnrangoNroRecphasta As System.Windows.Forms.Button
    Friend WithEvents tbxRecepFinal As System.Windows.Forms.TextBox
    Friend WithEvents tbxRecepInicio As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkRangoTurno As System.Windows.Forms.CheckBox
    Friend WithEvents grpRangoTurno As System.Windows.Forms.GroupBox
    Friend WithEvents chkDocRefCliente As System.Windows.Forms.CheckBox
    Friend WithEvents grpDocRefCliente As System.Windows.Forms.GroupBox
    Friend WithEvents btnRangoDocRefDesde As System.Windows.Forms.Button
    Friend WithEvents btnRangpDocRefFinal As System.Windows.Forms.Button
    Friend WithEvents tbxHastaDocRefCliente As System.Windows.Forms.TextBox
    Friend WithEvents tbxDesdeDocRefCliente As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents grpProcliente As System.Windows.Forms.GroupBox
    Friend WithEvents tbxPorCliente As System.Windows.Forms.TextBox
    Friend WithEvents chkPorCliente As System.Windows.Forms.CheckBox
    Friend WithEvents chkPorProducto As System.Windows.Forms.CheckBox
    Friend WithEvents grpPorProducto As System.Windows.Forms.GroupBox
    Friend WithEvents tbxhastaProducto As System.Windows.Forms.TextBox
    Friend WithEvents tbxDesdeProducto As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents ddlTurno As System.Windows.Forms.ComboBox
    Friend WithEvents chkDiferencia As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
