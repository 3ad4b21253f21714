<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Ingreso_Facturacion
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
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpEncabezado = New System.Windows.Forms.GroupBox()
        Me.lblRutCliente = New System.Windows.Forms.Label()
        Me.tbxCodRut = New System.Windows.Forms.TextBox()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.lblRazonSocial = New System.Windows.Forms.Label()
        Me.tbxRazonSocial = New System.Windows.Forms.TextBox()
        Me.lblDireccion = New System.Windows.Forms.Label()
        Me.txtDireccion = New System.Windows.Forms.TextBox()
        Me.lblGiro = New System.Windows.Forms.Label()
        Me.txtGiro = New System.Windows.Forms.TextBox()
        Me.lblDocReferencia = New System.Windows.Forms.Label()
        Me.tbxDocRef = New System.Windows.Forms.TextBox()
        Me.lblCiudad = New System.Windows.Forms.Label()
        Me.txtCiudad = New System.Windows.Forms.TextBox()
        Me.lblCondPago = New System.Windows.Forms.Label()
        Me.txtCondPago = New System.Windows.Forms.TextBox()
        Me.lblCondVenta = New System.Windows.Forms.Label()
        Me.txtCondVenta = New System.Windows.Forms.TextBox()
        Me.lblCodCobranza = New System.Windows.Forms.Label()
        Me.txtCodCobranza = New System.Windows.Forms.TextBox()
        Me.grpDetalle = New System.Windows.Forms.GroupBox()
        Me.dtgPrincipal = New System.Windows.Forms.DataGridView()
        Me.btnGrabar = New System.Windows.Forms.Button()
        Me.Status.SuspendLayout()
        Me.grpEncabezado.SuspendLayout()
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel})
        Me.Status.Location = New System.Drawing.Point(0, 469)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(662, 22)
        Me.Status.SizingGrip = False
        Me.Status.TabIndex = 20
        Me.Status.Text = "Listo"
        '
        'staLabel
        '
        Me.staLabel.Name = "staLabel"
        Me.staLabel.Size = New System.Drawing.Size(647, 17)
        Me.staLabel.Spring = True
        Me.staLabel.Text = "Listo"
        Me.staLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.lblRutCliente)
        Me.grpEncabezado.Controls.Add(Me.tbxCodRut)
        Me.grpEncabezado.Controls.Add(Me.btnBuscar)
        Me.grpEncabezado.Controls.Add(Me.lblRazonSocial)
        Me.grpEncabezado.Controls.Add(Me.tbxRazonSocial)
        Me.grpEncabezado.Controls.Add(Me.lblDireccion)
        Me.grpEncabezado.Controls.Add(Me.txtDireccion)
        Me.grpEncabezado.Controls.Add(Me.lblGiro)
        Me.grpEncabezado.Controls.Add(Me.txtGiro)
        Me.grpEncabezado.Controls.Add(Me.lblDocReferencia)
        Me.grpEncabezado.Controls.Add(Me.tbxDocRef)
        Me.grpEncabezado.Controls.Add(Me.lblCiudad)
        Me.grpEncabezado.Controls.Add(Me.txtCiudad)
        Me.grpEncabezado.Controls.Add(Me.lblCondPago)
        Me.grpEncabezado.Controls.Add(Me.txtCondPago)
        Me.grpEncabezado.Controls.Add(Me.lblCondVenta)
        Me.grpEncabezado.Controls.Add(Me.txtCondVenta)
        Me.grpEncabezado.Controls.Add(Me.lblCodCobranza)
        Me.grpEncabezado.Controls.Add(Me.txtCodCobranza)
        Me.grpEncabezado.Location = New System.Drawing.Point(9, 9)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(644, 150)
        Me.grpEncabezado.TabIndex = 0
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Encabezado"
        '
        'lblRutCliente
        '
        Me.lblRutCliente.AutoSize = True
        Me.lblRutCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRutCliente.Location = New System.Drawing.Point(6, 22)
        Me.lblRutCliente.Name = "lblRutCliente"
        Me.lblRutCliente.Size = New System.Drawing.Size(59, 13)
        Me.lblRutCliente.TabIndex = 20
        Me.lblRutCliente.Text = "Rut Cliente"
        '
        'tbxCodRut
        '
        Me.tbxCodRut.Location = New System.Drawing.Point(90, 19)
        Me.tbxCodRut.MaxLength = 12
        Me.tbxCodRut.Name = "tbxCodRut"
        Me.tbxCodRut.Size = New System.Drawing.Size(80, 20)
        Me.tbxCodRut.TabIndex = 1
        Me.tbxCodRut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(172, 18)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(24, 21)
        Me.btnBuscar.TabIndex = 2
        Me.btnBuscar.TabStop = False
        Me.btnBuscar.Text = "..."
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'lblRazonSocial
        '
        Me.lblRazonSocial.AutoSize = True
        Me.lblRazonSocial.Location = New System.Drawing.Point(6, 48)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Size = New System.Drawing.Size(70, 13)
        Me.lblRazonSocial.TabIndex = 21
        Me.lblRazonSocial.Text = "Razón Social"
        '
        'tbxRazonSocial
        '
        Me.tbxRazonSocial.Location = New System.Drawing.Point(90, 45)
        Me.tbxRazonSocial.MaxLength = 100
        Me.tbxRazonSocial.Name = "tbxRazonSocial"
        Me.tbxRazonSocial.Size = New System.Drawing.Size(300, 20)
        Me.tbxRazonSocial.TabIndex = 4
        '
        'lblDireccion
        '
        Me.lblDireccion.AutoSize = True
        Me.lblDireccion.Location = New System.Drawing.Point(6, 74)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(52, 13)
        Me.lblDireccion.TabIndex = 22
        Me.lblDireccion.Text = "Dirección"
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New System.Drawing.Point(90, 71)
        Me.txtDireccion.MaxLength = 70
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(300, 20)
        Me.txtDireccion.TabIndex = 5
        '
        'lblGiro
        '
        Me.lblGiro.AutoSize = True
        Me.lblGiro.Location = New System.Drawing.Point(6, 100)
        Me.lblGiro.Name = "lblGiro"
        Me.lblGiro.Size = New System.Drawing.Size(26, 13)
        Me.lblGiro.TabIndex = 23
        Me.lblGiro.Text = "Giro"
        '
        'txtGiro
        '
        Me.txtGiro.Location = New System.Drawing.Point(90, 97)
        Me.txtGiro.MaxLength = 100
        Me.txtGiro.Name = "txtGiro"
        Me.txtGiro.Size = New System.Drawing.Size(300, 20)
        Me.txtGiro.TabIndex = 6
        '
        'lblDocReferencia
        '
        Me.lblDocReferencia.AutoSize = True
        Me.lblDocReferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocReferencia.Location = New System.Drawing.Point(410, 22)
        Me.lblDocReferencia.Name = "lblDocReferencia"
        Me.lblDocReferencia.Size = New System.Drawing.Size(85, 13)
        Me.lblDocReferencia.TabIndex = 24
        Me.lblDocReferencia.Text = "Doc. Referencia"
        '
        'tbxDocRef
        '
        Me.tbxDocRef.Location = New System.Drawing.Point(500, 19)
        Me.tbxDocRef.MaxLength = 7
        Me.tbxDocRef.Name = "tbxDocRef"
        Me.tbxDocRef.Size = New System.Drawing.Size(70, 20)
        Me.tbxDocRef.TabIndex = 3
        Me.tbxDocRef.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCiudad
        '
        Me.lblCiudad.AutoSize = True
        Me.lblCiudad.Location = New System.Drawing.Point(410, 48)
        Me.lblCiudad.Name = "lblCiudad"
        Me.lblCiudad.Size = New System.Drawing.Size(40, 13)
        Me.lblCiudad.TabIndex = 25
        Me.lblCiudad.Text = "Ciudad"
        '
        'txtCiudad
        '
        Me.txtCiudad.Location = New System.Drawing.Point(500, 45)
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Size = New System.Drawing.Size(130, 20)
        Me.txtCiudad.TabIndex = 7
        '
        'lblCondPago
        '
        Me.lblCondPago.AutoSize = True
        Me.lblCondPago.Location = New System.Drawing.Point(410, 74)
        Me.lblCondPago.Name = "lblCondPago"
        Me.lblCondPago.Size = New System.Drawing.Size(62, 13)
        Me.lblCondPago.TabIndex = 26
        Me.lblCondPago.Text = "Cond. Pago"
        '
        'txtCondPago
        '
        Me.txtCondPago.Location = New System.Drawing.Point(500, 71)
        Me.txtCondPago.Name = "txtCondPago"
        Me.txtCondPago.Size = New System.Drawing.Size(130, 20)
        Me.txtCondPago.TabIndex = 8
        '
        'lblCondVenta
        '
        Me.lblCondVenta.AutoSize = True
        Me.lblCondVenta.Location = New System.Drawing.Point(410, 100)
        Me.lblCondVenta.Name = "lblCondVenta"
        Me.lblCondVenta.Size = New System.Drawing.Size(65, 13)
        Me.lblCondVenta.TabIndex = 27
        Me.lblCondVenta.Text = "Cond. Venta"
        '
        'txtCondVenta
        '
        Me.txtCondVenta.Location = New System.Drawing.Point(500, 97)
        Me.txtCondVenta.Name = "txtCondVenta"
        Me.txtCondVenta.Size = New System.Drawing.Size(130, 20)
        Me.txtCondVenta.TabIndex = 9
        '
        'lblCodCobranza
        '
        Me.lblCodCobranza.AutoSize = True
        Me.lblCodCobranza.Location = New System.Drawing.Point(410, 126)
        Me.lblCodCobranza.Name = "lblCodCobranza"
        Me.lblCodCobranza.Size = New System.Drawing.Size(74, 13)
        Me.lblCodCobranza.TabIndex = 28
        Me.lblCodCobranza.Text = "Cód. Cobranza"
        '
        'txtCodCobranza
        '
        Me.txtCodCobranza.Location = New System.Drawing.Point(500, 123)
        Me.txtCodCobranza.Name = "txtCodCobranza"
        Me.txtCodCobranza.Size = New System.Drawing.Size(130, 20)
        Me.txtCodCobranza.TabIndex = 10
        '
        'grpDetalle
        '
        Me.grpDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDetalle.Controls.Add(Me.dtgPrincipal)
        Me.grpDetalle.Enabled = False
        Me.grpDetalle.Location = New System.Drawing.Point(9, 165)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(644, 252)
        Me.grpDetalle.TabIndex = 11
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Detalle Guías Pendientes"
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
        Me.dtgPrincipal.ReadOnly = True
        Me.dtgPrincipal.ShowCellErrors = False
        Me.dtgPrincipal.ShowEditingIcon = False
        Me.dtgPrincipal.ShowRowErrors = False
        Me.dtgPrincipal.Size = New System.Drawing.Size(626, 226)
        Me.dtgPrincipal.TabIndex = 12
        '
        'btnGrabar
        '
        Me.btnGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrabar.Enabled = False
        Me.btnGrabar.Image = My.Resources.Resources.save_32
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(563, 423)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(90, 40)
        Me.btnGrabar.TabIndex = 13
        Me.btnGrabar.Text = "Grabar"
        Me.btnGrabar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGrabar.UseVisualStyleBackColor = True
        '
        'Frm_Ingreso_Facturacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 491)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.btnGrabar)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Ingreso_Facturacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ingreso de Facturación"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents staLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents grpEncabezado As System.Windows.Forms.GroupBox
    Friend WithEvents lblRutCliente As System.Windows.Forms.Label
    Friend WithEvents tbxCodRut As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents lblRazonSocial As System.Windows.Forms.Label
    Friend WithEvents tbxRazonSocial As System.Windows.Forms.TextBox
    Friend WithEvents lblDireccion As System.Windows.Forms.Label
    Friend WithEvents txtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents lblGiro As System.Windows.Forms.Label
    Friend WithEvents txtGiro As System.Windows.Forms.TextBox
    Friend WithEvents lblDocReferencia As System.Windows.Forms.Label
    Friend WithEvents tbxDocRef As System.Windows.Forms.TextBox
    Friend WithEvents lblCiudad As System.Windows.Forms.Label
    Friend WithEvents txtCiudad As System.Windows.Forms.TextBox
    Friend WithEvents lblCondPago As System.Windows.Forms.Label
    Friend WithEvents txtCondPago As System.Windows.Forms.TextBox
    Friend WithEvents lblCondVenta As System.Windows.Forms.Label
    Friend WithEvents txtCondVenta As System.Windows.Forms.TextBox
    Friend WithEvents lblCodCobranza As System.Windows.Forms.Label
    Friend WithEvents txtCodCobranza As System.Windows.Forms.TextBox
    Friend WithEvents grpDetalle As System.Windows.Forms.GroupBox
    Friend WithEvents dtgPrincipal As System.Windows.Forms.DataGridView
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
End Class
