<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Mantenedor_Usuario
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Mantenedor_Usuario))
        Me.grpRegión = New System.Windows.Forms.GroupBox
        Me.tbxconfirmar = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbxNombre = New System.Windows.Forms.TextBox
        Me.lblNombre = New System.Windows.Forms.Label
        Me.tbxContrasena = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnGrabar = New System.Windows.Forms.Button
        Me.tbxUsuario = New System.Windows.Forms.TextBox
        Me.lblUsuario = New System.Windows.Forms.Label
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.Status = New System.Windows.Forms.StatusStrip
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar
        Me.dgrPrincipal = New System.Windows.Forms.DataGridView
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnNuevo = New System.Windows.Forms.ToolStripButton
        Me.btnGuardar = New System.Windows.Forms.ToolStripButton
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton
        Me.btnImprimir = New System.Windows.Forms.ToolStripButton
        Me.btnPrivilegio = New System.Windows.Forms.ToolStripButton
        Me.grpRegión.SuspendLayout()
        CType(Me.dgrPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpRegión
        '
        Me.grpRegión.Controls.Add(Me.tbxconfirmar)
        Me.grpRegión.Controls.Add(Me.Label1)
        Me.grpRegión.Controls.Add(Me.tbxNombre)
        Me.grpRegión.Controls.Add(Me.lblNombre)
        Me.grpRegión.Controls.Add(Me.tbxContrasena)
        Me.grpRegión.Controls.Add(Me.Label3)
        Me.grpRegión.Controls.Add(Me.btnCancelar)
        Me.grpRegión.Controls.Add(Me.btnGrabar)
        Me.grpRegión.Controls.Add(Me.tbxUsuario)
        Me.grpRegión.Controls.Add(Me.lblUsuario)
        Me.grpRegión.Enabled = False
        Me.grpRegión.Location = New System.Drawing.Point(14, 31)
        Me.grpRegión.Name = "grpRegión"
        Me.grpRegión.Size = New System.Drawing.Size(348, 135)
        Me.grpRegión.TabIndex = 1
        Me.grpRegión.TabStop = False
        Me.grpRegión.Text = "Nuevo Usuario"
        '
        'tbxconfirmar
        '
        Me.tbxconfirmar.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbxconfirmar.Location = New System.Drawing.Point(69, 97)
        Me.tbxconfirmar.MaxLength = 10
        Me.tbxconfirmar.Name = "tbxconfirmar"
        Me.tbxconfirmar.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbxconfirmar.Size = New System.Drawing.Size(70, 20)
        Me.tbxconfirmar.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Confirmar"
        '
        'tbxNombre
        '
        Me.tbxNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbxNombre.Location = New System.Drawing.Point(69, 45)
        Me.tbxNombre.MaxLength = 30
        Me.tbxNombre.Name = "tbxNombre"
        Me.tbxNombre.Size = New System.Drawing.Size(227, 20)
        Me.tbxNombre.TabIndex = 3
        '
        'lblNombre
        '
        Me.lblNombre.AutoSize = True
        Me.lblNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombre.Location = New System.Drawing.Point(6, 48)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(44, 13)
        Me.lblNombre.TabIndex = 7
        Me.lblNombre.Text = "Nombre"
        '
        'tbxContrasena
        '
        Me.tbxContrasena.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbxContrasena.Location = New System.Drawing.Point(69, 71)
        Me.tbxContrasena.MaxLength = 10
        Me.tbxContrasena.Name = "tbxContrasena"
        Me.tbxContrasena.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbxContrasena.Size = New System.Drawing.Size(70, 20)
        Me.tbxContrasena.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Contraseña"
        '
        'btnCancelar
        '
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(254, 86)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(88, 41)
        Me.btnCancelar.TabIndex = 7
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnGrabar
        '
        Me.btnGrabar.Image = My.Resources.Resources.save_32
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(161, 86)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(87, 41)
        Me.btnGrabar.TabIndex = 6
        Me.btnGrabar.Text = "Grabar"
        Me.btnGrabar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGrabar.UseVisualStyleBackColor = True
        '
        'tbxUsuario
        '
        Me.tbxUsuario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbxUsuario.Location = New System.Drawing.Point(69, 19)
        Me.tbxUsuario.MaxLength = 10
        Me.tbxUsuario.Name = "tbxUsuario"
        Me.tbxUsuario.Size = New System.Drawing.Size(85, 20)
        Me.tbxUsuario.TabIndex = 2
        '
        'lblUsuario
        '
        Me.lblUsuario.AutoSize = True
        Me.lblUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuario.Location = New System.Drawing.Point(7, 22)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(43, 13)
        Me.lblUsuario.TabIndex = 0
        Me.lblUsuario.Text = "Usuario"
        '
        'staLabel
        '
        Me.staLabel.AutoToolTip = True
        Me.staLabel.BackColor = System.Drawing.SystemColors.Control
        Me.staLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.staLabel.Name = "staLabel"
        Me.staLabel.Size = New System.Drawing.Size(359, 17)
        Me.staLabel.Spring = True
        Me.staLabel.Text = "Listo"
        Me.staLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress})
        Me.Status.Location = New System.Drawing.Point(0, 419)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(374, 22)
        Me.Status.SizingGrip = False
        Me.Status.TabIndex = 99
        Me.Status.Text = "Listo"
        '
        'staProgress
        '
        Me.staProgress.Name = "staProgress"
        Me.staProgress.Size = New System.Drawing.Size(100, 16)
        Me.staProgress.Visible = False
        '
        'dgrPrincipal
        '
        Me.dgrPrincipal.AllowUserToAddRows = False
        Me.dgrPrincipal.AllowUserToDeleteRows = False
        Me.dgrPrincipal.AllowUserToResizeColumns = False
        Me.dgrPrincipal.AllowUserToResizeRows = False
        Me.dgrPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgrPrincipal.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dgrPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrPrincipal.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgrPrincipal.Location = New System.Drawing.Point(14, 172)
        Me.dgrPrincipal.Name = "dgrPrincipal"
        Me.dgrPrincipal.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgrPrincipal.Size = New System.Drawing.Size(348, 241)
        Me.dgrPrincipal.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNuevo, Me.btnGuardar, Me.btnEliminar, Me.btnImprimir, Me.btnPrivilegio})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(374, 25)
        Me.ToolStrip1.TabIndex = 97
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
        'btnGuardar
        '
        Me.btnGuardar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGuardar.Image = My.Resources.Resources.save_32
        Me.btnGuardar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(23, 22)
        Me.btnGuardar.Text = "ToolStripButton2"
        Me.btnGuardar.ToolTipText = "Grabar"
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
        'btnPrivilegio
        '
        Me.btnPrivilegio.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnPrivilegio.Image = CType(resources.GetObject("btnPrivilegio.Image"), System.Drawing.Image)
        Me.btnPrivilegio.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrivilegio.Name = "btnPrivilegio"
        Me.btnPrivilegio.Size = New System.Drawing.Size(53, 22)
        Me.btnPrivilegio.Text = "Privilegio"
        '
        'Frm_Mantenedor_Usuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 441)
        Me.Controls.Add(Me.grpRegión)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.dgrPrincipal)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Mantenedor_Usuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenedor Usuario"
        Me.grpRegión.ResumeLayout(False)
        Me.grpRegión.PerformLayout()
        CType(Me.dgrPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpRegión As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
    Friend WithEvents tbxUsuario As System.Windows.Forms.TextBox
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents staLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents staProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents dgrPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnGuardar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbxContrasena As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnPrivilegio As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbxNombre As System.Windows.Forms.TextBox
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents tbxconfirmar As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label



End Class
