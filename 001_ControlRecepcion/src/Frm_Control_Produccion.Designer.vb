<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Control_Produccion
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Control_Produccion))
        Me.tbxDia = New System.Windows.Forms.TextBox()
        Me.lbdia = New System.Windows.Forms.Label()
        Me.lbMes = New System.Windows.Forms.Label()
        Me.tbxMes = New System.Windows.Forms.TextBox()
        Me.lbAnio = New System.Windows.Forms.Label()
        Me.tbxAnio = New System.Windows.Forms.TextBox()
        Me.tlsControlProduccion = New System.Windows.Forms.ToolStrip()
        Me.btnNuevo = New System.Windows.Forms.ToolStripButton()
        Me.btnBuscar = New System.Windows.Forms.ToolStripButton()
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton()
        Me.btnGrabar = New System.Windows.Forms.ToolStripButton()
        Me.btnCerrar = New System.Windows.Forms.ToolStripButton()
        Me.staLabel = New System.Windows.Forms.ToolStripLabel()
        Me.menuPrincipal = New System.Windows.Forms.MenuStrip()
        Me.MnuArchivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuNuevo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuBuscar = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuEliminar = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuGrabar = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDeshacer = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuCerrar = New System.Windows.Forms.ToolStripMenuItem()
        Me.btbxPagina = New DevComponents.DotNetBar.ButtonItem()
        Me.btbxMaquinas = New DevComponents.DotNetBar.ButtonX()
        Me.statusStrip = New System.Windows.Forms.StatusStrip()
        Me.lblControl = New System.Windows.Forms.Label()
        Me.tbxControl = New System.Windows.Forms.TextBox()
        Me.btnAyudaControl = New System.Windows.Forms.Button()
        Me.lblNPrograma = New System.Windows.Forms.Label()
        Me.tbxNPrograma = New System.Windows.Forms.TextBox()
        Me.btnAyudaPrograma = New System.Windows.Forms.Button()
        Me.lblFecha = New System.Windows.Forms.Label()
        Me.tbxFecha = New fecha.UcsFecha()
        Me.lblTurno = New System.Windows.Forms.Label()
        Me.ddlTurno = New System.Windows.Forms.ComboBox()
        Me.lblE_Colgado = New System.Windows.Forms.Label()
        Me.tbxE_Colgado = New System.Windows.Forms.TextBox()
        Me.lblE_Horno = New System.Windows.Forms.Label()
        Me.tbxE_Horno = New System.Windows.Forms.TextBox()
        Me.lblSupTurno = New System.Windows.Forms.Label()
        Me.tbxSupTurno = New System.Windows.Forms.TextBox()
        Me.lblAsisDescolgado = New System.Windows.Forms.Label()
        Me.tbxAsisDescolgado = New System.Windows.Forms.TextBox()
        Me.lblInspector = New System.Windows.Forms.Label()
        Me.txtInspector = New System.Windows.Forms.TextBox()
        Me.lblGasInicio = New System.Windows.Forms.Label()
        Me.tbxGasInicio = New System.Windows.Forms.TextBox()
        Me.lblKilogramos = New System.Windows.Forms.Label()
        Me.tbxKilogramos = New System.Windows.Forms.TextBox()
        Me.lblNLote = New System.Windows.Forms.Label()
        Me.tbxNLote = New System.Windows.Forms.TextBox()
        Me.lblNVigacargada = New System.Windows.Forms.Label()
        Me.tbxNVigacargada = New System.Windows.Forms.TextBox()
        Me.lblAlturaInicial = New System.Windows.Forms.Label()
        Me.tbxAlturaInicial = New System.Windows.Forms.TextBox()
        Me.lblNInmerHorno = New System.Windows.Forms.Label()
        Me.tbxNInmerHorno = New System.Windows.Forms.TextBox()
        Me.lblAlturaIntermedia = New System.Windows.Forms.Label()
        Me.tbxAlturaIntermedia = New System.Windows.Forms.TextBox()
        Me.lblDobleInversion = New System.Windows.Forms.Label()
        Me.tbxDobleInversion = New System.Windows.Forms.TextBox()
        Me.lblAlturaFinal = New System.Windows.Forms.Label()
        Me.tbxAlturaFinal = New System.Windows.Forms.TextBox()
        Me.lblTierra = New System.Windows.Forms.Label()
        Me.tbxTierra = New System.Windows.Forms.TextBox()
        Me.lblMate = New System.Windows.Forms.Label()
        Me.tbxMate = New System.Windows.Forms.TextBox()
        Me.lblEstano = New System.Windows.Forms.Label()
        Me.tbxEstano = New System.Windows.Forms.TextBox()
        Me.lblAluminio = New System.Windows.Forms.Label()
        Me.tbxAluminio = New System.Windows.Forms.TextBox()
        Me.lblPlomo = New System.Windows.Forms.Label()
        Me.tbxPlomo = New System.Windows.Forms.TextBox()
        Me.lblAcidoClori = New System.Windows.Forms.Label()
        Me.tbxAcidoClori = New System.Windows.Forms.TextBox()
        Me.lblDesengrasante = New System.Windows.Forms.Label()
        Me.tbxDesengrasante = New System.Windows.Forms.TextBox()
        Me.lblCloruroZinc = New System.Windows.Forms.Label()
        Me.tbxCloruroZinc = New System.Windows.Forms.TextBox()
        Me.lblCloruroAmoniaco = New System.Windows.Forms.Label()
        Me.tbxCloruroAmoniaco = New System.Windows.Forms.TextBox()
        Me.lblSalFlux = New System.Windows.Forms.Label()
        Me.tbxSalFlux = New System.Windows.Forms.TextBox()
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView()
        Me.grpCabecera = New System.Windows.Forms.GroupBox()
        Me.grpPersonal = New System.Windows.Forms.GroupBox()
        Me.grpHorno = New System.Windows.Forms.GroupBox()
        Me.grpInsumos = New System.Windows.Forms.GroupBox()
        Me.grpDetalle = New System.Windows.Forms.GroupBox()
        Me.lblProduccionTurno = New System.Windows.Forms.Label()
        Me.tbxProduccionTurno = New System.Windows.Forms.TextBox()
        Me.lblReproceso = New System.Windows.Forms.Label()
        Me.tbxReproceso = New System.Windows.Forms.TextBox()
        Me.lblRechazo = New System.Windows.Forms.Label()
        Me.tbxRechazo = New System.Windows.Forms.TextBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.tbxTotal = New System.Windows.Forms.TextBox()
        Me.btnAgregar = New System.Windows.Forms.Button()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.tlsControlProduccion.SuspendLayout()
        Me.menuPrincipal.SuspendLayout()
        Me.statusStrip.SuspendLayout()
        Me.grpCabecera.SuspendLayout()
        Me.grpPersonal.SuspendLayout()
        Me.grpHorno.SuspendLayout()
        Me.grpInsumos.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbxDia
        '
        Me.tbxDia.Location = New System.Drawing.Point(60, 41)
        Me.tbxDia.MaxLength = 2
        Me.tbxDia.Name = "tbxDia"
        Me.tbxDia.Size = New System.Drawing.Size(27, 20)
        Me.tbxDia.TabIndex = 105
        '
        'lbdia
        '
        Me.lbdia.AutoSize = True
        Me.lbdia.Location = New System.Drawing.Point(40, 45)
        Me.lbdia.Name = "lbdia"
        Me.lbdia.Size = New System.Drawing.Size(14, 13)
        Me.lbdia.TabIndex = 104
        Me.lbdia.Text = "D"
        '
        'lbMes
        '
        Me.lbMes.AutoSize = True
        Me.lbMes.Location = New System.Drawing.Point(5, 45)
        Me.lbMes.Name = "lbMes"
        Me.lbMes.Size = New System.Drawing.Size(30, 13)
        Me.lbMes.TabIndex = 103
        Me.lbMes.Text = "Mes:"
        '
        'tbxMes
        '
        Me.tbxMes.Location = New System.Drawing.Point(12, 41)
        Me.tbxMes.MaxLength = 2
        Me.tbxMes.Name = "tbxMes"
        Me.tbxMes.Size = New System.Drawing.Size(27, 20)
        Me.tbxMes.TabIndex = 102
        '
        'lbAnio
        '
        Me.lbAnio.AutoSize = True
        Me.lbAnio.Location = New System.Drawing.Point(13, 3)
        Me.lbAnio.Name = "lbAnio"
        Me.lbAnio.Size = New System.Drawing.Size(22, 13)
        Me.lbAnio.TabIndex = 101
        Me.lbAnio.Text = "Año"
        '
        'tbxAnio
        '
        Me.tbxAnio.Location = New System.Drawing.Point(12, 20)
        Me.tbxAnio.MaxLength = 4
        Me.tbxAnio.Name = "tbxAnio"
        Me.tbxAnio.Size = New System.Drawing.Size(45, 20)
        Me.tbxAnio.TabIndex = 100
        '
        'tlsControlProduccion
        '
        Me.tlsControlProduccion.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNuevo, Me.btnBuscar, Me.btnEliminar, Me.btnGrabar, Me.btnCerrar, Me.staLabel})
        Me.tlsControlProduccion.Location = New System.Drawing.Point(0, 24)
        Me.tlsControlProduccion.Name = "tlsControlProduccion"
        Me.tlsControlProduccion.Size = New System.Drawing.Size(1008, 38)
        Me.tlsControlProduccion.TabIndex = 99
        Me.tlsControlProduccion.Text = "ToolStrip1"
        '
        'btnNuevo
        '
        Me.btnNuevo.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnNuevo.Image = CType(resources.GetObject("btnNuevo.Image"), System.Drawing.Image)
        Me.btnNuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(67, 35)
        Me.btnNuevo.Tag = "Nuevo"
        Me.btnNuevo.Text = "Nuevo"
        Me.btnNuevo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnNuevo.ToolTipText = "Agrega una Nueva Producción"
        '
        'btnBuscar
        '
        Me.btnBuscar.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(67, 35)
        Me.btnBuscar.Tag = "Buscar"
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnBuscar.ToolTipText = "Buscar un Control"
        '
        'btnEliminar
        '
        Me.btnEliminar.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(67, 35)
        Me.btnEliminar.Tag = "Eliminar"
        Me.btnEliminar.Text = "Eliminar"
        Me.btnEliminar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnEliminar.ToolTipText = "Eliminar las Producciones Seleccionadas"
        '
        'btnGrabar
        '
        Me.btnGrabar.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnGrabar.Image = CType(resources.GetObject("btnGrabar.Image"), System.Drawing.Image)
        Me.btnGrabar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(67, 35)
        Me.btnGrabar.Tag = "Grabar"
        Me.btnGrabar.Text = "Grabar"
        Me.btnGrabar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnGrabar.ToolTipText = "Guardar Datos"
        '
        'btnCerrar
        '
        Me.btnCerrar.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(67, 35)
        Me.btnCerrar.Tag = "Cerrar"
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCerrar.ToolTipText = "Salir del Formulario"
        '
        'staLabel
        '
        Me.staLabel.Name = "staLabel"
        Me.staLabel.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.staLabel.Size = New System.Drawing.Size(0, 28)
        '
        'menuPrincipal
        '
        Me.menuPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuArchivo})
        Me.menuPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.menuPrincipal.Name = "menuPrincipal"
        Me.menuPrincipal.Size = New System.Drawing.Size(1008, 24)
        Me.menuPrincipal.TabIndex = 33
        Me.menuPrincipal.Text = "MenuStrip1"
        '
        'MnuArchivo
        '
        Me.MnuArchivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuNuevo, Me.MnuBuscar, Me.MnuEliminar, Me.MnuGrabar, Me.MnuDeshacer, Me.MnuCerrar})
        Me.MnuArchivo.Name = "MnuArchivo"
        Me.MnuArchivo.Size = New System.Drawing.Size(54, 20)
        Me.MnuArchivo.Text = "Archivo"
        '
        'MnuNuevo
        '
        Me.MnuNuevo.Image = CType(resources.GetObject("MnuNuevo.Image"), System.Drawing.Image)
        Me.MnuNuevo.Name = "MnuNuevo"
        Me.MnuNuevo.Size = New System.Drawing.Size(118, 22)
        Me.MnuNuevo.Tag = "Nuevo"
        Me.MnuNuevo.Text = "Nuevo"
        Me.MnuNuevo.ToolTipText = "Crear Nuevo Producto"
        '
        'MnuBuscar
        '
        Me.MnuBuscar.Image = CType(resources.GetObject("MnuBuscar.Image"), System.Drawing.Image)
        Me.MnuBuscar.Name = "MnuBuscar"
        Me.MnuBuscar.Size = New System.Drawing.Size(118, 22)
        Me.MnuBuscar.Tag = "Buscar"
        Me.MnuBuscar.Text = "Buscar"
        Me.MnuBuscar.ToolTipText = "Buscar un Producto"
        '
        'MnuEliminar
        '
        Me.MnuEliminar.Image = CType(resources.GetObject("MnuEliminar.Image"), System.Drawing.Image)
        Me.MnuEliminar.Name = "MnuEliminar"
        Me.MnuEliminar.Size = New System.Drawing.Size(118, 22)
        Me.MnuEliminar.Tag = "Eliminar"
        Me.MnuEliminar.Text = "Eliminar"
        Me.MnuEliminar.ToolTipText = "Elimina los Productos Seleccionados"
        '
        'MnuGrabar
        '
        Me.MnuGrabar.Image = CType(resources.GetObject("MnuGrabar.Image"), System.Drawing.Image)
        Me.MnuGrabar.Name = "MnuGrabar"
        Me.MnuGrabar.Size = New System.Drawing.Size(118, 22)
        Me.MnuGrabar.Tag = "Grabar"
        Me.MnuGrabar.Text = "Grabar"
        Me.MnuGrabar.ToolTipText = "Guardar Cambios"
        '
        'MnuDeshacer
        '
        Me.MnuDeshacer.Image = CType(resources.GetObject("MnuDeshacer.Image"), System.Drawing.Image)
        Me.MnuDeshacer.Name = "MnuDeshacer"
        Me.MnuDeshacer.Size = New System.Drawing.Size(118, 22)
        Me.MnuDeshacer.Tag = "Limpiar"
        Me.MnuDeshacer.Text = "Limpiar"
        Me.MnuDeshacer.ToolTipText = "Limpia el Formulario"
        '
        'MnuCerrar
        '
        Me.MnuCerrar.Image = CType(resources.GetObject("MnuCerrar.Image"), System.Drawing.Image)
        Me.MnuCerrar.Name = "MnuCerrar"
        Me.MnuCerrar.Size = New System.Drawing.Size(118, 22)
        Me.MnuCerrar.Tag = "Cerrar"
        Me.MnuCerrar.Text = "Cerrar"
        Me.MnuCerrar.ToolTipText = "Cierra el Formulario"
        '
        'btbxPagina
        '
        Me.btbxPagina.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btbxPagina.Name = "btbxPagina"
        Me.btbxPagina.Text = "Control Producción"
        '
        'btbxMaquinas
        '
        Me.btbxMaquinas.AccessibleRole = System.Windows.Forms.AccessibleRole.ButtonDropDown
        Me.btbxMaquinas.CausesValidation = False
        Me.btbxMaquinas.Location = New System.Drawing.Point(248, 37)
        Me.btbxMaquinas.Name = "btbxMaquinas"
        Me.btbxMaquinas.Size = New System.Drawing.Size(163, 25)
        Me.btbxMaquinas.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btbxPagina})
        Me.btbxMaquinas.TabIndex = 216
        Me.btbxMaquinas.Text = "Control de Recepción"
        '
        'statusStrip
        '
        Me.statusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel})
        Me.statusStrip.Location = New System.Drawing.Point(0, 0)
        Me.statusStrip.Name = "statusStrip"
        Me.statusStrip.Size = New System.Drawing.Size(200, 22)
        Me.statusStrip.TabIndex = 0
        '
        'grpCabecera
        '
        Me.grpCabecera.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCabecera.Controls.Add(Me.lblControl)
        Me.grpCabecera.Controls.Add(Me.tbxControl)
        Me.grpCabecera.Controls.Add(Me.btnAyudaControl)
        Me.grpCabecera.Controls.Add(Me.lblNPrograma)
        Me.grpCabecera.Controls.Add(Me.tbxNPrograma)
        Me.grpCabecera.Controls.Add(Me.btnAyudaPrograma)
        Me.grpCabecera.Controls.Add(Me.lblFecha)
        Me.grpCabecera.Controls.Add(Me.tbxFecha)
        Me.grpCabecera.Controls.Add(Me.lblTurno)
        Me.grpCabecera.Controls.Add(Me.ddlTurno)
        Me.grpCabecera.Location = New System.Drawing.Point(9, 68)
        Me.grpCabecera.Name = "grpCabecera"
        Me.grpCabecera.Size = New System.Drawing.Size(990, 50)
        Me.grpCabecera.TabIndex = 1
        Me.grpCabecera.TabStop = False
        Me.grpCabecera.Text = "Cabecera"
        '
        'lblControl
        '
        Me.lblControl.AutoSize = True
        Me.lblControl.Location = New System.Drawing.Point(6, 22)
        Me.lblControl.Name = "lblControl"
        Me.lblControl.TabIndex = 100
        Me.lblControl.Text = "Control"
        '
        'tbxControl
        '
        Me.tbxControl.Location = New System.Drawing.Point(55, 19)
        Me.tbxControl.MaxLength = 10
        Me.tbxControl.Name = "tbxControl"
        Me.tbxControl.Size = New System.Drawing.Size(71, 20)
        Me.tbxControl.TabIndex = 0
        Me.tbxControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAyudaControl
        '
        Me.btnAyudaControl.Location = New System.Drawing.Point(128, 18)
        Me.btnAyudaControl.Name = "btnAyudaControl"
        Me.btnAyudaControl.Size = New System.Drawing.Size(24, 21)
        Me.btnAyudaControl.TabIndex = 1
        Me.btnAyudaControl.TabStop = False
        Me.btnAyudaControl.Text = "..."
        Me.btnAyudaControl.UseVisualStyleBackColor = True
        '
        'lblNPrograma
        '
        Me.lblNPrograma.AutoSize = True
        Me.lblNPrograma.Location = New System.Drawing.Point(168, 22)
        Me.lblNPrograma.Name = "lblNPrograma"
        Me.lblNPrograma.TabIndex = 103
        Me.lblNPrograma.Text = "Programa"
        '
        'tbxNPrograma
        '
        Me.tbxNPrograma.Location = New System.Drawing.Point(225, 19)
        Me.tbxNPrograma.Name = "tbxNPrograma"
        Me.tbxNPrograma.Size = New System.Drawing.Size(150, 20)
        Me.tbxNPrograma.TabIndex = 2
        '
        'btnAyudaPrograma
        '
        Me.btnAyudaPrograma.Location = New System.Drawing.Point(377, 18)
        Me.btnAyudaPrograma.Name = "btnAyudaPrograma"
        Me.btnAyudaPrograma.Size = New System.Drawing.Size(24, 21)
        Me.btnAyudaPrograma.TabIndex = 3
        Me.btnAyudaPrograma.TabStop = False
        Me.btnAyudaPrograma.Text = "..."
        Me.btnAyudaPrograma.UseVisualStyleBackColor = True
        '
        'lblFecha
        '
        Me.lblFecha.AutoSize = True
        Me.lblFecha.Location = New System.Drawing.Point(420, 22)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.TabIndex = 106
        Me.lblFecha.Text = "Fecha"
        '
        'tbxFecha
        '
        Me.tbxFecha.BackColor = System.Drawing.Color.Transparent
        Me.tbxFecha.Location = New System.Drawing.Point(460, 16)
        Me.tbxFecha.Name = "tbxFecha"
        Me.tbxFecha.Size = New System.Drawing.Size(76, 27)
        Me.tbxFecha.TabIndex = 4
        '
        'lblTurno
        '
        Me.lblTurno.AutoSize = True
        Me.lblTurno.Location = New System.Drawing.Point(555, 22)
        Me.lblTurno.Name = "lblTurno"
        Me.lblTurno.TabIndex = 108
        Me.lblTurno.Text = "Turno"
        '
        'ddlTurno
        '
        Me.ddlTurno.DisplayMember = "DESCRIPCION"
        Me.ddlTurno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTurno.FormattingEnabled = True
        Me.ddlTurno.Location = New System.Drawing.Point(595, 19)
        Me.ddlTurno.Name = "ddlTurno"
        Me.ddlTurno.Size = New System.Drawing.Size(184, 21)
        Me.ddlTurno.TabIndex = 5
        Me.ddlTurno.ValueMember = "Id"
        '
        'grpPersonal
        '
        Me.grpPersonal.Controls.Add(Me.lblE_Colgado)
        Me.grpPersonal.Controls.Add(Me.tbxE_Colgado)
        Me.grpPersonal.Controls.Add(Me.lblE_Horno)
        Me.grpPersonal.Controls.Add(Me.tbxE_Horno)
        Me.grpPersonal.Controls.Add(Me.lblSupTurno)
        Me.grpPersonal.Controls.Add(Me.tbxSupTurno)
        Me.grpPersonal.Controls.Add(Me.lblAsisDescolgado)
        Me.grpPersonal.Controls.Add(Me.tbxAsisDescolgado)
        Me.grpPersonal.Controls.Add(Me.lblInspector)
        Me.grpPersonal.Controls.Add(Me.txtInspector)
        Me.grpPersonal.Location = New System.Drawing.Point(9, 122)
        Me.grpPersonal.Name = "grpPersonal"
        Me.grpPersonal.Size = New System.Drawing.Size(300, 152)
        Me.grpPersonal.TabIndex = 2
        Me.grpPersonal.TabStop = False
        Me.grpPersonal.Text = "Personal"
        '
        'lblE_Colgado
        '
        Me.lblE_Colgado.AutoSize = True
        Me.lblE_Colgado.Location = New System.Drawing.Point(6, 22)
        Me.lblE_Colgado.Name = "lblE_Colgado"
        Me.lblE_Colgado.TabIndex = 110
        Me.lblE_Colgado.Text = "E. Colgado"
        '
        'tbxE_Colgado
        '
        Me.tbxE_Colgado.Location = New System.Drawing.Point(100, 19)
        Me.tbxE_Colgado.MaxLength = 50
        Me.tbxE_Colgado.Name = "tbxE_Colgado"
        Me.tbxE_Colgado.Size = New System.Drawing.Size(190, 20)
        Me.tbxE_Colgado.TabIndex = 0
        '
        'lblE_Horno
        '
        Me.lblE_Horno.AutoSize = True
        Me.lblE_Horno.Location = New System.Drawing.Point(6, 48)
        Me.lblE_Horno.Name = "lblE_Horno"
        Me.lblE_Horno.TabIndex = 112
        Me.lblE_Horno.Text = "E. Horno"
        '
        'tbxE_Horno
        '
        Me.tbxE_Horno.Location = New System.Drawing.Point(100, 45)
        Me.tbxE_Horno.MaxLength = 50
        Me.tbxE_Horno.Name = "tbxE_Horno"
        Me.tbxE_Horno.Size = New System.Drawing.Size(190, 20)
        Me.tbxE_Horno.TabIndex = 1
        '
        'lblSupTurno
        '
        Me.lblSupTurno.AutoSize = True
        Me.lblSupTurno.Location = New System.Drawing.Point(6, 74)
        Me.lblSupTurno.Name = "lblSupTurno"
        Me.lblSupTurno.TabIndex = 114
        Me.lblSupTurno.Text = "Sup. Turno"
        '
        'tbxSupTurno
        '
        Me.tbxSupTurno.Location = New System.Drawing.Point(100, 71)
        Me.tbxSupTurno.MaxLength = 50
        Me.tbxSupTurno.Name = "tbxSupTurno"
        Me.tbxSupTurno.Size = New System.Drawing.Size(190, 20)
        Me.tbxSupTurno.TabIndex = 2
        '
        'lblAsisDescolgado
        '
        Me.lblAsisDescolgado.AutoSize = True
        Me.lblAsisDescolgado.Location = New System.Drawing.Point(6, 100)
        Me.lblAsisDescolgado.Name = "lblAsisDescolgado"
        Me.lblAsisDescolgado.TabIndex = 116
        Me.lblAsisDescolgado.Text = "Asis. Descolgado"
        '
        'tbxAsisDescolgado
        '
        Me.tbxAsisDescolgado.Location = New System.Drawing.Point(100, 97)
        Me.tbxAsisDescolgado.MaxLength = 50
        Me.tbxAsisDescolgado.Name = "tbxAsisDescolgado"
        Me.tbxAsisDescolgado.Size = New System.Drawing.Size(190, 20)
        Me.tbxAsisDescolgado.TabIndex = 3
        '
        'lblInspector
        '
        Me.lblInspector.AutoSize = True
        Me.lblInspector.Location = New System.Drawing.Point(6, 126)
        Me.lblInspector.Name = "lblInspector"
        Me.lblInspector.TabIndex = 118
        Me.lblInspector.Text = "Inspector"
        '
        'txtInspector
        '
        Me.txtInspector.Location = New System.Drawing.Point(100, 123)
        Me.txtInspector.MaxLength = 50
        Me.txtInspector.Name = "txtInspector"
        Me.txtInspector.Size = New System.Drawing.Size(190, 20)
        Me.txtInspector.TabIndex = 4
        '
        'grpHorno
        '
        Me.grpHorno.Controls.Add(Me.lblGasInicio)
        Me.grpHorno.Controls.Add(Me.tbxGasInicio)
        Me.grpHorno.Controls.Add(Me.lblKilogramos)
        Me.grpHorno.Controls.Add(Me.tbxKilogramos)
        Me.grpHorno.Controls.Add(Me.lblNLote)
        Me.grpHorno.Controls.Add(Me.tbxNLote)
        Me.grpHorno.Controls.Add(Me.lblNVigacargada)
        Me.grpHorno.Controls.Add(Me.tbxNVigacargada)
        Me.grpHorno.Controls.Add(Me.lblAlturaInicial)
        Me.grpHorno.Controls.Add(Me.tbxAlturaInicial)
        Me.grpHorno.Controls.Add(Me.lblNInmerHorno)
        Me.grpHorno.Controls.Add(Me.tbxNInmerHorno)
        Me.grpHorno.Controls.Add(Me.lblAlturaIntermedia)
        Me.grpHorno.Controls.Add(Me.tbxAlturaIntermedia)
        Me.grpHorno.Controls.Add(Me.lblDobleInversion)
        Me.grpHorno.Controls.Add(Me.tbxDobleInversion)
        Me.grpHorno.Controls.Add(Me.lblAlturaFinal)
        Me.grpHorno.Controls.Add(Me.tbxAlturaFinal)
        Me.grpHorno.Location = New System.Drawing.Point(315, 122)
        Me.grpHorno.Name = "grpHorno"
        Me.grpHorno.Size = New System.Drawing.Size(330, 152)
        Me.grpHorno.TabIndex = 3
        Me.grpHorno.TabStop = False
        Me.grpHorno.Text = "Horno"
        '
        'lblGasInicio
        '
        Me.lblGasInicio.AutoSize = True
        Me.lblGasInicio.Location = New System.Drawing.Point(6, 22)
        Me.lblGasInicio.Name = "lblGasInicio"
        Me.lblGasInicio.TabIndex = 120
        Me.lblGasInicio.Text = "Gas Inicio"
        '
        'tbxGasInicio
        '
        Me.tbxGasInicio.Location = New System.Drawing.Point(95, 19)
        Me.tbxGasInicio.Name = "tbxGasInicio"
        Me.tbxGasInicio.Size = New System.Drawing.Size(60, 20)
        Me.tbxGasInicio.TabIndex = 0
        Me.tbxGasInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKilogramos
        '
        Me.lblKilogramos.AutoSize = True
        Me.lblKilogramos.Location = New System.Drawing.Point(168, 22)
        Me.lblKilogramos.Name = "lblKilogramos"
        Me.lblKilogramos.TabIndex = 122
        Me.lblKilogramos.Text = "Kilogramos"
        '
        'tbxKilogramos
        '
        Me.tbxKilogramos.Location = New System.Drawing.Point(262, 19)
        Me.tbxKilogramos.Name = "tbxKilogramos"
        Me.tbxKilogramos.Size = New System.Drawing.Size(60, 20)
        Me.tbxKilogramos.TabIndex = 1
        Me.tbxKilogramos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNLote
        '
        Me.lblNLote.AutoSize = True
        Me.lblNLote.Location = New System.Drawing.Point(6, 48)
        Me.lblNLote.Name = "lblNLote"
        Me.lblNLote.TabIndex = 124
        Me.lblNLote.Text = "N° Lote"
        '
        'tbxNLote
        '
        Me.tbxNLote.Location = New System.Drawing.Point(95, 45)
        Me.tbxNLote.Name = "tbxNLote"
        Me.tbxNLote.Size = New System.Drawing.Size(60, 20)
        Me.tbxNLote.TabIndex = 2
        Me.tbxNLote.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNVigacargada
        '
        Me.lblNVigacargada.AutoSize = True
        Me.lblNVigacargada.Location = New System.Drawing.Point(168, 48)
        Me.lblNVigacargada.Name = "lblNVigacargada"
        Me.lblNVigacargada.TabIndex = 126
        Me.lblNVigacargada.Text = "Vigas Cargadas"
        '
        'tbxNVigacargada
        '
        Me.tbxNVigacargada.Location = New System.Drawing.Point(262, 45)
        Me.tbxNVigacargada.Name = "tbxNVigacargada"
        Me.tbxNVigacargada.Size = New System.Drawing.Size(60, 20)
        Me.tbxNVigacargada.TabIndex = 3
        Me.tbxNVigacargada.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAlturaInicial
        '
        Me.lblAlturaInicial.AutoSize = True
        Me.lblAlturaInicial.Location = New System.Drawing.Point(6, 74)
        Me.lblAlturaInicial.Name = "lblAlturaInicial"
        Me.lblAlturaInicial.TabIndex = 128
        Me.lblAlturaInicial.Text = "Alt. Inicial"
        '
        'tbxAlturaInicial
        '
        Me.tbxAlturaInicial.Location = New System.Drawing.Point(95, 71)
        Me.tbxAlturaInicial.Name = "tbxAlturaInicial"
        Me.tbxAlturaInicial.Size = New System.Drawing.Size(60, 20)
        Me.tbxAlturaInicial.TabIndex = 4
        Me.tbxAlturaInicial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNInmerHorno
        '
        Me.lblNInmerHorno.AutoSize = True
        Me.lblNInmerHorno.Location = New System.Drawing.Point(168, 74)
        Me.lblNInmerHorno.Name = "lblNInmerHorno"
        Me.lblNInmerHorno.TabIndex = 130
        Me.lblNInmerHorno.Text = "N° Inmer. Horno"
        '
        'tbxNInmerHorno
        '
        Me.tbxNInmerHorno.Location = New System.Drawing.Point(262, 71)
        Me.tbxNInmerHorno.Name = "tbxNInmerHorno"
        Me.tbxNInmerHorno.Size = New System.Drawing.Size(60, 20)
        Me.tbxNInmerHorno.TabIndex = 5
        Me.tbxNInmerHorno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAlturaIntermedia
        '
        Me.lblAlturaIntermedia.AutoSize = True
        Me.lblAlturaIntermedia.Location = New System.Drawing.Point(6, 100)
        Me.lblAlturaIntermedia.Name = "lblAlturaIntermedia"
        Me.lblAlturaIntermedia.TabIndex = 132
        Me.lblAlturaIntermedia.Text = "Alt. Intermedia"
        '
        'tbxAlturaIntermedia
        '
        Me.tbxAlturaIntermedia.Location = New System.Drawing.Point(95, 97)
        Me.tbxAlturaIntermedia.Name = "tbxAlturaIntermedia"
        Me.tbxAlturaIntermedia.Size = New System.Drawing.Size(60, 20)
        Me.tbxAlturaIntermedia.TabIndex = 6
        Me.tbxAlturaIntermedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDobleInversion
        '
        Me.lblDobleInversion.AutoSize = True
        Me.lblDobleInversion.Location = New System.Drawing.Point(168, 100)
        Me.lblDobleInversion.Name = "lblDobleInversion"
        Me.lblDobleInversion.TabIndex = 134
        Me.lblDobleInversion.Text = "Doble Inmersión"
        '
        'tbxDobleInversion
        '
        Me.tbxDobleInversion.Location = New System.Drawing.Point(262, 97)
        Me.tbxDobleInversion.Name = "tbxDobleInversion"
        Me.tbxDobleInversion.Size = New System.Drawing.Size(60, 20)
        Me.tbxDobleInversion.TabIndex = 7
        Me.tbxDobleInversion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAlturaFinal
        '
        Me.lblAlturaFinal.AutoSize = True
        Me.lblAlturaFinal.Location = New System.Drawing.Point(6, 126)
        Me.lblAlturaFinal.Name = "lblAlturaFinal"
        Me.lblAlturaFinal.TabIndex = 136
        Me.lblAlturaFinal.Text = "Alt. Final"
        '
        'tbxAlturaFinal
        '
        Me.tbxAlturaFinal.Location = New System.Drawing.Point(95, 123)
        Me.tbxAlturaFinal.Name = "tbxAlturaFinal"
        Me.tbxAlturaFinal.Size = New System.Drawing.Size(60, 20)
        Me.tbxAlturaFinal.TabIndex = 8
        Me.tbxAlturaFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpInsumos
        '
        Me.grpInsumos.Controls.Add(Me.lblTierra)
        Me.grpInsumos.Controls.Add(Me.tbxTierra)
        Me.grpInsumos.Controls.Add(Me.lblMate)
        Me.grpInsumos.Controls.Add(Me.tbxMate)
        Me.grpInsumos.Controls.Add(Me.lblEstano)
        Me.grpInsumos.Controls.Add(Me.tbxEstano)
        Me.grpInsumos.Controls.Add(Me.lblAluminio)
        Me.grpInsumos.Controls.Add(Me.tbxAluminio)
        Me.grpInsumos.Controls.Add(Me.lblPlomo)
        Me.grpInsumos.Controls.Add(Me.tbxPlomo)
        Me.grpInsumos.Controls.Add(Me.lblAcidoClori)
        Me.grpInsumos.Controls.Add(Me.tbxAcidoClori)
        Me.grpInsumos.Controls.Add(Me.lblDesengrasante)
        Me.grpInsumos.Controls.Add(Me.tbxDesengrasante)
        Me.grpInsumos.Controls.Add(Me.lblCloruroZinc)
        Me.grpInsumos.Controls.Add(Me.tbxCloruroZinc)
        Me.grpInsumos.Controls.Add(Me.lblCloruroAmoniaco)
        Me.grpInsumos.Controls.Add(Me.tbxCloruroAmoniaco)
        Me.grpInsumos.Controls.Add(Me.lblSalFlux)
        Me.grpInsumos.Controls.Add(Me.tbxSalFlux)
        Me.grpInsumos.Location = New System.Drawing.Point(651, 122)
        Me.grpInsumos.Name = "grpInsumos"
        Me.grpInsumos.Size = New System.Drawing.Size(348, 152)
        Me.grpInsumos.TabIndex = 4
        Me.grpInsumos.TabStop = False
        Me.grpInsumos.Text = "Insumos"
        '
        'lblTierra
        '
        Me.lblTierra.AutoSize = True
        Me.lblTierra.Location = New System.Drawing.Point(6, 22)
        Me.lblTierra.Name = "lblTierra"
        Me.lblTierra.TabIndex = 138
        Me.lblTierra.Text = "Tierra"
        '
        'tbxTierra
        '
        Me.tbxTierra.Location = New System.Drawing.Point(105, 19)
        Me.tbxTierra.Name = "tbxTierra"
        Me.tbxTierra.Size = New System.Drawing.Size(60, 20)
        Me.tbxTierra.TabIndex = 0
        Me.tbxTierra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMate
        '
        Me.lblMate.AutoSize = True
        Me.lblMate.Location = New System.Drawing.Point(178, 22)
        Me.lblMate.Name = "lblMate"
        Me.lblMate.TabIndex = 140
        Me.lblMate.Text = "Mate"
        '
        'tbxMate
        '
        Me.tbxMate.Location = New System.Drawing.Point(280, 19)
        Me.tbxMate.Name = "tbxMate"
        Me.tbxMate.Size = New System.Drawing.Size(60, 20)
        Me.tbxMate.TabIndex = 1
        Me.tbxMate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEstano
        '
        Me.lblEstano.AutoSize = True
        Me.lblEstano.Location = New System.Drawing.Point(6, 48)
        Me.lblEstano.Name = "lblEstano"
        Me.lblEstano.TabIndex = 142
        Me.lblEstano.Text = "Estaño"
        '
        'tbxEstano
        '
        Me.tbxEstano.Location = New System.Drawing.Point(105, 45)
        Me.tbxEstano.Name = "tbxEstano"
        Me.tbxEstano.Size = New System.Drawing.Size(60, 20)
        Me.tbxEstano.TabIndex = 2
        Me.tbxEstano.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAluminio
        '
        Me.lblAluminio.AutoSize = True
        Me.lblAluminio.Location = New System.Drawing.Point(178, 48)
        Me.lblAluminio.Name = "lblAluminio"
        Me.lblAluminio.TabIndex = 144
        Me.lblAluminio.Text = "Aluminio"
        '
        'tbxAluminio
        '
        Me.tbxAluminio.Location = New System.Drawing.Point(280, 45)
        Me.tbxAluminio.Name = "tbxAluminio"
        Me.tbxAluminio.Size = New System.Drawing.Size(60, 20)
        Me.tbxAluminio.TabIndex = 3
        Me.tbxAluminio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPlomo
        '
        Me.lblPlomo.AutoSize = True
        Me.lblPlomo.Location = New System.Drawing.Point(6, 74)
        Me.lblPlomo.Name = "lblPlomo"
        Me.lblPlomo.TabIndex = 146
        Me.lblPlomo.Text = "Plomo"
        '
        'tbxPlomo
        '
        Me.tbxPlomo.Location = New System.Drawing.Point(105, 71)
        Me.tbxPlomo.Name = "tbxPlomo"
        Me.tbxPlomo.Size = New System.Drawing.Size(60, 20)
        Me.tbxPlomo.TabIndex = 4
        Me.tbxPlomo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAcidoClori
        '
        Me.lblAcidoClori.AutoSize = True
        Me.lblAcidoClori.Location = New System.Drawing.Point(178, 74)
        Me.lblAcidoClori.Name = "lblAcidoClori"
        Me.lblAcidoClori.TabIndex = 148
        Me.lblAcidoClori.Text = "Ácido Clorhídrico"
        '
        'tbxAcidoClori
        '
        Me.tbxAcidoClori.Location = New System.Drawing.Point(280, 71)
        Me.tbxAcidoClori.Name = "tbxAcidoClori"
        Me.tbxAcidoClori.Size = New System.Drawing.Size(60, 20)
        Me.tbxAcidoClori.TabIndex = 5
        Me.tbxAcidoClori.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDesengrasante
        '
        Me.lblDesengrasante.AutoSize = True
        Me.lblDesengrasante.Location = New System.Drawing.Point(6, 100)
        Me.lblDesengrasante.Name = "lblDesengrasante"
        Me.lblDesengrasante.TabIndex = 150
        Me.lblDesengrasante.Text = "Desengrasante"
        '
        'tbxDesengrasante
        '
        Me.tbxDesengrasante.Location = New System.Drawing.Point(105, 97)
        Me.tbxDesengrasante.Name = "tbxDesengrasante"
        Me.tbxDesengrasante.Size = New System.Drawing.Size(60, 20)
        Me.tbxDesengrasante.TabIndex = 6
        Me.tbxDesengrasante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCloruroZinc
        '
        Me.lblCloruroZinc.AutoSize = True
        Me.lblCloruroZinc.Location = New System.Drawing.Point(178, 100)
        Me.lblCloruroZinc.Name = "lblCloruroZinc"
        Me.lblCloruroZinc.TabIndex = 152
        Me.lblCloruroZinc.Text = "Cloruro Zinc"
        '
        'tbxCloruroZinc
        '
        Me.tbxCloruroZinc.Location = New System.Drawing.Point(280, 97)
        Me.tbxCloruroZinc.Name = "tbxCloruroZinc"
        Me.tbxCloruroZinc.Size = New System.Drawing.Size(60, 20)
        Me.tbxCloruroZinc.TabIndex = 7
        Me.tbxCloruroZinc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCloruroAmoniaco
        '
        Me.lblCloruroAmoniaco.AutoSize = True
        Me.lblCloruroAmoniaco.Location = New System.Drawing.Point(6, 126)
        Me.lblCloruroAmoniaco.Name = "lblCloruroAmoniaco"
        Me.lblCloruroAmoniaco.TabIndex = 154
        Me.lblCloruroAmoniaco.Text = "Cloruro Amoníaco"
        '
        'tbxCloruroAmoniaco
        '
        Me.tbxCloruroAmoniaco.Location = New System.Drawing.Point(105, 123)
        Me.tbxCloruroAmoniaco.Name = "tbxCloruroAmoniaco"
        Me.tbxCloruroAmoniaco.Size = New System.Drawing.Size(60, 20)
        Me.tbxCloruroAmoniaco.TabIndex = 8
        Me.tbxCloruroAmoniaco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSalFlux
        '
        Me.lblSalFlux.AutoSize = True
        Me.lblSalFlux.Location = New System.Drawing.Point(178, 126)
        Me.lblSalFlux.Name = "lblSalFlux"
        Me.lblSalFlux.TabIndex = 156
        Me.lblSalFlux.Text = "Sal Flux"
        '
        'tbxSalFlux
        '
        Me.tbxSalFlux.Location = New System.Drawing.Point(280, 123)
        Me.tbxSalFlux.Name = "tbxSalFlux"
        Me.tbxSalFlux.Size = New System.Drawing.Size(60, 20)
        Me.tbxSalFlux.TabIndex = 9
        Me.tbxSalFlux.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpDetalle
        '
        Me.grpDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDetalle.Controls.Add(Me.dtgPrincipal)
        Me.grpDetalle.Location = New System.Drawing.Point(9, 280)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(990, 264)
        Me.grpDetalle.TabIndex = 5
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Detalle Descolgado"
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
        Me.dtgPrincipal.Location = New System.Drawing.Point(9, 18)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowEditingIcon = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(972, 238)
        Me.dtgPrincipal.TabIndex = 0
        '
        'lblProduccionTurno
        '
        Me.lblProduccionTurno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblProduccionTurno.AutoSize = True
        Me.lblProduccionTurno.Location = New System.Drawing.Point(12, 563)
        Me.lblProduccionTurno.Name = "lblProduccionTurno"
        Me.lblProduccionTurno.TabIndex = 164
        Me.lblProduccionTurno.Text = "Producción Turno"
        '
        'tbxProduccionTurno
        '
        Me.tbxProduccionTurno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbxProduccionTurno.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxProduccionTurno.Location = New System.Drawing.Point(105, 560)
        Me.tbxProduccionTurno.Name = "tbxProduccionTurno"
        Me.tbxProduccionTurno.ReadOnly = True
        Me.tbxProduccionTurno.Size = New System.Drawing.Size(80, 20)
        Me.tbxProduccionTurno.TabIndex = 6
        Me.tbxProduccionTurno.TabStop = False
        Me.tbxProduccionTurno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblReproceso
        '
        Me.lblReproceso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblReproceso.AutoSize = True
        Me.lblReproceso.Location = New System.Drawing.Point(200, 563)
        Me.lblReproceso.Name = "lblReproceso"
        Me.lblReproceso.TabIndex = 166
        Me.lblReproceso.Text = "Reproceso"
        '
        'tbxReproceso
        '
        Me.tbxReproceso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbxReproceso.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxReproceso.Location = New System.Drawing.Point(258, 560)
        Me.tbxReproceso.Name = "tbxReproceso"
        Me.tbxReproceso.ReadOnly = True
        Me.tbxReproceso.Size = New System.Drawing.Size(80, 20)
        Me.tbxReproceso.TabIndex = 7
        Me.tbxReproceso.TabStop = False
        Me.tbxReproceso.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRechazo
        '
        Me.lblRechazo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRechazo.AutoSize = True
        Me.lblRechazo.Location = New System.Drawing.Point(353, 563)
        Me.lblRechazo.Name = "lblRechazo"
        Me.lblRechazo.TabIndex = 168
        Me.lblRechazo.Text = "Rechazo"
        '
        'tbxRechazo
        '
        Me.tbxRechazo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbxRechazo.Location = New System.Drawing.Point(403, 560)
        Me.tbxRechazo.Name = "tbxRechazo"
        Me.tbxRechazo.Size = New System.Drawing.Size(80, 20)
        Me.tbxRechazo.TabIndex = 8
        Me.tbxRechazo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(498, 563)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.TabIndex = 170
        Me.lblTotal.Text = "Total"
        '
        'tbxTotal
        '
        Me.tbxTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbxTotal.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tbxTotal.Location = New System.Drawing.Point(530, 560)
        Me.tbxTotal.Name = "tbxTotal"
        Me.tbxTotal.ReadOnly = True
        Me.tbxTotal.Size = New System.Drawing.Size(80, 20)
        Me.tbxTotal.TabIndex = 9
        Me.tbxTotal.TabStop = False
        Me.tbxTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAgregar
        '
        Me.btnAgregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAgregar.Location = New System.Drawing.Point(811, 550)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(90, 40)
        Me.btnAgregar.TabIndex = 10
        Me.btnAgregar.Text = "Agregar"
        Me.btnAgregar.UseVisualStyleBackColor = True
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(909, 550)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(90, 40)
        Me.btnImprimir.TabIndex = 11
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'Frm_Control_Produccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 632)
        Me.Controls.Add(Me.btbxMaquinas)
        Me.Controls.Add(Me.tbxDia)
        Me.Controls.Add(Me.lbdia)
        Me.Controls.Add(Me.lbMes)
        Me.Controls.Add(Me.tbxMes)
        Me.Controls.Add(Me.lbAnio)
        Me.Controls.Add(Me.tbxAnio)
        Me.Controls.Add(Me.tlsControlProduccion)
        Me.Controls.Add(Me.statusStrip)
        Me.Controls.Add(Me.menuPrincipal)
        Me.Controls.Add(Me.grpCabecera)
        Me.Controls.Add(Me.grpPersonal)
        Me.Controls.Add(Me.grpHorno)
        Me.Controls.Add(Me.grpInsumos)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.lblProduccionTurno)
        Me.Controls.Add(Me.tbxProduccionTurno)
        Me.Controls.Add(Me.lblReproceso)
        Me.Controls.Add(Me.tbxReproceso)
        Me.Controls.Add(Me.lblRechazo)
        Me.Controls.Add(Me.tbxRechazo)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.tbxTotal)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.btnImprimir)
        Me.Name = "Frm_Control_Produccion"
        Me.Text = "Control de Producción"
        Me.tlsControlProduccion.ResumeLayout(False)
        Me.tlsControlProduccion.PerformLayout()
        Me.menuPrincipal.ResumeLayout(False)
        Me.menuPrincipal.PerformLayout()
        Me.statusStrip.ResumeLayout(False)
        Me.statusStrip.PerformLayout()
        Me.grpCabecera.ResumeLayout(False)
        Me.grpCabecera.PerformLayout()
        Me.grpPersonal.ResumeLayout(False)
        Me.grpPersonal.PerformLayout()
        Me.grpHorno.ResumeLayout(False)
        Me.grpHorno.PerformLayout()
        Me.grpInsumos.ResumeLayout(False)
        Me.grpInsumos.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents tbxDia As System.Windows.Forms.TextBox
    Private WithEvents lbdia As System.Windows.Forms.Label
    Private WithEvents lbMes As System.Windows.Forms.Label
    Private WithEvents tbxMes As System.Windows.Forms.TextBox
    Private WithEvents lbAnio As System.Windows.Forms.Label
    Private WithEvents tbxAnio As System.Windows.Forms.TextBox
    Private WithEvents tlsControlProduccion As System.Windows.Forms.ToolStrip
    Private WithEvents btnNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnBuscar As System.Windows.Forms.ToolStripButton
    Private WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnGrabar As System.Windows.Forms.ToolStripButton
    Private WithEvents btnCerrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents staLabel As System.Windows.Forms.ToolStripLabel
    Private WithEvents menuPrincipal As System.Windows.Forms.MenuStrip
    Private WithEvents MnuArchivo As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents MnuNuevo As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents MnuBuscar As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents MnuEliminar As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents MnuGrabar As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents MnuDeshacer As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents MnuCerrar As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents statusStrip As System.Windows.Forms.StatusStrip
    Private WithEvents btbxPagina As DevComponents.DotNetBar.ButtonItem
    Private WithEvents btbxMaquinas As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblControl As System.Windows.Forms.Label
    Friend WithEvents tbxControl As System.Windows.Forms.TextBox
    Friend WithEvents btnAyudaControl As System.Windows.Forms.Button
    Friend WithEvents lblNPrograma As System.Windows.Forms.Label
    Friend WithEvents tbxNPrograma As System.Windows.Forms.TextBox
    Friend WithEvents btnAyudaPrograma As System.Windows.Forms.Button
    Friend WithEvents lblFecha As System.Windows.Forms.Label
    Friend WithEvents tbxFecha As fecha.UcsFecha
    Friend WithEvents lblTurno As System.Windows.Forms.Label
    Friend WithEvents ddlTurno As System.Windows.Forms.ComboBox
    Friend WithEvents lblE_Colgado As System.Windows.Forms.Label
    Friend WithEvents tbxE_Colgado As System.Windows.Forms.TextBox
    Friend WithEvents lblE_Horno As System.Windows.Forms.Label
    Friend WithEvents tbxE_Horno As System.Windows.Forms.TextBox
    Friend WithEvents lblSupTurno As System.Windows.Forms.Label
    Friend WithEvents tbxSupTurno As System.Windows.Forms.TextBox
    Friend WithEvents lblAsisDescolgado As System.Windows.Forms.Label
    Friend WithEvents tbxAsisDescolgado As System.Windows.Forms.TextBox
    Friend WithEvents lblInspector As System.Windows.Forms.Label
    Friend WithEvents txtInspector As System.Windows.Forms.TextBox
    Friend WithEvents lblGasInicio As System.Windows.Forms.Label
    Friend WithEvents tbxGasInicio As System.Windows.Forms.TextBox
    Friend WithEvents lblKilogramos As System.Windows.Forms.Label
    Friend WithEvents tbxKilogramos As System.Windows.Forms.TextBox
    Friend WithEvents lblNLote As System.Windows.Forms.Label
    Friend WithEvents tbxNLote As System.Windows.Forms.TextBox
    Friend WithEvents lblNVigacargada As System.Windows.Forms.Label
    Friend WithEvents tbxNVigacargada As System.Windows.Forms.TextBox
    Friend WithEvents lblAlturaInicial As System.Windows.Forms.Label
    Friend WithEvents tbxAlturaInicial As System.Windows.Forms.TextBox
    Friend WithEvents lblNInmerHorno As System.Windows.Forms.Label
    Friend WithEvents tbxNInmerHorno As System.Windows.Forms.TextBox
    Friend WithEvents lblAlturaIntermedia As System.Windows.Forms.Label
    Friend WithEvents tbxAlturaIntermedia As System.Windows.Forms.TextBox
    Friend WithEvents lblDobleInversion As System.Windows.Forms.Label
    Friend WithEvents tbxDobleInversion As System.Windows.Forms.TextBox
    Friend WithEvents lblAlturaFinal As System.Windows.Forms.Label
    Friend WithEvents tbxAlturaFinal As System.Windows.Forms.TextBox
    Friend WithEvents lblTierra As System.Windows.Forms.Label
    Friend WithEvents tbxTierra As System.Windows.Forms.TextBox
    Friend WithEvents lblMate As System.Windows.Forms.Label
    Friend WithEvents tbxMate As System.Windows.Forms.TextBox
    Friend WithEvents lblEstano As System.Windows.Forms.Label
    Friend WithEvents tbxEstano As System.Windows.Forms.TextBox
    Friend WithEvents lblAluminio As System.Windows.Forms.Label
    Friend WithEvents tbxAluminio As System.Windows.Forms.TextBox
    Friend WithEvents lblPlomo As System.Windows.Forms.Label
    Friend WithEvents tbxPlomo As System.Windows.Forms.TextBox
    Friend WithEvents lblAcidoClori As System.Windows.Forms.Label
    Friend WithEvents tbxAcidoClori As System.Windows.Forms.TextBox
    Friend WithEvents lblDesengrasante As System.Windows.Forms.Label
    Friend WithEvents tbxDesengrasante As System.Windows.Forms.TextBox
    Friend WithEvents lblCloruroZinc As System.Windows.Forms.Label
    Friend WithEvents tbxCloruroZinc As System.Windows.Forms.TextBox
    Friend WithEvents lblCloruroAmoniaco As System.Windows.Forms.Label
    Friend WithEvents tbxCloruroAmoniaco As System.Windows.Forms.TextBox
    Friend WithEvents lblSalFlux As System.Windows.Forms.Label
    Friend WithEvents tbxSalFlux As System.Windows.Forms.TextBox
    Friend WithEvents dtgPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents grpCabecera As System.Windows.Forms.GroupBox
    Friend WithEvents grpPersonal As System.Windows.Forms.GroupBox
    Friend WithEvents grpHorno As System.Windows.Forms.GroupBox
    Friend WithEvents grpInsumos As System.Windows.Forms.GroupBox
    Friend WithEvents grpDetalle As System.Windows.Forms.GroupBox
    Friend WithEvents lblProduccionTurno As System.Windows.Forms.Label
    Friend WithEvents tbxProduccionTurno As System.Windows.Forms.TextBox
    Friend WithEvents lblReproceso As System.Windows.Forms.Label
    Friend WithEvents tbxReproceso As System.Windows.Forms.TextBox
    Friend WithEvents lblRechazo As System.Windows.Forms.Label
    Friend WithEvents tbxRechazo As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents tbxTotal As System.Windows.Forms.TextBox
    Friend WithEvents btnAgregar As System.Windows.Forms.Button
    Friend WithEvents btnImprimir As System.Windows.Forms.Button

End Class
