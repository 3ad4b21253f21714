<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Mantenedor_ConsClientes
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
        Me.grpNuevoHuerto = New System.Windows.Forms.GroupBox
        Me.grpCodVendedor = New System.Windows.Forms.GroupBox
        Me.btnBuscardorHasta = New System.Windows.Forms.Button
        Me.btnBuscardorDesde = New System.Windows.Forms.Button
        Me.tbxHasta = New System.Windows.Forms.TextBox
        Me.tbxDesde = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkRangoCodVendedor = New System.Windows.Forms.CheckBox
        Me.chkBloqueado = New System.Windows.Forms.CheckBox
        Me.tbxRut = New System.Windows.Forms.TextBox
        Me.tbxNombre = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dgrPrincipal = New System.Windows.Forms.DataGridView
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnNuevo = New System.Windows.Forms.ToolStripButton
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton
        Me.btnImprimir = New System.Windows.Forms.ToolStripButton
        Me.btnCerrar = New System.Windows.Forms.Button
        Me.btnLimpiar = New System.Windows.Forms.Button
        Me.Status = New System.Windows.Forms.StatusStrip
        Me.btnBuscar = New System.Windows.Forms.Button
        Me.grpNuevoHuerto.SuspendLayout()
        Me.grpCodVendedor.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgrPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpNuevoHuerto
        '
        Me.grpNuevoHuerto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpNuevoHuerto.Controls.Add(Me.grpCodVendedor)
        Me.grpNuevoHuerto.Controls.Add(Me.chkRangoCodVendedor)
        Me.grpNuevoHuerto.Controls.Add(Me.chkBloqueado)
        Me.grpNuevoHuerto.Controls.Add(Me.tbxRut)
        Me.grpNuevoHuerto.Controls.Add(Me.tbxNombre)
        Me.grpNuevoHuerto.Controls.Add(Me.Label8)
        Me.grpNuevoHuerto.Controls.Add(Me.Label4)
        Me.grpNuevoHuerto.Location = New System.Drawing.Point(4, 27)
        Me.grpNuevoHuerto.Name = "grpNuevoHuerto"
        Me.grpNuevoHuerto.Size = New System.Drawing.Size(882, 95)
        Me.grpNuevoHuerto.TabIndex = 1
        Me.grpNuevoHuerto.TabStop = False
        Me.grpNuevoHuerto.Text = "Búsqueda"
        '
        'grpCodVendedor
        '
        Me.grpCodVendedor.Controls.Add(Me.btnBuscardorHasta)
        Me.grpCodVendedor.Controls.Add(Me.btnBuscardorDesde)
        Me.grpCodVendedor.Controls.Add(Me.tbxHasta)
        Me.grpCodVendedor.Controls.Add(Me.tbxDesde)
        Me.grpCodVendedor.Controls.Add(Me.Label2)
        Me.grpCodVendedor.Controls.Add(Me.Label1)
        Me.grpCodVendedor.Location = New System.Drawing.Point(498, 26)
        Me.grpCodVendedor.Name = "grpCodVendedor"
        Me.grpCodVendedor.Size = New System.Drawing.Size(179, 64)
        Me.grpCodVendedor.TabIndex = 6
        Me.grpCodVendedor.TabStop = False
        Me.grpCodVendedor.Text = "Rangp Cód. Vendedor"
        '
        'btnBuscardorHasta
        '
        Me.btnBuscardorHasta.Location = New System.Drawing.Point(142, 37)
        Me.btnBuscardorHasta.Name = "btnBuscardorHasta"
        Me.btnBuscardorHasta.Size = New System.Drawing.Size(26, 21)
        Me.btnBuscardorHasta.TabIndex = 10
        Me.btnBuscardorHasta.TabStop = False
        Me.btnBuscardorHasta.Text = "..."
        Me.btnBuscardorHasta.UseVisualStyleBackColor = True
        '
        'btnBuscardorDesde
        '
        Me.btnBuscardorDesde.Location = New System.Drawing.Point(142, 12)
        Me.btnBuscardorDesde.Name = "btnBuscardorDesde"
        Me.btnBuscardorDesde.Size = New System.Drawing.Size(26, 21)
        Me.btnBuscardorDesde.TabIndex = 8
        Me.btnBuscardorDesde.TabStop = False
        Me.btnBuscardorDesde.Text = "..."
        Me.btnBuscardorDesde.UseVisualStyleBackColor = True
        '
        'tbxHasta
        '
        Me.tbxHasta.Location = New System.Drawing.Point(59, 38)
        Me.tbxHasta.MaxLength = 10
        Me.tbxHasta.Name = "tbxHasta"
        Me.tbxHasta.Size = New System.Drawing.Size(82, 20)
        Me.tbxHasta.TabIndex = 8
        '
        'tbxDesde
        '
        Me.tbxDesde.Location = New System.Drawing.Point(59, 13)
        Me.tbxDesde.MaxLength = 10
        Me.tbxDesde.Name = "tbxDesde"
        Me.tbxDesde.Size = New System.Drawing.Size(82, 20)
        Me.tbxDesde.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Hasta"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Desde"
        '
        'chkRangoCodVendedor
        '
        Me.chkRangoCodVendedor.AutoSize = True
        Me.chkRangoCodVendedor.Location = New System.Drawing.Point(498, 11)
        Me.chkRangoCodVendedor.Name = "chkRangoCodVendedor"
        Me.chkRangoCodVendedor.Size = New System.Drawing.Size(132, 17)
        Me.chkRangoCodVendedor.TabIndex = 5
        Me.chkRangoCodVendedor.Text = "Rango Cód. Vendedor"
        Me.chkRangoCodVendedor.UseVisualStyleBackColor = True
        '
        'chkBloqueado
        '
        Me.chkBloqueado.AutoSize = True
        Me.chkBloqueado.Location = New System.Drawing.Point(404, 24)
        Me.chkBloqueado.Name = "chkBloqueado"
        Me.chkBloqueado.Size = New System.Drawing.Size(77, 17)
        Me.chkBloqueado.TabIndex = 4
        Me.chkBloqueado.Text = "Bloqueado"
        Me.chkBloqueado.UseVisualStyleBackColor = True
        '
        'tbxRut
        '
        Me.tbxRut.Location = New System.Drawing.Point(38, 22)
        Me.tbxRut.MaxLength = 10
        Me.tbxRut.Name = "tbxRut"
        Me.tbxRut.Size = New System.Drawing.Size(82, 20)
        Me.tbxRut.TabIndex = 2
        '
        'tbxNombre
        '
        Me.tbxNombre.Location = New System.Drawing.Point(191, 22)
        Me.tbxNombre.MaxLength = 100
        Me.tbxNombre.Name = "tbxNombre"
        Me.tbxNombre.Size = New System.Drawing.Size(194, 20)
        Me.tbxNombre.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Rut"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(141, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Nombre"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.dgrPrincipal)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 124)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(882, 260)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Resultado"
        '
        'dgrPrincipal
        '
        Me.dgrPrincipal.AllowUserToAddRows = False
        Me.dgrPrincipal.AllowUserToDeleteRows = False
        Me.dgrPrincipal.AllowUserToOrderColumns = True
        Me.dgrPrincipal.AllowUserToResizeRows = False
        Me.dgrPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgrPrincipal.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dgrPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrPrincipal.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgrPrincipal.Location = New System.Drawing.Point(9, 19)
        Me.dgrPrincipal.Name = "dgrPrincipal"
        Me.dgrPrincipal.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgrPrincipal.ShowCellErrors = False
        Me.dgrPrincipal.ShowCellToolTips = False
        Me.dgrPrincipal.ShowEditingIcon = False
        Me.dgrPrincipal.ShowRowErrors = False
        Me.dgrPrincipal.Size = New System.Drawing.Size(870, 235)
        Me.dgrPrincipal.TabIndex = 10
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNuevo, Me.btnEliminar, Me.btnImprimir})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(893, 25)
        Me.ToolStrip1.TabIndex = 105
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
        Me.btnEliminar.Text = "ToolStripButton3"
        Me.btnEliminar.ToolTipText = "Eliminar"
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
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.Image = My.Resources.Resources.salir
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCerrar.Location = New System.Drawing.Point(769, 390)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(87, 38)
        Me.btnCerrar.TabIndex = 13
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar.Location = New System.Drawing.Point(659, 389)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(86, 39)
        Me.btnLimpiar.TabIndex = 12
        Me.btnLimpiar.Text = "Limpiar"
        Me.btnLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar.UseVisualStyleBackColor = True
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Location = New System.Drawing.Point(0, 431)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(893, 22)
        Me.Status.SizingGrip = False
        Me.Status.TabIndex = 106
        Me.Status.Text = "Listo"
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBuscar.Location = New System.Drawing.Point(549, 390)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(86, 39)
        Me.btnBuscar.TabIndex = 11
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'Frm_Mantenedor_ConsClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(893, 453)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpNuevoHuerto)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Mantenedor_ConsClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenedor Clientes"
        Me.grpNuevoHuerto.ResumeLayout(False)
        Me.grpNuevoHuerto.PerformLayout()
        Me.grpCodVendedor.ResumeLayout(False)
        Me.grpCodVendedor.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgrPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpNuevoHuerto As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbxNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgrPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbxRut As System.Windows.Forms.TextBox
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents chkBloqueado As System.Windows.Forms.CheckBox
    Friend WithEvents chkRangoCodVendedor As System.Windows.Forms.CheckBox
    Friend WithEvents grpCodVendedor As System.Windows.Forms.GroupBox
    Friend WithEvents tbxHasta As System.Windows.Forms.TextBox
    Friend WithEvents tbxDesde As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents btnBuscardorHasta As System.Windows.Forms.Button
    Friend WithEvents btnBuscardorDesde As System.Windows.Forms.Button
End Class
