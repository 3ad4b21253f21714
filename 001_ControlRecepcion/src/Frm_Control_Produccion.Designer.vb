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
        Me.tlsControlProduccion.SuspendLayout()
        Me.menuPrincipal.SuspendLayout()
        Me.statusStrip.SuspendLayout()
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
        'Frm_Control_Produccion
        '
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
        Me.Name = "Frm_Control_Produccion"
        Me.tlsControlProduccion.ResumeLayout(False)
        Me.tlsControlProduccion.PerformLayout()
        Me.menuPrincipal.ResumeLayout(False)
        Me.menuPrincipal.PerformLayout()
        Me.statusStrip.ResumeLayout(False)
        Me.statusStrip.PerformLayout()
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
    Private WithEvents btnBuscar As System.Windows.Forms.ToolStripButton
    Private WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Private WithEvents btnGrabar As System.Windows.Forms.ToolStripButton
    Private WithEvents btnCerrar As System.Windows.Forms.ToolStripButton
    Private WithEvents staLabel As System.Windows.Forms.ToolStripLabel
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

End Class
