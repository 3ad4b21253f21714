<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Mantenedor_Privilegio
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
        Me.grpRegión = New System.Windows.Forms.GroupBox()
        Me.ddlMenu = New System.Windows.Forms.ComboBox()
        Me.lblMenu = New System.Windows.Forms.Label()
        Me.tbxId = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbxNombre = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnGrabar = New System.Windows.Forms.Button()
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.dgrPrincipal = New System.Windows.Forms.DataGridView()
        Me.cmsPopUp = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MarcarTodoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesmarcarTodoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnGuardar = New System.Windows.Forms.ToolStripButton()
        Me.grpRegión.SuspendLayout()
        CType(Me.dgrPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsPopUp.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpRegión
        '
        Me.grpRegión.Controls.Add(Me.ddlMenu)
        Me.grpRegión.Controls.Add(Me.lblMenu)
        Me.grpRegión.Controls.Add(Me.tbxId)
        Me.grpRegión.Controls.Add(Me.Label2)
        Me.grpRegión.Controls.Add(Me.tbxNombre)
        Me.grpRegión.Controls.Add(Me.Label1)
        Me.grpRegión.Location = New System.Drawing.Point(14, 28)
        Me.grpRegión.Name = "grpRegión"
        Me.grpRegión.Size = New System.Drawing.Size(354, 94)
        Me.grpRegión.TabIndex = 1
        Me.grpRegión.TabStop = False
        Me.grpRegión.Text = "Asignación Privilegio"
        '
        'ddlMenu
        '
        Me.ddlMenu.DisplayMember = "Formulario"
        Me.ddlMenu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlMenu.FormattingEnabled = True
        Me.ddlMenu.Location = New System.Drawing.Point(95, 55)
        Me.ddlMenu.Name = "ddlMenu"
        Me.ddlMenu.Size = New System.Drawing.Size(239, 21)
        Me.ddlMenu.TabIndex = 4
        Me.ddlMenu.ValueMember = "Id_Formulario"
        '
        'lblMenu
        '
        Me.lblMenu.AutoSize = True
        Me.lblMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenu.Location = New System.Drawing.Point(28, 58)
        Me.lblMenu.Name = "lblMenu"
        Me.lblMenu.Size = New System.Drawing.Size(61, 13)
        Me.lblMenu.TabIndex = 5
        Me.lblMenu.Text = "Subsistema"
        '
        'tbxId
        '
        Me.tbxId.BackColor = System.Drawing.SystemColors.Window
        Me.tbxId.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbxId.Location = New System.Drawing.Point(232, 82)
        Me.tbxId.MaxLength = 6
        Me.tbxId.Name = "tbxId"
        Me.tbxId.ReadOnly = True
        Me.tbxId.Size = New System.Drawing.Size(40, 20)
        Me.tbxId.TabIndex = 2
        Me.tbxId.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(278, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Id"
        Me.Label2.Visible = False
        '
        'tbxNombre
        '
        Me.tbxNombre.BackColor = System.Drawing.SystemColors.Window
        Me.tbxNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbxNombre.Location = New System.Drawing.Point(95, 19)
        Me.tbxNombre.MaxLength = 100
        Me.tbxNombre.Name = "tbxNombre"
        Me.tbxNombre.ReadOnly = True
        Me.tbxNombre.Size = New System.Drawing.Size(239, 20)
        Me.tbxNombre.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nombre Usuario"
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(275, 357)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(93, 39)
        Me.btnCancelar.TabIndex = 7
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnGrabar
        '
        Me.btnGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrabar.Image = My.Resources.Resources.save_32
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(176, 357)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(93, 39)
        Me.btnGrabar.TabIndex = 6
        Me.btnGrabar.Text = "Grabar"
        Me.btnGrabar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGrabar.UseVisualStyleBackColor = True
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
        Me.Status.Location = New System.Drawing.Point(0, 399)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(382, 22)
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
        Me.dgrPrincipal.AllowUserToResizeRows = False
        Me.dgrPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgrPrincipal.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dgrPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrPrincipal.ContextMenuStrip = Me.cmsPopUp
        Me.dgrPrincipal.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgrPrincipal.Location = New System.Drawing.Point(12, 128)
        Me.dgrPrincipal.Name = "dgrPrincipal"
        Me.dgrPrincipal.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgrPrincipal.Size = New System.Drawing.Size(356, 223)
        Me.dgrPrincipal.TabIndex = 8
        '
        'cmsPopUp
        '
        Me.cmsPopUp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MarcarTodoToolStripMenuItem, Me.DesmarcarTodoToolStripMenuItem})
        Me.cmsPopUp.Name = "cmsPopUp"
        Me.cmsPopUp.Size = New System.Drawing.Size(162, 48)
        '
        'MarcarTodoToolStripMenuItem
        '
        Me.MarcarTodoToolStripMenuItem.Name = "MarcarTodoToolStripMenuItem"
        Me.MarcarTodoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.MarcarTodoToolStripMenuItem.Text = "Marcar todo"
        '
        'DesmarcarTodoToolStripMenuItem
        '
        Me.DesmarcarTodoToolStripMenuItem.Name = "DesmarcarTodoToolStripMenuItem"
        Me.DesmarcarTodoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.DesmarcarTodoToolStripMenuItem.Text = "Desmarcar todo"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnGuardar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(382, 25)
        Me.ToolStrip1.TabIndex = 97
        Me.ToolStrip1.Text = "ToolStrip1"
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
        'Frm_Mantenedor_Privilegio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(382, 421)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.grpRegión)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.btnGrabar)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.dgrPrincipal)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Mantenedor_Privilegio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenedor Privilegio"
        Me.grpRegión.ResumeLayout(False)
        Me.grpRegión.PerformLayout()
        CType(Me.dgrPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsPopUp.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpRegión As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
    Friend WithEvents tbxNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents staLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents staProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents dgrPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tbxId As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnGuardar As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmsPopUp As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MarcarTodoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesmarcarTodoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ddlMenu As System.Windows.Forms.ComboBox
    Friend WithEvents lblMenu As System.Windows.Forms.Label
End Class
